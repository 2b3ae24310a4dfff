Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>
''' 顧客選択: the customers of a kind (argKbn "1" ご依頼主, "2" お届け先, "3" 出荷元) from T070CliMst, searched
''' by code (leading part, the search box txtCode) and name (txtName). showSubDialog returns OK with the
''' chosen customer in argRow. The saki_* properties, when set, list the customers of that member, PC
''' and user instead of the logged-in scope.
''' </summary>
Public Class SubCliMstForm
    Inherits SubSelectForm

    Public Property saki_com_member_id As String
    Public Property saki_com_pc_id As String
    Public Property saki_login_user_id As String

    Private ReadOnly m_Kbn As String
    Private ReadOnly txtName As New EditText With {.Name = "txtName", .Location = New Point(310, 12), .Size = New Size(140, 19)}

    Public Sub New(ByVal argKbn As String)
        MyBase.New("顧客選択", "顧客コード", "kokyaku_key_cd|顧客コード|100" & vbLf & "kokyaku1_nm|顧客名1|130" & vbLf & "kokyaku2_nm|顧客名2|100" & vbLf &
                   "kokyaku_zip|郵便番号|70" & vbLf & "kokyaku_adr1|住所|120" & vbLf & "kokyaku_tel|電話番号|90")
        m_Kbn = argKbn
        txtSearch.Name = "txtCode"
        txtSearch.Width = 150
        Me.Controls.AddRange(New Control() {New Label With {.Text = "顧客名", .Location = New Point(260, 15), .AutoSize = True}, txtName})
    End Sub

    Protected Overrides Function Search(ByVal argText As String) As DataTable
        Return T070CliMst.GetKokyakuList(m_Kbn, argText, txtName.Text.Trim(), saki_com_member_id, saki_com_pc_id, saki_login_user_id)
    End Function

    ''' <summary>Shows the list; OK (選択 or a double-click) with a customer chosen puts it in argRow.</summary>
    Public Function showSubDialog(ByRef argRow As T070CliMst.ProductRow) As DialogResult
        Dim row As DataRow = ShowPick()
        If row Is Nothing Then Return DialogResult.Cancel
        argRow = T070CliMst.ConvertDrToStructure(row)
        Return DialogResult.OK
    End Function

End Class
