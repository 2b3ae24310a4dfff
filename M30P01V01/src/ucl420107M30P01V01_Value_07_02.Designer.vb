<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ucl420107M30P01V01_Value_07_02
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_07_02))
        Me.lblHorei_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rdoHorei_sbt2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoHorei_sbt1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoHorei_sbt0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.lblSize_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.cmbSize_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.lblOver_25kg_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblNote = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblWaremono_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblBinrui_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblShitadumi_ng_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblNamamono_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblSakasama_ng_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.txtYuso_kosu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.lblYuso_kosu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.chkWaremono_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkShitadumi_ng_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkBinrui_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkNamamono_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkSakasama_ng_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkOver_25kg_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.lblHikikaekin_syuyaku_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.chkHikikaekin_syuyaku_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.txtOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
        Me.lblOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.btnOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        CType(Me.lblHorei_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.lblSize_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOver_25kg_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWaremono_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBinrui_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShitadumi_ng_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNamamono_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakasama_ng_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYuso_kosu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblYuso_kosu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHikikaekin_syuyaku_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'collapseBox
        '
        Me.collapseBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        '
        'lblHorei_sbt
        '
        Me.lblHorei_sbt.AutoSize = True
        Me.lblHorei_sbt.BackColor = System.Drawing.Color.LightGray
        Me.lblHorei_sbt.CommandControls = CType(resources.GetObject("lblHorei_sbt.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblHorei_sbt.Group = CType(0, Short)
        Me.lblHorei_sbt.GuideText = Nothing
        Me.lblHorei_sbt.IsTemplateEnable = False
        Me.lblHorei_sbt.Location = New System.Drawing.Point(10, 160)
        Me.lblHorei_sbt.Name = "lblHorei_sbt"
        Me.lblHorei_sbt.Size = New System.Drawing.Size(29, 12)
        Me.lblHorei_sbt.TabIndex = 84
        Me.lblHorei_sbt.Tag = ""
        Me.lblHorei_sbt.Text = "保冷"
        Me.lblHorei_sbt.Value = "保冷"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rdoHorei_sbt2)
        Me.Panel1.Controls.Add(Me.rdoHorei_sbt1)
        Me.Panel1.Controls.Add(Me.rdoHorei_sbt0)
        Me.Panel1.Location = New System.Drawing.Point(57, 156)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(186, 20)
        Me.Panel1.TabIndex = 9
        '
        'rdoHorei_sbt2
        '
        Me.rdoHorei_sbt2.AutoSize = True
        Me.rdoHorei_sbt2.CanCustomilze = True
        Me.rdoHorei_sbt2.Group = CType(0, Short)
        Me.rdoHorei_sbt2.GuideText = Nothing
        Me.rdoHorei_sbt2.Location = New System.Drawing.Point(134, 2)
        Me.rdoHorei_sbt2.Name = "rdoHorei_sbt2"
        Me.rdoHorei_sbt2.Size = New System.Drawing.Size(47, 16)
        Me.rdoHorei_sbt2.TabIndex = 3
        Me.rdoHorei_sbt2.Text = "冷凍"
        Me.rdoHorei_sbt2.UseVisualStyleBackColor = True
        Me.rdoHorei_sbt2.Value = False
        '
        'rdoHorei_sbt1
        '
        Me.rdoHorei_sbt1.AutoSize = True
        Me.rdoHorei_sbt1.CanCustomilze = True
        Me.rdoHorei_sbt1.Group = CType(0, Short)
        Me.rdoHorei_sbt1.GuideText = Nothing
        Me.rdoHorei_sbt1.Location = New System.Drawing.Point(68, 2)
        Me.rdoHorei_sbt1.Name = "rdoHorei_sbt1"
        Me.rdoHorei_sbt1.Size = New System.Drawing.Size(51, 16)
        Me.rdoHorei_sbt1.TabIndex = 2
        Me.rdoHorei_sbt1.Text = "チルド"
        Me.rdoHorei_sbt1.UseVisualStyleBackColor = True
        Me.rdoHorei_sbt1.Value = False
        '
        'rdoHorei_sbt0
        '
        Me.rdoHorei_sbt0.AutoSize = True
        Me.rdoHorei_sbt0.CanCustomilze = True
        Me.rdoHorei_sbt0.Checked = True
        Me.rdoHorei_sbt0.Group = CType(0, Short)
        Me.rdoHorei_sbt0.GuideText = Nothing
        Me.rdoHorei_sbt0.Location = New System.Drawing.Point(11, 2)
        Me.rdoHorei_sbt0.Name = "rdoHorei_sbt0"
        Me.rdoHorei_sbt0.Size = New System.Drawing.Size(42, 16)
        Me.rdoHorei_sbt0.TabIndex = 1
        Me.rdoHorei_sbt0.TabStop = True
        Me.rdoHorei_sbt0.Tag = "default"
        Me.rdoHorei_sbt0.Text = "なし"
        Me.rdoHorei_sbt0.UseVisualStyleBackColor = True
        Me.rdoHorei_sbt0.Value = True
        '
        'lblSize_kbn
        '
        Me.lblSize_kbn.AutoSize = True
        Me.lblSize_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblSize_kbn.CommandControls = CType(resources.GetObject("lblSize_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblSize_kbn.Group = CType(0, Short)
        Me.lblSize_kbn.GuideText = Nothing
        Me.lblSize_kbn.IsTemplateEnable = False
        Me.lblSize_kbn.Location = New System.Drawing.Point(10, 134)
        Me.lblSize_kbn.Name = "lblSize_kbn"
        Me.lblSize_kbn.Size = New System.Drawing.Size(34, 12)
        Me.lblSize_kbn.TabIndex = 86
        Me.lblSize_kbn.Tag = "size_kbn"
        Me.lblSize_kbn.Text = "サイズ"
        Me.lblSize_kbn.Value = "サイズ"
        '
        'cmbSize_kbn
        '
        Me.cmbSize_kbn.BackColor = System.Drawing.Color.White
        Me.cmbSize_kbn.BgColor = System.Drawing.Color.White
        Me.cmbSize_kbn.CanCustomilze = True
        Me.cmbSize_kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSize_kbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbSize_kbn.FormattingEnabled = True
        Me.cmbSize_kbn.Group = CType(1, Short)
        Me.cmbSize_kbn.GuideText = Nothing
        Me.cmbSize_kbn.IsRequired = False
        Me.cmbSize_kbn.KBN_NAME = "商品サイズ区分"
        Me.cmbSize_kbn.Location = New System.Drawing.Point(68, 130)
        Me.cmbSize_kbn.Name = "cmbSize_kbn"
        Me.cmbSize_kbn.Size = New System.Drawing.Size(111, 20)
        Me.cmbSize_kbn.TabIndex = 6
        Me.cmbSize_kbn.Value = ""
        '
        'lblOver_25kg_kbn
        '
        Me.lblOver_25kg_kbn.AutoSize = True
        Me.lblOver_25kg_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblOver_25kg_kbn.CommandControls = CType(resources.GetObject("lblOver_25kg_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblOver_25kg_kbn.Group = CType(0, Short)
        Me.lblOver_25kg_kbn.GuideText = Nothing
        Me.lblOver_25kg_kbn.IsTemplateEnable = False
        Me.lblOver_25kg_kbn.Location = New System.Drawing.Point(241, 112)
        Me.lblOver_25kg_kbn.Name = "lblOver_25kg_kbn"
        Me.lblOver_25kg_kbn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblOver_25kg_kbn.Size = New System.Drawing.Size(65, 12)
        Me.lblOver_25kg_kbn.TabIndex = 88
        Me.lblOver_25kg_kbn.Tag = "over_25kg_kbn"
        Me.lblOver_25kg_kbn.Text = "25kg超荷物"
        Me.lblOver_25kg_kbn.Value = "25kg超荷物"
        Me.lblOver_25kg_kbn.Visible = False
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.BackColor = System.Drawing.Color.LightGray
        Me.lblNote.CommandControls = CType(resources.GetObject("lblNote.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblNote.Group = CType(0, Short)
        Me.lblNote.GuideText = Nothing
        Me.lblNote.IsTemplateEnable = False
        Me.lblNote.Location = New System.Drawing.Point(10, 22)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(83, 12)
        Me.lblNote.TabIndex = 86
        Me.lblNote.Tag = ""
        Me.lblNote.Text = "お取扱いの注意"
        Me.lblNote.Value = "お取扱いの注意"
        '
        'lblWaremono_kbn
        '
        Me.lblWaremono_kbn.AutoSize = True
        Me.lblWaremono_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblWaremono_kbn.CommandControls = CType(resources.GetObject("lblWaremono_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblWaremono_kbn.Group = CType(0, Short)
        Me.lblWaremono_kbn.GuideText = Nothing
        Me.lblWaremono_kbn.IsTemplateEnable = False
        Me.lblWaremono_kbn.Location = New System.Drawing.Point(128, 22)
        Me.lblWaremono_kbn.Name = "lblWaremono_kbn"
        Me.lblWaremono_kbn.Size = New System.Drawing.Size(53, 12)
        Me.lblWaremono_kbn.TabIndex = 86
        Me.lblWaremono_kbn.Tag = "waremono_kbn"
        Me.lblWaremono_kbn.Text = "こわれもの"
        Me.lblWaremono_kbn.Value = "こわれもの"
        '
        'lblBinrui_kbn
        '
        Me.lblBinrui_kbn.AutoSize = True
        Me.lblBinrui_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblBinrui_kbn.CommandControls = CType(resources.GetObject("lblBinrui_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblBinrui_kbn.Group = CType(0, Short)
        Me.lblBinrui_kbn.GuideText = Nothing
        Me.lblBinrui_kbn.IsTemplateEnable = False
        Me.lblBinrui_kbn.Location = New System.Drawing.Point(128, 60)
        Me.lblBinrui_kbn.Name = "lblBinrui_kbn"
        Me.lblBinrui_kbn.Size = New System.Drawing.Size(34, 12)
        Me.lblBinrui_kbn.TabIndex = 86
        Me.lblBinrui_kbn.Tag = "binrui_kbn"
        Me.lblBinrui_kbn.Text = "ビン類"
        Me.lblBinrui_kbn.Value = "ビン類"
        '
        'lblShitadumi_ng_kbn
        '
        Me.lblShitadumi_ng_kbn.AutoSize = True
        Me.lblShitadumi_ng_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblShitadumi_ng_kbn.CommandControls = CType(resources.GetObject("lblShitadumi_ng_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblShitadumi_ng_kbn.Group = CType(0, Short)
        Me.lblShitadumi_ng_kbn.GuideText = Nothing
        Me.lblShitadumi_ng_kbn.IsTemplateEnable = False
        Me.lblShitadumi_ng_kbn.Location = New System.Drawing.Point(128, 98)
        Me.lblShitadumi_ng_kbn.Name = "lblShitadumi_ng_kbn"
        Me.lblShitadumi_ng_kbn.Size = New System.Drawing.Size(64, 12)
        Me.lblShitadumi_ng_kbn.TabIndex = 86
        Me.lblShitadumi_ng_kbn.Tag = "shitadumi_ng_kbn"
        Me.lblShitadumi_ng_kbn.Text = "下積み厳禁"
        Me.lblShitadumi_ng_kbn.Value = "下積み厳禁"
        '
        'lblNamamono_kbn
        '
        Me.lblNamamono_kbn.AutoSize = True
        Me.lblNamamono_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblNamamono_kbn.CommandControls = CType(resources.GetObject("lblNamamono_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblNamamono_kbn.Group = CType(0, Short)
        Me.lblNamamono_kbn.GuideText = Nothing
        Me.lblNamamono_kbn.IsTemplateEnable = False
        Me.lblNamamono_kbn.Location = New System.Drawing.Point(239, 22)
        Me.lblNamamono_kbn.Name = "lblNamamono_kbn"
        Me.lblNamamono_kbn.Size = New System.Drawing.Size(43, 12)
        Me.lblNamamono_kbn.TabIndex = 86
        Me.lblNamamono_kbn.Tag = "namamono_kbn"
        Me.lblNamamono_kbn.Text = "なまもの"
        Me.lblNamamono_kbn.Value = "なまもの"
        '
        'lblSakasama_ng_kbn
        '
        Me.lblSakasama_ng_kbn.AutoSize = True
        Me.lblSakasama_ng_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblSakasama_ng_kbn.CommandControls = CType(resources.GetObject("lblSakasama_ng_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblSakasama_ng_kbn.Group = CType(0, Short)
        Me.lblSakasama_ng_kbn.GuideText = Nothing
        Me.lblSakasama_ng_kbn.IsTemplateEnable = False
        Me.lblSakasama_ng_kbn.Location = New System.Drawing.Point(239, 60)
        Me.lblSakasama_ng_kbn.Name = "lblSakasama_ng_kbn"
        Me.lblSakasama_ng_kbn.Size = New System.Drawing.Size(58, 12)
        Me.lblSakasama_ng_kbn.TabIndex = 86
        Me.lblSakasama_ng_kbn.Tag = "sakasama_ng_kbn"
        Me.lblSakasama_ng_kbn.Text = "逆さま厳禁"
        Me.lblSakasama_ng_kbn.Value = "逆さま厳禁"
        '
        'txtYuso_kosu
        '
        Me.txtYuso_kosu.AllowMinus = False
        Me.txtYuso_kosu.BackColor = System.Drawing.Color.White
        Me.txtYuso_kosu.BgColor = System.Drawing.Color.White
        Me.txtYuso_kosu.CanCustomilze = True
        Me.txtYuso_kosu.DecMaxValue = 9999999
        Me.txtYuso_kosu.DecMinValue = 0
        Me.txtYuso_kosu.DecPlaces = 0
        Me.txtYuso_kosu.FocusColor = System.Drawing.Color.LightBlue
        Me.txtYuso_kosu.Format = "#,##0"
        Me.txtYuso_kosu.Group = CType(0, Short)
        Me.txtYuso_kosu.GuideText = Nothing
        Me.txtYuso_kosu.HighLightText = True
        Me.txtYuso_kosu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYuso_kosu.IsRequired = False
        Me.txtYuso_kosu.LinkLabelControl = Nothing
        Me.txtYuso_kosu.Location = New System.Drawing.Point(83, 182)
        Me.txtYuso_kosu.MaxLength = 3
        Me.txtYuso_kosu.Name = "txtYuso_kosu"
        Me.txtYuso_kosu.Sign = False
        Me.txtYuso_kosu.Size = New System.Drawing.Size(78, 19)
        Me.txtYuso_kosu.TabIndex = 10
        Me.txtYuso_kosu.Tag = "9"
        Me.txtYuso_kosu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtYuso_kosu.Value = ""
        '
        'lblYuso_kosu
        '
        Me.lblYuso_kosu.AutoSize = True
        Me.lblYuso_kosu.BackColor = System.Drawing.Color.LightGray
        Me.lblYuso_kosu.CommandControls = CType(resources.GetObject("lblYuso_kosu.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblYuso_kosu.Group = CType(0, Short)
        Me.lblYuso_kosu.GuideText = Nothing
        Me.lblYuso_kosu.IsTemplateEnable = False
        Me.lblYuso_kosu.Location = New System.Drawing.Point(10, 185)
        Me.lblYuso_kosu.Name = "lblYuso_kosu"
        Me.lblYuso_kosu.Size = New System.Drawing.Size(65, 12)
        Me.lblYuso_kosu.TabIndex = 90
        Me.lblYuso_kosu.Tag = "yuso_kosu"
        Me.lblYuso_kosu.Text = "複数個口数"
        Me.lblYuso_kosu.Value = "複数個口数"
        '
        'chkWaremono_kbn
        '
        Me.chkWaremono_kbn.AutoSize = True
        Me.chkWaremono_kbn.CanCustomilze = True
        Me.chkWaremono_kbn.Group = CType(0, Short)
        Me.chkWaremono_kbn.GuideText = Nothing
        Me.chkWaremono_kbn.Location = New System.Drawing.Point(101, 22)
        Me.chkWaremono_kbn.Name = "chkWaremono_kbn"
        Me.chkWaremono_kbn.Size = New System.Drawing.Size(15, 14)
        Me.chkWaremono_kbn.TabIndex = 1
        Me.chkWaremono_kbn.UseVisualStyleBackColor = True
        Me.chkWaremono_kbn.Value = False
        '
        'chkShitadumi_ng_kbn
        '
        Me.chkShitadumi_ng_kbn.AutoSize = True
        Me.chkShitadumi_ng_kbn.CanCustomilze = True
        Me.chkShitadumi_ng_kbn.Group = CType(0, Short)
        Me.chkShitadumi_ng_kbn.GuideText = Nothing
        Me.chkShitadumi_ng_kbn.Location = New System.Drawing.Point(101, 98)
        Me.chkShitadumi_ng_kbn.Name = "chkShitadumi_ng_kbn"
        Me.chkShitadumi_ng_kbn.Size = New System.Drawing.Size(15, 14)
        Me.chkShitadumi_ng_kbn.TabIndex = 5
        Me.chkShitadumi_ng_kbn.UseVisualStyleBackColor = True
        Me.chkShitadumi_ng_kbn.Value = False
        '
        'chkBinrui_kbn
        '
        Me.chkBinrui_kbn.AutoSize = True
        Me.chkBinrui_kbn.CanCustomilze = True
        Me.chkBinrui_kbn.Group = CType(0, Short)
        Me.chkBinrui_kbn.GuideText = Nothing
        Me.chkBinrui_kbn.Location = New System.Drawing.Point(101, 60)
        Me.chkBinrui_kbn.Name = "chkBinrui_kbn"
        Me.chkBinrui_kbn.Size = New System.Drawing.Size(15, 14)
        Me.chkBinrui_kbn.TabIndex = 3
        Me.chkBinrui_kbn.UseVisualStyleBackColor = True
        Me.chkBinrui_kbn.Value = False
        '
        'chkNamamono_kbn
        '
        Me.chkNamamono_kbn.AutoSize = True
        Me.chkNamamono_kbn.CanCustomilze = True
        Me.chkNamamono_kbn.Group = CType(0, Short)
        Me.chkNamamono_kbn.GuideText = Nothing
        Me.chkNamamono_kbn.Location = New System.Drawing.Point(210, 22)
        Me.chkNamamono_kbn.Name = "chkNamamono_kbn"
        Me.chkNamamono_kbn.Size = New System.Drawing.Size(15, 14)
        Me.chkNamamono_kbn.TabIndex = 2
        Me.chkNamamono_kbn.UseVisualStyleBackColor = True
        Me.chkNamamono_kbn.Value = False
        '
        'chkSakasama_ng_kbn
        '
        Me.chkSakasama_ng_kbn.AutoSize = True
        Me.chkSakasama_ng_kbn.CanCustomilze = True
        Me.chkSakasama_ng_kbn.Group = CType(0, Short)
        Me.chkSakasama_ng_kbn.GuideText = Nothing
        Me.chkSakasama_ng_kbn.Location = New System.Drawing.Point(210, 60)
        Me.chkSakasama_ng_kbn.Name = "chkSakasama_ng_kbn"
        Me.chkSakasama_ng_kbn.Size = New System.Drawing.Size(15, 14)
        Me.chkSakasama_ng_kbn.TabIndex = 4
        Me.chkSakasama_ng_kbn.UseVisualStyleBackColor = True
        Me.chkSakasama_ng_kbn.Value = False
        '
        'chkOver_25kg_kbn
        '
        Me.chkOver_25kg_kbn.AutoSize = True
        Me.chkOver_25kg_kbn.CanCustomilze = True
        Me.chkOver_25kg_kbn.Group = CType(0, Short)
        Me.chkOver_25kg_kbn.GuideText = Nothing
        Me.chkOver_25kg_kbn.Location = New System.Drawing.Point(210, 112)
        Me.chkOver_25kg_kbn.Name = "chkOver_25kg_kbn"
        Me.chkOver_25kg_kbn.Size = New System.Drawing.Size(15, 14)
        Me.chkOver_25kg_kbn.TabIndex = 7
        Me.chkOver_25kg_kbn.UseVisualStyleBackColor = True
        Me.chkOver_25kg_kbn.Value = False
        Me.chkOver_25kg_kbn.Visible = False
        '
        'lblHikikaekin_syuyaku_kbn
        '
        Me.lblHikikaekin_syuyaku_kbn.AutoSize = True
        Me.lblHikikaekin_syuyaku_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblHikikaekin_syuyaku_kbn.CommandControls = CType(resources.GetObject("lblHikikaekin_syuyaku_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblHikikaekin_syuyaku_kbn.Group = CType(0, Short)
        Me.lblHikikaekin_syuyaku_kbn.GuideText = Nothing
        Me.lblHikikaekin_syuyaku_kbn.IsTemplateEnable = False
        Me.lblHikikaekin_syuyaku_kbn.Location = New System.Drawing.Point(241, 185)
        Me.lblHikikaekin_syuyaku_kbn.Name = "lblHikikaekin_syuyaku_kbn"
        Me.lblHikikaekin_syuyaku_kbn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHikikaekin_syuyaku_kbn.Size = New System.Drawing.Size(65, 12)
        Me.lblHikikaekin_syuyaku_kbn.TabIndex = 88
        Me.lblHikikaekin_syuyaku_kbn.Tag = "hikikaekin_syuyaku_kbn"
        Me.lblHikikaekin_syuyaku_kbn.Text = "引換金集約"
        Me.lblHikikaekin_syuyaku_kbn.Value = "引換金集約"
        Me.lblHikikaekin_syuyaku_kbn.Visible = False
        '
        'chkHikikaekin_syuyaku_kbn
        '
        Me.chkHikikaekin_syuyaku_kbn.AutoSize = True
        Me.chkHikikaekin_syuyaku_kbn.CanCustomilze = True
        Me.chkHikikaekin_syuyaku_kbn.Group = CType(0, Short)
        Me.chkHikikaekin_syuyaku_kbn.GuideText = Nothing
        Me.chkHikikaekin_syuyaku_kbn.Location = New System.Drawing.Point(210, 185)
        Me.chkHikikaekin_syuyaku_kbn.Name = "chkHikikaekin_syuyaku_kbn"
        Me.chkHikikaekin_syuyaku_kbn.Size = New System.Drawing.Size(15, 14)
        Me.chkHikikaekin_syuyaku_kbn.TabIndex = 11
        Me.chkHikikaekin_syuyaku_kbn.UseVisualStyleBackColor = True
        Me.chkHikikaekin_syuyaku_kbn.Value = False
        Me.chkHikikaekin_syuyaku_kbn.Visible = False
        '
        'txtOrderYmd
        '
        Me.txtOrderYmd.BackColor = System.Drawing.Color.White
        Me.txtOrderYmd.BgColor = System.Drawing.Color.White
        Me.txtOrderYmd.CanCustomilze = True
        Me.txtOrderYmd.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.Date5
        Me.txtOrderYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOrderYmd.Format = Nothing
        Me.txtOrderYmd.Group = CType(0, Short)
        Me.txtOrderYmd.GuideText = Nothing
        Me.txtOrderYmd.HighLightText = True
        Me.txtOrderYmd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOrderYmd.IsRequired = False
        Me.txtOrderYmd.LinkLabelControl = Nothing
        Me.txtOrderYmd.Location = New System.Drawing.Point(246, 131)
        Me.txtOrderYmd.MaxLength = 8
        Me.txtOrderYmd.Name = "txtOrderYmd"
        Me.txtOrderYmd.Size = New System.Drawing.Size(71, 19)
        Me.txtOrderYmd.TabIndex = 7
        Me.txtOrderYmd.Value = ""
        '
        'lblOrderYmd
        '
        Me.lblOrderYmd.AutoSize = True
        Me.lblOrderYmd.BackColor = System.Drawing.Color.LightGray
        Me.lblOrderYmd.CommandControls = CType(resources.GetObject("lblOrderYmd.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblOrderYmd.Group = CType(0, Short)
        Me.lblOrderYmd.GuideText = Nothing
        Me.lblOrderYmd.IsTemplateEnable = False
        Me.lblOrderYmd.Location = New System.Drawing.Point(198, 134)
        Me.lblOrderYmd.Name = "lblOrderYmd"
        Me.lblOrderYmd.Size = New System.Drawing.Size(41, 12)
        Me.lblOrderYmd.TabIndex = 107
        Me.lblOrderYmd.Tag = "field_yobi07"
        Me.lblOrderYmd.Text = "注文日"
        Me.lblOrderYmd.Value = "注文日"
        '
        'btnOrderYmd
        '
        Me.btnOrderYmd.Assembly = ""
        Me.btnOrderYmd.CanCustomilze = True
        Me.btnOrderYmd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOrderYmd.Group = CType(0, Short)
        Me.btnOrderYmd.GuideText = Nothing
        Me.btnOrderYmd.Location = New System.Drawing.Point(321, 129)
        Me.btnOrderYmd.Method = ""
        Me.btnOrderYmd.Name = "btnOrderYmd"
        Me.btnOrderYmd.Parameter = ""
        Me.btnOrderYmd.Size = New System.Drawing.Size(23, 23)
        Me.btnOrderYmd.TabIndex = 8
        Me.btnOrderYmd.TabStop = False
        Me.btnOrderYmd.Text = "▼"
        Me.btnOrderYmd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOrderYmd.UseVisualStyleBackColor = True
        Me.btnOrderYmd.Value = Nothing
        '
        'ucl420107M30P01V01_Value_07_02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "商品情報"
        Me.Controls.Add(Me.txtOrderYmd)
        Me.Controls.Add(Me.lblOrderYmd)
        Me.Controls.Add(Me.btnOrderYmd)
        Me.Controls.Add(Me.chkHikikaekin_syuyaku_kbn)
        Me.Controls.Add(Me.chkOver_25kg_kbn)
        Me.Controls.Add(Me.chkWaremono_kbn)
        Me.Controls.Add(Me.chkShitadumi_ng_kbn)
        Me.Controls.Add(Me.chkBinrui_kbn)
        Me.Controls.Add(Me.chkNamamono_kbn)
        Me.Controls.Add(Me.chkSakasama_ng_kbn)
        Me.Controls.Add(Me.lblYuso_kosu)
        Me.Controls.Add(Me.lblHikikaekin_syuyaku_kbn)
        Me.Controls.Add(Me.txtYuso_kosu)
        Me.Controls.Add(Me.lblOver_25kg_kbn)
        Me.Controls.Add(Me.lblSakasama_ng_kbn)
        Me.Controls.Add(Me.lblNamamono_kbn)
        Me.Controls.Add(Me.lblShitadumi_ng_kbn)
        Me.Controls.Add(Me.lblBinrui_kbn)
        Me.Controls.Add(Me.lblWaremono_kbn)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.lblSize_kbn)
        Me.Controls.Add(Me.cmbSize_kbn)
        Me.Controls.Add(Me.lblHorei_sbt)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_07_02"
        Me.Size = New System.Drawing.Size(358, 207)
        Me.Tag = "grp_shohin"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.lblHorei_sbt, 0)
        Me.Controls.SetChildIndex(Me.cmbSize_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblSize_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblNote, 0)
        Me.Controls.SetChildIndex(Me.lblWaremono_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblBinrui_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblShitadumi_ng_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblNamamono_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblSakasama_ng_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblOver_25kg_kbn, 0)
        Me.Controls.SetChildIndex(Me.txtYuso_kosu, 0)
        Me.Controls.SetChildIndex(Me.lblHikikaekin_syuyaku_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblYuso_kosu, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.chkSakasama_ng_kbn, 0)
        Me.Controls.SetChildIndex(Me.chkNamamono_kbn, 0)
        Me.Controls.SetChildIndex(Me.chkBinrui_kbn, 0)
        Me.Controls.SetChildIndex(Me.chkShitadumi_ng_kbn, 0)
        Me.Controls.SetChildIndex(Me.chkWaremono_kbn, 0)
        Me.Controls.SetChildIndex(Me.chkOver_25kg_kbn, 0)
        Me.Controls.SetChildIndex(Me.chkHikikaekin_syuyaku_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnOrderYmd, 0)
        Me.Controls.SetChildIndex(Me.lblOrderYmd, 0)
        Me.Controls.SetChildIndex(Me.txtOrderYmd, 0)
        CType(Me.lblHorei_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.lblSize_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOver_25kg_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWaremono_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBinrui_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShitadumi_ng_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNamamono_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakasama_ng_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYuso_kosu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblYuso_kosu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHikikaekin_syuyaku_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHorei_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoHorei_sbt2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoHorei_sbt1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoHorei_sbt0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents lblSize_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents cmbSize_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents lblOver_25kg_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblNote As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblWaremono_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblBinrui_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblShitadumi_ng_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblNamamono_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblSakasama_ng_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtYuso_kosu As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
    Friend WithEvents lblYuso_kosu As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents chkWaremono_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkShitadumi_ng_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkBinrui_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkNamamono_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkSakasama_ng_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkOver_25kg_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents lblHikikaekin_syuyaku_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents chkHikikaekin_syuyaku_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents txtOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
    Friend WithEvents lblOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents btnOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton

End Class
