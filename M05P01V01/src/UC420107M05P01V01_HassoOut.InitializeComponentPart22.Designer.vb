Imports jp.pelrora.LabelPrintClient.M05P01V01
Namespace Global.jp.pelrora.LabelPrintClient.M05P01V01
Partial Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.txtSyoriNoFix.Location = New System.Drawing.Point(608, 267)
        Me.txtSyoriNoFix.Name = "txtSyoriNoFix"
        Me.txtSyoriNoFix.Size = New System.Drawing.Size(75, 19)
        Me.txtSyoriNoFix.TabIndex = 262
        Me.txtSyoriNoFix.Value = ""
        Me.txtDaihyoTsuisekiNoFix.AllowSpace = False
        Me.txtDaihyoTsuisekiNoFix.BackColor = System.Drawing.Color.White
        Me.txtDaihyoTsuisekiNoFix.BgColor = System.Drawing.Color.White
        Me.txtDaihyoTsuisekiNoFix.CanCustomilze = True
        Me.txtDaihyoTsuisekiNoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaihyoTsuisekiNoFix.Format = Nothing
        Me.txtDaihyoTsuisekiNoFix.Group = Nothing
        Me.txtDaihyoTsuisekiNoFix.GuideText = Nothing
        Me.txtDaihyoTsuisekiNoFix.HighLightText = True
        Me.txtDaihyoTsuisekiNoFix.IsRequired = False
        Me.txtDaihyoTsuisekiNoFix.LinkLabelControl = Nothing
        Me.txtDaihyoTsuisekiNoFix.Location = New System.Drawing.Point(608, 363)
        Me.txtDaihyoTsuisekiNoFix.Name = "txtDaihyoTsuisekiNoFix"
        Me.txtDaihyoTsuisekiNoFix.Size = New System.Drawing.Size(138, 19)
        Me.txtDaihyoTsuisekiNoFix.TabIndex = 261
        Me.txtDaihyoTsuisekiNoFix.Value = ""
        Me.txtTsuisekiNoFix.AllowSpace = False
        Me.txtTsuisekiNoFix.BackColor = System.Drawing.Color.White
        Me.txtTsuisekiNoFix.BgColor = System.Drawing.Color.White
        Me.txtTsuisekiNoFix.CanCustomilze = True
        Me.txtTsuisekiNoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTsuisekiNoFix.Format = Nothing
        Me.txtTsuisekiNoFix.Group = Nothing
        Me.txtTsuisekiNoFix.GuideText = Nothing
        Me.txtTsuisekiNoFix.HighLightText = True
        Me.txtTsuisekiNoFix.IsRequired = False
        Me.txtTsuisekiNoFix.LinkLabelControl = Nothing
        Me.txtTsuisekiNoFix.Location = New System.Drawing.Point(608, 331)
        Me.txtTsuisekiNoFix.Name = "txtTsuisekiNoFix"
        Me.txtTsuisekiNoFix.Size = New System.Drawing.Size(138, 19)
        Me.txtTsuisekiNoFix.TabIndex = 264
        Me.txtTsuisekiNoFix.Value = ""
        Me.txtOkyakusamaKanriNoFix.AllowSpace = False
        Me.txtOkyakusamaKanriNoFix.BackColor = System.Drawing.Color.White
        Me.txtOkyakusamaKanriNoFix.BgColor = System.Drawing.Color.White
        Me.txtOkyakusamaKanriNoFix.CanCustomilze = True
        Me.txtOkyakusamaKanriNoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOkyakusamaKanriNoFix.Format = Nothing
        Me.txtOkyakusamaKanriNoFix.Group = Nothing
        Me.txtOkyakusamaKanriNoFix.GuideText = Nothing
        Me.txtOkyakusamaKanriNoFix.HighLightText = True
        Me.txtOkyakusamaKanriNoFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOkyakusamaKanriNoFix.IsRequired = False
        Me.txtOkyakusamaKanriNoFix.LinkLabelControl = Nothing
        Me.txtOkyakusamaKanriNoFix.Location = New System.Drawing.Point(608, 299)
        Me.txtOkyakusamaKanriNoFix.Name = "txtOkyakusamaKanriNoFix"
        Me.txtOkyakusamaKanriNoFix.Size = New System.Drawing.Size(138, 19)
        Me.txtOkyakusamaKanriNoFix.TabIndex = 257
        Me.txtOkyakusamaKanriNoFix.Value = ""
        '
        'txtSyoriNo
        '
        Me.txtSyoriNo.AllowDrop = True
        Me.txtSyoriNo.AllowSpace = False
        Me.txtSyoriNo.BackColor = System.Drawing.Color.White
        Me.txtSyoriNo.BgColor = System.Drawing.Color.White
        Me.txtSyoriNo.CanCustomilze = True
        Me.txtSyoriNo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyoriNo.Format = Nothing
        Me.txtSyoriNo.Group = Nothing
        Me.txtSyoriNo.GuideText = Nothing
        Me.txtSyoriNo.HighLightText = True
        Me.txtSyoriNo.IsRequired = False
        Me.txtSyoriNo.LinkLabelControl = Nothing
        Me.txtSyoriNo.Location = New System.Drawing.Point(303, 267)
        Me.txtSyoriNo.MaxLength = 4
        Me.txtSyoriNo.Name = "txtSyoriNo"
        Me.txtSyoriNo.Size = New System.Drawing.Size(29, 19)
        Me.txtSyoriNo.TabIndex = 260
        Me.txtSyoriNo.Tag = "9"
        Me.txtSyoriNo.Value = ""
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
        Me.txtDaihyoTsuisekiNo.Group = Nothing
        Me.txtDaihyoTsuisekiNo.GuideText = Nothing
        Me.txtDaihyoTsuisekiNo.HighLightText = True
        Me.txtDaihyoTsuisekiNo.IsRequired = False
        Me.txtDaihyoTsuisekiNo.LinkLabelControl = Nothing
        Me.txtDaihyoTsuisekiNo.Location = New System.Drawing.Point(303, 363)
        Me.txtDaihyoTsuisekiNo.MaxLength = 4
        Me.txtDaihyoTsuisekiNo.Name = "txtDaihyoTsuisekiNo"
        Me.txtDaihyoTsuisekiNo.Size = New System.Drawing.Size(29, 19)
        Me.txtDaihyoTsuisekiNo.TabIndex = 259
        Me.txtDaihyoTsuisekiNo.Tag = "9"
        Me.txtDaihyoTsuisekiNo.Value = ""
        '
        'txtHassouYmd
        '
        Me.txtHassouYmd.AllowDrop = True
        Me.txtHassouYmd.AllowSpace = False
        Me.txtHassouYmd.BackColor = System.Drawing.Color.White
        Me.txtHassouYmd.BgColor = System.Drawing.Color.White
        Me.txtHassouYmd.CanCustomilze = True
        Me.txtHassouYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHassouYmd.Format = Nothing
        Me.txtHassouYmd.Group = Nothing
        Me.txtHassouYmd.GuideText = Nothing
        Me.txtHassouYmd.HighLightText = True
        Me.txtHassouYmd.IsRequired = False
        Me.txtHassouYmd.LinkLabelControl = Nothing
        Me.txtHassouYmd.Location = New System.Drawing.Point(303, 491)
        Me.txtHassouYmd.MaxLength = 4
        Me.txtHassouYmd.Name = "txtHassouYmd"
        Me.txtHassouYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtHassouYmd.TabIndex = 265
        Me.txtHassouYmd.Tag = "9"
        Me.txtHassouYmd.Value = ""
        '
        'txtHaisoyoteiddYmd
        '
        Me.txtHaisoyoteiddYmd.AllowDrop = True
        Me.txtHaisoyoteiddYmd.AllowSpace = False
        Me.txtHaisoyoteiddYmd.BackColor = System.Drawing.Color.White
        Me.txtHaisoyoteiddYmd.BgColor = System.Drawing.Color.White
        Me.txtHaisoyoteiddYmd.CanCustomilze = True
        Me.txtHaisoyoteiddYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaisoyoteiddYmd.Format = Nothing
        Me.txtHaisoyoteiddYmd.Group = Nothing
        Me.txtHaisoyoteiddYmd.GuideText = Nothing
        Me.txtHaisoyoteiddYmd.HighLightText = True
        Me.txtHaisoyoteiddYmd.IsRequired = False
        Me.txtHaisoyoteiddYmd.LinkLabelControl = Nothing
        Me.txtHaisoyoteiddYmd.Location = New System.Drawing.Point(303, 427)
        Me.txtHaisoyoteiddYmd.MaxLength = 4
        Me.txtHaisoyoteiddYmd.Name = "txtHaisoyoteiddYmd"
        Me.txtHaisoyoteiddYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtHaisoyoteiddYmd.TabIndex = 271
        Me.txtHaisoyoteiddYmd.Tag = "9"
        Me.txtHaisoyoteiddYmd.Value = ""
        '
        'txtHaisoyoteitimeKbn
        '
        Me.txtHaisoyoteitimeKbn.AllowDrop = True
        Me.txtHaisoyoteitimeKbn.AllowSpace = False
        Me.txtHaisoyoteitimeKbn.BackColor = System.Drawing.Color.White
        Me.txtHaisoyoteitimeKbn.BgColor = System.Drawing.Color.White
        Me.txtHaisoyoteitimeKbn.CanCustomilze = True
        Me.txtHaisoyoteitimeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaisoyoteitimeKbn.Format = Nothing
        Me.txtHaisoyoteitimeKbn.Group = Nothing
        Me.txtHaisoyoteitimeKbn.GuideText = Nothing
        Me.txtHaisoyoteitimeKbn.HighLightText = True
        Me.txtHaisoyoteitimeKbn.IsRequired = False
        Me.txtHaisoyoteitimeKbn.LinkLabelControl = Nothing
        Me.txtHaisoyoteitimeKbn.Location = New System.Drawing.Point(303, 459)
        Me.txtHaisoyoteitimeKbn.MaxLength = 4
        Me.txtHaisoyoteitimeKbn.Name = "txtHaisoyoteitimeKbn"
        Me.txtHaisoyoteitimeKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtHaisoyoteitimeKbn.TabIndex = 270
        Me.txtHaisoyoteitimeKbn.Tag = "9"
        Me.txtHaisoyoteitimeKbn.Value = ""
        '
        'txtSyukkaKigenYmd
        '
        Me.txtSyukkaKigenYmd.AllowDrop = True
        Me.txtSyukkaKigenYmd.AllowSpace = False
        Me.txtSyukkaKigenYmd.BackColor = System.Drawing.Color.White
        Me.txtSyukkaKigenYmd.BgColor = System.Drawing.Color.White
        Me.txtSyukkaKigenYmd.CanCustomilze = True
        Me.txtSyukkaKigenYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukkaKigenYmd.Format = Nothing
        Me.txtSyukkaKigenYmd.Group = Nothing
        Me.txtSyukkaKigenYmd.GuideText = Nothing
        Me.txtSyukkaKigenYmd.HighLightText = True
        Me.txtSyukkaKigenYmd.IsRequired = False
        Me.txtSyukkaKigenYmd.LinkLabelControl = Nothing
        Me.txtSyukkaKigenYmd.Location = New System.Drawing.Point(303, 523)
        Me.txtSyukkaKigenYmd.MaxLength = 4
        Me.txtSyukkaKigenYmd.Name = "txtSyukkaKigenYmd"
        Me.txtSyukkaKigenYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukkaKigenYmd.TabIndex = 273
        Me.txtSyukkaKigenYmd.Tag = "9"
        Me.txtSyukkaKigenYmd.Value = ""
        '
        'txtUketsukeYmd
        '
        Me.txtUketsukeYmd.AllowDrop = True
        Me.txtUketsukeYmd.AllowSpace = False
        Me.txtUketsukeYmd.BackColor = System.Drawing.Color.White
        Me.txtUketsukeYmd.BgColor = System.Drawing.Color.White
        Me.txtUketsukeYmd.CanCustomilze = True
        Me.txtUketsukeYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtUketsukeYmd.Format = Nothing
        Me.txtUketsukeYmd.Group = Nothing
        Me.txtUketsukeYmd.GuideText = Nothing
        Me.txtUketsukeYmd.HighLightText = True
        Me.txtUketsukeYmd.IsRequired = False
        Me.txtUketsukeYmd.LinkLabelControl = Nothing
        Me.txtUketsukeYmd.Location = New System.Drawing.Point(303, 395)
        Me.txtUketsukeYmd.MaxLength = 4
        Me.txtUketsukeYmd.Name = "txtUketsukeYmd"
        Me.txtUketsukeYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtUketsukeYmd.TabIndex = 267
        Me.txtUketsukeYmd.Tag = "9"
        Me.txtUketsukeYmd.Value = ""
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
        Me.txtTsuisekiNo.Group = Nothing
        Me.txtTsuisekiNo.GuideText = Nothing
        Me.txtTsuisekiNo.HighLightText = True
        Me.txtTsuisekiNo.IsRequired = False
        Me.txtTsuisekiNo.LinkLabelControl = Nothing
        Me.txtTsuisekiNo.Location = New System.Drawing.Point(303, 331)
        Me.txtTsuisekiNo.MaxLength = 4
        Me.txtTsuisekiNo.Name = "txtTsuisekiNo"
        Me.txtTsuisekiNo.Size = New System.Drawing.Size(29, 19)
        Me.txtTsuisekiNo.TabIndex = 269
        Me.txtTsuisekiNo.Tag = "9"
        Me.txtTsuisekiNo.Value = ""
        '
        'lblSyoriNo
        '
        Me.lblSyoriNo.AutoSize = True
        Me.lblSyoriNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyoriNo.Group = Nothing
        Me.lblSyoriNo.GuideText = Nothing
        Me.lblSyoriNo.Location = New System.Drawing.Point(229, 269)
        Me.lblSyoriNo.Name = "lblSyoriNo"
        Me.lblSyoriNo.Size = New System.Drawing.Size(70, 13)
        Me.lblSyoriNo.TabIndex = 254
        Me.lblSyoriNo.Text = "処理番号:"
        Me.lblSyoriNo.Value = "処理番号:"
        '
        'lblHassouYmd
        '
        Me.lblHassouYmd.AutoSize = True
        Me.lblHassouYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHassouYmd.Group = Nothing
        Me.lblHassouYmd.GuideText = Nothing
        Me.lblHassouYmd.Location = New System.Drawing.Point(243, 493)
        Me.lblHassouYmd.Name = "lblHassouYmd"
        Me.lblHassouYmd.Size = New System.Drawing.Size(56, 13)
        Me.lblHassouYmd.TabIndex = 255
        Me.lblHassouYmd.Text = "発送日:"
        Me.lblHassouYmd.Value = "発送日:"
        '
        'lblHaisoyoteiddYmd
        '
        Me.lblHaisoyoteiddYmd.AutoSize = True
        Me.lblHaisoyoteiddYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaisoyoteiddYmd.Group = Nothing
        Me.lblHaisoyoteiddYmd.GuideText = Nothing
        Me.lblHaisoyoteiddYmd.Location = New System.Drawing.Point(215, 429)
        Me.lblHaisoyoteiddYmd.Name = "lblHaisoyoteiddYmd"
        Me.lblHaisoyoteiddYmd.Size = New System.Drawing.Size(84, 13)
        Me.lblHaisoyoteiddYmd.TabIndex = 256
        Me.lblHaisoyoteiddYmd.Text = "発送予定日:"
        Me.lblHaisoyoteiddYmd.Value = "発送予定日:"
        '
        'lblHaisoyoteitimeKbn
        '
        Me.lblHaisoyoteitimeKbn.AutoSize = True
        Me.lblHaisoyoteitimeKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaisoyoteitimeKbn.Group = Nothing
        Me.lblHaisoyoteitimeKbn.GuideText = Nothing
        Me.lblHaisoyoteitimeKbn.Location = New System.Drawing.Point(173, 461)
        Me.lblHaisoyoteitimeKbn.Name = "lblHaisoyoteitimeKbn"
        Me.lblHaisoyoteitimeKbn.Size = New System.Drawing.Size(126, 13)
        Me.lblHaisoyoteitimeKbn.TabIndex = 253
        Me.lblHaisoyoteitimeKbn.Text = "発送予定時間区分:"
        Me.lblHaisoyoteitimeKbn.Value = "発送予定時間区分:"
        '
        'lblSyukkaKigenYmd
        '
        Me.lblSyukkaKigenYmd.AutoSize = True
        Me.lblSyukkaKigenYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukkaKigenYmd.Group = Nothing
        Me.lblSyukkaKigenYmd.GuideText = Nothing
        Me.lblSyukkaKigenYmd.Location = New System.Drawing.Point(215, 525)
        Me.lblSyukkaKigenYmd.Name = "lblSyukkaKigenYmd"
        Me.lblSyukkaKigenYmd.Size = New System.Drawing.Size(84, 13)
        Me.lblSyukkaKigenYmd.TabIndex = 248
        Me.lblSyukkaKigenYmd.Text = "出荷期限日:"
        Me.lblSyukkaKigenYmd.Value = "出荷期限日:"
        '
        'lblDaihyoTsuisekiNo
        '
        Me.lblDaihyoTsuisekiNo.AutoSize = True
        Me.lblDaihyoTsuisekiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoTsuisekiNo.Group = Nothing
        Me.lblDaihyoTsuisekiNo.GuideText = Nothing
        Me.lblDaihyoTsuisekiNo.Location = New System.Drawing.Point(144, 365)
        Me.lblDaihyoTsuisekiNo.Name = "lblDaihyoTsuisekiNo"
        Me.lblDaihyoTsuisekiNo.Size = New System.Drawing.Size(154, 13)
        Me.lblDaihyoTsuisekiNo.TabIndex = 247
        Me.lblDaihyoTsuisekiNo.Text = "代表お問い合わせ番号:"
        Me.lblDaihyoTsuisekiNo.Value = "代表お問い合わせ番号:"
        '
        'lblUketsukeYmd
        '
        Me.lblUketsukeYmd.AutoSize = True
        Me.lblUketsukeYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUketsukeYmd.Group = Nothing
        Me.lblUketsukeYmd.GuideText = Nothing
        Me.lblUketsukeYmd.Location = New System.Drawing.Point(242, 397)
        Me.lblUketsukeYmd.Name = "lblUketsukeYmd"
        Me.lblUketsukeYmd.Size = New System.Drawing.Size(56, 13)
        Me.lblUketsukeYmd.TabIndex = 246
        Me.lblUketsukeYmd.Text = "受付日:"
        Me.lblUketsukeYmd.Value = "受付日:"
        '
        'lblTsuisekiNo
        '
        Me.lblTsuisekiNo.AutoSize = True
        Me.lblTsuisekiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuisekiNo.Group = Nothing
        Me.lblTsuisekiNo.GuideText = Nothing
        Me.lblTsuisekiNo.Location = New System.Drawing.Point(172, 333)
        Me.lblTsuisekiNo.Name = "lblTsuisekiNo"
        Me.lblTsuisekiNo.Size = New System.Drawing.Size(126, 13)
        Me.lblTsuisekiNo.TabIndex = 249
        Me.lblTsuisekiNo.Text = "お問い合わせ番号:"
        Me.lblTsuisekiNo.Value = "お問い合わせ番号:"
        '
        'txtOkyakusamaKanriNo
        '
        Me.txtOkyakusamaKanriNo.AllowDrop = True
        Me.txtOkyakusamaKanriNo.AllowSpace = False
        Me.txtOkyakusamaKanriNo.BackColor = System.Drawing.Color.White
        Me.txtOkyakusamaKanriNo.BgColor = System.Drawing.Color.White
        Me.txtOkyakusamaKanriNo.CanCustomilze = True
        Me.txtOkyakusamaKanriNo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOkyakusamaKanriNo.Format = Nothing
        Me.txtOkyakusamaKanriNo.Group = Nothing
        Me.txtOkyakusamaKanriNo.GuideText = Nothing
        Me.txtOkyakusamaKanriNo.HighLightText = True
        Me.txtOkyakusamaKanriNo.IsRequired = False
        Me.txtOkyakusamaKanriNo.LinkLabelControl = Nothing
        Me.txtOkyakusamaKanriNo.Location = New System.Drawing.Point(303, 299)
        Me.txtOkyakusamaKanriNo.MaxLength = 4
        Me.txtOkyakusamaKanriNo.Name = "txtOkyakusamaKanriNo"
        Me.txtOkyakusamaKanriNo.Size = New System.Drawing.Size(29, 19)
        Me.txtOkyakusamaKanriNo.TabIndex = 272
        Me.txtOkyakusamaKanriNo.Tag = "9"
        Me.txtOkyakusamaKanriNo.Value = ""
        '
        'lblOkyakusamaKanriNo
        '
        Me.lblOkyakusamaKanriNo.AutoSize = True
        Me.lblOkyakusamaKanriNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkyakusamaKanriNo.Group = Nothing
        Me.lblOkyakusamaKanriNo.GuideText = Nothing
        Me.lblOkyakusamaKanriNo.Location = New System.Drawing.Point(173, 301)
        Me.lblOkyakusamaKanriNo.Name = "lblOkyakusamaKanriNo"
        Me.lblOkyakusamaKanriNo.Size = New System.Drawing.Size(126, 13)
        Me.lblOkyakusamaKanriNo.TabIndex = 250
        Me.lblOkyakusamaKanriNo.Text = "お客様側管理番号:"
        Me.lblOkyakusamaKanriNo.Value = "お客様側管理番号:"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx47.Group = Nothing
        Me.LabelEx47.GuideText = Nothing
        Me.LabelEx47.Location = New System.Drawing.Point(332, 494)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx47.TabIndex = 238
        Me.LabelEx47.Text = "列目"
        Me.LabelEx47.Value = "列目"
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx33.Group = Nothing
        Me.LabelEx33.GuideText = Nothing
        Me.LabelEx33.Location = New System.Drawing.Point(332, 270)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx33.TabIndex = 239
        Me.LabelEx33.Text = "列目"
        Me.LabelEx33.Value = "列目"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx44.Group = Nothing
        Me.LabelEx44.GuideText = Nothing
        Me.LabelEx44.Location = New System.Drawing.Point(332, 430)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx44.TabIndex = 237
        Me.LabelEx44.Text = "列目"
        Me.LabelEx44.Value = "列目"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx46.Group = Nothing
        Me.LabelEx46.GuideText = Nothing
        Me.LabelEx46.Location = New System.Drawing.Point(332, 462)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx46.TabIndex = 235
        Me.LabelEx46.Text = "列目"
        Me.LabelEx46.Value = "列目"
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx50.Group = Nothing
        Me.LabelEx50.GuideText = Nothing
        Me.LabelEx50.Location = New System.Drawing.Point(332, 526)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx50.TabIndex = 236
        Me.LabelEx50.Text = "列目"
        Me.LabelEx50.Value = "列目"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx40.Group = Nothing
        Me.LabelEx40.GuideText = Nothing
        Me.LabelEx40.Location = New System.Drawing.Point(332, 366)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx40.TabIndex = 240
        Me.LabelEx40.Text = "列目"
        Me.LabelEx40.Value = "列目"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx42.Group = Nothing
        Me.LabelEx42.GuideText = Nothing
        Me.LabelEx42.Location = New System.Drawing.Point(332, 398)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx42.TabIndex = 244
        Me.LabelEx42.Text = "列目"
        Me.LabelEx42.Value = "列目"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx32.Group = Nothing
        Me.LabelEx32.GuideText = Nothing
        Me.LabelEx32.Location = New System.Drawing.Point(332, 333)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx32.TabIndex = 245
        Me.LabelEx32.Text = "列目"
        Me.LabelEx32.Value = "列目"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx30.Group = Nothing
        Me.LabelEx30.GuideText = Nothing
        Me.LabelEx30.Location = New System.Drawing.Point(332, 302)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx30.TabIndex = 242
        Me.LabelEx30.Text = "列目"
        Me.LabelEx30.Value = "列目"
        '
        'txtMotoAdrBiru
        '
        Me.txtMotoAdrBiru.AllowDrop = True
        Me.txtMotoAdrBiru.AllowSpace = False
        Me.txtMotoAdrBiru.BackColor = System.Drawing.Color.White
        Me.txtMotoAdrBiru.BgColor = System.Drawing.Color.White
        Me.txtMotoAdrBiru.CanCustomilze = True
        Me.txtMotoAdrBiru.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoAdrBiru.Format = Nothing
        Me.txtMotoAdrBiru.Group = Nothing
        Me.txtMotoAdrBiru.GuideText = Nothing
        Me.txtMotoAdrBiru.HighLightText = True
        Me.txtMotoAdrBiru.IsRequired = False
        Me.txtMotoAdrBiru.LinkLabelControl = Nothing
        Me.txtMotoAdrBiru.Location = New System.Drawing.Point(303, 234)
        Me.txtMotoAdrBiru.MaxLength = 4
        Me.txtMotoAdrBiru.Name = "txtMotoAdrBiru"
        Me.txtMotoAdrBiru.Size = New System.Drawing.Size(29, 19)
        Me.txtMotoAdrBiru.TabIndex = 75
        Me.txtMotoAdrBiru.Tag = "9"
        Me.txtMotoAdrBiru.Value = ""
        '
        'lblMotoAdrBiru
        '
        Me.lblMotoAdrBiru.AutoSize = True
        Me.lblMotoAdrBiru.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMotoAdrBiru.Group = Nothing
        Me.lblMotoAdrBiru.GuideText = Nothing
        Me.lblMotoAdrBiru.Location = New System.Drawing.Point(166, 236)
        Me.lblMotoAdrBiru.Name = "lblMotoAdrBiru"
        Me.lblMotoAdrBiru.Size = New System.Drawing.Size(133, 13)
        Me.lblMotoAdrBiru.TabIndex = 74
        Me.lblMotoAdrBiru.Text = "出荷元住所-ビル名:"
        Me.lblMotoAdrBiru.Value = "出荷元住所-ビル名:"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx4.Group = Nothing
        Me.LabelEx4.GuideText = Nothing
        Me.LabelEx4.Location = New System.Drawing.Point(332, 237)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx4.TabIndex = 73
        Me.LabelEx4.Text = "列目"
        Me.LabelEx4.Value = "列目"
        '
        'txtMotoAdrGou
        '
        Me.txtMotoAdrGou.AllowDrop = True
        Me.txtMotoAdrGou.AllowSpace = False
        Me.txtMotoAdrGou.BackColor = System.Drawing.Color.White
        Me.txtMotoAdrGou.BgColor = System.Drawing.Color.White
        Me.txtMotoAdrGou.CanCustomilze = True
        Me.txtMotoAdrGou.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoAdrGou.Format = Nothing
        Me.txtMotoAdrGou.Group = Nothing
        Me.txtMotoAdrGou.GuideText = Nothing
        Me.txtMotoAdrGou.HighLightText = True
        Me.txtMotoAdrGou.IsRequired = False
        Me.txtMotoAdrGou.LinkLabelControl = Nothing
        Me.txtMotoAdrGou.Location = New System.Drawing.Point(303, 202)
        Me.txtMotoAdrGou.MaxLength = 4
        Me.txtMotoAdrGou.Name = "txtMotoAdrGou"
        Me.txtMotoAdrGou.Size = New System.Drawing.Size(29, 19)
        Me.txtMotoAdrGou.TabIndex = 71
        Me.txtMotoAdrGou.Tag = "9"
        Me.txtMotoAdrGou.Value = ""
        '
        'lblMotoAdrGou
        '
        Me.lblMotoAdrGou.AutoSize = True
        Me.lblMotoAdrGou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMotoAdrGou.Group = Nothing
        Me.lblMotoAdrGou.GuideText = Nothing
        Me.lblMotoAdrGou.Location = New System.Drawing.Point(194, 205)
        Me.lblMotoAdrGou.Name = "lblMotoAdrGou"
        Me.lblMotoAdrGou.Size = New System.Drawing.Size(105, 13)
        Me.lblMotoAdrGou.TabIndex = 70
        Me.lblMotoAdrGou.Text = "出荷元住所-号:"
        Me.lblMotoAdrGou.Value = "出荷元住所-号:"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx12.Group = Nothing
        Me.LabelEx12.GuideText = Nothing
        Me.LabelEx12.Location = New System.Drawing.Point(332, 205)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx12.TabIndex = 69
        Me.LabelEx12.Text = "列目"
        Me.LabelEx12.Value = "列目"
        '
        'txtMotoAdrBanchi
        '
        Me.txtMotoAdrBanchi.AllowDrop = True
        Me.txtMotoAdrBanchi.AllowSpace = False
        Me.txtMotoAdrBanchi.BackColor = System.Drawing.Color.White
        Me.txtMotoAdrBanchi.BgColor = System.Drawing.Color.White
        Me.txtMotoAdrBanchi.CanCustomilze = True
        Me.txtMotoAdrBanchi.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoAdrBanchi.Format = Nothing
        Me.txtMotoAdrBanchi.Group = Nothing
        Me.txtMotoAdrBanchi.GuideText = Nothing
        Me.txtMotoAdrBanchi.HighLightText = True
        Me.txtMotoAdrBanchi.IsRequired = False
        Me.txtMotoAdrBanchi.LinkLabelControl = Nothing
        Me.txtMotoAdrBanchi.Location = New System.Drawing.Point(303, 170)
        Me.txtMotoAdrBanchi.MaxLength = 4
        Me.txtMotoAdrBanchi.Name = "txtMotoAdrBanchi"
        Me.txtMotoAdrBanchi.Size = New System.Drawing.Size(29, 19)
        Me.txtMotoAdrBanchi.TabIndex = 56
        Me.txtMotoAdrBanchi.Tag = "9"
        Me.txtMotoAdrBanchi.Value = ""
        '
        'lblMotoAdrBanchi
        '
        Me.lblMotoAdrBanchi.AutoSize = True
    End Sub

End Class
End Namespace
