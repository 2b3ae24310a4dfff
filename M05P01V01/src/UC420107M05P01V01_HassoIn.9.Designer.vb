Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。 
    '''このメソッドの内容をコード エディターで変更しないでください。 
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'lblFreeBiko02
        '
        Me.lblFreeBiko02.Size = New System.Drawing.Size(112, 13)
        Me.lblFreeBiko02.TabIndex = 841
        Me.lblFreeBiko02.Text = "フリー項目０２:"
        Me.lblFreeBiko02.Value = "フリー項目０２:"
        '
        'txtFreeBiko06
        '
        Me.txtFreeBiko06.AllowDrop = True
        Me.txtFreeBiko06.AllowSpace = False
        Me.txtFreeBiko06.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko06.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko06.CanCustomilze = True
        Me.txtFreeBiko06.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko06.Format = Nothing
        Me.txtFreeBiko06.Group = Nothing
        Me.txtFreeBiko06.GuideText = Nothing
        Me.txtFreeBiko06.HighLightText = True
        Me.txtFreeBiko06.IsRequired = False
        Me.txtFreeBiko06.LinkLabelControl = Nothing
        Me.txtFreeBiko06.Location = New System.Drawing.Point(286, 3121)
        Me.txtFreeBiko06.MaxLength = 4
        Me.txtFreeBiko06.Name = "txtFreeBiko06"
        Me.txtFreeBiko06.Size = New System.Drawing.Size(29, 19)
        Me.txtFreeBiko06.TabIndex = 852
        Me.txtFreeBiko06.Tag = "9"
        Me.txtFreeBiko06.Value = ""
        '
        'txtFreeBiko03
        '
        Me.txtFreeBiko03.AllowDrop = True
        Me.txtFreeBiko03.AllowSpace = False
        Me.txtFreeBiko03.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko03.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko03.CanCustomilze = True
        Me.txtFreeBiko03.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko03.Format = Nothing
        Me.txtFreeBiko03.Group = Nothing
        Me.txtFreeBiko03.GuideText = Nothing
        Me.txtFreeBiko03.HighLightText = True
        Me.txtFreeBiko03.IsRequired = False
        Me.txtFreeBiko03.LinkLabelControl = Nothing
        Me.txtFreeBiko03.Location = New System.Drawing.Point(286, 2966)
        Me.txtFreeBiko03.MaxLength = 4
        Me.txtFreeBiko03.Name = "txtFreeBiko03"
        Me.txtFreeBiko03.Size = New System.Drawing.Size(29, 19)
        Me.txtFreeBiko03.TabIndex = 853
        Me.txtFreeBiko03.Tag = "9"
        Me.txtFreeBiko03.Value = ""
        '
        'lblFreeBiko06
        '
        Me.lblFreeBiko06.AutoSize = True
        Me.lblFreeBiko06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFreeBiko06.Group = Nothing
        Me.lblFreeBiko06.GuideText = Nothing
        Me.lblFreeBiko06.Location = New System.Drawing.Point(171, 3124)
        Me.lblFreeBiko06.Name = "lblFreeBiko06"
        Me.lblFreeBiko06.Size = New System.Drawing.Size(112, 13)
        Me.lblFreeBiko06.TabIndex = 837
        Me.lblFreeBiko06.Text = "フリー項目０６:"
        Me.lblFreeBiko06.Value = "フリー項目０６:"
        '
        'lblFreeBiko03
        '
        Me.lblFreeBiko03.AutoSize = True
        Me.lblFreeBiko03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFreeBiko03.Group = Nothing
        Me.lblFreeBiko03.GuideText = Nothing
        Me.lblFreeBiko03.Location = New System.Drawing.Point(171, 2969)
        Me.lblFreeBiko03.Name = "lblFreeBiko03"
        Me.lblFreeBiko03.Size = New System.Drawing.Size(112, 13)
        Me.lblFreeBiko03.TabIndex = 836
        Me.lblFreeBiko03.Text = "フリー項目０３:"
        Me.lblFreeBiko03.Value = "フリー項目０３:"
        '
        'LabelEx248
        '
        Me.LabelEx248.AutoSize = True
        Me.LabelEx248.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx248.Group = Nothing
        Me.LabelEx248.GuideText = Nothing
        Me.LabelEx248.Location = New System.Drawing.Point(315, 3175)
        Me.LabelEx248.Name = "LabelEx248"
        Me.LabelEx248.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx248.TabIndex = 832
        Me.LabelEx248.Text = "列目"
        Me.LabelEx248.Value = "列目"
        '
        'LabelEx239
        '
        Me.LabelEx239.AutoSize = True
        Me.LabelEx239.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx239.Group = Nothing
        Me.LabelEx239.GuideText = Nothing
        Me.LabelEx239.Location = New System.Drawing.Point(315, 3020)
        Me.LabelEx239.Name = "LabelEx239"
        Me.LabelEx239.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx239.TabIndex = 831
        Me.LabelEx239.Text = "列目"
        Me.LabelEx239.Value = "列目"
        '
        'LabelEx253
        '
        Me.LabelEx253.AutoSize = True
        Me.LabelEx253.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx253.Group = Nothing
        Me.LabelEx253.GuideText = Nothing
        Me.LabelEx253.Location = New System.Drawing.Point(315, 3226)
        Me.LabelEx253.Name = "LabelEx253"
        Me.LabelEx253.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx253.TabIndex = 829
        Me.LabelEx253.Text = "列目"
        Me.LabelEx253.Value = "列目"
        '
        'LabelEx247
        '
        Me.LabelEx247.AutoSize = True
        Me.LabelEx247.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx247.Group = Nothing
        Me.LabelEx247.GuideText = Nothing
        Me.LabelEx247.Location = New System.Drawing.Point(315, 3073)
        Me.LabelEx247.Name = "LabelEx247"
        Me.LabelEx247.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx247.TabIndex = 830
        Me.LabelEx247.Text = "列目"
        Me.LabelEx247.Value = "列目"
        '
        'LabelEx238
        '
        Me.LabelEx238.AutoSize = True
        Me.LabelEx238.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx238.Group = Nothing
        Me.LabelEx238.GuideText = Nothing
        Me.LabelEx238.Location = New System.Drawing.Point(315, 2918)
        Me.LabelEx238.Name = "LabelEx238"
        Me.LabelEx238.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx238.TabIndex = 835
        Me.LabelEx238.Text = "列目"
        Me.LabelEx238.Value = "列目"
        '
        'LabelEx246
        '
        Me.LabelEx246.AutoSize = True
        Me.LabelEx246.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx246.Group = Nothing
        Me.LabelEx246.GuideText = Nothing
        Me.LabelEx246.Location = New System.Drawing.Point(315, 3124)
        Me.LabelEx246.Name = "LabelEx246"
        Me.LabelEx246.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx246.TabIndex = 833
        Me.LabelEx246.Text = "列目"
        Me.LabelEx246.Value = "列目"
        '
        'LabelEx235
        '
        Me.LabelEx235.AutoSize = True
        Me.LabelEx235.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx235.Group = Nothing
        Me.LabelEx235.GuideText = Nothing
        Me.LabelEx235.Location = New System.Drawing.Point(315, 2969)
        Me.LabelEx235.Name = "LabelEx235"
        Me.LabelEx235.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx235.TabIndex = 834
        Me.LabelEx235.Text = "列目"
        Me.LabelEx235.Value = "列目"
        '
        'Panel156
        '
        Me.Panel156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel156.Location = New System.Drawing.Point(29, 3206)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(750, 1)
        Me.Panel156.TabIndex = 823
        '
        'Panel157
        '
        Me.Panel157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel157.Location = New System.Drawing.Point(30, 3053)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(750, 1)
        Me.Panel157.TabIndex = 824
        '
        'Panel158
        '
        Me.Panel158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel158.Location = New System.Drawing.Point(30, 2897)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(750, 1)
        Me.Panel158.TabIndex = 821
        '
        'Panel159
        '
        Me.Panel159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel159.Location = New System.Drawing.Point(29, 3257)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(750, 1)
        Me.Panel159.TabIndex = 822
        '
        'Panel160
        '
        Me.Panel160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel160.Location = New System.Drawing.Point(29, 3104)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(750, 1)
        Me.Panel160.TabIndex = 825
        '
        'Panel161
        '
        Me.Panel161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel161.Location = New System.Drawing.Point(30, 2949)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(750, 1)
        Me.Panel161.TabIndex = 828
        '
        'Panel162
        '
        Me.Panel162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel162.Location = New System.Drawing.Point(29, 3155)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(750, 1)
        Me.Panel162.TabIndex = 827
        '
        'Panel163
        '
        Me.Panel163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel163.Location = New System.Drawing.Point(30, 3000)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(750, 1)
        Me.Panel163.TabIndex = 826
        '
        'drpSetshohinKbn
        '
        Me.drpSetshohinKbn.BackColor = System.Drawing.Color.White
        Me.drpSetshohinKbn.BgColor = System.Drawing.Color.White
        Me.drpSetshohinKbn.CanCustomilze = True
        Me.drpSetshohinKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpSetshohinKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpSetshohinKbn.FormattingEnabled = True
        Me.drpSetshohinKbn.Group = Nothing
        Me.drpSetshohinKbn.GuideText = Nothing
        Me.drpSetshohinKbn.IsRequired = False
        Me.drpSetshohinKbn.KBN_NAME = "セット商品名ラベル印字区分"
        Me.drpSetshohinKbn.Location = New System.Drawing.Point(623, 2658)
        Me.drpSetshohinKbn.Name = "drpSetshohinKbn"
        Me.drpSetshohinKbn.Size = New System.Drawing.Size(140, 20)
        Me.drpSetshohinKbn.TabIndex = 819
        Me.drpSetshohinKbn.Value = ""
        '
        'txtFreeBiko01Fix
        '
        Me.txtFreeBiko01Fix.AllowSpace = False
        Me.txtFreeBiko01Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko01Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko01Fix.CanCustomilze = True
        Me.txtFreeBiko01Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko01Fix.Format = Nothing
        Me.txtFreeBiko01Fix.Group = Nothing
        Me.txtFreeBiko01Fix.GuideText = Nothing
        Me.txtFreeBiko01Fix.HighLightText = True
        Me.txtFreeBiko01Fix.IsRequired = False
        Me.txtFreeBiko01Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko01Fix.Location = New System.Drawing.Point(623, 2853)
        Me.txtFreeBiko01Fix.Multiline = True
        Me.txtFreeBiko01Fix.Name = "txtFreeBiko01Fix"
        Me.txtFreeBiko01Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtFreeBiko01Fix.TabIndex = 809
        Me.txtFreeBiko01Fix.Value = ""
        '
        'txtKiji1NmFix
        '
        Me.txtKiji1NmFix.AllowSpace = False
        Me.txtKiji1NmFix.BackColor = System.Drawing.Color.White
        Me.txtKiji1NmFix.BgColor = System.Drawing.Color.White
        Me.txtKiji1NmFix.CanCustomilze = True
        Me.txtKiji1NmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKiji1NmFix.Format = Nothing
        Me.txtKiji1NmFix.Group = Nothing
        Me.txtKiji1NmFix.GuideText = Nothing
        Me.txtKiji1NmFix.HighLightText = True
        Me.txtKiji1NmFix.IsRequired = False
        Me.txtKiji1NmFix.LinkLabelControl = Nothing
        Me.txtKiji1NmFix.Location = New System.Drawing.Point(623, 2753)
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
        Me.txtSetshohinCdFix.Location = New System.Drawing.Point(623, 2625)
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
        Me.txtYusoKosuFix.Location = New System.Drawing.Point(623, 2721)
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
        Me.txtSouKosuFix.Location = New System.Drawing.Point(623, 2690)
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
        Me.txtKiji2NmFix.Location = New System.Drawing.Point(623, 2804)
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
        Me.txtFreeBiko01.Location = New System.Drawing.Point(286, 2863)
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
        Me.txtKiji1Nm.Location = New System.Drawing.Point(286, 2763)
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
        Me.txtYusoKosu.Location = New System.Drawing.Point(286, 2721)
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
        Me.txtSouKosu.Location = New System.Drawing.Point(286, 2690)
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
        Me.txtSetshohinCd.Location = New System.Drawing.Point(286, 2625)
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
        Me.txtSetshohinKbn.Location = New System.Drawing.Point(286, 2658)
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
        Me.lblSetshohinCd.Location = New System.Drawing.Point(157, 2627)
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
        Me.lblSetshohinKbn.Location = New System.Drawing.Point(101, 2660)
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
        Me.lblFreeBiko01.Location = New System.Drawing.Point(171, 2866)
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
        Me.lblKiji1Nm.Location = New System.Drawing.Point(213, 2766)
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
        Me.lblYusoKosu.Location = New System.Drawing.Point(199, 2723)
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
        Me.lblSouKosu.Location = New System.Drawing.Point(227, 2692)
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
        Me.txtKiji2Nm.Location = New System.Drawing.Point(286, 2814)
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
        Me.lblKiji2Nm.Location = New System.Drawing.Point(213, 2817)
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
        Me.LabelEx237.Location = New System.Drawing.Point(315, 2866)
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
        Me.LabelEx228.Location = New System.Drawing.Point(315, 2628)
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
        Me.LabelEx236.Location = New System.Drawing.Point(315, 2766)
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
    End Sub

End Class
