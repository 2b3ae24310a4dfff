' Recomputes a tax amount whenever the amount text box loses focus. Load links each text box to
' its label and adds both to m_Controls. Calcluate stores the amount as an integer, compares it
' with the cached deDaibiki_shinadai_kingaku, and only on a change reads tax settings and rate
' codes to refill the tax box.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

Public Class ucl420107M30P01V01_Value_03

    ''' <summary>
    ''' Last amount whose tax was computed; it starts at 0, so an amount of 0 skips the lookup.
    ''' </summary>
    Public deDaibiki_shinadai_kingaku As Decimal

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Me.DesignMode Then
            Me.lblDaibiki_shinadai_kingaku.CommandControls.Add(Me.txtDaibiki_shinadai_kingaku)
            Me.lblDaibiki_shinashohizei_kingaku.CommandControls.Add(Me.txtDaibiki_shinashohizei_kingaku)
            m_Controls.Add(Me.txtDaibiki_shinadai_kingaku)
            m_Controls.Add(Me.txtDaibiki_shinashohizei_kingaku)

            ' Only the amount box triggers recalculation, so a hand-edited tax value stays until
            ' the amount changes.
            AddHandler Me.txtDaibiki_shinadai_kingaku.LostFocus, AddressOf Kingaku_LostFocus
        End If
    End Sub

    Private Sub Kingaku_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Calcluate()
    End Sub

    Private Sub Calcluate()
        Me.txtDaibiki_shinadai_kingaku.Value = Priralor.Connection.DBHelper.GetInt(Me.txtDaibiki_shinadai_kingaku.Value)
        Dim deShohizei As Decimal = Priralor.Connection.DBHelper.GetInt(Me.txtDaibiki_shinadai_kingaku.Text)
        Dim decShouhizei_kingaku As Decimal = Priralor.Connection.DBHelper.GetDecimal(Me.txtDaibiki_shinashohizei_kingaku.Text)

        Dim dr As DataRow = Nothing
        ' When the amount is unchanged, the tax box keeps its current text.
        If Not Me.deDaibiki_shinadai_kingaku = deShohizei Then

            Dim dt_stg As DataTable = T070PodStg.GetPodStgList()
            If dt_stg.Rows.Count > 0 Then
                dr = dt_stg.Rows(0)
                Dim tax_calc_kbn As String = Priralor.Connection.DBHelper.GetString(dr.Item("tax_calc_kbn"))
                Dim tax_rate_kbn As String = Utility.Core.ReplaceNullValueAsString(dr.Item("tax_rate_kbn"), "").Trim()
                Dim dt As DataTable = T070CodMst.GetCodeListSort("消費税率区分")
                ' A blank rate code in the settings row falls back to the first code in the sorted
                ' list.
                If tax_rate_kbn = "" AndAlso dt.Rows.Count > 0 Then
                    tax_rate_kbn = Utility.Core.ReplaceNullValueAsString(dt.Rows(0).Item("code_no"), "").Trim()
                End If

                For Each dr_c As DataRow In dt.Rows
                    If tax_rate_kbn = Utility.Core.ReplaceNullValueAsString(dr_c.Item("code_no"), "").Trim() Then
                        ' If no code matches, decShouhizei_kingaku keeps the tax box's earlier
                        ' value.
                        Dim tax_rate_number As Decimal = Utility.Core.ReplaceNullValueAsLong(dr_c.Item("code_ryaku_nm"), 0)
                        decShouhizei_kingaku = Utility.Core.In_Tax_Calc(deShohizei, tax_rate_number, tax_calc_kbn)
                        Exit For
                    End If
                Next

            End If

            ' The cache is updated even when no settings row exists, so the lookup is not retried
            ' until the amount changes again.
            Me.deDaibiki_shinadai_kingaku = deShohizei
        End If

        Me.txtDaibiki_shinashohizei_kingaku.Text = decShouhizei_kingaku.ToString()
    End Sub
End Class
