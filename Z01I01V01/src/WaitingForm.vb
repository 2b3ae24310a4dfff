''' <summary>
''' Modal "please wait" window. When shown it runs the owner's ProcessWithWaitingForm and closes
''' when that returns (DialogResult OK on True, Cancel on False). SetMessage shows a progress text
''' and lets the window answer, so its cancel button, which calls the owner's CancelWaitingForm,
''' can be pressed between the steps.
''' </summary>
Public Class WaitingForm
    Inherits Form

    Private ReadOnly m_Owner As BaseControl
    Private ReadOnly lblMessage As New Label With {.Location = New Point(20, 20), .Size = New Size(360, 40), .TextAlign = ContentAlignment.MiddleCenter}
    Private WithEvents btnCancel As New Button With {.Text = "キャンセル", .Location = New Point(150, 70), .Size = New Size(100, 28)}

    Public Sub New(argOwner As BaseControl)
        m_Owner = argOwner
        Me.Text = "処理中"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.ControlBox = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(400, 110)
        Me.Controls.AddRange(New Control() {lblMessage, btnCancel})
    End Sub

    Public Sub SetMessage(argMessage As String)
        lblMessage.Text = argMessage
        lblMessage.Refresh()
        Application.DoEvents()
    End Sub

    Protected Overrides Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)
        Me.Refresh()
        Me.DialogResult = If(m_Owner.ProcessWithWaitingForm(Me), DialogResult.OK, DialogResult.Cancel)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        m_Owner.CancelWaitingForm(Me)
    End Sub

End Class
