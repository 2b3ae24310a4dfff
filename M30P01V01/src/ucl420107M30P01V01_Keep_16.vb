' Copies the state of the select-all toggle button onto each other toggle button placed directly
' on this user control, so one press sets every one of them on or off together.
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Keep_16

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Me.DesignMode Then Return
    End Sub
    ''' <summary>
    ''' 一括指定ボタンが押された場合の動作
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        Dim con As Control
        Dim btn As Z01I01V01.Controls.ToggleButton
        For Each con In Me.Controls'コントロール一覧を取得する
            ' Only exact ToggleButton types directly on the control match, so subclasses and
            ' buttons inside nested containers are not changed; any button whose Tag reads as
            ' "all" is skipped.
            If (con.GetType.Equals(GetType(Z01I01V01.Controls.ToggleButton)) And DBHelper.GetString(con.Tag) <> "all") Then
                btn = CType(con, Z01I01V01.Controls.ToggleButton)
                btn.ToggleState = btnKeepAll.ToggleState
            End If
        Next
    End Sub

End Class
