' At run time, fills the combo box from GetMotoMemberUserList and registers it with the label's
' CommandControls and the inherited m_Controls list.
Imports jp.pelrora.LabelPrintClient.Z01I01V01

''' <summary>
'''  出荷元会員情報
''' </summary>
Public Class ucl420107M30P01V01_Value_10
    Inherits Z01I01V01.Controls.CollapseGroupBox

    ''' <summary>
    ''' ユーザーコントロールのロード処理
    ''' デザインモードかどうかを判定してコントロールの初期化処理を行います
    ''' </summary>
    Private Sub otodoke_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Me.DesignMode Then

            ' These are set before DataSource so the binding uses them at once, and the returned
            ' table must supply both columns.
            Me.cmbMoto_commember_id.ValueMember = "VALUE_MEMBER"
            Me.cmbMoto_commember_id.DisplayMember = "DISPLAY_MEMBER"

            'DataTableを取得
            Dim dt As DataTable
            dt = Entity.T070MemberHndlngPlcLnkageDic.GetMotoMemberUserList()
            Dim dr As DataRow = dt.NewRow()

            Me.cmbMoto_commember_id.DataSource = dt

            ' Registration happens after binding, so both lists receive the combo box already
            ' filled.
            Me.lblMoto_commember_id.CommandControls.Add(Me.cmbMoto_commember_id)
            Me.m_Controls.Add(Me.cmbMoto_commember_id)

        End If

    End Sub

End Class
