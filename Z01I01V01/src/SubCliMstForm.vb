Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>
''' 顧客選択: the customers of a kind (argKbn "1" ご依頼主, "2" お届け先, "3" 出荷元) from T070CliMst, searched
''' by code (leading part) and name. showSubDialog returns OK with the chosen customer in argRow.
''' The saki_* properties, when set, list the customers of that member, PC and user instead of the
''' logged-in scope.
''' </summary>
Public Class SubCliMstForm
    Inherits Form

    Public Property saki_com_member_id As String
    Public Property saki_com_pc_id As String
    Public Property saki_login_user_id As String

    Private ReadOnly m_Kbn As String
    Private ReadOnly txtCode As New EditText With {.Name = "txtCode", .Location = New Point(90, 12), .Size = New Size(150, 19)}
    Private ReadOnly txtName As New EditText With {.Name = "txtName", .Location = New Point(330, 12), .Size = New Size(200, 19)}
    Private WithEvents btnSearch As New Button With {.Name = "btnSearch", .Text = "検索", .Location = New Point(545, 10)}
    Private WithEvents grdKokyaku As New FlexGridEx With {.Name = "grdKokyaku", .Location = New Point(12, 42), .Size = New Size(608, 300)}
    Private ReadOnly btnOK As New Button With {.Name = "btnOK", .Text = "選択", .DialogResult = DialogResult.OK, .Location = New Point(464, 352)}
    Private ReadOnly btnCancel As New Button With {.Name = "btnCancel", .Text = "キャンセル", .DialogResult = DialogResult.Cancel, .Location = New Point(545, 352)}

    Public Sub New(ByVal argKbn As String)
        m_Kbn = argKbn
        Me.Text = "顧客選択"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(632, 387)
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        grdKokyaku.AutoGenerateColumns = False
        grdKokyaku.AllowEditing = False
        grdKokyaku.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        grdKokyaku.ColumnInfo = "kokyaku_key_cd|顧客コード|100" & vbLf & "kokyaku1_nm|顧客名1|130" & vbLf & "kokyaku2_nm|顧客名2|100" & vbLf &
                                "kokyaku_zip|郵便番号|70" & vbLf & "kokyaku_adr1|住所|120" & vbLf & "kokyaku_tel|電話番号|90"
        Me.Controls.AddRange(New Control() {New Label With {.Text = "顧客コード", .Location = New Point(12, 15), .AutoSize = True}, txtCode,
                                            New Label With {.Text = "顧客名", .Location = New Point(270, 15), .AutoSize = True}, txtName,
                                            btnSearch, grdKokyaku, btnOK, btnCancel})
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        Search()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Search()
    End Sub

    Private Sub Search()
        grdKokyaku.DataSource = T070CliMst.GetKokyakuList(m_Kbn, txtCode.Text.Trim(), txtName.Text.Trim(), saki_com_member_id, saki_com_pc_id, saki_login_user_id)
        If grdKokyaku.Rows.Count > 1 Then grdKokyaku.Select(1, 1)
    End Sub

    Private Sub grdKokyaku_DoubleClick(sender As Object, e As EventArgs) Handles grdKokyaku.DoubleClick
        If grdKokyaku.Row >= 1 Then Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>Shows the list; OK (選択, Enter or a double-click) with a customer chosen puts it in argRow.</summary>
    Public Function showSubDialog(ByRef argRow As T070CliMst.ProductRow) As DialogResult
        Dim result As DialogResult = Me.ShowDialog()
        If result <> DialogResult.OK Then Return result
        Dim item As DataRowView = If(grdKokyaku.Row >= 1, TryCast(grdKokyaku.Rows(grdKokyaku.Row).DataSource, DataRowView), Nothing)
        If item Is Nothing Then Return DialogResult.Cancel
        argRow = T070CliMst.ConvertDrToStructure(item.Row)
        Return result
    End Function

End Class
