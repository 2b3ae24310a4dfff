' Copies the btnKeepAll toggle state onto the other ToggleButton controls placed directly in this
' group box, so one click sets them all.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection
Public Class ucl420107M30P01V01_Keep_01_01
    Inherits uclKeepGroupBoxBase

    Private Sub goirai_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim isDesignMode = Me.DesignMode
    End Sub

    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        For Each cnt As Control In Me.Controls
            ' Only direct children of exactly type ToggleButton match, so subclasses and toggles
            ' in nested containers stay unchanged; a Tag of "all" excludes a control.
            If cnt.GetType.Equals(GetType(ToggleButton)) And DBHelper.GetString(cnt.Tag) <> "all" Then
                Dim titem = DirectCast(cnt, ToggleButton)
                titem.ToggleState = btnKeepAll.ToggleState
            End If
        Next
    End Sub
End Class
