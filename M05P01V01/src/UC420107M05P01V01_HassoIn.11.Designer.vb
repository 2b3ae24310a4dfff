Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'txtShohinJyuryoAmn
        '
        Me.txtShohinJyuryoAmn.LinkLabelControl = Nothing
        Me.txtShohinJyuryoAmn.Location = New System.Drawing.Point(285, 2302)
        Me.txtShohinJyuryoAmn.MaxLength = 4
        Me.txtShohinJyuryoAmn.Name = "txtShohinJyuryoAmn"
        Me.txtShohinJyuryoAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinJyuryoAmn.TabIndex = 702
        Me.txtShohinJyuryoAmn.Tag = "9"
        Me.txtShohinJyuryoAmn.Value = ""
        '
        'txtJyuchuNo
        '
        Me.txtJyuchuNo.AllowDrop = True
        Me.txtJyuchuNo.AllowSpace = False
        Me.txtJyuchuNo.BackColor = System.Drawing.Color.White
        Me.txtJyuchuNo.BgColor = System.Drawing.Color.White
        Me.txtJyuchuNo.CanCustomilze = True
        Me.txtJyuchuNo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtJyuchuNo.Format = Nothing
        Me.txtJyuchuNo.Group = Nothing
        Me.txtJyuchuNo.GuideText = Nothing
        Me.txtJyuchuNo.HighLightText = True
        Me.txtJyuchuNo.IsRequired = False
        Me.txtJyuchuNo.LinkLabelControl = Nothing
        Me.txtJyuchuNo.Location = New System.Drawing.Point(285, 2047)
        Me.txtJyuchuNo.MaxLength = 4
        Me.txtJyuchuNo.Name = "txtJyuchuNo"
        Me.txtJyuchuNo.Size = New System.Drawing.Size(29, 19)
        Me.txtJyuchuNo.TabIndex = 703
        Me.txtJyuchuNo.Tag = "9"
        Me.txtJyuchuNo.Value = ""
        '
        'txtField_yobi05
        '
        Me.txtField_yobi05.AllowDrop = True
        Me.txtField_yobi05.AllowSpace = False
        Me.txtField_yobi05.BackColor = System.Drawing.Color.White
        Me.txtField_yobi05.BgColor = System.Drawing.Color.White
        Me.txtField_yobi05.CanCustomilze = True
        Me.txtField_yobi05.FocusColor = System.Drawing.Color.LightBlue
        Me.txtField_yobi05.Format = Nothing
        Me.txtField_yobi05.Group = Nothing
        Me.txtField_yobi05.GuideText = Nothing
        Me.txtField_yobi05.HighLightText = True
        Me.txtField_yobi05.IsRequired = False
        Me.txtField_yobi05.LinkLabelControl = Nothing
        Me.txtField_yobi05.Location = New System.Drawing.Point(285, 2364)
        Me.txtField_yobi05.MaxLength = 4
        Me.txtField_yobi05.Name = "txtField_yobi05"
        Me.txtField_yobi05.Size = New System.Drawing.Size(29, 19)
        Me.txtField_yobi05.TabIndex = 713
        Me.txtField_yobi05.Tag = "9"
        Me.txtField_yobi05.Value = ""
        '
        'txtSizeKbn
        '
        Me.txtSizeKbn.AllowDrop = True
        Me.txtSizeKbn.AllowSpace = False
        Me.txtSizeKbn.BackColor = System.Drawing.Color.White
        Me.txtSizeKbn.BgColor = System.Drawing.Color.White
        Me.txtSizeKbn.CanCustomilze = True
        Me.txtSizeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSizeKbn.Format = Nothing
        Me.txtSizeKbn.Group = Nothing
        Me.txtSizeKbn.GuideText = Nothing
        Me.txtSizeKbn.HighLightText = True
        Me.txtSizeKbn.IsRequired = False
        Me.txtSizeKbn.LinkLabelControl = Nothing
        Me.txtSizeKbn.Location = New System.Drawing.Point(285, 2270)
        Me.txtSizeKbn.MaxLength = 4
        Me.txtSizeKbn.Name = "txtSizeKbn"
        Me.txtSizeKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtSizeKbn.TabIndex = 714
        Me.txtSizeKbn.Tag = "9"
        Me.txtSizeKbn.Value = ""
        '
        'txtSakasamaNgKbn
        '
        Me.txtSakasamaNgKbn.AllowDrop = True
        Me.txtSakasamaNgKbn.AllowSpace = False
        Me.txtSakasamaNgKbn.BackColor = System.Drawing.Color.White
        Me.txtSakasamaNgKbn.BgColor = System.Drawing.Color.White
        Me.txtSakasamaNgKbn.CanCustomilze = True
        Me.txtSakasamaNgKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSakasamaNgKbn.Format = Nothing
        Me.txtSakasamaNgKbn.Group = Nothing
        Me.txtSakasamaNgKbn.GuideText = Nothing
        Me.txtSakasamaNgKbn.HighLightText = True
        Me.txtSakasamaNgKbn.IsRequired = False
        Me.txtSakasamaNgKbn.LinkLabelControl = Nothing
        Me.txtSakasamaNgKbn.Location = New System.Drawing.Point(285, 2205)
        Me.txtSakasamaNgKbn.MaxLength = 4
        Me.txtSakasamaNgKbn.Name = "txtSakasamaNgKbn"
        Me.txtSakasamaNgKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtSakasamaNgKbn.TabIndex = 715
        Me.txtSakasamaNgKbn.Tag = "9"
        Me.txtSakasamaNgKbn.Value = ""
        '
        'txtNamamonoKbn
        '
        Me.txtNamamonoKbn.AllowDrop = True
        Me.txtNamamonoKbn.AllowSpace = False
        Me.txtNamamonoKbn.BackColor = System.Drawing.Color.White
        Me.txtNamamonoKbn.BgColor = System.Drawing.Color.White
        Me.txtNamamonoKbn.CanCustomilze = True
        Me.txtNamamonoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtNamamonoKbn.Format = Nothing
        Me.txtNamamonoKbn.Group = Nothing
        Me.txtNamamonoKbn.GuideText = Nothing
        Me.txtNamamonoKbn.HighLightText = True
        Me.txtNamamonoKbn.IsRequired = False
        Me.txtNamamonoKbn.LinkLabelControl = Nothing
        Me.txtNamamonoKbn.Location = New System.Drawing.Point(285, 2141)
        Me.txtNamamonoKbn.MaxLength = 4
        Me.txtNamamonoKbn.Name = "txtNamamonoKbn"
        Me.txtNamamonoKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtNamamonoKbn.TabIndex = 712
        Me.txtNamamonoKbn.Tag = "9"
        Me.txtNamamonoKbn.Value = ""
        '
        'txtShitadumiNgKbn
        '
        Me.txtShitadumiNgKbn.AllowDrop = True
        Me.txtShitadumiNgKbn.AllowSpace = False
        Me.txtShitadumiNgKbn.BackColor = System.Drawing.Color.White
        Me.txtShitadumiNgKbn.BgColor = System.Drawing.Color.White
        Me.txtShitadumiNgKbn.CanCustomilze = True
        Me.txtShitadumiNgKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShitadumiNgKbn.Format = Nothing
        Me.txtShitadumiNgKbn.Group = Nothing
        Me.txtShitadumiNgKbn.GuideText = Nothing
        Me.txtShitadumiNgKbn.HighLightText = True
        Me.txtShitadumiNgKbn.IsRequired = False
        Me.txtShitadumiNgKbn.LinkLabelControl = Nothing
        Me.txtShitadumiNgKbn.Location = New System.Drawing.Point(285, 2237)
        Me.txtShitadumiNgKbn.MaxLength = 4
        Me.txtShitadumiNgKbn.Name = "txtShitadumiNgKbn"
        Me.txtShitadumiNgKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtShitadumiNgKbn.TabIndex = 709
        Me.txtShitadumiNgKbn.Tag = "9"
        Me.txtShitadumiNgKbn.Value = ""
        '
        'txtBinruiKbn
        '
        Me.txtBinruiKbn.AllowDrop = True
        Me.txtBinruiKbn.AllowSpace = False
        Me.txtBinruiKbn.BackColor = System.Drawing.Color.White
        Me.txtBinruiKbn.BgColor = System.Drawing.Color.White
        Me.txtBinruiKbn.CanCustomilze = True
        Me.txtBinruiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtBinruiKbn.Format = Nothing
        Me.txtBinruiKbn.Group = Nothing
        Me.txtBinruiKbn.GuideText = Nothing
        Me.txtBinruiKbn.HighLightText = True
        Me.txtBinruiKbn.IsRequired = False
        Me.txtBinruiKbn.LinkLabelControl = Nothing
        Me.txtBinruiKbn.Location = New System.Drawing.Point(285, 2173)
        Me.txtBinruiKbn.MaxLength = 4
        Me.txtBinruiKbn.Name = "txtBinruiKbn"
        Me.txtBinruiKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtBinruiKbn.TabIndex = 710
        Me.txtBinruiKbn.Tag = "9"
        Me.txtBinruiKbn.Value = ""
        '
        'txtWaremonoKbn
        '
        Me.txtWaremonoKbn.AllowDrop = True
        Me.txtWaremonoKbn.AllowSpace = False
        Me.txtWaremonoKbn.BackColor = System.Drawing.Color.White
        Me.txtWaremonoKbn.BgColor = System.Drawing.Color.White
        Me.txtWaremonoKbn.CanCustomilze = True
        Me.txtWaremonoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtWaremonoKbn.Format = Nothing
        Me.txtWaremonoKbn.Group = Nothing
        Me.txtWaremonoKbn.GuideText = Nothing
        Me.txtWaremonoKbn.HighLightText = True
        Me.txtWaremonoKbn.IsRequired = False
        Me.txtWaremonoKbn.LinkLabelControl = Nothing
        Me.txtWaremonoKbn.Location = New System.Drawing.Point(285, 2109)
        Me.txtWaremonoKbn.MaxLength = 4
        Me.txtWaremonoKbn.Name = "txtWaremonoKbn"
        Me.txtWaremonoKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtWaremonoKbn.TabIndex = 711
        Me.txtWaremonoKbn.Tag = "9"
        Me.txtWaremonoKbn.Value = ""
        '
        'lblJyuchuNo
        '
        Me.lblJyuchuNo.AutoSize = True
        Me.lblJyuchuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyuchuNo.Group = Nothing
        Me.lblJyuchuNo.GuideText = Nothing
        Me.lblJyuchuNo.Location = New System.Drawing.Point(211, 2049)
        Me.lblJyuchuNo.Name = "lblJyuchuNo"
        Me.lblJyuchuNo.Size = New System.Drawing.Size(70, 13)
        Me.lblJyuchuNo.TabIndex = 697
        Me.lblJyuchuNo.Text = "受注番号:"
        Me.lblJyuchuNo.Value = "受注番号:"
        '
        'lblField_yobi05
        '
        Me.lblField_yobi05.AutoSize = True
        Me.lblField_yobi05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblField_yobi05.Group = Nothing
        Me.lblField_yobi05.GuideText = Nothing
        Me.lblField_yobi05.Location = New System.Drawing.Point(143, 2366)
        Me.lblField_yobi05.Name = "lblField_yobi05"
        Me.lblField_yobi05.Size = New System.Drawing.Size(140, 13)
        Me.lblField_yobi05.TabIndex = 695
        Me.lblField_yobi05.Text = "重量ゆうパック区分:"
        Me.lblField_yobi05.Value = "重量ゆうパック区分:"
        '
        'lblSizeKbn
        '
        Me.lblSizeKbn.AutoSize = True
        Me.lblSizeKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSizeKbn.Group = Nothing
        Me.lblSizeKbn.GuideText = Nothing
        Me.lblSizeKbn.Location = New System.Drawing.Point(127, 2272)
        Me.lblSizeKbn.Name = "lblSizeKbn"
        Me.lblSizeKbn.Size = New System.Drawing.Size(154, 13)
        Me.lblSizeKbn.TabIndex = 700
        Me.lblSizeKbn.Text = "商品サイズ／厚さ区分:"
        Me.lblSizeKbn.Value = "商品サイズ／厚さ区分:"
        '
        'lblSakasamaNgKbn
        '
        Me.lblSakasamaNgKbn.AutoSize = True
        Me.lblSakasamaNgKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSakasamaNgKbn.Group = Nothing
        Me.lblSakasamaNgKbn.GuideText = Nothing
        Me.lblSakasamaNgKbn.Location = New System.Drawing.Point(169, 2207)
        Me.lblSakasamaNgKbn.Name = "lblSakasamaNgKbn"
        Me.lblSakasamaNgKbn.Size = New System.Drawing.Size(112, 13)
        Me.lblSakasamaNgKbn.TabIndex = 699
        Me.lblSakasamaNgKbn.Text = "逆さま厳禁区分:"
        Me.lblSakasamaNgKbn.Value = "逆さま厳禁区分:"
        '
        'lblShitadumiNgKbn
        '
        Me.lblShitadumiNgKbn.AutoSize = True
        Me.lblShitadumiNgKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShitadumiNgKbn.Group = Nothing
        Me.lblShitadumiNgKbn.GuideText = Nothing
        Me.lblShitadumiNgKbn.Location = New System.Drawing.Point(169, 2239)
        Me.lblShitadumiNgKbn.Name = "lblShitadumiNgKbn"
        Me.lblShitadumiNgKbn.Size = New System.Drawing.Size(112, 13)
        Me.lblShitadumiNgKbn.TabIndex = 698
        Me.lblShitadumiNgKbn.Text = "下積み厳禁区分:"
        Me.lblShitadumiNgKbn.Value = "下積み厳禁区分:"
        '
        'lblNamamonoKbn
        '
        Me.lblNamamonoKbn.AutoSize = True
        Me.lblNamamonoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNamamonoKbn.Group = Nothing
        Me.lblNamamonoKbn.GuideText = Nothing
        Me.lblNamamonoKbn.Location = New System.Drawing.Point(183, 2143)
        Me.lblNamamonoKbn.Name = "lblNamamonoKbn"
        Me.lblNamamonoKbn.Size = New System.Drawing.Size(98, 13)
        Me.lblNamamonoKbn.TabIndex = 691
        Me.lblNamamonoKbn.Text = "なまもの区分:"
        Me.lblNamamonoKbn.Value = "なまもの区分:"
        '
        'lblBinruiKbn
        '
        Me.lblBinruiKbn.AutoSize = True
        Me.lblBinruiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBinruiKbn.Group = Nothing
        Me.lblBinruiKbn.GuideText = Nothing
        Me.lblBinruiKbn.Location = New System.Drawing.Point(197, 2175)
        Me.lblBinruiKbn.Name = "lblBinruiKbn"
        Me.lblBinruiKbn.Size = New System.Drawing.Size(84, 13)
        Me.lblBinruiKbn.TabIndex = 690
        Me.lblBinruiKbn.Text = "ビン類区分:"
        Me.lblBinruiKbn.Value = "ビン類区分:"
        '
        'lblWaremonoKbn
        '
        Me.lblWaremonoKbn.AutoSize = True
        Me.lblWaremonoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWaremonoKbn.Group = Nothing
        Me.lblWaremonoKbn.GuideText = Nothing
        Me.lblWaremonoKbn.Location = New System.Drawing.Point(169, 2111)
        Me.lblWaremonoKbn.Name = "lblWaremonoKbn"
        Me.lblWaremonoKbn.Size = New System.Drawing.Size(112, 13)
        Me.lblWaremonoKbn.TabIndex = 692
        Me.lblWaremonoKbn.Text = "こわれもの区分:"
        Me.lblWaremonoKbn.Value = "こわれもの区分:"
        '
        'lblShohinJyuryoAmn
        '
        Me.lblShohinJyuryoAmn.AutoSize = True
        Me.lblShohinJyuryoAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinJyuryoAmn.Group = Nothing
        Me.lblShohinJyuryoAmn.GuideText = Nothing
        Me.lblShohinJyuryoAmn.Location = New System.Drawing.Point(195, 2304)
        Me.lblShohinJyuryoAmn.Name = "lblShohinJyuryoAmn"
        Me.lblShohinJyuryoAmn.Size = New System.Drawing.Size(84, 13)
        Me.lblShohinJyuryoAmn.TabIndex = 693
        Me.lblShohinJyuryoAmn.Text = "重量（ｇ）:"
        Me.lblShohinJyuryoAmn.Value = "重量（ｇ）:"
        '
        'LabelEx201
        '
        Me.LabelEx201.AutoSize = True
        Me.LabelEx201.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx201.Group = Nothing
        Me.LabelEx201.GuideText = Nothing
        Me.LabelEx201.Location = New System.Drawing.Point(314, 2050)
        Me.LabelEx201.Name = "LabelEx201"
        Me.LabelEx201.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx201.TabIndex = 682
        Me.LabelEx201.Text = "列目"
        Me.LabelEx201.Value = "列目"
        '
        'LabelEx195
        '
        Me.LabelEx195.AutoSize = True
        Me.LabelEx195.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx195.Group = Nothing
        Me.LabelEx195.GuideText = Nothing
        Me.LabelEx195.Location = New System.Drawing.Point(314, 2367)
        Me.LabelEx195.Name = "LabelEx195"
        Me.LabelEx195.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx195.TabIndex = 681
        Me.LabelEx195.Text = "列目"
        Me.LabelEx195.Value = "列目"
        '
        'LabelEx187
        '
        Me.LabelEx187.AutoSize = True
        Me.LabelEx187.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx187.Group = Nothing
        Me.LabelEx187.GuideText = Nothing
        Me.LabelEx187.Location = New System.Drawing.Point(314, 2273)
        Me.LabelEx187.Name = "LabelEx187"
        Me.LabelEx187.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx187.TabIndex = 679
        Me.LabelEx187.Text = "列目"
        Me.LabelEx187.Value = "列目"
        '
        'LabelEx186
        '
        Me.LabelEx186.AutoSize = True
        Me.LabelEx186.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx186.Group = Nothing
        Me.LabelEx186.GuideText = Nothing
        Me.LabelEx186.Location = New System.Drawing.Point(314, 2208)
        Me.LabelEx186.Name = "LabelEx186"
        Me.LabelEx186.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx186.TabIndex = 680
        Me.LabelEx186.Text = "列目"
        Me.LabelEx186.Value = "列目"
        '
        'LabelEx185
        '
        Me.LabelEx185.AutoSize = True
        Me.LabelEx185.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx185.Group = Nothing
        Me.LabelEx185.GuideText = Nothing
        Me.LabelEx185.Location = New System.Drawing.Point(314, 2240)
        Me.LabelEx185.Name = "LabelEx185"
        Me.LabelEx185.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx185.TabIndex = 684
        Me.LabelEx185.Text = "列目"
        Me.LabelEx185.Value = "列目"
        '
        'LabelEx184
        '
        Me.LabelEx184.AutoSize = True
        Me.LabelEx184.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx184.Group = Nothing
        Me.LabelEx184.GuideText = Nothing
        Me.LabelEx184.Location = New System.Drawing.Point(314, 2144)
        Me.LabelEx184.Name = "LabelEx184"
        Me.LabelEx184.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx184.TabIndex = 688
        Me.LabelEx184.Text = "列目"
        Me.LabelEx184.Value = "列目"
        '
        'LabelEx183
        '
        Me.LabelEx183.AutoSize = True
        Me.LabelEx183.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx183.Group = Nothing
        Me.LabelEx183.GuideText = Nothing
        Me.LabelEx183.Location = New System.Drawing.Point(314, 2176)
        Me.LabelEx183.Name = "LabelEx183"
        Me.LabelEx183.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx183.TabIndex = 689
        Me.LabelEx183.Text = "列目"
        Me.LabelEx183.Value = "列目"
        '
        'LabelEx182
        '
        Me.LabelEx182.AutoSize = True
        Me.LabelEx182.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx182.Group = Nothing
        Me.LabelEx182.GuideText = Nothing
        Me.LabelEx182.Location = New System.Drawing.Point(314, 2112)
        Me.LabelEx182.Name = "LabelEx182"
        Me.LabelEx182.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx182.TabIndex = 687
        Me.LabelEx182.Text = "列目"
        Me.LabelEx182.Value = "列目"
        '
        'LabelEx173
        '
        Me.LabelEx173.AutoSize = True
        Me.LabelEx173.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx173.Group = Nothing
        Me.LabelEx173.GuideText = Nothing
        Me.LabelEx173.Location = New System.Drawing.Point(314, 2305)
        Me.LabelEx173.Name = "LabelEx173"
        Me.LabelEx173.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx173.TabIndex = 686
        Me.LabelEx173.Text = "列目"
        Me.LabelEx173.Value = "列目"
        '
        'Panel124
        '
        Me.Panel124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel124.Location = New System.Drawing.Point(28, 2295)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(750, 1)
        Me.Panel124.TabIndex = 671
        '
        'Panel125
        '
        Me.Panel125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel125.Location = New System.Drawing.Point(28, 2230)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(750, 1)
        Me.Panel125.TabIndex = 672
        '
        'Panel126
        '
        Me.Panel126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel126.Location = New System.Drawing.Point(28, 2263)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(750, 1)
        Me.Panel126.TabIndex = 667
        '
        'Panel127
        '
        Me.Panel127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel127.Location = New System.Drawing.Point(28, 2166)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(750, 1)
        Me.Panel127.TabIndex = 668
        '
        'Panel128
        '
        Me.Panel128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel128.Location = New System.Drawing.Point(28, 2198)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(750, 1)
        Me.Panel128.TabIndex = 669
        '
        'Panel129
        '
        Me.Panel129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel129.Location = New System.Drawing.Point(28, 2134)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(750, 1)
        Me.Panel129.TabIndex = 676
        '
        'Panel130
        '
        Me.Panel130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel130.Location = New System.Drawing.Point(28, 2103)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(750, 1)
        Me.Panel130.TabIndex = 677
        '
        'Panel131
        '
        Me.Panel131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel131.Location = New System.Drawing.Point(29, 2325)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(750, 1)
        Me.Panel131.TabIndex = 678
        '
        'Panel133
        '
        Me.Panel133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel133.Location = New System.Drawing.Point(28, 2040)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(750, 1)
        Me.Panel133.TabIndex = 674
        '
        'drpSyukaKeishoKbn
        '
        Me.drpSyukaKeishoKbn.BackColor = System.Drawing.Color.White
        Me.drpSyukaKeishoKbn.BgColor = System.Drawing.Color.White
        Me.drpSyukaKeishoKbn.CanCustomilze = True
        Me.drpSyukaKeishoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpSyukaKeishoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpSyukaKeishoKbn.FormattingEnabled = True
        Me.drpSyukaKeishoKbn.Group = Nothing
        Me.drpSyukaKeishoKbn.GuideText = Nothing
        Me.drpSyukaKeishoKbn.IsRequired = False
        Me.drpSyukaKeishoKbn.KBN_NAME = "敬称区分"
        Me.drpSyukaKeishoKbn.Location = New System.Drawing.Point(623, 1973)
        Me.drpSyukaKeishoKbn.Name = "drpSyukaKeishoKbn"
        Me.drpSyukaKeishoKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpSyukaKeishoKbn.TabIndex = 666
        Me.drpSyukaKeishoKbn.Value = ""
        '
        'txtSyukaKokyakuTelFix
        '
        Me.txtSyukaKokyakuTelFix.AllowSpace = False
        Me.txtSyukaKokyakuTelFix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTelFix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTelFix.CanCustomilze = True
        Me.txtSyukaKokyakuTelFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuTelFix.Format = Nothing
        Me.txtSyukaKokyakuTelFix.Group = Nothing
        Me.txtSyukaKokyakuTelFix.GuideText = Nothing
        Me.txtSyukaKokyakuTelFix.HighLightText = True
        Me.txtSyukaKokyakuTelFix.IsRequired = False
        Me.txtSyukaKokyakuTelFix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuTelFix.Location = New System.Drawing.Point(623, 2015)
        Me.txtSyukaKokyakuTelFix.Name = "txtSyukaKokyakuTelFix"
        Me.txtSyukaKokyakuTelFix.Size = New System.Drawing.Size(125, 19)
        Me.txtSyukaKokyakuTelFix.TabIndex = 660
        Me.txtSyukaKokyakuTelFix.Value = ""
        '
        'txtSyukaKokyakuTel_3
        '
        Me.txtSyukaKokyakuTel_3.AllowDrop = True
        Me.txtSyukaKokyakuTel_3.AllowSpace = False
        Me.txtSyukaKokyakuTel_3.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTel_3.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTel_3.CanCustomilze = True
        Me.txtSyukaKokyakuTel_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuTel_3.Format = Nothing
        Me.txtSyukaKokyakuTel_3.Group = Nothing
        Me.txtSyukaKokyakuTel_3.GuideText = Nothing
        Me.txtSyukaKokyakuTel_3.HighLightText = True
        Me.txtSyukaKokyakuTel_3.IsRequired = False
        Me.txtSyukaKokyakuTel_3.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuTel_3.Location = New System.Drawing.Point(454, 2015)
        Me.txtSyukaKokyakuTel_3.MaxLength = 4
        Me.txtSyukaKokyakuTel_3.Name = "txtSyukaKokyakuTel_3"
        Me.txtSyukaKokyakuTel_3.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuTel_3.TabIndex = 659
        Me.txtSyukaKokyakuTel_3.Tag = "9"
        Me.txtSyukaKokyakuTel_3.Value = ""
        '
        'txtSyukaKokyakuTel_2
        '
        Me.txtSyukaKokyakuTel_2.AllowDrop = True
        Me.txtSyukaKokyakuTel_2.AllowSpace = False
        Me.txtSyukaKokyakuTel_2.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTel_2.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTel_2.CanCustomilze = True
        Me.txtSyukaKokyakuTel_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuTel_2.Format = Nothing
        Me.txtSyukaKokyakuTel_2.Group = Nothing
        Me.txtSyukaKokyakuTel_2.GuideText = Nothing
        Me.txtSyukaKokyakuTel_2.HighLightText = True
        Me.txtSyukaKokyakuTel_2.IsRequired = False
        Me.txtSyukaKokyakuTel_2.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuTel_2.Location = New System.Drawing.Point(370, 2015)
        Me.txtSyukaKokyakuTel_2.MaxLength = 4
        Me.txtSyukaKokyakuTel_2.Name = "txtSyukaKokyakuTel_2"
        Me.txtSyukaKokyakuTel_2.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuTel_2.TabIndex = 662
        Me.txtSyukaKokyakuTel_2.Tag = "9"
        Me.txtSyukaKokyakuTel_2.Value = ""
        '
        'txtSyukaKokyakuTel_1
        '
        Me.txtSyukaKokyakuTel_1.AllowDrop = True
        Me.txtSyukaKokyakuTel_1.AllowSpace = False
        Me.txtSyukaKokyakuTel_1.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTel_1.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTel_1.CanCustomilze = True
        Me.txtSyukaKokyakuTel_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuTel_1.Format = Nothing
        Me.txtSyukaKokyakuTel_1.Group = Nothing
        Me.txtSyukaKokyakuTel_1.GuideText = Nothing
        Me.txtSyukaKokyakuTel_1.HighLightText = True
        Me.txtSyukaKokyakuTel_1.IsRequired = False
        Me.txtSyukaKokyakuTel_1.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuTel_1.Location = New System.Drawing.Point(286, 2015)
        Me.txtSyukaKokyakuTel_1.MaxLength = 4
        Me.txtSyukaKokyakuTel_1.Name = "txtSyukaKokyakuTel_1"
        Me.txtSyukaKokyakuTel_1.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuTel_1.TabIndex = 664
        Me.txtSyukaKokyakuTel_1.Tag = "9"
        Me.txtSyukaKokyakuTel_1.Value = ""
        '
        'txtSyukaKeishoKbn
        '
        Me.txtSyukaKeishoKbn.AllowDrop = True
        Me.txtSyukaKeishoKbn.AllowSpace = False
        Me.txtSyukaKeishoKbn.BackColor = System.Drawing.Color.White
        Me.txtSyukaKeishoKbn.BgColor = System.Drawing.Color.White
        Me.txtSyukaKeishoKbn.CanCustomilze = True
        Me.txtSyukaKeishoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKeishoKbn.Format = Nothing
        Me.txtSyukaKeishoKbn.Group = Nothing
        Me.txtSyukaKeishoKbn.GuideText = Nothing
        Me.txtSyukaKeishoKbn.HighLightText = True
        Me.txtSyukaKeishoKbn.IsRequired = False
        Me.txtSyukaKeishoKbn.LinkLabelControl = Nothing
        Me.txtSyukaKeishoKbn.Location = New System.Drawing.Point(286, 1973)
        Me.txtSyukaKeishoKbn.MaxLength = 4
        Me.txtSyukaKeishoKbn.Name = "txtSyukaKeishoKbn"
        Me.txtSyukaKeishoKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKeishoKbn.TabIndex = 663
        Me.txtSyukaKeishoKbn.Tag = "9"
        Me.txtSyukaKeishoKbn.Value = ""
        '
        'lblSyukaKeishoKbn
        '
        Me.lblSyukaKeishoKbn.AutoSize = True
        Me.lblSyukaKeishoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKeishoKbn.Group = Nothing
        Me.lblSyukaKeishoKbn.GuideText = Nothing
        Me.lblSyukaKeishoKbn.Location = New System.Drawing.Point(191, 1975)
        Me.lblSyukaKeishoKbn.Name = "lblSyukaKeishoKbn"
        Me.lblSyukaKeishoKbn.Size = New System.Drawing.Size(91, 13)
        Me.lblSyukaKeishoKbn.TabIndex = 657
        Me.lblSyukaKeishoKbn.Text = "集荷先 敬称:"
        Me.lblSyukaKeishoKbn.Value = "集荷先 敬称:"
        '
        'lblSyukaKokyakuTel
        '
        Me.lblSyukaKokyakuTel.AutoSize = True
        Me.lblSyukaKokyakuTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyakuTel.Group = Nothing
        Me.lblSyukaKokyakuTel.GuideText = Nothing
        Me.lblSyukaKokyakuTel.Location = New System.Drawing.Point(163, 2017)
        Me.lblSyukaKokyakuTel.Name = "lblSyukaKokyakuTel"
        Me.lblSyukaKokyakuTel.Size = New System.Drawing.Size(119, 13)
        Me.lblSyukaKokyakuTel.TabIndex = 656
        Me.lblSyukaKokyakuTel.Text = "集荷先 電話番号:"
        Me.lblSyukaKokyakuTel.Value = "集荷先 電話番号:"
        '
        'LabelEx177
        '
        Me.LabelEx177.AutoSize = True
        Me.LabelEx177.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx177.Group = Nothing
        Me.LabelEx177.GuideText = Nothing
    End Sub

End Class
