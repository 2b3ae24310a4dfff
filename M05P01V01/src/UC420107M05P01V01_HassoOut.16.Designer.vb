Partial Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'txtSyukaKokyakuAdr2Fix
        '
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
        Me.txtSyukaKokyakuAdr2.Group = Nothing
        Me.txtSyukaKokyakuAdr2.GuideText = Nothing
        Me.txtSyukaKokyakuAdr2.HighLightText = True
        Me.txtSyukaKokyakuAdr2.IsRequired = False
        Me.txtSyukaKokyakuAdr2.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuAdr2.Location = New System.Drawing.Point(303, 2097)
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
        Me.lblSyukaKokyakuAdr2.Group = Nothing
        Me.lblSyukaKokyakuAdr2.GuideText = Nothing
        Me.lblSyukaKokyakuAdr2.Location = New System.Drawing.Point(201, 2100)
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
        Me.LabelEx45.Group = Nothing
        Me.LabelEx45.GuideText = Nothing
        Me.LabelEx45.Location = New System.Drawing.Point(332, 2100)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx45.TabIndex = 613
        Me.LabelEx45.Text = "列目"
        Me.LabelEx45.Value = "列目"
        '
        'txtSyukaKokyakuAdr1Fix
        '
        Me.txtSyukaKokyakuAdr1Fix.AllowSpace = False
        Me.txtSyukaKokyakuAdr1Fix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr1Fix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr1Fix.CanCustomilze = True
        Me.txtSyukaKokyakuAdr1Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuAdr1Fix.Format = Nothing
        Me.txtSyukaKokyakuAdr1Fix.Group = Nothing
        Me.txtSyukaKokyakuAdr1Fix.GuideText = Nothing
        Me.txtSyukaKokyakuAdr1Fix.HighLightText = True
        Me.txtSyukaKokyakuAdr1Fix.IsRequired = False
        Me.txtSyukaKokyakuAdr1Fix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuAdr1Fix.Location = New System.Drawing.Point(608, 2036)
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
        Me.txtSyukaKokyakuAdr1.Group = Nothing
        Me.txtSyukaKokyakuAdr1.GuideText = Nothing
        Me.txtSyukaKokyakuAdr1.HighLightText = True
        Me.txtSyukaKokyakuAdr1.IsRequired = False
        Me.txtSyukaKokyakuAdr1.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuAdr1.Location = New System.Drawing.Point(303, 2046)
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
        Me.lblSyukaKokyakuAdr1.Group = Nothing
        Me.lblSyukaKokyakuAdr1.GuideText = Nothing
        Me.lblSyukaKokyakuAdr1.Location = New System.Drawing.Point(201, 2049)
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
        Me.LabelEx163.Group = Nothing
        Me.LabelEx163.GuideText = Nothing
        Me.LabelEx163.Location = New System.Drawing.Point(332, 2049)
        Me.LabelEx163.Name = "LabelEx163"
        Me.LabelEx163.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx163.TabIndex = 607
        Me.LabelEx163.Text = "列目"
        Me.LabelEx163.Value = "列目"
        '
        'drpGoiraiMailriyoKbn
        '
        Me.drpGoiraiMailriyoKbn.BackColor = System.Drawing.Color.White
        Me.drpGoiraiMailriyoKbn.BgColor = System.Drawing.Color.White
        Me.drpGoiraiMailriyoKbn.CanCustomilze = True
        Me.drpGoiraiMailriyoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpGoiraiMailriyoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpGoiraiMailriyoKbn.FormattingEnabled = True
        Me.drpGoiraiMailriyoKbn.Group = Nothing
        Me.drpGoiraiMailriyoKbn.GuideText = Nothing
        Me.drpGoiraiMailriyoKbn.IsRequired = False
        Me.drpGoiraiMailriyoKbn.KBN_NAME = "ご依頼主 メール利用区分"
        Me.drpGoiraiMailriyoKbn.Location = New System.Drawing.Point(608, 1874)
        Me.drpGoiraiMailriyoKbn.Name = "drpGoiraiMailriyoKbn"
        Me.drpGoiraiMailriyoKbn.Size = New System.Drawing.Size(112, 20)
        Me.drpGoiraiMailriyoKbn.TabIndex = 604
        Me.drpGoiraiMailriyoKbn.Value = ""
        '
        'txtSyukaIraisakiTenshoCdFix
        '
        Me.txtSyukaIraisakiTenshoCdFix.AllowSpace = False
        Me.txtSyukaIraisakiTenshoCdFix.BackColor = System.Drawing.Color.White
        Me.txtSyukaIraisakiTenshoCdFix.BgColor = System.Drawing.Color.White
        Me.txtSyukaIraisakiTenshoCdFix.CanCustomilze = True
        Me.txtSyukaIraisakiTenshoCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaIraisakiTenshoCdFix.Format = Nothing
        Me.txtSyukaIraisakiTenshoCdFix.Group = Nothing
        Me.txtSyukaIraisakiTenshoCdFix.GuideText = Nothing
        Me.txtSyukaIraisakiTenshoCdFix.HighLightText = True
        Me.txtSyukaIraisakiTenshoCdFix.IsRequired = False
        Me.txtSyukaIraisakiTenshoCdFix.LinkLabelControl = Nothing
        Me.txtSyukaIraisakiTenshoCdFix.Location = New System.Drawing.Point(608, 1972)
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
        Me.txtSyukaKokyakuKeyCdFix.Group = Nothing
        Me.txtSyukaKokyakuKeyCdFix.GuideText = Nothing
        Me.txtSyukaKokyakuKeyCdFix.HighLightText = True
        Me.txtSyukaKokyakuKeyCdFix.IsRequired = False
        Me.txtSyukaKokyakuKeyCdFix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuKeyCdFix.Location = New System.Drawing.Point(608, 1907)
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
        Me.txtSyukaKokyakuzipFix.Group = Nothing
        Me.txtSyukaKokyakuzipFix.GuideText = Nothing
        Me.txtSyukaKokyakuzipFix.HighLightText = True
        Me.txtSyukaKokyakuzipFix.IsRequired = False
        Me.txtSyukaKokyakuzipFix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuzipFix.Location = New System.Drawing.Point(608, 2004)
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
        Me.txtSyukaIraisakiTenshoCd.Group = Nothing
        Me.txtSyukaIraisakiTenshoCd.GuideText = Nothing
        Me.txtSyukaIraisakiTenshoCd.HighLightText = True
        Me.txtSyukaIraisakiTenshoCd.IsRequired = False
        Me.txtSyukaIraisakiTenshoCd.LinkLabelControl = Nothing
        Me.txtSyukaIraisakiTenshoCd.Location = New System.Drawing.Point(303, 1972)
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
        Me.txtSyukaKokyakuKeyCd.Group = Nothing
        Me.txtSyukaKokyakuKeyCd.GuideText = Nothing
        Me.txtSyukaKokyakuKeyCd.HighLightText = True
        Me.txtSyukaKokyakuKeyCd.IsRequired = False
        Me.txtSyukaKokyakuKeyCd.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuKeyCd.Location = New System.Drawing.Point(303, 1907)
        Me.txtSyukaKokyakuKeyCd.MaxLength = 4
        Me.txtSyukaKokyakuKeyCd.Name = "txtSyukaKokyakuKeyCd"
        Me.txtSyukaKokyakuKeyCd.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuKeyCd.TabIndex = 598
        Me.txtSyukaKokyakuKeyCd.Tag = "9"
        Me.txtSyukaKokyakuKeyCd.Value = ""
        '
        'txtGoiraiMailriyoKbn
        '
        Me.txtGoiraiMailriyoKbn.AllowDrop = True
        Me.txtGoiraiMailriyoKbn.AllowSpace = False
        Me.txtGoiraiMailriyoKbn.BackColor = System.Drawing.Color.White
        Me.txtGoiraiMailriyoKbn.BgColor = System.Drawing.Color.White
        Me.txtGoiraiMailriyoKbn.CanCustomilze = True
        Me.txtGoiraiMailriyoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiMailriyoKbn.Format = Nothing
        Me.txtGoiraiMailriyoKbn.Group = Nothing
        Me.txtGoiraiMailriyoKbn.GuideText = Nothing
        Me.txtGoiraiMailriyoKbn.HighLightText = True
        Me.txtGoiraiMailriyoKbn.IsRequired = False
        Me.txtGoiraiMailriyoKbn.LinkLabelControl = Nothing
        Me.txtGoiraiMailriyoKbn.Location = New System.Drawing.Point(303, 1874)
        Me.txtGoiraiMailriyoKbn.MaxLength = 4
        Me.txtGoiraiMailriyoKbn.Name = "txtGoiraiMailriyoKbn"
        Me.txtGoiraiMailriyoKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiMailriyoKbn.TabIndex = 602
        Me.txtGoiraiMailriyoKbn.Tag = "9"
        Me.txtGoiraiMailriyoKbn.Value = ""
        '
        'lblGoiraiMailriyoKbn
        '
        Me.lblGoiraiMailriyoKbn.AutoSize = True
        Me.lblGoiraiMailriyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGoiraiMailriyoKbn.Group = Nothing
        Me.lblGoiraiMailriyoKbn.GuideText = Nothing
        Me.lblGoiraiMailriyoKbn.Location = New System.Drawing.Point(124, 1876)
        Me.lblGoiraiMailriyoKbn.Name = "lblGoiraiMailriyoKbn"
        Me.lblGoiraiMailriyoKbn.Size = New System.Drawing.Size(175, 13)
        Me.lblGoiraiMailriyoKbn.TabIndex = 591
        Me.lblGoiraiMailriyoKbn.Text = "ご依頼主 メール利用区分:"
        Me.lblGoiraiMailriyoKbn.Value = "ご依頼主 メール利用区分:"
        '
        'lblSyukaIraisakiTenshoCd
        '
        Me.lblSyukaIraisakiTenshoCd.AutoSize = True
        Me.lblSyukaIraisakiTenshoCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaIraisakiTenshoCd.Group = Nothing
        Me.lblSyukaIraisakiTenshoCd.GuideText = Nothing
        Me.lblSyukaIraisakiTenshoCd.Location = New System.Drawing.Point(152, 1974)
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
        Me.lblSyukaKokyakuKeyCd.Group = Nothing
        Me.lblSyukaKokyakuKeyCd.GuideText = Nothing
        Me.lblSyukaKokyakuKeyCd.Location = New System.Drawing.Point(194, 1909)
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
        Me.txtSyukaKokyakuzip_2.Group = Nothing
        Me.txtSyukaKokyakuzip_2.GuideText = Nothing
        Me.txtSyukaKokyakuzip_2.HighLightText = True
        Me.txtSyukaKokyakuzip_2.IsRequired = False
        Me.txtSyukaKokyakuzip_2.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuzip_2.Location = New System.Drawing.Point(387, 2004)
        Me.txtSyukaKokyakuzip_2.MaxLength = 4
        Me.txtSyukaKokyakuzip_2.Name = "txtSyukaKokyakuzip_2"
        Me.txtSyukaKokyakuzip_2.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuzip_2.TabIndex = 599
        Me.txtSyukaKokyakuzip_2.Tag = "9"
        Me.txtSyukaKokyakuzip_2.Value = ""
        '
        'txtSyukaKokyakuzip_1
        '
        Me.txtSyukaKokyakuzip_1.AllowDrop = True
        Me.txtSyukaKokyakuzip_1.AllowSpace = False
        Me.txtSyukaKokyakuzip_1.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuzip_1.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuzip_1.CanCustomilze = True
        Me.txtSyukaKokyakuzip_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuzip_1.Format = Nothing
        Me.txtSyukaKokyakuzip_1.Group = Nothing
        Me.txtSyukaKokyakuzip_1.GuideText = Nothing
        Me.txtSyukaKokyakuzip_1.HighLightText = True
        Me.txtSyukaKokyakuzip_1.IsRequired = False
        Me.txtSyukaKokyakuzip_1.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuzip_1.Location = New System.Drawing.Point(303, 2004)
        Me.txtSyukaKokyakuzip_1.MaxLength = 4
        Me.txtSyukaKokyakuzip_1.Name = "txtSyukaKokyakuzip_1"
        Me.txtSyukaKokyakuzip_1.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuzip_1.TabIndex = 600
        Me.txtSyukaKokyakuzip_1.Tag = "9"
        Me.txtSyukaKokyakuzip_1.Value = ""
        '
        'lblSyukaKokyakuzip
        '
        Me.lblSyukaKokyakuzip.AutoSize = True
        Me.lblSyukaKokyakuzip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyakuzip.Group = Nothing
        Me.lblSyukaKokyakuzip.GuideText = Nothing
        Me.lblSyukaKokyakuzip.Location = New System.Drawing.Point(180, 2007)
        Me.lblSyukaKokyakuzip.Name = "lblSyukaKokyakuzip"
        Me.lblSyukaKokyakuzip.Size = New System.Drawing.Size(119, 13)
        Me.lblSyukaKokyakuzip.TabIndex = 589
        Me.lblSyukaKokyakuzip.Text = "集荷先 郵便番号:"
        Me.lblSyukaKokyakuzip.Value = "集荷先 郵便番号:"
        '
        'LabelEx150
        '
        Me.LabelEx150.AutoSize = True
        Me.LabelEx150.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx150.Group = Nothing
        Me.LabelEx150.GuideText = Nothing
        Me.LabelEx150.Location = New System.Drawing.Point(332, 1877)
        Me.LabelEx150.Name = "LabelEx150"
        Me.LabelEx150.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx150.TabIndex = 584
        Me.LabelEx150.Text = "列目"
        Me.LabelEx150.Value = "列目"
        '
        'LabelEx155
        '
        Me.LabelEx155.AutoSize = True
        Me.LabelEx155.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx155.Group = Nothing
        Me.LabelEx155.GuideText = Nothing
        Me.LabelEx155.Location = New System.Drawing.Point(332, 1975)
        Me.LabelEx155.Name = "LabelEx155"
        Me.LabelEx155.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx155.TabIndex = 583
        Me.LabelEx155.Text = "列目"
        Me.LabelEx155.Value = "列目"
        '
        'LabelEx149
        '
        Me.LabelEx149.AutoSize = True
        Me.LabelEx149.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx149.Group = Nothing
        Me.LabelEx149.GuideText = Nothing
        Me.LabelEx149.Location = New System.Drawing.Point(332, 1910)
        Me.LabelEx149.Name = "LabelEx149"
        Me.LabelEx149.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx149.TabIndex = 586
        Me.LabelEx149.Text = "列目"
        Me.LabelEx149.Value = "列目"
        '
        'LabelEx161
        '
        Me.LabelEx161.AutoSize = True
        Me.LabelEx161.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx161.Group = Nothing
        Me.LabelEx161.GuideText = Nothing
        Me.LabelEx161.Location = New System.Drawing.Point(416, 2007)
        Me.LabelEx161.Name = "LabelEx161"
        Me.LabelEx161.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx161.TabIndex = 587
        Me.LabelEx161.Text = "列目"
        Me.LabelEx161.Value = "列目"
        '
        'LabelEx159
        '
        Me.LabelEx159.AutoSize = True
        Me.LabelEx159.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx159.Group = Nothing
        Me.LabelEx159.GuideText = Nothing
        Me.LabelEx159.Location = New System.Drawing.Point(332, 2007)
        Me.LabelEx159.Name = "LabelEx159"
        Me.LabelEx159.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx159.TabIndex = 588
        Me.LabelEx159.Text = "列目"
        Me.LabelEx159.Value = "列目"
        '
        'drpGoiraiTodokemailKbn
        '
        Me.drpGoiraiTodokemailKbn.BackColor = System.Drawing.Color.White
        Me.drpGoiraiTodokemailKbn.BgColor = System.Drawing.Color.White
        Me.drpGoiraiTodokemailKbn.CanCustomilze = True
        Me.drpGoiraiTodokemailKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpGoiraiTodokemailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpGoiraiTodokemailKbn.FormattingEnabled = True
        Me.drpGoiraiTodokemailKbn.Group = Nothing
        Me.drpGoiraiTodokemailKbn.GuideText = Nothing
        Me.drpGoiraiTodokemailKbn.IsRequired = False
        Me.drpGoiraiTodokemailKbn.KBN_NAME = "お届け完了メール利用区分"
        Me.drpGoiraiTodokemailKbn.Location = New System.Drawing.Point(608, 1810)
        Me.drpGoiraiTodokemailKbn.Name = "drpGoiraiTodokemailKbn"
        Me.drpGoiraiTodokemailKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpGoiraiTodokemailKbn.TabIndex = 572
        Me.drpGoiraiTodokemailKbn.Value = ""
        '
        'drpGoiraiNiokurishijiKbn
        '
        Me.drpGoiraiNiokurishijiKbn.BackColor = System.Drawing.Color.White
        Me.drpGoiraiNiokurishijiKbn.BgColor = System.Drawing.Color.White
        Me.drpGoiraiNiokurishijiKbn.CanCustomilze = True
        Me.drpGoiraiNiokurishijiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpGoiraiNiokurishijiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpGoiraiNiokurishijiKbn.FormattingEnabled = True
        Me.drpGoiraiNiokurishijiKbn.Group = Nothing
        Me.drpGoiraiNiokurishijiKbn.GuideText = Nothing
        Me.drpGoiraiNiokurishijiKbn.IsRequired = False
        Me.drpGoiraiNiokurishijiKbn.KBN_NAME = "荷送人指図区分"
        Me.drpGoiraiNiokurishijiKbn.Location = New System.Drawing.Point(608, 1777)
        Me.drpGoiraiNiokurishijiKbn.Name = "drpGoiraiNiokurishijiKbn"
        Me.drpGoiraiNiokurishijiKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpGoiraiNiokurishijiKbn.TabIndex = 571
        Me.drpGoiraiNiokurishijiKbn.Value = ""
        '
        'drpGoiraiKeishoKbn
        '
        Me.drpGoiraiKeishoKbn.BackColor = System.Drawing.Color.White
        Me.drpGoiraiKeishoKbn.BgColor = System.Drawing.Color.White
        Me.drpGoiraiKeishoKbn.CanCustomilze = True
        Me.drpGoiraiKeishoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpGoiraiKeishoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpGoiraiKeishoKbn.FormattingEnabled = True
        Me.drpGoiraiKeishoKbn.Group = Nothing
        Me.drpGoiraiKeishoKbn.GuideText = Nothing
        Me.drpGoiraiKeishoKbn.IsRequired = False
        Me.drpGoiraiKeishoKbn.KBN_NAME = "敬称区分"
        Me.drpGoiraiKeishoKbn.Location = New System.Drawing.Point(608, 1681)
        Me.drpGoiraiKeishoKbn.Name = "drpGoiraiKeishoKbn"
        Me.drpGoiraiKeishoKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpGoiraiKeishoKbn.TabIndex = 574
        Me.drpGoiraiKeishoKbn.Value = ""
        '
        'txtGoiraiMail1AdrFix
        '
        Me.txtGoiraiMail1AdrFix.AllowSpace = False
        Me.txtGoiraiMail1AdrFix.BackColor = System.Drawing.Color.White
        Me.txtGoiraiMail1AdrFix.BgColor = System.Drawing.Color.White
        Me.txtGoiraiMail1AdrFix.CanCustomilze = True
        Me.txtGoiraiMail1AdrFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiMail1AdrFix.Format = Nothing
        Me.txtGoiraiMail1AdrFix.Group = Nothing
        Me.txtGoiraiMail1AdrFix.GuideText = Nothing
        Me.txtGoiraiMail1AdrFix.HighLightText = True
        Me.txtGoiraiMail1AdrFix.IsRequired = False
        Me.txtGoiraiMail1AdrFix.LinkLabelControl = Nothing
        Me.txtGoiraiMail1AdrFix.Location = New System.Drawing.Point(608, 1745)
        Me.txtGoiraiMail1AdrFix.Name = "txtGoiraiMail1AdrFix"
        Me.txtGoiraiMail1AdrFix.Size = New System.Drawing.Size(150, 19)
        Me.txtGoiraiMail1AdrFix.TabIndex = 561
        Me.txtGoiraiMail1AdrFix.Value = ""
        '
        'GoiraiKokyakuJisFix
        '
        Me.GoiraiKokyakuJisFix.AllowSpace = False
        Me.GoiraiKokyakuJisFix.BackColor = System.Drawing.Color.White
        Me.GoiraiKokyakuJisFix.BgColor = System.Drawing.Color.White
        Me.GoiraiKokyakuJisFix.CanCustomilze = True
        Me.GoiraiKokyakuJisFix.FocusColor = System.Drawing.Color.LightBlue
        Me.GoiraiKokyakuJisFix.Format = Nothing
        Me.GoiraiKokyakuJisFix.Group = Nothing
        Me.GoiraiKokyakuJisFix.GuideText = Nothing
        Me.GoiraiKokyakuJisFix.HighLightText = True
        Me.GoiraiKokyakuJisFix.IsRequired = False
        Me.GoiraiKokyakuJisFix.LinkLabelControl = Nothing
        Me.GoiraiKokyakuJisFix.Location = New System.Drawing.Point(608, 1841)
        Me.GoiraiKokyakuJisFix.Name = "GoiraiKokyakuJisFix"
        Me.GoiraiKokyakuJisFix.Size = New System.Drawing.Size(61, 19)
        Me.GoiraiKokyakuJisFix.TabIndex = 560
        Me.GoiraiKokyakuJisFix.Value = ""
        '
        'txtGoiraiKokyakuTelFix
        '
        Me.txtGoiraiKokyakuTelFix.AllowSpace = False
        Me.txtGoiraiKokyakuTelFix.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuTelFix.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuTelFix.CanCustomilze = True
        Me.txtGoiraiKokyakuTelFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuTelFix.Format = Nothing
        Me.txtGoiraiKokyakuTelFix.Group = Nothing
        Me.txtGoiraiKokyakuTelFix.GuideText = Nothing
        Me.txtGoiraiKokyakuTelFix.HighLightText = True
        Me.txtGoiraiKokyakuTelFix.IsRequired = False
        Me.txtGoiraiKokyakuTelFix.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuTelFix.Location = New System.Drawing.Point(608, 1713)
        Me.txtGoiraiKokyakuTelFix.Name = "txtGoiraiKokyakuTelFix"
        Me.txtGoiraiKokyakuTelFix.Size = New System.Drawing.Size(125, 19)
        Me.txtGoiraiKokyakuTelFix.TabIndex = 557
        Me.txtGoiraiKokyakuTelFix.Value = ""
        '
        'txtGoiraiMail1Adr
        '
        Me.txtGoiraiMail1Adr.AllowDrop = True
        Me.txtGoiraiMail1Adr.AllowSpace = False
        Me.txtGoiraiMail1Adr.BackColor = System.Drawing.Color.White
        Me.txtGoiraiMail1Adr.BgColor = System.Drawing.Color.White
        Me.txtGoiraiMail1Adr.CanCustomilze = True
        Me.txtGoiraiMail1Adr.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiMail1Adr.Format = Nothing
        Me.txtGoiraiMail1Adr.Group = Nothing
        Me.txtGoiraiMail1Adr.GuideText = Nothing
        Me.txtGoiraiMail1Adr.HighLightText = True
        Me.txtGoiraiMail1Adr.IsRequired = False
        Me.txtGoiraiMail1Adr.LinkLabelControl = Nothing
        Me.txtGoiraiMail1Adr.Location = New System.Drawing.Point(303, 1745)
        Me.txtGoiraiMail1Adr.MaxLength = 4
        Me.txtGoiraiMail1Adr.Name = "txtGoiraiMail1Adr"
        Me.txtGoiraiMail1Adr.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiMail1Adr.TabIndex = 568
        Me.txtGoiraiMail1Adr.Tag = "9"
        Me.txtGoiraiMail1Adr.Value = ""
        '
        'txtGoiraiKokyakuJis
        '
        Me.txtGoiraiKokyakuJis.AllowDrop = True
        Me.txtGoiraiKokyakuJis.AllowSpace = False
        Me.txtGoiraiKokyakuJis.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuJis.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuJis.CanCustomilze = True
        Me.txtGoiraiKokyakuJis.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuJis.Format = Nothing
        Me.txtGoiraiKokyakuJis.Group = Nothing
        Me.txtGoiraiKokyakuJis.GuideText = Nothing
        Me.txtGoiraiKokyakuJis.HighLightText = True
        Me.txtGoiraiKokyakuJis.IsRequired = False
        Me.txtGoiraiKokyakuJis.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuJis.Location = New System.Drawing.Point(303, 1841)
        Me.txtGoiraiKokyakuJis.MaxLength = 4
        Me.txtGoiraiKokyakuJis.Name = "txtGoiraiKokyakuJis"
        Me.txtGoiraiKokyakuJis.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiKokyakuJis.TabIndex = 567
        Me.txtGoiraiKokyakuJis.Tag = "9"
        Me.txtGoiraiKokyakuJis.Value = ""
        '
        'txtGoiraiKokyakuTel_1
        '
        Me.txtGoiraiKokyakuTel_1.AllowDrop = True
        Me.txtGoiraiKokyakuTel_1.AllowSpace = False
        Me.txtGoiraiKokyakuTel_1.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuTel_1.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuTel_1.CanCustomilze = True
        Me.txtGoiraiKokyakuTel_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuTel_1.Format = Nothing
        Me.txtGoiraiKokyakuTel_1.Group = Nothing
        Me.txtGoiraiKokyakuTel_1.GuideText = Nothing
        Me.txtGoiraiKokyakuTel_1.HighLightText = True

    End Sub

End Class
