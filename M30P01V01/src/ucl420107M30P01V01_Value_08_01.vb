' A user control for a set of delivery options. On load, and only outside design mode, it does
' three things: it pairs each caption label with the inputs it governs through CommandControls, it
' registers the inputs in m_Controls, and it fills the dropdowns from the code master. The date
' button opens a picker dialog and copies the chosen date into the date box. Changing the service
' dropdown turns on the date inputs only when its value is "6"; for any other value it clears and
' disables them.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Auth
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Auth.AuthConst
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

Imports Priralor.Connection

Public Class ucl420107M30P01V01_Value_08_01

#Region "Load"

    ''' <summary>
    ''' The DesignMode guard means the grouping, registration and code-master lookups run only when
    ''' the control is hosted at run time, not while it is open in the Visual Studio designer.
    ''' </summary>
    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        '起動時の処理を行います。
        If Not Me.DesignMode Then

            'グループ情報を更新
            Me.lblHaitatsushitei_sbt.CommandControls.Add(Me.chkHaitatsushitei_sbt)
            Me.lblAddService.CommandControls.Add(Me.CmbAddService)

            'コントロールを登録
            Me.m_Controls.Add(Me.chkHaitatsushitei_sbt)
            ' After this registration, the condition string passed to SetItems limits the service
            ' list to codes 0, 6, 7 and 8. Of these, only 6 enables the delivery-date inputs in
            ' CmbAddService_SelectedIndexChanged.
            Me.m_Controls.Add(Me.CmbAddService)

            '速達・配達日指定種別
            Me.CmbAddService.SetItems(True, "AND code_no IN ('0', '6', '7', '8')")

            '配達時間帯区分（郵便）
            Me.cmbHaitatsushitei_zon_kbn.SetItems(True)


            'グループ情報を更新
            Me.lblHaitatsushitei_ymd.CommandControls.Add(Me.txtHaitatsushitei_ymd)
            ' The date button is grouped under the date label here, but only the text box and the
            ' time-zone box are added to m_Controls below.
            Me.lblHaitatsushitei_ymd.CommandControls.Add(Me.btnHaitatsushitei_ymd)
            Me.lblHaitatsushitei_zon_kbn.CommandControls.Add(Me.cmbHaitatsushitei_zon_kbn)

            'コントロールを登録
            Me.m_Controls.Add(Me.txtHaitatsushitei_ymd)
            Me.m_Controls.Add(Me.cmbHaitatsushitei_zon_kbn)


            '第1希望指定場所
            Dim ShiteibasyoCollection As Z01I01V01.Controls.DropDownItems
            Dim ShiteibasyoDBTable As DataTable
            Dim ShiteibasyoDBRow As DataRow
            Dim ShiteibasyoDBValue As String
            Dim ShiteibasyoCollectionText As String

            ShiteibasyoCollection = New Z01I01V01.Controls.DropDownItems()

            ' The empty key and text pair goes in before any coded rows, so the first choice in
            ' the box is a blank entry that stands for no place selected.
            ShiteibasyoCollection.Add("", "")

            '指定場所コードの取得
            ShiteibasyoDBTable = T070CodMst.GetCodeListSort("配達指定場所コード区分")

            ' Each row supplies code_no as the item key and code_nm as the shown text. Both are
            ' trimmed so that surrounding spaces do not end up in the stored values.
            For Each ShiteibasyoDBRow In ShiteibasyoDBTable.Rows
                ShiteibasyoDBValue = ShiteibasyoDBRow("code_no").ToString.Trim     'コード
                ShiteibasyoCollectionText = ShiteibasyoDBRow("code_nm").ToString.Trim     '指定場所名
                ShiteibasyoCollection.Add(ShiteibasyoDBValue, ShiteibasyoCollectionText)
            Next


            '第1希望指定場所の入力項目を作成
            Me.cmbShiteibasyo_Kibou1.SetItems(ShiteibasyoCollection)

            '第2希望指定場所
            Dim ShiteibasyoCollection2 As Z01I01V01.Controls.DropDownItems
            Dim ShiteibasyoDBTable2 As DataTable
            Dim ShiteibasyoDBRow2 As DataRow
            Dim ShiteibasyoDBValue2 As String
            Dim ShiteibasyoCollectionText2 As String

            ' A second DropDownItems instance and a second fetch of the same code kind fill the
            ' second-choice box. Both boxes list the same entries but do not share a collection
            ' object.
            ShiteibasyoCollection2 = New Z01I01V01.Controls.DropDownItems()

            ShiteibasyoCollection2.Add("", "")

            '指定場所コードの取得
            ShiteibasyoDBTable2 = T070CodMst.GetCodeListSort("配達指定場所コード区分")

            For Each ShiteibasyoDBRow2 In ShiteibasyoDBTable2.Rows
                ShiteibasyoDBValue2 = ShiteibasyoDBRow2("code_no").ToString.Trim     'コード
                ShiteibasyoCollectionText2 = ShiteibasyoDBRow2("code_nm").ToString.Trim     '指定場所名
                ShiteibasyoCollection2.Add(ShiteibasyoDBValue2, ShiteibasyoCollectionText2)
            Next


            '第2希望指定場所の入力項目を作成
            Me.cmbShiteibasyo_Kibou2.SetItems(ShiteibasyoCollection2)

            'チャイム区分
            Dim ShiteibasyoCollection3 As Z01I01V01.Controls.DropDownItems
            Dim ShiteibasyoDBTable3 As DataTable
            Dim ShiteibasyoDBRow3 As DataRow
            Dim ShiteibasyoDBValue3 As String
            Dim ShiteibasyoCollectionText3 As String

            ' Unlike the two place lists, this one gets no blank entry, and it is filled with
            ' GetCodeList rather than GetCodeListSort.
            ShiteibasyoCollection3 = New Z01I01V01.Controls.DropDownItems()

            'チャイム区分の取得
            ShiteibasyoDBTable3 = T070CodMst.GetCodeList("チャイム区分")

            For Each ShiteibasyoDBRow3 In ShiteibasyoDBTable3.Rows
                ShiteibasyoDBValue3 = ShiteibasyoDBRow3("code_no").ToString.Trim     'コード
                ShiteibasyoCollectionText3 = ShiteibasyoDBRow3("code_nm").ToString.Trim     'チャイム区分名
                ShiteibasyoCollection3.Add(ShiteibasyoDBValue3, ShiteibasyoCollectionText3)
            Next

            'チャイム区分の入力項目を作成
            Me.cmbShiteibasyo_Chime.SetItems(ShiteibasyoCollection3)

            '指定場所（第1希望）
            Me.m_Controls.Add(Me.cmbShiteibasyo_Kibou1)

            '指定場所（第2希望）
            Me.m_Controls.Add(Me.cmbShiteibasyo_Kibou2)

            'チャイム区分
            Me.m_Controls.Add(Me.cmbShiteibasyo_Chime)

            'グループ情報の更新
            Me.lblShiteibasyo_Flg.CommandControls.Add(Me.chkShiteibasyo_Flg)
            Me.lblShiteibasyo_Kibou1.CommandControls.Add(Me.cmbShiteibasyo_Kibou1)
            Me.lblShiteibasyo_Kibou2.CommandControls.Add(Me.cmbShiteibasyo_Kibou2)
            Me.lblShiteibasyo_chime.CommandControls.Add(Me.cmbShiteibasyo_Chime)

        End If

    End Sub

#End Region

#Region "日付指定"

    ''' <summary>
    ''' 日付指定ボタン押下
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub btnHaitatsushitei_ymd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHaitatsushitei_ymd.Click

        ' The Using block disposes the dialog once it closes. The date is copied only when the
        ' dialog returns OK, so a cancelled dialog leaves the existing value unchanged.
        Using oDate As New SubDateForm
            If oDate.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtHaitatsushitei_ymd.Value = oDate.SelectDate
            End If
        End Using

    End Sub

#End Region

    '速達・配達日指定種別のインデックス変更時に配達指定日を制御
    Private Sub CmbAddService_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbAddService.SelectedIndexChanged

        ' SelectedValue goes through DBHelper.GetString and is trimmed before the comparison. For
        ' example, choosing code "6" enables the date inputs, while "0", "7", "8" or nothing
        ' selected takes the else branch.
        If DBHelper.GetString(Me.CmbAddService.SelectedValue).Trim() = "6" Then

            Me.lblHaitatsushitei_ymd.Enabled = True
            Me.txtHaitatsushitei_ymd.Enabled = True
            Me.btnHaitatsushitei_ymd.Enabled = True

        Else

            ' The text is cleared before the box is disabled, so a date entered under code 6 does
            ' not stay behind after the user switches to another service.
            Me.txtHaitatsushitei_ymd.Text = ""
            Me.txtHaitatsushitei_ymd.Enabled = False

            Me.lblHaitatsushitei_ymd.Enabled = False
            Me.btnHaitatsushitei_ymd.Enabled = False

        End If

    End Sub

End Class
