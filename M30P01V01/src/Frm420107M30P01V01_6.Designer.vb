<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm420107M30P01V01_6
    Inherits BaseTempForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblLogin_user_id = New System.Windows.Forms.Label()
        Me.lblUserNM = New System.Windows.Forms.Label()
        Me.TabControlEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TabControlEx()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CollapsePanel1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel()
        Me.Ucl420107M30P01V01_Value_101 = New ucl420107M30P01V01_Value_10()
        Me.Ucl420107M30P01V01_Value_11_011 = New ucl420107M30P01V01_Value_11_01()
        Me.Ucl420107M30P01V01_Value_01_021 = New ucl420107M30P01V01_Value_01_02()
        Me.Ucl420107M30P01V01_Value_02_031 = New ucl420107M30P01V01_Value_02_03()
        Me.Ucl420107M30P01V01_Value_031 = New ucl420107M30P01V01_Value_03()
        Me.Ucl420107M30P01V01_Value_141 = New ucl420107M30P01V01_Value_14()
        Me.Ucl420107M30P01V01_Value_041 = New ucl420107M30P01V01_Value_04()
        Me.ucl420107M30P01V01_Value_05_031 = New ucl420107M30P01V01_Value_05_03()
        Me.Ucl420107M30P01V01_Value_061 = New ucl420107M30P01V01_Value_06()
        Me.Ucl420107M30P01V01_Value_151 = New ucl420107M30P01V01_Value_15()
        Me.Ucl420107M30P01V01_Value_07_031 = New ucl420107M30P01V01_Value_07_03()
        Me.Ucl420107M30P01V01_Value_08_021 = New ucl420107M30P01V01_Value_08_02()
        Me.Ucl420107M30P01V01_Value_09_011 = New ucl420107M30P01V01_Value_09_01()
        Me.Ucl420107M30P01V01_Value_161 = New ucl420107M30P01V01_Value_16()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CollapsePanel2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel()
        Me.Ucl420107M30P01V01_Keep_101 = New ucl420107M30P01V01_Keep_10()
        Me.Ucl420107M30P01V01_Keep_11_011 = New ucl420107M30P01V01_Keep_11_01()
        Me.Ucl420107M30P01V01_Keep_01_021 = New ucl420107M30P01V01_Keep_01_02()
        Me.Ucl420107M30P01V01_Keep_02_031 = New ucl420107M30P01V01_Keep_02_03()
        Me.Ucl420107M30P01V01_Keep_031 = New ucl420107M30P01V01_Keep_03()
        Me.Ucl420107M30P01V01_Keep_141 = New ucl420107M30P01V01_Keep_14()
        Me.Ucl420107M30P01V01_Keep_041 = New ucl420107M30P01V01_Keep_04()
        Me.ucl420107M30P01V01_Keep_05_031 = New ucl420107M30P01V01_Keep_05_03()
        Me.Ucl420107M30P01V01_Keep_061 = New ucl420107M30P01V01_Keep_06()
        Me.Ucl420107M30P01V01_Keep_151 = New ucl420107M30P01V01_Keep_15()
        Me.Ucl420107M30P01V01_Keep_07_031 = New ucl420107M30P01V01_Keep_07_03()
        Me.Ucl420107M30P01V01_Keep_08_021 = New ucl420107M30P01V01_Keep_08_02()
        Me.Ucl420107M30P01V01_Keep_09_011 = New ucl420107M30P01V01_Keep_09_01()
        Me.Ucl420107M30P01V01_Keep_161 = New ucl420107M30P01V01_Keep_16()
        Me.btnCancel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.btnSubmit = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.btnClear = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.btnDelete = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.cmbTemplate = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnNewTemplate = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.TabControlEx1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.CollapsePanel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.CollapsePanel2.SuspendLayout()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSubmit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'TabControlEx1
        '
        Me.TabControlEx1.Controls.Add(Me.TabPage1)
        Me.TabControlEx1.Controls.Add(Me.TabPage2)
        Me.TabControlEx1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.TabControlEx1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.TabControlEx1.GuideText = Nothing
        Me.TabControlEx1.Location = New System.Drawing.Point(7, 27)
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
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_101)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_11_011)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_01_021)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_02_031)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_031)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_141)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_041)
        Me.CollapsePanel1.Controls.Add(Me.ucl420107M30P01V01_Value_05_031)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_061)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_151)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_07_031)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_08_021)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_09_011)
        Me.CollapsePanel1.Controls.Add(Me.Ucl420107M30P01V01_Value_161)
        Me.CollapsePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CollapsePanel1.Location = New System.Drawing.Point(3, 3)
        Me.CollapsePanel1.Name = "CollapsePanel1"
        Me.CollapsePanel1.Size = New System.Drawing.Size(1001, 599)
        Me.CollapsePanel1.TabIndex = 3
        '
        'Ucl420107M30P01V01_Value_101
        '
        Me.Ucl420107M30P01V01_Value_101.Caption = "出荷元会員情報"
        Me.Ucl420107M30P01V01_Value_101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_101.Location = New System.Drawing.Point(2, 3)
        Me.Ucl420107M30P01V01_Value_101.Name = "Ucl420107M30P01V01_Value_101"
        Me.Ucl420107M30P01V01_Value_101.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_101.Size = New System.Drawing.Size(980, 56)
        Me.Ucl420107M30P01V01_Value_101.TabIndex = 0
        Me.Ucl420107M30P01V01_Value_101.Tag = "grp_moto_member"
        '
        'Ucl420107M30P01V01_Value_11_011
        '
        Me.Ucl420107M30P01V01_Value_11_011.Caption = "出荷先発行指示連携"
        Me.Ucl420107M30P01V01_Value_11_011.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_11_011.Location = New System.Drawing.Point(2, 59)
        Me.Ucl420107M30P01V01_Value_11_011.Name = "Ucl420107M30P01V01_Value_11_011"
        Me.Ucl420107M30P01V01_Value_11_011.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_11_011.Size = New System.Drawing.Size(980, 82)
        Me.Ucl420107M30P01V01_Value_11_011.TabIndex = 17
        Me.Ucl420107M30P01V01_Value_11_011.Tag = "grp_saki_renkei"
        '
        'Ucl420107M30P01V01_Value_01_021
        '
        Me.Ucl420107M30P01V01_Value_01_021.Caption = "管理情報"
        Me.Ucl420107M30P01V01_Value_01_021.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_01_021.Location = New System.Drawing.Point(2, 141)
        Me.Ucl420107M30P01V01_Value_01_021.Name = "Ucl420107M30P01V01_Value_01_021"
        Me.Ucl420107M30P01V01_Value_01_021.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_01_021.Size = New System.Drawing.Size(980, 70)
        Me.Ucl420107M30P01V01_Value_01_021.TabIndex = 27
        Me.Ucl420107M30P01V01_Value_01_021.Tag = "grp_kanri"
        '
        'Ucl420107M30P01V01_Value_02_031
        '
        Me.Ucl420107M30P01V01_Value_02_031.Caption = "種別"
        Me.Ucl420107M30P01V01_Value_02_031.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_02_031.Location = New System.Drawing.Point(2, 211)
        Me.Ucl420107M30P01V01_Value_02_031.Name = "Ucl420107M30P01V01_Value_02_031"
        Me.Ucl420107M30P01V01_Value_02_031.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_02_031.Size = New System.Drawing.Size(980, 70)
        Me.Ucl420107M30P01V01_Value_02_031.TabIndex = 19
        Me.Ucl420107M30P01V01_Value_02_031.Tag = "grp_yubin_sbt"
        '
        'Ucl420107M30P01V01_Value_031
        '
        Me.Ucl420107M30P01V01_Value_031.Caption = "代引情報"
        Me.Ucl420107M30P01V01_Value_031.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_031.Location = New System.Drawing.Point(2, 282)
        Me.Ucl420107M30P01V01_Value_031.Name = "Ucl420107M30P01V01_Value_031"
        Me.Ucl420107M30P01V01_Value_031.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_031.Size = New System.Drawing.Size(980, 61)
        Me.Ucl420107M30P01V01_Value_031.TabIndex = 5
        Me.Ucl420107M30P01V01_Value_031.Tag = "grp_daibiki"
        '
        'Ucl420107M30P01V01_Value_141
        '
        Me.Ucl420107M30P01V01_Value_141.Caption = "お届け先グループ"
        Me.Ucl420107M30P01V01_Value_141.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_141.Location = New System.Drawing.Point(2, 344)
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
        Me.Ucl420107M30P01V01_Value_041.Location = New System.Drawing.Point(2, 392)
        Me.Ucl420107M30P01V01_Value_041.Name = "Ucl420107M30P01V01_Value_041"
        Me.Ucl420107M30P01V01_Value_041.Parallel_ID = 1
        Me.Ucl420107M30P01V01_Value_041.Size = New System.Drawing.Size(493, 297)
        Me.Ucl420107M30P01V01_Value_041.TabIndex = 24
        Me.Ucl420107M30P01V01_Value_041.Tag = "grp_todoke"
        '
        'ucl420107M30P01V01_Value_05_031
        '
        Me.ucl420107M30P01V01_Value_05_031.Caption = "ご依頼主"
        Me.ucl420107M30P01V01_Value_05_031.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.ucl420107M30P01V01_Value_05_031.Location = New System.Drawing.Point(499, 392)
        Me.ucl420107M30P01V01_Value_05_031.Name = "ucl420107M30P01V01_Value_05_031"
        Me.ucl420107M30P01V01_Value_05_031.Parallel_ID = 1
        Me.ucl420107M30P01V01_Value_05_031.Size = New System.Drawing.Size(483, 297)
        Me.ucl420107M30P01V01_Value_05_031.TabIndex = 25
        Me.ucl420107M30P01V01_Value_05_031.Tag = "grp_goirai"
        '
        'Ucl420107M30P01V01_Value_061
        '
        Me.Ucl420107M30P01V01_Value_061.Caption = "記事"
        Me.Ucl420107M30P01V01_Value_061.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_061.Location = New System.Drawing.Point(2, 689)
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
        Me.Ucl420107M30P01V01_Value_151.Location = New System.Drawing.Point(2, 735)
        Me.Ucl420107M30P01V01_Value_151.Name = "Ucl420107M30P01V01_Value_151"
        Me.Ucl420107M30P01V01_Value_151.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_151.Size = New System.Drawing.Size(980, 52)
        Me.Ucl420107M30P01V01_Value_151.TabIndex = 11
        Me.Ucl420107M30P01V01_Value_151.Tag = "grp_set_shohin"
        '
        'Ucl420107M30P01V01_Value_07_031
        '
        Me.Ucl420107M30P01V01_Value_07_031.Caption = "商品情報"
        Me.Ucl420107M30P01V01_Value_07_031.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_07_031.Location = New System.Drawing.Point(2, 787)
        Me.Ucl420107M30P01V01_Value_07_031.Name = "Ucl420107M30P01V01_Value_07_031"
        Me.Ucl420107M30P01V01_Value_07_031.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_07_031.Size = New System.Drawing.Size(980, 48)
        Me.Ucl420107M30P01V01_Value_07_031.TabIndex = 20
        Me.Ucl420107M30P01V01_Value_07_031.Tag = "grp_shohin"
        '
        'Ucl420107M30P01V01_Value_08_021
        '
        Me.Ucl420107M30P01V01_Value_08_021.Caption = "速達／配達指定"
        Me.Ucl420107M30P01V01_Value_08_021.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_08_021.Location = New System.Drawing.Point(2, 835)
        Me.Ucl420107M30P01V01_Value_08_021.Name = "Ucl420107M30P01V01_Value_08_021"
        Me.Ucl420107M30P01V01_Value_08_021.Parallel_ID = 2
        Me.Ucl420107M30P01V01_Value_08_021.Size = New System.Drawing.Size(496, 93)
        Me.Ucl420107M30P01V01_Value_08_021.TabIndex = 26
        Me.Ucl420107M30P01V01_Value_08_021.Tag = "grp_haitatsushitei"
        '
        'Ucl420107M30P01V01_Value_09_011
        '
        Me.Ucl420107M30P01V01_Value_09_011.Caption = "料金／運賃情報"
        Me.Ucl420107M30P01V01_Value_09_011.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_09_011.Location = New System.Drawing.Point(502, 835)
        Me.Ucl420107M30P01V01_Value_09_011.Name = "Ucl420107M30P01V01_Value_09_011"
        Me.Ucl420107M30P01V01_Value_09_011.Parallel_ID = 2
        Me.Ucl420107M30P01V01_Value_09_011.Size = New System.Drawing.Size(480, 93)
        Me.Ucl420107M30P01V01_Value_09_011.TabIndex = 22
        Me.Ucl420107M30P01V01_Value_09_011.Tag = "grp_unchin"
        '
        'Ucl420107M30P01V01_Value_161
        '
        Me.Ucl420107M30P01V01_Value_161.Caption = "フリー項目"
        Me.Ucl420107M30P01V01_Value_161.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Value_161.Location = New System.Drawing.Point(2, 928)
        Me.Ucl420107M30P01V01_Value_161.Name = "Ucl420107M30P01V01_Value_161"
        Me.Ucl420107M30P01V01_Value_161.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Value_161.Size = New System.Drawing.Size(980, 151)
        Me.Ucl420107M30P01V01_Value_161.TabIndex = 16
        Me.Ucl420107M30P01V01_Value_161.Tag = "grp_free"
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
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_101)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_11_011)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_01_021)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_02_031)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_031)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_141)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_041)
        Me.CollapsePanel2.Controls.Add(Me.ucl420107M30P01V01_Keep_05_031)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_061)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_151)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_07_031)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_08_021)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_09_011)
        Me.CollapsePanel2.Controls.Add(Me.Ucl420107M30P01V01_Keep_161)
        Me.CollapsePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CollapsePanel2.Location = New System.Drawing.Point(3, 3)
        Me.CollapsePanel2.Name = "CollapsePanel2"
        Me.CollapsePanel2.Size = New System.Drawing.Size(1001, 599)
        Me.CollapsePanel2.TabIndex = 4
        '
        'Ucl420107M30P01V01_Keep_101
        '
        Me.Ucl420107M30P01V01_Keep_101.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.Ucl420107M30P01V01_Keep_101.Caption = "出荷元会員情報"
        Me.Ucl420107M30P01V01_Keep_101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_101.Location = New System.Drawing.Point(2, 3)
        Me.Ucl420107M30P01V01_Keep_101.Name = "Ucl420107M30P01V01_Keep_101"
        Me.Ucl420107M30P01V01_Keep_101.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_101.Size = New System.Drawing.Size(982, 56)
        Me.Ucl420107M30P01V01_Keep_101.TabIndex = 1
        '
        'Ucl420107M30P01V01_Keep_11_011
        '
        Me.Ucl420107M30P01V01_Keep_11_011.Caption = "出荷先発行指示連携"
        Me.Ucl420107M30P01V01_Keep_11_011.Cursor = System.Windows.Forms.Cursors.Default
        Me.Ucl420107M30P01V01_Keep_11_011.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_11_011.Location = New System.Drawing.Point(2, 59)
        Me.Ucl420107M30P01V01_Keep_11_011.Name = "Ucl420107M30P01V01_Keep_11_011"
        Me.Ucl420107M30P01V01_Keep_11_011.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_11_011.Size = New System.Drawing.Size(982, 82)
        Me.Ucl420107M30P01V01_Keep_11_011.TabIndex = 2
        '
        'Ucl420107M30P01V01_Keep_01_021
        '
        Me.Ucl420107M30P01V01_Keep_01_021.Caption = "管理情報"
        Me.Ucl420107M30P01V01_Keep_01_021.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_01_021.Location = New System.Drawing.Point(2, 141)
        Me.Ucl420107M30P01V01_Keep_01_021.Name = "Ucl420107M30P01V01_Keep_01_021"
        Me.Ucl420107M30P01V01_Keep_01_021.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_01_021.Size = New System.Drawing.Size(982, 73)
        Me.Ucl420107M30P01V01_Keep_01_021.TabIndex = 3
        Me.Ucl420107M30P01V01_Keep_01_021.Tag = "grp_kanri"
        '
        'Ucl420107M30P01V01_Keep_02_031
        '
        Me.Ucl420107M30P01V01_Keep_02_031.Caption = "種別"
        Me.Ucl420107M30P01V01_Keep_02_031.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_02_031.Location = New System.Drawing.Point(2, 214)
        Me.Ucl420107M30P01V01_Keep_02_031.Name = "Ucl420107M30P01V01_Keep_02_031"
        Me.Ucl420107M30P01V01_Keep_02_031.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_02_031.Size = New System.Drawing.Size(982, 81)
        Me.Ucl420107M30P01V01_Keep_02_031.TabIndex = 4
        '
        'Ucl420107M30P01V01_Keep_031
        '
        Me.Ucl420107M30P01V01_Keep_031.Caption = "代引情報"
        Me.Ucl420107M30P01V01_Keep_031.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_031.Location = New System.Drawing.Point(2, 295)
        Me.Ucl420107M30P01V01_Keep_031.Name = "Ucl420107M30P01V01_Keep_031"
        Me.Ucl420107M30P01V01_Keep_031.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_031.Size = New System.Drawing.Size(982, 47)
        Me.Ucl420107M30P01V01_Keep_031.TabIndex = 5
        '
        'Ucl420107M30P01V01_Keep_141
        '
        Me.Ucl420107M30P01V01_Keep_141.Caption = "お届け先グループ"
        Me.Ucl420107M30P01V01_Keep_141.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_141.Location = New System.Drawing.Point(2, 342)
        Me.Ucl420107M30P01V01_Keep_141.Name = "Ucl420107M30P01V01_Keep_141"
        Me.Ucl420107M30P01V01_Keep_141.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_141.Size = New System.Drawing.Size(982, 48)
        Me.Ucl420107M30P01V01_Keep_141.TabIndex = 6
        '
        'Ucl420107M30P01V01_Keep_041
        '
        Me.Ucl420107M30P01V01_Keep_041.Caption = "お届け先"
        Me.Ucl420107M30P01V01_Keep_041.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_041.Location = New System.Drawing.Point(2, 390)
        Me.Ucl420107M30P01V01_Keep_041.Name = "Ucl420107M30P01V01_Keep_041"
        Me.Ucl420107M30P01V01_Keep_041.Parallel_ID = 1
        Me.Ucl420107M30P01V01_Keep_041.Size = New System.Drawing.Size(493, 297)
        Me.Ucl420107M30P01V01_Keep_041.TabIndex = 7
        '
        'ucl420107M30P01V01_Keep_05_031
        '
        Me.ucl420107M30P01V01_Keep_05_031.Caption = "ご依頼主"
        Me.ucl420107M30P01V01_Keep_05_031.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.ucl420107M30P01V01_Keep_05_031.Location = New System.Drawing.Point(501, 390)
        Me.ucl420107M30P01V01_Keep_05_031.Name = "ucl420107M30P01V01_Keep_05_031"
        Me.ucl420107M30P01V01_Keep_05_031.Parallel_ID = 1
        Me.ucl420107M30P01V01_Keep_05_031.Size = New System.Drawing.Size(483, 297)
        Me.ucl420107M30P01V01_Keep_05_031.TabIndex = 8
        '
        'Ucl420107M30P01V01_Keep_061
        '
        Me.Ucl420107M30P01V01_Keep_061.Caption = "記事"
        Me.Ucl420107M30P01V01_Keep_061.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_061.Location = New System.Drawing.Point(2, 687)
        Me.Ucl420107M30P01V01_Keep_061.Name = "Ucl420107M30P01V01_Keep_061"
        Me.Ucl420107M30P01V01_Keep_061.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_061.Size = New System.Drawing.Size(982, 46)
        Me.Ucl420107M30P01V01_Keep_061.TabIndex = 9
        '
        'Ucl420107M30P01V01_Keep_151
        '
        Me.Ucl420107M30P01V01_Keep_151.Caption = "セット商品情報"
        Me.Ucl420107M30P01V01_Keep_151.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_151.Location = New System.Drawing.Point(2, 733)
        Me.Ucl420107M30P01V01_Keep_151.Name = "Ucl420107M30P01V01_Keep_151"
        Me.Ucl420107M30P01V01_Keep_151.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_151.Size = New System.Drawing.Size(982, 52)
        Me.Ucl420107M30P01V01_Keep_151.TabIndex = 10
        '
        'Ucl420107M30P01V01_Keep_07_031
        '
        Me.Ucl420107M30P01V01_Keep_07_031.Caption = "商品情報"
        Me.Ucl420107M30P01V01_Keep_07_031.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_07_031.Location = New System.Drawing.Point(2, 785)
        Me.Ucl420107M30P01V01_Keep_07_031.Name = "Ucl420107M30P01V01_Keep_07_031"
        Me.Ucl420107M30P01V01_Keep_07_031.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_07_031.Size = New System.Drawing.Size(982, 48)
        Me.Ucl420107M30P01V01_Keep_07_031.TabIndex = 11
        '
        'Ucl420107M30P01V01_Keep_08_021
        '
        Me.Ucl420107M30P01V01_Keep_08_021.Caption = "速達／配達指定"
        Me.Ucl420107M30P01V01_Keep_08_021.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_08_021.Location = New System.Drawing.Point(2, 833)
        Me.Ucl420107M30P01V01_Keep_08_021.Name = "Ucl420107M30P01V01_Keep_08_021"
        Me.Ucl420107M30P01V01_Keep_08_021.Parallel_ID = 2
        Me.Ucl420107M30P01V01_Keep_08_021.Size = New System.Drawing.Size(496, 67)
        Me.Ucl420107M30P01V01_Keep_08_021.TabIndex = 12
        '
        'Ucl420107M30P01V01_Keep_09_011
        '
        Me.Ucl420107M30P01V01_Keep_09_011.Caption = "料金／運賃情報"
        Me.Ucl420107M30P01V01_Keep_09_011.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_09_011.Location = New System.Drawing.Point(504, 833)
        Me.Ucl420107M30P01V01_Keep_09_011.Name = "Ucl420107M30P01V01_Keep_09_011"
        Me.Ucl420107M30P01V01_Keep_09_011.Parallel_ID = 2
        Me.Ucl420107M30P01V01_Keep_09_011.Size = New System.Drawing.Size(480, 67)
        Me.Ucl420107M30P01V01_Keep_09_011.TabIndex = 13
        '
        'Ucl420107M30P01V01_Keep_161
        '
        Me.Ucl420107M30P01V01_Keep_161.Caption = "フリー項目"
        Me.Ucl420107M30P01V01_Keep_161.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Ucl420107M30P01V01_Keep_161.Location = New System.Drawing.Point(2, 901)
        Me.Ucl420107M30P01V01_Keep_161.Name = "Ucl420107M30P01V01_Keep_161"
        Me.Ucl420107M30P01V01_Keep_161.Parallel_ID = 0
        Me.Ucl420107M30P01V01_Keep_161.Size = New System.Drawing.Size(982, 161)
        Me.Ucl420107M30P01V01_Keep_161.TabIndex = 14
        '
        'btnCancel
        '
        Me.btnCancel.Assembly = ""
        Me.btnCancel.CanCustomilze = True
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnCancel.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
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
        'btnSubmit
        '
        Me.btnSubmit.Assembly = ""
        Me.btnSubmit.CanCustomilze = True
        Me.btnSubmit.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSubmit.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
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
        'btnClear
        '
        Me.btnClear.Assembly = ""
        Me.btnClear.CanCustomilze = True
        Me.btnClear.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnClear.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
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
        'btnDelete
        '
        Me.btnDelete.Assembly = ""
        Me.btnDelete.CanCustomilze = True
        Me.btnDelete.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnDelete.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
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
        'cmbTemplate
        '
        Me.cmbTemplate.BackColor = System.Drawing.Color.White
        Me.cmbTemplate.BgColor = System.Drawing.Color.White
        Me.cmbTemplate.CanCustomilze = True
        Me.cmbTemplate.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbTemplate.FormattingEnabled = True
        Me.cmbTemplate.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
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
        'btnNewTemplate
        '
        Me.btnNewTemplate.Assembly = ""
        Me.btnNewTemplate.CanCustomilze = True
        Me.btnNewTemplate.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnNewTemplate.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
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
        'Frm420107M30P01V01_6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 689)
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
        Me.MaximizeBox = False
        Me.Name = "Frm420107M30P01V01_6"
        Me.Text = "出荷先発行用発送予定データ入力（郵便用）"
        Me.TabControlEx1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.CollapsePanel1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.CollapsePanel2.ResumeLayout(False)
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSubmit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblLogin_user_id As System.Windows.Forms.Label
    Friend WithEvents lblUserNM As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnSubmit As Z01I01V01.Controls.FunctionButton
    Friend WithEvents TabControlEx1 As Z01I01V01.Controls.TabControlEx
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents CollapsePanel1 As Z01I01V01.Controls.CollapsePanel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CollapsePanel2 As Z01I01V01.Controls.CollapsePanel
    Friend WithEvents btnClear As Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnDelete As Z01I01V01.Controls.FunctionButton
    Friend WithEvents cmbTemplate As Z01I01V01.Controls.DropDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ucl420107M30P01V01_Value_101 As ucl420107M30P01V01_Value_10
    Friend WithEvents Ucl420107M30P01V01_Value_031 As ucl420107M30P01V01_Value_03
    Friend WithEvents Ucl420107M30P01V01_Value_141 As ucl420107M30P01V01_Value_14
    Friend WithEvents Ucl420107M30P01V01_Value_061 As ucl420107M30P01V01_Value_06
    Friend WithEvents Ucl420107M30P01V01_Value_151 As ucl420107M30P01V01_Value_15
    Friend WithEvents Ucl420107M30P01V01_Value_161 As ucl420107M30P01V01_Value_16
    Friend WithEvents Ucl420107M30P01V01_Keep_161 As ucl420107M30P01V01_Keep_16
    Friend WithEvents Ucl420107M30P01V01_Keep_151 As ucl420107M30P01V01_Keep_15
    Friend WithEvents Ucl420107M30P01V01_Keep_061 As ucl420107M30P01V01_Keep_06
    Friend WithEvents Ucl420107M30P01V01_Keep_141 As ucl420107M30P01V01_Keep_14
    Friend WithEvents Ucl420107M30P01V01_Keep_031 As ucl420107M30P01V01_Keep_03
    Friend WithEvents Ucl420107M30P01V01_Keep_101 As ucl420107M30P01V01_Keep_10
    Friend WithEvents Ucl420107M30P01V01_Value_11_011 As ucl420107M30P01V01_Value_11_01
    Friend WithEvents Ucl420107M30P01V01_Keep_11_011 As ucl420107M30P01V01_Keep_11_01
    Friend WithEvents Ucl420107M30P01V01_Value_07_031 As ucl420107M30P01V01_Value_07_03
    Friend WithEvents Ucl420107M30P01V01_Value_02_031 As ucl420107M30P01V01_Value_02_03
    Friend WithEvents Ucl420107M30P01V01_Value_09_011 As ucl420107M30P01V01_Value_09_01
    Friend WithEvents Ucl420107M30P01V01_Keep_09_011 As ucl420107M30P01V01_Keep_09_01
    Friend WithEvents Ucl420107M30P01V01_Keep_07_031 As ucl420107M30P01V01_Keep_07_03
    Friend WithEvents Ucl420107M30P01V01_Keep_02_031 As ucl420107M30P01V01_Keep_02_03
    Friend WithEvents Ucl420107M30P01V01_Value_041 As ucl420107M30P01V01_Value_04
    Friend WithEvents Ucl420107M30P01V01_Keep_041 As ucl420107M30P01V01_Keep_04
    Friend WithEvents ucl420107M30P01V01_Value_05_031 As ucl420107M30P01V01_Value_05_03
    Friend WithEvents ucl420107M30P01V01_Keep_05_031 As ucl420107M30P01V01_Keep_05_03
    Friend WithEvents Ucl420107M30P01V01_Value_08_021 As ucl420107M30P01V01_Value_08_02
    Friend WithEvents Ucl420107M30P01V01_Keep_08_021 As ucl420107M30P01V01_Keep_08_02
    Friend WithEvents Ucl420107M30P01V01_Value_01_021 As ucl420107M30P01V01_Value_01_02
    Friend WithEvents Ucl420107M30P01V01_Keep_01_021 As ucl420107M30P01V01_Keep_01_02
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNewTemplate As Z01I01V01.Controls.FunctionButton
End Class
