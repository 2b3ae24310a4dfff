' Copies the on/off state of the btnKeepAll toggle button onto the ToggleButton controls placed
' directly on this user control, except any whose Tag reads "all".
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Keep_11_01

    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Me.DesignMode Then
            Exit Sub
        End If

    End Sub

    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click

        Dim ctl As Control
        Dim tb As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton

        ' Only direct children are visited, so toggle buttons nested inside panels or group boxes
        ' keep their state.
        For Each ctl In Me.Controls
            ' The type test is an exact match, so subclasses of ToggleButton are skipped.
            If ctl.GetType.Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)) _
                And DBHelper.GetString(ctl.Tag) <> "all" Then
                tb = DirectCast(ctl, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)
                tb.ToggleState = Me.btnKeepAll.ToggleState
            End If
        Next

    End Sub

End Class
