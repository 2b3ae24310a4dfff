Partial Public Class UC420107M05P01V01_Shohin
    Inherits M05P01V01.UC420107M05P01V01_Base

    '''<summary>
    '''InitializeComponent メソッド
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'LabelEx30
        '
        Me.LabelEx30.Location = New System.Drawing.Point(25, 486)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx30.TabIndex = 1590
        Me.LabelEx30.Text = "14"
        Me.LabelEx30.Value = "14"
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx29.Group = Nothing
        Me.LabelEx29.GuideText = Nothing
        Me.LabelEx29.Location = New System.Drawing.Point(25, 452)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx29.TabIndex = 1589
        Me.LabelEx29.Text = "13"
        Me.LabelEx29.Value = "13"
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx28.Group = Nothing
        Me.LabelEx28.GuideText = Nothing
        Me.LabelEx28.Location = New System.Drawing.Point(25, 419)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx28.TabIndex = 1588
        Me.LabelEx28.Text = "12"
        Me.LabelEx28.Value = "12"
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx27.Group = Nothing
        Me.LabelEx27.GuideText = Nothing
        Me.LabelEx27.Location = New System.Drawing.Point(25, 385)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx27.TabIndex = 1587
        Me.LabelEx27.Text = "11"
        Me.LabelEx27.Value = "11"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx25.Group = Nothing
        Me.LabelEx25.GuideText = Nothing
        Me.LabelEx25.Location = New System.Drawing.Point(25, 350)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx25.TabIndex = 1586
        Me.LabelEx25.Text = "10"
        Me.LabelEx25.Value = "10"
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx23.Group = Nothing
        Me.LabelEx23.GuideText = Nothing
        Me.LabelEx23.Location = New System.Drawing.Point(25, 319)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx23.TabIndex = 1585
        Me.LabelEx23.Text = " 9"
        Me.LabelEx23.Value = " 9"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx21.Group = Nothing
        Me.LabelEx21.GuideText = Nothing
        Me.LabelEx21.Location = New System.Drawing.Point(25, 285)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx21.TabIndex = 1584
        Me.LabelEx21.Text = " 8"
        Me.LabelEx21.Value = " 8"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx19.Group = Nothing
        Me.LabelEx19.GuideText = Nothing
        Me.LabelEx19.Location = New System.Drawing.Point(25, 253)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx19.TabIndex = 1583
        Me.LabelEx19.Text = " 7"
        Me.LabelEx19.Value = " 7"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx18.Group = Nothing
        Me.LabelEx18.GuideText = Nothing
        Me.LabelEx18.Location = New System.Drawing.Point(25, 218)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx18.TabIndex = 1582
        Me.LabelEx18.Text = " 6"
        Me.LabelEx18.Value = " 6"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx15.Group = Nothing
        Me.LabelEx15.GuideText = Nothing
        Me.LabelEx15.Location = New System.Drawing.Point(25, 184)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx15.TabIndex = 1581
        Me.LabelEx15.Text = " 5"
        Me.LabelEx15.Value = " 5"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx5.Group = Nothing
        Me.LabelEx5.GuideText = Nothing
        Me.LabelEx5.Location = New System.Drawing.Point(25, 148)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx5.TabIndex = 1580
        Me.LabelEx5.Text = " 4"
        Me.LabelEx5.Value = " 4"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx4.Group = Nothing
        Me.LabelEx4.GuideText = Nothing
        Me.LabelEx4.Location = New System.Drawing.Point(25, 107)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx4.TabIndex = 1579
        Me.LabelEx4.Text = " 3"
        Me.LabelEx4.Value = " 3"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx3.Group = Nothing
        Me.LabelEx3.GuideText = Nothing
        Me.LabelEx3.Location = New System.Drawing.Point(25, 56)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx3.TabIndex = 1578
        Me.LabelEx3.Text = " 2"
        Me.LabelEx3.Value = " 2"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx1.Group = Nothing
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(25, 10)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx1.TabIndex = 1577
        Me.LabelEx1.Text = " 1"
        Me.LabelEx1.Value = " 1"
        '
        'DrpTaxRateKbn
        '
        Me.DrpTaxRateKbn.BackColor = System.Drawing.Color.White
        Me.DrpTaxRateKbn.BgColor = System.Drawing.Color.White
        Me.DrpTaxRateKbn.CanCustomilze = True
        Me.DrpTaxRateKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DrpTaxRateKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.DrpTaxRateKbn.FormattingEnabled = True
        Me.DrpTaxRateKbn.Group = Nothing
        Me.DrpTaxRateKbn.GuideText = Nothing
        Me.DrpTaxRateKbn.IsRequired = False
        Me.DrpTaxRateKbn.KBN_NAME = "消費税率区分"
        Me.DrpTaxRateKbn.Location = New System.Drawing.Point(623, 283)
        Me.DrpTaxRateKbn.Name = "DrpTaxRateKbn"
        Me.DrpTaxRateKbn.Size = New System.Drawing.Size(70, 20)
        Me.DrpTaxRateKbn.TabIndex = 106
        Me.DrpTaxRateKbn.Value = ""
        '
        'TxtTaxRateKbn
        '
        Me.TxtTaxRateKbn.AllowDrop = True
        Me.TxtTaxRateKbn.AllowSpace = False
        Me.TxtTaxRateKbn.BackColor = System.Drawing.Color.White
        Me.TxtTaxRateKbn.BgColor = System.Drawing.Color.White
        Me.TxtTaxRateKbn.CanCustomilze = True
        Me.TxtTaxRateKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.TxtTaxRateKbn.Format = Nothing
        Me.TxtTaxRateKbn.Group = Nothing
        Me.TxtTaxRateKbn.GuideText = Nothing
        Me.TxtTaxRateKbn.HighLightText = True
        Me.TxtTaxRateKbn.IsRequired = False
        Me.TxtTaxRateKbn.LinkLabelControl = Nothing
        Me.TxtTaxRateKbn.Location = New System.Drawing.Point(221, 283)
        Me.TxtTaxRateKbn.MaxLength = 4
        Me.TxtTaxRateKbn.Name = "TxtTaxRateKbn"
        Me.TxtTaxRateKbn.Size = New System.Drawing.Size(23, 19)
        Me.TxtTaxRateKbn.TabIndex = 105
        Me.TxtTaxRateKbn.Tag = "9"
        Me.TxtTaxRateKbn.Value = ""
        '
        'LblTaxRateKbn
        '
        Me.LblTaxRateKbn.AutoSize = True
        Me.LblTaxRateKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LblTaxRateKbn.Group = Nothing
        Me.LblTaxRateKbn.GuideText = Nothing
        Me.LblTaxRateKbn.Location = New System.Drawing.Point(124, 285)
        Me.LblTaxRateKbn.Name = "LblTaxRateKbn"
        Me.LblTaxRateKbn.Size = New System.Drawing.Size(79, 12)
        Me.LblTaxRateKbn.TabIndex = 1567
        Me.LblTaxRateKbn.Text = "消費税率区分:"
        Me.LblTaxRateKbn.Value = "消費税率区分:"
        '
        'LabelEx37
        '
        Me.LabelEx37.AutoSize = True
        Me.LabelEx37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LabelEx37.Group = Nothing
        Me.LabelEx37.GuideText = Nothing
        Me.LabelEx37.Location = New System.Drawing.Point(250, 286)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx37.TabIndex = 1566
        Me.LabelEx37.Text = "列目"
        Me.LabelEx37.Value = "列目"
        '
        'Panel52
        '
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Location = New System.Drawing.Point(16, 275)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(740, 1)
        Me.Panel52.TabIndex = 1565
        '
        'txtShohinBiko10Fix
        '
        Me.txtShohinBiko10Fix.AllowSpace = False
        Me.txtShohinBiko10Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko10Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko10Fix.CanCustomilze = True
        Me.txtShohinBiko10Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko10Fix.Format = Nothing
        Me.txtShohinBiko10Fix.Group = Nothing
        Me.txtShohinBiko10Fix.GuideText = Nothing
        Me.txtShohinBiko10Fix.HighLightText = True
        Me.txtShohinBiko10Fix.IsRequired = False
        Me.txtShohinBiko10Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko10Fix.Location = New System.Drawing.Point(625, 1132)
        Me.txtShohinBiko10Fix.Multiline = True
        Me.txtShohinBiko10Fix.Name = "txtShohinBiko10Fix"
        Me.txtShohinBiko10Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtShohinBiko10Fix.TabIndex = 264
        Me.txtShohinBiko10Fix.Value = ""
        '
        'txtShohinBiko10
        '
        Me.txtShohinBiko10.AllowDrop = True
        Me.txtShohinBiko10.AllowSpace = False
        Me.txtShohinBiko10.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko10.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko10.CanCustomilze = True
        Me.txtShohinBiko10.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko10.Format = Nothing
        Me.txtShohinBiko10.Group = Nothing
        Me.txtShohinBiko10.GuideText = Nothing
        Me.txtShohinBiko10.HighLightText = True
        Me.txtShohinBiko10.IsRequired = False
        Me.txtShohinBiko10.LinkLabelControl = Nothing
        Me.txtShohinBiko10.Location = New System.Drawing.Point(221, 1132)
        Me.txtShohinBiko10.Name = "txtShohinBiko10"
        Me.txtShohinBiko10.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinBiko10.TabIndex = 263
        Me.txtShohinBiko10.Tag = "9"
        Me.txtShohinBiko10.Value = ""
        '
        'lblShohinBiko10
        '
        Me.lblShohinBiko10.AutoSize = True
        Me.lblShohinBiko10.Group = Nothing
        Me.lblShohinBiko10.GuideText = Nothing
        Me.lblShohinBiko10.Location = New System.Drawing.Point(135, 1135)
        Me.lblShohinBiko10.Name = "lblShohinBiko10"
        Me.lblShohinBiko10.Size = New System.Drawing.Size(71, 12)
        Me.lblShohinBiko10.TabIndex = 262
        Me.lblShohinBiko10.Text = "商品備考１０:"
        Me.lblShohinBiko10.Value = "商品備考１０:"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Group = Nothing
        Me.LabelEx2.GuideText = Nothing
        Me.LabelEx2.Location = New System.Drawing.Point(250, 1135)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx2.TabIndex = 261
        Me.LabelEx2.Text = "列目"
        Me.LabelEx2.Value = "列目"
        '
        'txtShohinBiko09Fix
        '
        Me.txtShohinBiko09Fix.AllowSpace = False
        Me.txtShohinBiko09Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko09Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko09Fix.CanCustomilze = True
        Me.txtShohinBiko09Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko09Fix.Format = Nothing
        Me.txtShohinBiko09Fix.Group = Nothing
        Me.txtShohinBiko09Fix.GuideText = Nothing
        Me.txtShohinBiko09Fix.HighLightText = True
        Me.txtShohinBiko09Fix.IsRequired = False
        Me.txtShohinBiko09Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko09Fix.Location = New System.Drawing.Point(625, 1085)
        Me.txtShohinBiko09Fix.Multiline = True
        Me.txtShohinBiko09Fix.Name = "txtShohinBiko09Fix"
        Me.txtShohinBiko09Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtShohinBiko09Fix.TabIndex = 259
        Me.txtShohinBiko09Fix.Value = ""
        '
        'txtShohinBiko09
        '
        Me.txtShohinBiko09.AllowDrop = True
        Me.txtShohinBiko09.AllowSpace = False
        Me.txtShohinBiko09.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko09.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko09.CanCustomilze = True
        Me.txtShohinBiko09.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko09.Format = Nothing
        Me.txtShohinBiko09.Group = Nothing
        Me.txtShohinBiko09.GuideText = Nothing
        Me.txtShohinBiko09.HighLightText = True
        Me.txtShohinBiko09.IsRequired = False
        Me.txtShohinBiko09.LinkLabelControl = Nothing
        Me.txtShohinBiko09.Location = New System.Drawing.Point(221, 1085)
        Me.txtShohinBiko09.Name = "txtShohinBiko09"
        Me.txtShohinBiko09.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinBiko09.TabIndex = 258
        Me.txtShohinBiko09.Tag = "9"
        Me.txtShohinBiko09.Value = ""
        '
        'lblShohinBiko09
        '
        Me.lblShohinBiko09.AutoSize = True
        Me.lblShohinBiko09.Group = Nothing
        Me.lblShohinBiko09.GuideText = Nothing
        Me.lblShohinBiko09.Location = New System.Drawing.Point(135, 1088)
        Me.lblShohinBiko09.Name = "lblShohinBiko09"
        Me.lblShohinBiko09.Size = New System.Drawing.Size(71, 12)
        Me.lblShohinBiko09.TabIndex = 257
        Me.lblShohinBiko09.Text = "商品備考０９:"
        Me.lblShohinBiko09.Value = "商品備考０９:"
        '
        'LabelEx68
        '
        Me.LabelEx68.AutoSize = True
        Me.LabelEx68.Group = Nothing
        Me.LabelEx68.GuideText = Nothing
        Me.LabelEx68.Location = New System.Drawing.Point(250, 1088)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx68.TabIndex = 256
        Me.LabelEx68.Text = "列目"
        Me.LabelEx68.Value = "列目"
        '
        'Panel46
        '
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Location = New System.Drawing.Point(16, 1123)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(740, 1)
        Me.Panel46.TabIndex = 255
        '
        'txtShohinBiko08Fix
        '
        Me.txtShohinBiko08Fix.AllowSpace = False
        Me.txtShohinBiko08Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko08Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko08Fix.CanCustomilze = True
        Me.txtShohinBiko08Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko08Fix.Format = Nothing
        Me.txtShohinBiko08Fix.Group = Nothing
        Me.txtShohinBiko08Fix.GuideText = Nothing
        Me.txtShohinBiko08Fix.HighLightText = True
        Me.txtShohinBiko08Fix.IsRequired = False
        Me.txtShohinBiko08Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko08Fix.Location = New System.Drawing.Point(625, 1039)
        Me.txtShohinBiko08Fix.Multiline = True
        Me.txtShohinBiko08Fix.Name = "txtShohinBiko08Fix"
        Me.txtShohinBiko08Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtShohinBiko08Fix.TabIndex = 254
        Me.txtShohinBiko08Fix.Value = ""
        '
        'txtShohinBiko08
        '
        Me.txtShohinBiko08.AllowDrop = True
        Me.txtShohinBiko08.AllowSpace = False
        Me.txtShohinBiko08.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko08.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko08.CanCustomilze = True
        Me.txtShohinBiko08.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko08.Format = Nothing
        Me.txtShohinBiko08.Group = Nothing
        Me.txtShohinBiko08.GuideText = Nothing
        Me.txtShohinBiko08.HighLightText = True
        Me.txtShohinBiko08.IsRequired = False
        Me.txtShohinBiko08.LinkLabelControl = Nothing
        Me.txtShohinBiko08.Location = New System.Drawing.Point(221, 1039)
        Me.txtShohinBiko08.Name = "txtShohinBiko08"
        Me.txtShohinBiko08.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinBiko08.TabIndex = 253
        Me.txtShohinBiko08.Tag = "9"
        Me.txtShohinBiko08.Value = ""
        '
        'lblShohinBiko08
        '
        Me.lblShohinBiko08.AutoSize = True
        Me.lblShohinBiko08.Group = Nothing
        Me.lblShohinBiko08.GuideText = Nothing
        Me.lblShohinBiko08.Location = New System.Drawing.Point(135, 1042)
        Me.lblShohinBiko08.Name = "lblShohinBiko08"
        Me.lblShohinBiko08.Size = New System.Drawing.Size(71, 12)
        Me.lblShohinBiko08.TabIndex = 252
        Me.lblShohinBiko08.Text = "商品備考０８:"
        Me.lblShohinBiko08.Value = "商品備考０８:"
        '
        'LabelEx60
        '
        Me.LabelEx60.AutoSize = True
        Me.LabelEx60.Group = Nothing
        Me.LabelEx60.GuideText = Nothing
        Me.LabelEx60.Location = New System.Drawing.Point(250, 1042)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx60.TabIndex = 251
        Me.LabelEx60.Text = "列目"
        Me.LabelEx60.Value = "列目"
        '
        'Panel42
        '
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Location = New System.Drawing.Point(16, 1078)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(740, 1)
        Me.Panel42.TabIndex = 250
        '
        'txtShohinBiko07Fix
        '
        Me.txtShohinBiko07Fix.AllowSpace = False
        Me.txtShohinBiko07Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko07Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko07Fix.CanCustomilze = True
        Me.txtShohinBiko07Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko07Fix.Format = Nothing
        Me.txtShohinBiko07Fix.Group = Nothing
        Me.txtShohinBiko07Fix.GuideText = Nothing
        Me.txtShohinBiko07Fix.HighLightText = True
        Me.txtShohinBiko07Fix.IsRequired = False
        Me.txtShohinBiko07Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko07Fix.Location = New System.Drawing.Point(625, 993)
        Me.txtShohinBiko07Fix.Multiline = True
        Me.txtShohinBiko07Fix.Name = "txtShohinBiko07Fix"
        Me.txtShohinBiko07Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtShohinBiko07Fix.TabIndex = 249
        Me.txtShohinBiko07Fix.Value = ""
        '
        'txtShohinBiko07
        '
        Me.txtShohinBiko07.AllowDrop = True
        Me.txtShohinBiko07.AllowSpace = False
        Me.txtShohinBiko07.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko07.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko07.CanCustomilze = True
        Me.txtShohinBiko07.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko07.Format = Nothing
        Me.txtShohinBiko07.Group = Nothing
        Me.txtShohinBiko07.GuideText = Nothing
        Me.txtShohinBiko07.HighLightText = True
        Me.txtShohinBiko07.IsRequired = False
        Me.txtShohinBiko07.LinkLabelControl = Nothing
        Me.txtShohinBiko07.Location = New System.Drawing.Point(221, 993)
        Me.txtShohinBiko07.Name = "txtShohinBiko07"
        Me.txtShohinBiko07.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinBiko07.TabIndex = 248
        Me.txtShohinBiko07.Tag = "9"
        Me.txtShohinBiko07.Value = ""
        '
        'lblShohinBiko07
        '
        Me.lblShohinBiko07.AutoSize = True
        Me.lblShohinBiko07.Group = Nothing
        Me.lblShohinBiko07.GuideText = Nothing
        Me.lblShohinBiko07.Location = New System.Drawing.Point(135, 996)
        Me.lblShohinBiko07.Name = "lblShohinBiko07"
        Me.lblShohinBiko07.Size = New System.Drawing.Size(71, 12)
        Me.lblShohinBiko07.TabIndex = 247
        Me.lblShohinBiko07.Text = "商品備考０７:"
        Me.lblShohinBiko07.Value = "商品備考０７:"
        '
        'LabelEx62
        '
        Me.LabelEx62.AutoSize = True
        Me.LabelEx62.Group = Nothing
        Me.LabelEx62.GuideText = Nothing
        Me.LabelEx62.Location = New System.Drawing.Point(250, 996)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx62.TabIndex = 246
        Me.LabelEx62.Text = "列目"
        Me.LabelEx62.Value = "列目"
        '
        'Panel43
        '
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Location = New System.Drawing.Point(16, 1031)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(740, 1)
        Me.Panel43.TabIndex = 245
        '
        'txtShohinBiko06Fix
        '
        Me.txtShohinBiko06Fix.AllowSpace = False
        Me.txtShohinBiko06Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko06Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko06Fix.CanCustomilze = True
        Me.txtShohinBiko06Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko06Fix.Format = Nothing
        Me.txtShohinBiko06Fix.Group = Nothing
        Me.txtShohinBiko06Fix.GuideText = Nothing
        Me.txtShohinBiko06Fix.HighLightText = True
        Me.txtShohinBiko06Fix.IsRequired = False
        Me.txtShohinBiko06Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko06Fix.Location = New System.Drawing.Point(625, 946)
        Me.txtShohinBiko06Fix.Multiline = True
        Me.txtShohinBiko06Fix.Name = "txtShohinBiko06Fix"
        Me.txtShohinBiko06Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtShohinBiko06Fix.TabIndex = 244
        Me.txtShohinBiko06Fix.Value = ""
        '
        'txtShohinBiko06
        '
        Me.txtShohinBiko06.AllowDrop = True
        Me.txtShohinBiko06.AllowSpace = False
        Me.txtShohinBiko06.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko06.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko06.CanCustomilze = True
        Me.txtShohinBiko06.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko06.Format = Nothing
        Me.txtShohinBiko06.Group = Nothing
        Me.txtShohinBiko06.GuideText = Nothing
        Me.txtShohinBiko06.HighLightText = True
        Me.txtShohinBiko06.IsRequired = False
        Me.txtShohinBiko06.LinkLabelControl = Nothing
        Me.txtShohinBiko06.Location = New System.Drawing.Point(221, 946)
        Me.txtShohinBiko06.Name = "txtShohinBiko06"
        Me.txtShohinBiko06.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinBiko06.TabIndex = 243
        Me.txtShohinBiko06.Tag = "9"
        Me.txtShohinBiko06.Value = ""
        '
        'lblShohinBiko06
        '
        Me.lblShohinBiko06.AutoSize = True
        Me.lblShohinBiko06.Group = Nothing
        Me.lblShohinBiko06.GuideText = Nothing
        Me.lblShohinBiko06.Location = New System.Drawing.Point(135, 949)
        Me.lblShohinBiko06.Name = "lblShohinBiko06"
        Me.lblShohinBiko06.Size = New System.Drawing.Size(71, 12)
        Me.lblShohinBiko06.TabIndex = 242
        Me.lblShohinBiko06.Text = "商品備考０６:"
        Me.lblShohinBiko06.Value = "商品備考０６:"
        '
        'LabelEx64
        '
        Me.LabelEx64.AutoSize = True
        Me.LabelEx64.Group = Nothing
        Me.LabelEx64.GuideText = Nothing
        Me.LabelEx64.Location = New System.Drawing.Point(250, 949)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx64.TabIndex = 241
        Me.LabelEx64.Text = "列目"
        Me.LabelEx64.Value = "列目"
        '
        'Panel44
        '
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Location = New System.Drawing.Point(16, 985)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(740, 1)
        Me.Panel44.TabIndex = 240
        '
        'txtShohinBiko05Fix
        '
        Me.txtShohinBiko05Fix.AllowSpace = False
        Me.txtShohinBiko05Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko05Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko05Fix.CanCustomilze = True
        Me.txtShohinBiko05Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko05Fix.Format = Nothing
        Me.txtShohinBiko05Fix.Group = Nothing
        Me.txtShohinBiko05Fix.GuideText = Nothing
        Me.txtShohinBiko05Fix.HighLightText = True
        Me.txtShohinBiko05Fix.IsRequired = False
        Me.txtShohinBiko05Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko05Fix.Location = New System.Drawing.Point(625, 900)
        Me.txtShohinBiko05Fix.Multiline = True
        Me.txtShohinBiko05Fix.Name = "txtShohinBiko05Fix"
        Me.txtShohinBiko05Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtShohinBiko05Fix.TabIndex = 239
        Me.txtShohinBiko05Fix.Value = ""
        '
        'txtShohinBiko05
        '
        Me.txtShohinBiko05.AllowDrop = True
        Me.txtShohinBiko05.AllowSpace = False
        Me.txtShohinBiko05.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko05.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko05.CanCustomilze = True
        Me.txtShohinBiko05.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko05.Format = Nothing
        Me.txtShohinBiko05.Group = Nothing
        Me.txtShohinBiko05.GuideText = Nothing
        Me.txtShohinBiko05.HighLightText = True
        Me.txtShohinBiko05.IsRequired = False
        Me.txtShohinBiko05.LinkLabelControl = Nothing
        Me.txtShohinBiko05.Location = New System.Drawing.Point(221, 900)
        Me.txtShohinBiko05.Name = "txtShohinBiko05"
        Me.txtShohinBiko05.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinBiko05.TabIndex = 238
        Me.txtShohinBiko05.Tag = "9"
        Me.txtShohinBiko05.Value = ""
        '
        'lblShohinBiko05
        '
        Me.lblShohinBiko05.AutoSize = True
        Me.lblShohinBiko05.Group = Nothing
        Me.lblShohinBiko05.GuideText = Nothing
        Me.lblShohinBiko05.Location = New System.Drawing.Point(135, 903)
        Me.lblShohinBiko05.Name = "lblShohinBiko05"
        Me.lblShohinBiko05.Size = New System.Drawing.Size(71, 12)
        Me.lblShohinBiko05.TabIndex = 237
        Me.lblShohinBiko05.Text = "商品備考０５:"
        Me.lblShohinBiko05.Value = "商品備考０５:"
        '
        'LabelEx66
        '
        Me.LabelEx66.AutoSize = True
        Me.LabelEx66.Group = Nothing
        Me.LabelEx66.GuideText = Nothing
        Me.LabelEx66.Location = New System.Drawing.Point(250, 903)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx66.TabIndex = 236
        Me.LabelEx66.Text = "列目"
        Me.LabelEx66.Value = "列目"
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Location = New System.Drawing.Point(16, 938)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(740, 1)
        Me.Panel45.TabIndex = 235
        '
        'txtShohinBiko04Fix
        '
        Me.txtShohinBiko04Fix.AllowSpace = False
        Me.txtShohinBiko04Fix.BackColor = System.Drawing.Color.White
    End Sub

End Class
