Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    '''<summary>
    '''「UC420107M05P01V01_HassoIn.vb」用のデザイナーのサポートに必要なメソッドです。
    '''コードエディターを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'LabelEx38
        '
        Me.LabelEx38.TabIndex = 501
        Me.LabelEx38.Text = "列目"
        Me.LabelEx38.Value = "列目"
        '
        'Panel82
        '
        Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel82.Location = New System.Drawing.Point(26, 1335)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(750, 1)
        Me.Panel82.TabIndex = 499
        '
        'txtGoiraiKokyaku1NmFix
        '
        Me.txtGoiraiKokyaku1NmFix.AllowSpace = False
        Me.txtGoiraiKokyaku1NmFix.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyaku1NmFix.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyaku1NmFix.CanCustomilze = True
        Me.txtGoiraiKokyaku1NmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyaku1NmFix.Format = Nothing
        Me.txtGoiraiKokyaku1NmFix.Group = Nothing
        Me.txtGoiraiKokyaku1NmFix.GuideText = Nothing
        Me.txtGoiraiKokyaku1NmFix.HighLightText = True
        Me.txtGoiraiKokyaku1NmFix.IsRequired = False
        Me.txtGoiraiKokyaku1NmFix.LinkLabelControl = Nothing
        Me.txtGoiraiKokyaku1NmFix.Location = New System.Drawing.Point(620, 1291)
        Me.txtGoiraiKokyaku1NmFix.Multiline = True
        Me.txtGoiraiKokyaku1NmFix.Name = "txtGoiraiKokyaku1NmFix"
        Me.txtGoiraiKokyaku1NmFix.Size = New System.Drawing.Size(150, 38)
        Me.txtGoiraiKokyaku1NmFix.TabIndex = 497
        Me.txtGoiraiKokyaku1NmFix.Value = ""
        '
        'txtGoiraiKokyaku1Nm
        '
        Me.txtGoiraiKokyaku1Nm.AllowDrop = True
        Me.txtGoiraiKokyaku1Nm.AllowSpace = False
        Me.txtGoiraiKokyaku1Nm.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyaku1Nm.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyaku1Nm.CanCustomilze = True
        Me.txtGoiraiKokyaku1Nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyaku1Nm.Format = Nothing
        Me.txtGoiraiKokyaku1Nm.Group = Nothing
        Me.txtGoiraiKokyaku1Nm.GuideText = Nothing
        Me.txtGoiraiKokyaku1Nm.HighLightText = True
        Me.txtGoiraiKokyaku1Nm.IsRequired = False
        Me.txtGoiraiKokyaku1Nm.LinkLabelControl = Nothing
        Me.txtGoiraiKokyaku1Nm.Location = New System.Drawing.Point(283, 1300)
        Me.txtGoiraiKokyaku1Nm.MaxLength = 4
        Me.txtGoiraiKokyaku1Nm.Name = "txtGoiraiKokyaku1Nm"
        Me.txtGoiraiKokyaku1Nm.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiKokyaku1Nm.TabIndex = 498
        Me.txtGoiraiKokyaku1Nm.Tag = "9"
        Me.txtGoiraiKokyaku1Nm.Value = ""
        '
        'lblGoiraiKokyaku1Nm
        '
        Me.lblGoiraiKokyaku1Nm.AutoSize = True
        Me.lblGoiraiKokyaku1Nm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGoiraiKokyaku1Nm.Group = Nothing
        Me.lblGoiraiKokyaku1Nm.GuideText = Nothing
        Me.lblGoiraiKokyaku1Nm.Location = New System.Drawing.Point(167, 1303)
        Me.lblGoiraiKokyaku1Nm.Name = "lblGoiraiKokyaku1Nm"
        Me.lblGoiraiKokyaku1Nm.Size = New System.Drawing.Size(112, 13)
        Me.lblGoiraiKokyaku1Nm.TabIndex = 496
        Me.lblGoiraiKokyaku1Nm.Text = "ご依頼主 名称1:"
        Me.lblGoiraiKokyaku1Nm.Value = "ご依頼主 名称1:"
        '
        'LabelEx117
        '
        Me.LabelEx117.AutoSize = True
        Me.LabelEx117.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx117.Group = Nothing
        Me.LabelEx117.GuideText = Nothing
        Me.LabelEx117.Location = New System.Drawing.Point(312, 1303)
        Me.LabelEx117.Name = "LabelEx117"
        Me.LabelEx117.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx117.TabIndex = 495
        Me.LabelEx117.Text = "列目"
        Me.LabelEx117.Value = "列目"
        '
        'Panel80
        '
        Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel80.Location = New System.Drawing.Point(26, 1284)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(750, 1)
        Me.Panel80.TabIndex = 493
        '
        'Panel81
        '
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel81.Location = New System.Drawing.Point(26, 1335)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(750, 1)
        Me.Panel81.TabIndex = 494
        '
        'txtGoiraiKokyakuAdr3Fix
        '
        Me.txtGoiraiKokyakuAdr3Fix.AllowSpace = False
        Me.txtGoiraiKokyakuAdr3Fix.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuAdr3Fix.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuAdr3Fix.CanCustomilze = True
        Me.txtGoiraiKokyakuAdr3Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuAdr3Fix.Format = Nothing
        Me.txtGoiraiKokyakuAdr3Fix.Group = Nothing
        Me.txtGoiraiKokyakuAdr3Fix.GuideText = Nothing
        Me.txtGoiraiKokyakuAdr3Fix.HighLightText = True
        Me.txtGoiraiKokyakuAdr3Fix.IsRequired = False
        Me.txtGoiraiKokyakuAdr3Fix.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuAdr3Fix.Location = New System.Drawing.Point(620, 1240)
        Me.txtGoiraiKokyakuAdr3Fix.Multiline = True
        Me.txtGoiraiKokyakuAdr3Fix.Name = "txtGoiraiKokyakuAdr3Fix"
        Me.txtGoiraiKokyakuAdr3Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtGoiraiKokyakuAdr3Fix.TabIndex = 491
        Me.txtGoiraiKokyakuAdr3Fix.Value = ""
        '
        'txtGoiraiKokyakuAdr3
        '
        Me.txtGoiraiKokyakuAdr3.AllowDrop = True
        Me.txtGoiraiKokyakuAdr3.AllowSpace = False
        Me.txtGoiraiKokyakuAdr3.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuAdr3.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuAdr3.CanCustomilze = True
        Me.txtGoiraiKokyakuAdr3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuAdr3.Format = Nothing
        Me.txtGoiraiKokyakuAdr3.Group = Nothing
        Me.txtGoiraiKokyakuAdr3.GuideText = Nothing
        Me.txtGoiraiKokyakuAdr3.HighLightText = True
        Me.txtGoiraiKokyakuAdr3.IsRequired = False
        Me.txtGoiraiKokyakuAdr3.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuAdr3.Location = New System.Drawing.Point(283, 1249)
        Me.txtGoiraiKokyakuAdr3.MaxLength = 4
        Me.txtGoiraiKokyakuAdr3.Name = "txtGoiraiKokyakuAdr3"
        Me.txtGoiraiKokyakuAdr3.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiKokyakuAdr3.TabIndex = 492
        Me.txtGoiraiKokyakuAdr3.Tag = "9"
        Me.txtGoiraiKokyakuAdr3.Value = ""
        '
        'lblGoiraiKokyakuAdr3
        '
        Me.lblGoiraiKokyakuAdr3.AutoSize = True
        Me.lblGoiraiKokyakuAdr3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGoiraiKokyakuAdr3.Group = Nothing
        Me.lblGoiraiKokyakuAdr3.GuideText = Nothing
        Me.lblGoiraiKokyakuAdr3.Location = New System.Drawing.Point(167, 1252)
        Me.lblGoiraiKokyakuAdr3.Name = "lblGoiraiKokyakuAdr3"
        Me.lblGoiraiKokyakuAdr3.Size = New System.Drawing.Size(112, 13)
        Me.lblGoiraiKokyakuAdr3.TabIndex = 490
        Me.lblGoiraiKokyakuAdr3.Text = "ご依頼主 住所3:"
        Me.lblGoiraiKokyakuAdr3.Value = "ご依頼主 住所3:"
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx36.Group = Nothing
        Me.LabelEx36.GuideText = Nothing
        Me.LabelEx36.Location = New System.Drawing.Point(312, 1252)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx36.TabIndex = 489
        Me.LabelEx36.Text = "列目"
        Me.LabelEx36.Value = "列目"
        '
        'Panel78
        '
        Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel78.Location = New System.Drawing.Point(26, 1284)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(750, 1)
        Me.Panel78.TabIndex = 487
        '
        'Panel79
        '
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Location = New System.Drawing.Point(26, 1232)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(750, 1)
        Me.Panel79.TabIndex = 488
        '
        'txtGoiraiKokyakuAdr2Fix
        '
        Me.txtGoiraiKokyakuAdr2Fix.AllowSpace = False
        Me.txtGoiraiKokyakuAdr2Fix.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuAdr2Fix.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuAdr2Fix.CanCustomilze = True
        Me.txtGoiraiKokyakuAdr2Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuAdr2Fix.Format = Nothing
        Me.txtGoiraiKokyakuAdr2Fix.Group = Nothing
        Me.txtGoiraiKokyakuAdr2Fix.GuideText = Nothing
        Me.txtGoiraiKokyakuAdr2Fix.HighLightText = True
        Me.txtGoiraiKokyakuAdr2Fix.IsRequired = False
        Me.txtGoiraiKokyakuAdr2Fix.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuAdr2Fix.Location = New System.Drawing.Point(620, 1188)
        Me.txtGoiraiKokyakuAdr2Fix.Multiline = True
        Me.txtGoiraiKokyakuAdr2Fix.Name = "txtGoiraiKokyakuAdr2Fix"
        Me.txtGoiraiKokyakuAdr2Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtGoiraiKokyakuAdr2Fix.TabIndex = 485
        Me.txtGoiraiKokyakuAdr2Fix.Value = ""
        '
        'txtGoiraiKokyakuAdr2
        '
        Me.txtGoiraiKokyakuAdr2.AllowDrop = True
        Me.txtGoiraiKokyakuAdr2.AllowSpace = False
        Me.txtGoiraiKokyakuAdr2.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuAdr2.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuAdr2.CanCustomilze = True
        Me.txtGoiraiKokyakuAdr2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuAdr2.Format = Nothing
        Me.txtGoiraiKokyakuAdr2.Group = Nothing
        Me.txtGoiraiKokyakuAdr2.GuideText = Nothing
        Me.txtGoiraiKokyakuAdr2.HighLightText = True
        Me.txtGoiraiKokyakuAdr2.IsRequired = False
        Me.txtGoiraiKokyakuAdr2.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuAdr2.Location = New System.Drawing.Point(283, 1197)
        Me.txtGoiraiKokyakuAdr2.MaxLength = 4
        Me.txtGoiraiKokyakuAdr2.Name = "txtGoiraiKokyakuAdr2"
        Me.txtGoiraiKokyakuAdr2.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiKokyakuAdr2.TabIndex = 486
        Me.txtGoiraiKokyakuAdr2.Tag = "9"
        Me.txtGoiraiKokyakuAdr2.Value = ""
        '
        'lblGoiraiKokyakuAdr2
        '
        Me.lblGoiraiKokyakuAdr2.AutoSize = True
        Me.lblGoiraiKokyakuAdr2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGoiraiKokyakuAdr2.Group = Nothing
        Me.lblGoiraiKokyakuAdr2.GuideText = Nothing
        Me.lblGoiraiKokyakuAdr2.Location = New System.Drawing.Point(167, 1200)
        Me.lblGoiraiKokyakuAdr2.Name = "lblGoiraiKokyakuAdr2"
        Me.lblGoiraiKokyakuAdr2.Size = New System.Drawing.Size(112, 13)
        Me.lblGoiraiKokyakuAdr2.TabIndex = 484
        Me.lblGoiraiKokyakuAdr2.Text = "ご依頼主 住所2:"
        Me.lblGoiraiKokyakuAdr2.Value = "ご依頼主 住所2:"
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx34.Group = Nothing
        Me.LabelEx34.GuideText = Nothing
        Me.LabelEx34.Location = New System.Drawing.Point(312, 1200)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx34.TabIndex = 483
        Me.LabelEx34.Text = "列目"
        Me.LabelEx34.Value = "列目"
        '
        'Panel76
        '
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Location = New System.Drawing.Point(26, 1232)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(750, 1)
        Me.Panel76.TabIndex = 481
        '
        'Panel77
        '
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel77.Location = New System.Drawing.Point(26, 1180)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(750, 1)
        Me.Panel77.TabIndex = 482
        '
        'txtGoiraiKokyakuAdr1Fix
        '
        Me.txtGoiraiKokyakuAdr1Fix.AllowSpace = False
        Me.txtGoiraiKokyakuAdr1Fix.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuAdr1Fix.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuAdr1Fix.CanCustomilze = True
        Me.txtGoiraiKokyakuAdr1Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuAdr1Fix.Format = Nothing
        Me.txtGoiraiKokyakuAdr1Fix.Group = Nothing
        Me.txtGoiraiKokyakuAdr1Fix.GuideText = Nothing
        Me.txtGoiraiKokyakuAdr1Fix.HighLightText = True
        Me.txtGoiraiKokyakuAdr1Fix.IsRequired = False
        Me.txtGoiraiKokyakuAdr1Fix.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuAdr1Fix.Location = New System.Drawing.Point(620, 1136)
        Me.txtGoiraiKokyakuAdr1Fix.Multiline = True
        Me.txtGoiraiKokyakuAdr1Fix.Name = "txtGoiraiKokyakuAdr1Fix"
        Me.txtGoiraiKokyakuAdr1Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtGoiraiKokyakuAdr1Fix.TabIndex = 479
        Me.txtGoiraiKokyakuAdr1Fix.Value = ""
        '
        'txtGoiraiKokyakuAdr1
        '
        Me.txtGoiraiKokyakuAdr1.AllowDrop = True
        Me.txtGoiraiKokyakuAdr1.AllowSpace = False
        Me.txtGoiraiKokyakuAdr1.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuAdr1.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuAdr1.CanCustomilze = True
        Me.txtGoiraiKokyakuAdr1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuAdr1.Format = Nothing
        Me.txtGoiraiKokyakuAdr1.Group = Nothing
        Me.txtGoiraiKokyakuAdr1.GuideText = Nothing
        Me.txtGoiraiKokyakuAdr1.HighLightText = True
        Me.txtGoiraiKokyakuAdr1.IsRequired = False
        Me.txtGoiraiKokyakuAdr1.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuAdr1.Location = New System.Drawing.Point(283, 1145)
        Me.txtGoiraiKokyakuAdr1.MaxLength = 4
        Me.txtGoiraiKokyakuAdr1.Name = "txtGoiraiKokyakuAdr1"
        Me.txtGoiraiKokyakuAdr1.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiKokyakuAdr1.TabIndex = 480
        Me.txtGoiraiKokyakuAdr1.Tag = "9"
        Me.txtGoiraiKokyakuAdr1.Value = ""
        '
        'lblGoiraiKokyakuAdr1
        '
        Me.lblGoiraiKokyakuAdr1.AutoSize = True
        Me.lblGoiraiKokyakuAdr1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGoiraiKokyakuAdr1.Group = Nothing
        Me.lblGoiraiKokyakuAdr1.GuideText = Nothing
        Me.lblGoiraiKokyakuAdr1.Location = New System.Drawing.Point(167, 1148)
        Me.lblGoiraiKokyakuAdr1.Name = "lblGoiraiKokyakuAdr1"
        Me.lblGoiraiKokyakuAdr1.Size = New System.Drawing.Size(112, 13)
        Me.lblGoiraiKokyakuAdr1.TabIndex = 478
        Me.lblGoiraiKokyakuAdr1.Text = "ご依頼主 住所1:"
        Me.lblGoiraiKokyakuAdr1.Value = "ご依頼主 住所1:"
        '
        'LabelEx122
        '
        Me.LabelEx122.AutoSize = True
        Me.LabelEx122.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx122.Group = Nothing
        Me.LabelEx122.GuideText = Nothing
        Me.LabelEx122.Location = New System.Drawing.Point(312, 1148)
        Me.LabelEx122.Name = "LabelEx122"
        Me.LabelEx122.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx122.TabIndex = 477
        Me.LabelEx122.Text = "列目"
        Me.LabelEx122.Value = "列目"
        '
        'Panel74
        '
        Me.Panel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel74.Location = New System.Drawing.Point(26, 1180)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(750, 1)
        Me.Panel74.TabIndex = 475
        '
        'Panel75
        '
        Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel75.Location = New System.Drawing.Point(26, 1128)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(750, 1)
        Me.Panel75.TabIndex = 476
        '
        'drpGoiraiSyukaDoitsuKbn
        '
        Me.drpGoiraiSyukaDoitsuKbn.BackColor = System.Drawing.Color.White
        Me.drpGoiraiSyukaDoitsuKbn.BgColor = System.Drawing.Color.White
        Me.drpGoiraiSyukaDoitsuKbn.CanCustomilze = True
        Me.drpGoiraiSyukaDoitsuKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpGoiraiSyukaDoitsuKbn.DropDownWidth = 200
        Me.drpGoiraiSyukaDoitsuKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpGoiraiSyukaDoitsuKbn.FormattingEnabled = True
        Me.drpGoiraiSyukaDoitsuKbn.Group = Nothing
        Me.drpGoiraiSyukaDoitsuKbn.GuideText = Nothing
        Me.drpGoiraiSyukaDoitsuKbn.IntegralHeight = False
        Me.drpGoiraiSyukaDoitsuKbn.IsRequired = False
        Me.drpGoiraiSyukaDoitsuKbn.KBN_NAME = "ご依頼主 集荷先同一区分"
        Me.drpGoiraiSyukaDoitsuKbn.Location = New System.Drawing.Point(620, 1070)
        Me.drpGoiraiSyukaDoitsuKbn.Name = "drpGoiraiSyukaDoitsuKbn"
        Me.drpGoiraiSyukaDoitsuKbn.Size = New System.Drawing.Size(150, 20)
        Me.drpGoiraiSyukaDoitsuKbn.TabIndex = 468
        Me.drpGoiraiSyukaDoitsuKbn.Value = ""
        '
        'drpTodokeSaihaitatsumailKbn
        '
        Me.drpTodokeSaihaitatsumailKbn.BackColor = System.Drawing.Color.White
        Me.drpTodokeSaihaitatsumailKbn.BgColor = System.Drawing.Color.White
        Me.drpTodokeSaihaitatsumailKbn.CanCustomilze = True
        Me.drpTodokeSaihaitatsumailKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpTodokeSaihaitatsumailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpTodokeSaihaitatsumailKbn.FormattingEnabled = True
        Me.drpTodokeSaihaitatsumailKbn.Group = Nothing
        Me.drpTodokeSaihaitatsumailKbn.GuideText = Nothing
        Me.drpTodokeSaihaitatsumailKbn.IsRequired = False
        Me.drpTodokeSaihaitatsumailKbn.KBN_NAME = "ご不在連絡メール利用区分"
        Me.drpTodokeSaihaitatsumailKbn.Location = New System.Drawing.Point(620, 1005)
        Me.drpTodokeSaihaitatsumailKbn.Name = "drpTodokeSaihaitatsumailKbn"
        Me.drpTodokeSaihaitatsumailKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpTodokeSaihaitatsumailKbn.TabIndex = 469
        Me.drpTodokeSaihaitatsumailKbn.Value = ""
        '
        'txtGoiraiKokyakuKeyCdFix
        '
        Me.txtGoiraiKokyakuKeyCdFix.AllowSpace = False
        Me.txtGoiraiKokyakuKeyCdFix.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuKeyCdFix.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuKeyCdFix.CanCustomilze = True
        Me.txtGoiraiKokyakuKeyCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuKeyCdFix.Format = Nothing
        Me.txtGoiraiKokyakuKeyCdFix.Group = Nothing
        Me.txtGoiraiKokyakuKeyCdFix.GuideText = Nothing
        Me.txtGoiraiKokyakuKeyCdFix.HighLightText = True
        Me.txtGoiraiKokyakuKeyCdFix.IsRequired = False
        Me.txtGoiraiKokyakuKeyCdFix.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuKeyCdFix.Location = New System.Drawing.Point(620, 1038)
        Me.txtGoiraiKokyakuKeyCdFix.Name = "txtGoiraiKokyakuKeyCdFix"
        Me.txtGoiraiKokyakuKeyCdFix.Size = New System.Drawing.Size(150, 19)
        Me.txtGoiraiKokyakuKeyCdFix.TabIndex = 460
        Me.txtGoiraiKokyakuKeyCdFix.Value = ""
        '
        'txtGoiraiKokyakuZipFix
        '
        Me.txtGoiraiKokyakuZipFix.AllowSpace = False
        Me.txtGoiraiKokyakuZipFix.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuZipFix.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuZipFix.CanCustomilze = True
        Me.txtGoiraiKokyakuZipFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuZipFix.Format = Nothing
        Me.txtGoiraiKokyakuZipFix.Group = Nothing
        Me.txtGoiraiKokyakuZipFix.GuideText = Nothing
        Me.txtGoiraiKokyakuZipFix.HighLightText = True
        Me.txtGoiraiKokyakuZipFix.IsRequired = False
        Me.txtGoiraiKokyakuZipFix.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuZipFix.Location = New System.Drawing.Point(620, 1103)
        Me.txtGoiraiKokyakuZipFix.Name = "txtGoiraiKokyakuZipFix"
        Me.txtGoiraiKokyakuZipFix.Size = New System.Drawing.Size(58, 19)
        Me.txtGoiraiKokyakuZipFix.TabIndex = 456
        Me.txtGoiraiKokyakuZipFix.Text = "___-____"
        Me.txtGoiraiKokyakuZipFix.Value = "___-____"
        '
        'txtGoiraiKokyakuKeyCd
        '
        Me.txtGoiraiKokyakuKeyCd.AllowDrop = True
        Me.txtGoiraiKokyakuKeyCd.AllowSpace = False
        Me.txtGoiraiKokyakuKeyCd.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuKeyCd.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuKeyCd.CanCustomilze = True
        Me.txtGoiraiKokyakuKeyCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuKeyCd.Format = Nothing
        Me.txtGoiraiKokyakuKeyCd.Group = Nothing
        Me.txtGoiraiKokyakuKeyCd.GuideText = Nothing
        Me.txtGoiraiKokyakuKeyCd.HighLightText = True
        Me.txtGoiraiKokyakuKeyCd.IsRequired = False
        Me.txtGoiraiKokyakuKeyCd.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuKeyCd.Location = New System.Drawing.Point(283, 1038)
        Me.txtGoiraiKokyakuKeyCd.MaxLength = 4
        Me.txtGoiraiKokyakuKeyCd.Name = "txtGoiraiKokyakuKeyCd"
        Me.txtGoiraiKokyakuKeyCd.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiKokyakuKeyCd.TabIndex = 458
        Me.txtGoiraiKokyakuKeyCd.Tag = "9"
        Me.txtGoiraiKokyakuKeyCd.Value = ""
        '
        'txtGoiraiSyukaDoitsuKbn
        '
        Me.txtGoiraiSyukaDoitsuKbn.AllowDrop = True
        Me.txtGoiraiSyukaDoitsuKbn.AllowSpace = False
        Me.txtGoiraiSyukaDoitsuKbn.BackColor = System.Drawing.Color.White
        Me.txtGoiraiSyukaDoitsuKbn.BgColor = System.Drawing.Color.White
        Me.txtGoiraiSyukaDoitsuKbn.CanCustomilze = True
        Me.txtGoiraiSyukaDoitsuKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiSyukaDoitsuKbn.Format = Nothing
        Me.txtGoiraiSyukaDoitsuKbn.Group = Nothing
        Me.txtGoiraiSyukaDoitsuKbn.GuideText = Nothing
        Me.txtGoiraiSyukaDoitsuKbn.HighLightText = True
        Me.txtGoiraiSyukaDoitsuKbn.IsRequired = False
        Me.txtGoiraiSyukaDoitsuKbn.LinkLabelControl = Nothing
        Me.txtGoiraiSyukaDoitsuKbn.Location = New System.Drawing.Point(283, 1070)
        Me.txtGoiraiSyukaDoitsuKbn.MaxLength = 4
        Me.txtGoiraiSyukaDoitsuKbn.Name = "txtGoiraiSyukaDoitsuKbn"
        Me.txtGoiraiSyukaDoitsuKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiSyukaDoitsuKbn.TabIndex = 466
        Me.txtGoiraiSyukaDoitsuKbn.Tag = "9"
        Me.txtGoiraiSyukaDoitsuKbn.Value = ""
        '
        'txtTodokeSaihaitatsumailKbn
        '
        Me.txtTodokeSaihaitatsumailKbn.AllowDrop = True
        Me.txtTodokeSaihaitatsumailKbn.AllowSpace = False
        Me.txtTodokeSaihaitatsumailKbn.BackColor = System.Drawing.Color.White
        Me.txtTodokeSaihaitatsumailKbn.BgColor = System.Drawing.Color.White
        Me.txtTodokeSaihaitatsumailKbn.CanCustomilze = True
        Me.txtTodokeSaihaitatsumailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeSaihaitatsumailKbn.Format = Nothing
        Me.txtTodokeSaihaitatsumailKbn.Group = Nothing
        Me.txtTodokeSaihaitatsumailKbn.GuideText = Nothing
        Me.txtTodokeSaihaitatsumailKbn.HighLightText = True
        Me.txtTodokeSaihaitatsumailKbn.IsRequired = False
        Me.txtTodokeSaihaitatsumailKbn.LinkLabelControl = Nothing
        Me.txtTodokeSaihaitatsumailKbn.Location = New System.Drawing.Point(283, 1005)
        Me.txtTodokeSaihaitatsumailKbn.MaxLength = 4
        Me.txtTodokeSaihaitatsumailKbn.Name = "txtTodokeSaihaitatsumailKbn"
        Me.txtTodokeSaihaitatsumailKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeSaihaitatsumailKbn.TabIndex = 467
        Me.txtTodokeSaihaitatsumailKbn.Tag = "9"
        Me.txtTodokeSaihaitatsumailKbn.Value = ""
        '
        'lblGoiraiSyukaDoitsuKbn
        '
        Me.lblGoiraiSyukaDoitsuKbn.AutoSize = True
        Me.lblGoiraiSyukaDoitsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGoiraiSyukaDoitsuKbn.Group = Nothing
        Me.lblGoiraiSyukaDoitsuKbn.GuideText = Nothing
        Me.lblGoiraiSyukaDoitsuKbn.Location = New System.Drawing.Point(90, 1072)
        Me.lblGoiraiSyukaDoitsuKbn.Name = "lblGoiraiSyukaDoitsuKbn"
        Me.lblGoiraiSyukaDoitsuKbn.Size = New System.Drawing.Size(189, 13)
        Me.lblGoiraiSyukaDoitsuKbn.TabIndex = 453
        Me.lblGoiraiSyukaDoitsuKbn.Text = "ご依頼主 集荷先と同一区分:"
        Me.lblGoiraiSyukaDoitsuKbn.Value = "ご依頼主 集荷先と同一区分:"
        '
        'lblTodokeSaihaitatsumailKbn
        '
        Me.lblTodokeSaihaitatsumailKbn.AutoSize = True
        Me.lblTodokeSaihaitatsumailKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeSaihaitatsumailKbn.Group = Nothing
        Me.lblTodokeSaihaitatsumailKbn.GuideText = Nothing
        Me.lblTodokeSaihaitatsumailKbn.Location = New System.Drawing.Point(96, 1007)
        Me.lblTodokeSaihaitatsumailKbn.Name = "lblTodokeSaihaitatsumailKbn"
        Me.lblTodokeSaihaitatsumailKbn.Size = New System.Drawing.Size(182, 13)
        Me.lblTodokeSaihaitatsumailKbn.TabIndex = 452
        Me.lblTodokeSaihaitatsumailKbn.Text = "ご不在連絡メール利用区分:"
        Me.lblTodokeSaihaitatsumailKbn.Value = "ご不在連絡メール利用区分:"
        '
        'lblGoiraiKokyakuKeyCd
        '
        Me.lblGoiraiKokyakuKeyCd.AutoSize = True
        Me.lblGoiraiKokyakuKeyCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGoiraiKokyakuKeyCd.Group = Nothing
        Me.lblGoiraiKokyakuKeyCd.GuideText = Nothing
        Me.lblGoiraiKokyakuKeyCd.Location = New System.Drawing.Point(146, 1040)
        Me.lblGoiraiKokyakuKeyCd.Name = "lblGoiraiKokyakuKeyCd"
        Me.lblGoiraiKokyakuKeyCd.Size = New System.Drawing.Size(119, 13)
        Me.lblGoiraiKokyakuKeyCd.TabIndex = 454
        Me.lblGoiraiKokyakuKeyCd.Text = "ご依頼主 コード:"
        Me.lblGoiraiKokyakuKeyCd.Value = "ご依頼主 コード:"
        '
        'txtGoiraiKokyakuZip_2
        '
        Me.txtGoiraiKokyakuZip_2.AllowDrop = True
        Me.txtGoiraiKokyakuZip_2.AllowSpace = False
        Me.txtGoiraiKokyakuZip_2.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuZip_2.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuZip_2.CanCustomilze = True
        Me.txtGoiraiKokyakuZip_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuZip_2.Format = Nothing
        Me.txtGoiraiKokyakuZip_2.Group = Nothing
        Me.txtGoiraiKokyakuZip_2.GuideText = Nothing
        Me.txtGoiraiKokyakuZip_2.HighLightText = True
        Me.txtGoiraiKokyakuZip_2.IsRequired = False
        Me.txtGoiraiKokyakuZip_2.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuZip_2.Location = New System.Drawing.Point(367, 1103)
        Me.txtGoiraiKokyakuZip_2.MaxLength = 4
        Me.txtGoiraiKokyakuZip_2.Name = "txtGoiraiKokyakuZip_2"
        Me.txtGoiraiKokyakuZip_2.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiKokyakuZip_2.TabIndex = 464
        Me.txtGoiraiKokyakuZip_2.Tag = "9"
        Me.txtGoiraiKokyakuZip_2.Value = ""
        '
        'txtGoiraiKokyakuZip_1
        '
        Me.txtGoiraiKokyakuZip_1.AllowDrop = True
        Me.txtGoiraiKokyakuZip_1.AllowSpace = False
        Me.txtGoiraiKokyakuZip_1.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuZip_1.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuZip_1.CanCustomilze = True
        Me.txtGoiraiKokyakuZip_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuZip_1.Format = Nothing
        Me.txtGoiraiKokyakuZip_1.Group = Nothing
        Me.txtGoiraiKokyakuZip_1.GuideText = Nothing
        Me.txtGoiraiKokyakuZip_1.HighLightText = True
        Me.txtGoiraiKokyakuZip_1.IsRequired = False
        Me.txtGoiraiKokyakuZip_1.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuZip_1.Location = New System.Drawing.Point(283, 1103)
        Me.txtGoiraiKokyakuZip_1.MaxLength = 4
        Me.txtGoiraiKokyakuZip_1.Name = "txtGoiraiKokyakuZip_1"
        Me.txtGoiraiKokyakuZip_1.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiKokyakuZip_1.TabIndex = 463
        Me.txtGoiraiKokyakuZip_1.Tag = "9"
        Me.txtGoiraiKokyakuZip_1.Value = ""
        '
        'lblGoiraiKokyakuZip
        '
        Me.lblGoiraiKokyakuZip.AutoSize = True
        Me.lblGoiraiKokyakuZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGoiraiKokyakuZip.Group = Nothing
        Me.lblGoiraiKokyakuZip.GuideText = Nothing
        Me.lblGoiraiKokyakuZip.Location = New System.Drawing.Point(146, 1106)
        Me.lblGoiraiKokyakuZip.Name = "lblGoiraiKokyakuZip"
        Me.lblGoiraiKokyakuZip.Size = New System.Drawing.Size(133, 13)
        Me.lblGoiraiKokyakuZip.TabIndex = 450
        Me.lblGoiraiKokyakuZip.Text = "ご依頼主 郵便番号:"
        Me.lblGoiraiKokyakuZip.Value = "ご依頼主 郵便番号:"
        '
        'LabelEx111
        '
        Me.LabelEx111.AutoSize = True
        Me.LabelEx111.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx111.Group = Nothing
        Me.LabelEx111.GuideText = Nothing
        Me.LabelEx111.Location = New System.Drawing.Point(312, 1073)
        Me.LabelEx111.Name = "LabelEx111"
        Me.LabelEx111.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx111.TabIndex = 443
        Me.LabelEx111.Text = "列目"
        Me.LabelEx111.Value = "列目"
        '
        'LabelEx101
        '
        Me.LabelEx101.AutoSize = True
        Me.LabelEx101.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx101.Group = Nothing
        Me.LabelEx101.GuideText = Nothing
        Me.LabelEx101.Location = New System.Drawing.Point(312, 1008)
        Me.LabelEx101.Name = "LabelEx101"
        Me.LabelEx101.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx101.TabIndex = 444
        Me.LabelEx101.Text = "列目"
        Me.LabelEx101.Value = "列目"
        '
        'LabelEx106
        '
        Me.LabelEx106.AutoSize = True
    End Sub

End Class
