Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Namespace Forms

    ''' <summary>
    ''' The frame of the registration screens other parts open (customers M11, products M08): a field a
    ''' row beside its caption, then 登録 and キャンセル. The fields are the screen's inputs; 登録 closes
    ''' the screen with OK once CheckGroup passes (the fields marked IsRequired are filled in).
    ''' </summary>
    Public MustInherit Class SubEntryForm
        Inherits BaseSubForm

        Private m_Fields As Control() = {}
        Private WithEvents btnSubmit As New Button With {.Name = "btnSubmit", .Text = "登録"}

        ''' <summary>Lays the screen out: the caption argTitle, the fields with their captions.</summary>
        Protected Sub SetFields(ByVal argTitle As String, ByVal argCaptions As String(), ByVal argFields As Control())
            m_Fields = argFields
            Dim btnCancel As New Button With {.Name = "btnCancel", .Text = "キャンセル", .DialogResult = DialogResult.Cancel}
            SetDialogFrame(Me, argTitle, btnCancel)
            For i As Integer = 0 To argFields.Length - 1
                Me.Controls.Add(New Label With {.Text = argCaptions(i), .Location = New Point(12, 15 + 27 * i), .AutoSize = True})
                argFields(i).SetBounds(110, 12 + 27 * i, 300, 21)
                Me.Controls.Add(argFields(i))
            Next
            Dim y As Integer = 20 + 27 * argFields.Length
            btnSubmit.Location = New Point(254, y)
            btnCancel.Location = New Point(335, y)
            Me.Controls.AddRange(New Control() {btnSubmit, btnCancel})
            Me.ClientSize = New Size(422, y + 35)
        End Sub

        Protected Overrides Sub Initialize()
            m_Controls.AddRange(m_Fields.OfType(Of IControlEx)().ToArray())
        End Sub

        Private Sub btnSubmit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSubmit.Click
            If CheckGroup() Then Me.DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
