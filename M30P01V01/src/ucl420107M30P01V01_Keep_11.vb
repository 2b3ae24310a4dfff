' Copies the keep-all button's toggle state onto the other toggle buttons of this control whenever
' it is clicked; loading does nothing beyond leaving early in design mode.
Imports Priralor.Connection

Partial Public Class ucl420107M30P01V01_Keep_11

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Me.DesignMode Then
            Exit Sub
        End If

    End Sub

    ''' <summary>枠全体の保持状態を切り替える</summary>
    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click

        Dim obj As Control

        ' Only direct children are visited, so buttons inside nested containers are not reached.
        For Each obj In Me.Controls

            ' Exact type comparison skips subclasses of ToggleButton, and the "all" tag excludes
            ' the keep-all button itself.
            If obj.GetType.Equals(GetType(Z01I01V01.Controls.ToggleButton)) _
                And (Not DBHelper.GetString(obj.Tag) = "all") Then

                Dim btn As Z01I01V01.Controls.ToggleButton = DirectCast(obj, Z01I01V01.Controls.ToggleButton)

                btn.ToggleState = btnKeepAll.ToggleState

            End If

        Next

    End Sub
End Class
