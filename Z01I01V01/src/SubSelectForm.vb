Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>
''' The frame the pick-list dialogs share (SubPdtMstForm, SubNameSelForm, SubJyusyoForm, SubTodokesakiForm,
''' SubAtcMstForm, SubYubingyoForm, SubCliMstForm): a search box, 検索 (or Enter in the box), the list Search gives for
''' the text, 選択 and キャンセル. The list is filled when the dialog opens, its first row chosen;
''' 選択 or a double-click on a row closes the dialog with OK, and SelectedRow is the chosen row.
''' </summary>
Public MustInherit Class SubSelectForm
    Inherits Form

    Protected WithEvents txtSearch As New EditText With {.Name = "txtSearch", .Location = New Point(100, 12), .Size = New Size(350, 19)}
    Private WithEvents btnSearch As New Button With {.Name = "btnSearch", .Text = "検索", .Location = New Point(465, 10)}
    Private WithEvents grdList As New FlexGridEx With {.Name = "grdList", .Location = New Point(12, 42), .Size = New Size(608, 300),
                                                       .AutoGenerateColumns = False, .AllowEditing = False,
                                                       .SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row}
    Private ReadOnly btnOK As New Button With {.Name = "btnOK", .Text = "選択", .DialogResult = DialogResult.OK, .Location = New Point(464, 352)}
    Private ReadOnly btnCancel As New Button With {.Name = "btnCancel", .Text = "キャンセル", .DialogResult = DialogResult.Cancel, .Location = New Point(545, 352)}

    ''' <param name="argTitle">the dialog's caption</param>
    ''' <param name="argSearchCaption">the caption of the search box</param>
    ''' <param name="argColumnInfo">the list's columns, one "Name|Caption|Width" a line (the grid's ColumnInfo)</param>
    Protected Sub New(ByVal argTitle As String, ByVal argSearchCaption As String, ByVal argColumnInfo As String)
        SetDialogFrame(Me, argTitle, btnCancel)
        Me.ClientSize = New Size(632, 387)
        grdList.ColumnInfo = argColumnInfo
        Me.Controls.AddRange(New Control() {New Label With {.Text = argSearchCaption, .Location = New Point(12, 15), .AutoSize = True},
                                            txtSearch, btnSearch, grdList, btnOK, btnCancel})
    End Sub

    ''' <summary>The rows listed for the search text argText (trimmed).</summary>
    Protected MustOverride Function Search(ByVal argText As String) As DataTable

    ''' <summary>The chosen row (Nothing when the list is empty).</summary>
    Protected ReadOnly Property SelectedRow As DataRow
        Get
            If grdList.Row < 1 OrElse grdList.Row >= grdList.Rows.Count Then Return Nothing
            Return DirectCast(grdList.Rows(grdList.Row).DataSource, DataRowView).Row
        End Get
    End Property

    ''' <summary>Shows the dialog; the chosen row when it closes with OK, else Nothing.</summary>
    Protected Function ShowPick() As DataRow
        If Me.ShowDialog() <> DialogResult.OK Then Return Nothing
        Return SelectedRow
    End Function

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        FillList()
    End Sub

    Private Sub FillList()
        grdList.DataSource = Search(txtSearch.Text.Trim())
        If grdList.Rows.Count > 1 Then grdList.Select(1, 1)
        btnOK.Enabled = grdList.Rows.Count > 1
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearch.Click
        FillList()
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyCode <> Keys.Enter Then Return
        FillList()
        e.SuppressKeyPress = True
    End Sub

    Private Sub grdList_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles grdList.DoubleClick
        If SelectedRow IsNot Nothing Then Me.DialogResult = DialogResult.OK
    End Sub

End Class
