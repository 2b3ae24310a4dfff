Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection

''' <summary>
''' M30P01V01_Keep_13 空港・ゴルフ・スキーのキープ。Value_13 の項目に対応する。
''' </summary>
Public Class ucl420107M30P01V01_Keep_13

    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        For Each oCon As Control In Me.Controls
            If oCon.GetType.Equals(GetType(ToggleButton)) And DBHelper.GetString(oCon.Tag) <> "all" Then
                DirectCast(oCon, ToggleButton).ToggleState = btnKeepAll.ToggleState
            End If
        Next
    End Sub

End Class
