Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()> _
      Private Sub InitializeComponentPart14()
        '
        'txtKiji1NmFix
        '
        Me.txtKiji1NmFix.Location = New System.Drawing.Point(608, 3045)
        Me.txtKiji1NmFix.Multiline = True
        Me.txtKiji1NmFix.Name = "txtKiji1NmFix"
        Me.txtKiji1NmFix.Size = New System.Drawing.Size(150, 38)
        Me.txtKiji1NmFix.TabIndex = 810
        Me.txtKiji1NmFix.Value = ""
        '
        'txtSetshohinCdFix
        '
        Me.txtSetshohinCdFix.AllowSpace = False
        Me.txtSetshohinCdFix.BackColor = System.Drawing.Color.White
        Me.txtSetshohinCdFix.BgColor = System.Drawing.Color.White
        Me.txtSetshohinCdFix.CanCustomilze = True
        Me.txtSetshohinCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSetshohinCdFix.Format = Nothing
        Me.txtSetshohinCdFix.Group = Nothing
        Me.txtSetshohinCdFix.GuideText = Nothing
        Me.txtSetshohinCdFix.HighLightText = True
        Me.txtSetshohinCdFix.IsRequired = False
        Me.txtSetshohinCdFix.LinkLabelControl = Nothing
        Me.txtSetshohinCdFix.Location = New System.Drawing.Point(608, 2916)
        Me.txtSetshohinCdFix.Name = "txtSetshohinCdFix"
        Me.txtSetshohinCdFix.Size = New System.Drawing.Size(140, 19)
        Me.txtSetshohinCdFix.TabIndex = 811
        Me.txtSetshohinCdFix.Value = ""
        '
        'txtYusoKosuFix
        '
        Me.txtYusoKosuFix.AllowSpace = False
        Me.txtYusoKosuFix.BackColor = System.Drawing.Color.White
        Me.txtYusoKosuFix.BgColor = System.Drawing.Color.White
        Me.txtYusoKosuFix.CanCustomilze = True
        Me.txtYusoKosuFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtYusoKosuFix.Format = Nothing
        Me.txtYusoKosuFix.Group = Nothing
        Me.txtYusoKosuFix.GuideText = Nothing
        Me.txtYusoKosuFix.HighLightText = True
        Me.txtYusoKosuFix.IsRequired = False
        Me.txtYusoKosuFix.LinkLabelControl = Nothing
        Me.txtYusoKosuFix.Location = New System.Drawing.Point(608, 3013)
        Me.txtYusoKosuFix.Name = "txtYusoKosuFix"
        Me.txtYusoKosuFix.Size = New System.Drawing.Size(58, 19)
        Me.txtYusoKosuFix.TabIndex = 808
        Me.txtYusoKosuFix.Value = ""
        '
        'txtSouKosuFix
        '
        Me.txtSouKosuFix.AllowSpace = False
        Me.txtSouKosuFix.BackColor = System.Drawing.Color.White
        Me.txtSouKosuFix.BgColor = System.Drawing.Color.White
        Me.txtSouKosuFix.CanCustomilze = True
        Me.txtSouKosuFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSouKosuFix.Format = Nothing
        Me.txtSouKosuFix.Group = Nothing
        Me.txtSouKosuFix.GuideText = Nothing
        Me.txtSouKosuFix.HighLightText = True
        Me.txtSouKosuFix.IsRequired = False
        Me.txtSouKosuFix.LinkLabelControl = Nothing
        Me.txtSouKosuFix.Location = New System.Drawing.Point(608, 2981)
        Me.txtSouKosuFix.Name = "txtSouKosuFix"
        Me.txtSouKosuFix.Size = New System.Drawing.Size(58, 19)
        Me.txtSouKosuFix.TabIndex = 805
        Me.txtSouKosuFix.Value = ""
        Me.txtSouKosuFix.Visible = False
        '
        'txtKiji2NmFix
        '
        Me.txtKiji2NmFix.AllowSpace = False
        Me.txtKiji2NmFix.BackColor = System.Drawing.Color.White
        Me.txtKiji2NmFix.BgColor = System.Drawing.Color.White
        Me.txtKiji2NmFix.CanCustomilze = True
        Me.txtKiji2NmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKiji2NmFix.Format = Nothing
        Me.txtKiji2NmFix.Group = Nothing
        Me.txtKiji2NmFix.GuideText = Nothing
        Me.txtKiji2NmFix.HighLightText = True
        Me.txtKiji2NmFix.IsRequired = False
        Me.txtKiji2NmFix.LinkLabelControl = Nothing
        Me.txtKiji2NmFix.Location = New System.Drawing.Point(608, 3096)
        Me.txtKiji2NmFix.Multiline = True
        Me.txtKiji2NmFix.Name = "txtKiji2NmFix"
        Me.txtKiji2NmFix.Size = New System.Drawing.Size(150, 38)
        Me.txtKiji2NmFix.TabIndex = 806
        Me.txtKiji2NmFix.Value = ""
        '
        'txtFreeBiko01
        '
        Me.txtFreeBiko01.AllowDrop = True
        Me.txtFreeBiko01.AllowSpace = False
        Me.txtFreeBiko01.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko01.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko01.CanCustomilze = True
        Me.txtFreeBiko01.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko01.Format = Nothing
        Me.txtFreeBiko01.Group = Nothing
        Me.txtFreeBiko01.GuideText = Nothing
        Me.txtFreeBiko01.HighLightText = True
        Me.txtFreeBiko01.IsRequired = False
        Me.txtFreeBiko01.LinkLabelControl = Nothing
        Me.txtFreeBiko01.Location = New System.Drawing.Point(303, 3155)
        Me.txtFreeBiko01.MaxLength = 4
        Me.txtFreeBiko01.Name = "txtFreeBiko01"
        Me.txtFreeBiko01.Size = New System.Drawing.Size(29, 19)
        Me.txtFreeBiko01.TabIndex = 807
        Me.txtFreeBiko01.Tag = "9"
        Me.txtFreeBiko01.Value = ""
        '
        'txtKiji1Nm
        '
        Me.txtKiji1Nm.AllowDrop = True
        Me.txtKiji1Nm.AllowSpace = False
        Me.txtKiji1Nm.BackColor = System.Drawing.Color.White
        Me.txtKiji1Nm.BgColor = System.Drawing.Color.White
        Me.txtKiji1Nm.CanCustomilze = True
        Me.txtKiji1Nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKiji1Nm.Format = Nothing
        Me.txtKiji1Nm.Group = Nothing
        Me.txtKiji1Nm.GuideText = Nothing
        Me.txtKiji1Nm.HighLightText = True
        Me.txtKiji1Nm.IsRequired = False
        Me.txtKiji1Nm.LinkLabelControl = Nothing
        Me.txtKiji1Nm.Location = New System.Drawing.Point(303, 3055)
        Me.txtKiji1Nm.MaxLength = 4
        Me.txtKiji1Nm.Name = "txtKiji1Nm"
        Me.txtKiji1Nm.Size = New System.Drawing.Size(29, 19)
        Me.txtKiji1Nm.TabIndex = 816
        Me.txtKiji1Nm.Tag = "9"
        Me.txtKiji1Nm.Value = ""
        '
        'txtYusoKosu
        '
        Me.txtYusoKosu.AllowDrop = True
        Me.txtYusoKosu.AllowSpace = False
        Me.txtYusoKosu.BackColor = System.Drawing.Color.White
        Me.txtYusoKosu.BgColor = System.Drawing.Color.White
        Me.txtYusoKosu.CanCustomilze = True
        Me.txtYusoKosu.FocusColor = System.Drawing.Color.LightBlue
        Me.txtYusoKosu.Format = Nothing
        Me.txtYusoKosu.Group = Nothing
        Me.txtYusoKosu.GuideText = Nothing
        Me.txtYusoKosu.HighLightText = True
        Me.txtYusoKosu.IsRequired = False
        Me.txtYusoKosu.LinkLabelControl = Nothing
        Me.txtYusoKosu.Location = New System.Drawing.Point(303, 3013)
        Me.txtYusoKosu.MaxLength = 4
        Me.txtYusoKosu.Name = "txtYusoKosu"
        Me.txtYusoKosu.Size = New System.Drawing.Size(29, 19)
        Me.txtYusoKosu.TabIndex = 817
        Me.txtYusoKosu.Tag = "9"
        Me.txtYusoKosu.Value = ""
        '
        'txtSouKosu
        '
        Me.txtSouKosu.AllowDrop = True
        Me.txtSouKosu.AllowSpace = False
        Me.txtSouKosu.BackColor = System.Drawing.Color.White
        Me.txtSouKosu.BgColor = System.Drawing.Color.White
        Me.txtSouKosu.CanCustomilze = True
        Me.txtSouKosu.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSouKosu.Format = Nothing
        Me.txtSouKosu.Group = Nothing
        Me.txtSouKosu.GuideText = Nothing
        Me.txtSouKosu.HighLightText = True
        Me.txtSouKosu.IsRequired = False
        Me.txtSouKosu.LinkLabelControl = Nothing
        Me.txtSouKosu.Location = New System.Drawing.Point(303, 2981)
        Me.txtSouKosu.MaxLength = 4
        Me.txtSouKosu.Name = "txtSouKosu"
        Me.txtSouKosu.Size = New System.Drawing.Size(29, 19)
        Me.txtSouKosu.TabIndex = 818
        Me.txtSouKosu.Tag = "9"
        Me.txtSouKosu.Value = ""
        Me.txtSouKosu.Visible = False
        '
        'txtSetshohinCd
        '
        Me.txtSetshohinCd.AllowDrop = True
        Me.txtSetshohinCd.AllowSpace = False
        Me.txtSetshohinCd.BackColor = System.Drawing.Color.White
        Me.txtSetshohinCd.BgColor = System.Drawing.Color.White
        Me.txtSetshohinCd.CanCustomilze = True
        Me.txtSetshohinCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSetshohinCd.Format = Nothing
        Me.txtSetshohinCd.Group = Nothing
        Me.txtSetshohinCd.GuideText = Nothing
        Me.txtSetshohinCd.HighLightText = True
        Me.txtSetshohinCd.IsRequired = False
        Me.txtSetshohinCd.LinkLabelControl = Nothing
        Me.txtSetshohinCd.Location = New System.Drawing.Point(303, 2916)
        Me.txtSetshohinCd.MaxLength = 4
        Me.txtSetshohinCd.Name = "txtSetshohinCd"
        Me.txtSetshohinCd.Size = New System.Drawing.Size(29, 19)
        Me.txtSetshohinCd.TabIndex = 815
        Me.txtSetshohinCd.Tag = "9"
        Me.txtSetshohinCd.Value = ""
        '
        'txtSetshohinKbn
        '
        Me.txtSetshohinKbn.AllowDrop = True
        Me.txtSetshohinKbn.AllowSpace = False
        Me.txtSetshohinKbn.BackColor = System.Drawing.Color.White
        Me.txtSetshohinKbn.BgColor = System.Drawing.Color.White
        Me.txtSetshohinKbn.CanCustomilze = True
        Me.txtSetshohinKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSetshohinKbn.Format = Nothing
        Me.txtSetshohinKbn.Group = Nothing
        Me.txtSetshohinKbn.GuideText = Nothing
        Me.txtSetshohinKbn.HighLightText = True
        Me.txtSetshohinKbn.IsRequired = False
        Me.txtSetshohinKbn.LinkLabelControl = Nothing
        Me.txtSetshohinKbn.Location = New System.Drawing.Point(303, 2949)
        Me.txtSetshohinKbn.MaxLength = 4
        Me.txtSetshohinKbn.Name = "txtSetshohinKbn"
        Me.txtSetshohinKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtSetshohinKbn.TabIndex = 812
        Me.txtSetshohinKbn.Tag = "9"
        Me.txtSetshohinKbn.Value = ""
        '
        'lblSetshohinCd
        '
        Me.lblSetshohinCd.AutoSize = True
        Me.lblSetshohinCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetshohinCd.Group = Nothing
        Me.lblSetshohinCd.GuideText = Nothing
        Me.lblSetshohinCd.Location = New System.Drawing.Point(174, 2918)
        Me.lblSetshohinCd.Name = "lblSetshohinCd"
        Me.lblSetshohinCd.Size = New System.Drawing.Size(126, 13)
        Me.lblSetshohinCd.TabIndex = 802
        Me.lblSetshohinCd.Text = "セット商品コード:"
        Me.lblSetshohinCd.Value = "セット商品コード:"
        '
        'lblSetshohinKbn
        '
        Me.lblSetshohinKbn.AutoSize = True
        Me.lblSetshohinKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetshohinKbn.Group = Nothing
        Me.lblSetshohinKbn.GuideText = Nothing
        Me.lblSetshohinKbn.Location = New System.Drawing.Point(118, 2951)
        Me.lblSetshohinKbn.Name = "lblSetshohinKbn"
        Me.lblSetshohinKbn.Size = New System.Drawing.Size(182, 13)
        Me.lblSetshohinKbn.TabIndex = 801
        Me.lblSetshohinKbn.Text = "セット品名ラベル印字区分:"
        Me.lblSetshohinKbn.Value = "セット品名ラベル印字区分:"
        '
        'lblFreeBiko01
        '
        Me.lblFreeBiko01.AutoSize = True
        Me.lblFreeBiko01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFreeBiko01.Group = Nothing
        Me.lblFreeBiko01.GuideText = Nothing
        Me.lblFreeBiko01.Location = New System.Drawing.Point(188, 3158)
        Me.lblFreeBiko01.Name = "lblFreeBiko01"
        Me.lblFreeBiko01.Size = New System.Drawing.Size(112, 13)
        Me.lblFreeBiko01.TabIndex = 803
        Me.lblFreeBiko01.Text = "フリー項目０１:"
        Me.lblFreeBiko01.Value = "フリー項目０１:"
        '
        'lblKiji1Nm
        '
        Me.lblKiji1Nm.AutoSize = True
        Me.lblKiji1Nm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKiji1Nm.Group = Nothing
        Me.lblKiji1Nm.GuideText = Nothing
        Me.lblKiji1Nm.Location = New System.Drawing.Point(230, 3058)
        Me.lblKiji1Nm.Name = "lblKiji1Nm"
        Me.lblKiji1Nm.Size = New System.Drawing.Size(70, 13)
        Me.lblKiji1Nm.TabIndex = 804
        Me.lblKiji1Nm.Text = "記事名１:"
        Me.lblKiji1Nm.Value = "記事名１:"
        '
        'lblYusoKosu
        '
        Me.lblYusoKosu.AutoSize = True
        Me.lblYusoKosu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYusoKosu.Group = Nothing
        Me.lblYusoKosu.GuideText = Nothing
        Me.lblYusoKosu.Location = New System.Drawing.Point(216, 3015)
        Me.lblYusoKosu.Name = "lblYusoKosu"
        Me.lblYusoKosu.Size = New System.Drawing.Size(84, 13)
        Me.lblYusoKosu.TabIndex = 797
        Me.lblYusoKosu.Text = "複数個口数:"
        Me.lblYusoKosu.Value = "複数個口数:"
        '
        'lblSouKosu
        '
        Me.lblSouKosu.AutoSize = True
        Me.lblSouKosu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSouKosu.Group = Nothing
        Me.lblSouKosu.GuideText = Nothing
        Me.lblSouKosu.Location = New System.Drawing.Point(244, 2983)
        Me.lblSouKosu.Name = "lblSouKosu"
        Me.lblSouKosu.Size = New System.Drawing.Size(56, 13)
        Me.lblSouKosu.TabIndex = 798
        Me.lblSouKosu.Text = "総個数:"
        Me.lblSouKosu.Value = "総個数:"
        Me.lblSouKosu.Visible = False
        '
        'txtKiji2Nm
        '
        Me.txtKiji2Nm.AllowDrop = True
        Me.txtKiji2Nm.AllowSpace = False
        Me.txtKiji2Nm.BackColor = System.Drawing.Color.White
        Me.txtKiji2Nm.BgColor = System.Drawing.Color.White
        Me.txtKiji2Nm.CanCustomilze = True
        Me.txtKiji2Nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKiji2Nm.Format = Nothing
        Me.txtKiji2Nm.Group = Nothing
        Me.txtKiji2Nm.GuideText = Nothing
        Me.txtKiji2Nm.HighLightText = True
        Me.txtKiji2Nm.IsRequired = False
        Me.txtKiji2Nm.LinkLabelControl = Nothing
        Me.txtKiji2Nm.Location = New System.Drawing.Point(303, 3106)
        Me.txtKiji2Nm.MaxLength = 4
        Me.txtKiji2Nm.Name = "txtKiji2Nm"
        Me.txtKiji2Nm.Size = New System.Drawing.Size(29, 19)
        Me.txtKiji2Nm.TabIndex = 814
        Me.txtKiji2Nm.Tag = "9"
        Me.txtKiji2Nm.Value = ""
        '
        'lblKiji2Nm
        '
        Me.lblKiji2Nm.AutoSize = True
        Me.lblKiji2Nm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKiji2Nm.Group = Nothing
        Me.lblKiji2Nm.GuideText = Nothing
        Me.lblKiji2Nm.Location = New System.Drawing.Point(230, 3109)
        Me.lblKiji2Nm.Name = "lblKiji2Nm"
        Me.lblKiji2Nm.Size = New System.Drawing.Size(70, 13)
        Me.lblKiji2Nm.TabIndex = 799
        Me.lblKiji2Nm.Text = "記事名２:"
        Me.lblKiji2Nm.Value = "記事名２:"
        '
        'LabelEx237
        '
        Me.LabelEx237.AutoSize = True
        Me.LabelEx237.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx237.Group = Nothing
        Me.LabelEx237.GuideText = Nothing
        Me.LabelEx237.Location = New System.Drawing.Point(332, 3158)
        Me.LabelEx237.Name = "LabelEx237"
        Me.LabelEx237.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx237.TabIndex = 791
        Me.LabelEx237.Text = "列目"
        Me.LabelEx237.Value = "列目"
        '
        'LabelEx228
        '
        Me.LabelEx228.AutoSize = True
        Me.LabelEx228.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx228.Group = Nothing
        Me.LabelEx228.GuideText = Nothing
        Me.LabelEx228.Location = New System.Drawing.Point(332, 2919)
        Me.LabelEx228.Name = "LabelEx228"
        Me.LabelEx228.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx228.TabIndex = 792
        Me.LabelEx228.Text = "列目"
        Me.LabelEx228.Value = "列目"
        '
        'LabelEx236
        '
        Me.LabelEx236.AutoSize = True
        Me.LabelEx236.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx236.Group = Nothing
        Me.LabelEx236.GuideText = Nothing
        Me.LabelEx236.Location = New System.Drawing.Point(332, 3058)
        Me.LabelEx236.Name = "LabelEx236"
        Me.LabelEx236.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx236.TabIndex = 789
        Me.LabelEx236.Text = "列目"
        Me.LabelEx236.Value = "列目"
        '
        'LabelEx227
        '
        Me.LabelEx227.AutoSize = True
        Me.LabelEx227.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx227.Group = Nothing
        Me.LabelEx227.GuideText = Nothing
        Me.LabelEx227.Location = New System.Drawing.Point(332, 2952)
        Me.LabelEx227.Name = "LabelEx227"
        Me.LabelEx227.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx227.TabIndex = 790
        Me.LabelEx227.Text = "列目"
        Me.LabelEx227.Value = "列目"
        '
        'LabelEx232
        '
        Me.LabelEx232.AutoSize = True
        Me.LabelEx232.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx232.Group = Nothing
        Me.LabelEx232.GuideText = Nothing
        Me.LabelEx232.Location = New System.Drawing.Point(332, 3016)
        Me.LabelEx232.Name = "LabelEx232"
        Me.LabelEx232.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx232.TabIndex = 796
        Me.LabelEx232.Text = "列目"
        Me.LabelEx232.Value = "列目"
        '
        'LabelEx226
        '
        Me.LabelEx226.AutoSize = True
        Me.LabelEx226.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx226.Group = Nothing
        Me.LabelEx226.GuideText = Nothing
        Me.LabelEx226.Location = New System.Drawing.Point(332, 2984)
        Me.LabelEx226.Name = "LabelEx226"
        Me.LabelEx226.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx226.TabIndex = 793
        Me.LabelEx226.Text = "列目"
        Me.LabelEx226.Value = "列目"
        Me.LabelEx226.Visible = False
        '
        'LabelEx234
        '
        Me.LabelEx234.AutoSize = True
        Me.LabelEx234.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx234.Group = Nothing
        Me.LabelEx234.GuideText = Nothing
        Me.LabelEx234.Location = New System.Drawing.Point(332, 3109)
        Me.LabelEx234.Name = "LabelEx234"
        Me.LabelEx234.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx234.TabIndex = 794
        Me.LabelEx234.Text = "列目"
        Me.LabelEx234.Value = "列目"
        '
        'txtHaitatsushiteiYmdFix
        '
        Me.txtHaitatsushiteiYmdFix.BackColor = System.Drawing.Color.White
        Me.txtHaitatsushiteiYmdFix.BgColor = System.Drawing.Color.White
        Me.txtHaitatsushiteiYmdFix.CanCustomilze = True
        Me.txtHaitatsushiteiYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.txtHaitatsushiteiYmdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaitatsushiteiYmdFix.Format = Nothing
        Me.txtHaitatsushiteiYmdFix.Group = Nothing
        Me.txtHaitatsushiteiYmdFix.GuideText = Nothing
        Me.txtHaitatsushiteiYmdFix.HighLightText = True
        Me.txtHaitatsushiteiYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHaitatsushiteiYmdFix.IsRequired = False
        Me.txtHaitatsushiteiYmdFix.LinkLabelControl = Nothing
        Me.txtHaitatsushiteiYmdFix.Location = New System.Drawing.Point(607, 2814)
        Me.txtHaitatsushiteiYmdFix.MaxLength = 8
        Me.txtHaitatsushiteiYmdFix.Name = "txtHaitatsushiteiYmdFix"
        Me.txtHaitatsushiteiYmdFix.Size = New System.Drawing.Size(70, 19)
        Me.txtHaitatsushiteiYmdFix.TabIndex = 779
        Me.txtHaitatsushiteiYmdFix.Value = ""
        '
        'btnHaitatsushiteiYmd
        '
        Me.btnHaitatsushiteiYmd.Assembly = ""
        Me.btnHaitatsushiteiYmd.CanCustomilze = True
        Me.btnHaitatsushiteiYmd.Group = Nothing
        Me.btnHaitatsushiteiYmd.GuideText = Nothing
        Me.btnHaitatsushiteiYmd.Location = New System.Drawing.Point(680, 2814)
        Me.btnHaitatsushiteiYmd.Method = ""
        Me.btnHaitatsushiteiYmd.Name = "btnHaitatsushiteiYmd"
        Me.btnHaitatsushiteiYmd.Parameter = ""
        Me.btnHaitatsushiteiYmd.Size = New System.Drawing.Size(26, 20)
        Me.btnHaitatsushiteiYmd.TabIndex = 778
        Me.btnHaitatsushiteiYmd.TabStop = False
        Me.btnHaitatsushiteiYmd.Text = "▼"
        Me.btnHaitatsushiteiYmd.UseVisualStyleBackColor = True
        Me.btnHaitatsushiteiYmd.Value = Nothing
        '
        'drpHaitatsushiteiSbt
        '
        Me.drpHaitatsushiteiSbt.BackColor = System.Drawing.Color.White
        Me.drpHaitatsushiteiSbt.BgColor = System.Drawing.Color.White
        Me.drpHaitatsushiteiSbt.CanCustomilze = True
        Me.drpHaitatsushiteiSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpHaitatsushiteiSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.drpHaitatsushiteiSbt.FormattingEnabled = True
        Me.drpHaitatsushiteiSbt.Group = Nothing
        Me.drpHaitatsushiteiSbt.GuideText = Nothing
        Me.drpHaitatsushiteiSbt.IsRequired = False
        Me.drpHaitatsushiteiSbt.KBN_NAME = "速達・配達日指定種別"
        Me.drpHaitatsushiteiSbt.Location = New System.Drawing.Point(607, 2782)
        Me.drpHaitatsushiteiSbt.Name = "drpHaitatsushiteiSbt"
        Me.drpHaitatsushiteiSbt.Size = New System.Drawing.Size(125, 20)
        Me.drpHaitatsushiteiSbt.TabIndex = 771
        Me.drpHaitatsushiteiSbt.Value = ""
        '
        'drpSashidashiKbn
        '
        Me.drpSashidashiKbn.BackColor = System.Drawing.Color.White
        Me.drpSashidashiKbn.BgColor = System.Drawing.Color.White
        Me.drpSashidashiKbn.CanCustomilze = True
        Me.drpSashidashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpSashidashiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpSashidashiKbn.FormattingEnabled = True
        Me.drpSashidashiKbn.Group = Nothing
        Me.drpSashidashiKbn.GuideText = Nothing
        Me.drpSashidashiKbn.IsRequired = False
        Me.drpSashidashiKbn.KBN_NAME = "差出方法区分"
        Me.drpSashidashiKbn.Location = New System.Drawing.Point(608, 2879)
        Me.drpSashidashiKbn.Name = "drpSashidashiKbn"
        Me.drpSashidashiKbn.Size = New System.Drawing.Size(140, 20)
        Me.drpSashidashiKbn.TabIndex = 770
        Me.drpSashidashiKbn.Value = ""
        '
        'drpHaitatsushiteiZonKbn
        '
        Me.drpHaitatsushiteiZonKbn.BackColor = System.Drawing.Color.White
        Me.drpHaitatsushiteiZonKbn.BgColor = System.Drawing.Color.White
        Me.drpHaitatsushiteiZonKbn.CanCustomilze = True
        Me.drpHaitatsushiteiZonKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpHaitatsushiteiZonKbn.FormattingEnabled = True
        Me.drpHaitatsushiteiZonKbn.Group = Nothing
        Me.drpHaitatsushiteiZonKbn.GuideText = Nothing
        Me.drpHaitatsushiteiZonKbn.IsRequired = False
        Me.drpHaitatsushiteiZonKbn.KBN_NAME = "配達時間帯区分"
        Me.drpHaitatsushiteiZonKbn.Location = New System.Drawing.Point(608, 2847)
        Me.drpHaitatsushiteiZonKbn.Name = "drpHaitatsushiteiZonKbn"
        Me.drpHaitatsushiteiZonKbn.Size = New System.Drawing.Size(140, 20)
        Me.drpHaitatsushiteiZonKbn.TabIndex = 773
        Me.drpHaitatsushiteiZonKbn.Value = ""
        '
        'txtSongaiyosyoAmnFix
        '
        Me.txtSongaiyosyoAmnFix.AllowSpace = False
        Me.txtSongaiyosyoAmnFix.BackColor = System.Drawing.Color.White
        Me.txtSongaiyosyoAmnFix.BgColor = System.Drawing.Color.White
        Me.txtSongaiyosyoAmnFix.CanCustomilze = True
        Me.txtSongaiyosyoAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSongaiyosyoAmnFix.Format = Nothing
        Me.txtSongaiyosyoAmnFix.Group = Nothing
        Me.txtSongaiyosyoAmnFix.GuideText = Nothing
        Me.txtSongaiyosyoAmnFix.HighLightText = True
        Me.txtSongaiyosyoAmnFix.IsRequired = False
        Me.txtSongaiyosyoAmnFix.LinkLabelControl = Nothing
        Me.txtSongaiyosyoAmnFix.Location = New System.Drawing.Point(607, 2749)
        Me.txtSongaiyosyoAmnFix.Name = "txtSongaiyosyoAmnFix"
        Me.txtSongaiyosyoAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtSongaiyosyoAmnFix.TabIndex = 760
        Me.txtSongaiyosyoAmnFix.Value = ""
        '
        'txtHaitatsushiteiYmd
        '
        Me.txtHaitatsushiteiYmd.AllowDrop = True
        Me.txtHaitatsushiteiYmd.AllowSpace = False
        Me.txtHaitatsushiteiYmd.BackColor = System.Drawing.Color.White
        Me.txtHaitatsushiteiYmd.BgColor = System.Drawing.Color.White
        Me.txtHaitatsushiteiYmd.CanCustomilze = True
        Me.txtHaitatsushiteiYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaitatsushiteiYmd.Format = Nothing
        Me.txtHaitatsushiteiYmd.Group = Nothing
        Me.txtHaitatsushiteiYmd.GuideText = Nothing
        Me.txtHaitatsushiteiYmd.HighLightText = True
        Me.txtHaitatsushiteiYmd.IsRequired = False
        Me.txtHaitatsushiteiYmd.LinkLabelControl = Nothing
        Me.txtHaitatsushiteiYmd.Location = New System.Drawing.Point(302, 2814)
        Me.txtHaitatsushiteiYmd.MaxLength = 4
        Me.txtHaitatsushiteiYmd.Name = "txtHaitatsushiteiYmd"
        Me.txtHaitatsushiteiYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtHaitatsushiteiYmd.TabIndex = 761
        Me.txtHaitatsushiteiYmd.Tag = "9"
        Me.txtHaitatsushiteiYmd.Value = ""
        '
        'txtSongaiyosyoAmn
        '
        Me.txtSongaiyosyoAmn.AllowDrop = True
        Me.txtSongaiyosyoAmn.AllowSpace = False
        Me.txtSongaiyosyoAmn.BackColor = System.Drawing.Color.White
        Me.txtSongaiyosyoAmn.BgColor = System.Drawing.Color.White
        Me.txtSongaiyosyoAmn.CanCustomilze = True
        Me.txtSongaiyosyoAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSongaiyosyoAmn.Format = Nothing
        Me.txtSongaiyosyoAmn.Group = Nothing
        Me.txtSongaiyosyoAmn.GuideText = Nothing
        Me.txtSongaiyosyoAmn.HighLightText = True
        Me.txtSongaiyosyoAmn.IsRequired = False
        Me.txtSongaiyosyoAmn.LinkLabelControl = Nothing
        Me.txtSongaiyosyoAmn.Location = New System.Drawing.Point(302, 2749)
        Me.txtSongaiyosyoAmn.MaxLength = 4
        Me.txtSongaiyosyoAmn.Name = "txtSongaiyosyoAmn"
        Me.txtSongaiyosyoAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtSongaiyosyoAmn.TabIndex = 762
        Me.txtSongaiyosyoAmn.Tag = "9"
        Me.txtSongaiyosyoAmn.Value = ""
        '
        'txtHaitatsushiteiSbt
        '
        Me.txtHaitatsushiteiSbt.AllowDrop = True
        Me.txtHaitatsushiteiSbt.AllowSpace = False
        Me.txtHaitatsushiteiSbt.BackColor = System.Drawing.Color.White
        Me.txtHaitatsushiteiSbt.BgColor = System.Drawing.Color.White
        Me.txtHaitatsushiteiSbt.CanCustomilze = True
        Me.txtHaitatsushiteiSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaitatsushiteiSbt.Format = Nothing
        Me.txtHaitatsushiteiSbt.Group = Nothing
        Me.txtHaitatsushiteiSbt.GuideText = Nothing
        Me.txtHaitatsushiteiSbt.HighLightText = True
        Me.txtHaitatsushiteiSbt.IsRequired = False
        Me.txtHaitatsushiteiSbt.LinkLabelControl = Nothing
        Me.txtHaitatsushiteiSbt.Location = New System.Drawing.Point(302, 2782)
        Me.txtHaitatsushiteiSbt.MaxLength = 4
        Me.txtHaitatsushiteiSbt.Name = "txtHaitatsushiteiSbt"
        Me.txtHaitatsushiteiSbt.Size = New System.Drawing.Size(29, 19)
        Me.txtHaitatsushiteiSbt.TabIndex = 757
        Me.txtHaitatsushiteiSbt.Tag = "9"
        Me.txtHaitatsushiteiSbt.Value = ""
        '
        'txtSashidashiKbn
        '
        Me.txtSashidashiKbn.AllowDrop = True
        Me.txtSashidashiKbn.AllowSpace = False
        Me.txtSashidashiKbn.BackColor = System.Drawing.Color.White
        Me.txtSashidashiKbn.BgColor = System.Drawing.Color.White
        Me.txtSashidashiKbn.CanCustomilze = True
        Me.txtSashidashiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSashidashiKbn.Format = Nothing
        Me.txtSashidashiKbn.Group = Nothing
        Me.txtSashidashiKbn.GuideText = Nothing
        Me.txtSashidashiKbn.HighLightText = True
        Me.txtSashidashiKbn.IsRequired = False
        Me.txtSashidashiKbn.LinkLabelControl = Nothing
    End Sub
End Class
