''' <summary>
'''  料金／運賃情報(M30P01V01)
''' </summary>
Public Class ucl420107M30P01V01_Value_09_01
    Inherits Z01I01V01.Controls.CollapseGroupBox

    ''' <summary>
    ''' ユーザーコントロールのロード処理
    ''' </summary>
    Private Sub otodoke_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' DesignMode is checked so that run-time-only setup never executes while the designer
        ' hosts the control.
        If Not Me.DesignMode Then

        End If

    End Sub

End Class
