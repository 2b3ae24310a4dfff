' Copies the keep-all button's toggle state to the toggle buttons placed directly on this control
' each time that button is clicked.
Imports Priralor.Connection
Imports System.Windows.Forms
Public Class ucl420107M30P01V01_Keep_02_03
    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If DesignMode Then
            Return

        End If

    End Sub
#Region "全選択イベント"
    Private Sub btnKeepAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKeepAll.Click
        Dim ctl As Control
        For Each ctl In Controls
            ' Only direct children of exactly the ToggleButton type match, so buttons inside
            ' nested containers or of derived types stay unchanged, and buttons whose Tag reads
            ' "all" are skipped.
            If ctl.GetType().Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)) And DBHelper.GetString(ctl.Tag) <> "all" Then
                Dim tb As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton = ctl
                tb.ToggleState = btnKeepAll.ToggleState
            End If
        Next
    End Sub
#End Region
End Class
