' A group box whose keep-all toggle copies its state onto each toggle button directly inside it,
' except those whose tag reads "all"; the load handler only reads design mode.
Imports Priralor.Connection
Partial Public Class ucl420107M30P01V01_Keep_05_02
    Inherits uclKeepGroupBoxBase

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim design_mode As Boolean = Me.DesignMode
    End Sub

    Private Sub btnKeepAll_Click(sender As Object, e As EventArgs) Handles btnKeepAll.Click
        For Each ctrl As Control In Me.Controls
            ' The exact type match skips subclasses of ToggleButton, and "And" evaluates the tag
            ' check for every control, not only toggle buttons.
            If ctrl.GetType.Equals(GetType(Z01I01V01.Controls.ToggleButton)) _
        And Not DBHelper.GetString(ctrl.Tag) = "all" Then
                Dim tbtnc As Z01I01V01.Controls.ToggleButton = ctrl
                tbtnc.ToggleState = btnKeepAll.ToggleState
            End If
        Next

    End Sub

End Class
