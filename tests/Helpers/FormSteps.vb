Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Works the modal forms a job opens, one step per form in the order they open (a form with no
''' step left is closed with OK). A step runs while its form is open and may itself open more.
''' </summary>
Public Class FormSteps
    Implements IDisposable

    Private ReadOnly _timer As New Timer With {.Interval = 50}
    Private ReadOnly _steps As New Queue(Of Action(Of Form))
    Private ReadOnly _done As New HashSet(Of Form)
    Public ReadOnly Property Seen As New List(Of String)

    Public Sub New(ParamArray steps As Action(Of Form)())
        For Each s In steps
            _steps.Enqueue(s)
        Next
        AddHandler _timer.Tick, AddressOf Tick
        _timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Dim frm As Form = Application.OpenForms(i)
            If Not frm.Modal OrElse _done.Contains(frm) Then Continue For
            _done.Add(frm)
            Seen.Add(frm.Text & ":" & String.Join("|", TextsOf(frm)))
            Dim stepOf As Action(Of Form) = If(_steps.Count > 0, _steps.Dequeue(), Answer(DialogResult.OK))
            ' Run after this tick, so a step that opens a modal form leaves the timer free to work it.
            frm.BeginInvoke(stepOf, frm)
            Exit For
        Next
    End Sub

    Private Shared Function TextsOf(frm As Form) As List(Of String)
        Return DirectCast(GetType(DialogAnswerer).GetMethod("TextsOf", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, {frm}), List(Of String))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
        _timer.Dispose()
    End Sub
End Class

''' <summary>Steps for FormSteps and calls into a screen's private handlers.</summary>
Public Module FormStepActions

    Public Function Answer(result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ''' <summary>Types the path into an open or save file dialog's file name box and presses its Open/Save button.</summary>
    Public Function ChooseFile(path As String) As Action(Of Form)
        Return Sub(f)
                   Const fields As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                   Dim dialog As Object = f.GetType().GetField("owner", fields).GetValue(f)
                   DirectCast(GetType(FileDialog).GetField("fileNameComboBox", fields).GetValue(dialog), ComboBox).Text = path
                   DirectCast(GetType(FileDialog).GetField("openSaveButton", fields).GetValue(dialog), Button).PerformClick()
               End Sub
    End Function

    Public Function AllControls(parent As Control) As List(Of Control)
        Dim list As New List(Of Control)
        For Each c As Control In parent.Controls
            list.Add(c)
            list.AddRange(AllControls(c))
        Next
        Return list
    End Function

    ''' <summary>Calls a private handler or method of the screen.</summary>
    Public Function Invoke(target As Object, name As String, ParamArray args As Object()) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
    End Function

    Public Sub Click(target As Object, handler As String)
        Invoke(target, handler, target, EventArgs.Empty)
    End Sub

End Module
