<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M05P01V01_F02
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblFilterName = New System.Windows.Forms.Label()
        Me.lblFilterPath = New System.Windows.Forms.Label()
        Me.btnReference = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbColumn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtColumn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnSelectFilter = New System.Windows.Forms.Button()
        Me.btnPreview = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbEnclose = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSeparate = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.cmbSeparate = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rdoExcel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoCSV = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.lblMeisaiTitle = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lstColumn = New System.Windows.Forms.ListBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Pic_Detail = New System.Windows.Forms.Panel()
        Me.cdlFileOpen = New System.Windows.Forms.OpenFileDialog()
        Me.cdlFilterPath = New System.Windows.Forms.SaveFileDialog()
        Me.txtFilterName = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtFilterPath = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblPGNM = New System.Windows.Forms.Label()
        Me.lblGroup = New System.Windows.Forms.Label()
        Me.lblMemberID = New System.Windows.Forms.Label()
        Me.lblUserNM = New System.Windows.Forms.Label()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grp2 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ファイル選択ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.プレビューToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.閉じるToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.編集ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblOutputMeisai = New System.Windows.Forms.Label()
        Me.cmbOutputMeisai = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        CType(Me.txtColumn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtSeparate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterPath, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp2.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblFilterName
        '
        Me.lblFilterName.AutoSize = True
        Me.lblFilterName.BackColor = System.Drawing.SystemColors.Control
        Me.lblFilterName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFilterName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFilterName.Location = New System.Drawing.Point(11, 122)
        Me.lblFilterName.Name = "lblFilterName"
        Me.lblFilterName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFilterName.Size = New System.Drawing.Size(99, 12)
        Me.lblFilterName.TabIndex = 78
        Me.lblFilterName.Text = "取り込みフィルタ名："
        Me.lblFilterName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFilterPath
        '
        Me.lblFilterPath.AutoSize = True
        Me.lblFilterPath.BackColor = System.Drawing.SystemColors.Control
        Me.lblFilterPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFilterPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFilterPath.Location = New System.Drawing.Point(11, 144)
        Me.lblFilterPath.Name = "lblFilterPath"
        Me.lblFilterPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFilterPath.Size = New System.Drawing.Size(88, 12)
        Me.lblFilterPath.TabIndex = 80
        Me.lblFilterPath.Text = "取込ファイルパス："
        Me.lblFilterPath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReference
        '
        Me.btnReference.Location = New System.Drawing.Point(528, 139)
        Me.btnReference.Name = "btnReference"
        Me.btnReference.Size = New System.Drawing.Size(75, 23)
        Me.btnReference.TabIndex = 82
        Me.btnReference.TabStop = False
        Me.btnReference.Text = "参照"
        Me.btnReference.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(660, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(50, 12)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "列見出し"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbColumn
        '
        Me.cmbColumn.BackColor = System.Drawing.Color.White
        Me.cmbColumn.BgColor = System.Drawing.Color.White
        Me.cmbColumn.CanCustomilze = True
        Me.cmbColumn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbColumn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbColumn.FormattingEnabled = True
        Me.cmbColumn.Group = Nothing
        Me.cmbColumn.GuideText = Nothing
        Me.cmbColumn.IsRequired = False
        Me.cmbColumn.KBN_NAME = "列見出し有無区分"
        Me.cmbColumn.Location = New System.Drawing.Point(716, 140)
        Me.cmbColumn.Name = "cmbColumn"
        Me.cmbColumn.Size = New System.Drawing.Size(55, 20)
        Me.cmbColumn.TabIndex = 2
        Me.cmbColumn.Value = ""
        '
        'txtColumn
        '
        Me.txtColumn.AllowMinus = False
        Me.txtColumn.BackColor = System.Drawing.Color.White
        Me.txtColumn.BgColor = System.Drawing.Color.White
        Me.txtColumn.CanCustomilze = True
        Me.txtColumn.DecMaxValue = 999
        Me.txtColumn.DecMinValue = 0
        Me.txtColumn.DecPlaces = 0
        Me.txtColumn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtColumn.ForeColor = System.Drawing.Color.Black
        Me.txtColumn.Format = Nothing
        Me.txtColumn.Group = Nothing
        Me.txtColumn.GuideText = Nothing
        Me.txtColumn.HighLightText = True
        Me.txtColumn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtColumn.IsRequired = False
        Me.txtColumn.LinkLabelControl = Nothing
        Me.txtColumn.Location = New System.Drawing.Point(779, 141)
        Me.txtColumn.MaxLength = 3
        Me.txtColumn.Name = "txtColumn"
        Me.txtColumn.Sign = False
        Me.txtColumn.Size = New System.Drawing.Size(33, 19)
        Me.txtColumn.TabIndex = 3
        Me.txtColumn.Tag = "9"
        Me.txtColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtColumn.Value = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(818, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "行"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSelectFilter
        '
        Me.btnSelectFilter.Location = New System.Drawing.Point(13, 170)
        Me.btnSelectFilter.Name = "btnSelectFilter"
        Me.btnSelectFilter.Size = New System.Drawing.Size(107, 47)
        Me.btnSelectFilter.TabIndex = 80
        Me.btnSelectFilter.TabStop = False
        Me.btnSelectFilter.Text = "ファイル選択"
        Me.btnSelectFilter.UseVisualStyleBackColor = True
        '
        'btnPreview
        '
        Me.btnPreview.Location = New System.Drawing.Point(126, 170)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(107, 47)
        Me.btnPreview.TabIndex = 80
        Me.btnPreview.TabStop = False
        Me.btnPreview.Text = "プレビュー"
        Me.btnPreview.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.cmbEnclose)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtSeparate)
        Me.GroupBox1.Controls.Add(Me.cmbSeparate)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.rdoExcel)
        Me.GroupBox1.Controls.Add(Me.rdoCSV)
        Me.GroupBox1.Location = New System.Drawing.Point(265, 167)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(647, 49)
        Me.GroupBox1.TabIndex = 80
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "データ形式"
        '
        'cmbEnclose
        '
        Me.cmbEnclose.BackColor = System.Drawing.Color.White
        Me.cmbEnclose.BgColor = System.Drawing.Color.White
        Me.cmbEnclose.CanCustomilze = True
        Me.cmbEnclose.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEnclose.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbEnclose.FormattingEnabled = True
        Me.cmbEnclose.Group = Nothing
        Me.cmbEnclose.GuideText = Nothing
        Me.cmbEnclose.IsRequired = False
        Me.cmbEnclose.KBN_NAME = "囲み文字区分"
        Me.cmbEnclose.Location = New System.Drawing.Point(350, 19)
        Me.cmbEnclose.Name = "cmbEnclose"
        Me.cmbEnclose.Size = New System.Drawing.Size(139, 20)
        Me.cmbEnclose.TabIndex = 8
        Me.cmbEnclose.Value = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(292, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(52, 12)
        Me.Label4.TabIndex = 89
        Me.Label4.Text = "囲み文字"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeparate
        '
        Me.txtSeparate.AllowSpace = False
        Me.txtSeparate.BackColor = System.Drawing.Color.White
        Me.txtSeparate.BgColor = System.Drawing.Color.White
        Me.txtSeparate.CanCustomilze = True
        Me.txtSeparate.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSeparate.Format = Nothing
        Me.txtSeparate.Group = Nothing
        Me.txtSeparate.GuideText = Nothing
        Me.txtSeparate.HighLightText = True
        Me.txtSeparate.IsRequired = False
        Me.txtSeparate.LinkLabelControl = Nothing
        Me.txtSeparate.Location = New System.Drawing.Point(235, 20)
        Me.txtSeparate.MaxLength = 1
        Me.txtSeparate.Name = "txtSeparate"
        Me.txtSeparate.Size = New System.Drawing.Size(28, 19)
        Me.txtSeparate.TabIndex = 7
        Me.txtSeparate.Value = ""
        '
        'cmbSeparate
        '
        Me.cmbSeparate.BackColor = System.Drawing.Color.White
        Me.cmbSeparate.BgColor = System.Drawing.Color.White
        Me.cmbSeparate.CanCustomilze = True
        Me.cmbSeparate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeparate.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbSeparate.FormattingEnabled = True
        Me.cmbSeparate.Group = Nothing
        Me.cmbSeparate.GuideText = Nothing
        Me.cmbSeparate.IsRequired = False
        Me.cmbSeparate.KBN_NAME = "区切り文字区分"
        Me.cmbSeparate.Location = New System.Drawing.Point(155, 19)
        Me.cmbSeparate.Name = "cmbSeparate"
        Me.cmbSeparate.Size = New System.Drawing.Size(73, 20)
        Me.cmbSeparate.TabIndex = 6
        Me.cmbSeparate.Value = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(88, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(61, 12)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "区切り文字"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoExcel
        '
        Me.rdoExcel.AutoSize = True
        Me.rdoExcel.CanCustomilze = True
        Me.rdoExcel.Group = Nothing
        Me.rdoExcel.GuideText = Nothing
        Me.rdoExcel.Location = New System.Drawing.Point(514, 21)
        Me.rdoExcel.Name = "rdoExcel"
        Me.rdoExcel.Size = New System.Drawing.Size(60, 16)
        Me.rdoExcel.TabIndex = 9
        Me.rdoExcel.Text = "エクセル"
        Me.rdoExcel.UseVisualStyleBackColor = True
        Me.rdoExcel.Value = False
        '
        'rdoCSV
        '
        Me.rdoCSV.AutoSize = True
        Me.rdoCSV.CanCustomilze = True
        Me.rdoCSV.Checked = True
        Me.rdoCSV.Group = Nothing
        Me.rdoCSV.GuideText = Nothing
        Me.rdoCSV.Location = New System.Drawing.Point(24, 21)
        Me.rdoCSV.Name = "rdoCSV"
        Me.rdoCSV.Size = New System.Drawing.Size(46, 16)
        Me.rdoCSV.TabIndex = 5
        Me.rdoCSV.TabStop = True
        Me.rdoCSV.Text = "CSV"
        Me.rdoCSV.UseVisualStyleBackColor = True
        Me.rdoCSV.Value = True
        '
        'lblMeisaiTitle
        '
        Me.lblMeisaiTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblMeisaiTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMeisaiTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMeisaiTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMeisaiTitle.Location = New System.Drawing.Point(193, 237)
        Me.lblMeisaiTitle.Name = "lblMeisaiTitle"
        Me.lblMeisaiTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMeisaiTitle.Size = New System.Drawing.Size(800, 17)
        Me.lblMeisaiTitle.TabIndex = 88
        Me.lblMeisaiTitle.Text = "　　　　　　　　　　    　項番　　　　　　　　　　　　変換対象１　　　　　　 変換対象２　　  　　　変換対象３　  " & _
            "  　　　変換対象４  　　　　固定値"
        Me.lblMeisaiTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMeisaiTitle.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 237)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(180, 17)
        Me.Label6.TabIndex = 87
        Me.Label6.Text = "外部ファイルの項目"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstColumn
        '
        Me.lstColumn.BackColor = System.Drawing.SystemColors.Window
        Me.lstColumn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstColumn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstColumn.ItemHeight = 12
        Me.lstColumn.Location = New System.Drawing.Point(8, 257)
        Me.lstColumn.Name = "lstColumn"
        Me.lstColumn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstColumn.Size = New System.Drawing.Size(180, 400)
        Me.lstColumn.TabIndex = 89
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(618, 219)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(352, 12)
        Me.Label46.TabIndex = 90
        Me.Label46.Text = "外部ファイルより（住所・〒・ＴＥＬが分かれているデータの結合もできます。）"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 666)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(261, 12)
        Me.Label14.TabIndex = 91
        Me.Label14.Text = "選択したファイルの1行目のデータが列順に並んでます。"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_Detail
        '
        Me.Pic_Detail.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Detail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic_Detail.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Detail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Pic_Detail.Location = New System.Drawing.Point(193, 257)
        Me.Pic_Detail.Name = "Pic_Detail"
        Me.Pic_Detail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pic_Detail.Size = New System.Drawing.Size(804, 400)
        Me.Pic_Detail.TabIndex = 92
        '
        'txtFilterName
        '
        Me.txtFilterName.AllowSpace = False
        Me.txtFilterName.BackColor = System.Drawing.Color.White
        Me.txtFilterName.BgColor = System.Drawing.Color.White
        Me.txtFilterName.CanCustomilze = True
        Me.txtFilterName.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFilterName.Format = Nothing
        Me.txtFilterName.Group = Nothing
        Me.txtFilterName.GuideText = Nothing
        Me.txtFilterName.HighLightText = True
        Me.txtFilterName.IsRequired = False
        Me.txtFilterName.LinkLabelControl = Nothing
        Me.txtFilterName.Location = New System.Drawing.Point(117, 118)
        Me.txtFilterName.MaxLength = 100
        Me.txtFilterName.Name = "txtFilterName"
        Me.txtFilterName.Size = New System.Drawing.Size(268, 19)
        Me.txtFilterName.TabIndex = 0
        Me.txtFilterName.Value = ""
        '
        'txtFilterPath
        '
        Me.txtFilterPath.AllowSpace = False
        Me.txtFilterPath.BackColor = System.Drawing.Color.White
        Me.txtFilterPath.BgColor = System.Drawing.Color.White
        Me.txtFilterPath.CanCustomilze = True
        Me.txtFilterPath.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFilterPath.Format = Nothing
        Me.txtFilterPath.Group = Nothing
        Me.txtFilterPath.GuideText = Nothing
        Me.txtFilterPath.HighLightText = True
        Me.txtFilterPath.IsRequired = False
        Me.txtFilterPath.LinkLabelControl = Nothing
        Me.txtFilterPath.Location = New System.Drawing.Point(117, 141)
        Me.txtFilterPath.MaxLength = 255
        Me.txtFilterPath.Name = "txtFilterPath"
        Me.txtFilterPath.Size = New System.Drawing.Size(405, 19)
        Me.txtFilterPath.TabIndex = 1
        Me.txtFilterPath.Value = ""
        '
        'lblPGNM
        '
        Me.lblPGNM.AutoSize = True
        Me.lblPGNM.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPGNM.Location = New System.Drawing.Point(3, 23)
        Me.lblPGNM.Name = "lblPGNM"
        Me.lblPGNM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblPGNM.Size = New System.Drawing.Size(153, 24)
        Me.lblPGNM.TabIndex = 73
        Me.lblPGNM.Text = "顧客データ照会"
        '
        'lblGroup
        '
        Me.lblGroup.AutoSize = True
        Me.lblGroup.Location = New System.Drawing.Point(3, 75)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblGroup.Size = New System.Drawing.Size(52, 15)
        Me.lblGroup.TabIndex = 74
        Me.lblGroup.Text = "グループ："
        '
        'lblMemberID
        '
        Me.lblMemberID.AutoSize = True
        Me.lblMemberID.Location = New System.Drawing.Point(3, 54)
        Me.lblMemberID.Name = "lblMemberID"
        Me.lblMemberID.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblMemberID.Size = New System.Drawing.Size(49, 15)
        Me.lblMemberID.TabIndex = 75
        Me.lblMemberID.Text = "会員ID："
        '
        'lblUserNM
        '
        Me.lblUserNM.AutoSize = True
        Me.lblUserNM.Location = New System.Drawing.Point(3, 95)
        Me.lblUserNM.Name = "lblUserNM"
        Me.lblUserNM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblUserNM.Size = New System.Drawing.Size(54, 15)
        Me.lblUserNM.TabIndex = 76
        Me.lblUserNM.Text = "ユーザー："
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
        'grp2
        '
        Me.grp2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grp2.Controls.Add(Me.btnClose)
        Me.grp2.Controls.Add(Me.btnUpdate)
        Me.grp2.Location = New System.Drawing.Point(783, 49)
        Me.grp2.Name = "grp2"
        Me.grp2.Size = New System.Drawing.Size(228, 63)
        Me.grp2.TabIndex = 77
        Me.grp2.TabStop = False
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem, Me.編集ToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1014, 26)
        Me.MenuStrip.TabIndex = 93
        Me.MenuStrip.Text = "MenuStrip"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイル選択ToolStripMenuItem, Me.プレビューToolStripMenuItem, Me.閉じるToolStripMenuItem})
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ファイルToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(85, 22)
        Me.ファイルToolStripMenuItem.Text = "ファイル(&F)"
        '
        'ファイル選択ToolStripMenuItem
        '
        Me.ファイル選択ToolStripMenuItem.Name = "ファイル選択ToolStripMenuItem"
        Me.ファイル選択ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ファイル選択ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ファイル選択ToolStripMenuItem.Text = "ファイル選択"
        '
        'プレビューToolStripMenuItem
        '
        Me.プレビューToolStripMenuItem.Name = "プレビューToolStripMenuItem"
        Me.プレビューToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.プレビューToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.プレビューToolStripMenuItem.Text = "プレビュー"
        '
        '閉じるToolStripMenuItem
        '
        Me.閉じるToolStripMenuItem.Name = "閉じるToolStripMenuItem"
        Me.閉じるToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.閉じるToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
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
        'lblOutputMeisai
        '
        Me.lblOutputMeisai.AutoSize = True
        Me.lblOutputMeisai.BackColor = System.Drawing.SystemColors.Control
        Me.lblOutputMeisai.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOutputMeisai.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOutputMeisai.Location = New System.Drawing.Point(846, 144)
        Me.lblOutputMeisai.Name = "lblOutputMeisai"
        Me.lblOutputMeisai.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutputMeisai.Size = New System.Drawing.Size(77, 12)
        Me.lblOutputMeisai.TabIndex = 83
        Me.lblOutputMeisai.Text = "明細数分出力"
        Me.lblOutputMeisai.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbOutputMeisai
        '
        Me.cmbOutputMeisai.BackColor = System.Drawing.Color.White
        Me.cmbOutputMeisai.BgColor = System.Drawing.Color.White
        Me.cmbOutputMeisai.CanCustomilze = True
        Me.cmbOutputMeisai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutputMeisai.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbOutputMeisai.FormattingEnabled = True
        Me.cmbOutputMeisai.Group = Nothing
        Me.cmbOutputMeisai.GuideText = Nothing
        Me.cmbOutputMeisai.IsRequired = False
        Me.cmbOutputMeisai.KBN_NAME = "明細数分出力"
        Me.cmbOutputMeisai.Location = New System.Drawing.Point(929, 140)
        Me.cmbOutputMeisai.Name = "cmbOutputMeisai"
        Me.cmbOutputMeisai.Size = New System.Drawing.Size(73, 20)
        Me.cmbOutputMeisai.TabIndex = 4
        Me.cmbOutputMeisai.Value = ""
        '
        'Frm420107M05P01V01_F02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 687)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.txtFilterPath)
        Me.Controls.Add(Me.txtFilterName)
        Me.Controls.Add(Me.Pic_Detail)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.lstColumn)
        Me.Controls.Add(Me.lblMeisaiTitle)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnPreview)
        Me.Controls.Add(Me.btnSelectFilter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtColumn)
        Me.Controls.Add(Me.cmbOutputMeisai)
        Me.Controls.Add(Me.cmbColumn)
        Me.Controls.Add(Me.lblOutputMeisai)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnReference)
        Me.Controls.Add(Me.lblFilterPath)
        Me.Controls.Add(Me.lblFilterName)
        Me.Controls.Add(Me.grp2)
        Me.Controls.Add(Me.lblUserNM)
        Me.Controls.Add(Me.lblMemberID)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.lblPGNM)
        Me.MaximizeBox = False
        Me.Name = "Frm420107M05P01V01_F02"
        Me.Text = "Form1"
        CType(Me.txtColumn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtSeparate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterPath, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp2.ResumeLayout(False)
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EditText4 As pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx6 As pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents EditText3 As pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx5 As pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents EditText2 As pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx2 As pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents CheckBoxEx2 As pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents CheckBoxEx1 As pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Public WithEvents lblFilterName As System.Windows.Forms.Label
    Public WithEvents lblFilterPath As System.Windows.Forms.Label
    Friend WithEvents btnReference As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbColumn As pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents txtColumn As pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSelectFilter As System.Windows.Forms.Button
    Friend WithEvents btnPreview As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoExcel As pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoCSV As pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents cmbEnclose As pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSeparate As pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents cmbSeparate As pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lblMeisaiTitle As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lstColumn As System.Windows.Forms.ListBox
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Pic_Detail As System.Windows.Forms.Panel
    Friend WithEvents cdlFileOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cdlFilterPath As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txtFilterName As pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtFilterPath As pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblPGNM As System.Windows.Forms.Label
    Friend WithEvents lblGroup As System.Windows.Forms.Label
    Friend WithEvents lblMemberID As System.Windows.Forms.Label
    Friend WithEvents lblUserNM As System.Windows.Forms.Label
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grp2 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ファイル選択ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents プレビューToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 閉じるToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 更新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents lblOutputMeisai As System.Windows.Forms.Label
    Friend WithEvents cmbOutputMeisai As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
End Class
