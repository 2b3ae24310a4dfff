Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'txtSyukaZonKbn
        '
        Me.txtSyukaZonKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaZonKbn.TabIndex = 1015
        Me.txtSyukaZonKbn.Tag = "9"
        Me.txtSyukaZonKbn.Value = ""
        '
        'lblSyukaZonKbn
        '
        Me.lblSyukaZonKbn.AutoSize = True
        Me.lblSyukaZonKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaZonKbn.Group = 0
        Me.lblSyukaZonKbn.GuideText = Nothing
        Me.lblSyukaZonKbn.Location = New System.Drawing.Point(172, 3764)
        Me.lblSyukaZonKbn.Name = "lblSyukaZonKbn"
        Me.lblSyukaZonKbn.Size = New System.Drawing.Size(112, 13)
        Me.lblSyukaZonKbn.TabIndex = 1009
        Me.lblSyukaZonKbn.Text = "集荷時間帯区分:"
        Me.lblSyukaZonKbn.Value = "集荷時間帯区分:"
        '
        'lblSyukaYmd
        '
        Me.lblSyukaYmd.AutoSize = True
        Me.lblSyukaYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaYmd.Group = 0
        Me.lblSyukaYmd.GuideText = Nothing
        Me.lblSyukaYmd.Location = New System.Drawing.Point(214, 3732)
        Me.lblSyukaYmd.Name = "lblSyukaYmd"
        Me.lblSyukaYmd.Size = New System.Drawing.Size(70, 13)
        Me.lblSyukaYmd.TabIndex = 1012
        Me.lblSyukaYmd.Text = "集荷日付:"
        Me.lblSyukaYmd.Value = "集荷日付:"
        '
        'LabelEx312
        '
        Me.LabelEx312.AutoSize = True
        Me.LabelEx312.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx312.Group = 0
        Me.LabelEx312.GuideText = Nothing
        Me.LabelEx312.Location = New System.Drawing.Point(316, 3765)
        Me.LabelEx312.Name = "LabelEx312"
        Me.LabelEx312.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx312.TabIndex = 1007
        Me.LabelEx312.Text = "列目"
        Me.LabelEx312.Value = "列目"
        '
        'LabelEx310
        '
        Me.LabelEx310.AutoSize = True
        Me.LabelEx310.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx310.Group = 0
        Me.LabelEx310.GuideText = Nothing
        Me.LabelEx310.Location = New System.Drawing.Point(316, 3733)
        Me.LabelEx310.Name = "LabelEx310"
        Me.LabelEx310.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx310.TabIndex = 1005
        Me.LabelEx310.Text = "列目"
        Me.LabelEx310.Value = "列目"
        '
        'Panel202
        '
        Me.Panel202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel202.Location = New System.Drawing.Point(30, 3787)
        Me.Panel202.Name = "Panel202"
        Me.Panel202.Size = New System.Drawing.Size(750, 1)
        Me.Panel202.TabIndex = 1001
        '
        'Panel203
        '
        Me.Panel203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel203.Location = New System.Drawing.Point(30, 3723)
        Me.Panel203.Name = "Panel203"
        Me.Panel203.Size = New System.Drawing.Size(750, 1)
        Me.Panel203.TabIndex = 1002
        '
        'Panel204
        '
        Me.Panel204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel204.Location = New System.Drawing.Point(30, 3755)
        Me.Panel204.Name = "Panel204"
        Me.Panel204.Size = New System.Drawing.Size(750, 1)
        Me.Panel204.TabIndex = 1004
        '
        'Panel185
        '
        Me.Panel185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel185.Location = New System.Drawing.Point(30, 3691)
        Me.Panel185.Name = "Panel185"
        Me.Panel185.Size = New System.Drawing.Size(750, 1)
        Me.Panel185.TabIndex = 972
        '
        'txtFukurosyukaYmdFix
        '
        Me.txtFukurosyukaYmdFix.BackColor = System.Drawing.Color.White
        Me.txtFukurosyukaYmdFix.BgColor = System.Drawing.Color.White
        Me.txtFukurosyukaYmdFix.CanCustomilze = True
        Me.txtFukurosyukaYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.DateTimeYF
        Me.txtFukurosyukaYmdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFukurosyukaYmdFix.Format = Nothing
        Me.txtFukurosyukaYmdFix.Group = 0
        Me.txtFukurosyukaYmdFix.GuideText = Nothing
        Me.txtFukurosyukaYmdFix.HighLightText = True
        Me.txtFukurosyukaYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFukurosyukaYmdFix.IsRequired = False
        Me.txtFukurosyukaYmdFix.LinkLabelControl = Nothing
        Me.txtFukurosyukaYmdFix.Location = New System.Drawing.Point(624, 3632)
        Me.txtFukurosyukaYmdFix.MaxLength = 8
        Me.txtFukurosyukaYmdFix.Name = "txtFukurosyukaYmdFix"
        Me.txtFukurosyukaYmdFix.Size = New System.Drawing.Size(70, 19)
        Me.txtFukurosyukaYmdFix.TabIndex = 955
        Me.txtFukurosyukaYmdFix.Value = ""
        '
        'txtPlayYmdFix
        '
        Me.txtPlayYmdFix.BackColor = System.Drawing.Color.White
        Me.txtPlayYmdFix.BgColor = System.Drawing.Color.White
        Me.txtPlayYmdFix.CanCustomilze = True
        Me.txtPlayYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.DateTimeYF
        Me.txtPlayYmdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtPlayYmdFix.Format = Nothing
        Me.txtPlayYmdFix.Group = 0
        Me.txtPlayYmdFix.GuideText = Nothing
        Me.txtPlayYmdFix.HighLightText = True
        Me.txtPlayYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPlayYmdFix.IsRequired = False
        Me.txtPlayYmdFix.LinkLabelControl = Nothing
        Me.txtPlayYmdFix.Location = New System.Drawing.Point(624, 3534)
        Me.txtPlayYmdFix.MaxLength = 8
        Me.txtPlayYmdFix.Name = "txtPlayYmdFix"
        Me.txtPlayYmdFix.Size = New System.Drawing.Size(70, 19)
        Me.txtPlayYmdFix.TabIndex = 954
        Me.txtPlayYmdFix.Value = ""
        '
        'Panel174
        '
        Me.Panel174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel174.Location = New System.Drawing.Point(30, 3691)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Size = New System.Drawing.Size(750, 1)
        Me.Panel174.TabIndex = 949
        '
        'btnFukurosyukaYmd
        '
        Me.btnFukurosyukaYmd.Assembly = ""
        Me.btnFukurosyukaYmd.CanCustomilze = True
        Me.btnFukurosyukaYmd.Group = 0
        Me.btnFukurosyukaYmd.GuideText = Nothing
        Me.btnFukurosyukaYmd.Location = New System.Drawing.Point(697, 3632)
        Me.btnFukurosyukaYmd.Method = ""
        Me.btnFukurosyukaYmd.Name = "btnFukurosyukaYmd"
        Me.btnFukurosyukaYmd.Parameter = ""
        Me.btnFukurosyukaYmd.Size = New System.Drawing.Size(26, 20)
        Me.btnFukurosyukaYmd.TabIndex = 947
        Me.btnFukurosyukaYmd.TabStop = False
        Me.btnFukurosyukaYmd.Text = "▼"
        Me.btnFukurosyukaYmd.UseVisualStyleBackColor = True
        Me.btnFukurosyukaYmd.Value = Nothing
        '
        'btnPlayYmd
        '
        Me.btnPlayYmd.Assembly = ""
        Me.btnPlayYmd.CanCustomilze = True
        Me.btnPlayYmd.Group = 0
        Me.btnPlayYmd.GuideText = Nothing
        Me.btnPlayYmd.Location = New System.Drawing.Point(697, 3535)
        Me.btnPlayYmd.Method = ""
        Me.btnPlayYmd.Name = "btnPlayYmd"
        Me.btnPlayYmd.Parameter = ""
        Me.btnPlayYmd.Size = New System.Drawing.Size(26, 20)
        Me.btnPlayYmd.TabIndex = 948
        Me.btnPlayYmd.TabStop = False
        Me.btnPlayYmd.Text = "▼"
        Me.btnPlayYmd.UseVisualStyleBackColor = True
        Me.btnPlayYmd.Value = Nothing
        '
        'txtClubHonsuFix
        '
        Me.txtClubHonsuFix.AllowSpace = False
        Me.txtClubHonsuFix.BackColor = System.Drawing.Color.White
        Me.txtClubHonsuFix.BgColor = System.Drawing.Color.White
        Me.txtClubHonsuFix.CanCustomilze = True
        Me.txtClubHonsuFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtClubHonsuFix.Format = Nothing
        Me.txtClubHonsuFix.Group = 0
        Me.txtClubHonsuFix.GuideText = Nothing
        Me.txtClubHonsuFix.HighLightText = True
        Me.txtClubHonsuFix.IsRequired = False
        Me.txtClubHonsuFix.LinkLabelControl = Nothing
        Me.txtClubHonsuFix.Location = New System.Drawing.Point(624, 3599)
        Me.txtClubHonsuFix.Name = "txtClubHonsuFix"
        Me.txtClubHonsuFix.Size = New System.Drawing.Size(59, 19)
        Me.txtClubHonsuFix.TabIndex = 935
        Me.txtClubHonsuFix.Value = ""
        '
        'txtPlayHhFix
        '
        Me.txtPlayHhFix.AllowSpace = False
        Me.txtPlayHhFix.BackColor = System.Drawing.Color.White
        Me.txtPlayHhFix.BgColor = System.Drawing.Color.White
        Me.txtPlayHhFix.CanCustomilze = True
        Me.txtPlayHhFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtPlayHhFix.Format = Nothing
        Me.txtPlayHhFix.Group = 0
        Me.txtPlayHhFix.GuideText = Nothing
        Me.txtPlayHhFix.HighLightText = True
        Me.txtPlayHhFix.IsRequired = False
        Me.txtPlayHhFix.LinkLabelControl = Nothing
        Me.txtPlayHhFix.Location = New System.Drawing.Point(624, 3566)
        Me.txtPlayHhFix.Name = "txtPlayHhFix"
        Me.txtPlayHhFix.Size = New System.Drawing.Size(59, 19)
        Me.txtPlayHhFix.TabIndex = 934
        Me.txtPlayHhFix.Value = ""
        '
        'txtFukurosyukaYmd
        '
        Me.txtFukurosyukaYmd.AllowDrop = True
        Me.txtFukurosyukaYmd.AllowSpace = False
        Me.txtFukurosyukaYmd.BackColor = System.Drawing.Color.White
        Me.txtFukurosyukaYmd.BgColor = System.Drawing.Color.White
        Me.txtFukurosyukaYmd.CanCustomilze = True
        Me.txtFukurosyukaYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFukurosyukaYmd.Format = Nothing
        Me.txtFukurosyukaYmd.Group = 0
        Me.txtFukurosyukaYmd.GuideText = Nothing
        Me.txtFukurosyukaYmd.HighLightText = True
        Me.txtFukurosyukaYmd.IsRequired = False
        Me.txtFukurosyukaYmd.LinkLabelControl = Nothing
        Me.txtFukurosyukaYmd.Location = New System.Drawing.Point(287, 3632)
        Me.txtFukurosyukaYmd.MaxLength = 4
        Me.txtFukurosyukaYmd.Name = "txtFukurosyukaYmd"
        Me.txtFukurosyukaYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtFukurosyukaYmd.TabIndex = 933
        Me.txtFukurosyukaYmd.Tag = "9"
        Me.txtFukurosyukaYmd.Value = ""
        '
        'txtPlayYmd
        '
        Me.txtPlayYmd.AllowDrop = True
        Me.txtPlayYmd.AllowSpace = False
        Me.txtPlayYmd.BackColor = System.Drawing.Color.White
        Me.txtPlayYmd.BgColor = System.Drawing.Color.White
        Me.txtPlayYmd.CanCustomilze = True
        Me.txtPlayYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtPlayYmd.Format = Nothing
        Me.txtPlayYmd.Group = 0
        Me.txtPlayYmd.GuideText = Nothing
        Me.txtPlayYmd.HighLightText = True
        Me.txtPlayYmd.IsRequired = False
        Me.txtPlayYmd.LinkLabelControl = Nothing
        Me.txtPlayYmd.Location = New System.Drawing.Point(287, 3534)
        Me.txtPlayYmd.MaxLength = 4
        Me.txtPlayYmd.Name = "txtPlayYmd"
        Me.txtPlayYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtPlayYmd.TabIndex = 938
        Me.txtPlayYmd.Tag = "9"
        Me.txtPlayYmd.Value = ""
        '
        'txtClubHonsu
        '
        Me.txtClubHonsu.AllowDrop = True
        Me.txtClubHonsu.AllowSpace = False
        Me.txtClubHonsu.BackColor = System.Drawing.Color.White
        Me.txtClubHonsu.BgColor = System.Drawing.Color.White
        Me.txtClubHonsu.CanCustomilze = True
        Me.txtClubHonsu.FocusColor = System.Drawing.Color.LightBlue
        Me.txtClubHonsu.Format = Nothing
        Me.txtClubHonsu.Group = 0
        Me.txtClubHonsu.GuideText = Nothing
        Me.txtClubHonsu.HighLightText = True
        Me.txtClubHonsu.IsRequired = False
        Me.txtClubHonsu.LinkLabelControl = Nothing
        Me.txtClubHonsu.Location = New System.Drawing.Point(287, 3599)
        Me.txtClubHonsu.MaxLength = 4
        Me.txtClubHonsu.Name = "txtClubHonsu"
        Me.txtClubHonsu.Size = New System.Drawing.Size(29, 19)
        Me.txtClubHonsu.TabIndex = 943
        Me.txtClubHonsu.Tag = "9"
        Me.txtClubHonsu.Value = ""
        '
        'txtPlayHh
        '
        Me.txtPlayHh.AllowDrop = True
        Me.txtPlayHh.AllowSpace = False
        Me.txtPlayHh.BackColor = System.Drawing.Color.White
        Me.txtPlayHh.BgColor = System.Drawing.Color.White
        Me.txtPlayHh.CanCustomilze = True
        Me.txtPlayHh.FocusColor = System.Drawing.Color.LightBlue
        Me.txtPlayHh.Format = Nothing
        Me.txtPlayHh.Group = 0
        Me.txtPlayHh.GuideText = Nothing
        Me.txtPlayHh.HighLightText = True
        Me.txtPlayHh.IsRequired = False
        Me.txtPlayHh.LinkLabelControl = Nothing
        Me.txtPlayHh.Location = New System.Drawing.Point(287, 3566)
        Me.txtPlayHh.MaxLength = 4
        Me.txtPlayHh.Name = "txtPlayHh"
        Me.txtPlayHh.Size = New System.Drawing.Size(29, 19)
        Me.txtPlayHh.TabIndex = 942
        Me.txtPlayHh.Tag = "9"
        Me.txtPlayHh.Value = ""
        '
        'lblFukurosyukaYmd
        '
        Me.lblFukurosyukaYmd.AutoSize = True
        Me.lblFukurosyukaYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukurosyukaYmd.Group = 0
        Me.lblFukurosyukaYmd.GuideText = Nothing
        Me.lblFukurosyukaYmd.Location = New System.Drawing.Point(200, 3634)
        Me.lblFukurosyukaYmd.Name = "lblFukurosyukaYmd"
        Me.lblFukurosyukaYmd.Size = New System.Drawing.Size(84, 13)
        Me.lblFukurosyukaYmd.TabIndex = 930
        Me.lblFukurosyukaYmd.Text = "復路集貨日:"
        Me.lblFukurosyukaYmd.Value = "復路集貨日:"
        '
        'lblPlayYmd
        '
        Me.lblPlayYmd.AutoSize = True
        Me.lblPlayYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayYmd.Group = 0
        Me.lblPlayYmd.GuideText = Nothing
        Me.lblPlayYmd.Location = New System.Drawing.Point(172, 3536)
        Me.lblPlayYmd.Name = "lblPlayYmd"
        Me.lblPlayYmd.Size = New System.Drawing.Size(112, 13)
        Me.lblPlayYmd.TabIndex = 929
        Me.lblPlayYmd.Text = "プレー・搭乗日:"
        Me.lblPlayYmd.Value = "プレー・搭乗日:"
        '
        'lblClubHonsu
        '
        Me.lblClubHonsu.AutoSize = True
        Me.lblClubHonsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblClubHonsu.Group = 0
        Me.lblClubHonsu.GuideText = Nothing
        Me.lblClubHonsu.Location = New System.Drawing.Point(200, 3601)
        Me.lblClubHonsu.Name = "lblClubHonsu"
        Me.lblClubHonsu.Size = New System.Drawing.Size(84, 13)
        Me.lblClubHonsu.TabIndex = 924
        Me.lblClubHonsu.Text = "クラブ本数:"
        Me.lblClubHonsu.Value = "クラブ本数:"
        '
        'lblPlayHh
        '
        Me.lblPlayHh.AutoSize = True
        Me.lblPlayHh.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayHh.Group = 0
        Me.lblPlayHh.GuideText = Nothing
        Me.lblPlayHh.Location = New System.Drawing.Point(158, 3568)
        Me.lblPlayHh.Name = "lblPlayHh"
        Me.lblPlayHh.Size = New System.Drawing.Size(126, 13)
        Me.lblPlayHh.TabIndex = 925
        Me.lblPlayHh.Text = "プレー・搭乗時間:"
        Me.lblPlayHh.Value = "プレー・搭乗時間:"
        '
        'LabelEx276
        '
        Me.LabelEx276.AutoSize = True
        Me.LabelEx276.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx276.Group = 0
        Me.LabelEx276.GuideText = Nothing
        Me.LabelEx276.Location = New System.Drawing.Point(316, 3635)
        Me.LabelEx276.Name = "LabelEx276"
        Me.LabelEx276.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx276.TabIndex = 915
        Me.LabelEx276.Text = "列目"
        Me.LabelEx276.Value = "列目"
        '
        'LabelEx270
        '
        Me.LabelEx270.AutoSize = True
        Me.LabelEx270.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx270.Group = 0
        Me.LabelEx270.GuideText = Nothing
        Me.LabelEx270.Location = New System.Drawing.Point(316, 3537)
        Me.LabelEx270.Name = "LabelEx270"
        Me.LabelEx270.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx270.TabIndex = 916
        Me.LabelEx270.Text = "列目"
        Me.LabelEx270.Value = "列目"
        '
        'LabelEx273
        '
        Me.LabelEx273.AutoSize = True
        Me.LabelEx273.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx273.Group = 0
        Me.LabelEx273.GuideText = Nothing
        Me.LabelEx273.Location = New System.Drawing.Point(316, 3602)
        Me.LabelEx273.Name = "LabelEx273"
        Me.LabelEx273.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx273.TabIndex = 913
        Me.LabelEx273.Text = "列目"
        Me.LabelEx273.Value = "列目"
        '
        'LabelEx272
        '
        Me.LabelEx272.AutoSize = True
        Me.LabelEx272.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx272.Group = 0
        Me.LabelEx272.GuideText = Nothing
        Me.LabelEx272.Location = New System.Drawing.Point(316, 3569)
        Me.LabelEx272.Name = "LabelEx272"
        Me.LabelEx272.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx272.TabIndex = 920
        Me.LabelEx272.Text = "列目"
        Me.LabelEx272.Value = "列目"
        '
        'Panel176
        '
        Me.Panel176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel176.Location = New System.Drawing.Point(30, 3527)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Size = New System.Drawing.Size(750, 1)
        Me.Panel176.TabIndex = 907
        '
        'Panel177
        '
        Me.Panel177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel177.Location = New System.Drawing.Point(30, 3658)
        Me.Panel177.Name = "Panel177"
        Me.Panel177.Size = New System.Drawing.Size(750, 1)
        Me.Panel177.TabIndex = 905
        '
        'Panel178
        '
        Me.Panel178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel178.Location = New System.Drawing.Point(30, 3559)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Size = New System.Drawing.Size(750, 1)
        Me.Panel178.TabIndex = 903
        '
        'Panel179
        '
        Me.Panel179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel179.Location = New System.Drawing.Point(30, 3625)
        Me.Panel179.Name = "Panel179"
        Me.Panel179.Size = New System.Drawing.Size(750, 1)
        Me.Panel179.TabIndex = 904
        '
        'Panel182
        '
        Me.Panel182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel182.Location = New System.Drawing.Point(30, 3592)
        Me.Panel182.Name = "Panel182"
        Me.Panel182.Size = New System.Drawing.Size(750, 1)
        Me.Panel182.TabIndex = 910
        '
        'txtKukoDelvrydaynumobscodFix
        '
        Me.txtKukoDelvrydaynumobscodFix.AllowSpace = False
        Me.txtKukoDelvrydaynumobscodFix.BackColor = System.Drawing.Color.White
        Me.txtKukoDelvrydaynumobscodFix.BgColor = System.Drawing.Color.White
        Me.txtKukoDelvrydaynumobscodFix.CanCustomilze = True
        Me.txtKukoDelvrydaynumobscodFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKukoDelvrydaynumobscodFix.Format = Nothing
        Me.txtKukoDelvrydaynumobscodFix.Group = 0
        Me.txtKukoDelvrydaynumobscodFix.GuideText = Nothing
        Me.txtKukoDelvrydaynumobscodFix.HighLightText = True
        Me.txtKukoDelvrydaynumobscodFix.IsRequired = False
        Me.txtKukoDelvrydaynumobscodFix.LinkLabelControl = Nothing
        Me.txtKukoDelvrydaynumobscodFix.Location = New System.Drawing.Point(624, 3398)
        Me.txtKukoDelvrydaynumobscodFix.Name = "txtKukoDelvrydaynumobscodFix"
        Me.txtKukoDelvrydaynumobscodFix.Size = New System.Drawing.Size(140, 19)
        Me.txtKukoDelvrydaynumobscodFix.TabIndex = 901
        Me.txtKukoDelvrydaynumobscodFix.Value = ""
        '
        'txtKukoDelvrydaynumobscod
        '
        Me.txtKukoDelvrydaynumobscod.AllowDrop = True
        Me.txtKukoDelvrydaynumobscod.AllowSpace = False
        Me.txtKukoDelvrydaynumobscod.BackColor = System.Drawing.Color.White
        Me.txtKukoDelvrydaynumobscod.BgColor = System.Drawing.Color.White
        Me.txtKukoDelvrydaynumobscod.CanCustomilze = True
        Me.txtKukoDelvrydaynumobscod.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKukoDelvrydaynumobscod.Format = Nothing
        Me.txtKukoDelvrydaynumobscod.Group = 0
        Me.txtKukoDelvrydaynumobscod.GuideText = Nothing
        Me.txtKukoDelvrydaynumobscod.HighLightText = True
        Me.txtKukoDelvrydaynumobscod.IsRequired = False
        Me.txtKukoDelvrydaynumobscod.LinkLabelControl = Nothing
        Me.txtKukoDelvrydaynumobscod.Location = New System.Drawing.Point(287, 3398)
        Me.txtKukoDelvrydaynumobscod.MaxLength = 4
        Me.txtKukoDelvrydaynumobscod.Name = "txtKukoDelvrydaynumobscod"
        Me.txtKukoDelvrydaynumobscod.Size = New System.Drawing.Size(29, 19)
        Me.txtKukoDelvrydaynumobscod.TabIndex = 902
        Me.txtKukoDelvrydaynumobscod.Tag = "9"
        Me.txtKukoDelvrydaynumobscod.Value = ""
        '
        'lblKukoDelvrydaynumobscod
        '
        Me.lblKukoDelvrydaynumobscod.AutoSize = True
        Me.lblKukoDelvrydaynumobscod.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKukoDelvrydaynumobscod.Group = 0
        Me.lblKukoDelvrydaynumobscod.GuideText = Nothing
        Me.lblKukoDelvrydaynumobscod.Location = New System.Drawing.Point(158, 3400)
        Me.lblKukoDelvrydaynumobscod.Name = "lblKukoDelvrydaynumobscod"
        Me.lblKukoDelvrydaynumobscod.Size = New System.Drawing.Size(126, 13)
        Me.lblKukoDelvrydaynumobscod.TabIndex = 900
        Me.lblKukoDelvrydaynumobscod.Text = "空港・局／支店名:"
        Me.lblKukoDelvrydaynumobscod.Value = "空港・局／支店名:"
        '
        'LabelEx60
        '
        Me.LabelEx60.AutoSize = True
        Me.LabelEx60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx60.Group = 0
        Me.LabelEx60.GuideText = Nothing
        Me.LabelEx60.Location = New System.Drawing.Point(316, 3401)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx60.TabIndex = 899
        Me.LabelEx60.Text = "列目"
        Me.LabelEx60.Value = "列目"
        '
        'Panel164
        '
        Me.Panel164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel164.Location = New System.Drawing.Point(30, 3424)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(750, 1)
        Me.Panel164.TabIndex = 898
        '
        'drpLeisureKbn
        '
        Me.drpLeisureKbn.BackColor = System.Drawing.Color.White
        Me.drpLeisureKbn.BgColor = System.Drawing.Color.White
        Me.drpLeisureKbn.CanCustomilze = True
        Me.drpLeisureKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpLeisureKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpLeisureKbn.FormattingEnabled = True
        Me.drpLeisureKbn.Group = 0
        Me.drpLeisureKbn.GuideText = Nothing
        Me.drpLeisureKbn.IsRequired = False
        Me.drpLeisureKbn.KBN_NAME = "レジャー区分"
        Me.drpLeisureKbn.Location = New System.Drawing.Point(624, 3502)
        Me.drpLeisureKbn.Name = "drpLeisureKbn"
        Me.drpLeisureKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpLeisureKbn.TabIndex = 896
        Me.drpLeisureKbn.Value = ""
        '
        'drpKukoriyoKbn
        '
        Me.drpKukoriyoKbn.BackColor = System.Drawing.Color.White
        Me.drpKukoriyoKbn.BgColor = System.Drawing.Color.White
        Me.drpKukoriyoKbn.CanCustomilze = True
        Me.drpKukoriyoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpKukoriyoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpKukoriyoKbn.FormattingEnabled = True
        Me.drpKukoriyoKbn.Group = 0
        Me.drpKukoriyoKbn.GuideText = Nothing
        Me.drpKukoriyoKbn.IsRequired = False
        Me.drpKukoriyoKbn.KBN_NAME = "空港利用区分"
        Me.drpKukoriyoKbn.Location = New System.Drawing.Point(623, 3367)
        Me.drpKukoriyoKbn.Name = "drpKukoriyoKbn"
        Me.drpKukoriyoKbn.Size = New System.Drawing.Size(141, 20)
        Me.drpKukoriyoKbn.TabIndex = 897
        Me.drpKukoriyoKbn.Value = ""
        '
        'txtFreeBiko10Fix
        '
        Me.txtFreeBiko10Fix.AllowSpace = False
        Me.txtFreeBiko10Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko10Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko10Fix.CanCustomilze = True
        Me.txtFreeBiko10Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko10Fix.Format = Nothing
        Me.txtFreeBiko10Fix.Group = 0
        Me.txtFreeBiko10Fix.GuideText = Nothing
        Me.txtFreeBiko10Fix.HighLightText = True
        Me.txtFreeBiko10Fix.IsRequired = False
        Me.txtFreeBiko10Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko10Fix.Location = New System.Drawing.Point(623, 3314)
        Me.txtFreeBiko10Fix.Multiline = True
        Me.txtFreeBiko10Fix.Name = "txtFreeBiko10Fix"
        Me.txtFreeBiko10Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtFreeBiko10Fix.TabIndex = 886
        Me.txtFreeBiko10Fix.Value = ""
        '
        'txtRiyobinNmFix
        '
        Me.txtRiyobinNmFix.AllowSpace = False
        Me.txtRiyobinNmFix.BackColor = System.Drawing.Color.White
        Me.txtRiyobinNmFix.BgColor = System.Drawing.Color.White
        Me.txtRiyobinNmFix.CanCustomilze = True
        Me.txtRiyobinNmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtRiyobinNmFix.Format = Nothing
        Me.txtRiyobinNmFix.Group = 0
        Me.txtRiyobinNmFix.GuideText = Nothing
        Me.txtRiyobinNmFix.HighLightText = True
        Me.txtRiyobinNmFix.IsRequired = False
        Me.txtRiyobinNmFix.LinkLabelControl = Nothing
        Me.txtRiyobinNmFix.Location = New System.Drawing.Point(624, 3468)
        Me.txtRiyobinNmFix.Name = "txtRiyobinNmFix"
        Me.txtRiyobinNmFix.Size = New System.Drawing.Size(140, 19)
        Me.txtRiyobinNmFix.TabIndex = 887
        Me.txtRiyobinNmFix.Value = ""
        '
        'txtKokusyaNmFix
        '
        Me.txtKokusyaNmFix.AllowSpace = False
        Me.txtKokusyaNmFix.BackColor = System.Drawing.Color.White
        Me.txtKokusyaNmFix.BgColor = System.Drawing.Color.White
        Me.txtKokusyaNmFix.CanCustomilze = True
        Me.txtKokusyaNmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokusyaNmFix.Format = Nothing
        Me.txtKokusyaNmFix.Group = 0
        Me.txtKokusyaNmFix.GuideText = Nothing
        Me.txtKokusyaNmFix.HighLightText = True
        Me.txtKokusyaNmFix.IsRequired = False
        Me.txtKokusyaNmFix.LinkLabelControl = Nothing
        Me.txtKokusyaNmFix.Location = New System.Drawing.Point(624, 3433)
        Me.txtKokusyaNmFix.Name = "txtKokusyaNmFix"
        Me.txtKokusyaNmFix.Size = New System.Drawing.Size(140, 19)
        Me.txtKokusyaNmFix.TabIndex = 885
        Me.txtKokusyaNmFix.Value = ""
        '
        'txtFreeBiko09Fix
        '
        Me.txtFreeBiko09Fix.AllowSpace = False
        Me.txtFreeBiko09Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko09Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko09Fix.CanCustomilze = True
        Me.txtFreeBiko09Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko09Fix.Format = Nothing
        Me.txtFreeBiko09Fix.Group = 0
        Me.txtFreeBiko09Fix.GuideText = Nothing
        Me.txtFreeBiko09Fix.HighLightText = True
        Me.txtFreeBiko09Fix.IsRequired = False
        Me.txtFreeBiko09Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko09Fix.Location = New System.Drawing.Point(623, 3264)
        Me.txtFreeBiko09Fix.Multiline = True
        Me.txtFreeBiko09Fix.Name = "txtFreeBiko09Fix"
        Me.txtFreeBiko09Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtFreeBiko09Fix.TabIndex = 883
        Me.txtFreeBiko09Fix.Value = ""
        '
        'txtFreeBiko10
        '
        Me.txtFreeBiko10.AllowDrop = True
        Me.txtFreeBiko10.AllowSpace = False
        Me.txtFreeBiko10.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko10.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko10.CanCustomilze = True
        Me.txtFreeBiko10.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko10.Format = Nothing
        Me.txtFreeBiko10.Group = 0
        Me.txtFreeBiko10.GuideText = Nothing
        Me.txtFreeBiko10.HighLightText = True
        Me.txtFreeBiko10.IsRequired = False
        Me.txtFreeBiko10.LinkLabelControl = Nothing
        Me.txtFreeBiko10.Location = New System.Drawing.Point(286, 3324)
        Me.txtFreeBiko10.MaxLength = 4
        Me.txtFreeBiko10.Name = "txtFreeBiko10"
    End Sub

End Class
