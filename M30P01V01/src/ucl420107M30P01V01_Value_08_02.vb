' Sets up a user control's input fields when it loads and ties the delivery-date inputs to the
' chosen additional service. The load handler pairs each label with its inputs through
' CommandControls, registers the inputs in m_Controls, and fills the dropdowns from T070CodMst
' code lists. The date button opens a picker dialog, and the service dropdown's change handler
' turns date entry on or off.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Value_08_02


    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Skipped in the designer, so design-time rendering does not reach the code master or
        ' register controls.
        If Not DesignMode Then
            lblHaitatsushitei_sbt.CommandControls.Add(chkHaitatsushitei_sbt)
            lblAddService.CommandControls.Add(CmbAddService)
            m_Controls.Add(chkHaitatsushitei_sbt)
            m_Controls.Add(CmbAddService)
            ' The extra condition limits the service list to code numbers 0, 6, 7 and 8, which
            ' includes the "6" that CmbAddService_SelectedIndexChanged checks.
            CmbAddService.SetItems(True, "AND code_no IN ('0', '6', '7', '8')")
            cmbHaitatsushitei_zon_kbn.SetItems(True)
            lblHaitatsushitei_ymd.CommandControls.Add(txtHaitatsushitei_ymd)
            lblHaitatsushitei_ymd.CommandControls.Add(btnHaitatsushitei_ymd)
            lblHaitatsushitei_zon_kbn.CommandControls.Add(cmbHaitatsushitei_zon_kbn)
            m_Controls.Add(txtHaitatsushitei_ymd)
            m_Controls.Add(cmbHaitatsushitei_zon_kbn)

            ' Each of the two place lists gets its own item set from the same sorted category,
            ' starting with an empty code and name so that no place can be chosen. A category with
            ' no rows leaves only that blank entry.
            Dim dropdownitems As New DropDownItems()
            Dim res As DataTable
            dropdownitems.Add("", "")
            res = T070CodMst.GetCodeListSort("配達指定場所コード区分")
            For Each row As DataRow In res.Rows
                Dim code As String = row("code_no").ToString().Trim()
                Dim name As String = row("code_nm").ToString().Trim()
                dropdownitems.Add(code, name)
            Next
            cmbShiteibasyo_Kibou1.SetItems(dropdownitems)

            Dim dropdownitems_0 As New DropDownItems()
            Dim res_0 As DataTable
            dropdownitems_0.Add("", "")
            res_0 = T070CodMst.GetCodeListSort("配達指定場所コード区分")
            For Each row As DataRow In res_0.Rows
                Dim code0 As String = row("code_no").ToString().Trim()
                Dim name0 As String = row("code_nm").ToString().Trim()
                dropdownitems_0.Add(code0, name0)
            Next
            cmbShiteibasyo_Kibou2.SetItems(dropdownitems_0)


            ' The chime list uses the unsorted GetCodeList and has no blank entry, so it offers
            ' only the codes the master returns.
            Dim dropdownitems1 As New DropDownItems()
            Dim res1 As DataTable
            res1 = T070CodMst.GetCodeList("チャイム区分")
            For Each row As DataRow In res1.Rows
                Dim code2 As String = row("code_no").ToString().Trim()
                Dim name2 As String = row("code_nm").ToString().Trim()
                dropdownitems1.Add(code2, name2)

            Next
            cmbShiteibasyo_Chime.SetItems(dropdownitems1)
            m_Controls.Add(cmbShiteibasyo_Kibou1)
            m_Controls.Add(cmbShiteibasyo_Kibou2)
            m_Controls.Add(cmbShiteibasyo_Chime)

            lblShiteibasyo_Flg.CommandControls.Add(chkShiteibasyo_Flg)
            lblShiteibasyo_Kibou1.CommandControls.Add(cmbShiteibasyo_Kibou1)
            lblShiteibasyo_Kibou2.CommandControls.Add(cmbShiteibasyo_Kibou2)
            lblShiteibasyo_chime.CommandControls.Add(cmbShiteibasyo_Chime)
        End If
    End Sub


    Private Sub btnHaitatsushitei_ymd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHaitatsushitei_ymd.Click
        ' The Using block disposes the dialog. The date field changes only on OK, so cancelling
        ' keeps the current value.
        Using dialog As New SubDateForm()
            If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtHaitatsushitei_ymd.Value = dialog.SelectDate
            End If
        End Using
    End Sub

    Private Sub CmbAddService_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbAddService.SelectedIndexChanged
        ' Only code "6" enables the date inputs. Any other selection, blank included, clears the
        ' date and disables the label, box and button, so no date is left in place for another
        ' service.
        If DBHelper.GetString(CmbAddService.SelectedValue).Trim() = "6" Then
            lblHaitatsushitei_ymd.Enabled = True
            txtHaitatsushitei_ymd.Enabled = True
            btnHaitatsushitei_ymd.Enabled = True
        Else
            txtHaitatsushitei_ymd.Text = ""
            txtHaitatsushitei_ymd.Enabled = False
            lblHaitatsushitei_ymd.Enabled = False
            btnHaitatsushitei_ymd.Enabled = False
        End If
    End Sub
End Class
