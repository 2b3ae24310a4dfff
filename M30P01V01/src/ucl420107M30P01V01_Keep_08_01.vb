' Mirrors the btnKeepAll toggle state onto the other toggle buttons placed directly on this
' control.
Imports Priralor.Connection

Partial Public Class ucl420107M30P01V01_Keep_08_01

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.DesignMode Then
            Return
        End If

    End Sub


    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        For Each ctrl As System.Windows.Forms.Control In Me.Controls
            ' Only controls whose exact type is ToggleButton match, so subclasses and buttons
            ' nested inside containers are skipped; any control tagged "all" keeps its own state.
            If ctrl.GetType.Equals(GetType(Z01I01V01.Controls.ToggleButton)) And DBHelper.GetString(ctrl.Tag) <> "all" Then
                Dim tb As Z01I01V01.Controls.ToggleButton = ctrl
                tb.ToggleState = btnKeepAll.ToggleState
            End If
        Next
    End Sub
End Class
