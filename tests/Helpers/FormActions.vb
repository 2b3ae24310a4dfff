Imports System.Reflection
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>What a user does on a screen: find its controls, press its function-key bar, type into
''' and click grid cells, choose a file in a file dialog; and calls into a screen's private handlers.</summary>
Public Module FormActions

    ''' <summary>The control at the path of control names below root (each name searched below the one before).</summary>
    Public Function Find(Of T As Control)(root As Control, ParamArray names As String()) As T
        Return DirectCast(names.Aggregate(root, Function(c, name) c.Controls.Find(name, True).First()), T)
    End Function

    ''' <summary>The buttons of the function-key bar (those that name a method of the form).</summary>
    Public Function Bar(ctl As Control) As List(Of FunctionButton)
        Dim list As New List(Of FunctionButton)
        For Each c As Control In ctl.Controls
            If TypeOf c Is FunctionButton AndAlso DirectCast(c, FunctionButton).Method <> "" Then list.Add(DirectCast(c, FunctionButton))
            list.AddRange(Bar(c))
        Next
        Return list
    End Function

    ''' <summary>Presses the (enabled) bar button that runs the form's Public Sub <paramref name="method"/>.</summary>
    Public Sub Press(frm As Form, method As String)
        Dim button As FunctionButton = Bar(frm).Single(Function(b) b.Method = method)
        Assert.True(button.Enabled, method)
        button.PerformClick()
    End Sub

    Public Function ColOf(grid As FlexGridEx, name As String) As Integer
        Return Enumerable.Range(0, grid.Cols.Count).First(Function(c) grid.Cols(c).Name = name)
    End Function

    ''' <summary>Types text into a cell as the user does (BeforeEdit, the edit, AfterEdit).</summary>
    Public Sub EditCell(grid As FlexGridEx, row As Integer, name As String, text As String)
        grid.Select(row, ColOf(grid, name))
        Assert.True(grid.BeginEdit(True))
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub

    ''' <summary>Clicks the "..." button of a cell.</summary>
    Public Sub ClickCellButton(grid As FlexGridEx, row As Integer, name As String)
        Dim index As Integer = ColOf(grid, name) - 1
        Dim args As New DataGridViewCellMouseEventArgs(index, row - 1, grid.Columns(index).Width - 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {args})
    End Sub

    ''' <summary>Types the path into an open or save file dialog's file name box and presses its Open/Save button.</summary>
    Public Function ChooseFile(path As String) As Action(Of Form)
        Return Sub(f)
                   Const fields As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                   Dim dialog As Object = f.GetType().GetField("owner", fields).GetValue(f)
                   DirectCast(GetType(FileDialog).GetField("fileNameComboBox", fields).GetValue(dialog), ComboBox).Text = path
                   DirectCast(GetType(FileDialog).GetField("openSaveButton", fields).GetValue(dialog), Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Calls a private handler or method of the screen.</summary>
    Public Function Invoke(target As Object, name As String, ParamArray args As Object()) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
    End Function

    Public Sub Click(target As Object, handler As String)
        Invoke(target, handler, target, EventArgs.Empty)
    End Sub

End Module
