''' <summary>
''' Loads member and user choices into the member combo box when the control opens at runtime, ties
''' each input control to its caption label and to m_Controls, and lets the date button fill the
''' pickup date from a date-picker dialog.
''' </summary>
Public Class ucl420107M30P01V01_Value_11_01

    Private Sub otodoke_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Nothing is loaded or registered while the control is shown in the designer.
        If DesignMode = True Then Exit Sub

        ' The combo box reads its stored value and shown text from these two columns of the table
        ' bound below.
        Me.cmbSaki_com_member_id.ValueMember = "VALUE_MEMBER"
        Me.cmbSaki_com_member_id.DisplayMember = "DISPLAY_MEMBER"

        'ディクショナリより会員/ユーザー取得
        Dim blendDataTable As DataTable = jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070MemberHndlngPlcLnkageDic.GetMemberUserList(True)

        Dim newRow As DataRow = blendDataTable.NewRow

        '会員コンボボックスにデータを設定
        Me.cmbSaki_com_member_id.DataSource = blendDataTable

        ' コマンドコントロール設定
        '会員コンボボックス
        lblSaki_com_member_id.CommandControls.Add(cmbSaki_com_member_id)
        '集荷依頼チェックボックス
        lblSyuka_kibou_kbn.CommandControls.Add(chkSyuka_kibou_kbn)
        '集荷年月日テキスト,ボタン
        lblSyuka_ymd.CommandControls.Add(txtSyuka_ymd)
        ' The date button and both radio buttons sit under the pickup-date label together with the
        ' date text box.
        lblSyuka_ymd.CommandControls.Add(btnSyuka_ymd)
        lblSyuka_ymd.CommandControls.Add(rdoSyuka_zon_kbn1)
        lblSyuka_ymd.CommandControls.Add(rdoSyuka_zon_kbn2)

        'コントロール設定
        m_Controls.Add(cmbSaki_com_member_id)
        ' m_Controls gets the input controls but not the date button.
        m_Controls.Add(chkSyuka_kibou_kbn)
        m_Controls.Add(txtSyuka_ymd)
        m_Controls.Add(rdoSyuka_zon_kbn1)
        m_Controls.Add(rdoSyuka_zon_kbn2)

    End Sub

    Private Sub btnSyuka_ymd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyuka_ymd.Click
        Using frm As New jp.pelrora.LabelPrintClient.Z01I01V01.SubDateForm
            ' Only an OK result writes the chosen date; cancelling leaves the text box unchanged.
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtSyuka_ymd.Value = frm.SelectDate
            End If
        End Using
    End Sub
End Class
