''' <summary>
''' 処理中フォーム: MainForm shows it (as the default instance) while the deletes run and closes it
''' when they end.
''' </summary>
Public Class FrmWaiting
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Fills the whole client area, so the centred waiting message is the only thing on the form.
    ''' </summary>
    Friend WithEvents lblWaiting As System.Windows.Forms.Label

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally still disposes the form itself even when disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub InitializeComponent()
        Me.lblWaiting = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblWaiting
        '
        Me.lblWaiting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWaiting.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWaiting.Name = "lblWaiting"
        Me.lblWaiting.Text = "処理中です。しばらくお待ちください。"
        Me.lblWaiting.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmWaiting
        '
        Me.ClientSize = New System.Drawing.Size(360, 80)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblWaiting)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmWaiting"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = MainForm.STR_MSG_TITLE
        Me.ResumeLayout(False)
    End Sub

End Class
