' Copies the on/off state of the keep-all toggle to the other toggle buttons placed directly on
' this group box.
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Keep_05
    Inherits uclKeepGroupBoxBase

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        If DesignMode = True Then
            Exit Sub
        End If

    End Sub

    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        Dim ctl As Control
        ' Only direct children are visited; toggles inside nested containers keep their state.
        For Each ctl In Me.Controls
            ' The exact-type test skips subclasses of ToggleButton, and any button tagged "all" is
            ' left unchanged.
            If ctl.GetType.Equals(GetType(Z01I01V01.Controls.ToggleButton)) And _
                DBHelper.GetString(ctl.Tag) <> "all" Then
                Dim btn = CType(ctl, Z01I01V01.Controls.ToggleButton)
                btn.ToggleState = btnKeepAll.ToggleState
            End If
        Next

    End Sub
End Class
