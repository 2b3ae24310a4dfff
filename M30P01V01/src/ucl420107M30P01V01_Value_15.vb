' Populates the combo box and links the code box, lookup button, name label and combo box to their
' caption labels on load. ClearView and SetView then react only to the trimmed code text, so a
' code of only spaces counts as empty.
Public Partial Class ucl420107M30P01V01_Value_15

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Skipped in the designer, so items and control links are added only at run time.
        If Not Me.DesignMode Then
            Me.cmbSetshohin_kbn.SetItems()
            CType(Me.lblSetshohin_cd.CommandControls, List(Of Object)).Add(Me.txtSetshohin_cd)
            CType(Me.lblSetshohin_cd.CommandControls, List(Of Object)).Add(Me.btnSetshohin_cd)
            CType(Me.lblSetshohin_cd.CommandControls, List(Of Object)).Add(Me.lblSetshohin_nm)
            CType(Me.lblSetshohin_kbn.CommandControls, List(Of Object)).Add(Me.cmbSetshohin_kbn)
            Me.m_Controls.Add(Me.txtSetshohin_cd)
            Me.m_Controls.Add(Me.cmbSetshohin_kbn)
        End If
    End Sub

    Public Sub ClearView()
        If Me.txtSetshohin_cd.Text.Trim = String.Empty Then
            Me.lblSetshohin_nm.Text = String.Empty
        End If
    End Sub

    Public Sub SetView()

        If Me.txtSetshohin_cd.Text.Trim = String.Empty Then
            Me.lblSetshohin_kbn.IsTemplateEnable = False
            Me.cmbSetshohin_kbn.Enabled = False
            Me.cmbSetshohin_kbn.SelectedIndex = -1
            Me.lblSetshohin_kbn.Enabled = False
        Else
            Me.cmbSetshohin_kbn.Enabled = True
            ' Selects the first item when nothing is selected, such as after an empty code reset
            ' the index to -1.
            If Me.cmbSetshohin_kbn.SelectedIndex = -1 Then
                Me.cmbSetshohin_kbn.SelectedIndex = 0
            End If
            Me.lblSetshohin_kbn.Enabled = True
        End If
    End Sub

End Class
