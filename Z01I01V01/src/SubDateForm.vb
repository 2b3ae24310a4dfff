''' <summary>日付を選ぶダイアログ（カレンダー）。日付をクリックするか OK で閉じると、SelectDate が選んだ日付（yyyy/MM/dd）。</summary>
Public Class SubDateForm
    Inherits Form

    ''' <summary>
    ''' MaxSelectionCount = 1 keeps the selection to a single day, so SelectionStart is the chosen
    ''' date.
    ''' </summary>
    Private WithEvents calDate As New MonthCalendar With {.Name = "calDate", .MaxSelectionCount = 1, .Location = New Point(12, 12), .Font = New Font("MS UI Gothic", 10.5!)}
    Private ReadOnly btnOK As New Button With {.Name = "btnOK", .Text = "OK", .DialogResult = DialogResult.OK}
    Private ReadOnly btnCancel As New Button With {.Name = "btnCancel", .Text = "キャンセル", .DialogResult = DialogResult.Cancel}

    Public Property SelectDate As String = String.Empty

    Public Sub New()
        SetDialogFrame(Me, "日付選択", btnCancel)
        Me.AcceptButton = btnOK
        ' OK starts two button widths plus 6 pixels left of the calendar's right edge, and Cancel
        ' ends at that edge. The two sit side by side with a 6-pixel gap.
        btnOK.Location = New Point(calDate.Right - 2 * btnOK.Width - 6, calDate.Bottom + 10)
        btnCancel.Location = New Point(calDate.Right - btnCancel.Width, calDate.Bottom + 10)
        ' Adds a 12-pixel margin to the right of the calendar and below the buttons.
        Me.ClientSize = New Size(calDate.Right + 12, btnOK.Bottom + 12)
        Me.Controls.AddRange(New Control() {calDate, btnOK, btnCancel})
    End Sub

    ''' <summary>
    ''' Setting DialogResult closes the modal dialog, so one click on a date both picks it and
    ''' closes.
    ''' </summary>
    Private Sub calDate_DateSelected(ByVal sender As Object, ByVal e As DateRangeEventArgs) Handles calDate.DateSelected
        Me.DialogResult = DialogResult.OK
    End Sub

    Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
        ' The date is taken only on OK, so Cancel leaves SelectDate unchanged (empty at first).
        ' InvariantCulture keeps the "/" literal whatever the machine's date separator is, with
        ' month and day padded to two digits.
        If Me.DialogResult = DialogResult.OK Then SelectDate = calDate.SelectionStart.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture)
        MyBase.OnFormClosing(e)
    End Sub

End Class
