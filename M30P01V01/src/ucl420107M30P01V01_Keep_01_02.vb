' A user control whose master toggle copies its state to the other toggle buttons placed directly
' on it.
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Keep_01_02

    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Me.DesignMode Then
            Return
        End If

    End Sub

    Private Sub btnKeepAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKeepAll.Click

        For Each c As Control In Me.Controls
            ' Only controls of exactly this type match, not subclasses or nested children, and any
            ' tagged "all" are left unchanged.
            If c.GetType.Equals(GetType(Z01I01V01.Controls.ToggleButton)) And (Not DBHelper.GetString(c.Tag) = "all") Then
                Dim tb As Z01I01V01.Controls.ToggleButton = c
                tb.ToggleState = Me.btnKeepAll.ToggleState
            End If
        Next

    End Sub

End Class
