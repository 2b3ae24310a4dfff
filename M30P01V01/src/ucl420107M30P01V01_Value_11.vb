' At run time, fills the combo box from GetMemberUserList(True) and registers it with the label's
' CommandControls and the inherited m_Controls list, following the same steps as
' ucl420107M30P01V01_Value_10 but with a different member list.
Imports jp.pelrora.LabelPrintClient.Z01I01V01

''' <summary>
'''  出荷先発行指示連携
''' </summary>
Public Class ucl420107M30P01V01_Value_11
    Inherits Z01I01V01.Controls.CollapseGroupBox

    ''' <summary>
    ''' ユーザーコントロールのロード処理
    ''' デザインモードかどうかを判定してコントロールの初期化処理を行います
    ''' </summary>
    Private Sub otodoke_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Me.DesignMode Then

            ' These column names must match those in the returned table, and they are set before
            ' DataSource is bound.
            Me.cmbSaki_com_member_id.ValueMember = "VALUE_MEMBER"
            Me.cmbSaki_com_member_id.DisplayMember = "DISPLAY_MEMBER"

            'DataTableを取得
            Dim dt As DataTable
            dt = Entity.T070MemberHndlngPlcLnkageDic.GetMemberUserList(True)
            Dim dr As DataRow = dt.NewRow()

            Me.cmbSaki_com_member_id.DataSource = dt

            Me.lblSaki_com_member_id.CommandControls.Add(Me.cmbSaki_com_member_id)
            Me.m_Controls.Add(Me.cmbSaki_com_member_id)

        End If

    End Sub

End Class
