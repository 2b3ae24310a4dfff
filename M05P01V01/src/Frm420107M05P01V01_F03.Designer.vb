Partial Class Frm420107M05P01V01_F03
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm420107M05P01V01_F03))
        Me.cdlFilterPath = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnPreview = New System.Windows.Forms.Button
        Me.btnConditionSetting = New System.Windows.Forms.Button
        Me.grp2 = New System.Windows.Forms.GroupBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.lblUserNM = New System.Windows.Forms.Label
        Me.lblMemberID = New System.Windows.Forms.Label
        Me.lblGroup = New System.Windows.Forms.Label
        Me.lblPGNM = New System.Windows.Forms.Label
        Me.pnlFnc = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtDataNm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.pnlHeard = New System.Windows.Forms.Panel
        Me.cmbOutputMeisai = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.lblOutputMeisai = New System.Windows.Forms.Label
        Me.cboWeightUnit = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.txtRecLen = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.btnFilePath = New System.Windows.Forms.Button
        Me.cboFilterSbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.txtKugiriKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtKoteiItemcnt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.txtKoteiReccnt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.txtKoteiLen = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.txtKoteiPos = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.lblKoteiItemcnt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblKoteiReccnt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblKoteiLen = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblKoteiPos = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblFormatSbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblFilterSbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.chkNumberDoxedKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.lblKugiriKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblKeta = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblDataForm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.txtColheaderLineCnt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.lblFilePath = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblSheetNm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblDataType = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.cboKaigyoKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.cboFormatSbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.cboDataForm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.cboCharSet = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.cboKugiriKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.cboKakomiKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.txtFilePath = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.cboHeaderUmu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.cboSheetNm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.lblKaigyoKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.cboDataType = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtRecbKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.txtRechKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.txtRechSize = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.txtRechPos = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.lblRecbKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblRechKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblRechSize = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblRechPos = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblHeaderUmu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblRecLen = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblKakomiKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblMojiCode = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblDataNm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.frgGrid = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.条件設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.プレビューToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.閉じるToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.編集ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lblIONM = New System.Windows.Forms.Label
        Me.GroupBox4.SuspendLayout()
        Me.grp2.SuspendLayout()
        CType(Me.pnlFnc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtDataNm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeard.SuspendLayout()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRecLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKugiriKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtKoteiItemcnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoteiReccnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoteiLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoteiPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKoteiItemcnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKoteiReccnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKoteiLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKoteiPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFormatSbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFilterSbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKugiriKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDataForm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColheaderLineCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFilePath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSheetNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDataType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilePath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKaigyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.txtRecbKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRechKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRechSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRechPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRecbKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRechKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRechSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRechPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHeaderUmu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRecLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakomiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMojiCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDataNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.btnPreview)
        Me.GroupBox4.Controls.Add(Me.btnConditionSetting)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 126)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(230, 68)
        Me.GroupBox4.TabIndex = 82
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "データ編集"
        '
        'btnPreview
        '
        Me.btnPreview.Location = New System.Drawing.Point(119, 16)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(107, 47)
        Me.btnPreview.TabIndex = 79
        Me.btnPreview.TabStop = False
        Me.btnPreview.Text = "プレビュー"
        Me.btnPreview.UseVisualStyleBackColor = True
        '
        'btnConditionSetting
        '
        Me.btnConditionSetting.Location = New System.Drawing.Point(6, 16)
        Me.btnConditionSetting.Name = "btnConditionSetting"
        Me.btnConditionSetting.Size = New System.Drawing.Size(107, 47)
        Me.btnConditionSetting.TabIndex = 78
        Me.btnConditionSetting.TabStop = False
        Me.btnConditionSetting.Text = "条件設定"
        Me.btnConditionSetting.UseVisualStyleBackColor = True
        '
        'grp2
        '
        Me.grp2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grp2.Controls.Add(Me.btnClose)
        Me.grp2.Controls.Add(Me.btnUpdate)
        Me.grp2.Location = New System.Drawing.Point(782, 28)
        Me.grp2.Name = "grp2"
        Me.grp2.Size = New System.Drawing.Size(228, 63)
        Me.grp2.TabIndex = 81
        Me.grp2.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(119, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(107, 47)
        Me.btnClose.TabIndex = 79
        Me.btnClose.TabStop = False
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(6, 10)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(107, 47)
        Me.btnUpdate.TabIndex = 78
        Me.btnUpdate.TabStop = False
        Me.btnUpdate.Text = "更新"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'lblUserNM
        '
        Me.lblUserNM.AutoSize = True
        Me.lblUserNM.Location = New System.Drawing.Point(4, 103)
        Me.lblUserNM.Name = "lblUserNM"
        Me.lblUserNM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblUserNM.Size = New System.Drawing.Size(54, 15)
        Me.lblUserNM.TabIndex = 80
        Me.lblUserNM.Text = "ユーザー："
        '
        'lblMemberID
        '
        Me.lblMemberID.AutoSize = True
        Me.lblMemberID.Location = New System.Drawing.Point(4, 62)
        Me.lblMemberID.Name = "lblMemberID"
        Me.lblMemberID.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblMemberID.Size = New System.Drawing.Size(49, 15)
        Me.lblMemberID.TabIndex = 79
        Me.lblMemberID.Text = "会員ID："
        '
        'lblGroup
        '
        Me.lblGroup.AutoSize = True
        Me.lblGroup.Location = New System.Drawing.Point(4, 83)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblGroup.Size = New System.Drawing.Size(52, 15)
        Me.lblGroup.TabIndex = 78
        Me.lblGroup.Text = "グループ："
        '
        'lblPGNM
        '
        Me.lblPGNM.AutoSize = True
        Me.lblPGNM.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPGNM.Location = New System.Drawing.Point(4, 31)
        Me.lblPGNM.Name = "lblPGNM"
        Me.lblPGNM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblPGNM.Size = New System.Drawing.Size(153, 24)
        Me.lblPGNM.TabIndex = 77
        Me.lblPGNM.Text = "顧客データ照会"
        '
        'pnlFnc
        '
        Me.pnlFnc.BackColor = System.Drawing.SystemColors.Control
        Me.pnlFnc.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnlFnc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlFnc.Location = New System.Drawing.Point(0, 26)
        Me.pnlFnc.Name = "pnlFnc"
        Me.pnlFnc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnlFnc.Size = New System.Drawing.Size(1014, 172)
        Me.pnlFnc.TabIndex = 54
        Me.pnlFnc.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtDataNm)
        Me.GroupBox1.Controls.Add(Me.pnlHeard)
        Me.GroupBox1.Controls.Add(Me.lblDataNm)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 196)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1007, 198)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'txtDataNm
        '
        Me.txtDataNm.AllowSpace = False
        Me.txtDataNm.BackColor = System.Drawing.Color.White
        Me.txtDataNm.BgColor = System.Drawing.Color.White
        Me.txtDataNm.CanCustomilze = True
        Me.txtDataNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDataNm.Format = Nothing
        Me.txtDataNm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtDataNm.GuideText = Nothing
        Me.txtDataNm.HighLightText = True
        Me.txtDataNm.IsRequired = False
        Me.txtDataNm.LinkLabelControl = Nothing
        Me.txtDataNm.Location = New System.Drawing.Point(91, 16)
        Me.txtDataNm.MaxLength = 100
        Me.txtDataNm.Name = "txtDataNm"
        Me.txtDataNm.Size = New System.Drawing.Size(592, 19)
        Me.txtDataNm.TabIndex = 1
        Me.txtDataNm.Value = ""
        '
        'pnlHeard
        '
        Me.pnlHeard.Controls.Add(Me.cmbOutputMeisai)
        Me.pnlHeard.Controls.Add(Me.lblOutputMeisai)
        Me.pnlHeard.Controls.Add(Me.cboWeightUnit)
        Me.pnlHeard.Controls.Add(Me.LabelEx1)
        Me.pnlHeard.Controls.Add(Me.txtRecLen)
        Me.pnlHeard.Controls.Add(Me.btnFilePath)
        Me.pnlHeard.Controls.Add(Me.cboFilterSbt)
        Me.pnlHeard.Controls.Add(Me.txtKugiriKbn)
        Me.pnlHeard.Controls.Add(Me.GroupBox2)
        Me.pnlHeard.Controls.Add(Me.lblFormatSbt)
        Me.pnlHeard.Controls.Add(Me.lblFilterSbt)
        Me.pnlHeard.Controls.Add(Me.chkNumberDoxedKbn)
        Me.pnlHeard.Controls.Add(Me.lblKugiriKbn)
        Me.pnlHeard.Controls.Add(Me.lblKeta)
        Me.pnlHeard.Controls.Add(Me.lblDataForm)
        Me.pnlHeard.Controls.Add(Me.txtColheaderLineCnt)
        Me.pnlHeard.Controls.Add(Me.lblFilePath)
        Me.pnlHeard.Controls.Add(Me.lblSheetNm)
        Me.pnlHeard.Controls.Add(Me.lblDataType)
        Me.pnlHeard.Controls.Add(Me.cboKaigyoKbn)
        Me.pnlHeard.Controls.Add(Me.cboFormatSbt)
        Me.pnlHeard.Controls.Add(Me.cboDataForm)
        Me.pnlHeard.Controls.Add(Me.cboCharSet)
        Me.pnlHeard.Controls.Add(Me.cboKugiriKbn)
        Me.pnlHeard.Controls.Add(Me.cboKakomiKbn)
        Me.pnlHeard.Controls.Add(Me.txtFilePath)
        Me.pnlHeard.Controls.Add(Me.cboHeaderUmu)
        Me.pnlHeard.Controls.Add(Me.cboSheetNm)
        Me.pnlHeard.Controls.Add(Me.lblKaigyoKbn)
        Me.pnlHeard.Controls.Add(Me.cboDataType)
        Me.pnlHeard.Controls.Add(Me.GroupBox3)
        Me.pnlHeard.Controls.Add(Me.lblHeaderUmu)
        Me.pnlHeard.Controls.Add(Me.lblRecLen)
        Me.pnlHeard.Controls.Add(Me.lblKakomiKbn)
        Me.pnlHeard.Controls.Add(Me.lblMojiCode)
        Me.pnlHeard.Location = New System.Drawing.Point(2, 37)
        Me.pnlHeard.Name = "pnlHeard"
        Me.pnlHeard.Size = New System.Drawing.Size(1002, 156)
        Me.pnlHeard.TabIndex = 83
        '
        'cmbOutputMeisai
        '
        Me.cmbOutputMeisai.BackColor = System.Drawing.Color.White
        Me.cmbOutputMeisai.BgColor = System.Drawing.Color.White
        Me.cmbOutputMeisai.CanCustomilze = True
        Me.cmbOutputMeisai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutputMeisai.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbOutputMeisai.FormattingEnabled = True
        Me.cmbOutputMeisai.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cmbOutputMeisai.GuideText = Nothing
        Me.cmbOutputMeisai.IsRequired = False
        Me.cmbOutputMeisai.KBN_NAME = "明細数分出力"
        Me.cmbOutputMeisai.Location = New System.Drawing.Point(768, 6)
        Me.cmbOutputMeisai.Name = "cmbOutputMeisai"
        Me.cmbOutputMeisai.Size = New System.Drawing.Size(73, 20)
        Me.cmbOutputMeisai.TabIndex = 2
        Me.cmbOutputMeisai.Value = ""
        '
        'lblOutputMeisai
        '
        Me.lblOutputMeisai.AutoSize = True
        Me.lblOutputMeisai.BackColor = System.Drawing.SystemColors.Control
        Me.lblOutputMeisai.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOutputMeisai.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOutputMeisai.Location = New System.Drawing.Point(685, 10)
        Me.lblOutputMeisai.Name = "lblOutputMeisai"
        Me.lblOutputMeisai.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutputMeisai.Size = New System.Drawing.Size(77, 12)
        Me.lblOutputMeisai.TabIndex = 85
        Me.lblOutputMeisai.Text = "明細数分出力"
        Me.lblOutputMeisai.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboWeightUnit
        '
        Me.cboWeightUnit.BackColor = System.Drawing.Color.White
        Me.cboWeightUnit.BgColor = System.Drawing.Color.White
        Me.cboWeightUnit.CanCustomilze = True
        Me.cboWeightUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWeightUnit.FocusColor = System.Drawing.Color.LightBlue
        Me.cboWeightUnit.FormattingEnabled = True
        Me.cboWeightUnit.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cboWeightUnit.GuideText = Nothing
        Me.cboWeightUnit.IsRequired = False
        Me.cboWeightUnit.KBN_NAME = "文字コード区分"
        Me.cboWeightUnit.Location = New System.Drawing.Point(462, 111)
        Me.cboWeightUnit.Name = "cboWeightUnit"
        Me.cboWeightUnit.Size = New System.Drawing.Size(47, 20)
        Me.cboWeightUnit.TabIndex = 15
        Me.cboWeightUnit.Value = ""
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(428, 115)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx1.TabIndex = 19
        Me.LabelEx1.Text = "重量"
        Me.LabelEx1.Value = "重量"
        '
        'txtRecLen
        '
        Me.txtRecLen.AllowMinus = False
        Me.txtRecLen.BackColor = System.Drawing.Color.White
        Me.txtRecLen.BgColor = System.Drawing.Color.White
        Me.txtRecLen.CanCustomilze = True
        Me.txtRecLen.DecMaxValue = 999999
        Me.txtRecLen.DecMinValue = 0
        Me.txtRecLen.DecPlaces = 2
        Me.txtRecLen.FocusColor = System.Drawing.Color.LightBlue
        Me.txtRecLen.ForeColor = System.Drawing.Color.Black
        Me.txtRecLen.Format = "#,###"
        Me.txtRecLen.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtRecLen.GuideText = Nothing
        Me.txtRecLen.HighLightText = True
        Me.txtRecLen.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRecLen.IsRequired = False
        Me.txtRecLen.LinkLabelControl = Nothing
        Me.txtRecLen.Location = New System.Drawing.Point(486, 133)
        Me.txtRecLen.Name = "txtRecLen"
        Me.txtRecLen.Sign = False
        Me.txtRecLen.Size = New System.Drawing.Size(100, 19)
        Me.txtRecLen.TabIndex = 18
        Me.txtRecLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRecLen.Value = ""
        '
        'btnFilePath
        '
        Me.btnFilePath.Location = New System.Drawing.Point(349, 81)
        Me.btnFilePath.Name = "btnFilePath"
        Me.btnFilePath.Size = New System.Drawing.Size(54, 24)
        Me.btnFilePath.TabIndex = 12
        Me.btnFilePath.Text = "参照"
        Me.btnFilePath.UseVisualStyleBackColor = True
        '
        'cboFilterSbt
        '
        Me.cboFilterSbt.BackColor = System.Drawing.Color.White
        Me.cboFilterSbt.BgColor = System.Drawing.Color.White
        Me.cboFilterSbt.CanCustomilze = True
        Me.cboFilterSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFilterSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.cboFilterSbt.FormattingEnabled = True
        Me.cboFilterSbt.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cboFilterSbt.GuideText = Nothing
        Me.cboFilterSbt.IsRequired = False
        Me.cboFilterSbt.KBN_NAME = "フィルタ種別"
        Me.cboFilterSbt.Location = New System.Drawing.Point(89, 6)
        Me.cboFilterSbt.Name = "cboFilterSbt"
        Me.cboFilterSbt.Size = New System.Drawing.Size(276, 20)
        Me.cboFilterSbt.TabIndex = 0
        Me.cboFilterSbt.Value = ""
        '
        'txtKugiriKbn
        '
        Me.txtKugiriKbn.AllowSpace = False
        Me.txtKugiriKbn.BackColor = System.Drawing.Color.White
        Me.txtKugiriKbn.BgColor = System.Drawing.Color.White
        Me.txtKugiriKbn.CanCustomilze = True
        Me.txtKugiriKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKugiriKbn.Format = Nothing
        Me.txtKugiriKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtKugiriKbn.GuideText = Nothing
        Me.txtKugiriKbn.HighLightText = True
        Me.txtKugiriKbn.IsRequired = False
        Me.txtKugiriKbn.LinkLabelControl = Nothing
        Me.txtKugiriKbn.Location = New System.Drawing.Point(158, 59)
        Me.txtKugiriKbn.MaxLength = 1
        Me.txtKugiriKbn.Name = "txtKugiriKbn"
        Me.txtKugiriKbn.Size = New System.Drawing.Size(18, 19)
        Me.txtKugiriKbn.TabIndex = 8
        Me.txtKugiriKbn.Value = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtKoteiItemcnt)
        Me.GroupBox2.Controls.Add(Me.txtKoteiReccnt)
        Me.GroupBox2.Controls.Add(Me.txtKoteiLen)
        Me.GroupBox2.Controls.Add(Me.txtKoteiPos)
        Me.GroupBox2.Controls.Add(Me.lblKoteiItemcnt)
        Me.GroupBox2.Controls.Add(Me.lblKoteiReccnt)
        Me.GroupBox2.Controls.Add(Me.lblKoteiLen)
        Me.GroupBox2.Controls.Add(Me.lblKoteiPos)
        Me.GroupBox2.Location = New System.Drawing.Point(590, 33)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 120)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "固定明細"
        '
        'txtKoteiItemcnt
        '
        Me.txtKoteiItemcnt.AllowMinus = False
        Me.txtKoteiItemcnt.BackColor = System.Drawing.Color.White
        Me.txtKoteiItemcnt.BgColor = System.Drawing.Color.White
        Me.txtKoteiItemcnt.CanCustomilze = True
        Me.txtKoteiItemcnt.DecMaxValue = 999999
        Me.txtKoteiItemcnt.DecMinValue = 0
        Me.txtKoteiItemcnt.DecPlaces = 2
        Me.txtKoteiItemcnt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKoteiItemcnt.ForeColor = System.Drawing.Color.Black
        Me.txtKoteiItemcnt.Format = "#,###"
        Me.txtKoteiItemcnt.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtKoteiItemcnt.GuideText = Nothing
        Me.txtKoteiItemcnt.HighLightText = True
        Me.txtKoteiItemcnt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKoteiItemcnt.IsRequired = False
        Me.txtKoteiItemcnt.LinkLabelControl = Nothing
        Me.txtKoteiItemcnt.Location = New System.Drawing.Point(92, 93)
        Me.txtKoteiItemcnt.Name = "txtKoteiItemcnt"
        Me.txtKoteiItemcnt.Sign = False
        Me.txtKoteiItemcnt.Size = New System.Drawing.Size(100, 19)
        Me.txtKoteiItemcnt.TabIndex = 23
        Me.txtKoteiItemcnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKoteiItemcnt.Value = ""
        '
        'txtKoteiReccnt
        '
        Me.txtKoteiReccnt.AllowMinus = False
        Me.txtKoteiReccnt.BackColor = System.Drawing.Color.White
        Me.txtKoteiReccnt.BgColor = System.Drawing.Color.White
        Me.txtKoteiReccnt.CanCustomilze = True
        Me.txtKoteiReccnt.DecMaxValue = 999999
        Me.txtKoteiReccnt.DecMinValue = 0
        Me.txtKoteiReccnt.DecPlaces = 2
        Me.txtKoteiReccnt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKoteiReccnt.ForeColor = System.Drawing.Color.Black
        Me.txtKoteiReccnt.Format = "#,###"
        Me.txtKoteiReccnt.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtKoteiReccnt.GuideText = Nothing
        Me.txtKoteiReccnt.HighLightText = True
        Me.txtKoteiReccnt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKoteiReccnt.IsRequired = False
        Me.txtKoteiReccnt.LinkLabelControl = Nothing
        Me.txtKoteiReccnt.Location = New System.Drawing.Point(92, 68)
        Me.txtKoteiReccnt.Name = "txtKoteiReccnt"
        Me.txtKoteiReccnt.Sign = False
        Me.txtKoteiReccnt.Size = New System.Drawing.Size(100, 19)
        Me.txtKoteiReccnt.TabIndex = 22
        Me.txtKoteiReccnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKoteiReccnt.Value = ""
        '
        'txtKoteiLen
        '
        Me.txtKoteiLen.AllowMinus = False
        Me.txtKoteiLen.BackColor = System.Drawing.Color.White
        Me.txtKoteiLen.BgColor = System.Drawing.Color.White
        Me.txtKoteiLen.CanCustomilze = True
        Me.txtKoteiLen.DecMaxValue = 999999
        Me.txtKoteiLen.DecMinValue = 0
        Me.txtKoteiLen.DecPlaces = 2
        Me.txtKoteiLen.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKoteiLen.ForeColor = System.Drawing.Color.Black
        Me.txtKoteiLen.Format = "#,###"
        Me.txtKoteiLen.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtKoteiLen.GuideText = Nothing
        Me.txtKoteiLen.HighLightText = True
        Me.txtKoteiLen.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKoteiLen.IsRequired = False
        Me.txtKoteiLen.LinkLabelControl = Nothing
        Me.txtKoteiLen.Location = New System.Drawing.Point(92, 43)
        Me.txtKoteiLen.Name = "txtKoteiLen"
        Me.txtKoteiLen.Sign = False
        Me.txtKoteiLen.Size = New System.Drawing.Size(100, 19)
        Me.txtKoteiLen.TabIndex = 21
        Me.txtKoteiLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKoteiLen.Value = ""
        '
        'txtKoteiPos
        '
        Me.txtKoteiPos.AllowMinus = False
        Me.txtKoteiPos.BackColor = System.Drawing.Color.White
        Me.txtKoteiPos.BgColor = System.Drawing.Color.White
        Me.txtKoteiPos.CanCustomilze = True
        Me.txtKoteiPos.DecMaxValue = 999999
        Me.txtKoteiPos.DecMinValue = 0
        Me.txtKoteiPos.DecPlaces = 2
        Me.txtKoteiPos.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKoteiPos.ForeColor = System.Drawing.Color.Black
        Me.txtKoteiPos.Format = "#,###"
        Me.txtKoteiPos.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtKoteiPos.GuideText = Nothing
        Me.txtKoteiPos.HighLightText = True
        Me.txtKoteiPos.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKoteiPos.IsRequired = False
        Me.txtKoteiPos.LinkLabelControl = Nothing
        Me.txtKoteiPos.Location = New System.Drawing.Point(92, 18)
        Me.txtKoteiPos.Name = "txtKoteiPos"
        Me.txtKoteiPos.Sign = False
        Me.txtKoteiPos.Size = New System.Drawing.Size(100, 19)
        Me.txtKoteiPos.TabIndex = 19
        Me.txtKoteiPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKoteiPos.Value = ""
        '
        'lblKoteiItemcnt
        '
        Me.lblKoteiItemcnt.AutoSize = True
        Me.lblKoteiItemcnt.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblKoteiItemcnt.GuideText = Nothing
        Me.lblKoteiItemcnt.Location = New System.Drawing.Point(9, 96)
        Me.lblKoteiItemcnt.Name = "lblKoteiItemcnt"
        Me.lblKoteiItemcnt.Size = New System.Drawing.Size(77, 12)
        Me.lblKoteiItemcnt.TabIndex = 1
        Me.lblKoteiItemcnt.Text = "一明細項目数"
        Me.lblKoteiItemcnt.Value = "一明細項目数"
        '
        'lblKoteiReccnt
        '
        Me.lblKoteiReccnt.AutoSize = True
        Me.lblKoteiReccnt.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblKoteiReccnt.GuideText = Nothing
        Me.lblKoteiReccnt.Location = New System.Drawing.Point(9, 71)
        Me.lblKoteiReccnt.Name = "lblKoteiReccnt"
        Me.lblKoteiReccnt.Size = New System.Drawing.Size(41, 12)
        Me.lblKoteiReccnt.TabIndex = 1
        Me.lblKoteiReccnt.Text = "明細数"
        Me.lblKoteiReccnt.Value = "明細数"
        '
        'lblKoteiLen
        '
        Me.lblKoteiLen.AutoSize = True
        Me.lblKoteiLen.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblKoteiLen.GuideText = Nothing
        Me.lblKoteiLen.Location = New System.Drawing.Point(8, 46)
        Me.lblKoteiLen.Name = "lblKoteiLen"
        Me.lblKoteiLen.Size = New System.Drawing.Size(34, 12)
        Me.lblKoteiLen.TabIndex = 1
        Me.lblKoteiLen.Text = "サイズ"
        Me.lblKoteiLen.Value = "サイズ"
        '
        'lblKoteiPos
        '
        Me.lblKoteiPos.AutoSize = True
        Me.lblKoteiPos.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblKoteiPos.GuideText = Nothing
        Me.lblKoteiPos.Location = New System.Drawing.Point(8, 21)
        Me.lblKoteiPos.Name = "lblKoteiPos"
        Me.lblKoteiPos.Size = New System.Drawing.Size(53, 12)
        Me.lblKoteiPos.TabIndex = 1
        Me.lblKoteiPos.Text = "開始位置"
        Me.lblKoteiPos.Value = "開始位置"
        '
        'lblFormatSbt
        '
        Me.lblFormatSbt.AutoSize = True
        Me.lblFormatSbt.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblFormatSbt.GuideText = Nothing
        Me.lblFormatSbt.Location = New System.Drawing.Point(385, 10)
        Me.lblFormatSbt.Name = "lblFormatSbt"
        Me.lblFormatSbt.Size = New System.Drawing.Size(79, 12)
        Me.lblFormatSbt.TabIndex = 0
        Me.lblFormatSbt.Text = "フォーマット種別"
        Me.lblFormatSbt.Value = "フォーマット種別"
        '
        'lblFilterSbt
        '
        Me.lblFilterSbt.AutoSize = True
        Me.lblFilterSbt.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblFilterSbt.GuideText = Nothing
        Me.lblFilterSbt.Location = New System.Drawing.Point(4, 10)
        Me.lblFilterSbt.Name = "lblFilterSbt"
        Me.lblFilterSbt.Size = New System.Drawing.Size(72, 12)
        Me.lblFilterSbt.TabIndex = 0
        Me.lblFilterSbt.Text = "フィルタの種類"
        Me.lblFilterSbt.Value = "フィルタの種類"
        '
        'chkNumberDoxedKbn
        '
        Me.chkNumberDoxedKbn.AutoSize = True
        Me.chkNumberDoxedKbn.CanCustomilze = True
        Me.chkNumberDoxedKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.chkNumberDoxedKbn.GuideText = Nothing
        Me.chkNumberDoxedKbn.Location = New System.Drawing.Point(361, 61)
        Me.chkNumberDoxedKbn.Name = "chkNumberDoxedKbn"
        Me.chkNumberDoxedKbn.Size = New System.Drawing.Size(189, 16)
        Me.chkNumberDoxedKbn.TabIndex = 10
        Me.chkNumberDoxedKbn.Text = "数値項目にも囲み文字を使用する"
        Me.chkNumberDoxedKbn.UseVisualStyleBackColor = True
        Me.chkNumberDoxedKbn.Value = False
        '
        'lblKugiriKbn
        '
        Me.lblKugiriKbn.AutoSize = True
        Me.lblKugiriKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblKugiriKbn.GuideText = Nothing
        Me.lblKugiriKbn.Location = New System.Drawing.Point(4, 63)
        Me.lblKugiriKbn.Name = "lblKugiriKbn"
        Me.lblKugiriKbn.Size = New System.Drawing.Size(61, 12)
        Me.lblKugiriKbn.TabIndex = 0
        Me.lblKugiriKbn.Text = "区切り文字"
        Me.lblKugiriKbn.Value = "区切り文字"
        '
        'lblKeta
        '
        Me.lblKeta.AutoSize = True
        Me.lblKeta.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKeta.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblKeta.GuideText = Nothing
        Me.lblKeta.Location = New System.Drawing.Point(412, 37)
        Me.lblKeta.Name = "lblKeta"
        Me.lblKeta.Size = New System.Drawing.Size(17, 12)
        Me.lblKeta.TabIndex = 14
        Me.lblKeta.Text = "行"
        Me.lblKeta.Value = "行"
        '
        'lblDataForm
        '
        Me.lblDataForm.AutoSize = True
        Me.lblDataForm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblDataForm.GuideText = Nothing
        Me.lblDataForm.Location = New System.Drawing.Point(4, 37)
        Me.lblDataForm.Name = "lblDataForm"
        Me.lblDataForm.Size = New System.Drawing.Size(57, 12)
        Me.lblDataForm.TabIndex = 0
        Me.lblDataForm.Text = "データ形式"
        Me.lblDataForm.Value = "データ形式"
        '
        'txtColheaderLineCnt
        '
        Me.txtColheaderLineCnt.AllowSpace = False
        Me.txtColheaderLineCnt.BackColor = System.Drawing.Color.White
        Me.txtColheaderLineCnt.BgColor = System.Drawing.Color.White
        Me.txtColheaderLineCnt.CanCustomilze = True
        Me.txtColheaderLineCnt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtColheaderLineCnt.Format = Nothing
        Me.txtColheaderLineCnt.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtColheaderLineCnt.GuideText = Nothing
        Me.txtColheaderLineCnt.HighLightText = True
        Me.txtColheaderLineCnt.IsRequired = False
        Me.txtColheaderLineCnt.LinkLabelControl = Nothing
        Me.txtColheaderLineCnt.Location = New System.Drawing.Point(380, 33)
        Me.txtColheaderLineCnt.MaxLength = 3
        Me.txtColheaderLineCnt.Name = "txtColheaderLineCnt"
        Me.txtColheaderLineCnt.Size = New System.Drawing.Size(26, 19)
        Me.txtColheaderLineCnt.TabIndex = 5
        Me.txtColheaderLineCnt.Tag = "9"
        Me.txtColheaderLineCnt.Value = ""
        '
        'lblFilePath
        '
        Me.lblFilePath.AutoSize = True
        Me.lblFilePath.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblFilePath.GuideText = Nothing
        Me.lblFilePath.Location = New System.Drawing.Point(4, 88)
        Me.lblFilePath.Name = "lblFilePath"
        Me.lblFilePath.Size = New System.Drawing.Size(82, 12)
        Me.lblFilePath.TabIndex = 0
        Me.lblFilePath.Text = "取込ファイルパス"
        Me.lblFilePath.Value = "取込ファイルパス"
        '
        'lblSheetNm
        '
        Me.lblSheetNm.AutoSize = True
        Me.lblSheetNm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSheetNm.GuideText = Nothing
        Me.lblSheetNm.Location = New System.Drawing.Point(4, 111)
        Me.lblSheetNm.Name = "lblSheetNm"
        Me.lblSheetNm.Size = New System.Drawing.Size(45, 12)
        Me.lblSheetNm.TabIndex = 0
        Me.lblSheetNm.Text = "シート名"
        Me.lblSheetNm.Value = "シート名"
        '
        'lblDataType
        '
        Me.lblDataType.AutoSize = True
        Me.lblDataType.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblDataType.GuideText = Nothing
        Me.lblDataType.Location = New System.Drawing.Point(4, 136)
        Me.lblDataType.Name = "lblDataType"
        Me.lblDataType.Size = New System.Drawing.Size(57, 12)
        Me.lblDataType.TabIndex = 0
        Me.lblDataType.Text = "データ種別"
        Me.lblDataType.Value = "データ種別"
        '
        'cboKaigyoKbn
        '
        Me.cboKaigyoKbn.BackColor = System.Drawing.Color.White
        Me.cboKaigyoKbn.BgColor = System.Drawing.Color.White
        Me.cboKaigyoKbn.CanCustomilze = True
        Me.cboKaigyoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKaigyoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cboKaigyoKbn.FormattingEnabled = True
        Me.cboKaigyoKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cboKaigyoKbn.GuideText = Nothing
        Me.cboKaigyoKbn.IsRequired = False
        Me.cboKaigyoKbn.KBN_NAME = "改行コード区分"
        Me.cboKaigyoKbn.Location = New System.Drawing.Point(501, 33)
        Me.cboKaigyoKbn.Name = "cboKaigyoKbn"
        Me.cboKaigyoKbn.Size = New System.Drawing.Size(81, 20)
        Me.cboKaigyoKbn.TabIndex = 6
        Me.cboKaigyoKbn.Value = ""
        '
        'cboFormatSbt
        '
        Me.cboFormatSbt.BackColor = System.Drawing.Color.White
        Me.cboFormatSbt.BgColor = System.Drawing.Color.White
        Me.cboFormatSbt.CanCustomilze = True
        Me.cboFormatSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFormatSbt.DropDownWidth = 150
        Me.cboFormatSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.cboFormatSbt.FormattingEnabled = True
        Me.cboFormatSbt.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cboFormatSbt.GuideText = Nothing
        Me.cboFormatSbt.IsRequired = False
        Me.cboFormatSbt.KBN_NAME = "取込フィルタフォーマット種別"
        Me.cboFormatSbt.Location = New System.Drawing.Point(486, 6)
        Me.cboFormatSbt.Name = "cboFormatSbt"
        Me.cboFormatSbt.Size = New System.Drawing.Size(165, 20)
        Me.cboFormatSbt.TabIndex = 1
        Me.cboFormatSbt.Value = ""
        '
        'cboDataForm
        '
        Me.cboDataForm.BackColor = System.Drawing.Color.White
        Me.cboDataForm.BgColor = System.Drawing.Color.White
        Me.cboDataForm.CanCustomilze = True
        Me.cboDataForm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDataForm.DropDownWidth = 150
        Me.cboDataForm.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDataForm.FormattingEnabled = True
        Me.cboDataForm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cboDataForm.GuideText = Nothing
        Me.cboDataForm.IsRequired = False
        Me.cboDataForm.KBN_NAME = "データ形式種別"
        Me.cboDataForm.Location = New System.Drawing.Point(89, 33)
        Me.cboDataForm.Name = "cboDataForm"
        Me.cboDataForm.Size = New System.Drawing.Size(121, 20)
        Me.cboDataForm.TabIndex = 3
        Me.cboDataForm.Value = ""
        '
        'cboCharSet
        '
        Me.cboCharSet.BackColor = System.Drawing.Color.White
        Me.cboCharSet.BgColor = System.Drawing.Color.White
        Me.cboCharSet.CanCustomilze = True
        Me.cboCharSet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCharSet.FocusColor = System.Drawing.Color.LightBlue
        Me.cboCharSet.FormattingEnabled = True
        Me.cboCharSet.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cboCharSet.GuideText = Nothing
        Me.cboCharSet.IsRequired = False
        Me.cboCharSet.KBN_NAME = "文字コード区分"
        Me.cboCharSet.Location = New System.Drawing.Point(503, 84)
        Me.cboCharSet.Name = "cboCharSet"
        Me.cboCharSet.Size = New System.Drawing.Size(81, 20)
        Me.cboCharSet.TabIndex = 13
        Me.cboCharSet.Value = ""
        '
        'cboKugiriKbn
        '
        Me.cboKugiriKbn.BackColor = System.Drawing.Color.White
        Me.cboKugiriKbn.BgColor = System.Drawing.Color.White
        Me.cboKugiriKbn.CanCustomilze = True
        Me.cboKugiriKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKugiriKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cboKugiriKbn.FormattingEnabled = True
        Me.cboKugiriKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cboKugiriKbn.GuideText = Nothing
        Me.cboKugiriKbn.IsRequired = False
        Me.cboKugiriKbn.KBN_NAME = "区切り文字区分"
        Me.cboKugiriKbn.Location = New System.Drawing.Point(89, 59)
        Me.cboKugiriKbn.Name = "cboKugiriKbn"
        Me.cboKugiriKbn.Size = New System.Drawing.Size(66, 20)
        Me.cboKugiriKbn.TabIndex = 7
        Me.cboKugiriKbn.Value = ""
        '
        'cboKakomiKbn
        '
        Me.cboKakomiKbn.BackColor = System.Drawing.Color.White
        Me.cboKakomiKbn.BgColor = System.Drawing.Color.White
        Me.cboKakomiKbn.CanCustomilze = True
        Me.cboKakomiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKakomiKbn.DropDownWidth = 139
        Me.cboKakomiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cboKakomiKbn.FormattingEnabled = True
        Me.cboKakomiKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cboKakomiKbn.GuideText = Nothing
        Me.cboKakomiKbn.IsRequired = False
        Me.cboKakomiKbn.KBN_NAME = "囲み文字区分"
        Me.cboKakomiKbn.Location = New System.Drawing.Point(254, 59)
        Me.cboKakomiKbn.Name = "cboKakomiKbn"
        Me.cboKakomiKbn.Size = New System.Drawing.Size(81, 20)
        Me.cboKakomiKbn.TabIndex = 9
        Me.cboKakomiKbn.Value = ""
        '
        'txtFilePath
        '
        Me.txtFilePath.AllowSpace = False
        Me.txtFilePath.BackColor = System.Drawing.Color.White
        Me.txtFilePath.BgColor = System.Drawing.Color.White
        Me.txtFilePath.CanCustomilze = True
        Me.txtFilePath.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFilePath.Format = Nothing
        Me.txtFilePath.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFilePath.GuideText = Nothing
        Me.txtFilePath.HighLightText = True
        Me.txtFilePath.IsRequired = False
        Me.txtFilePath.LinkLabelControl = Nothing
        Me.txtFilePath.Location = New System.Drawing.Point(89, 84)
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.Size = New System.Drawing.Size(256, 19)
        Me.txtFilePath.TabIndex = 11
        Me.txtFilePath.Value = ""
        '
        'cboHeaderUmu
        '
        Me.cboHeaderUmu.BackColor = System.Drawing.Color.White
        Me.cboHeaderUmu.BgColor = System.Drawing.Color.White
        Me.cboHeaderUmu.CanCustomilze = True
        Me.cboHeaderUmu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHeaderUmu.FocusColor = System.Drawing.Color.LightBlue
        Me.cboHeaderUmu.FormattingEnabled = True
        Me.cboHeaderUmu.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cboHeaderUmu.GuideText = Nothing
        Me.cboHeaderUmu.IsRequired = False
        Me.cboHeaderUmu.KBN_NAME = "列見出し有無区分"
        Me.cboHeaderUmu.Location = New System.Drawing.Point(292, 33)
        Me.cboHeaderUmu.Name = "cboHeaderUmu"
        Me.cboHeaderUmu.Size = New System.Drawing.Size(81, 20)
        Me.cboHeaderUmu.TabIndex = 4
        Me.cboHeaderUmu.Value = ""
        '
        'cboSheetNm
        '
        Me.cboSheetNm.BackColor = System.Drawing.Color.White
        Me.cboSheetNm.BgColor = System.Drawing.Color.White
        Me.cboSheetNm.CanCustomilze = True
        Me.cboSheetNm.FocusColor = System.Drawing.Color.LightBlue
        Me.cboSheetNm.FormattingEnabled = True
        Me.cboSheetNm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cboSheetNm.GuideText = Nothing
        Me.cboSheetNm.IsRequired = False
        Me.cboSheetNm.KBN_NAME = Nothing
        Me.cboSheetNm.Location = New System.Drawing.Point(89, 107)
        Me.cboSheetNm.Name = "cboSheetNm"
        Me.cboSheetNm.Size = New System.Drawing.Size(314, 20)
        Me.cboSheetNm.TabIndex = 14
        Me.cboSheetNm.Value = ""
        '
        'lblKaigyoKbn
        '
        Me.lblKaigyoKbn.AutoSize = True
        Me.lblKaigyoKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblKaigyoKbn.GuideText = Nothing
        Me.lblKaigyoKbn.Location = New System.Drawing.Point(443, 37)
        Me.lblKaigyoKbn.Name = "lblKaigyoKbn"
        Me.lblKaigyoKbn.Size = New System.Drawing.Size(53, 12)
        Me.lblKaigyoKbn.TabIndex = 8
        Me.lblKaigyoKbn.Text = "改行文字"
        Me.lblKaigyoKbn.Value = "改行文字"
        '
        'cboDataType
        '
        Me.cboDataType.BackColor = System.Drawing.Color.White
        Me.cboDataType.BgColor = System.Drawing.Color.White
        Me.cboDataType.CanCustomilze = True
        Me.cboDataType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDataType.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDataType.FormattingEnabled = True
        Me.cboDataType.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cboDataType.GuideText = Nothing
        Me.cboDataType.IsRequired = False
        Me.cboDataType.KBN_NAME = "データ種別"
        Me.cboDataType.Location = New System.Drawing.Point(89, 133)
        Me.cboDataType.Name = "cboDataType"
        Me.cboDataType.Size = New System.Drawing.Size(314, 20)
        Me.cboDataType.TabIndex = 16
        Me.cboDataType.Value = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtRecbKbn)
        Me.GroupBox3.Controls.Add(Me.txtRechKbn)
        Me.GroupBox3.Controls.Add(Me.txtRechSize)
        Me.GroupBox3.Controls.Add(Me.txtRechPos)
        Me.GroupBox3.Controls.Add(Me.lblRecbKbn)
        Me.GroupBox3.Controls.Add(Me.lblRechKbn)
        Me.GroupBox3.Controls.Add(Me.lblRechSize)
        Me.GroupBox3.Controls.Add(Me.lblRechPos)
        Me.GroupBox3.Location = New System.Drawing.Point(796, 33)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 120)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "不定明細(識別子情報)"
        '
        'txtRecbKbn
        '
        Me.txtRecbKbn.AllowSpace = False
        Me.txtRecbKbn.BackColor = System.Drawing.Color.White
        Me.txtRecbKbn.BgColor = System.Drawing.Color.White
        Me.txtRecbKbn.CanCustomilze = True
        Me.txtRecbKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtRecbKbn.Format = Nothing
        Me.txtRecbKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtRecbKbn.GuideText = Nothing
        Me.txtRecbKbn.HighLightText = True
        Me.txtRecbKbn.IsRequired = False
        Me.txtRecbKbn.LinkLabelControl = Nothing
        Me.txtRecbKbn.Location = New System.Drawing.Point(92, 93)
        Me.txtRecbKbn.MaxLength = 10
        Me.txtRecbKbn.Name = "txtRecbKbn"
        Me.txtRecbKbn.Size = New System.Drawing.Size(100, 19)
        Me.txtRecbKbn.TabIndex = 29
        Me.txtRecbKbn.Value = ""
        '
        'txtRechKbn
        '
        Me.txtRechKbn.AllowSpace = False
        Me.txtRechKbn.BackColor = System.Drawing.Color.White
        Me.txtRechKbn.BgColor = System.Drawing.Color.White
        Me.txtRechKbn.CanCustomilze = True
        Me.txtRechKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtRechKbn.Format = Nothing
        Me.txtRechKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtRechKbn.GuideText = Nothing
        Me.txtRechKbn.HighLightText = True
        Me.txtRechKbn.IsRequired = False
        Me.txtRechKbn.LinkLabelControl = Nothing
        Me.txtRechKbn.Location = New System.Drawing.Point(92, 68)
        Me.txtRechKbn.MaxLength = 10
        Me.txtRechKbn.Name = "txtRechKbn"
        Me.txtRechKbn.Size = New System.Drawing.Size(100, 19)
        Me.txtRechKbn.TabIndex = 28
        Me.txtRechKbn.Value = ""
        '
        'txtRechSize
        '
        Me.txtRechSize.AllowMinus = False
        Me.txtRechSize.BackColor = System.Drawing.Color.White
        Me.txtRechSize.BgColor = System.Drawing.Color.White
        Me.txtRechSize.CanCustomilze = True
        Me.txtRechSize.DecMaxValue = 999999
        Me.txtRechSize.DecMinValue = 0
        Me.txtRechSize.DecPlaces = 2
        Me.txtRechSize.FocusColor = System.Drawing.Color.LightBlue
        Me.txtRechSize.ForeColor = System.Drawing.Color.Black
        Me.txtRechSize.Format = "#,###"
        Me.txtRechSize.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtRechSize.GuideText = Nothing
        Me.txtRechSize.HighLightText = True
        Me.txtRechSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRechSize.IsRequired = False
        Me.txtRechSize.LinkLabelControl = Nothing
        Me.txtRechSize.Location = New System.Drawing.Point(92, 43)
        Me.txtRechSize.Name = "txtRechSize"
        Me.txtRechSize.Sign = False
        Me.txtRechSize.Size = New System.Drawing.Size(100, 19)
        Me.txtRechSize.TabIndex = 25
        Me.txtRechSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRechSize.Value = ""
        '
        'txtRechPos
        '
        Me.txtRechPos.AllowMinus = False
        Me.txtRechPos.BackColor = System.Drawing.Color.White
        Me.txtRechPos.BgColor = System.Drawing.Color.White
        Me.txtRechPos.CanCustomilze = True
        Me.txtRechPos.DecMaxValue = 999999
        Me.txtRechPos.DecMinValue = 0
        Me.txtRechPos.DecPlaces = 2
        Me.txtRechPos.FocusColor = System.Drawing.Color.LightBlue
        Me.txtRechPos.ForeColor = System.Drawing.Color.Black
        Me.txtRechPos.Format = "#,###"
        Me.txtRechPos.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtRechPos.GuideText = Nothing
        Me.txtRechPos.HighLightText = True
        Me.txtRechPos.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRechPos.IsRequired = False
        Me.txtRechPos.LinkLabelControl = Nothing
        Me.txtRechPos.Location = New System.Drawing.Point(92, 18)
        Me.txtRechPos.Name = "txtRechPos"
        Me.txtRechPos.Sign = False
        Me.txtRechPos.Size = New System.Drawing.Size(100, 19)
        Me.txtRechPos.TabIndex = 24
        Me.txtRechPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRechPos.Value = ""
        '
        'lblRecbKbn
        '
        Me.lblRecbKbn.AutoSize = True
        Me.lblRecbKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblRecbKbn.GuideText = Nothing
        Me.lblRecbKbn.Location = New System.Drawing.Point(8, 96)
        Me.lblRecbKbn.Name = "lblRecbKbn"
        Me.lblRecbKbn.Size = New System.Drawing.Size(53, 12)
        Me.lblRecbKbn.TabIndex = 1
        Me.lblRecbKbn.Text = "明細文字"
        Me.lblRecbKbn.Value = "明細文字"
        '
        'lblRechKbn
        '
        Me.lblRechKbn.AutoSize = True
        Me.lblRechKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblRechKbn.GuideText = Nothing
        Me.lblRechKbn.Location = New System.Drawing.Point(6, 71)
        Me.lblRechKbn.Name = "lblRechKbn"
        Me.lblRechKbn.Size = New System.Drawing.Size(55, 12)
        Me.lblRechKbn.TabIndex = 1
        Me.lblRechKbn.Text = "ヘッダ文字"
        Me.lblRechKbn.Value = "ヘッダ文字"
        '
        'lblRechSize
        '
        Me.lblRechSize.AutoSize = True
        Me.lblRechSize.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblRechSize.GuideText = Nothing
        Me.lblRechSize.Location = New System.Drawing.Point(8, 46)
        Me.lblRechSize.Name = "lblRechSize"
        Me.lblRechSize.Size = New System.Drawing.Size(34, 12)
        Me.lblRechSize.TabIndex = 1
        Me.lblRechSize.Text = "サイズ"
        Me.lblRechSize.Value = "サイズ"
        '
        'lblRechPos
        '
        Me.lblRechPos.AutoSize = True
        Me.lblRechPos.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblRechPos.GuideText = Nothing
        Me.lblRechPos.Location = New System.Drawing.Point(8, 21)
        Me.lblRechPos.Name = "lblRechPos"
        Me.lblRechPos.Size = New System.Drawing.Size(53, 12)
        Me.lblRechPos.TabIndex = 1
        Me.lblRechPos.Text = "開始位置"
        Me.lblRechPos.Value = "開始位置"
        '
        'lblHeaderUmu
        '
        Me.lblHeaderUmu.AutoSize = True
        Me.lblHeaderUmu.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblHeaderUmu.GuideText = Nothing
        Me.lblHeaderUmu.Location = New System.Drawing.Point(234, 37)
        Me.lblHeaderUmu.Name = "lblHeaderUmu"
        Me.lblHeaderUmu.Size = New System.Drawing.Size(50, 12)
        Me.lblHeaderUmu.TabIndex = 8
        Me.lblHeaderUmu.Text = "列見出し"
        Me.lblHeaderUmu.Value = "列見出し"
        '
        'lblRecLen
        '
        Me.lblRecLen.AutoSize = True
        Me.lblRecLen.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblRecLen.GuideText = Nothing
        Me.lblRecLen.Location = New System.Drawing.Point(428, 136)
        Me.lblRecLen.Name = "lblRecLen"
        Me.lblRecLen.Size = New System.Drawing.Size(53, 12)
        Me.lblRecLen.TabIndex = 8
        Me.lblRecLen.Text = "レコード長"
        Me.lblRecLen.Value = "レコード長"
        '
        'lblKakomiKbn
        '
        Me.lblKakomiKbn.AutoSize = True
        Me.lblKakomiKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblKakomiKbn.GuideText = Nothing
        Me.lblKakomiKbn.Location = New System.Drawing.Point(196, 63)
        Me.lblKakomiKbn.Name = "lblKakomiKbn"
        Me.lblKakomiKbn.Size = New System.Drawing.Size(52, 12)
        Me.lblKakomiKbn.TabIndex = 8
        Me.lblKakomiKbn.Text = "囲み文字"
        Me.lblKakomiKbn.Value = "囲み文字"
        '
        'lblMojiCode
        '
        Me.lblMojiCode.AutoSize = True
        Me.lblMojiCode.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblMojiCode.GuideText = Nothing
        Me.lblMojiCode.Location = New System.Drawing.Point(440, 88)
        Me.lblMojiCode.Name = "lblMojiCode"
        Me.lblMojiCode.Size = New System.Drawing.Size(56, 12)
        Me.lblMojiCode.TabIndex = 8
        Me.lblMojiCode.Text = "文字コード"
        Me.lblMojiCode.Value = "文字コード"
        '
        'lblDataNm
        '
        Me.lblDataNm.AutoSize = True
        Me.lblDataNm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblDataNm.GuideText = Nothing
        Me.lblDataNm.Location = New System.Drawing.Point(6, 19)
        Me.lblDataNm.Name = "lblDataNm"
        Me.lblDataNm.Size = New System.Drawing.Size(50, 12)
        Me.lblDataNm.TabIndex = 0
        Me.lblDataNm.Text = "フィルタ名"
        Me.lblDataNm.Value = "フィルタ名"
        '
        'frgGrid
        '
        Me.frgGrid.AllCheckBox = Nothing
        Me.frgGrid.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgGrid.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgGrid.AutoGenerateColumns = False
        Me.frgGrid.ColumnInfo = resources.GetString("frgGrid.ColumnInfo")
        Me.frgGrid.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.frgGrid.GuideText = Nothing
        Me.frgGrid.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgGrid.Location = New System.Drawing.Point(4, 396)
        Me.frgGrid.Name = "frgGrid"
        Me.frgGrid.Rows.Count = 1
        Me.frgGrid.Rows.DefaultSize = 18
        Me.frgGrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgGrid.ScrollOptions = CType(1, C1.Win.C1FlexGrid.ScrollFlags)
        Me.frgGrid.Size = New System.Drawing.Size(1007, 281)
        Me.frgGrid.StyleInfo = resources.GetString("frgGrid.StyleInfo")
        Me.frgGrid.TabIndex = 3
        Me.frgGrid.Value = Nothing
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem, Me.編集ToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1014, 26)
        Me.MenuStrip.TabIndex = 94
        Me.MenuStrip.Text = "MenuStrip"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.条件設定ToolStripMenuItem, Me.プレビューToolStripMenuItem, Me.閉じるToolStripMenuItem})
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ファイルToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(85, 22)
        Me.ファイルToolStripMenuItem.Text = "ファイル(&F)"
        '
        '条件設定ToolStripMenuItem
        '
        Me.条件設定ToolStripMenuItem.Name = "条件設定ToolStripMenuItem"
        Me.条件設定ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.条件設定ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.条件設定ToolStripMenuItem.Text = "条件設定"
        '
        'プレビューToolStripMenuItem
        '
        Me.プレビューToolStripMenuItem.Name = "プレビューToolStripMenuItem"
        Me.プレビューToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.プレビューToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.プレビューToolStripMenuItem.Text = "プレビュー"
        '
        '閉じるToolStripMenuItem
        '
        Me.閉じるToolStripMenuItem.Name = "閉じるToolStripMenuItem"
        Me.閉じるToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.閉じるToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.閉じるToolStripMenuItem.Text = "閉じる"
        '
        '編集ToolStripMenuItem
        '
        Me.編集ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.更新ToolStripMenuItem})
        Me.編集ToolStripMenuItem.Name = "編集ToolStripMenuItem"
        Me.編集ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.編集ToolStripMenuItem.Size = New System.Drawing.Size(61, 22)
        Me.編集ToolStripMenuItem.Text = "編集(&E)"
        '
        '更新ToolStripMenuItem
        '
        Me.更新ToolStripMenuItem.Name = "更新ToolStripMenuItem"
        Me.更新ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.更新ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.更新ToolStripMenuItem.Text = "更新"
        '
        'lblIONM
        '
        Me.lblIONM.AutoSize = True
        Me.lblIONM.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIONM.Location = New System.Drawing.Point(907, 142)
        Me.lblIONM.Name = "lblIONM"
        Me.lblIONM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblIONM.Size = New System.Drawing.Size(57, 24)
        Me.lblIONM.TabIndex = 77
        Me.lblIONM.Text = "入力"
        '
        'Frm420107M05P01V01_F03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 687)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.grp2)
        Me.Controls.Add(Me.lblUserNM)
        Me.Controls.Add(Me.lblMemberID)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.lblIONM)
        Me.Controls.Add(Me.lblPGNM)
        Me.Controls.Add(Me.pnlFnc)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.frgGrid)
        Me.MaximizeBox = False
        Me.Name = "Frm420107M05P01V01_F03"
        Me.Text = "Form1"
        Me.GroupBox4.ResumeLayout(False)
        Me.grp2.ResumeLayout(False)
        CType(Me.pnlFnc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtDataNm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeard.ResumeLayout(False)
        Me.pnlHeard.PerformLayout()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRecLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKugiriKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtKoteiItemcnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoteiReccnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoteiLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoteiPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKoteiItemcnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKoteiReccnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKoteiLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKoteiPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFormatSbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFilterSbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKugiriKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDataForm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColheaderLineCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFilePath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSheetNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDataType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilePath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKaigyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.txtRecbKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRechKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRechSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRechPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRecbKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRechKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRechSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRechPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHeaderUmu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRecLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakomiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMojiCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDataNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
