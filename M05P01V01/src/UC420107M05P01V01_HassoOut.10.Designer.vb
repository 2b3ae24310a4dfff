Partial Public Class UC420107M05P01V01_HassoOut
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
    Me.LabelEx334.Location = New System.Drawing.Point(332, 4398)
    Me.LabelEx334.Name = "LabelEx334"
    Me.LabelEx334.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx334.TabIndex = 1061
    Me.LabelEx334.Text = "列目"
    Me.LabelEx334.Value = "列目"
    '
    'LabelEx333
    '
    Me.LabelEx333.AutoSize = True
    Me.LabelEx333.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx333.Group = Nothing
    Me.LabelEx333.GuideText = Nothing
    Me.LabelEx333.Location = New System.Drawing.Point(332, 4365)
    Me.LabelEx333.Name = "LabelEx333"
    Me.LabelEx333.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx333.TabIndex = 1059
    Me.LabelEx333.Text = "列目"
    Me.LabelEx333.Value = "列目"
    '
    'LabelEx344
    '
    Me.LabelEx344.AutoSize = True
    Me.LabelEx344.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx344.Group = Nothing
    Me.LabelEx344.GuideText = Nothing
    Me.LabelEx344.Location = New System.Drawing.Point(332, 4430)
    Me.LabelEx344.Name = "LabelEx344"
    Me.LabelEx344.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx344.TabIndex = 1063
    Me.LabelEx344.Text = "列目"
    Me.LabelEx344.Value = "列目"
    '
    'LabelEx323
    '
    Me.LabelEx323.AutoSize = True
    Me.LabelEx323.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx323.Group = Nothing
    Me.LabelEx323.GuideText = Nothing
    Me.LabelEx323.Location = New System.Drawing.Point(332, 4206)
    Me.LabelEx323.Name = "LabelEx323"
    Me.LabelEx323.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx323.TabIndex = 1060
    Me.LabelEx323.Text = "列目"
    Me.LabelEx323.Value = "列目"
    '
    'LabelEx332
    '
    Me.LabelEx332.AutoSize = True
    Me.LabelEx332.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx332.Group = Nothing
    Me.LabelEx332.GuideText = Nothing
    Me.LabelEx332.Location = New System.Drawing.Point(332, 4238)
    Me.LabelEx332.Name = "LabelEx332"
    Me.LabelEx332.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx332.TabIndex = 1064
    Me.LabelEx332.Text = "列目"
    Me.LabelEx332.Value = "列目"
    '
    'LabelEx343
    '
    Me.LabelEx343.AutoSize = True
    Me.LabelEx343.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx343.Group = Nothing
    Me.LabelEx343.GuideText = Nothing
    Me.LabelEx343.Location = New System.Drawing.Point(332, 4461)
    Me.LabelEx343.Name = "LabelEx343"
    Me.LabelEx343.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx343.TabIndex = 1067
    Me.LabelEx343.Text = "列目"
    Me.LabelEx343.Value = "列目"
    '
    'LabelEx324
    '
    Me.LabelEx324.AutoSize = True
    Me.LabelEx324.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx324.Group = Nothing
    Me.LabelEx324.GuideText = Nothing
    Me.LabelEx324.Location = New System.Drawing.Point(332, 4173)
    Me.LabelEx324.Name = "LabelEx324"
    Me.LabelEx324.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx324.TabIndex = 1058
    Me.LabelEx324.Text = "列目"
    Me.LabelEx324.Value = "列目"
    '
    'LabelEx331
    '
    Me.LabelEx331.AutoSize = True
    Me.LabelEx331.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx331.Group = Nothing
    Me.LabelEx331.GuideText = Nothing
    Me.LabelEx331.Location = New System.Drawing.Point(332, 4270)
    Me.LabelEx331.Name = "LabelEx331"
    Me.LabelEx331.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx331.TabIndex = 1066
    Me.LabelEx331.Text = "列目"
    Me.LabelEx331.Value = "列目"
    '
    'LabelEx330
    '
    Me.LabelEx330.AutoSize = True
    Me.LabelEx330.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx330.Group = Nothing
    Me.LabelEx330.GuideText = Nothing
    Me.LabelEx330.Location = New System.Drawing.Point(332, 4334)
    Me.LabelEx330.Name = "LabelEx330"
    Me.LabelEx330.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx330.TabIndex = 1065
    Me.LabelEx330.Text = "列目"
    Me.LabelEx330.Value = "列目"
    '
    'txtSyukaYmdFix
    '
    Me.txtSyukaYmdFix.BackColor = System.Drawing.Color.White
    Me.txtSyukaYmdFix.BgColor = System.Drawing.Color.White
    Me.txtSyukaYmdFix.CanCustomilze = True
    Me.txtSyukaYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.YYYYMMDD_BLANK_SPLIT
    Me.txtSyukaYmdFix.FocusColor = System.Drawing.Color.LightBlue
    Me.txtSyukaYmdFix.Format = Nothing
    Me.txtSyukaYmdFix.Group = Nothing
    Me.txtSyukaYmdFix.GuideText = Nothing
    Me.txtSyukaYmdFix.HighLightText = True
    Me.txtSyukaYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txtSyukaYmdFix.IsRequired = False
    Me.txtSyukaYmdFix.LinkLabelControl = Nothing
    Me.txtSyukaYmdFix.Location = New System.Drawing.Point(607, 4011)
    Me.txtSyukaYmdFix.MaxLength = 8
    Me.txtSyukaYmdFix.Name = "txtSyukaYmdFix"
    Me.txtSyukaYmdFix.Size = New System.Drawing.Size(70, 19)
    Me.txtSyukaYmdFix.TabIndex = 1041
    Me.txtSyukaYmdFix.Value = ""
    '
    'txtDaibikiShinadaiKingakuFix
    '
    Me.txtDaibikiShinadaiKingakuFix.AllowSpace = False
    Me.txtDaibikiShinadaiKingakuFix.BackColor = System.Drawing.Color.White
    Me.txtDaibikiShinadaiKingakuFix.BgColor = System.Drawing.Color.White
    Me.txtDaibikiShinadaiKingakuFix.CanCustomilze = True
    Me.txtDaibikiShinadaiKingakuFix.FocusColor = System.Drawing.Color.LightBlue
    Me.txtDaibikiShinadaiKingakuFix.Format = Nothing
    Me.txtDaibikiShinadaiKingakuFix.Group = Nothing
    Me.txtDaibikiShinadaiKingakuFix.GuideText = Nothing
    Me.txtDaibikiShinadaiKingakuFix.HighLightText = True
    Me.txtDaibikiShinadaiKingakuFix.IsRequired = False
    Me.txtDaibikiShinadaiKingakuFix.LinkLabelControl = Nothing
    Me.txtDaibikiShinadaiKingakuFix.Location = New System.Drawing.Point(607, 4075)
    Me.txtDaibikiShinadaiKingakuFix.Name = "txtDaibikiShinadaiKingakuFix"
    Me.txtDaibikiShinadaiKingakuFix.Size = New System.Drawing.Size(58, 19)
    Me.txtDaibikiShinadaiKingakuFix.TabIndex = 1036
    Me.txtDaibikiShinadaiKingakuFix.Value = ""
    '
    'txtDaibikiShinashohizeiKingakuFix
    '
    Me.txtDaibikiShinashohizeiKingakuFix.AllowSpace = False
    Me.txtDaibikiShinashohizeiKingakuFix.BackColor = System.Drawing.Color.White
    Me.txtDaibikiShinashohizeiKingakuFix.BgColor = System.Drawing.Color.White
    Me.txtDaibikiShinashohizeiKingakuFix.CanCustomilze = True
    Me.txtDaibikiShinashohizeiKingakuFix.FocusColor = System.Drawing.Color.LightBlue
    Me.txtDaibikiShinashohizeiKingakuFix.Format = Nothing
    Me.txtDaibikiShinashohizeiKingakuFix.Group = Nothing
    Me.txtDaibikiShinashohizeiKingakuFix.GuideText = Nothing
    Me.txtDaibikiShinashohizeiKingakuFix.HighLightText = True
    Me.txtDaibikiShinashohizeiKingakuFix.IsRequired = False
    Me.txtDaibikiShinashohizeiKingakuFix.LinkLabelControl = Nothing
    Me.txtDaibikiShinashohizeiKingakuFix.Location = New System.Drawing.Point(607, 4107)
    Me.txtDaibikiShinashohizeiKingakuFix.Name = "txtDaibikiShinashohizeiKingakuFix"
    Me.txtDaibikiShinashohizeiKingakuFix.Size = New System.Drawing.Size(58, 19)
    Me.txtDaibikiShinashohizeiKingakuFix.TabIndex = 1034
    Me.txtDaibikiShinashohizeiKingakuFix.Value = ""
    '
    'txtDaibikiShinainshizeiKingakuFix
    '
    Me.txtDaibikiShinainshizeiKingakuFix.AllowSpace = False
    Me.txtDaibikiShinainshizeiKingakuFix.BackColor = System.Drawing.Color.White
    Me.txtDaibikiShinainshizeiKingakuFix.BgColor = System.Drawing.Color.White
    Me.txtDaibikiShinainshizeiKingakuFix.CanCustomilze = True
    Me.txtDaibikiShinainshizeiKingakuFix.FocusColor = System.Drawing.Color.LightBlue
    Me.txtDaibikiShinainshizeiKingakuFix.Format = Nothing
    Me.txtDaibikiShinainshizeiKingakuFix.Group = Nothing
    Me.txtDaibikiShinainshizeiKingakuFix.GuideText = Nothing
    Me.txtDaibikiShinainshizeiKingakuFix.HighLightText = True
    Me.txtDaibikiShinainshizeiKingakuFix.IsRequired = False
    Me.txtDaibikiShinainshizeiKingakuFix.LinkLabelControl = Nothing
    Me.txtDaibikiShinainshizeiKingakuFix.Location = New System.Drawing.Point(607, 4139)
    Me.txtDaibikiShinainshizeiKingakuFix.Name = "txtDaibikiShinainshizeiKingakuFix"
    Me.txtDaibikiShinainshizeiKingakuFix.Size = New System.Drawing.Size(58, 19)
    Me.txtDaibikiShinainshizeiKingakuFix.TabIndex = 1035
    Me.txtDaibikiShinainshizeiKingakuFix.Value = ""
    '
    'txtDaibikiShinadaiKingaku
    '
    Me.txtDaibikiShinadaiKingaku.AllowDrop = True
    Me.txtDaibikiShinadaiKingaku.AllowSpace = False
    Me.txtDaibikiShinadaiKingaku.BackColor = System.Drawing.Color.White
    Me.txtDaibikiShinadaiKingaku.BgColor = System.Drawing.Color.White
    Me.txtDaibikiShinadaiKingaku.CanCustomilze = True
    Me.txtDaibikiShinadaiKingaku.FocusColor = System.Drawing.Color.LightBlue
    Me.txtDaibikiShinadaiKingaku.Format = Nothing
    Me.txtDaibikiShinadaiKingaku.Group = Nothing
    Me.txtDaibikiShinadaiKingaku.GuideText = Nothing
    Me.txtDaibikiShinadaiKingaku.HighLightText = True
    Me.txtDaibikiShinadaiKingaku.IsRequired = False
    Me.txtDaibikiShinadaiKingaku.LinkLabelControl = Nothing
    Me.txtDaibikiShinadaiKingaku.Location = New System.Drawing.Point(303, 4075)
    Me.txtDaibikiShinadaiKingaku.MaxLength = 4
    Me.txtDaibikiShinadaiKingaku.Name = "txtDaibikiShinadaiKingaku"
    Me.txtDaibikiShinadaiKingaku.Size = New System.Drawing.Size(29, 19)
    Me.txtDaibikiShinadaiKingaku.TabIndex = 1040
    Me.txtDaibikiShinadaiKingaku.Tag = "9"
    Me.txtDaibikiShinadaiKingaku.Value = ""
    '
    'lblDaibikiShinadaiKingaku
    '
    Me.lblDaibikiShinadaiKingaku.AutoSize = True
    Me.lblDaibikiShinadaiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblDaibikiShinadaiKingaku.Group = Nothing
    Me.lblDaibikiShinadaiKingaku.GuideText = Nothing
    Me.lblDaibikiShinadaiKingaku.Location = New System.Drawing.Point(230, 4077)
    Me.lblDaibikiShinadaiKingaku.Name = "lblDaibikiShinadaiKingaku"
    Me.lblDaibikiShinadaiKingaku.Size = New System.Drawing.Size(70, 13)
    Me.lblDaibikiShinadaiKingaku.TabIndex = 1032
    Me.lblDaibikiShinadaiKingaku.Text = "代引金額:"
    Me.lblDaibikiShinadaiKingaku.Value = "代引金額:"
    '
    'txtDaibikiShinashohizeiKingaku
    '
    Me.txtDaibikiShinashohizeiKingaku.AllowDrop = True
    Me.txtDaibikiShinashohizeiKingaku.AllowSpace = False
    Me.txtDaibikiShinashohizeiKingaku.BackColor = System.Drawing.Color.White
    Me.txtDaibikiShinashohizeiKingaku.BgColor = System.Drawing.Color.White
    Me.txtDaibikiShinashohizeiKingaku.CanCustomilze = True
    Me.txtDaibikiShinashohizeiKingaku.FocusColor = System.Drawing.Color.LightBlue
    Me.txtDaibikiShinashohizeiKingaku.Format = Nothing
    Me.txtDaibikiShinashohizeiKingaku.Group = Nothing
    Me.txtDaibikiShinashohizeiKingaku.GuideText = Nothing
    Me.txtDaibikiShinashohizeiKingaku.HighLightText = True
    Me.txtDaibikiShinashohizeiKingaku.IsRequired = False
    Me.txtDaibikiShinashohizeiKingaku.LinkLabelControl = Nothing
    Me.txtDaibikiShinashohizeiKingaku.Location = New System.Drawing.Point(303, 4107)
    Me.txtDaibikiShinashohizeiKingaku.MaxLength = 4
    Me.txtDaibikiShinashohizeiKingaku.Name = "txtDaibikiShinashohizeiKingaku"
    Me.txtDaibikiShinashohizeiKingaku.Size = New System.Drawing.Size(29, 19)
    Me.txtDaibikiShinashohizeiKingaku.TabIndex = 1038
    Me.txtDaibikiShinashohizeiKingaku.Tag = "9"
    Me.txtDaibikiShinashohizeiKingaku.Value = ""
    '
    'lblDaibikiShinashohizeiKingaku
    '
    Me.lblDaibikiShinashohizeiKingaku.AutoSize = True
    Me.lblDaibikiShinashohizeiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblDaibikiShinashohizeiKingaku.Group = Nothing
    Me.lblDaibikiShinashohizeiKingaku.GuideText = Nothing
    Me.lblDaibikiShinashohizeiKingaku.Location = New System.Drawing.Point(188, 4109)
    Me.lblDaibikiShinashohizeiKingaku.Name = "lblDaibikiShinashohizeiKingaku"
    Me.lblDaibikiShinashohizeiKingaku.Size = New System.Drawing.Size(112, 13)
    Me.lblDaibikiShinashohizeiKingaku.TabIndex = 1029
    Me.lblDaibikiShinashohizeiKingaku.Text = "代引消費税金額:"
    Me.lblDaibikiShinashohizeiKingaku.Value = "代引消費税金額:"
    '
    'txtDaibikiShinainshizeiKingaku
    '
    Me.txtDaibikiShinainshizeiKingaku.AllowDrop = True
    Me.txtDaibikiShinainshizeiKingaku.AllowSpace = False
    Me.txtDaibikiShinainshizeiKingaku.BackColor = System.Drawing.Color.White
    Me.txtDaibikiShinainshizeiKingaku.BgColor = System.Drawing.Color.White
    Me.txtDaibikiShinainshizeiKingaku.CanCustomilze = True
    Me.txtDaibikiShinainshizeiKingaku.FocusColor = System.Drawing.Color.LightBlue
    Me.txtDaibikiShinainshizeiKingaku.Format = Nothing
    Me.txtDaibikiShinainshizeiKingaku.Group = Nothing
    Me.txtDaibikiShinainshizeiKingaku.GuideText = Nothing
    Me.txtDaibikiShinainshizeiKingaku.HighLightText = True
    Me.txtDaibikiShinainshizeiKingaku.IsRequired = False
    Me.txtDaibikiShinainshizeiKingaku.LinkLabelControl = Nothing
    Me.txtDaibikiShinainshizeiKingaku.Location = New System.Drawing.Point(303, 4139)
    Me.txtDaibikiShinainshizeiKingaku.MaxLength = 4
    Me.txtDaibikiShinainshizeiKingaku.Name = "txtDaibikiShinainshizeiKingaku"
    Me.txtDaibikiShinainshizeiKingaku.Size = New System.Drawing.Size(29, 19)
    Me.txtDaibikiShinainshizeiKingaku.TabIndex = 1039
    Me.txtDaibikiShinainshizeiKingaku.Tag = "9"
    Me.txtDaibikiShinainshizeiKingaku.Value = ""
    '
    'lblDaibikiShinainshizeiKingaku
    '
    Me.lblDaibikiShinainshizeiKingaku.AutoSize = True
    Me.lblDaibikiShinainshizeiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblDaibikiShinainshizeiKingaku.Group = Nothing
    Me.lblDaibikiShinainshizeiKingaku.GuideText = Nothing
    Me.lblDaibikiShinainshizeiKingaku.Location = New System.Drawing.Point(202, 4141)
    Me.lblDaibikiShinainshizeiKingaku.Name = "lblDaibikiShinainshizeiKingaku"
    Me.lblDaibikiShinainshizeiKingaku.Size = New System.Drawing.Size(98, 13)
    Me.lblDaibikiShinainshizeiKingaku.TabIndex = 1030
    Me.lblDaibikiShinainshizeiKingaku.Text = "代引印紙税額:"
    Me.lblDaibikiShinainshizeiKingaku.Value = "代引印紙税額:"
    '
    'LabelEx325
    '
    Me.LabelEx325.AutoSize = True
    Me.LabelEx325.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx325.Group = Nothing
    Me.LabelEx325.GuideText = Nothing
    Me.LabelEx325.Location = New System.Drawing.Point(332, 4078)
    Me.LabelEx325.Name = "LabelEx325"
    Me.LabelEx325.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx325.TabIndex = 1026
    Me.LabelEx325.Text = "列目"
    Me.LabelEx325.Value = "列目"
    '
    'LabelEx326
    '
    Me.LabelEx326.AutoSize = True
    Me.LabelEx326.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx326.Group = Nothing
    Me.LabelEx326.GuideText = Nothing
    Me.LabelEx326.Location = New System.Drawing.Point(332, 4110)
    Me.LabelEx326.Name = "LabelEx326"
    Me.LabelEx326.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx326.TabIndex = 1028
    Me.LabelEx326.Text = "列目"
    Me.LabelEx326.Value = "列目"
    '
    'LabelEx327
    '
    Me.LabelEx327.AutoSize = True
    Me.LabelEx327.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx327.Group = Nothing
    Me.LabelEx327.GuideText = Nothing
    Me.LabelEx327.Location = New System.Drawing.Point(332, 4142)
    Me.LabelEx327.Name = "LabelEx327"
    Me.LabelEx327.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx327.TabIndex = 1027
    Me.LabelEx327.Text = "列目"
    Me.LabelEx327.Value = "列目"
    '
    'btnSyukaYmd
    '
    Me.btnSyukaYmd.Assembly = ""
    Me.btnSyukaYmd.CanCustomilze = True
    Me.btnSyukaYmd.Group = Nothing
    Me.btnSyukaYmd.GuideText = Nothing
    Me.btnSyukaYmd.Location = New System.Drawing.Point(680, 4011)
    Me.btnSyukaYmd.Method = ""
    Me.btnSyukaYmd.Name = "btnSyukaYmd"
    Me.btnSyukaYmd.Parameter = ""
    Me.btnSyukaYmd.Size = New System.Drawing.Size(26, 20)
    Me.btnSyukaYmd.TabIndex = 1020
    Me.btnSyukaYmd.TabStop = False
    Me.btnSyukaYmd.Text = "▼"
    Me.btnSyukaYmd.UseVisualStyleBackColor = True
    Me.btnSyukaYmd.Value = Nothing
    '
    'drpSyukaZonKbn
    '
    Me.drpSyukaZonKbn.BackColor = System.Drawing.Color.White
    Me.drpSyukaZonKbn.BgColor = System.Drawing.Color.White
    Me.drpSyukaZonKbn.CanCustomilze = True
    Me.drpSyukaZonKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.drpSyukaZonKbn.FocusColor = System.Drawing.Color.LightBlue
    Me.drpSyukaZonKbn.FormattingEnabled = True
    Me.drpSyukaZonKbn.Group = Nothing
    Me.drpSyukaZonKbn.GuideText = Nothing
    Me.drpSyukaZonKbn.IsRequired = False
    Me.drpSyukaZonKbn.KBN_NAME = "集荷時間帯区分"
    Me.drpSyukaZonKbn.Location = New System.Drawing.Point(607, 4044)
    Me.drpSyukaZonKbn.Name = "drpSyukaZonKbn"
    Me.drpSyukaZonKbn.Size = New System.Drawing.Size(150, 20)
    Me.drpSyukaZonKbn.TabIndex = 1019
    Me.drpSyukaZonKbn.Value = ""
    '
    'txtSyukaYmd
    '
    Me.txtSyukaYmd.AllowDrop = True
    Me.txtSyukaYmd.AllowSpace = False
    Me.txtSyukaYmd.BackColor = System.Drawing.Color.White
    Me.txtSyukaYmd.BgColor = System.Drawing.Color.White
    Me.txtSyukaYmd.CanCustomilze = True
    Me.txtSyukaYmd.FocusColor = System.Drawing.Color.LightBlue
    Me.txtSyukaYmd.Format = Nothing
    Me.txtSyukaYmd.Group = Nothing
    Me.txtSyukaYmd.GuideText = Nothing
    Me.txtSyukaYmd.HighLightText = True
    Me.txtSyukaYmd.IsRequired = False
    Me.txtSyukaYmd.LinkLabelControl = Nothing
    Me.txtSyukaYmd.Location = New System.Drawing.Point(303, 4011)
    Me.txtSyukaYmd.MaxLength = 4
    Me.txtSyukaYmd.Name = "txtSyukaYmd"
    Me.txtSyukaYmd.Size = New System.Drawing.Size(29, 19)
    Me.txtSyukaYmd.TabIndex = 1013
    Me.txtSyukaYmd.Tag = "9"
    Me.txtSyukaYmd.Value = ""
    '
    'txtSyukaZonKbn
    '
    Me.txtSyukaZonKbn.AllowDrop = True
    Me.txtSyukaZonKbn.AllowSpace = False
    Me.txtSyukaZonKbn.BackColor = System.Drawing.Color.White
    Me.txtSyukaZonKbn.BgColor = System.Drawing.Color.White
    Me.txtSyukaZonKbn.CanCustomilze = True
    Me.txtSyukaZonKbn.FocusColor = System.Drawing.Color.LightBlue
    Me.txtSyukaZonKbn.Format = Nothing
    Me.txtSyukaZonKbn.Group = Nothing
    Me.txtSyukaZonKbn.GuideText = Nothing
    Me.txtSyukaZonKbn.HighLightText = True
    Me.txtSyukaZonKbn.IsRequired = False
    Me.txtSyukaZonKbn.LinkLabelControl = Nothing
    Me.txtSyukaZonKbn.Location = New System.Drawing.Point(303, 4044)
    Me.txtSyukaZonKbn.MaxLength = 4
    Me.txtSyukaZonKbn.Name = "txtSyukaZonKbn"
    Me.txtSyukaZonKbn.Size = New System.Drawing.Size(29, 19)
    Me.txtSyukaZonKbn.TabIndex = 1015
    Me.txtSyukaZonKbn.Tag = "9"
    Me.txtSyukaZonKbn.Value = ""
    '
    'lblSyukaZonKbn
    '
    Me.lblSyukaZonKbn.AutoSize = True
    Me.lblSyukaZonKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSyukaZonKbn.Group = Nothing
    Me.lblSyukaZonKbn.GuideText = Nothing
    Me.lblSyukaZonKbn.Location = New System.Drawing.Point(188, 4046)
    Me.lblSyukaZonKbn.Name = "lblSyukaZonKbn"
    Me.lblSyukaZonKbn.Size = New System.Drawing.Size(112, 13)
    Me.lblSyukaZonKbn.TabIndex = 1009
    Me.lblSyukaZonKbn.Text = "集荷時間帯区分:"
    Me.lblSyukaZonKbn.Value = "集荷時間帯区分:"
    '
    'lblSyukaYmd
    '
    Me.lblSyukaYmd.AutoSize = True
    Me.lblSyukaYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSyukaYmd.Group = Nothing
    Me.lblSyukaYmd.GuideText = Nothing
    Me.lblSyukaYmd.Location = New System.Drawing.Point(230, 4013)
    Me.lblSyukaYmd.Name = "lblSyukaYmd"
    Me.lblSyukaYmd.Size = New System.Drawing.Size(70, 13)
    Me.lblSyukaYmd.TabIndex = 1012
    Me.lblSyukaYmd.Text = "集荷日付:"
    Me.lblSyukaYmd.Value = "集荷日付:"
    '
    'LabelEx312
    '
    Me.LabelEx312.AutoSize = True
    Me.LabelEx312.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx312.Group = Nothing
    Me.LabelEx312.GuideText = Nothing
    Me.LabelEx312.Location = New System.Drawing.Point(332, 4047)
    Me.LabelEx312.Name = "LabelEx312"
    Me.LabelEx312.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx312.TabIndex = 1007
    Me.LabelEx312.Text = "列目"
    Me.LabelEx312.Value = "列目"
    '
    'LabelEx310
    '
    Me.LabelEx310.AutoSize = True
    Me.LabelEx310.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx310.Group = Nothing
    Me.LabelEx310.GuideText = Nothing
    Me.LabelEx310.Location = New System.Drawing.Point(332, 4014)
    Me.LabelEx310.Name = "LabelEx310"
    Me.LabelEx310.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx310.TabIndex = 1005
    Me.LabelEx310.Text = "列目"
    Me.LabelEx310.Value = "列目"
    '
    'txtSakiLoginUserNmFix
    '
    Me.txtSakiLoginUserNmFix.AllowSpace = False
    Me.txtSakiLoginUserNmFix.BackColor = System.Drawing.Color.White
    Me.txtSakiLoginUserNmFix.BgColor = System.Drawing.Color.White
    Me.txtSakiLoginUserNmFix.CanCustomilze = True
    Me.txtSakiLoginUserNmFix.FocusColor = System.Drawing.Color.LightBlue
    Me.txtSakiLoginUserNmFix.Format = Nothing
    Me.txtSakiLoginUserNmFix.Group = Nothing
    Me.txtSakiLoginUserNmFix.GuideText = Nothing
    Me.txtSakiLoginUserNmFix.HighLightText = True
    Me.txtSakiLoginUserNmFix.IsRequired = False
    Me.txtSakiLoginUserNmFix.LinkLabelControl = Nothing
    Me.txtSakiLoginUserNmFix.Location = New System.Drawing.Point(607, 3959)
    Me.txtSakiLoginUserNmFix.Multiline = True
    Me.txtSakiLoginUserNmFix.Name = "txtSakiLoginUserNmFix"
    Me.txtSakiLoginUserNmFix.Size = New System.Drawing.Size(150, 38)
    Me.txtSakiLoginUserNmFix.TabIndex = 976
    Me.txtSakiLoginUserNmFix.Value = ""
    '
    'txtSakiLoginUserNm
    '
    Me.txtSakiLoginUserNm.AllowDrop = True
    Me.txtSakiLoginUserNm.AllowSpace = False
    Me.txtSakiLoginUserNm.BackColor = System.Drawing.Color.White
    Me.txtSakiLoginUserNm.BgColor = System.Drawing.Color.White
    Me.txtSakiLoginUserNm.CanCustomilze = True
    Me.txtSakiLoginUserNm.FocusColor = System.Drawing.Color.LightBlue
    Me.txtSakiLoginUserNm.Format = Nothing
    Me.txtSakiLoginUserNm.Group = Nothing
    Me.txtSakiLoginUserNm.GuideText = Nothing
    Me.txtSakiLoginUserNm.HighLightText = True
    Me.txtSakiLoginUserNm.IsRequired = False
    Me.txtSakiLoginUserNm.LinkLabelControl = Nothing
    Me.txtSakiLoginUserNm.Location = New System.Drawing.Point(303, 3969)
    Me.txtSakiLoginUserNm.MaxLength = 4
    Me.txtSakiLoginUserNm.Name = "txtSakiLoginUserNm"
    Me.txtSakiLoginUserNm.Size = New System.Drawing.Size(29, 19)
    Me.txtSakiLoginUserNm.TabIndex = 977
    Me.txtSakiLoginUserNm.Tag = "9"
    Me.txtSakiLoginUserNm.Value = ""
    '
    'lblSakiLoginUserNm
    '
    Me.lblSakiLoginUserNm.AutoSize = True
    Me.lblSakiLoginUserNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSakiLoginUserNm.Group = Nothing
    Me.lblSakiLoginUserNm.GuideText = Nothing
    Me.lblSakiLoginUserNm.Location = New System.Drawing.Point(104, 3972)
    Me.lblSakiLoginUserNm.Name = "lblSakiLoginUserNm"
    Me.lblSakiLoginUserNm.Size = New System.Drawing.Size(196, 13)
    Me.lblSakiLoginUserNm.TabIndex = 975
    Me.lblSakiLoginUserNm.Text = "出荷先ログインユーザー名称:"
    Me.lblSakiLoginUserNm.Value = "出荷先ログインユーザー名称:"
    '
    'LabelEx291
    '
    Me.LabelEx291.AutoSize = True
    Me.LabelEx291.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelEx291.Group = Nothing
    Me.LabelEx291.GuideText = Nothing
    Me.LabelEx291.Location = New System.Drawing.Point(332, 3972)
    Me.LabelEx291.Name = "LabelEx291"
    Me.LabelEx291.Size = New System.Drawing.Size(35, 13)
    Me.LabelEx291.TabIndex = 974
    Me.LabelEx291.Text = "列目"
    Me.LabelEx291.Value = "列目"
    '
    'txtFukurosyukaYmdFix
    '
    Me.txtFukurosyukaYmdFix.BackColor = System.Drawing.Color.White
    Me.txtFukurosyukaYmdFix.BgColor = System.Drawing.Color.White
    Me.txtFukurosyukaYmdFix.CanCustomilze = True
    Me.txtFukurosyukaYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.YYYYMMDD_BLANK_SPLIT
    Me.txtFukurosyukaYmdFix.FocusColor = System.Drawing.Color.LightBlue
    Me.txtFukurosyukaYmdFix.Format = Nothing
    Me.txtFukurosyukaYmdFix.Group = Nothing
    Me.txtFukurosyukaYmdFix.GuideText = Nothing
    Me.txtFukurosyukaYmdFix.HighLightText = True
    Me.txtFukurosyukaYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txtFukurosyukaYmdFix.IsRequired = False
    Me.txtFukurosyukaYmdFix.LinkLabelControl = Nothing
    Me.txtFukurosyukaYmdFix.Location = New System.Drawing.Point(607, 3928)
    Me.txtFukurosyukaYmdFix.MaxLength = 8
    Me.txtFukurosyukaYmdFix.Name = "txtFukurosyukaYmdFix"
    Me.txtFukurosyukaYmdFix.Size = New System.Drawing.Size(70, 19)
    Me.txtFukurosyukaYmdFix.TabIndex = 955
    Me.txtFukurosyukaYmdFix.Value = ""
    '
    'txtPlayYmdFix
    '
    Me.txtPlayYmdFix.BackColor = System.Drawing.Color.White
    Me.txtPlayYmdFix.BgColor = System.Drawing.Color.White
    Me.txtPlayYmdFix.CanCustomilze = True
    Me.txtPlayYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.YYYYMMDD_BLANK_SPLIT
    Me.txtPlayYmdFix.FocusColor = System.Drawing.Color.LightBlue
    Me.txtPlayYmdFix.Format = Nothing
    Me.txtPlayYmdFix.Group = Nothing
    Me.txtPlayYmdFix.GuideText = Nothing
    Me.txtPlayYmdFix.HighLightText = True
    Me.txtPlayYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txtPlayYmdFix.IsRequired = False
    Me.txtPlayYmdFix.LinkLabelControl = Nothing
    Me.txtPlayYmdFix.Location = New System.Drawing.Point(607, 3828)
    Me.txtPlayYmdFix.MaxLength = 8
    Me.txtPlayYmdFix.Name = "txtPlayYmdFix"
    Me.txtPlayYmdFix.Size = New System.Drawing.Size(70, 19)
    Me.txtPlayYmdFix.TabIndex = 954
    Me.txtPlayYmdFix.Value = ""
    '
    'btnFukurosyukaYmd
    '
    Me.btnFukurosyukaYmd.Assembly = ""
    Me.btnFukurosyukaYmd.CanCustomilze = True
    Me.btnFukurosyukaYmd.Group = Nothing
    Me.btnFukurosyukaYmd.GuideText = Nothing
    Me.btnFukurosyukaYmd.Location = New System.Drawing.Point(680, 3928)
    Me.btnFukurosyukaYmd.Method = ""
    Me.btnFukurosyukaYmd.Name = "btnFukurosyukaYmd"
    Me.btnFukurosyukaYmd.Parameter = ""
    Me.btnFukurosyukaYmd.Size = New System.Drawing.Size(26, 20)
    Me.btnFukurosyukaYmd.TabIndex = 947
    Me.btnFukurosyukaYmd.TabStop = False
    Me.btnFukurosyukaYmd.Text = "▼"
    Me.btnFukurosyukaYmd.UseVisualStyleBackColor = True
    Me.btnFukurosyukaYmd.Value = Nothing
    '
    'btnPlayYmd
    '
    Me.btnPlayYmd.Assembly = ""
    Me.btnPlayYmd.CanCustomilze = True
    Me.btnPlayYmd.Group = Nothing
    Me.btnPlayYmd.GuideText = Nothing
    Me.btnPlayYmd.Location = New System.Drawing.Point(680, 3828)

    End Sub

End Class
