Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    '''<summary>
    '''InitializeComponent メソッド
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        CType(Me.txtHaisoyoteiddYmd_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHaisoyoteiddYmd_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyukkaKigenYmd_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyukkaKigenYmd_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTochakuKigenYmd_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTochakuKigenYmd_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHaitatsushiteiYmd_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHaitatsushiteiYmd_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlayYmd_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlayYmd_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukurosyukaYmd_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukurosyukaYmd_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyukaYmd_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyukaYmd_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkuriPrintYmd_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkuriPrintYmd_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTeikeigaiKikakugaiFlg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTeikeigaiKikakugaiFlg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTaxRateKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblTaxRateKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel53.SuspendLayout()
        CType(Me.TxtOrderYMDFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnOrderYMDFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtOrderYMD_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtOrderYMD_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtOrderYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblOrderYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx230, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTsuisekiNo
        '
        Me.lblTsuisekiNo.AutoSize = True
        Me.lblTsuisekiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuisekiNo.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblTsuisekiNo.GuideText = Nothing
        Me.lblTsuisekiNo.Location = New System.Drawing.Point(152, 45)
        Me.lblTsuisekiNo.Name = "lblTsuisekiNo"
        Me.lblTsuisekiNo.Size = New System.Drawing.Size(126, 13)
        Me.lblTsuisekiNo.TabIndex = 249
        Me.lblTsuisekiNo.Text = "お問い合わせ番号:"
        Me.lblTsuisekiNo.Value = "お問い合わせ番号:"
        '
        'txtDaihyoTsuisekiNoFix
        '
        Me.txtDaihyoTsuisekiNoFix.AllowSpace = False
        Me.txtDaihyoTsuisekiNoFix.BackColor = System.Drawing.Color.White
        Me.txtDaihyoTsuisekiNoFix.BgColor = System.Drawing.Color.White
        Me.txtDaihyoTsuisekiNoFix.CanCustomilze = True
        Me.txtDaihyoTsuisekiNoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaihyoTsuisekiNoFix.Format = Nothing
        Me.txtDaihyoTsuisekiNoFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtDaihyoTsuisekiNoFix.GuideText = Nothing
        Me.txtDaihyoTsuisekiNoFix.HighLightText = True
        Me.txtDaihyoTsuisekiNoFix.IsRequired = False
        Me.txtDaihyoTsuisekiNoFix.LinkLabelControl = Nothing
        Me.txtDaihyoTsuisekiNoFix.Location = New System.Drawing.Point(620, 75)
        Me.txtDaihyoTsuisekiNoFix.Name = "txtDaihyoTsuisekiNoFix"
        Me.txtDaihyoTsuisekiNoFix.Size = New System.Drawing.Size(138, 19)
        Me.txtDaihyoTsuisekiNoFix.TabIndex = 261
        Me.txtDaihyoTsuisekiNoFix.Value = ""
        '
        'txtTsuisekiNoFix
        '
        Me.txtTsuisekiNoFix.AllowSpace = False
        Me.txtTsuisekiNoFix.BackColor = System.Drawing.Color.White
        Me.txtTsuisekiNoFix.BgColor = System.Drawing.Color.White
        Me.txtTsuisekiNoFix.CanCustomilze = True
        Me.txtTsuisekiNoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTsuisekiNoFix.Format = Nothing
        Me.txtTsuisekiNoFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtTsuisekiNoFix.GuideText = Nothing
        Me.txtTsuisekiNoFix.HighLightText = True
        Me.txtTsuisekiNoFix.IsRequired = False
        Me.txtTsuisekiNoFix.LinkLabelControl = Nothing
        Me.txtTsuisekiNoFix.Location = New System.Drawing.Point(620, 43)
        Me.txtTsuisekiNoFix.Name = "txtTsuisekiNoFix"
        Me.txtTsuisekiNoFix.Size = New System.Drawing.Size(138, 19)
        Me.txtTsuisekiNoFix.TabIndex = 264
        Me.txtTsuisekiNoFix.Value = ""
        '
        'txtDaihyoTsuisekiNo
        '
        Me.txtDaihyoTsuisekiNo.AllowDrop = True
        Me.txtDaihyoTsuisekiNo.AllowSpace = False
        Me.txtDaihyoTsuisekiNo.BackColor = System.Drawing.Color.White
        Me.txtDaihyoTsuisekiNo.BgColor = System.Drawing.Color.White
        Me.txtDaihyoTsuisekiNo.CanCustomilze = True
        Me.txtDaihyoTsuisekiNo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaihyoTsuisekiNo.Format = Nothing
        Me.txtDaihyoTsuisekiNo.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtDaihyoTsuisekiNo.GuideText = Nothing
        Me.txtDaihyoTsuisekiNo.HighLightText = True
        Me.txtDaihyoTsuisekiNo.IsRequired = False
        Me.txtDaihyoTsuisekiNo.LinkLabelControl = Nothing
        Me.txtDaihyoTsuisekiNo.Location = New System.Drawing.Point(283, 75)
        Me.txtDaihyoTsuisekiNo.MaxLength = 4
        Me.txtDaihyoTsuisekiNo.Name = "txtDaihyoTsuisekiNo"
        Me.txtDaihyoTsuisekiNo.Size = New System.Drawing.Size(29, 19)
        Me.txtDaihyoTsuisekiNo.TabIndex = 259
        Me.txtDaihyoTsuisekiNo.Tag = "9"
        Me.txtDaihyoTsuisekiNo.Value = ""
        '
        'txtTsuisekiNo
        '
        Me.txtTsuisekiNo.AllowDrop = True
        Me.txtTsuisekiNo.AllowSpace = False
        Me.txtTsuisekiNo.BackColor = System.Drawing.Color.White
        Me.txtTsuisekiNo.BgColor = System.Drawing.Color.White
        Me.txtTsuisekiNo.CanCustomilze = True
        Me.txtTsuisekiNo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTsuisekiNo.Format = Nothing
        Me.txtTsuisekiNo.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtTsuisekiNo.GuideText = Nothing
        Me.txtTsuisekiNo.HighLightText = True
        Me.txtTsuisekiNo.IsRequired = False
        Me.txtTsuisekiNo.LinkLabelControl = Nothing
        Me.txtTsuisekiNo.Location = New System.Drawing.Point(283, 43)
        Me.txtTsuisekiNo.MaxLength = 4
        Me.txtTsuisekiNo.Name = "txtTsuisekiNo"
        Me.txtTsuisekiNo.Size = New System.Drawing.Size(29, 19)
        Me.txtTsuisekiNo.TabIndex = 269
        Me.txtTsuisekiNo.Tag = "9"
        Me.txtTsuisekiNo.Value = ""
        '
        'lblDaihyoTsuisekiNo
        '
        Me.lblDaihyoTsuisekiNo.AutoSize = True
        Me.lblDaihyoTsuisekiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoTsuisekiNo.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblDaihyoTsuisekiNo.GuideText = Nothing
        Me.lblDaihyoTsuisekiNo.Location = New System.Drawing.Point(124, 77)
        Me.lblDaihyoTsuisekiNo.Name = "lblDaihyoTsuisekiNo"
        Me.lblDaihyoTsuisekiNo.Size = New System.Drawing.Size(154, 13)
        Me.lblDaihyoTsuisekiNo.TabIndex = 247
        Me.lblDaihyoTsuisekiNo.Text = "代表お問い合わせ番号:"
        Me.lblDaihyoTsuisekiNo.Value = "代表お問い合わせ番号:"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx40.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx40.GuideText = Nothing
        Me.LabelEx40.Location = New System.Drawing.Point(312, 78)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx40.TabIndex = 240
        Me.LabelEx40.Text = "列目"
        Me.LabelEx40.Value = "列目"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx32.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx32.GuideText = Nothing
        Me.LabelEx32.Location = New System.Drawing.Point(312, 45)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx32.TabIndex = 245
        Me.LabelEx32.Text = "列目"
        Me.LabelEx32.Value = "列目"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(26, 68)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(750, 1)
        Me.Panel8.TabIndex = 233
        '
        'drpSyukaRenkeiKbn
        '
        Me.drpSyukaRenkeiKbn.BackColor = System.Drawing.Color.White
        Me.drpSyukaRenkeiKbn.BgColor = System.Drawing.Color.White
        Me.drpSyukaRenkeiKbn.CanCustomilze = True
        Me.drpSyukaRenkeiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpSyukaRenkeiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpSyukaRenkeiKbn.FormattingEnabled = True
        Me.drpSyukaRenkeiKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.drpSyukaRenkeiKbn.GuideText = Nothing
        Me.drpSyukaRenkeiKbn.IsRequired = False
        Me.drpSyukaRenkeiKbn.KBN_NAME = "連携可否区分"
        Me.drpSyukaRenkeiKbn.Location = New System.Drawing.Point(620, 1588)
        Me.drpSyukaRenkeiKbn.Name = "drpSyukaRenkeiKbn"
        Me.drpSyukaRenkeiKbn.Size = New System.Drawing.Size(150, 20)
        Me.drpSyukaRenkeiKbn.TabIndex = 1551
        Me.drpSyukaRenkeiKbn.Value = ""
        '
        'txtTodokeKyokudomeShitenNmFix
        '
        Me.txtTodokeKyokudomeShitenNmFix.AllowSpace = False
        Me.txtTodokeKyokudomeShitenNmFix.BackColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomeShitenNmFix.BgColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomeShitenNmFix.CanCustomilze = True
        Me.txtTodokeKyokudomeShitenNmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKyokudomeShitenNmFix.Format = Nothing
        Me.txtTodokeKyokudomeShitenNmFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtTodokeKyokudomeShitenNmFix.GuideText = Nothing
        Me.txtTodokeKyokudomeShitenNmFix.HighLightText = True
        Me.txtTodokeKyokudomeShitenNmFix.IsRequired = False
        Me.txtTodokeKyokudomeShitenNmFix.LinkLabelControl = Nothing
        Me.txtTodokeKyokudomeShitenNmFix.Location = New System.Drawing.Point(620, 876)
        Me.txtTodokeKyokudomeShitenNmFix.Name = "txtTodokeKyokudomeShitenNmFix"
        Me.txtTodokeKyokudomeShitenNmFix.Size = New System.Drawing.Size(150, 19)
        Me.txtTodokeKyokudomeShitenNmFix.TabIndex = 1550
        Me.txtTodokeKyokudomeShitenNmFix.Value = ""
        '
        'txtOkuriPrintYmdFix
        '
        Me.txtOkuriPrintYmdFix.BackColor = System.Drawing.Color.White
        Me.txtOkuriPrintYmdFix.BgColor = System.Drawing.Color.White
        Me.txtOkuriPrintYmdFix.CanCustomilze = True
        Me.txtOkuriPrintYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.txtOkuriPrintYmdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOkuriPrintYmdFix.Format = Nothing
        Me.txtOkuriPrintYmdFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtOkuriPrintYmdFix.GuideText = Nothing
        Me.txtOkuriPrintYmdFix.HighLightText = True
        Me.txtOkuriPrintYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOkuriPrintYmdFix.IsRequired = False
        Me.txtOkuriPrintYmdFix.LinkLabelControl = Nothing
        Me.txtOkuriPrintYmdFix.Location = New System.Drawing.Point(624, 3887)
        Me.txtOkuriPrintYmdFix.MaxLength = 8
        Me.txtOkuriPrintYmdFix.Name = "txtOkuriPrintYmdFix"
        Me.txtOkuriPrintYmdFix.Size = New System.Drawing.Size(70, 19)
        Me.txtOkuriPrintYmdFix.TabIndex = 1549
        Me.txtOkuriPrintYmdFix.Value = ""
        '
        'btnOkuriPrintYmd
        '
        Me.btnOkuriPrintYmd.Assembly = ""
        Me.btnOkuriPrintYmd.CanCustomilze = True
        Me.btnOkuriPrintYmd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnOkuriPrintYmd.GuideText = Nothing
        Me.btnOkuriPrintYmd.Location = New System.Drawing.Point(697, 3887)
        Me.btnOkuriPrintYmd.Method = ""
        Me.btnOkuriPrintYmd.Name = "btnOkuriPrintYmd"
        Me.btnOkuriPrintYmd.Parameter = ""
        Me.btnOkuriPrintYmd.Size = New System.Drawing.Size(26, 20)
        Me.btnOkuriPrintYmd.TabIndex = 1548
        Me.btnOkuriPrintYmd.TabStop = False
        Me.btnOkuriPrintYmd.Text = "▼"
        Me.btnOkuriPrintYmd.UseVisualStyleBackColor = True
        Me.btnOkuriPrintYmd.Value = Nothing
        '
        'drpSyukaKibouKbn
        '
        Me.drpSyukaKibouKbn.BackColor = System.Drawing.Color.White
        Me.drpSyukaKibouKbn.BgColor = System.Drawing.Color.White
        Me.drpSyukaKibouKbn.CanCustomilze = True
        Me.drpSyukaKibouKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpSyukaKibouKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpSyukaKibouKbn.FormattingEnabled = True
        Me.drpSyukaKibouKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.drpSyukaKibouKbn.GuideText = Nothing
        Me.drpSyukaKibouKbn.IsRequired = False
        Me.drpSyukaKibouKbn.KBN_NAME = "集荷希望区分"
        Me.drpSyukaKibouKbn.Location = New System.Drawing.Point(623, 3698)
        Me.drpSyukaKibouKbn.Name = "drpSyukaKibouKbn"
        Me.drpSyukaKibouKbn.Size = New System.Drawing.Size(150, 20)
        Me.drpSyukaKibouKbn.TabIndex = 1547
        Me.drpSyukaKibouKbn.Value = ""
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Panel18)
        Me.Panel15.Controls.Add(Me.Panel24)
        Me.Panel15.Location = New System.Drawing.Point(26, 132)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(750, 1)
        Me.Panel15.TabIndex = 1537
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(-1, -32)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(750, 1)
        Me.Panel18.TabIndex = 231
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(-1, -32)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(750, 1)
        Me.Panel24.TabIndex = 230
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Location = New System.Drawing.Point(26, 132)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(750, 1)
        Me.Panel25.TabIndex = 1536
        '
        'txtOkuriPrintYmd
        '
        Me.txtOkuriPrintYmd.AllowDrop = True
        Me.txtOkuriPrintYmd.AllowSpace = False
        Me.txtOkuriPrintYmd.BackColor = System.Drawing.Color.White
        Me.txtOkuriPrintYmd.BgColor = System.Drawing.Color.White
        Me.txtOkuriPrintYmd.CanCustomilze = True
        Me.txtOkuriPrintYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOkuriPrintYmd.Format = Nothing
        Me.txtOkuriPrintYmd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtOkuriPrintYmd.GuideText = Nothing
        Me.txtOkuriPrintYmd.HighLightText = True
        Me.txtOkuriPrintYmd.IsRequired = False
        Me.txtOkuriPrintYmd.LinkLabelControl = Nothing
        Me.txtOkuriPrintYmd.Location = New System.Drawing.Point(286, 3887)
        Me.txtOkuriPrintYmd.MaxLength = 4
        Me.txtOkuriPrintYmd.Name = "txtOkuriPrintYmd"
        Me.txtOkuriPrintYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtOkuriPrintYmd.TabIndex = 1535
        Me.txtOkuriPrintYmd.Tag = "9"
        Me.txtOkuriPrintYmd.Value = ""
        '
        'lblOkuriPrintYmd
        '
        Me.lblOkuriPrintYmd.AutoSize = True
        Me.lblOkuriPrintYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkuriPrintYmd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblOkuriPrintYmd.GuideText = Nothing
        Me.lblOkuriPrintYmd.Location = New System.Drawing.Point(157, 3889)
        Me.lblOkuriPrintYmd.Name = "lblOkuriPrintYmd"
        Me.lblOkuriPrintYmd.Size = New System.Drawing.Size(126, 13)
        Me.lblOkuriPrintYmd.TabIndex = 1533
        Me.lblOkuriPrintYmd.Text = "送り状発行年月日:"
        Me.lblOkuriPrintYmd.Value = "送り状発行年月日:"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx14.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx14.GuideText = Nothing
        Me.LabelEx14.Location = New System.Drawing.Point(315, 3890)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx14.TabIndex = 1532
        Me.LabelEx14.Text = "列目"
        Me.LabelEx14.Value = "列目"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(30, 3880)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(750, 1)
        Me.Panel9.TabIndex = 1530
        '
        'lblShitenRenkeiSentakuNm
        '
        Me.lblShitenRenkeiSentakuNm.AutoSize = True
        Me.lblShitenRenkeiSentakuNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShitenRenkeiSentakuNm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShitenRenkeiSentakuNm.GuideText = Nothing
        Me.lblShitenRenkeiSentakuNm.Location = New System.Drawing.Point(130, 3796)
        Me.lblShitenRenkeiSentakuNm.Name = "lblShitenRenkeiSentakuNm"
        Me.lblShitenRenkeiSentakuNm.Size = New System.Drawing.Size(154, 13)
        Me.lblShitenRenkeiSentakuNm.TabIndex = 1526
        Me.lblShitenRenkeiSentakuNm.Text = "R-PS連携先選択用名称:"
        Me.lblShitenRenkeiSentakuNm.Value = "R-PS連携先選択用名称:"
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Location = New System.Drawing.Point(30, 3787)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(750, 1)
        Me.Panel20.TabIndex = 1524
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Location = New System.Drawing.Point(30, 3819)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(750, 1)
        Me.Panel23.TabIndex = 1523
        '
        'txtSyukaKibouKbn
        '
        Me.txtSyukaKibouKbn.AllowDrop = True
        Me.txtSyukaKibouKbn.AllowSpace = False
        Me.txtSyukaKibouKbn.BackColor = System.Drawing.Color.White
        Me.txtSyukaKibouKbn.BgColor = System.Drawing.Color.White
        Me.txtSyukaKibouKbn.CanCustomilze = True
        Me.txtSyukaKibouKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKibouKbn.Format = Nothing
        Me.txtSyukaKibouKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtSyukaKibouKbn.GuideText = Nothing
        Me.txtSyukaKibouKbn.HighLightText = True
        Me.txtSyukaKibouKbn.IsRequired = False
        Me.txtSyukaKibouKbn.LinkLabelControl = Nothing
        Me.txtSyukaKibouKbn.Location = New System.Drawing.Point(287, 3698)
        Me.txtSyukaKibouKbn.MaxLength = 4
        Me.txtSyukaKibouKbn.Name = "txtSyukaKibouKbn"
        Me.txtSyukaKibouKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKibouKbn.TabIndex = 1520
        Me.txtSyukaKibouKbn.Tag = "9"
        Me.txtSyukaKibouKbn.Value = ""
        '
        'lblSyukaKibouKbn
        '
        Me.lblSyukaKibouKbn.AutoSize = True
        Me.lblSyukaKibouKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKibouKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblSyukaKibouKbn.GuideText = Nothing
        Me.lblSyukaKibouKbn.Location = New System.Drawing.Point(186, 3700)
        Me.lblSyukaKibouKbn.Name = "lblSyukaKibouKbn"
        Me.lblSyukaKibouKbn.Size = New System.Drawing.Size(98, 13)
        Me.lblSyukaKibouKbn.TabIndex = 1519
        Me.lblSyukaKibouKbn.Text = "集荷希望区分:"
        Me.lblSyukaKibouKbn.Value = "集荷希望区分:"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx12.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx12.GuideText = Nothing
        Me.LabelEx12.Location = New System.Drawing.Point(316, 3701)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx12.TabIndex = 1518
        Me.LabelEx12.Text = "列目"
        Me.LabelEx12.Value = "列目"
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Location = New System.Drawing.Point(30, 3691)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(750, 1)
        Me.Panel16.TabIndex = 1516
        '
        'lblSakiTorokuNm
        '
        Me.lblSakiTorokuNm.AutoSize = True
        Me.lblSakiTorokuNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSakiTorokuNm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblSakiTorokuNm.GuideText = Nothing
        Me.lblSakiTorokuNm.Location = New System.Drawing.Point(186, 3667)
        Me.lblSakiTorokuNm.Name = "lblSakiTorokuNm"
        Me.lblSakiTorokuNm.Size = New System.Drawing.Size(98, 13)
        Me.lblSakiTorokuNm.TabIndex = 1512
        Me.lblSakiTorokuNm.Text = "出荷先登録名:"
        Me.lblSakiTorokuNm.Value = "出荷先登録名:"
        '
        'drpYupackDoitsuwariKbn
        '
        Me.drpYupackDoitsuwariKbn.BackColor = System.Drawing.Color.White
        Me.drpYupackDoitsuwariKbn.BgColor = System.Drawing.Color.White
        Me.drpYupackDoitsuwariKbn.CanCustomilze = True
        Me.drpYupackDoitsuwariKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpYupackDoitsuwariKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpYupackDoitsuwariKbn.FormattingEnabled = True
        Me.drpYupackDoitsuwariKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.drpYupackDoitsuwariKbn.GuideText = Nothing
        Me.drpYupackDoitsuwariKbn.IsRequired = False
        Me.drpYupackDoitsuwariKbn.KBN_NAME = "ゆうパック同一割引"
        Me.drpYupackDoitsuwariKbn.Location = New System.Drawing.Point(622, 2593)
        Me.drpYupackDoitsuwariKbn.Name = "drpYupackDoitsuwariKbn"
        Me.drpYupackDoitsuwariKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpYupackDoitsuwariKbn.TabIndex = 1506
        Me.drpYupackDoitsuwariKbn.Value = ""
        '
        'txtYupackDoitsuwariKbn
        '
        Me.txtYupackDoitsuwariKbn.AllowDrop = True
        Me.txtYupackDoitsuwariKbn.AllowSpace = False
        Me.txtYupackDoitsuwariKbn.BackColor = System.Drawing.Color.White
        Me.txtYupackDoitsuwariKbn.BgColor = System.Drawing.Color.White
        Me.txtYupackDoitsuwariKbn.CanCustomilze = True
        Me.txtYupackDoitsuwariKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtYupackDoitsuwariKbn.Format = Nothing
        Me.txtYupackDoitsuwariKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtYupackDoitsuwariKbn.GuideText = Nothing
        Me.txtYupackDoitsuwariKbn.HighLightText = True
        Me.txtYupackDoitsuwariKbn.IsRequired = False
        Me.txtYupackDoitsuwariKbn.LinkLabelControl = Nothing
        Me.txtYupackDoitsuwariKbn.Location = New System.Drawing.Point(285, 2593)
        Me.txtYupackDoitsuwariKbn.MaxLength = 4
        Me.txtYupackDoitsuwariKbn.Name = "txtYupackDoitsuwariKbn"
        Me.txtYupackDoitsuwariKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtYupackDoitsuwariKbn.TabIndex = 1505
        Me.txtYupackDoitsuwariKbn.Tag = "9"
        Me.txtYupackDoitsuwariKbn.Value = ""
        '
        'lblYupackDoitsuwariKbn
        '
        Me.lblYupackDoitsuwariKbn.AutoSize = True
        Me.lblYupackDoitsuwariKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYupackDoitsuwariKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblYupackDoitsuwariKbn.GuideText = Nothing
        Me.lblYupackDoitsuwariKbn.Location = New System.Drawing.Point(142, 2596)
        Me.lblYupackDoitsuwariKbn.Name = "lblYupackDoitsuwariKbn"
        Me.lblYupackDoitsuwariKbn.Size = New System.Drawing.Size(140, 13)
        Me.lblYupackDoitsuwariKbn.TabIndex = 1504
        Me.lblYupackDoitsuwariKbn.Text = "ゆうパック同一割引:"
        Me.lblYupackDoitsuwariKbn.Value = "ゆうパック同一割引:"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx11.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx11.GuideText = Nothing
        Me.LabelEx11.Location = New System.Drawing.Point(314, 2596)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx11.TabIndex = 1503
        Me.LabelEx11.Text = "列目"
        Me.LabelEx11.Value = "列目"
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Location = New System.Drawing.Point(29, 2587)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(750, 1)
        Me.Panel14.TabIndex = 1502

    End Sub


End Class
