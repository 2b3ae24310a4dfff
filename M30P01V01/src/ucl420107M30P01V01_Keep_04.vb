' A group box whose master toggle button copies its state to the other toggle buttons placed
' directly inside it.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection.DBHelper

Public Class ucl420107M30P01V01_Keep_04
    Inherits uclKeepGroupBoxBase

    Private Sub otodoke_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Me.DesignMode Then
            Exit Sub
        End If

    End Sub

    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click


        ' Only direct children are visited, so toggles inside nested containers are not changed.
        For Each ctl As Control In Me.Controls
            ' The exact type match skips subclasses, and the "all" tag skips the master button
            ' itself.
            If ctl.GetType().Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)) _
                And GetString(ctl.Tag) <> "all" Then
                Dim btn As ToggleButton = DirectCast(ctl, ToggleButton)

                btn.ToggleState = btnKeepAll.ToggleState

            End If
        Next

    End Sub

End Class
