Imports System.Windows.Forms

''' <summary>
''' Answers the modal message boxes and dialogs a job opens while a test drives it: every tick it
''' closes the newest open modal form with the next answer (OK when none is left). An answer may
''' instead be a Sub taking the form: it is run on that dialog (posted to its message loop, so it
''' may fill the dialog and press its buttons, and the dialogs this opens take the next answers),
''' and the dialog is left for it to close.
''' </summary>
Public Class DialogAnswerer
    Implements IDisposable

    Private ReadOnly _timer As New Timer With {.Interval = 50}
    Private ReadOnly _answers As New Queue(Of Object)
    Private ReadOnly _worked As New List(Of Form)
    Public ReadOnly Property Seen As New List(Of String)

    Public Sub New(ParamArray answers As Object())
        Add(answers)
        AddHandler _timer.Tick, AddressOf Answer
        _timer.Start()
    End Sub

    ''' <summary>Queues further answers: DialogResult values or Subs taking the dialog.</summary>
    Public Sub Add(ParamArray answers As Object())
        For Each a In answers
            _answers.Enqueue(a)
        Next
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Dim frm As Form = Application.OpenForms(i)
            If _worked.Contains(frm) OrElse Not frm.Modal Then Continue For
            Seen.Add(frm.Text & ":" & String.Join("|", TextsOf(frm)))
            Dim answer As Object = If(_answers.Count > 0, _answers.Dequeue(), DialogResult.OK)
            If TypeOf answer Is [Delegate] Then
                _worked.Add(frm)
                frm.BeginInvoke(Sub()
                                    Try
                                        DirectCast(answer, [Delegate]).DynamicInvoke(frm)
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
