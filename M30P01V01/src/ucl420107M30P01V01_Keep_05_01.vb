' A user control whose keep-all toggle copies its state onto the other toggle buttons placed
' directly on it; the load handler does nothing in either mode.
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Keep_05_01

    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Me.DesignMode Then

        Else

        End If
    End Sub

    Private Sub btnKeepAll_Click(sender As Object, e As EventArgs) Handles btnKeepAll.Click
        For Each obj As Control In Me.Controls
            ' Matches the exact type, so subclasses and controls nested in containers are skipped;
            ' buttons whose Tag reads "all" are excluded.
            If obj.GetType().Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)) And DBHelper.GetString(obj.Tag) <> "all" Then
                Dim TB As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
                TB = CType(obj, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)
                TB.ToggleState = btnKeepAll.ToggleState
            End If
        Next
    End Sub
End Class
