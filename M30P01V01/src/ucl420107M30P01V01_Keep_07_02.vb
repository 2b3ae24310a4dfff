' Copies the master toggle's on/off state to the other toggle buttons placed directly on this
' group box.
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Keep_07_02
    Inherits uclKeepGroupBoxBase

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Me.DesignMode Then
            Exit Sub
        End If

    End Sub
    Private Sub btnKeepAll_Click(sender As Object, e As EventArgs) Handles btnKeepAll.Click
        For Each cntrl As Control In Me.Controls
            ' An exact type match skips subclasses, and buttons tagged "all" are left unchanged.
            ' Only direct children are visited, so toggles inside nested containers keep their
            ' state.
            If cntrl.GetType.Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)) And _
            Not DBHelper.GetString(cntrl.Tag) = "all" Then
                With CType(cntrl, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)
                    .ToggleState = btnKeepAll.ToggleState
                End With
            End If
        Next
    End Sub
End Class
