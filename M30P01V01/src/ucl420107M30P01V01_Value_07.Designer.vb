<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_07
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_07))
        Me.btnShohin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.txtShohin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.txtJyuchu_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.chkNamamono_Kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkShitadumi_Ng_Kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkWaremono_Kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkSakasama_Ng_Kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkBinrui_Kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.cmbSize_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rdoHorei_sbt2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoHorei_sbt1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoHorei_sbt0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.txtNimotsu_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.lblShohin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblJyuchu_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblTyuuijikou = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblSize_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblHorei_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblOver_25kg_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblNimotsu_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.chkOver_25kg_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.txtOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
        Me.lblOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.btnOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        CType(Me.btnShohin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyuchu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.txtNimotsu_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJyuchu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTyuuijikou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSize_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHorei_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOver_25kg_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNimotsu_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'collapseBox
        '
        Me.collapseBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        '
        'btnShohin_nm
        '
        Me.btnShohin_nm.Assembly = ""
        Me.btnShohin_nm.CanCustomilze = True
        Me.btnShohin_nm.Group = CType(0, Short)
        Me.btnShohin_nm.GuideText = Nothing
        Me.btnShohin_nm.Location = New System.Drawing.Point(234, 20)
        Me.btnShohin_nm.Method = ""
        Me.btnShohin_nm.Name = "btnShohin_nm"
        Me.btnShohin_nm.Parameter = ""
        Me.btnShohin_nm.Size = New System.Drawing.Size(23, 23)
        Me.btnShohin_nm.TabIndex = 2
        Me.btnShohin_nm.TabStop = False
        Me.btnShohin_nm.Text = "▼"
        Me.btnShohin_nm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShohin_nm.UseVisualStyleBackColor = True
        Me.btnShohin_nm.Value = Nothing
        '
        'txtShohin_nm
        '
        Me.txtShohin_nm.AllowSpace = False
        Me.txtShohin_nm.BackColor = System.Drawing.Color.White
        Me.txtShohin_nm.BgColor = System.Drawing.Color.White
        Me.txtShohin_nm.CanCustomilze = True
        Me.txtShohin_nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohin_nm.Format = Nothing
        Me.txtShohin_nm.Group = CType(0, Short)
        Me.txtShohin_nm.GuideText = Nothing
        Me.txtShohin_nm.HighLightText = True
        Me.txtShohin_nm.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShohin_nm.IsRequired = False
        Me.txtShohin_nm.LinkLabelControl = Nothing
        Me.txtShohin_nm.Location = New System.Drawing.Point(70, 20)
        Me.txtShohin_nm.MaxLength = 50
        Me.txtShohin_nm.Name = "txtShohin_nm"
        Me.txtShohin_nm.Size = New System.Drawing.Size(158, 19)
        Me.txtShohin_nm.TabIndex = 1
        Me.txtShohin_nm.Value = ""
        '
        'txtJyuchu_no
        '
        Me.txtJyuchu_no.AllowSpace = False
        Me.txtJyuchu_no.BackColor = System.Drawing.Color.White
        Me.txtJyuchu_no.BgColor = System.Drawing.Color.White
        Me.txtJyuchu_no.CanCustomilze = True
        Me.txtJyuchu_no.FocusColor = System.Drawing.Color.LightBlue
        Me.txtJyuchu_no.Format = Nothing
        Me.txtJyuchu_no.Group = CType(0, Short)
        Me.txtJyuchu_no.GuideText = Nothing
        Me.txtJyuchu_no.HighLightText = True
        Me.txtJyuchu_no.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJyuchu_no.IsRequired = False
        Me.txtJyuchu_no.LinkLabelControl = Nothing
        Me.txtJyuchu_no.Location = New System.Drawing.Point(340, 20)
        Me.txtJyuchu_no.MaxLength = 10
        Me.txtJyuchu_no.Name = "txtJyuchu_no"
        Me.txtJyuchu_no.Size = New System.Drawing.Size(116, 19)
        Me.txtJyuchu_no.TabIndex = 3
        Me.txtJyuchu_no.Value = ""
        '
        'chkNamamono_Kbn
        '
        Me.chkNamamono_Kbn.AutoSize = True
        Me.chkNamamono_Kbn.CanCustomilze = True
        Me.chkNamamono_Kbn.Group = CType(1, Short)
        Me.chkNamamono_Kbn.GuideText = Nothing
        Me.chkNamamono_Kbn.Location = New System.Drawing.Point(658, 21)
        Me.chkNamamono_Kbn.Name = "chkNamamono_Kbn"
        Me.chkNamamono_Kbn.Size = New System.Drawing.Size(62, 16)
        Me.chkNamamono_Kbn.TabIndex = 5
        Me.chkNamamono_Kbn.Text = "なまもの"
        Me.chkNamamono_Kbn.UseVisualStyleBackColor = True
        Me.chkNamamono_Kbn.Value = False
        '
        'chkShitadumi_Ng_Kbn
        '
        Me.chkShitadumi_Ng_Kbn.AutoSize = True
        Me.chkShitadumi_Ng_Kbn.CanCustomilze = True
        Me.chkShitadumi_Ng_Kbn.Group = CType(1, Short)
        Me.chkShitadumi_Ng_Kbn.GuideText = Nothing
        Me.chkShitadumi_Ng_Kbn.Location = New System.Drawing.Point(883, 21)
        Me.chkShitadumi_Ng_Kbn.Name = "chkShitadumi_Ng_Kbn"
        Me.chkShitadumi_Ng_Kbn.Size = New System.Drawing.Size(83, 16)
        Me.chkShitadumi_Ng_Kbn.TabIndex = 8
        Me.chkShitadumi_Ng_Kbn.Text = "下積み厳禁"
        Me.chkShitadumi_Ng_Kbn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkShitadumi_Ng_Kbn.UseVisualStyleBackColor = True
        Me.chkShitadumi_Ng_Kbn.Value = False
        '
        'chkWaremono_Kbn
        '
        Me.chkWaremono_Kbn.AutoSize = True
        Me.chkWaremono_Kbn.CanCustomilze = True
        Me.chkWaremono_Kbn.Group = CType(1, Short)
        Me.chkWaremono_Kbn.GuideText = Nothing
        Me.chkWaremono_Kbn.Location = New System.Drawing.Point(575, 21)
        Me.chkWaremono_Kbn.Name = "chkWaremono_Kbn"
        Me.chkWaremono_Kbn.Size = New System.Drawing.Size(72, 16)
        Me.chkWaremono_Kbn.TabIndex = 4
        Me.chkWaremono_Kbn.Text = "こわれもの"
        Me.chkWaremono_Kbn.UseVisualStyleBackColor = True
        Me.chkWaremono_Kbn.Value = False
        '
        'chkSakasama_Ng_Kbn
        '
        Me.chkSakasama_Ng_Kbn.AutoSize = True
        Me.chkSakasama_Ng_Kbn.CanCustomilze = True
        Me.chkSakasama_Ng_Kbn.Group = CType(1, Short)
        Me.chkSakasama_Ng_Kbn.GuideText = Nothing
        Me.chkSakasama_Ng_Kbn.Location = New System.Drawing.Point(795, 21)
        Me.chkSakasama_Ng_Kbn.Name = "chkSakasama_Ng_Kbn"
        Me.chkSakasama_Ng_Kbn.Size = New System.Drawing.Size(77, 16)
        Me.chkSakasama_Ng_Kbn.TabIndex = 7
        Me.chkSakasama_Ng_Kbn.Text = "逆さま厳禁"
        Me.chkSakasama_Ng_Kbn.UseVisualStyleBackColor = True
        Me.chkSakasama_Ng_Kbn.Value = False
        '
        'chkBinrui_Kbn
        '
        Me.chkBinrui_Kbn.AutoSize = True
        Me.chkBinrui_Kbn.CanCustomilze = True
        Me.chkBinrui_Kbn.Group = CType(1, Short)
        Me.chkBinrui_Kbn.GuideText = Nothing
        Me.chkBinrui_Kbn.Location = New System.Drawing.Point(731, 21)
        Me.chkBinrui_Kbn.Name = "chkBinrui_Kbn"
        Me.chkBinrui_Kbn.Size = New System.Drawing.Size(53, 16)
        Me.chkBinrui_Kbn.TabIndex = 6
        Me.chkBinrui_Kbn.Text = "ビン類"
        Me.chkBinrui_Kbn.UseVisualStyleBackColor = True
        Me.chkBinrui_Kbn.Value = False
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
        Me.cmbSize_kbn.Location = New System.Drawing.Point(70, 41)
        Me.cmbSize_kbn.Name = "cmbSize_kbn"
        Me.cmbSize_kbn.Size = New System.Drawing.Size(124, 20)
        Me.cmbSize_kbn.TabIndex = 9
        Me.cmbSize_kbn.Value = ""
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rdoHorei_sbt2)
        Me.Panel1.Controls.Add(Me.rdoHorei_sbt1)
        Me.Panel1.Controls.Add(Me.rdoHorei_sbt0)
        Me.Panel1.Location = New System.Drawing.Point(277, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(186, 20)
        Me.Panel1.TabIndex = 10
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
        'txtNimotsu_amn
        '
        Me.txtNimotsu_amn.AllowMinus = False
        Me.txtNimotsu_amn.BackColor = System.Drawing.Color.White
        Me.txtNimotsu_amn.BgColor = System.Drawing.Color.White
        Me.txtNimotsu_amn.CanCustomilze = True
        Me.txtNimotsu_amn.DecMaxValue = 9999999
        Me.txtNimotsu_amn.DecMinValue = 0
        Me.txtNimotsu_amn.DecPlaces = 0
        Me.txtNimotsu_amn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtNimotsu_amn.Format = "#,##0"
        Me.txtNimotsu_amn.Group = CType(0, Short)
        Me.txtNimotsu_amn.GuideText = Nothing
        Me.txtNimotsu_amn.HighLightText = True
        Me.txtNimotsu_amn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNimotsu_amn.IsRequired = False
        Me.txtNimotsu_amn.LinkLabelControl = Nothing
        Me.txtNimotsu_amn.Location = New System.Drawing.Point(883, 39)
        Me.txtNimotsu_amn.MaxLength = 7
        Me.txtNimotsu_amn.Name = "txtNimotsu_amn"
        Me.txtNimotsu_amn.Sign = False
        Me.txtNimotsu_amn.Size = New System.Drawing.Size(78, 19)
        Me.txtNimotsu_amn.TabIndex = 12
        Me.txtNimotsu_amn.Tag = "9"
        Me.txtNimotsu_amn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNimotsu_amn.Value = ""
        Me.txtNimotsu_amn.Visible = False
        '
        'lblShohin_nm
        '
        Me.lblShohin_nm.AutoSize = True
        Me.lblShohin_nm.BackColor = System.Drawing.Color.LightGray
        Me.lblShohin_nm.CommandControls = CType(resources.GetObject("lblShohin_nm.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblShohin_nm.Group = CType(0, Short)
        Me.lblShohin_nm.GuideText = Nothing
        Me.lblShohin_nm.IsTemplateEnable = False
        Me.lblShohin_nm.Location = New System.Drawing.Point(10, 24)
        Me.lblShohin_nm.Name = "lblShohin_nm"
        Me.lblShohin_nm.Size = New System.Drawing.Size(29, 12)
        Me.lblShohin_nm.TabIndex = 78
        Me.lblShohin_nm.Tag = "shohin_nm"
        Me.lblShohin_nm.Text = "品名"
        Me.lblShohin_nm.Value = "品名"
        '
        'lblJyuchu_no
        '
        Me.lblJyuchu_no.AutoSize = True
        Me.lblJyuchu_no.BackColor = System.Drawing.Color.LightGray
        Me.lblJyuchu_no.CommandControls = CType(resources.GetObject("lblJyuchu_no.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblJyuchu_no.Group = CType(0, Short)
        Me.lblJyuchu_no.GuideText = Nothing
        Me.lblJyuchu_no.IsTemplateEnable = False
        Me.lblJyuchu_no.Location = New System.Drawing.Point(280, 24)
        Me.lblJyuchu_no.Name = "lblJyuchu_no"
        Me.lblJyuchu_no.Size = New System.Drawing.Size(53, 12)
        Me.lblJyuchu_no.TabIndex = 79
        Me.lblJyuchu_no.Tag = "jyuchu_no"
        Me.lblJyuchu_no.Text = "受注番号"
        Me.lblJyuchu_no.Value = "受注番号"
        '
        'lblTyuuijikou
        '
        Me.lblTyuuijikou.AutoSize = True
        Me.lblTyuuijikou.BackColor = System.Drawing.Color.LightGray
        Me.lblTyuuijikou.CommandControls = CType(resources.GetObject("lblTyuuijikou.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTyuuijikou.Group = CType(0, Short)
        Me.lblTyuuijikou.GuideText = Nothing
        Me.lblTyuuijikou.IsTemplateEnable = False
        Me.lblTyuuijikou.Location = New System.Drawing.Point(489, 23)
        Me.lblTyuuijikou.Name = "lblTyuuijikou"
        Me.lblTyuuijikou.Size = New System.Drawing.Size(83, 12)
        Me.lblTyuuijikou.TabIndex = 80
        Me.lblTyuuijikou.Tag = "waremono_Kbn"
        Me.lblTyuuijikou.Text = "お取扱いの注意"
        Me.lblTyuuijikou.Value = "お取扱いの注意"
        '
        'lblSize_kbn
        '
        Me.lblSize_kbn.AutoSize = True
        Me.lblSize_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblSize_kbn.CommandControls = CType(resources.GetObject("lblSize_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblSize_kbn.Group = CType(0, Short)
        Me.lblSize_kbn.GuideText = Nothing
        Me.lblSize_kbn.IsTemplateEnable = False
        Me.lblSize_kbn.Location = New System.Drawing.Point(10, 45)
        Me.lblSize_kbn.Name = "lblSize_kbn"
        Me.lblSize_kbn.Size = New System.Drawing.Size(34, 12)
        Me.lblSize_kbn.TabIndex = 81
        Me.lblSize_kbn.Tag = "size_kbn"
        Me.lblSize_kbn.Text = "サイズ"
        Me.lblSize_kbn.Value = "サイズ"
        '
        'lblHorei_sbt
        '
        Me.lblHorei_sbt.AutoSize = True
        Me.lblHorei_sbt.BackColor = System.Drawing.Color.LightGray
        Me.lblHorei_sbt.CommandControls = CType(resources.GetObject("lblHorei_sbt.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblHorei_sbt.Group = CType(0, Short)
        Me.lblHorei_sbt.GuideText = Nothing
        Me.lblHorei_sbt.IsTemplateEnable = False
        Me.lblHorei_sbt.Location = New System.Drawing.Point(237, 48)
        Me.lblHorei_sbt.Name = "lblHorei_sbt"
        Me.lblHorei_sbt.Size = New System.Drawing.Size(29, 12)
        Me.lblHorei_sbt.TabIndex = 82
        Me.lblHorei_sbt.Tag = ""
        Me.lblHorei_sbt.Text = "保冷"
        Me.lblHorei_sbt.Value = "保冷"
        '
        'lblOver_25kg_kbn
        '
        Me.lblOver_25kg_kbn.AutoSize = True
        Me.lblOver_25kg_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblOver_25kg_kbn.CommandControls = CType(resources.GetObject("lblOver_25kg_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblOver_25kg_kbn.Group = CType(0, Short)
        Me.lblOver_25kg_kbn.GuideText = Nothing
        Me.lblOver_25kg_kbn.IsTemplateEnable = False
        Me.lblOver_25kg_kbn.Location = New System.Drawing.Point(730, 45)
        Me.lblOver_25kg_kbn.Name = "lblOver_25kg_kbn"
        Me.lblOver_25kg_kbn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblOver_25kg_kbn.Size = New System.Drawing.Size(65, 12)
        Me.lblOver_25kg_kbn.TabIndex = 83
        Me.lblOver_25kg_kbn.Tag = "over_25kg_kbn"
        Me.lblOver_25kg_kbn.Text = "25kg超荷物"
        Me.lblOver_25kg_kbn.Value = "25kg超荷物"
        Me.lblOver_25kg_kbn.Visible = False
        '
        'lblNimotsu_amn
        '
        Me.lblNimotsu_amn.AutoSize = True
        Me.lblNimotsu_amn.BackColor = System.Drawing.Color.LightGray
        Me.lblNimotsu_amn.CommandControls = CType(resources.GetObject("lblNimotsu_amn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblNimotsu_amn.Group = CType(0, Short)
        Me.lblNimotsu_amn.GuideText = Nothing
        Me.lblNimotsu_amn.IsTemplateEnable = False
        Me.lblNimotsu_amn.Location = New System.Drawing.Point(821, 45)
        Me.lblNimotsu_amn.Name = "lblNimotsu_amn"
        Me.lblNimotsu_amn.Size = New System.Drawing.Size(53, 12)
        Me.lblNimotsu_amn.TabIndex = 84
        Me.lblNimotsu_amn.Tag = "nimotsu_amn"
        Me.lblNimotsu_amn.Text = "荷物価格"
        Me.lblNimotsu_amn.Value = "荷物価格"
        Me.lblNimotsu_amn.Visible = False
        '
        'chkOver_25kg_kbn
        '
        Me.chkOver_25kg_kbn.AutoSize = True
        Me.chkOver_25kg_kbn.CanCustomilze = True
        Me.chkOver_25kg_kbn.Group = CType(0, Short)
        Me.chkOver_25kg_kbn.GuideText = Nothing
        Me.chkOver_25kg_kbn.Location = New System.Drawing.Point(800, 44)
        Me.chkOver_25kg_kbn.Name = "chkOver_25kg_kbn"
        Me.chkOver_25kg_kbn.Size = New System.Drawing.Size(15, 14)
        Me.chkOver_25kg_kbn.TabIndex = 98
        Me.chkOver_25kg_kbn.UseVisualStyleBackColor = True
        Me.chkOver_25kg_kbn.Value = False
        Me.chkOver_25kg_kbn.Visible = False
        '
        'txtOrderYmd
        '
        Me.txtOrderYmd.BackColor = System.Drawing.Color.White
        Me.txtOrderYmd.BgColor = System.Drawing.Color.White
        Me.txtOrderYmd.CanCustomilze = True
        Me.txtOrderYmd.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyymmdd
        Me.txtOrderYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOrderYmd.Format = Nothing
        Me.txtOrderYmd.Group = CType(0, Short)
        Me.txtOrderYmd.GuideText = Nothing
        Me.txtOrderYmd.HighLightText = True
        Me.txtOrderYmd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOrderYmd.IsRequired = False
        Me.txtOrderYmd.LinkLabelControl = Nothing
        Me.txtOrderYmd.Location = New System.Drawing.Point(537, 41)
        Me.txtOrderYmd.MaxLength = 8
        Me.txtOrderYmd.Name = "txtOrderYmd"
        Me.txtOrderYmd.Size = New System.Drawing.Size(71, 19)
        Me.txtOrderYmd.TabIndex = 11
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
        Me.lblOrderYmd.Location = New System.Drawing.Point(489, 45)
        Me.lblOrderYmd.Name = "lblOrderYmd"
        Me.lblOrderYmd.Size = New System.Drawing.Size(41, 12)
        Me.lblOrderYmd.TabIndex = 101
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
        Me.btnOrderYmd.Location = New System.Drawing.Point(612, 40)
        Me.btnOrderYmd.Method = ""
        Me.btnOrderYmd.Name = "btnOrderYmd"
        Me.btnOrderYmd.Parameter = ""
        Me.btnOrderYmd.Size = New System.Drawing.Size(23, 23)
        Me.btnOrderYmd.TabIndex = 12
        Me.btnOrderYmd.TabStop = False
        Me.btnOrderYmd.Text = "▼"
        Me.btnOrderYmd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOrderYmd.UseVisualStyleBackColor = True
        Me.btnOrderYmd.Value = Nothing
        '
        'ucl420107M30P01V01_Value_07
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "商品情報"
        Me.Controls.Add(Me.txtOrderYmd)
        Me.Controls.Add(Me.lblOrderYmd)
        Me.Controls.Add(Me.btnOrderYmd)
        Me.Controls.Add(Me.chkOver_25kg_kbn)
        Me.Controls.Add(Me.lblNimotsu_amn)
        Me.Controls.Add(Me.lblOver_25kg_kbn)
        Me.Controls.Add(Me.lblHorei_sbt)
        Me.Controls.Add(Me.lblSize_kbn)
        Me.Controls.Add(Me.lblTyuuijikou)
        Me.Controls.Add(Me.lblJyuchu_no)
        Me.Controls.Add(Me.lblShohin_nm)
        Me.Controls.Add(Me.txtNimotsu_amn)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmbSize_kbn)
        Me.Controls.Add(Me.chkNamamono_Kbn)
        Me.Controls.Add(Me.chkShitadumi_Ng_Kbn)
        Me.Controls.Add(Me.chkWaremono_Kbn)
        Me.Controls.Add(Me.chkSakasama_Ng_Kbn)
        Me.Controls.Add(Me.chkBinrui_Kbn)
        Me.Controls.Add(Me.txtJyuchu_no)
        Me.Controls.Add(Me.btnShohin_nm)
        Me.Controls.Add(Me.txtShohin_nm)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_07"
        Me.Size = New System.Drawing.Size(992, 67)
        Me.Tag = "grp_shohin"
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.txtShohin_nm, 0)
        Me.Controls.SetChildIndex(Me.btnShohin_nm, 0)
        Me.Controls.SetChildIndex(Me.txtJyuchu_no, 0)
        Me.Controls.SetChildIndex(Me.chkBinrui_Kbn, 0)
        Me.Controls.SetChildIndex(Me.chkSakasama_Ng_Kbn, 0)
        Me.Controls.SetChildIndex(Me.chkWaremono_Kbn, 0)
        Me.Controls.SetChildIndex(Me.chkShitadumi_Ng_Kbn, 0)
        Me.Controls.SetChildIndex(Me.chkNamamono_Kbn, 0)
        Me.Controls.SetChildIndex(Me.cmbSize_kbn, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.txtNimotsu_amn, 0)
        Me.Controls.SetChildIndex(Me.lblShohin_nm, 0)
        Me.Controls.SetChildIndex(Me.lblJyuchu_no, 0)
        Me.Controls.SetChildIndex(Me.lblTyuuijikou, 0)
        Me.Controls.SetChildIndex(Me.lblSize_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblHorei_sbt, 0)
        Me.Controls.SetChildIndex(Me.lblOver_25kg_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblNimotsu_amn, 0)
        Me.Controls.SetChildIndex(Me.chkOver_25kg_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnOrderYmd, 0)
        Me.Controls.SetChildIndex(Me.lblOrderYmd, 0)
        Me.Controls.SetChildIndex(Me.txtOrderYmd, 0)
        CType(Me.btnShohin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyuchu_no, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtNimotsu_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJyuchu_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTyuuijikou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSize_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHorei_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOver_25kg_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNimotsu_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnShohin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents txtShohin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtJyuchu_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents chkNamamono_Kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkShitadumi_Ng_Kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkWaremono_Kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkSakasama_Ng_Kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkBinrui_Kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents cmbSize_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoHorei_sbt2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoHorei_sbt1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoHorei_sbt0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents txtNimotsu_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
    Friend WithEvents lblShohin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblJyuchu_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTyuuijikou As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblSize_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblHorei_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblOver_25kg_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblNimotsu_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents chkOver_25kg_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents txtOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
    Friend WithEvents lblOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents btnOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton

End Class
