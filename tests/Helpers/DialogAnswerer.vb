Imports System.Windows.Forms

''' <summary>
''' Answers the modal message boxes and dialogs a job opens while a test drives it: every tick it
''' closes the newest open form that is not one of the forms the test holds, with the next answer.
''' An answer may instead be an Action(Of Form): it is run on that dialog (posted to its message
''' loop, so it may fill the dialog and press its buttons, and the dialogs this opens take the next
''' answers), and the dialog is left for the action to close.
''' </summary>
Public Class DialogAnswerer
    Implements IDisposable

    Private ReadOnly _timer As New Timer With {.Interval = 50}
    Private ReadOnly _answers As New Queue(Of Object)
    Private ReadOnly _keep As New List(Of Form)
    Public ReadOnly Property Seen As New List(Of String)

    Public Sub New(ParamArray answers As DialogResult())
        Add(answers.Cast(Of Object)().ToArray())
        AddHandler _timer.Tick, AddressOf Answer
        _timer.Start()
    End Sub

    ''' <summary>Queues further answers: DialogResult values or Action(Of Form) steps.</summary>
    Public Sub Add(ParamArray answers As Object())
        For Each a In answers
            _answers.Enqueue(a)
        Next
    End Sub

    Public Sub Keep(frm As Form)
        _keep.Add(frm)
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Dim frm As Form = Application.OpenForms(i)
            If _keep.Contains(frm) OrElse Not frm.Modal Then Continue For
            Seen.Add(frm.Text & ":" & String.Join("|", TextsOf(frm)))
            Dim answer As Object = If(_answers.Count > 0, _answers.Dequeue(), DialogResult.OK)
            If TypeOf answer Is Action(Of Form) Then
                _keep.Add(frm)
                Dim act As Action(Of Form) = DirectCast(answer, Action(Of Form))
                frm.BeginInvoke(Sub()
                                    Try
                                        act(frm)
                                    Catch ex As Exception
                                        ' Seen tells the test; the dialog is closed so the job can go on.
                                        Seen.Add("Exception: " & ex.ToString())
                                        frm.DialogResult = DialogResult.Cancel
                                    End Try
                                End Sub)
            Else
                frm.DialogResult = DirectCast(answer, DialogResult)
            End If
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
