' A user control whose keep-all toggle copies its state onto the other ToggleButtons placed
' directly on it; any whose Tag reads "all" is left unchanged.
Imports Priralor.Connection.DBHelper
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Public Class ucl420107M30P01V01_Keep_02


    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' デザインモードなら処理を抜ける
        If DesignMode Then Exit Sub

    End Sub


    Private Sub btnKeepAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        Dim c As Control
        For Each c In Me.Controls
            ' The exact-type match skips subclasses of ToggleButton, and controls inside nested
            ' containers are never visited.
            If c.GetType.Equals(GetType(ToggleButton)) And GetString(c.Tag) <> "all" Then
                CType(c, Z01I01V01.Controls.ToggleButton).ToggleState = btnKeepAll.ToggleState
            End If
        Next
    End Sub
End Class
