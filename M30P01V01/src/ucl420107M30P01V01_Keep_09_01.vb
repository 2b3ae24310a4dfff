' Clicking btnKeepAll sets every ToggleButton placed directly on this control to the same on/off
' state as btnKeepAll itself.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Public Class ucl420107M30P01V01_Keep_09_01

    Private Sub otodoke_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.DesignMode() = True Then
        End If
    End Sub

    Private Sub btnKeepAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        Dim ctl As Control

        For Each ctl In Me.Controls

            ' Buttons tagged "all" are left alone, and the type test needs an exact ToggleButton,
            ' so derived types and controls inside panels stay unchanged.
            If ctl.GetType().Equals(GetType(ToggleButton)) And Not (DBHelper.GetString(ctl.Tag) = "all") Then

                Dim button As ToggleButton = CType(ctl, ToggleButton)
                button.ToggleState = btnKeepAll.ToggleState

            End If

        Next ctl
    End Sub

End Class 'ucl420107M30P01V01_Keep_09_01
