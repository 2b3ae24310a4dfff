' Mirrors the "keep all" toggle's state onto every other ToggleButton placed directly on this
' control; the load handler only returns early at design time.
Option Explicit On

Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Keep_07

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        If Me.DesignMode() Then
            '   デザイン時は処理を実行しない
            Exit Sub
        End If

    End Sub


    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click


        Dim ctl As Control
        Dim tBtn As ToggleButton

        For Each ctl In Controls
            ' The exact-type check skips ToggleButton subclasses, and only direct children are
            ' scanned, not nested containers; a Tag of "all" keeps the master button out of the
            ' loop.
            If ctl.GetType.Equals(GetType(ToggleButton)) And DBHelper.GetString(ctl.Tag) <> "all" Then
                tBtn = CType(ctl, ToggleButton)
                tBtn.ToggleState = btnKeepAll.ToggleState
            End If
        Next

    End Sub


End Class
