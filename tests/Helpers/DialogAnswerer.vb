Imports System.Windows.Forms

''' <summary>
''' Answers the modal message boxes and dialogs a job opens while a test drives it: every tick it
''' closes the newest open form that is not one of the forms the test holds, with the next answer.
''' </summary>
Public Class DialogAnswerer
    Implements IDisposable

    Private ReadOnly _timer As New Timer With {.Interval = 50}
    Private ReadOnly _answers As New Queue(Of DialogResult)
    Private ReadOnly _keep As New List(Of Form)
    Public ReadOnly Property Seen As New List(Of String)

    Public Sub New(ParamArray answers As DialogResult())
        For Each a In answers
            _answers.Enqueue(a)
        Next
        AddHandler _timer.Tick, AddressOf Answer
        _timer.Start()
    End Sub

    Public Sub Keep(frm As Form)
        _keep.Add(frm)
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Dim frm As Form = Application.OpenForms(i)
            If _keep.Contains(frm) OrElse Not frm.Modal Then Continue For
            Seen.Add(frm.Text & ":" & String.Join("|", TextsOf(frm)))
            frm.DialogResult = If(_answers.Count > 0, _answers.Dequeue(), DialogResult.OK)
            Exit For
        Next
    End Sub

    Private Shared Function TextsOf(ctl As Control) As List(Of String)
        Dim list As New List(Of String)
        ' Mono's message box draws its text itself and keeps it in a private field.
        For Each f In ctl.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If f.FieldType Is GetType(String) AndAlso f.DeclaringType.Name = "MessageBoxForm" Then list.Add(CStr(f.GetValue(ctl)))
        Next
        For Each c As Control In ctl.Controls
            If c.Text <> "" Then list.Add(c.Text)
            list.AddRange(TextsOf(c))
        Next
        Return list
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
        _timer.Dispose()
    End Sub
End Class
