''' <summary>
''' 日付選択: a calendar dialog; OK closes it with the chosen day in SelectDate as yyyy/MM/dd.
''' </summary>
Public Class SubDateForm
    Inherits Form

    Private ReadOnly calendar As New MonthCalendar With {.MaxSelectionCount = 1, .Location = New Point(8, 8)}

    ''' <summary>The chosen day, yyyy/MM/dd.</summary>
    Public ReadOnly Property SelectDate As String
        Get
            Return calendar.SelectionStart.ToString("yyyy/MM/dd")
        End Get
    End Property

    Public Sub New()
        Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
        Dim cancel As New Button With {.Text = "キャンセル", .DialogResult = DialogResult.Cancel}
        Text = "日付選択"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(calendar)
        ClientSize = New Size(calendar.Width + 16, calendar.Height + 48)
        ok.Location = New Point(ClientSize.Width - 170, calendar.Bottom + 8)
        cancel.Location = New Point(ClientSize.Width - 85, calendar.Bottom + 8)
        Controls.Add(ok)
        Controls.Add(cancel)
        AcceptButton = ok
        CancelButton = cancel
    End Sub
End Class
