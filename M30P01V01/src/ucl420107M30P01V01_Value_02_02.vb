' When the control loads outside the designer, it fills the print-number dropdown from a query
' result, preselects the choice when only one exists, and registers each radio button, text box
' and combo box both under its label's CommandControls and in m_Controls.
Imports jp.pelrora.LabelPrintClient.Z01I01V01

Public Class ucl420107M30P01V01_Value_02_02

#Region "フォームイベント"

    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Skips the query and the control registration while the control is hosted in the
        ' designer.
        If Not Me.DesignMode Then

            ''----------------------------------------------------
            ''送り状種類のドロップダウンの設定
            ''---------------------------------------------------
            Dim di As New Controls.DropDownItems()
            ' The leading blank entry lets the choice stay empty, and it is why two items means
            ' exactly one real row.
            di.Add(Nothing, String.Empty)
            Dim dt As DataTable = jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070PrtLblCnfMst.SelectPrintNoDropDownItems()
            For Each row As DataRow In dt.Rows
                ' A null comprint_no becomes an empty string and is trimmed; the display text is
                ' not trimmed.
                Dim val As String = jp.pelrora.LabelPrintClient.Z01I01V01.Utility.Core.ReplaceNullValueAsString(row.Item("comprint_no"), String.Empty).Trim
                Dim txt As String = jp.pelrora.LabelPrintClient.Z01I01V01.Utility.Core.ReplaceNullValueAsString(row.Item("report_type_nm"), String.Empty)
                di.Add(val, txt)
            Next
            cmbPrint_no.SetItems(di)
            ' For example, one returned row gives the blank plus that row, so the count is 2 and
            ' index 1 is selected; with zero or several rows nothing is preselected.
            If cmbPrint_no.Items.Count = 2 Then
                cmbPrint_no.SelectedIndex = 1
            End If
            ' The table is no longer needed once its values are copied into di.
            dt.Dispose()


            ' Each label is paired with the input controls it heads.
            lblMotochaku_sbt.CommandControls.Add(rdoMoto_sbt)
            lblMotochaku_sbt.CommandControls.Add(rdoChaku_sbt)
            lblMotochaku_sbt.CommandControls.Add(rdoDaibiki_sbt)
            lblKakitome_security_sbt.CommandControls.Add(rdoKakitome_security_sbt0)
            lblKakitome_security_sbt.CommandControls.Add(rdoKakitome_security_sbt2)
            lblPrint_no.CommandControls.Add(cmbPrint_no)
            lblSongaiyosyo_amn.CommandControls.Add(txtSongaiyosyo_amn)
            lbl_Jyuryo_sbt.CommandControls.Add(rdo_Jyuryo_sbt0)
            lbl_Jyuryo_sbt.CommandControls.Add(rdo_Jyuryo_sbt1)

            ' m_Controls collects the nine input controls, in this order.
            m_Controls.Add(rdoMoto_sbt)
            m_Controls.Add(rdoChaku_sbt)
            m_Controls.Add(rdoDaibiki_sbt)
            m_Controls.Add(rdoKakitome_security_sbt0)
            m_Controls.Add(rdoKakitome_security_sbt2)
            m_Controls.Add(txtSongaiyosyo_amn)
            m_Controls.Add(rdo_Jyuryo_sbt0)
            m_Controls.Add(rdo_Jyuryo_sbt1)
            m_Controls.Add(cmbPrint_no)

        End If

    End Sub

#End Region


End Class
