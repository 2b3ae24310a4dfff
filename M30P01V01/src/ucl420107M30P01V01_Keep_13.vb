''' <summary>
''' M30P01V01_Keep_13 空港・ゴルフ・スキーのキープ。Value_13 の項目に対応する。
''' </summary>
Public Class ucl420107M30P01V01_Keep_13

    ''' <summary>
    ''' Each click on btnKeepAll passes that button's ToggleState to SetButtonToggleState.
    ''' </summary>
    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        SetButtonToggleState(btnKeepAll.ToggleState)
    End Sub

End Class
