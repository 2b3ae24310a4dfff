' Fills the delivery-option dropdowns from code master tables when the control loads, then ties
' each caption label to the input controls it governs through CommandControls and adds the inputs
' to m_Controls. All of this setup is skipped at design time, so the designer does not query the
' database. The date button opens a picker dialog and copies the chosen date into the delivery
' date box.
Imports jp.pelrora.LabelPrintClient.Z01I01V01

Public Class ucl420107M30P01V01_Value_08

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not DesignMode Then

            '20130813 追加
            '不在留置期間
            Dim fukuzaiHoryu_kikan As New Controls.DropDownItems

            ' Each row's code_no becomes the item value and constant01 its text, untrimmed, after
            ' a leading blank pair so the box can be left with no period chosen.
            Dim table As System.Data.DataTable = Entity.T070SigStgMst.GetCodeList("57")
            fukuzaiHoryu_kikan.Add("", "")
            For Each row As System.Data.DataRow In table.Rows
                Dim kbn As String = row("code_no").ToString()
                Dim nm As String = row("constant01").ToString()
                fukuzaiHoryu_kikan.Add(kbn, nm)
            Next
            cmbTomeoki_kikan.SetItems(fukuzaiHoryu_kikan)

            cmbHaitatsushitei_zon_kbn.SetItems_SysCodSort(False, String.Empty)

            lblHaitatsushitei_ymd.CommandControls.Add(txtHaitatsushitei_ymd)
            lblHaitatsushitei_ymd.CommandControls.Add(btnHaitatsushitei_ymd)

            lblHaitatsushitei_zon_kbn.CommandControls.Add(cmbHaitatsushitei_zon_kbn)
            lblTomeoki_kikan.CommandControls.Add(cmbTomeoki_kikan)

            '指定場所
            Dim shiteibasho_kibou1 As New Controls.DropDownItems()
            shiteibasho_kibou1.Add("", "")
            ' Both place lists read the same sorted code category, but each combo gets its own
            ' DropDownItems instance. Values and texts are trimmed here, unlike in the period
            ' list.
            Dim table4 As System.Data.DataTable = Entity.T070CodMst.GetCodeListSort("配達指定場所コード区分")
            For Each row4 As System.Data.DataRow In table4.Rows
                Dim value As String = row4("code_no").ToString().Trim()
                Dim text As String = row4("code_nm").ToString().Trim()
                shiteibasho_kibou1.Add(value, text)
            Next
            cmbShiteibasyo_Kibou1.SetItems(shiteibasho_kibou1)

            Dim shiteibasho_kibou2 As New Controls.DropDownItems()
            shiteibasho_kibou2.Add("", "")
            Dim table5 As System.Data.DataTable = Entity.T070CodMst.GetCodeListSort("配達指定場所コード区分")
            For Each row5 As System.Data.DataRow In table5.Rows
                Dim value As String = row5("code_no").ToString().Trim()
                Dim text As String = row5("code_nm").ToString().Trim()
                shiteibasho_kibou2.Add(value, text)
            Next
            cmbShiteibasyo_Kibou2.SetItems(shiteibasho_kibou2)

            Dim shiteibasho_chime As New Controls.DropDownItems()
            ' The chime list uses the unsorted query and adds no blank pair, so it offers no empty
            ' choice.
            Dim table6 As System.Data.DataTable = Entity.T070CodMst.GetCodeList("チャイム区分")
            For Each row6 As System.Data.DataRow In table6.Rows
                Dim value As String = row6("code_no").ToString().Trim()
                Dim text As String = row6("code_nm").ToString().Trim()
                shiteibasho_chime.Add(value, text)
            Next
            cmbShiteibasyo_Chime.SetItems(shiteibasho_chime)
            'ここまで

            m_Controls.Add(txtHaitatsushitei_ymd)
            ' The date box and the five combos go into m_Controls together; the date button is not
            ' among them.
            m_Controls.Add(cmbHaitatsushitei_zon_kbn)
            m_Controls.Add(cmbTomeoki_kikan)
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
        Using control As New Z01I01V01.SubDateForm
            ' Only an OK result writes the date, so cancelling leaves the box as it was, and Using
            ' disposes the dialog either way.
            If control.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.txtHaitatsushitei_ymd.Value = control.SelectDate
            End If
        End Using
    End Sub

End Class
