''' <summary>The look the framework's dialogs share.</summary>
Friend Module DialogFrame

    ''' <summary>A fixed frame with the caption argTitle, centred on its owner, without minimize and maximize; Esc presses argCancel.</summary>
    Friend Sub SetDialogFrame(ByVal argForm As Form, ByVal argTitle As String, ByVal argCancel As Button)
        argForm.Text = argTitle
        argForm.FormBorderStyle = FormBorderStyle.FixedDialog
        argForm.StartPosition = FormStartPosition.CenterParent
        argForm.MinimizeBox = False
        argForm.MaximizeBox = False
        argForm.CancelButton = argCancel
    End Sub

End Module
