Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>
''' 表示列選択: the columns of a screen's grid, each ticked while shown. OK stores the ticks and the
''' columns' widths, in the listed order, in T070WrkGridSort for the form ID and grid, which the
''' screen then applies with FlexGridEx.SortByTable. Listed are the columns shown now and those the
''' user hid here before (columns the grid's layout hides are not offered).
''' </summary>
Public Class SubDispColumnChange
    Inherits Form

    Private ReadOnly m_FormID As String
    Private ReadOnly m_Grid As FlexGridEx
    Private ReadOnly m_Columns As New List(Of C1.Win.C1FlexGrid.Column)
    Private ReadOnly lstColumns As New CheckedListBox With {.Name = "lstColumns", .CheckOnClick = True, .Location = New Point(12, 12), .Size = New Size(260, 300)}
    Private ReadOnly btnOK As New Button With {.Name = "btnOK", .Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(116, 322)}
    Private ReadOnly btnCancel As New Button With {.Name = "btnCancel", .Text = "キャンセル", .DialogResult = DialogResult.Cancel, .Location = New Point(197, 322)}

    Public Sub New(ByVal argFormID As String, ByVal argGrid As FlexGridEx)
        m_FormID = argFormID
        m_Grid = argGrid
        SetDialogFrame(Me, "表示列選択", btnCancel)
        Me.ClientSize = New Size(284, 357)
        Me.AcceptButton = btnOK
        Me.Controls.AddRange(New Control() {lstColumns, btnOK, btnCancel})

        Dim stored As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each row As DataRow In T070WrkGridSort.GetGridSort(argFormID, argGrid.Name).Rows
            stored.Add(CStr(row("col_nm")))
        Next
        For col As Integer = 0 To argGrid.Cols.Count - 1
            Dim column As C1.Win.C1FlexGrid.Column = argGrid.Cols(col)
            If column.Name = "" OrElse Not (column.Visible OrElse stored.Contains(column.Name)) Then Continue For
            m_Columns.Add(column)
            lstColumns.Items.Add(column.Caption, column.Visible)
        Next
    End Sub

    Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
        If Me.DialogResult = DialogResult.OK Then
            Dim settings As New DataTable()
            settings.Columns.Add("col_nm")
            settings.Columns.Add("disp_flg")
            settings.Columns.Add("col_width")
            For i As Integer = 0 To m_Columns.Count - 1
                settings.Rows.Add(m_Columns(i).Name, If(lstColumns.GetItemChecked(i), "1", "0"), m_Columns(i).Width)
            Next
            T070WrkGridSort.SaveGridSort(m_FormID, m_Grid.Name, settings)
        End If
        MyBase.OnFormClosed(e)
    End Sub

End Class
