Partial Class Frm420107M30P01V01_3
    Inherits jp.pelrora.LabelPrintClient.M30P01V01.BaseTempForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnNewTemplate = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbTemplate = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.TabControlEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TabControlEx
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.CollapsePanel1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.CollapsePanel2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
        Me.btnDelete = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnCancel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnClear = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnSubmit = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.lblLogin_user_id = New System.Windows.Forms.Label
        Me.lblUserNM = New System.Windows.Forms.Label
        Me.Ucl420107M30P01V01_Value_01_011 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_01_01
        Me.Ucl420107M30P01V01_Value_02_021 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_02_02
        Me.Ucl420107M30P01V01_Value_031 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_03
        Me.Ucl420107M30P01V01_Value_131 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_13
        Me.Ucl420107M30P01V01_Value_141 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_14
        Me.Ucl420107M30P01V01_Value_041 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_04
        Me.Ucl420107M30P01V01_Value_051 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_05
        Me.Ucl420107M30P01V01_Value_061 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_06
        Me.Ucl420107M30P01V01_Value_151 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_15
        Me.Ucl420107M30P01V01_Value_07_021 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_07_02
        Me.Ucl420107M30P01V01_Value_171 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_17
        Me.Ucl420107M30P01V01_Value_081 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_08
        Me.Ucl420107M30P01V01_Value_091 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_09
        Me.Ucl420107M30P01V01_Value_161 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_16
        Me.Ucl420107M30P01V01_Keep_01_011 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_01_01
        Me.Ucl420107M30P01V01_Keep_02_021 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_02_02
        Me.Ucl420107M30P01V01_Keep_031 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_03
        Me.Ucl420107M30P01V01_Keep_131 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_13
        Me.Ucl420107M30P01V01_Keep_141 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_14
        Me.Ucl420107M30P01V01_Keep_041 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_04
        Me.Ucl420107M30P01V01_Keep_051 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_05
        Me.Ucl420107M30P01V01_Keep_061 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_06
        Me.Ucl420107M30P01V01_Keep_151 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_15
        Me.Ucl420107M30P01V01_Keep_07_021 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_07_02
        Me.Ucl420107M30P01V01_Keep_171 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_17
        Me.Ucl420107M30P01V01_Keep_081 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_08
        Me.Ucl420107M30P01V01_Keep_091 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_09
        Me.Ucl420107M30P01V01_Keep_161 = New jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_16
        CType(Me.btnNewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlEx1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.CollapsePanel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.CollapsePanel2.SuspendLayout()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSubmit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNewTemplate
        '
        Me.btnNewTemplate.Assembly = ""
        Me.btnNewTemplate.CanCustomilze = True
        Me.btnNewTemplate.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnNewTemplate.Group = Nothing
        Me.btnNewTemplate.GuideText = Nothing
        Me.btnNewTemplate.Location = New System.Drawing.Point(936, 6)
        Me.btnNewTemplate.Method = ""
        Me.btnNewTemplate.Name = "btnNewTemplate"
        Me.btnNewTemplate.Parameter = ""
        Me.btnNewTemplate.Size = New System.Drawing.Size(62, 20)
        Me.btnNewTemplate.TabIndex = 1
        Me.btnNewTemplate.Text = "新規作成"
        Me.btnNewTemplate.UseVisualStyleBackColor = True
        Me.btnNewTemplate.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(611, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(300, 15)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "テンプレート名を入力、または選択して[Enter]を押してください。"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(540, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label2.Size = New System.Drawing.Size(62, 15)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "テンプレート"
        '
        'cmbTemplate
        '
        Me.cmbTemplate.BackColor = System.Drawing.Color.White
        Me.cmbTemplate.BgColor = System.Drawing.Color.White
        Me.cmbTemplate.CanCustomilze = True
        Me.cmbTemplate.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbTemplate.FormattingEnabled = True
        Me.cmbTemplate.Group = Nothing
        Me.cmbTemplate.GuideText = Nothing
        Me.cmbTemplate.IsRequired = False
        Me.cmbTemplate.KBN_NAME = Nothing
        Me.cmbTemplate.Location = New System.Drawing.Point(608, 6)
        Me.cmbTemplate.MaxLength = 100
        Me.cmbTemplate.Name = "cmbTemplate"
        Me.cmbTemplate.Size = New System.Drawing.Size(326, 20)
        Me.cmbTemplate.TabIndex = 0
        Me.cmbTemplate.Value = ""
        '
        'TabControlEx1
        '
        Me.TabControlEx1.Controls.Add(Me.TabPage1)
        Me.TabControlEx1.Controls.Add(Me.TabPage2)
        Me.TabControlEx1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.TabControlEx1.Group = Nothing
        Me.TabControlEx1.GuideText = Nothing
        Me.TabControlEx1.Location = New System.Drawing.Point(0, 27)
        Me.TabControlEx1.Name = "TabControlEx1"
        Me.TabControlEx1.SelectedIndex = 0
        Me.TabControlEx1.Size = New System.Drawing.Size(1015, 631)
        Me.TabControlEx1.TabIndex = 2
        Me.TabControlEx1.Value = ""
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.CollapsePanel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1007, 605)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "初期表示値"
        '
        'CollapsePanel1
        '
        Me.CollapsePanel1.AutoScroll = True
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_01_011)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_02_021)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_031)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_131)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_141)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_041)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_051)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_061)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_151)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_07_021)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_171)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_081)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_091)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_161)
        Me.CollapsePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CollapsePanel1.Location = New System.Drawing.Point(3, 3)
        Me.CollapsePanel1.Name = "CollapsePanel1"
        Me.CollapsePanel1.Size = New System.Drawing.Size(1001, 599)
        Me.CollapsePanel1.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.CollapsePanel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1007, 605)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "連続登録の動作"
        '
        'CollapsePanel2
        '
        Me.CollapsePanel2.AutoScroll = True
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_01_011)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_02_021)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_031)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_131)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_141)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_041)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_051)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_061)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_151)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_07_021)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_171)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_081)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_091)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_161)
        Me.CollapsePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CollapsePanel2.Location = New System.Drawing.Point(3, 3)
        Me.CollapsePanel2.Name = "CollapsePanel2"
        Me.CollapsePanel2.Size = New System.Drawing.Size(1001, 599)
        Me.CollapsePanel2.TabIndex = 4
        '
        'btnDelete
        '
        Me.btnDelete.Assembly = ""
        Me.btnDelete.CanCustomilze = True
        Me.btnDelete.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnDelete.Group = Nothing
        Me.btnDelete.GuideText = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(75, 658)
        Me.btnDelete.Method = ""
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Parameter = ""
        Me.btnDelete.Size = New System.Drawing.Size(62, 28)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "削除"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Value = Nothing
        '
        'btnCancel
        '
        Me.btnCancel.Assembly = ""
        Me.btnCancel.CanCustomilze = True
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnCancel.Group = Nothing
        Me.btnCancel.GuideText = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(940, 658)
        Me.btnCancel.Method = ""
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Parameter = ""
        Me.btnCancel.Size = New System.Drawing.Size(62, 28)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Value = Nothing
        '
        'btnClear
        '
        Me.btnClear.Assembly = ""
        Me.btnClear.CanCustomilze = True
        Me.btnClear.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnClear.Group = Nothing
        Me.btnClear.GuideText = Nothing
        Me.btnClear.Location = New System.Drawing.Point(7, 658)
        Me.btnClear.Method = ""
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Parameter = ""
        Me.btnClear.Size = New System.Drawing.Size(62, 28)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "やり直し"
        Me.btnClear.UseVisualStyleBackColor = True
        Me.btnClear.Value = Nothing
        '
        'btnSubmit
        '
        Me.btnSubmit.Assembly = ""
        Me.btnSubmit.CanCustomilze = True
        Me.btnSubmit.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSubmit.Group = Nothing
        Me.btnSubmit.GuideText = Nothing
        Me.btnSubmit.Location = New System.Drawing.Point(872, 658)
        Me.btnSubmit.Method = ""
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Parameter = ""
        Me.btnSubmit.Size = New System.Drawing.Size(62, 28)
        Me.btnSubmit.TabIndex = 5
        Me.btnSubmit.Text = "登録"
        Me.btnSubmit.UseVisualStyleBackColor = True
        Me.btnSubmit.Value = Nothing
        '
        'lblLogin_user_id
        '
        Me.lblLogin_user_id.AutoSize = True
        Me.lblLogin_user_id.Location = New System.Drawing.Point(74, 6)
        Me.lblLogin_user_id.Name = "lblLogin_user_id"
        Me.lblLogin_user_id.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblLogin_user_id.Size = New System.Drawing.Size(74, 15)
        Me.lblLogin_user_id.TabIndex = 20
        Me.lblLogin_user_id.Text = "Login_user_id"
        '
        'lblUserNM
        '
        Me.lblUserNM.AutoSize = True
        Me.lblUserNM.Location = New System.Drawing.Point(14, 6)
        Me.lblUserNM.Name = "lblUserNM"
        Me.lblUserNM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblUserNM.Size = New System.Drawing.Size(54, 15)
        Me.lblUserNM.TabIndex = 21
        Me.lblUserNM.Text = "ユーザー："
        '
        'Ucl420107M30P01V01_Value_01_011
        '
        Me.Ucl420107M30P01V01_Value_01_011.Caption = "管理情報"
        Me.Ucl420107M30P01V01_Value_01_011.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_01_011.Location = New System.Drawing.Point(2, 3)
        Me.Ucl420107M30P01V01_Value_01_011.Name = "Ucl420107M30P01V01_Value_01_011"
        Me.Ucl420107M30P01V01_Value_01_011.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_01_011.Size = New System.Drawing.Size(980, 73)
        Me.Ucl420107M30P01V01_Value_01_011.TabIndex = 3
        Me.Ucl420107M30P01V01_Value_01_011.Tag = "grp_kanri"
        '
        'Ucl420107M30P01V01_Value_02_021
        '
        Me.Ucl420107M30P01V01_Value_02_021.Caption = "種別"
        Me.Ucl420107M30P01V01_Value_02_021.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_02_021.Location = New System.Drawing.Point(2, 76)
        Me.Ucl420107M30P01V01_Value_02_021.Name = "Ucl420107M30P01V01_Value_02_021"
        Me.Ucl420107M30P01V01_Value_02_021.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_02_021.Size = New System.Drawing.Size(980, 50)
        Me.Ucl420107M30P01V01_Value_02_021.TabIndex = 4
        Me.Ucl420107M30P01V01_Value_02_021.Tag = "grp_yubin_sbt"
        '
        'Ucl420107M30P01V01_Value_031
        '
        Me.Ucl420107M30P01V01_Value_031.Caption = "代引情報"
        Me.Ucl420107M30P01V01_Value_031.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_031.Location = New System.Drawing.Point(2, 127)
        Me.Ucl420107M30P01V01_Value_031.Name = "Ucl420107M30P01V01_Value_031"
        Me.Ucl420107M30P01V01_Value_031.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_031.Size = New System.Drawing.Size(980, 61)
        Me.Ucl420107M30P01V01_Value_031.TabIndex = 5
        Me.Ucl420107M30P01V01_Value_031.Tag = "grp_daibiki"
        '
        'Ucl420107M30P01V01_Value_131
        '
        Me.Ucl420107M30P01V01_Value_131.Caption = "空港・ゴルフ・スキー"
        Me.Ucl420107M30P01V01_Value_131.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_131.Location = New System.Drawing.Point(2, 189)
        Me.Ucl420107M30P01V01_Value_131.Name = "Ucl420107M30P01V01_Value_131"
        Me.Ucl420107M30P01V01_Value_131.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_131.Size = New System.Drawing.Size(980, 81)
        Me.Ucl420107M30P01V01_Value_131.TabIndex = 6
        Me.Ucl420107M30P01V01_Value_131.Tag = "grp_leisure"
        '
        'Ucl420107M30P01V01_Value_141
        '
        Me.Ucl420107M30P01V01_Value_141.Caption = "お届け先グループ"
        Me.Ucl420107M30P01V01_Value_141.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_141.Location = New System.Drawing.Point(2, 270)
        Me.Ucl420107M30P01V01_Value_141.Name = "Ucl420107M30P01V01_Value_141"
        Me.Ucl420107M30P01V01_Value_141.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_141.Size = New System.Drawing.Size(980, 48)
        Me.Ucl420107M30P01V01_Value_141.TabIndex = 7
        Me.Ucl420107M30P01V01_Value_141.Tag = "grp_todoke_group"
        '
        'Ucl420107M30P01V01_Value_041
        '
        Me.Ucl420107M30P01V01_Value_041.Caption = "お届け先"
        Me.Ucl420107M30P01V01_Value_041.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_041.Location = New System.Drawing.Point(2, 318)
        Me.Ucl420107M30P01V01_Value_041.Name = "Ucl420107M30P01V01_Value_041"
        Me.Ucl420107M30P01V01_Value_041.Parallel_ID = 1
        Me.Ucl420107M30P01V01_Value_041.Size = New System.Drawing.Size(493, 297)
        Me.Ucl420107M30P01V01_Value_041.TabIndex = 8
        Me.Ucl420107M30P01V01_Value_041.Tag = "grp_todoke"
        '
        'Ucl420107M30P01V01_Value_051
        '
        Me.Ucl420107M30P01V01_Value_051.Caption = "ご依頼主"
        Me.Ucl420107M30P01V01_Value_051.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_051.Location = New System.Drawing.Point(499, 318)
        Me.Ucl420107M30P01V01_Value_051.Name = "Ucl420107M30P01V01_Value_051"
        Me.Ucl420107M30P01V01_Value_051.Parallel_ID = 1
        Me.Ucl420107M30P01V01_Value_051.Size = New System.Drawing.Size(483, 297)
        Me.Ucl420107M30P01V01_Value_051.TabIndex = 9
        Me.Ucl420107M30P01V01_Value_051.Tag = "grp_goirai"
        '
        'Ucl420107M30P01V01_Value_061
        '
        Me.Ucl420107M30P01V01_Value_061.Caption = "記事"
        Me.Ucl420107M30P01V01_Value_061.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_061.Location = New System.Drawing.Point(2, 615)
        Me.Ucl420107M30P01V01_Value_061.Name = "Ucl420107M30P01V01_Value_061"
        Me.Ucl420107M30P01V01_Value_061.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_061.Size = New System.Drawing.Size(980, 46)
        Me.Ucl420107M30P01V01_Value_061.TabIndex = 10
        Me.Ucl420107M30P01V01_Value_061.Tag = "grp_kiji"
        '
        'Ucl420107M30P01V01_Value_151
        '
        Me.Ucl420107M30P01V01_Value_151.Caption = "セット商品情報"
        Me.Ucl420107M30P01V01_Value_151.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_151.Location = New System.Drawing.Point(2, 661)
        Me.Ucl420107M30P01V01_Value_151.Name = "Ucl420107M30P01V01_Value_151"
        Me.Ucl420107M30P01V01_Value_151.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_151.Size = New System.Drawing.Size(980, 52)
        Me.Ucl420107M30P01V01_Value_151.TabIndex = 11
        Me.Ucl420107M30P01V01_Value_151.Tag = "grp_set_shohin"
        '
        'Ucl420107M30P01V01_Value_07_021
        '
        Me.Ucl420107M30P01V01_Value_07_021.Caption = "商品情報"
        Me.Ucl420107M30P01V01_Value_07_021.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_07_021.Location = New System.Drawing.Point(2, 713)
        Me.Ucl420107M30P01V01_Value_07_021.Name = "Ucl420107M30P01V01_Value_07_021"
        Me.Ucl420107M30P01V01_Value_07_021.Parallel_ID = 2
        Me.Ucl420107M30P01V01_Value_07_021.Size = New System.Drawing.Size(358, 207)
        Me.Ucl420107M30P01V01_Value_07_021.TabIndex = 12
        Me.Ucl420107M30P01V01_Value_07_021.Tag = "grp_shohin"
        '
        'Ucl420107M30P01V01_Value_171
        '
        Me.Ucl420107M30P01V01_Value_171.Caption = "明細"
        Me.Ucl420107M30P01V01_Value_171.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_171.Location = New System.Drawing.Point(372, 713)
        Me.Ucl420107M30P01V01_Value_171.Name = "Ucl420107M30P01V01_Value_171"
        Me.Ucl420107M30P01V01_Value_171.Parallel_ID = 2
        Me.Ucl420107M30P01V01_Value_171.Size = New System.Drawing.Size(610, 207)
        Me.Ucl420107M30P01V01_Value_171.TabIndex = 13
        Me.Ucl420107M30P01V01_Value_171.Tag = "grp_body"
        '
        'Ucl420107M30P01V01_Value_081
        '
        Me.Ucl420107M30P01V01_Value_081.Caption = "配達指定"
        Me.Ucl420107M30P01V01_Value_081.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_081.Location = New System.Drawing.Point(2, 920)
        Me.Ucl420107M30P01V01_Value_081.Name = "Ucl420107M30P01V01_Value_081"
        Me.Ucl420107M30P01V01_Value_081.Parallel_ID = 3
        Me.Ucl420107M30P01V01_Value_081.Size = New System.Drawing.Size(496, 85)
        Me.Ucl420107M30P01V01_Value_081.TabIndex = 14
        Me.Ucl420107M30P01V01_Value_081.Tag = "grp_haitatsushitei"
        '
        'Ucl420107M30P01V01_Value_091
        '
        Me.Ucl420107M30P01V01_Value_091.Caption = "料金／運賃情報"
        Me.Ucl420107M30P01V01_Value_091.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_091.Location = New System.Drawing.Point(502, 920)
        Me.Ucl420107M30P01V01_Value_091.Name = "Ucl420107M30P01V01_Value_091"
        Me.Ucl420107M30P01V01_Value_091.Parallel_ID = 3
        Me.Ucl420107M30P01V01_Value_091.Size = New System.Drawing.Size(480, 85)
        Me.Ucl420107M30P01V01_Value_091.TabIndex = 15
        Me.Ucl420107M30P01V01_Value_091.Tag = "grp_unchin"
        '
        'Ucl420107M30P01V01_Value_161
        '
        Me.Ucl420107M30P01V01_Value_161.Caption = "フリー項目"
        Me.Ucl420107M30P01V01_Value_161.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_161.Location = New System.Drawing.Point(2, 1005)
        Me.Ucl420107M30P01V01_Value_161.Name = "Ucl420107M30P01V01_Value_161"
        Me.Ucl420107M30P01V01_Value_161.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_161.Size = New System.Drawing.Size(980, 151)
        Me.Ucl420107M30P01V01_Value_161.TabIndex = 16
        Me.Ucl420107M30P01V01_Value_161.Tag = "grp_free"
        '
        'Ucl420107M30P01V01_Keep_01_011
        '
        Me.Ucl420107M30P01V01_Keep_01_011.Caption = "管理情報"
        Me.Ucl420107M30P01V01_Keep_01_011.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_01_011.Location = New System.Drawing.Point(0, 10)
        Me.Ucl420107M30P01V01_Keep_01_011.Name = "Ucl420107M30P01V01_Keep_01_011"
        Me.Ucl420107M30P01V01_Keep_01_011.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_01_011.Size = New System.Drawing.Size(984, 73)
        Me.Ucl420107M30P01V01_Keep_01_011.TabIndex = 1
        Me.Ucl420107M30P01V01_Keep_01_011.Tag = "grp_kanri"
        '
        'Ucl420107M30P01V01_Keep_02_021
        '
        Me.Ucl420107M30P01V01_Keep_02_021.Caption = "種別"
        Me.Ucl420107M30P01V01_Keep_02_021.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_02_021.Location = New System.Drawing.Point(0, 83)
        Me.Ucl420107M30P01V01_Keep_02_021.Name = "Ucl420107M30P01V01_Keep_02_021"
        Me.Ucl420107M30P01V01_Keep_02_021.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_02_021.Size = New System.Drawing.Size(984, 50)
        Me.Ucl420107M30P01V01_Keep_02_021.TabIndex = 2
        Me.Ucl420107M30P01V01_Keep_02_021.Tag = "grp_yubin_sbt"
        '
        'Ucl420107M30P01V01_Keep_031
        '
        Me.Ucl420107M30P01V01_Keep_031.Caption = "代引情報"
        Me.Ucl420107M30P01V01_Keep_031.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_031.Location = New System.Drawing.Point(0, 138)
        Me.Ucl420107M30P01V01_Keep_031.Name = "Ucl420107M30P01V01_Keep_031"
        Me.Ucl420107M30P01V01_Keep_031.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_031.Size = New System.Drawing.Size(984, 61)
        Me.Ucl420107M30P01V01_Keep_031.TabIndex = 3
        '
        'Ucl420107M30P01V01_Keep_131
        '
        Me.Ucl420107M30P01V01_Keep_131.Caption = "空港・ゴルフ・スキー"
        Me.Ucl420107M30P01V01_Keep_131.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_131.Location = New System.Drawing.Point(0, 207)
        Me.Ucl420107M30P01V01_Keep_131.Name = "Ucl420107M30P01V01_Keep_131"
        Me.Ucl420107M30P01V01_Keep_131.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_131.Size = New System.Drawing.Size(984, 81)
        Me.Ucl420107M30P01V01_Keep_131.TabIndex = 4
        '
        'Ucl420107M30P01V01_Keep_141
        '
        Me.Ucl420107M30P01V01_Keep_141.Caption = "お届け先グループ"
        Me.Ucl420107M30P01V01_Keep_141.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_141.Location = New System.Drawing.Point(0, 288)
        Me.Ucl420107M30P01V01_Keep_141.Name = "Ucl420107M30P01V01_Keep_141"
        Me.Ucl420107M30P01V01_Keep_141.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_141.Size = New System.Drawing.Size(984, 48)
        Me.Ucl420107M30P01V01_Keep_141.TabIndex = 5
        '
        'Ucl420107M30P01V01_Keep_041
        '
        Me.Ucl420107M30P01V01_Keep_041.Caption = "お届け先"
        Me.Ucl420107M30P01V01_Keep_041.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_041.Location = New System.Drawing.Point(0, 336)
        Me.Ucl420107M30P01V01_Keep_041.Name = "Ucl420107M30P01V01_Keep_041"
        Me.Ucl420107M30P01V01_Keep_041.Parallel_ID = 1
        Me.Ucl420107M30P01V01_Keep_041.Size = New System.Drawing.Size(495, 297)
        Me.Ucl420107M30P01V01_Keep_041.TabIndex = 6
        '
        'Ucl420107M30P01V01_Keep_051
        '
        Me.Ucl420107M30P01V01_Keep_051.Caption = "ご依頼主"
        Me.Ucl420107M30P01V01_Keep_051.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_051.Location = New System.Drawing.Point(501, 336)
        Me.Ucl420107M30P01V01_Keep_051.Name = "Ucl420107M30P01V01_Keep_051"
        Me.Ucl420107M30P01V01_Keep_051.Parallel_ID = 1
        Me.Ucl420107M30P01V01_Keep_051.Size = New System.Drawing.Size(483, 297)
        Me.Ucl420107M30P01V01_Keep_051.TabIndex = 7
        '
        'Ucl420107M30P01V01_Keep_061
        '
        Me.Ucl420107M30P01V01_Keep_061.Caption = "記事"
        Me.Ucl420107M30P01V01_Keep_061.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_061.Location = New System.Drawing.Point(0, 633)
        Me.Ucl420107M30P01V01_Keep_061.Name = "Ucl420107M30P01V01_Keep_061"
        Me.Ucl420107M30P01V01_Keep_061.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_061.Size = New System.Drawing.Size(984, 46)
        Me.Ucl420107M30P01V01_Keep_061.TabIndex = 8
        '
        'Ucl420107M30P01V01_Keep_151
        '
        Me.Ucl420107M30P01V01_Keep_151.Caption = "セット商品情報"
        Me.Ucl420107M30P01V01_Keep_151.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_151.Location = New System.Drawing.Point(0, 679)
        Me.Ucl420107M30P01V01_Keep_151.Name = "Ucl420107M30P01V01_Keep_151"
        Me.Ucl420107M30P01V01_Keep_151.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_151.Size = New System.Drawing.Size(984, 52)
        Me.Ucl420107M30P01V01_Keep_151.TabIndex = 9
        '
        'Ucl420107M30P01V01_Keep_07_021
        '
        Me.Ucl420107M30P01V01_Keep_07_021.Caption = "商品情報"
        Me.Ucl420107M30P01V01_Keep_07_021.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_07_021.Location = New System.Drawing.Point(0, 731)
        Me.Ucl420107M30P01V01_Keep_07_021.Name = "Ucl420107M30P01V01_Keep_07_021"
        Me.Ucl420107M30P01V01_Keep_07_021.Parallel_ID = 2
        Me.Ucl420107M30P01V01_Keep_07_021.Size = New System.Drawing.Size(360, 207)
        Me.Ucl420107M30P01V01_Keep_07_021.TabIndex = 10
        Me.Ucl420107M30P01V01_Keep_07_021.Tag = "grp_shohin"
        '
        'Ucl420107M30P01V01_Keep_171
        '
        Me.Ucl420107M30P01V01_Keep_171.Caption = "明細"
        Me.Ucl420107M30P01V01_Keep_171.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_171.Location = New System.Drawing.Point(372, 731)
        Me.Ucl420107M30P01V01_Keep_171.Name = "Ucl420107M30P01V01_Keep_171"
        Me.Ucl420107M30P01V01_Keep_171.Parallel_ID = 2
        Me.Ucl420107M30P01V01_Keep_171.Size = New System.Drawing.Size(612, 207)
        Me.Ucl420107M30P01V01_Keep_171.TabIndex = 11
        Me.Ucl420107M30P01V01_Keep_171.Tag = "grp_body"
        '
        'Ucl420107M30P01V01_Keep_081
        '
        Me.Ucl420107M30P01V01_Keep_081.Caption = "配達指定"
        Me.Ucl420107M30P01V01_Keep_081.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_081.Location = New System.Drawing.Point(0, 938)
        Me.Ucl420107M30P01V01_Keep_081.Name = "Ucl420107M30P01V01_Keep_081"
        Me.Ucl420107M30P01V01_Keep_081.Parallel_ID = 3
        Me.Ucl420107M30P01V01_Keep_081.Size = New System.Drawing.Size(512, 74)
        Me.Ucl420107M30P01V01_Keep_081.TabIndex = 12
        '
        'Ucl420107M30P01V01_Keep_091
        '
        Me.Ucl420107M30P01V01_Keep_091.Caption = "料金／運賃情報"
        Me.Ucl420107M30P01V01_Keep_091.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_091.Location = New System.Drawing.Point(512, 938)
        Me.Ucl420107M30P01V01_Keep_091.Name = "Ucl420107M30P01V01_Keep_091"
        Me.Ucl420107M30P01V01_Keep_091.Parallel_ID = 3
        Me.Ucl420107M30P01V01_Keep_091.Size = New System.Drawing.Size(472, 74)
        Me.Ucl420107M30P01V01_Keep_091.TabIndex = 13
        '
        'Ucl420107M30P01V01_Keep_161
        '
        Me.Ucl420107M30P01V01_Keep_161.Caption = "フリー項目"
        Me.Ucl420107M30P01V01_Keep_161.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_161.Location = New System.Drawing.Point(0, 1012)
        Me.Ucl420107M30P01V01_Keep_161.Name = "Ucl420107M30P01V01_Keep_161"
        Me.Ucl420107M30P01V01_Keep_161.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_161.Size = New System.Drawing.Size(984, 161)
        Me.Ucl420107M30P01V01_Keep_161.TabIndex = 14
        '
        'Frm420107M30P01V01_3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 693)
        Me.Controls.Add(Me.btnNewTemplate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbTemplate)
        Me.Controls.Add(Me.TabControlEx1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnSubmit)
        Me.Controls.Add(Me.lblLogin_user_id)
        Me.Controls.Add(Me.lblUserNM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Frm420107M30P01V01_3"
        Me.Text = FORM_NM
        CType(Me.btnNewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlEx1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.CollapsePanel1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.CollapsePanel2.ResumeLayout(False)
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSubmit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
