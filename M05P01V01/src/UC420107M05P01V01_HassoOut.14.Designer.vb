Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'txtSashidashiKbn
        '
        Me.txtSashidashiKbn.Location = New System.Drawing.Point(303, 2879)
        Me.txtSashidashiKbn.MaxLength = 4
        Me.txtSashidashiKbn.Name = "txtSashidashiKbn"
        Me.txtSashidashiKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtSashidashiKbn.TabIndex = 766
        Me.txtSashidashiKbn.Tag = "9"
        Me.txtSashidashiKbn.Value = ""
        '
        'txtHaitatsushiteiZonKbn
        '
        Me.txtHaitatsushiteiZonKbn.AllowDrop = True
        Me.txtHaitatsushiteiZonKbn.AllowSpace = False
        Me.txtHaitatsushiteiZonKbn.BackColor = System.Drawing.Color.White
        Me.txtHaitatsushiteiZonKbn.BgColor = System.Drawing.Color.White
        Me.txtHaitatsushiteiZonKbn.CanCustomilze = True
        Me.txtHaitatsushiteiZonKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaitatsushiteiZonKbn.Format = Nothing
        Me.txtHaitatsushiteiZonKbn.Group = Nothing
        Me.txtHaitatsushiteiZonKbn.GuideText = Nothing
        Me.txtHaitatsushiteiZonKbn.HighLightText = True
        Me.txtHaitatsushiteiZonKbn.IsRequired = False
        Me.txtHaitatsushiteiZonKbn.LinkLabelControl = Nothing
        Me.txtHaitatsushiteiZonKbn.Location = New System.Drawing.Point(303, 2847)
        Me.txtHaitatsushiteiZonKbn.MaxLength = 4
        Me.txtHaitatsushiteiZonKbn.Name = "txtHaitatsushiteiZonKbn"
        Me.txtHaitatsushiteiZonKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtHaitatsushiteiZonKbn.TabIndex = 767
        Me.txtHaitatsushiteiZonKbn.Tag = "9"
        Me.txtHaitatsushiteiZonKbn.Value = ""
        '
        'lblHaitatsushiteiYmd
        '
        Me.lblHaitatsushiteiYmd.AutoSize = True
        Me.lblHaitatsushiteiYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaitatsushiteiYmd.Group = Nothing
        Me.lblHaitatsushiteiYmd.GuideText = Nothing
        Me.lblHaitatsushiteiYmd.Location = New System.Drawing.Point(214, 2816)
        Me.lblHaitatsushiteiYmd.Name = "lblHaitatsushiteiYmd"
        Me.lblHaitatsushiteiYmd.Size = New System.Drawing.Size(84, 13)
        Me.lblHaitatsushiteiYmd.TabIndex = 753
        Me.lblHaitatsushiteiYmd.Text = "配達希望日:"
        Me.lblHaitatsushiteiYmd.Value = "配達希望日:"
        '
        'lblSongaiyosyoAmn
        '
        Me.lblSongaiyosyoAmn.AutoSize = True
        Me.lblSongaiyosyoAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSongaiyosyoAmn.Group = Nothing
        Me.lblSongaiyosyoAmn.GuideText = Nothing
        Me.lblSongaiyosyoAmn.Location = New System.Drawing.Point(214, 2751)
        Me.lblSongaiyosyoAmn.Name = "lblSongaiyosyoAmn"
        Me.lblSongaiyosyoAmn.Size = New System.Drawing.Size(84, 13)
        Me.lblSongaiyosyoAmn.TabIndex = 752
        Me.lblSongaiyosyoAmn.Text = "損害要償額:"
        Me.lblSongaiyosyoAmn.Value = "損害要償額:"
        '
        'lblHaitatsushiteiSbt
        '
        Me.lblHaitatsushiteiSbt.AutoSize = True
        Me.lblHaitatsushiteiSbt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaitatsushiteiSbt.Group = Nothing
        Me.lblHaitatsushiteiSbt.GuideText = Nothing
        Me.lblHaitatsushiteiSbt.Location = New System.Drawing.Point(158, 2784)
        Me.lblHaitatsushiteiSbt.Name = "lblHaitatsushiteiSbt"
        Me.lblHaitatsushiteiSbt.Size = New System.Drawing.Size(140, 13)
        Me.lblHaitatsushiteiSbt.TabIndex = 754
        Me.lblHaitatsushiteiSbt.Text = "速達／配達指定種別:"
        Me.lblHaitatsushiteiSbt.Value = "速達／配達指定種別:"
        '
        'lblSashidashiKbn
        '
        Me.lblSashidashiKbn.AutoSize = True
        Me.lblSashidashiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashidashiKbn.Group = Nothing
        Me.lblSashidashiKbn.GuideText = Nothing
        Me.lblSashidashiKbn.Location = New System.Drawing.Point(202, 2882)
        Me.lblSashidashiKbn.Name = "lblSashidashiKbn"
        Me.lblSashidashiKbn.Size = New System.Drawing.Size(98, 13)
        Me.lblSashidashiKbn.TabIndex = 751
        Me.lblSashidashiKbn.Text = "差出方法区分:"
        Me.lblSashidashiKbn.Value = "差出方法区分:"
        '
        'lblHaitatsushiteiZonKbn
        '
        Me.lblHaitatsushiteiZonKbn.AutoSize = True
        Me.lblHaitatsushiteiZonKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaitatsushiteiZonKbn.Group = Nothing
        Me.lblHaitatsushiteiZonKbn.GuideText = Nothing
        Me.lblHaitatsushiteiZonKbn.Location = New System.Drawing.Point(186, 2847)
        Me.lblHaitatsushiteiZonKbn.Name = "lblHaitatsushiteiZonKbn"
        Me.lblHaitatsushiteiZonKbn.Size = New System.Drawing.Size(112, 13)
        Me.lblHaitatsushiteiZonKbn.TabIndex = 748
        Me.lblHaitatsushiteiZonKbn.Text = "配達時間帯区分:"
        Me.lblHaitatsushiteiZonKbn.Value = "配達時間帯区分:"
        '
        'LabelEx206
        '
        Me.LabelEx206.AutoSize = True
        Me.LabelEx206.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx206.Group = Nothing
        Me.LabelEx206.GuideText = Nothing
        Me.LabelEx206.Location = New System.Drawing.Point(331, 2817)
        Me.LabelEx206.Name = "LabelEx206"
        Me.LabelEx206.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx206.TabIndex = 738
        Me.LabelEx206.Text = "列目"
        Me.LabelEx206.Value = "列目"
        '
        'LabelEx196
        '
        Me.LabelEx196.AutoSize = True
        Me.LabelEx196.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx196.Group = Nothing
        Me.LabelEx196.GuideText = Nothing
        Me.LabelEx196.Location = New System.Drawing.Point(331, 2752)
        Me.LabelEx196.Name = "LabelEx196"
        Me.LabelEx196.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx196.TabIndex = 739
        Me.LabelEx196.Text = "列目"
        Me.LabelEx196.Value = "列目"
        '
        'LabelEx204
        '
        Me.LabelEx204.AutoSize = True
        Me.LabelEx204.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx204.Group = Nothing
        Me.LabelEx204.GuideText = Nothing
        Me.LabelEx204.Location = New System.Drawing.Point(331, 2785)
        Me.LabelEx204.Name = "LabelEx204"
        Me.LabelEx204.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx204.TabIndex = 737
        Me.LabelEx204.Text = "列目"
        Me.LabelEx204.Value = "列目"
        '
        'LabelEx212
        '
        Me.LabelEx212.AutoSize = True
        Me.LabelEx212.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx212.Group = Nothing
        Me.LabelEx212.GuideText = Nothing
        Me.LabelEx212.Location = New System.Drawing.Point(332, 2882)
        Me.LabelEx212.Name = "LabelEx212"
        Me.LabelEx212.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx212.TabIndex = 740
        Me.LabelEx212.Text = "列目"
        Me.LabelEx212.Value = "列目"
        '
        'LabelEx210
        '
        Me.LabelEx210.AutoSize = True
        Me.LabelEx210.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx210.Group = Nothing
        Me.LabelEx210.GuideText = Nothing
        Me.LabelEx210.Location = New System.Drawing.Point(332, 2850)
        Me.LabelEx210.Name = "LabelEx210"
        Me.LabelEx210.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx210.TabIndex = 743
        Me.LabelEx210.Text = "列目"
        Me.LabelEx210.Value = "列目"
        '
        'drpField_yobi05
        '
        Me.drpField_yobi05.BackColor = System.Drawing.Color.White
        Me.drpField_yobi05.BgColor = System.Drawing.Color.White
        Me.drpField_yobi05.CanCustomilze = True
        Me.drpField_yobi05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpField_yobi05.FocusColor = System.Drawing.Color.LightBlue
        Me.drpField_yobi05.FormattingEnabled = True
        Me.drpField_yobi05.Group = Nothing
        Me.drpField_yobi05.GuideText = Nothing
        Me.drpField_yobi05.IsRequired = False
        Me.drpField_yobi05.KBN_NAME = "重量ゆうパック区分"
        Me.drpField_yobi05.Location = New System.Drawing.Point(607, 2717)
        Me.drpField_yobi05.Name = "drpField_yobi05"
        Me.drpField_yobi05.Size = New System.Drawing.Size(125, 20)
        Me.drpField_yobi05.TabIndex = 718
        Me.drpField_yobi05.Value = ""
        '
        'drpSizeKbn
        '
        Me.drpSizeKbn.BackColor = System.Drawing.Color.White
        Me.drpSizeKbn.BgColor = System.Drawing.Color.White
        Me.drpSizeKbn.CanCustomilze = True
        Me.drpSizeKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpSizeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpSizeKbn.FormattingEnabled = True
        Me.drpSizeKbn.Group = Nothing
        Me.drpSizeKbn.GuideText = Nothing
        Me.drpSizeKbn.IsRequired = False
        Me.drpSizeKbn.KBN_NAME = "商品サイズ区分"
        Me.drpSizeKbn.Location = New System.Drawing.Point(608, 2618)
        Me.drpSizeKbn.Name = "drpSizeKbn"
        Me.drpSizeKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpSizeKbn.TabIndex = 717
        Me.drpSizeKbn.Value = ""
        '
        'drpSakasamaNgKbn
        '
        Me.drpSakasamaNgKbn.BackColor = System.Drawing.Color.White
        Me.drpSakasamaNgKbn.BgColor = System.Drawing.Color.White
        Me.drpSakasamaNgKbn.CanCustomilze = True
        Me.drpSakasamaNgKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpSakasamaNgKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpSakasamaNgKbn.FormattingEnabled = True
        Me.drpSakasamaNgKbn.Group = Nothing
        Me.drpSakasamaNgKbn.GuideText = Nothing
        Me.drpSakasamaNgKbn.IsRequired = False
        Me.drpSakasamaNgKbn.KBN_NAME = "逆さま厳禁区分"
        Me.drpSakasamaNgKbn.Location = New System.Drawing.Point(608, 2553)
        Me.drpSakasamaNgKbn.Name = "drpSakasamaNgKbn"
        Me.drpSakasamaNgKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpSakasamaNgKbn.TabIndex = 716
        Me.drpSakasamaNgKbn.Value = ""
        '
        'drpNamamonoKbn
        '
        Me.drpNamamonoKbn.BackColor = System.Drawing.Color.White
        Me.drpNamamonoKbn.BgColor = System.Drawing.Color.White
        Me.drpNamamonoKbn.CanCustomilze = True
        Me.drpNamamonoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpNamamonoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpNamamonoKbn.FormattingEnabled = True
        Me.drpNamamonoKbn.Group = Nothing
        Me.drpNamamonoKbn.GuideText = Nothing
        Me.drpNamamonoKbn.IsRequired = False
        Me.drpNamamonoKbn.KBN_NAME = "なまもの区分"
        Me.drpNamamonoKbn.Location = New System.Drawing.Point(608, 2489)
        Me.drpNamamonoKbn.Name = "drpNamamonoKbn"
        Me.drpNamamonoKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpNamamonoKbn.TabIndex = 719
        Me.drpNamamonoKbn.Value = ""
        '
        'drpShitadumiNgKbn
        '
        Me.drpShitadumiNgKbn.BackColor = System.Drawing.Color.White
        Me.drpShitadumiNgKbn.BgColor = System.Drawing.Color.White
        Me.drpShitadumiNgKbn.CanCustomilze = True
        Me.drpShitadumiNgKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpShitadumiNgKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpShitadumiNgKbn.FormattingEnabled = True
        Me.drpShitadumiNgKbn.Group = Nothing
        Me.drpShitadumiNgKbn.GuideText = Nothing
        Me.drpShitadumiNgKbn.IsRequired = False
        Me.drpShitadumiNgKbn.KBN_NAME = "下積み厳禁区分"
        Me.drpShitadumiNgKbn.Location = New System.Drawing.Point(608, 2585)
        Me.drpShitadumiNgKbn.Name = "drpShitadumiNgKbn"
        Me.drpShitadumiNgKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpShitadumiNgKbn.TabIndex = 722
        Me.drpShitadumiNgKbn.Value = ""
        '
        'drpBinruiKbn
        '
        Me.drpBinruiKbn.BackColor = System.Drawing.Color.White
        Me.drpBinruiKbn.BgColor = System.Drawing.Color.White
        Me.drpBinruiKbn.CanCustomilze = True
        Me.drpBinruiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpBinruiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpBinruiKbn.FormattingEnabled = True
        Me.drpBinruiKbn.Group = Nothing
        Me.drpBinruiKbn.GuideText = Nothing
        Me.drpBinruiKbn.IsRequired = False
        Me.drpBinruiKbn.KBN_NAME = "ビン類区分"
        Me.drpBinruiKbn.Location = New System.Drawing.Point(608, 2521)
        Me.drpBinruiKbn.Name = "drpBinruiKbn"
        Me.drpBinruiKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpBinruiKbn.TabIndex = 721
        Me.drpBinruiKbn.Value = ""
        '
        'drpWaremonoKbn
        '
        Me.drpWaremonoKbn.BackColor = System.Drawing.Color.White
        Me.drpWaremonoKbn.BgColor = System.Drawing.Color.White
        Me.drpWaremonoKbn.CanCustomilze = True
        Me.drpWaremonoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpWaremonoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpWaremonoKbn.FormattingEnabled = True
        Me.drpWaremonoKbn.Group = Nothing
        Me.drpWaremonoKbn.GuideText = Nothing
        Me.drpWaremonoKbn.IsRequired = False
        Me.drpWaremonoKbn.KBN_NAME = "こわれもの区分"
        Me.drpWaremonoKbn.Location = New System.Drawing.Point(608, 2454)
        Me.drpWaremonoKbn.Name = "drpWaremonoKbn"
        Me.drpWaremonoKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpWaremonoKbn.TabIndex = 720
        Me.drpWaremonoKbn.Value = ""
        '
        'txtJyuchuNoFix
        '
        Me.txtJyuchuNoFix.AllowSpace = False
        Me.txtJyuchuNoFix.BackColor = System.Drawing.Color.White
        Me.txtJyuchuNoFix.BgColor = System.Drawing.Color.White
        Me.txtJyuchuNoFix.CanCustomilze = True
        Me.txtJyuchuNoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtJyuchuNoFix.Format = Nothing
        Me.txtJyuchuNoFix.Group = Nothing
        Me.txtJyuchuNoFix.GuideText = Nothing
        Me.txtJyuchuNoFix.HighLightText = True
        Me.txtJyuchuNoFix.IsRequired = False
        Me.txtJyuchuNoFix.LinkLabelControl = Nothing
        Me.txtJyuchuNoFix.Location = New System.Drawing.Point(608, 2385)
        Me.txtJyuchuNoFix.Name = "txtJyuchuNoFix"
        Me.txtJyuchuNoFix.Size = New System.Drawing.Size(58, 19)
        Me.txtJyuchuNoFix.TabIndex = 705
        Me.txtJyuchuNoFix.Value = ""
        '
        'txtShohinJyuryoAmnFix
        '
        Me.txtShohinJyuryoAmnFix.AllowSpace = False
        Me.txtShohinJyuryoAmnFix.BackColor = System.Drawing.Color.White
        Me.txtShohinJyuryoAmnFix.BgColor = System.Drawing.Color.White
        Me.txtShohinJyuryoAmnFix.CanCustomilze = True
        Me.txtShohinJyuryoAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinJyuryoAmnFix.Format = Nothing
        Me.txtShohinJyuryoAmnFix.Group = Nothing
        Me.txtShohinJyuryoAmnFix.GuideText = Nothing
        Me.txtShohinJyuryoAmnFix.HighLightText = True
        Me.txtShohinJyuryoAmnFix.IsRequired = False
        Me.txtShohinJyuryoAmnFix.LinkLabelControl = Nothing
        Me.txtShohinJyuryoAmnFix.Location = New System.Drawing.Point(608, 2649)
        Me.txtShohinJyuryoAmnFix.Name = "txtShohinJyuryoAmnFix"
        Me.txtShohinJyuryoAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtShohinJyuryoAmnFix.TabIndex = 704
        Me.txtShohinJyuryoAmnFix.Value = ""
        '
        'txtShohinJyuryoAmn
        '
        Me.txtShohinJyuryoAmn.AllowDrop = True
        Me.txtShohinJyuryoAmn.AllowSpace = False
        Me.txtShohinJyuryoAmn.BackColor = System.Drawing.Color.White
        Me.txtShohinJyuryoAmn.BgColor = System.Drawing.Color.White
        Me.txtShohinJyuryoAmn.CanCustomilze = True
        Me.txtShohinJyuryoAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinJyuryoAmn.Format = Nothing
        Me.txtShohinJyuryoAmn.Group = Nothing
        Me.txtShohinJyuryoAmn.GuideText = Nothing
        Me.txtShohinJyuryoAmn.HighLightText = True
        Me.txtShohinJyuryoAmn.IsRequired = False
        Me.txtShohinJyuryoAmn.LinkLabelControl = Nothing
        Me.txtShohinJyuryoAmn.Location = New System.Drawing.Point(303, 2649)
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
        Me.txtJyuchuNo.Location = New System.Drawing.Point(303, 2385)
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
        Me.txtField_yobi05.Location = New System.Drawing.Point(302, 2717)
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
        Me.txtSizeKbn.Location = New System.Drawing.Point(303, 2618)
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
        Me.txtSakasamaNgKbn.Location = New System.Drawing.Point(303, 2553)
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
        Me.txtNamamonoKbn.Location = New System.Drawing.Point(303, 2489)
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
        Me.txtShitadumiNgKbn.Location = New System.Drawing.Point(303, 2585)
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
        Me.txtBinruiKbn.Location = New System.Drawing.Point(303, 2521)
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
        Me.txtWaremonoKbn.Location = New System.Drawing.Point(303, 2454)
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
        Me.lblJyuchuNo.Location = New System.Drawing.Point(229, 2387)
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
        Me.lblField_yobi05.Location = New System.Drawing.Point(159, 2719)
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
        Me.lblSizeKbn.Location = New System.Drawing.Point(145, 2620)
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
        Me.lblSakasamaNgKbn.Location = New System.Drawing.Point(187, 2555)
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
        Me.lblShitadumiNgKbn.Location = New System.Drawing.Point(187, 2587)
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
        Me.lblNamamonoKbn.Location = New System.Drawing.Point(201, 2491)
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
        Me.lblBinruiKbn.Location = New System.Drawing.Point(215, 2523)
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
        Me.lblWaremonoKbn.Location = New System.Drawing.Point(187, 2456)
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
        Me.lblShohinJyuryoAmn.Location = New System.Drawing.Point(213, 2651)
        Me.lblShohinJyuryoAmn.Name = "lblShohinJyuryoAmn"
    End Sub
End Class
