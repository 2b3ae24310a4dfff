' Runs only at run time: it fills the print-number combo box from a query, links each caption
' label to the input controls it belongs to, and adds those inputs to m_Controls.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>
''' ラベル印刷システム M30P01V01 ユーザーコントロール クラス
''' </summary>
''' <remarks></remarks>
Partial Public Class ucl420107M30P01V01_Value_02
    Inherits Z01I01V01.Controls.PanelEx

    ''' <summary>
    ''' Form Load
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Skips the query and control wiring when the panel is open in the designer.
        If (Me.DesignMode = False) Then
            ' コンボボックス要素作成
            Dim drpItems As New DropDownItems
            ' Puts a blank entry with a Nothing value first, so the user can leave the print
            ' number empty; this entry also counts in Items.Count below.
            drpItems.Add(Nothing, String.Empty)

            Dim quer1Table As DataTable = T070PrtLblCnfMst.SelectPrintNoDropDownItems
            For Each qrow As DataRow In quer1Table.Rows
                ' Turns null columns into empty strings; the value is trimmed, but the display
                ' text is not.
                Dim DropDownValue As String = Z01I01V01.Utility.Core.ReplaceNullValueAsString(qrow("comprint_no"), String.Empty).Trim
                Dim DropDownTextValue As String = Z01I01V01.Utility.Core.ReplaceNullValueAsString(qrow("report_type_nm"), String.Empty)
                drpItems.Add(DropDownValue, DropDownTextValue)
            Next

            ' コンボボックスにアイテムをセット
            cmbPrint_no.SetItems(drpItems)
            ' 項目数2のときは2番目を設定
            If cmbPrint_no.Items.Count = 2 Then
                ' A count of 2 means the blank entry plus exactly one query row, so that row is
                ' preselected; with zero rows or several rows, nothing is preselected.
                cmbPrint_no.SelectedIndex = 1
            End If

            ' The rows have already been copied into the combo items, so the table is no longer
            ' needed.
            quer1Table.Dispose()

            'ラベル関連付け
            lblMotochaku_sbt.CommandControls.Add(rdoMoto_sbt)
            lblMotochaku_sbt.CommandControls.Add(rdoChaku_sbt)
            lblMotochaku_sbt.CommandControls.Add(rdoDaibiki_sbt)
            lblKakitome_security_sbt.CommandControls.Add(rdoKakitome_security_sbt0)
            lblKakitome_security_sbt.CommandControls.Add(rdoKakitome_security_sbt2)
            lblPrint_no.CommandControls.Add(cmbPrint_no)
            lblSongaiyosyo_amn.CommandControls.Add(txtSongaiyosyo_amn)
            lbl_Jyuryo_sbt.CommandControls.Add(rdo_Jyuryo_sbt0)
            lbl_Jyuryo_sbt.CommandControls.Add(rdo_Jyuryo_sbt1)

            ' DataItem関連付け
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

End Class
