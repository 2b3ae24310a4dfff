Partial Public Class UC420107M05P01V01_Kokyaku
    Inherits UC420107M05P01V01_Base

    '開発者は、次のプロシージャの内容を変更しないで下さい。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.txtYubinSbt.IsRequired = False
        Me.txtYubinSbt.LinkLabelControl = Nothing
        Me.txtYubinSbt.Location = New System.Drawing.Point(226, 710)
        Me.txtYubinSbt.Name = "txtYubinSbt"
        Me.txtYubinSbt.Size = New System.Drawing.Size(23, 19)
        Me.txtYubinSbt.TabIndex = 94
        Me.txtYubinSbt.Tag = "9"
        Me.txtYubinSbt.Value = ""
        '
        'lblYubinSbt
        '
        Me.lblYubinSbt.AutoSize = True
        Me.lblYubinSbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.lblYubinSbt.GuideText = Nothing
        Me.lblYubinSbt.Location = New System.Drawing.Point(155, 713)
        Me.lblYubinSbt.Name = "lblYubinSbt"
        Me.lblYubinSbt.Size = New System.Drawing.Size(55, 12)
        Me.lblYubinSbt.TabIndex = 93
        Me.lblYubinSbt.Text = "郵便種別:"
        Me.lblYubinSbt.Value = "郵便種別:"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.LabelEx10.GuideText = Nothing
        Me.LabelEx10.Location = New System.Drawing.Point(255, 713)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx10.TabIndex = 92
        Me.LabelEx10.Text = "列目"
        Me.LabelEx10.Value = "列目"
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Location = New System.Drawing.Point(19, 703)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(740, 1)
        Me.Panel16.TabIndex = 91
        '
        'txttxtKiji2Fix
        '
        Me.txttxtKiji2Fix.AllowSpace = False
        Me.txttxtKiji2Fix.BackColor = System.Drawing.Color.White
        Me.txttxtKiji2Fix.BgColor = System.Drawing.Color.White
        Me.txttxtKiji2Fix.CanCustomilze = True
        Me.txttxtKiji2Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txttxtKiji2Fix.Format = Nothing
        Me.txttxtKiji2Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txttxtKiji2Fix.GuideText = Nothing
        Me.txttxtKiji2Fix.HighLightText = True
        Me.txttxtKiji2Fix.IsRequired = False
        Me.txttxtKiji2Fix.LinkLabelControl = Nothing
        Me.txttxtKiji2Fix.Location = New System.Drawing.Point(628, 665)
        Me.txttxtKiji2Fix.Multiline = True
        Me.txttxtKiji2Fix.Name = "txttxtKiji2Fix"
        Me.txttxtKiji2Fix.Size = New System.Drawing.Size(129, 32)
        Me.txttxtKiji2Fix.TabIndex = 90
        Me.txttxtKiji2Fix.Value = ""
        '
        'txtKiji2
        '
        Me.txtKiji2.AllowDrop = True
        Me.txtKiji2.AllowSpace = False
        Me.txtKiji2.BackColor = System.Drawing.Color.White
        Me.txtKiji2.BgColor = System.Drawing.Color.White
        Me.txtKiji2.CanCustomilze = True
        Me.txtKiji2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKiji2.Format = Nothing
        Me.txtKiji2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKiji2.GuideText = Nothing
        Me.txtKiji2.HighLightText = True
        Me.txtKiji2.IsRequired = False
        Me.txtKiji2.LinkLabelControl = Nothing
        Me.txtKiji2.Location = New System.Drawing.Point(226, 665)
        Me.txtKiji2.Name = "txtKiji2"
        Me.txtKiji2.Size = New System.Drawing.Size(23, 19)
        Me.txtKiji2.TabIndex = 89
        Me.txtKiji2.Tag = "9"
        Me.txtKiji2.Value = ""
        '
        'lblkiji2
        '
        Me.lblkiji2.AutoSize = True
        Me.lblkiji2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.lblkiji2.GuideText = Nothing
        Me.lblkiji2.Location = New System.Drawing.Point(170, 668)
        Me.lblkiji2.Name = "lblkiji2"
        Me.lblkiji2.Size = New System.Drawing.Size(39, 12)
        Me.lblkiji2.TabIndex = 88
        Me.lblkiji2.Text = "記事２:"
        Me.lblkiji2.Value = "記事２:"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.LabelEx8.GuideText = Nothing
        Me.LabelEx8.Location = New System.Drawing.Point(255, 668)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx8.TabIndex = 87
        Me.LabelEx8.Text = "列目"
        Me.LabelEx8.Value = "列目"
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(19, 657)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(740, 1)
        Me.Panel15.TabIndex = 86
        '
        'txtkiji1Fix
        '
        Me.txtkiji1Fix.AllowSpace = False
        Me.txtkiji1Fix.BackColor = System.Drawing.Color.White
        Me.txtkiji1Fix.BgColor = System.Drawing.Color.White
        Me.txtkiji1Fix.CanCustomilze = True
        Me.txtkiji1Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtkiji1Fix.Format = Nothing
        Me.txtkiji1Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtkiji1Fix.GuideText = Nothing
        Me.txtkiji1Fix.HighLightText = True
        Me.txtkiji1Fix.IsRequired = False
        Me.txtkiji1Fix.LinkLabelControl = Nothing
        Me.txtkiji1Fix.Location = New System.Drawing.Point(628, 619)
        Me.txtkiji1Fix.Multiline = True
        Me.txtkiji1Fix.Name = "txtkiji1Fix"
        Me.txtkiji1Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtkiji1Fix.TabIndex = 85
        Me.txtkiji1Fix.Value = ""
        '
        'txtkiji1
        '
        Me.txtkiji1.AllowDrop = True
        Me.txtkiji1.AllowSpace = False
        Me.txtkiji1.BackColor = System.Drawing.Color.White
        Me.txtkiji1.BgColor = System.Drawing.Color.White
        Me.txtkiji1.CanCustomilze = True
        Me.txtkiji1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtkiji1.Format = Nothing
        Me.txtkiji1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtkiji1.GuideText = Nothing
        Me.txtkiji1.HighLightText = True
        Me.txtkiji1.IsRequired = False
        Me.txtkiji1.LinkLabelControl = Nothing
        Me.txtkiji1.Location = New System.Drawing.Point(226, 619)
        Me.txtkiji1.Name = "txtkiji1"
        Me.txtkiji1.Size = New System.Drawing.Size(23, 19)
        Me.txtkiji1.TabIndex = 82
        Me.txtkiji1.Tag = "9"
        Me.txtkiji1.Value = ""
        '
        'lblkiji1
        '
        Me.lblkiji1.AutoSize = True
        Me.lblkiji1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.lblkiji1.GuideText = Nothing
        Me.lblkiji1.Location = New System.Drawing.Point(170, 622)
        Me.lblkiji1.Name = "lblkiji1"
        Me.lblkiji1.Size = New System.Drawing.Size(39, 12)
        Me.lblkiji1.TabIndex = 81
        Me.lblkiji1.Text = "記事１:"
        Me.lblkiji1.Value = "記事１:"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.LabelEx18.GuideText = Nothing
        Me.LabelEx18.Location = New System.Drawing.Point(255, 622)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx18.TabIndex = 80
        Me.LabelEx18.Text = "列目"
        Me.LabelEx18.Value = "列目"
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Location = New System.Drawing.Point(19, 611)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(740, 1)
        Me.Panel14.TabIndex = 79
        '
        'txtKokyakuJisFix
        '
        Me.txtKokyakuJisFix.AllowSpace = False
        Me.txtKokyakuJisFix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuJisFix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuJisFix.CanCustomilze = True
        Me.txtKokyakuJisFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuJisFix.Format = Nothing
        Me.txtKokyakuJisFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuJisFix.GuideText = Nothing
        Me.txtKokyakuJisFix.HighLightText = True
        Me.txtKokyakuJisFix.IsRequired = False
        Me.txtKokyakuJisFix.LinkLabelControl = Nothing
        Me.txtKokyakuJisFix.Location = New System.Drawing.Point(628, 587)
        Me.txtKokyakuJisFix.Name = "txtKokyakuJisFix"
        Me.txtKokyakuJisFix.Size = New System.Drawing.Size(59, 19)
        Me.txtKokyakuJisFix.TabIndex = 78
        Me.txtKokyakuJisFix.Value = ""
        '
        'txtKokyakuJis
        '
        Me.txtKokyakuJis.AllowDrop = True
        Me.txtKokyakuJis.AllowSpace = False
        Me.txtKokyakuJis.BackColor = System.Drawing.Color.White
        Me.txtKokyakuJis.BgColor = System.Drawing.Color.White
        Me.txtKokyakuJis.CanCustomilze = True
        Me.txtKokyakuJis.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuJis.Format = Nothing
        Me.txtKokyakuJis.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuJis.GuideText = Nothing
        Me.txtKokyakuJis.HighLightText = True
        Me.txtKokyakuJis.IsRequired = False
        Me.txtKokyakuJis.LinkLabelControl = Nothing
        Me.txtKokyakuJis.Location = New System.Drawing.Point(226, 586)
        Me.txtKokyakuJis.Name = "txtKokyakuJis"
        Me.txtKokyakuJis.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuJis.TabIndex = 75
        Me.txtKokyakuJis.Tag = "9"
        Me.txtKokyakuJis.Value = ""
        '
        'lblKokyakuJis
        '
        Me.lblKokyakuJis.AutoSize = True
        Me.lblKokyakuJis.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.lblKokyakuJis.GuideText = Nothing
        Me.lblKokyakuJis.Location = New System.Drawing.Point(151, 589)
        Me.lblKokyakuJis.Name = "lblKokyakuJis"
        Me.lblKokyakuJis.Size = New System.Drawing.Size(58, 12)
        Me.lblKokyakuJis.TabIndex = 74
        Me.lblKokyakuJis.Text = "住所コード:"
        Me.lblKokyakuJis.Value = "住所コード:"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.LabelEx12.GuideText = Nothing
        Me.LabelEx12.Location = New System.Drawing.Point(255, 589)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx12.TabIndex = 73
        Me.LabelEx12.Text = "列目"
        Me.LabelEx12.Value = "列目"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(19, 579)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(740, 1)
        Me.Panel13.TabIndex = 72
        '
        'txtKokyakuFax_3
        '
        Me.txtKokyakuFax_3.AllowDrop = True
        Me.txtKokyakuFax_3.AllowSpace = False
        Me.txtKokyakuFax_3.BackColor = System.Drawing.Color.White
        Me.txtKokyakuFax_3.BgColor = System.Drawing.Color.White
        Me.txtKokyakuFax_3.CanCustomilze = True
        Me.txtKokyakuFax_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuFax_3.Format = Nothing
        Me.txtKokyakuFax_3.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuFax_3.GuideText = Nothing
        Me.txtKokyakuFax_3.HighLightText = True
        Me.txtKokyakuFax_3.IsRequired = False
        Me.txtKokyakuFax_3.LinkLabelControl = Nothing
        Me.txtKokyakuFax_3.Location = New System.Drawing.Point(428, 554)
        Me.txtKokyakuFax_3.Name = "txtKokyakuFax_3"
        Me.txtKokyakuFax_3.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuFax_3.TabIndex = 71
        Me.txtKokyakuFax_3.Tag = "9"
        Me.txtKokyakuFax_3.Value = ""
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.LabelEx31.GuideText = Nothing
        Me.LabelEx31.Location = New System.Drawing.Point(457, 557)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx31.TabIndex = 70
        Me.LabelEx31.Text = "列目"
        Me.LabelEx31.Value = "列目"
        '
        'txtKokyakuFaxFix
        '
        Me.txtKokyakuFaxFix.AllowSpace = False
        Me.txtKokyakuFaxFix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuFaxFix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuFaxFix.CanCustomilze = True
        Me.txtKokyakuFaxFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuFaxFix.Format = Nothing
        Me.txtKokyakuFaxFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuFaxFix.GuideText = Nothing
        Me.txtKokyakuFaxFix.HighLightText = True
        Me.txtKokyakuFaxFix.IsRequired = False
        Me.txtKokyakuFaxFix.LinkLabelControl = Nothing
        Me.txtKokyakuFaxFix.Location = New System.Drawing.Point(628, 555)
        Me.txtKokyakuFaxFix.Name = "txtKokyakuFaxFix"
        Me.txtKokyakuFaxFix.Size = New System.Drawing.Size(109, 19)
        Me.txtKokyakuFaxFix.TabIndex = 69
        Me.txtKokyakuFaxFix.Value = ""
        '
        'txtKokyakuFax_2
        '
        Me.txtKokyakuFax_2.AllowDrop = True
        Me.txtKokyakuFax_2.AllowSpace = False
        Me.txtKokyakuFax_2.BackColor = System.Drawing.Color.White
        Me.txtKokyakuFax_2.BgColor = System.Drawing.Color.White
        Me.txtKokyakuFax_2.CanCustomilze = True
        Me.txtKokyakuFax_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuFax_2.Format = Nothing
        Me.txtKokyakuFax_2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuFax_2.GuideText = Nothing
        Me.txtKokyakuFax_2.HighLightText = True
        Me.txtKokyakuFax_2.IsRequired = False
        Me.txtKokyakuFax_2.LinkLabelControl = Nothing
        Me.txtKokyakuFax_2.Location = New System.Drawing.Point(327, 555)
        Me.txtKokyakuFax_2.Name = "txtKokyakuFax_2"
        Me.txtKokyakuFax_2.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuFax_2.TabIndex = 68
        Me.txtKokyakuFax_2.Tag = "9"
        Me.txtKokyakuFax_2.Value = ""
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.LabelEx34.GuideText = Nothing
        Me.LabelEx34.Location = New System.Drawing.Point(356, 558)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx34.TabIndex = 67
        Me.LabelEx34.Text = "列目"
        Me.LabelEx34.Value = "列目"
        '
        'txtKokyakuFax_1
        '
        Me.txtKokyakuFax_1.AllowDrop = True
        Me.txtKokyakuFax_1.AllowSpace = False
        Me.txtKokyakuFax_1.BackColor = System.Drawing.Color.White
        Me.txtKokyakuFax_1.BgColor = System.Drawing.Color.White
        Me.txtKokyakuFax_1.CanCustomilze = True
        Me.txtKokyakuFax_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuFax_1.Format = Nothing
        Me.txtKokyakuFax_1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuFax_1.GuideText = Nothing
        Me.txtKokyakuFax_1.HighLightText = True
        Me.txtKokyakuFax_1.IsRequired = False
        Me.txtKokyakuFax_1.LinkLabelControl = Nothing
        Me.txtKokyakuFax_1.Location = New System.Drawing.Point(226, 554)
        Me.txtKokyakuFax_1.Name = "txtKokyakuFax_1"
        Me.txtKokyakuFax_1.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuFax_1.TabIndex = 66
        Me.txtKokyakuFax_1.Tag = "9"
        Me.txtKokyakuFax_1.Value = ""
        '
        'lblKokyakuFax
        '
        Me.lblKokyakuFax.AutoSize = True
        Me.lblKokyakuFax.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.lblKokyakuFax.GuideText = Nothing
        Me.lblKokyakuFax.Location = New System.Drawing.Point(154, 557)
        Me.lblKokyakuFax.Name = "lblKokyakuFax"
        Me.lblKokyakuFax.Size = New System.Drawing.Size(56, 12)
        Me.lblKokyakuFax.TabIndex = 65
        Me.lblKokyakuFax.Text = "ＦＡＸ番号:"
        Me.lblKokyakuFax.Value = "ＦＡＸ番号:"
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.LabelEx36.GuideText = Nothing
        Me.LabelEx36.Location = New System.Drawing.Point(255, 557)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx36.TabIndex = 64
        Me.LabelEx36.Text = "列目"
        Me.LabelEx36.Value = "列目"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(19, 547)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(740, 1)
        Me.Panel12.TabIndex = 63
        '
        'txtKokyakuIntelFix
        '
        Me.txtKokyakuIntelFix.AllowSpace = False
        Me.txtKokyakuIntelFix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuIntelFix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuIntelFix.CanCustomilze = True
        Me.txtKokyakuIntelFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuIntelFix.Format = Nothing
        Me.txtKokyakuIntelFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuIntelFix.GuideText = Nothing
        Me.txtKokyakuIntelFix.HighLightText = True
        Me.txtKokyakuIntelFix.IsRequired = False
        Me.txtKokyakuIntelFix.LinkLabelControl = Nothing
        Me.txtKokyakuIntelFix.Location = New System.Drawing.Point(628, 522)
        Me.txtKokyakuIntelFix.Name = "txtKokyakuIntelFix"
        Me.txtKokyakuIntelFix.Size = New System.Drawing.Size(93, 19)
        Me.txtKokyakuIntelFix.TabIndex = 62
        Me.txtKokyakuIntelFix.Value = ""
        '
        'txtKokyakuIntel
        '
        Me.txtKokyakuIntel.AllowDrop = True
        Me.txtKokyakuIntel.AllowSpace = False
        Me.txtKokyakuIntel.BackColor = System.Drawing.Color.White
        Me.txtKokyakuIntel.BgColor = System.Drawing.Color.White
        Me.txtKokyakuIntel.CanCustomilze = True
        Me.txtKokyakuIntel.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuIntel.Format = Nothing
        Me.txtKokyakuIntel.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuIntel.GuideText = Nothing
        Me.txtKokyakuIntel.HighLightText = True
        Me.txtKokyakuIntel.IsRequired = False
        Me.txtKokyakuIntel.LinkLabelControl = Nothing
        Me.txtKokyakuIntel.Location = New System.Drawing.Point(226, 521)
        Me.txtKokyakuIntel.Name = "txtKokyakuIntel"
        Me.txtKokyakuIntel.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuIntel.TabIndex = 59
        Me.txtKokyakuIntel.Tag = "9"
        Me.txtKokyakuIntel.Value = ""
        '
        'lblKokyakuIntel
        '
        Me.lblKokyakuIntel.AutoSize = True
        Me.lblKokyakuIntel.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.lblKokyakuIntel.GuideText = Nothing
        Me.lblKokyakuIntel.Location = New System.Drawing.Point(154, 524)
        Me.lblKokyakuIntel.Name = "lblKokyakuIntel"
        Me.lblKokyakuIntel.Size = New System.Drawing.Size(55, 12)
        Me.lblKokyakuIntel.TabIndex = 58
        Me.lblKokyakuIntel.Text = "内線番号:"
        Me.lblKokyakuIntel.Value = "内線番号:"
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.LabelEx33.GuideText = Nothing
        Me.LabelEx33.Location = New System.Drawing.Point(255, 524)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx33.TabIndex = 57
        Me.LabelEx33.Text = "列目"
        Me.LabelEx33.Value = "列目"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(19, 514)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(740, 1)
        Me.Panel11.TabIndex = 56
        '
        'txtKokyakuZipFix
        '
        Me.txtKokyakuZipFix.AllowSpace = False
        Me.txtKokyakuZipFix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuZipFix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuZipFix.CanCustomilze = True
        Me.txtKokyakuZipFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuZipFix.Format = Nothing
        Me.txtKokyakuZipFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuZipFix.GuideText = Nothing
        Me.txtKokyakuZipFix.HighLightText = True
        Me.txtKokyakuZipFix.IsRequired = False
        Me.txtKokyakuZipFix.LinkLabelControl = Nothing
        Me.txtKokyakuZipFix.Location = New System.Drawing.Point(628, 490)
        Me.txtKokyakuZipFix.Name = "txtKokyakuZipFix"
        Me.txtKokyakuZipFix.Size = New System.Drawing.Size(76, 19)
        Me.txtKokyakuZipFix.TabIndex = 55
        Me.txtKokyakuZipFix.Value = ""
        '
        'txtKokyakuZip_2
        '
        Me.txtKokyakuZip_2.AllowDrop = True
        Me.txtKokyakuZip_2.AllowSpace = False
        Me.txtKokyakuZip_2.BackColor = System.Drawing.Color.White
        Me.txtKokyakuZip_2.BgColor = System.Drawing.Color.White
        Me.txtKokyakuZip_2.CanCustomilze = True
        Me.txtKokyakuZip_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuZip_2.Format = Nothing
        Me.txtKokyakuZip_2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuZip_2.GuideText = Nothing
        Me.txtKokyakuZip_2.HighLightText = True
        Me.txtKokyakuZip_2.IsRequired = False
        Me.txtKokyakuZip_2.LinkLabelControl = Nothing
        Me.txtKokyakuZip_2.Location = New System.Drawing.Point(327, 490)
        Me.txtKokyakuZip_2.Name = "txtKokyakuZip_2"
        Me.txtKokyakuZip_2.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuZip_2.TabIndex = 54
        Me.txtKokyakuZip_2.Tag = "9"
        Me.txtKokyakuZip_2.Value = ""
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.LabelEx28.GuideText = Nothing
        Me.LabelEx28.Location = New System.Drawing.Point(356, 493)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx28.TabIndex = 53
        Me.LabelEx28.Text = "列目"
        Me.LabelEx28.Value = "列目"
        '
        'txtKokyakuZip_1
        '
        Me.txtKokyakuZip_1.AllowDrop = True
        Me.txtKokyakuZip_1.AllowSpace = False
        Me.txtKokyakuZip_1.BackColor = System.Drawing.Color.White
        Me.txtKokyakuZip_1.BgColor = System.Drawing.Color.White
        Me.txtKokyakuZip_1.CanCustomilze = True
        Me.txtKokyakuZip_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuZip_1.Format = Nothing
        Me.txtKokyakuZip_1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuZip_1.GuideText = Nothing
        Me.txtKokyakuZip_1.HighLightText = True
        Me.txtKokyakuZip_1.IsRequired = False
        Me.txtKokyakuZip_1.LinkLabelControl = Nothing
        Me.txtKokyakuZip_1.Location = New System.Drawing.Point(226, 489)
        Me.txtKokyakuZip_1.Name = "txtKokyakuZip_1"
        Me.txtKokyakuZip_1.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuZip_1.TabIndex = 52
        Me.txtKokyakuZip_1.Tag = "9"
        Me.txtKokyakuZip_1.Value = ""
        '
        'lblKokyakuZip
        '
        Me.lblKokyakuZip.AutoSize = True
        Me.lblKokyakuZip.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.lblKokyakuZip.GuideText = Nothing
        Me.lblKokyakuZip.Location = New System.Drawing.Point(154, 493)
        Me.lblKokyakuZip.Name = "lblKokyakuZip"
        Me.lblKokyakuZip.Size = New System.Drawing.Size(55, 12)
        Me.lblKokyakuZip.TabIndex = 51
        Me.lblKokyakuZip.Text = "郵便番号:"
        Me.lblKokyakuZip.Value = "郵便番号:"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.LabelEx30.GuideText = Nothing
        Me.LabelEx30.Location = New System.Drawing.Point(255, 492)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx30.TabIndex = 50
        Me.LabelEx30.Text = "列目"
        Me.LabelEx30.Value = "列目"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(19, 482)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(740, 1)
        Me.Panel10.TabIndex = 49
        '
        'txtKokyakuTel_3
        '
        Me.txtKokyakuTel_3.AllowDrop = True
        Me.txtKokyakuTel_3.AllowSpace = False
        Me.txtKokyakuTel_3.BackColor = System.Drawing.Color.White
        Me.txtKokyakuTel_3.BgColor = System.Drawing.Color.White
        Me.txtKokyakuTel_3.CanCustomilze = True
        Me.txtKokyakuTel_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuTel_3.Format = Nothing
        Me.txtKokyakuTel_3.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuTel_3.GuideText = Nothing
        Me.txtKokyakuTel_3.HighLightText = True
        Me.txtKokyakuTel_3.IsRequired = False
        Me.txtKokyakuTel_3.LinkLabelControl = Nothing
        Me.txtKokyakuTel_3.Location = New System.Drawing.Point(428, 457)
        Me.txtKokyakuTel_3.Name = "txtKokyakuTel_3"
        Me.txtKokyakuTel_3.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuTel_3.TabIndex = 48
        Me.txtKokyakuTel_3.Tag = "9"
        Me.txtKokyakuTel_3.Value = ""
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.LabelEx24.GuideText = Nothing
        Me.LabelEx24.Location = New System.Drawing.Point(457, 460)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx24.TabIndex = 47
        Me.LabelEx24.Text = "列目"
        Me.LabelEx24.Value = "列目"
        '
        'txtKokyakuTelFix
        '
        Me.txtKokyakuTelFix.AllowSpace = False
        Me.txtKokyakuTelFix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuTelFix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuTelFix.CanCustomilze = True
        Me.txtKokyakuTelFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuTelFix.Format = Nothing
        Me.txtKokyakuTelFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuTelFix.GuideText = Nothing
        Me.txtKokyakuTelFix.HighLightText = True
        Me.txtKokyakuTelFix.IsRequired = False
        Me.txtKokyakuTelFix.LinkLabelControl = Nothing
        Me.txtKokyakuTelFix.Location = New System.Drawing.Point(628, 458)
        Me.txtKokyakuTelFix.Name = "txtKokyakuTelFix"
        Me.txtKokyakuTelFix.Size = New System.Drawing.Size(109, 19)
        Me.txtKokyakuTelFix.TabIndex = 46
        Me.txtKokyakuTelFix.Value = ""
        '
        'txtKokyakuTel_2
        '
        Me.txtKokyakuTel_2.AllowDrop = True
        Me.txtKokyakuTel_2.AllowSpace = False
        Me.txtKokyakuTel_2.BackColor = System.Drawing.Color.White
        Me.txtKokyakuTel_2.BgColor = System.Drawing.Color.White
        Me.txtKokyakuTel_2.CanCustomilze = True
        Me.txtKokyakuTel_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuTel_2.Format = Nothing
        Me.txtKokyakuTel_2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.txtKokyakuTel_2.GuideText = Nothing
        Me.txtKokyakuTel_2.HighLightText = True
        Me.txtKokyakuTel_2.IsRequired = False
        Me.txtKokyakuTel_2.LinkLabelControl = Nothing
        Me.txtKokyakuTel_2.Location = New System.Drawing.Point(327, 458)
        Me.txtKokyakuTel_2.Name = "txtKokyakuTel_2"
        Me.txtKokyakuTel_2.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuTel_2.TabIndex = 45
        Me.txtKokyakuTel_2.Tag = "9"
        Me.txtKokyakuTel_2.Value = ""
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Create
        Me.LabelEx25.GuideText = Nothing
        Me.LabelEx25.Location = New System.Drawing.Point(356, 461)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx25.TabIndex = 44
        Me.LabelEx25.Text = "列目"
        Me.LabelEx25.Value = "列目"
        '
        'txtKokyakuTel_1
        '
        Me.txtKokyakuTel_1.AllowDrop = True
        Me.txtKokyakuTel_1.AllowSpace = False
        Me.txtKokyakuTel_1.BackColor = System.Drawing.Color.White
        Me.txtKokyakuTel_1.BgColor = System.Drawing.Color.White
        Me.txtKokyakuTel_1.CanCustomilze = True
    End Sub

End Class
