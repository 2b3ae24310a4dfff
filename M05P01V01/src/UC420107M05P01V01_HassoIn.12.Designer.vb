Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        '
        'LabelEx177
        '
        Me.LabelEx177.Location = New System.Drawing.Point(483, 2018)
        Me.LabelEx177.Name = "LabelEx177"
        Me.LabelEx177.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx177.TabIndex = 652
        Me.LabelEx177.Text = "列目"
        Me.LabelEx177.Value = "列目"
        '
        'LabelEx176
        '
        Me.LabelEx176.AutoSize = True
        Me.LabelEx176.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx176.Group = CType(0, Short)
        Me.LabelEx176.GuideText = Nothing
        Me.LabelEx176.Location = New System.Drawing.Point(399, 2018)
        Me.LabelEx176.Name = "LabelEx176"
        Me.LabelEx176.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx176.TabIndex = 651
        Me.LabelEx176.Text = "列目"
        Me.LabelEx176.Value = "列目"
        '
        'LabelEx174
        '
        Me.LabelEx174.AutoSize = True
        Me.LabelEx174.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx174.Group = CType(0, Short)
        Me.LabelEx174.GuideText = Nothing
        Me.LabelEx174.Location = New System.Drawing.Point(315, 1976)
        Me.LabelEx174.Name = "LabelEx174"
        Me.LabelEx174.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx174.TabIndex = 653
        Me.LabelEx174.Text = "列目"
        Me.LabelEx174.Value = "列目"
        '
        'LabelEx172
        '
        Me.LabelEx172.AutoSize = True
        Me.LabelEx172.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx172.Group = CType(0, Short)
        Me.LabelEx172.GuideText = Nothing
        Me.LabelEx172.Location = New System.Drawing.Point(315, 2018)
        Me.LabelEx172.Name = "LabelEx172"
        Me.LabelEx172.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx172.TabIndex = 654
        Me.LabelEx172.Text = "列目"
        Me.LabelEx172.Value = "列目"
        '
        'Panel119
        '
        Me.Panel119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel119.Location = New System.Drawing.Point(29, 2006)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(750, 1)
        Me.Panel119.TabIndex = 648
        '
        'Panel117
        '
        Me.Panel117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel117.Location = New System.Drawing.Point(29, 2006)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(750, 1)
        Me.Panel117.TabIndex = 641
        '
        'txtSyukaKokyaku2NmFix
        '
        Me.txtSyukaKokyaku2NmFix.AllowSpace = False
        Me.txtSyukaKokyaku2NmFix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku2NmFix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku2NmFix.CanCustomilze = True
        Me.txtSyukaKokyaku2NmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyaku2NmFix.Format = Nothing
        Me.txtSyukaKokyaku2NmFix.Group = CType(0, Short)
        Me.txtSyukaKokyaku2NmFix.GuideText = Nothing
        Me.txtSyukaKokyaku2NmFix.HighLightText = True
        Me.txtSyukaKokyaku2NmFix.IsRequired = False
        Me.txtSyukaKokyaku2NmFix.LinkLabelControl = Nothing
        Me.txtSyukaKokyaku2NmFix.Location = New System.Drawing.Point(623, 1923)
        Me.txtSyukaKokyaku2NmFix.Multiline = True
        Me.txtSyukaKokyaku2NmFix.Name = "txtSyukaKokyaku2NmFix"
        Me.txtSyukaKokyaku2NmFix.Size = New System.Drawing.Size(150, 38)
        Me.txtSyukaKokyaku2NmFix.TabIndex = 633
        Me.txtSyukaKokyaku2NmFix.Value = ""
        '
        'txtSyukaKokyaku2Nm
        '
        Me.txtSyukaKokyaku2Nm.AllowDrop = True
        Me.txtSyukaKokyaku2Nm.AllowSpace = False
        Me.txtSyukaKokyaku2Nm.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku2Nm.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku2Nm.CanCustomilze = True
        Me.txtSyukaKokyaku2Nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyaku2Nm.Format = Nothing
        Me.txtSyukaKokyaku2Nm.Group = CType(0, Short)
        Me.txtSyukaKokyaku2Nm.GuideText = Nothing
        Me.txtSyukaKokyaku2Nm.HighLightText = True
        Me.txtSyukaKokyaku2Nm.IsRequired = False
        Me.txtSyukaKokyaku2Nm.LinkLabelControl = Nothing
        Me.txtSyukaKokyaku2Nm.Location = New System.Drawing.Point(286, 1933)
        Me.txtSyukaKokyaku2Nm.MaxLength = 4
        Me.txtSyukaKokyaku2Nm.Name = "txtSyukaKokyaku2Nm"
        Me.txtSyukaKokyaku2Nm.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyaku2Nm.TabIndex = 634
        Me.txtSyukaKokyaku2Nm.Tag = "9"
        Me.txtSyukaKokyaku2Nm.Value = ""
        '
        'lblSyukaKokyaku2Nm
        '
        Me.lblSyukaKokyaku2Nm.AutoSize = True
        Me.lblSyukaKokyaku2Nm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyaku2Nm.Group = CType(0, Short)
        Me.lblSyukaKokyaku2Nm.GuideText = Nothing
        Me.lblSyukaKokyaku2Nm.Location = New System.Drawing.Point(184, 1936)
        Me.lblSyukaKokyaku2Nm.Name = "lblSyukaKokyaku2Nm"
        Me.lblSyukaKokyaku2Nm.Size = New System.Drawing.Size(98, 13)
        Me.lblSyukaKokyaku2Nm.TabIndex = 632
        Me.lblSyukaKokyaku2Nm.Text = "集荷先 名称2:"
        Me.lblSyukaKokyaku2Nm.Value = "集荷先 名称2:"
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx53.Group = CType(0, Short)
        Me.LabelEx53.GuideText = Nothing
        Me.LabelEx53.Location = New System.Drawing.Point(315, 1936)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx53.TabIndex = 631
        Me.LabelEx53.Text = "列目"
        Me.LabelEx53.Value = "列目"
        '
        'Panel113
        '
        Me.Panel113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel113.Location = New System.Drawing.Point(29, 1966)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(750, 1)
        Me.Panel113.TabIndex = 629
        '
        'txtSyukaKokyaku1NmFix
        '
        Me.txtSyukaKokyaku1NmFix.AllowSpace = False
        Me.txtSyukaKokyaku1NmFix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku1NmFix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku1NmFix.CanCustomilze = True
        Me.txtSyukaKokyaku1NmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyaku1NmFix.Format = Nothing
        Me.txtSyukaKokyaku1NmFix.Group = CType(0, Short)
        Me.txtSyukaKokyaku1NmFix.GuideText = Nothing
        Me.txtSyukaKokyaku1NmFix.HighLightText = True
        Me.txtSyukaKokyaku1NmFix.IsRequired = False
        Me.txtSyukaKokyaku1NmFix.LinkLabelControl = Nothing
        Me.txtSyukaKokyaku1NmFix.Location = New System.Drawing.Point(623, 1872)
        Me.txtSyukaKokyaku1NmFix.Multiline = True
        Me.txtSyukaKokyaku1NmFix.Name = "txtSyukaKokyaku1NmFix"
        Me.txtSyukaKokyaku1NmFix.Size = New System.Drawing.Size(150, 38)
        Me.txtSyukaKokyaku1NmFix.TabIndex = 627
        Me.txtSyukaKokyaku1NmFix.Value = ""
        '
        'txtSyukaKokyaku1Nm
        '
        Me.txtSyukaKokyaku1Nm.AllowDrop = True
        Me.txtSyukaKokyaku1Nm.AllowSpace = False
        Me.txtSyukaKokyaku1Nm.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku1Nm.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku1Nm.CanCustomilze = True
        Me.txtSyukaKokyaku1Nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyaku1Nm.Format = Nothing
        Me.txtSyukaKokyaku1Nm.Group = CType(0, Short)
        Me.txtSyukaKokyaku1Nm.GuideText = Nothing
        Me.txtSyukaKokyaku1Nm.HighLightText = True
        Me.txtSyukaKokyaku1Nm.IsRequired = False
        Me.txtSyukaKokyaku1Nm.LinkLabelControl = Nothing
        Me.txtSyukaKokyaku1Nm.Location = New System.Drawing.Point(286, 1882)
        Me.txtSyukaKokyaku1Nm.MaxLength = 4
        Me.txtSyukaKokyaku1Nm.Name = "txtSyukaKokyaku1Nm"
        Me.txtSyukaKokyaku1Nm.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyaku1Nm.TabIndex = 628
        Me.txtSyukaKokyaku1Nm.Tag = "9"
        Me.txtSyukaKokyaku1Nm.Value = ""
        '
        'lblSyukaKokyaku1Nm
        '
        Me.lblSyukaKokyaku1Nm.AutoSize = True
        Me.lblSyukaKokyaku1Nm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyaku1Nm.Group = CType(0, Short)
        Me.lblSyukaKokyaku1Nm.GuideText = Nothing
        Me.lblSyukaKokyaku1Nm.Location = New System.Drawing.Point(184, 1885)
        Me.lblSyukaKokyaku1Nm.Name = "lblSyukaKokyaku1Nm"
        Me.lblSyukaKokyaku1Nm.Size = New System.Drawing.Size(98, 13)
        Me.lblSyukaKokyaku1Nm.TabIndex = 626
        Me.lblSyukaKokyaku1Nm.Text = "集荷先 名称1:"
        Me.lblSyukaKokyaku1Nm.Value = "集荷先 名称1:"
        '
        'LabelEx160
        '
        Me.LabelEx160.AutoSize = True
        Me.LabelEx160.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx160.Group = CType(0, Short)
        Me.LabelEx160.GuideText = Nothing
        Me.LabelEx160.Location = New System.Drawing.Point(315, 1885)
        Me.LabelEx160.Name = "LabelEx160"
        Me.LabelEx160.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx160.TabIndex = 625
        Me.LabelEx160.Text = "列目"
        Me.LabelEx160.Value = "列目"
        '
        'Panel111
        '
        Me.Panel111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel111.Location = New System.Drawing.Point(29, 1915)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(750, 1)
        Me.Panel111.TabIndex = 623
        '
        'Panel112
        '
        Me.Panel112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel112.Location = New System.Drawing.Point(29, 1966)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(750, 1)
        Me.Panel112.TabIndex = 624
        '
        'txtSyukaKokyakuAdr3Fix
        '
        Me.txtSyukaKokyakuAdr3Fix.AllowSpace = False
        Me.txtSyukaKokyakuAdr3Fix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr3Fix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr3Fix.CanCustomilze = True
        Me.txtSyukaKokyakuAdr3Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuAdr3Fix.Format = Nothing
        Me.txtSyukaKokyakuAdr3Fix.Group = CType(0, Short)
        Me.txtSyukaKokyakuAdr3Fix.GuideText = Nothing
        Me.txtSyukaKokyakuAdr3Fix.HighLightText = True
        Me.txtSyukaKokyakuAdr3Fix.IsRequired = False
        Me.txtSyukaKokyakuAdr3Fix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuAdr3Fix.Location = New System.Drawing.Point(623, 1821)
        Me.txtSyukaKokyakuAdr3Fix.Multiline = True
        Me.txtSyukaKokyakuAdr3Fix.Name = "txtSyukaKokyakuAdr3Fix"
        Me.txtSyukaKokyakuAdr3Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtSyukaKokyakuAdr3Fix.TabIndex = 621
        Me.txtSyukaKokyakuAdr3Fix.Value = ""
        '
        'txtSyukaKokyakuAdr3
        '
        Me.txtSyukaKokyakuAdr3.AllowDrop = True
        Me.txtSyukaKokyakuAdr3.AllowSpace = False
        Me.txtSyukaKokyakuAdr3.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr3.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr3.CanCustomilze = True
        Me.txtSyukaKokyakuAdr3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuAdr3.Format = Nothing
        Me.txtSyukaKokyakuAdr3.Group = CType(0, Short)
        Me.txtSyukaKokyakuAdr3.GuideText = Nothing
        Me.txtSyukaKokyakuAdr3.HighLightText = True
        Me.txtSyukaKokyakuAdr3.IsRequired = False
        Me.txtSyukaKokyakuAdr3.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuAdr3.Location = New System.Drawing.Point(286, 1831)
        Me.txtSyukaKokyakuAdr3.MaxLength = 4
        Me.txtSyukaKokyakuAdr3.Name = "txtSyukaKokyakuAdr3"
        Me.txtSyukaKokyakuAdr3.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuAdr3.TabIndex = 622
        Me.txtSyukaKokyakuAdr3.Tag = "9"
        Me.txtSyukaKokyakuAdr3.Value = ""
        '
        'lblSyukaKokyakuAdr3
        '
        Me.lblSyukaKokyakuAdr3.AutoSize = True
        Me.lblSyukaKokyakuAdr3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyakuAdr3.Group = CType(0, Short)
        Me.lblSyukaKokyakuAdr3.GuideText = Nothing
        Me.lblSyukaKokyakuAdr3.Location = New System.Drawing.Point(184, 1834)
        Me.lblSyukaKokyakuAdr3.Name = "lblSyukaKokyakuAdr3"
        Me.lblSyukaKokyakuAdr3.Size = New System.Drawing.Size(98, 13)
        Me.lblSyukaKokyakuAdr3.TabIndex = 620
        Me.lblSyukaKokyakuAdr3.Text = "集荷先 住所3:"
        Me.lblSyukaKokyakuAdr3.Value = "集荷先 住所3:"
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx49.Group = CType(0, Short)
        Me.LabelEx49.GuideText = Nothing
        Me.LabelEx49.Location = New System.Drawing.Point(315, 1834)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx49.TabIndex = 619
        Me.LabelEx49.Text = "列目"
        Me.LabelEx49.Value = "列目"
        '
        'Panel109
        '
        Me.Panel109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel109.Location = New System.Drawing.Point(29, 1915)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(750, 1)
        Me.Panel109.TabIndex = 617
        '
        'Panel110
        '
        Me.Panel110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel110.Location = New System.Drawing.Point(29, 1864)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(750, 1)
        Me.Panel110.TabIndex = 618
        '
        'txtSyukaKokyakuAdr2Fix
        '
        Me.txtSyukaKokyakuAdr2Fix.AllowSpace = False
        Me.txtSyukaKokyakuAdr2Fix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr2Fix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr2Fix.CanCustomilze = True
        Me.txtSyukaKokyakuAdr2Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuAdr2Fix.Format = Nothing
        Me.txtSyukaKokyakuAdr2Fix.Group = CType(0, Short)
        Me.txtSyukaKokyakuAdr2Fix.GuideText = Nothing
        Me.txtSyukaKokyakuAdr2Fix.HighLightText = True
        Me.txtSyukaKokyakuAdr2Fix.IsRequired = False
        Me.txtSyukaKokyakuAdr2Fix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuAdr2Fix.Location = New System.Drawing.Point(623, 1770)
        Me.txtSyukaKokyakuAdr2Fix.Multiline = True
        Me.txtSyukaKokyakuAdr2Fix.Name = "txtSyukaKokyakuAdr2Fix"
        Me.txtSyukaKokyakuAdr2Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtSyukaKokyakuAdr2Fix.TabIndex = 615
        Me.txtSyukaKokyakuAdr2Fix.Value = ""
        '
        'txtSyukaKokyakuAdr2
        '
        Me.txtSyukaKokyakuAdr2.AllowDrop = True
        Me.txtSyukaKokyakuAdr2.AllowSpace = False
        Me.txtSyukaKokyakuAdr2.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr2.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr2.CanCustomilze = True
        Me.txtSyukaKokyakuAdr2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuAdr2.Format = Nothing
        Me.txtSyukaKokyakuAdr2.Group = CType(0, Short)
        Me.txtSyukaKokyakuAdr2.GuideText = Nothing
        Me.txtSyukaKokyakuAdr2.HighLightText = True
        Me.txtSyukaKokyakuAdr2.IsRequired = False
        Me.txtSyukaKokyakuAdr2.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuAdr2.Location = New System.Drawing.Point(286, 1780)
        Me.txtSyukaKokyakuAdr2.MaxLength = 4
        Me.txtSyukaKokyakuAdr2.Name = "txtSyukaKokyakuAdr2"
        Me.txtSyukaKokyakuAdr2.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuAdr2.TabIndex = 616
        Me.txtSyukaKokyakuAdr2.Tag = "9"
        Me.txtSyukaKokyakuAdr2.Value = ""
        '
        'lblSyukaKokyakuAdr2
        '
        Me.lblSyukaKokyakuAdr2.AutoSize = True
        Me.lblSyukaKokyakuAdr2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyakuAdr2.Group = CType(0, Short)
        Me.lblSyukaKokyakuAdr2.GuideText = Nothing
        Me.lblSyukaKokyakuAdr2.Location = New System.Drawing.Point(184, 1783)
        Me.lblSyukaKokyakuAdr2.Name = "lblSyukaKokyakuAdr2"
        Me.lblSyukaKokyakuAdr2.Size = New System.Drawing.Size(98, 13)
        Me.lblSyukaKokyakuAdr2.TabIndex = 614
        Me.lblSyukaKokyakuAdr2.Text = "集荷先 住所2:"
        Me.lblSyukaKokyakuAdr2.Value = "集荷先 住所2:"
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx45.Group = CType(0, Short)
        Me.LabelEx45.GuideText = Nothing
        Me.LabelEx45.Location = New System.Drawing.Point(315, 1783)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx45.TabIndex = 613
        Me.LabelEx45.Text = "列目"
        Me.LabelEx45.Value = "列目"
        '
        'Panel107
        '
        Me.Panel107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel107.Location = New System.Drawing.Point(29, 1864)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(750, 1)
        Me.Panel107.TabIndex = 611
        '
        'Panel108
        '
        Me.Panel108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel108.Location = New System.Drawing.Point(29, 1814)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(750, 1)
        Me.Panel108.TabIndex = 612
        '
        'txtSyukaKokyakuAdr1Fix
        '
        Me.txtSyukaKokyakuAdr1Fix.AllowSpace = False
        Me.txtSyukaKokyakuAdr1Fix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr1Fix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr1Fix.CanCustomilze = True
        Me.txtSyukaKokyakuAdr1Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuAdr1Fix.Format = Nothing
        Me.txtSyukaKokyakuAdr1Fix.Group = CType(0, Short)
        Me.txtSyukaKokyakuAdr1Fix.GuideText = Nothing
        Me.txtSyukaKokyakuAdr1Fix.HighLightText = True
        Me.txtSyukaKokyakuAdr1Fix.IsRequired = False
        Me.txtSyukaKokyakuAdr1Fix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuAdr1Fix.Location = New System.Drawing.Point(623, 1719)
        Me.txtSyukaKokyakuAdr1Fix.Multiline = True
        Me.txtSyukaKokyakuAdr1Fix.Name = "txtSyukaKokyakuAdr1Fix"
        Me.txtSyukaKokyakuAdr1Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtSyukaKokyakuAdr1Fix.TabIndex = 609
        Me.txtSyukaKokyakuAdr1Fix.Value = ""
        '
        'txtSyukaKokyakuAdr1
        '
        Me.txtSyukaKokyakuAdr1.AllowDrop = True
        Me.txtSyukaKokyakuAdr1.AllowSpace = False
        Me.txtSyukaKokyakuAdr1.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr1.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr1.CanCustomilze = True
        Me.txtSyukaKokyakuAdr1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuAdr1.Format = Nothing
        Me.txtSyukaKokyakuAdr1.Group = CType(0, Short)
        Me.txtSyukaKokyakuAdr1.GuideText = Nothing
        Me.txtSyukaKokyakuAdr1.HighLightText = True
        Me.txtSyukaKokyakuAdr1.IsRequired = False
        Me.txtSyukaKokyakuAdr1.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuAdr1.Location = New System.Drawing.Point(286, 1729)
        Me.txtSyukaKokyakuAdr1.MaxLength = 4
        Me.txtSyukaKokyakuAdr1.Name = "txtSyukaKokyakuAdr1"
        Me.txtSyukaKokyakuAdr1.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuAdr1.TabIndex = 610
        Me.txtSyukaKokyakuAdr1.Tag = "9"
        Me.txtSyukaKokyakuAdr1.Value = ""
        '
        'lblSyukaKokyakuAdr1
        '
        Me.lblSyukaKokyakuAdr1.AutoSize = True
        Me.lblSyukaKokyakuAdr1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyakuAdr1.Group = CType(0, Short)
        Me.lblSyukaKokyakuAdr1.GuideText = Nothing
        Me.lblSyukaKokyakuAdr1.Location = New System.Drawing.Point(184, 1732)
        Me.lblSyukaKokyakuAdr1.Name = "lblSyukaKokyakuAdr1"
        Me.lblSyukaKokyakuAdr1.Size = New System.Drawing.Size(98, 13)
        Me.lblSyukaKokyakuAdr1.TabIndex = 608
        Me.lblSyukaKokyakuAdr1.Text = "集荷先 住所1:"
        Me.lblSyukaKokyakuAdr1.Value = "集荷先 住所1:"
        '
        'LabelEx163
        '
        Me.LabelEx163.AutoSize = True
        Me.LabelEx163.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx163.Group = CType(0, Short)
        Me.LabelEx163.GuideText = Nothing
        Me.LabelEx163.Location = New System.Drawing.Point(315, 1732)
        Me.LabelEx163.Name = "LabelEx163"
        Me.LabelEx163.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx163.TabIndex = 607
        Me.LabelEx163.Text = "列目"
        Me.LabelEx163.Value = "列目"
        '
        'Panel104
        '
        Me.Panel104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel104.Location = New System.Drawing.Point(29, 1814)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(750, 1)
        Me.Panel104.TabIndex = 605
        '
        'Panel106
        '
        Me.Panel106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel106.Location = New System.Drawing.Point(29, 1763)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(750, 1)
        Me.Panel106.TabIndex = 606
        '
        'txtSyukaIraisakiTenshoCdFix
        '
        Me.txtSyukaIraisakiTenshoCdFix.AllowSpace = False
        Me.txtSyukaIraisakiTenshoCdFix.BackColor = System.Drawing.Color.White
        Me.txtSyukaIraisakiTenshoCdFix.BgColor = System.Drawing.Color.White
        Me.txtSyukaIraisakiTenshoCdFix.CanCustomilze = True
        Me.txtSyukaIraisakiTenshoCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaIraisakiTenshoCdFix.Format = Nothing
        Me.txtSyukaIraisakiTenshoCdFix.Group = CType(0, Short)
        Me.txtSyukaIraisakiTenshoCdFix.GuideText = Nothing
        Me.txtSyukaIraisakiTenshoCdFix.HighLightText = True
        Me.txtSyukaIraisakiTenshoCdFix.IsRequired = False
        Me.txtSyukaIraisakiTenshoCdFix.LinkLabelControl = Nothing
        Me.txtSyukaIraisakiTenshoCdFix.Location = New System.Drawing.Point(623, 1652)
        Me.txtSyukaIraisakiTenshoCdFix.Name = "txtSyukaIraisakiTenshoCdFix"
        Me.txtSyukaIraisakiTenshoCdFix.Size = New System.Drawing.Size(61, 19)
        Me.txtSyukaIraisakiTenshoCdFix.TabIndex = 596
        Me.txtSyukaIraisakiTenshoCdFix.Value = ""
        '
        'txtSyukaKokyakuKeyCdFix
        '
        Me.txtSyukaKokyakuKeyCdFix.AllowSpace = False
        Me.txtSyukaKokyakuKeyCdFix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuKeyCdFix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuKeyCdFix.CanCustomilze = True
        Me.txtSyukaKokyakuKeyCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuKeyCdFix.Format = Nothing
        Me.txtSyukaKokyakuKeyCdFix.Group = CType(0, Short)
        Me.txtSyukaKokyakuKeyCdFix.GuideText = Nothing
        Me.txtSyukaKokyakuKeyCdFix.HighLightText = True
        Me.txtSyukaKokyakuKeyCdFix.IsRequired = False
        Me.txtSyukaKokyakuKeyCdFix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuKeyCdFix.Location = New System.Drawing.Point(620, 1556)
        Me.txtSyukaKokyakuKeyCdFix.Name = "txtSyukaKokyakuKeyCdFix"
        Me.txtSyukaKokyakuKeyCdFix.Size = New System.Drawing.Size(150, 19)
        Me.txtSyukaKokyakuKeyCdFix.TabIndex = 597
        Me.txtSyukaKokyakuKeyCdFix.Value = ""
        '
        'txtSyukaKokyakuzipFix
        '
        Me.txtSyukaKokyakuzipFix.AllowSpace = False
        Me.txtSyukaKokyakuzipFix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuzipFix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuzipFix.CanCustomilze = True
        Me.txtSyukaKokyakuzipFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuzipFix.Format = Nothing
        Me.txtSyukaKokyakuzipFix.Group = CType(0, Short)
        Me.txtSyukaKokyakuzipFix.GuideText = Nothing
        Me.txtSyukaKokyakuzipFix.HighLightText = True
        Me.txtSyukaKokyakuzipFix.IsRequired = False
        Me.txtSyukaKokyakuzipFix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuzipFix.Location = New System.Drawing.Point(623, 1684)
        Me.txtSyukaKokyakuzipFix.Name = "txtSyukaKokyakuzipFix"
        Me.txtSyukaKokyakuzipFix.Size = New System.Drawing.Size(58, 19)
        Me.txtSyukaKokyakuzipFix.TabIndex = 594
        Me.txtSyukaKokyakuzipFix.Text = "___-____"
        Me.txtSyukaKokyakuzipFix.Value = "___-____"
        '
        'txtSyukaIraisakiTenshoCd
        '
        Me.txtSyukaIraisakiTenshoCd.AllowDrop = True
        Me.txtSyukaIraisakiTenshoCd.AllowSpace = False
        Me.txtSyukaIraisakiTenshoCd.BackColor = System.Drawing.Color.White
        Me.txtSyukaIraisakiTenshoCd.BgColor = System.Drawing.Color.White
        Me.txtSyukaIraisakiTenshoCd.CanCustomilze = True
        Me.txtSyukaIraisakiTenshoCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaIraisakiTenshoCd.Format = Nothing
        Me.txtSyukaIraisakiTenshoCd.Group = CType(0, Short)
        Me.txtSyukaIraisakiTenshoCd.GuideText = Nothing
        Me.txtSyukaIraisakiTenshoCd.HighLightText = True
        Me.txtSyukaIraisakiTenshoCd.IsRequired = False
        Me.txtSyukaIraisakiTenshoCd.LinkLabelControl = Nothing
        Me.txtSyukaIraisakiTenshoCd.Location = New System.Drawing.Point(286, 1652)
        Me.txtSyukaIraisakiTenshoCd.MaxLength = 4
        Me.txtSyukaIraisakiTenshoCd.Name = "txtSyukaIraisakiTenshoCd"
        Me.txtSyukaIraisakiTenshoCd.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaIraisakiTenshoCd.TabIndex = 595
        Me.txtSyukaIraisakiTenshoCd.Tag = "9"
        Me.txtSyukaIraisakiTenshoCd.Value = ""
        '
        'txtSyukaKokyakuKeyCd
        '
        Me.txtSyukaKokyakuKeyCd.AllowDrop = True
        Me.txtSyukaKokyakuKeyCd.AllowSpace = False
        Me.txtSyukaKokyakuKeyCd.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuKeyCd.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuKeyCd.CanCustomilze = True
        Me.txtSyukaKokyakuKeyCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuKeyCd.Format = Nothing
        Me.txtSyukaKokyakuKeyCd.Group = CType(0, Short)
        Me.txtSyukaKokyakuKeyCd.GuideText = Nothing
        Me.txtSyukaKokyakuKeyCd.HighLightText = True
        Me.txtSyukaKokyakuKeyCd.IsRequired = False
        Me.txtSyukaKokyakuKeyCd.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuKeyCd.Location = New System.Drawing.Point(283, 1556)
        Me.txtSyukaKokyakuKeyCd.MaxLength = 4
        Me.txtSyukaKokyakuKeyCd.Name = "txtSyukaKokyakuKeyCd"
        Me.txtSyukaKokyakuKeyCd.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuKeyCd.TabIndex = 598
        Me.txtSyukaKokyakuKeyCd.Tag = "9"
        Me.txtSyukaKokyakuKeyCd.Value = ""
        '
        'lblSyukaIraisakiTenshoCd
        '
        Me.lblSyukaIraisakiTenshoCd.AutoSize = True
        Me.lblSyukaIraisakiTenshoCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaIraisakiTenshoCd.Group = CType(0, Short)
        Me.lblSyukaIraisakiTenshoCd.GuideText = Nothing
        Me.lblSyukaIraisakiTenshoCd.Location = New System.Drawing.Point(135, 1654)
        Me.lblSyukaIraisakiTenshoCd.Name = "lblSyukaIraisakiTenshoCd"
        Me.lblSyukaIraisakiTenshoCd.Size = New System.Drawing.Size(147, 13)
        Me.lblSyukaIraisakiTenshoCd.TabIndex = 592
        Me.lblSyukaIraisakiTenshoCd.Text = "集荷先 依頼先店所名:"
        Me.lblSyukaIraisakiTenshoCd.Value = "集荷先 依頼先店所名:"
        '
        'lblSyukaKokyakuKeyCd
        '
        Me.lblSyukaKokyakuKeyCd.AutoSize = True
        Me.lblSyukaKokyakuKeyCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyakuKeyCd.Group = CType(0, Short)
        Me.lblSyukaKokyakuKeyCd.GuideText = Nothing
        Me.lblSyukaKokyakuKeyCd.Location = New System.Drawing.Point(174, 1558)
        Me.lblSyukaKokyakuKeyCd.Name = "lblSyukaKokyakuKeyCd"
        Me.lblSyukaKokyakuKeyCd.Size = New System.Drawing.Size(105, 13)
        Me.lblSyukaKokyakuKeyCd.TabIndex = 593
        Me.lblSyukaKokyakuKeyCd.Text = "集荷先 コード:"
        Me.lblSyukaKokyakuKeyCd.Value = "集荷先 コード:"
        '
        'txtSyukaKokyakuzip_2
        '
        Me.txtSyukaKokyakuzip_2.AllowDrop = True
        Me.txtSyukaKokyakuzip_2.AllowSpace = False
        Me.txtSyukaKokyakuzip_2.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuzip_2.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuzip_2.CanCustomilze = True
        Me.txtSyukaKokyakuzip_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuzip_2.Format = Nothing
        Me.txtSyukaKokyakuzip_2.Group = CType(0, Short)
        Me.txtSyukaKokyakuzip_2.GuideText = Nothing
        Me.txtSyukaKokyakuzip_2.HighLightText = True
        Me.txtSyukaKokyakuzip_2.IsRequired = False
        Me.txtSyukaKokyakuzip_2.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuzip_2.Location = New System.Drawing.Point(370, 1684)
        Me.txtSyukaKokyakuzip_2.MaxLength = 4
        Me.txtSyukaKokyakuzip_2.Name = "txtSyukaKokyakuzip_2"
    End Sub

End Class
