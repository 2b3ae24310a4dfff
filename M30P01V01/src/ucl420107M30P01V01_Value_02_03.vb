' Fills the print-number combo box from the rows returned by
' T070PrtLblCnfMst.SelectPrintNoDropDownItems when the group box loads at run time. It then links
' each label to the input controls it commands and adds those inputs to m_Controls.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

''' <summary>
''' M30P01V01_Value_02_03 ラベル印刷(個票) 
''' </summary>
Public Class ucl420107M30P01V01_Value_02_03
  Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

  Private Sub goirai_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    ' Skipping this in design mode keeps the designer from running the data query.
    If Me.DesignMode = False Then

      '送り状種別
      Dim ddi As New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDownItems

      ' The leading blank entry with a Nothing code lets the combo show no choice, which is why
      ' the count check below compares with 2.
      ddi.Add(Nothing, String.Empty)

      Dim dt As DataTable = T070PrtLblCnfMst.SelectPrintNoDropDownItems()
      For Each row As DataRow In dt.Rows
        '区分コード:プロシージャの関数を参照
        Dim code As String = Core.ReplaceNullValueAsString(row("comprint_no"), String.Empty).Trim
        Dim name As String = Core.ReplaceNullValueAsString(row("report_type_nm"), String.Empty)
        ddi.Add(code, name)
      Next

      cmbPrint_no.SetItems(ddi)

      '存在する場合は一つ目を選択
      If cmbPrint_no.Items.Count = 2 Then
        cmbPrint_no.SelectedIndex = 1
      End If

      ' The table is disposed only after SetItems has received its codes and names through ddi.
      dt.Dispose()

      '命令
      lblYubin_sbt.CommandControls.Add(rdoYubin_sbt1)
      lblYubin_sbt.CommandControls.Add(rdoYubin_sbt2)
      lblYubin_sbt.CommandControls.Add(rdoYubin_sbt3)

      lblYubin_sbt.CommandControls.Add(rdoYubin_sbt5)

      lblYubin_sbt.CommandControls.Add(rdoYubin_sbt6)
      lblYubin_sbt.CommandControls.Add(rdoYubin_sbt7)
      lblYubin_sbt.CommandControls.Add(rdoYubin_sbt8)
      lblYubin_sbt.CommandControls.Add(rdoYubin_sbt9)

      lblPrint_no.CommandControls.Add(cmbPrint_no)

      lblDaibiki_sbt.CommandControls.Add(rdoDaibiki_sbt0)
      lblDaibiki_sbt.CommandControls.Add(rdoDaibiki_sbt1)

      lblKakitome_security_sbt.CommandControls.Add(rdoKakitome_security_sbt0)
      lblKakitome_security_sbt.CommandControls.Add(rdoKakitome_security_sbt1)
      lblKakitome_security_sbt.CommandControls.Add(rdoKakitome_security_sbt2)
      lblKakitome_security_sbt.CommandControls.Add(rdoKakitome_security_sbt3)

      lblSongaiyosyo_amn.CommandControls.Add(txtSongaiyosyo_amn)


      '高速化対応
      '初期値未設定
      m_Controls.Add(rdoYubin_sbt2)
      m_Controls.Add(rdoYubin_sbt3)
      m_Controls.Add(rdoYubin_sbt1)
      m_Controls.Add(rdoYubin_sbt5)
      m_Controls.Add(rdoYubin_sbt6)
      m_Controls.Add(rdoYubin_sbt7)
      m_Controls.Add(rdoYubin_sbt8)
      m_Controls.Add(rdoYubin_sbt9)
      m_Controls.Add(cmbPrint_no)
      m_Controls.Add(rdoDaibiki_sbt0)
      m_Controls.Add(rdoDaibiki_sbt1)
      m_Controls.Add(rdoKakitome_security_sbt0)
      m_Controls.Add(rdoKakitome_security_sbt2)
      m_Controls.Add(rdoKakitome_security_sbt1)
      m_Controls.Add(rdoKakitome_security_sbt3)
      m_Controls.Add(txtSongaiyosyo_amn)

    End If

  End Sub

End Class
