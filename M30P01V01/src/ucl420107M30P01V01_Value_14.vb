Public Class ucl420107M30P01V01_Value_14

#Region "メソッド"

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Me.DesignMode Then
            Me.lblTodoke_group_cd.CommandControls.Add(Me.txtTodoke_group_cd)
            Me.lblTodoke_group_cd.CommandControls.Add(Me.btnTodoke_group_cd)
            Me.lblTodoke_group_cd.CommandControls.Add(Me.lblTodoke_group_nm)
            Me.m_Controls.Add(Me.txtTodoke_group_cd)
        End If
    End Sub

    Public Sub ClearView()
        If Me.txtTodoke_group_cd.Text.Trim = String.Empty Then
            Me.lblTodoke_group_nm.Text = String.Empty
        End If
    End Sub

#End Region

End Class
