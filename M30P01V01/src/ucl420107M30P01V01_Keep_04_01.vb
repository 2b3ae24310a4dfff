' Sets a group of toggle buttons together: clicking btnKeepAll copies its own toggle state onto
' the other toggle buttons on this control.
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Keep_04_01

    ''' <summary>
    ''' ロードイベント
    ''' </summary>
    Private Sub otodoke_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'デザインモードであれば抜ける
        If Me.DesignMode Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' 全てを保持する
    ''' </summary>
    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        For Each ctl As Control In Me.Controls
            ' Only direct children of exactly this toggle-button type are matched, so nested or
            ' derived controls are skipped, and any tagged "all" are left unchanged.
            If ctl.GetType.Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)) And Not DBHelper.GetString(ctl.Tag) = "all" Then
                Dim obj As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton = CType(ctl, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)
                obj.ToggleState = btnKeepAll.ToggleState
            End If
        Next

    End Sub

End Class
