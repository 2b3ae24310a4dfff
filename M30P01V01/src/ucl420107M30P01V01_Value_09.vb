' On load, outside the designer, the same three radio buttons are added to the label's
' CommandControls and then to m_Controls.
Partial Public Class ucl420107M30P01V01_Value_09
    '------------------------------
    '     load function
    '------------------------------
    Private Sub otodoke_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Design-time rendering leaves both collections unchanged.
        If Not DesignMode Then
            Me.lblWari_kbn.CommandControls.Add(Me.rdoWari_kbn0)
            Me.lblWari_kbn.CommandControls.Add(Me.rdoYupack_doitsuwari_kbn)
            Me.lblWari_kbn.CommandControls.Add(Me.rdoYupack_fukusuwari_kbn)

            ' The same three buttons are added in the same order as above.
            m_Controls.Add(Me.rdoWari_kbn0)
            m_Controls.Add(Me.rdoYupack_doitsuwari_kbn)
            m_Controls.Add(Me.rdoYupack_fukusuwari_kbn)
        End If
    End Sub

End Class
