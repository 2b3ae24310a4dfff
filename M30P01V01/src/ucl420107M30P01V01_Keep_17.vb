''' <summary>
''' Load handler checks design mode but takes no action in either case.
''' </summary>
Public Class ucl420107M30P01V01_Keep_17
    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.DesignMode = True Then

        End If
    End Sub

End Class
