Namespace Controls

    ''' <summary>
    ''' The screens' grid. Grid column 1 is the select column (選択): AllCheckBox ticks or clears it
    ''' on every data row and raises AfterSelChange once (where the screens count the ticked rows and
    ''' enable their buttons), GetSelectCount counts the ticked rows. SetGridReadOnly locks every column
    ''' but the select column (rows stay selectable, as in trash mode); UnSetGridReadOnly gives the
    ''' columns back the editing they had. SortByTable applies the user's column layout of the form
    ''' and grid stored in T070WrkGridSort.
    ''' </summary>
    Public Class FlexGridEx
        Inherits C1.Win.C1FlexGrid.C1FlexGrid
        Implements IControlEx

        Private Const SELECT_COL As Integer = 1

        Private WithEvents _allCheckBox As CheckBoxEx
        Private _savedEditing As List(Of Boolean)

        Public ReadOnly Property Id As String = Guid.NewGuid().ToString() Implements IControlEx.Id
        Public Property Group As GroupKey Implements IControlEx.Group
        Public Property GuideText As String
        Public Property Value As Object Implements IControlEx.Value

        Public Property AllCheckBox As CheckBoxEx
            Get
                Return _allCheckBox
            End Get
            Set(value As CheckBoxEx)
                _allCheckBox = value
            End Set
        End Property

        Public Sub SetFocus() Implements IControlEx.SetFocus
            Me.Focus()
        End Sub

        Private Sub AllCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles _allCheckBox.CheckedChanged
            If Cols.Count <= SELECT_COL Then Return
            For row As Integer = Rows.Fixed To DataRowEnd()
                Me(row, SELECT_COL) = _allCheckBox.Checked
            Next
            OnSelectionChanged(EventArgs.Empty)
        End Sub

        Public Function GetSelectCount() As Integer
            If Cols.Count <= SELECT_COL Then Return 0
            Dim count As Integer = 0
            For row As Integer = Rows.Fixed To DataRowEnd()
                Dim check As Object = Me(row, SELECT_COL)
                If check IsNot Nothing AndAlso Not IsDBNull(check) AndAlso CBool(check) Then count += 1
            Next
            Return count
        End Function

        ''' <summary>The last data row (the new-row line of AllowAddNew is not one).</summary>
        Private Function DataRowEnd() As Integer
            Return Rows.Count - If(AllowAddNew, 2, 1)
        End Function

        Public Sub SetGridReadOnly()
            If _savedEditing Is Nothing Then
                _savedEditing = New List(Of Boolean)
                For col As Integer = 0 To Cols.Count - 1
                    _savedEditing.Add(Cols(col).AllowEditing)
                Next
            End If
            For col As Integer = 0 To Cols.Count - 1
                Cols(col).AllowEditing = (col = SELECT_COL AndAlso _savedEditing(col))
            Next
        End Sub

        Public Sub UnSetGridReadOnly()
            If _savedEditing Is Nothing Then Return
            For col As Integer = 0 To Math.Min(Cols.Count, _savedEditing.Count) - 1
                Cols(col).AllowEditing = _savedEditing(col)
            Next
            _savedEditing = Nothing
        End Sub

        Public Sub SortByTable(ByVal argFormID As String, ByVal argGridName As String)
            For Each setting As DataRow In Entity.T070WrkGridSort.GetGridSort(argFormID, argGridName).Rows
                Dim name As String = Priralor.Connection.DBHelper.GetString(setting("col_nm"))
                Dim width As Integer = Priralor.Connection.DBHelper.GetInt(setting("col_width"))
                For col As Integer = 0 To Cols.Count - 1
                    If Not String.Equals(Cols(col).Name, name, StringComparison.OrdinalIgnoreCase) Then Continue For
                    Cols(col).Visible = Priralor.Connection.DBHelper.GetString(setting("disp_flg")) = "1"
                    If width > 0 Then Cols(col).Width = width
                Next
            Next
        End Sub

    End Class

End Namespace
