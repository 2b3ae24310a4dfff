' Copies the master keep toggle's state onto the toggle buttons placed directly on this control,
' each time the master is clicked.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection.DBHelper

Public Class ucl420107M30P01V01_Keep_08

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim b As Boolean = Me.DesignMode
    End Sub

    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        '全項目保持しない/保持する切替(除外項目を設定する場合、対象<>"")
        For Each c As Windows.Forms.Control In Me.Controls
            ' Only exact ToggleButton types match, not subclasses, and only direct children are
            ' scanned; a Tag of "all" skips that button.
            If c.GetType.Equals(GetType(ToggleButton)) And GetString(c.Tag) <> "all" Then
                Dim tgl As ToggleButton = CType(c, ToggleButton)
                tgl.ToggleState = Me.btnKeepAll.ToggleState
            End If
        Next
    End Sub
End Class
