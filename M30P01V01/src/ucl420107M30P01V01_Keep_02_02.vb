' Mirrors the keep-all button's toggle state onto the other toggle buttons placed directly on this
' group box.
Imports Priralor.Connection.DBHelper

Partial Public Class ucl420107M30P01V01_Keep_02_02
    Inherits uclKeepGroupBoxBase

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Me.DesignMode = True Then Return

    End Sub

    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click


        For Each childControl As Control In Me.Controls
            ' Exact type matching skips ToggleButton subclasses, and controls nested inside panels
            ' aren't visited; the Tag "all" marks the master button so it isn't overwritten.
            If childControl.GetType.Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)) And (Not GetString(childControl.Tag) = "all") Then
                Dim btn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton = childControl
                btn.ToggleState = btnKeepAll.ToggleState
            End If
        Next

    End Sub
End Class
