' When btnKeepAll is clicked, its toggle state is copied onto the toggle buttons that sit directly
' on this control.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection
Public Class ucl420107M30P01V01_Keep_14


    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Me.DesignMode Then Exit Sub


    End Sub

    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click


        Dim oCon As Control
        For Each oCon In Me.Controls

            ' The exact type match skips ToggleButton subclasses, And evaluates both sides, and
            ' buttons whose Tag reads "all" keep their state.
            If oCon.GetType.Equals(GetType(ToggleButton)) And DBHelper.GetString(oCon.Tag) <> "all" Then
                Dim btn As ToggleButton = DirectCast(oCon, ToggleButton)
                btn.ToggleState = btnKeepAll.ToggleState
            End If

        Next

    End Sub
End Class
