Imports jp.pelrora.LabelPrintClient.Z01I01V01

Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        '
        'txtFreeBiko10
        '
        Me.txtFreeBiko10.Size = New System.Drawing.Size(29, 19)
        Me.txtFreeBiko10.TabIndex = 884
        Me.txtFreeBiko10.Tag = "9"
        Me.txtFreeBiko10.Value = ""
        '
        'txtRiyobinNm
        '
        Me.txtRiyobinNm.AllowDrop = True
        Me.txtRiyobinNm.AllowSpace = False
        Me.txtRiyobinNm.BackColor = System.Drawing.Color.White
        Me.txtRiyobinNm.BgColor = System.Drawing.Color.White
        Me.txtRiyobinNm.CanCustomilze = True
        Me.txtRiyobinNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtRiyobinNm.Format = Nothing
        Me.txtRiyobinNm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtRiyobinNm.GuideText = Nothing
        Me.txtRiyobinNm.HighLightText = True
        Me.txtRiyobinNm.IsRequired = False
        Me.txtRiyobinNm.LinkLabelControl = Nothing
        Me.txtRiyobinNm.Location = New System.Drawing.Point(287, 3468)
        Me.txtRiyobinNm.MaxLength = 4
        Me.txtRiyobinNm.Name = "txtRiyobinNm"
        Me.txtRiyobinNm.Size = New System.Drawing.Size(29, 19)
        Me.txtRiyobinNm.TabIndex = 893
        Me.txtRiyobinNm.Tag = "9"
        Me.txtRiyobinNm.Value = ""
        '
        'txtKokusyaNm
        '
        Me.txtKokusyaNm.AllowDrop = True
        Me.txtKokusyaNm.AllowSpace = False
        Me.txtKokusyaNm.BackColor = System.Drawing.Color.White
        Me.txtKokusyaNm.BgColor = System.Drawing.Color.White
        Me.txtKokusyaNm.CanCustomilze = True
        Me.txtKokusyaNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokusyaNm.Format = Nothing
        Me.txtKokusyaNm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtKokusyaNm.GuideText = Nothing
        Me.txtKokusyaNm.HighLightText = True
        Me.txtKokusyaNm.IsRequired = False
        Me.txtKokusyaNm.LinkLabelControl = Nothing
        Me.txtKokusyaNm.Location = New System.Drawing.Point(287, 3433)
        Me.txtKokusyaNm.MaxLength = 4
        Me.txtKokusyaNm.Name = "txtKokusyaNm"
        Me.txtKokusyaNm.Size = New System.Drawing.Size(29, 19)
        Me.txtKokusyaNm.TabIndex = 895
        Me.txtKokusyaNm.Tag = "9"
        Me.txtKokusyaNm.Value = ""
        '
        'txtLeisureKbn
        '
        Me.txtLeisureKbn.AllowDrop = True
        Me.txtLeisureKbn.AllowSpace = False
        Me.txtLeisureKbn.BackColor = System.Drawing.Color.White
        Me.txtLeisureKbn.BgColor = System.Drawing.Color.White
        Me.txtLeisureKbn.CanCustomilze = True
        Me.txtLeisureKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtLeisureKbn.Format = Nothing
        Me.txtLeisureKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtLeisureKbn.GuideText = Nothing
        Me.txtLeisureKbn.HighLightText = True
        Me.txtLeisureKbn.IsRequired = False
        Me.txtLeisureKbn.LinkLabelControl = Nothing
        Me.txtLeisureKbn.Location = New System.Drawing.Point(287, 3502)
        Me.txtLeisureKbn.MaxLength = 4
        Me.txtLeisureKbn.Name = "txtLeisureKbn"
        Me.txtLeisureKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtLeisureKbn.TabIndex = 890
        Me.txtLeisureKbn.Tag = "9"
        Me.txtLeisureKbn.Value = ""
        '
        'txtKukoriyoKbn
        '
        Me.txtKukoriyoKbn.AllowDrop = True
        Me.txtKukoriyoKbn.AllowSpace = False
        Me.txtKukoriyoKbn.BackColor = System.Drawing.Color.White
        Me.txtKukoriyoKbn.BgColor = System.Drawing.Color.White
        Me.txtKukoriyoKbn.CanCustomilze = True
        Me.txtKukoriyoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKukoriyoKbn.Format = Nothing
        Me.txtKukoriyoKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtKukoriyoKbn.GuideText = Nothing
        Me.txtKukoriyoKbn.HighLightText = True
        Me.txtKukoriyoKbn.IsRequired = False
        Me.txtKukoriyoKbn.LinkLabelControl = Nothing
        Me.txtKukoriyoKbn.Location = New System.Drawing.Point(286, 3367)
        Me.txtKukoriyoKbn.MaxLength = 4
        Me.txtKukoriyoKbn.Name = "txtKukoriyoKbn"
        Me.txtKukoriyoKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtKukoriyoKbn.TabIndex = 891
        Me.txtKukoriyoKbn.Tag = "9"
        Me.txtKukoriyoKbn.Value = ""
        '
        'lblRiyobinNm
        '
        Me.lblRiyobinNm.AutoSize = True
        Me.lblRiyobinNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiyobinNm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblRiyobinNm.GuideText = Nothing
        Me.lblRiyobinNm.Location = New System.Drawing.Point(214, 3470)
        Me.lblRiyobinNm.Name = "lblRiyobinNm"
        Me.lblRiyobinNm.Size = New System.Drawing.Size(70, 13)
        Me.lblRiyobinNm.TabIndex = 880
        Me.lblRiyobinNm.Text = "利用便名:"
        Me.lblRiyobinNm.Value = "利用便名:"
        '
        'lblKokusyaNm
        '
        Me.lblKokusyaNm.AutoSize = True
        Me.lblKokusyaNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokusyaNm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblKokusyaNm.GuideText = Nothing
        Me.lblKokusyaNm.Location = New System.Drawing.Point(200, 3435)
        Me.lblKokusyaNm.Name = "lblKokusyaNm"
        Me.lblKokusyaNm.Size = New System.Drawing.Size(84, 13)
        Me.lblKokusyaNm.TabIndex = 879
        Me.lblKokusyaNm.Text = "航空会社名:"
        Me.lblKokusyaNm.Value = "航空会社名:"
        '
        'lblLeisureKbn
        '
        Me.lblLeisureKbn.AutoSize = True
        Me.lblLeisureKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLeisureKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblLeisureKbn.GuideText = Nothing
        Me.lblLeisureKbn.Location = New System.Drawing.Point(186, 3504)
        Me.lblLeisureKbn.Name = "lblLeisureKbn"
        Me.lblLeisureKbn.Size = New System.Drawing.Size(98, 13)
        Me.lblLeisureKbn.TabIndex = 874
        Me.lblLeisureKbn.Text = "レジャー区分:"
        Me.lblLeisureKbn.Value = "レジャー区分:"
        '
        'lblKukoriyoKbn
        '
        Me.lblKukoriyoKbn.AutoSize = True
        Me.lblKukoriyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKukoriyoKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblKukoriyoKbn.GuideText = Nothing
        Me.lblKukoriyoKbn.Location = New System.Drawing.Point(185, 3369)
        Me.lblKukoriyoKbn.Name = "lblKukoriyoKbn"
        Me.lblKukoriyoKbn.Size = New System.Drawing.Size(98, 13)
        Me.lblKukoriyoKbn.TabIndex = 876
        Me.lblKukoriyoKbn.Text = "空港利用区分:"
        Me.lblKukoriyoKbn.Value = "空港利用区分:"
        '
        'lblFreeBiko10
        '
        Me.lblFreeBiko10.AutoSize = True
        Me.lblFreeBiko10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFreeBiko10.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblFreeBiko10.GuideText = Nothing
        Me.lblFreeBiko10.Location = New System.Drawing.Point(171, 3327)
        Me.lblFreeBiko10.Name = "lblFreeBiko10"
        Me.lblFreeBiko10.Size = New System.Drawing.Size(112, 13)
        Me.lblFreeBiko10.TabIndex = 878
        Me.lblFreeBiko10.Text = "フリー項目１０:"
        Me.lblFreeBiko10.Value = "フリー項目１０:"
        '
        'txtFreeBiko09
        '
        Me.txtFreeBiko09.AllowDrop = True
        Me.txtFreeBiko09.AllowSpace = False
        Me.txtFreeBiko09.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko09.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko09.CanCustomilze = True
        Me.txtFreeBiko09.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko09.Format = Nothing
        Me.txtFreeBiko09.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko09.GuideText = Nothing
        Me.txtFreeBiko09.HighLightText = True
        Me.txtFreeBiko09.IsRequired = False
        Me.txtFreeBiko09.LinkLabelControl = Nothing
        Me.txtFreeBiko09.Location = New System.Drawing.Point(286, 3274)
        Me.txtFreeBiko09.MaxLength = 4
        Me.txtFreeBiko09.Name = "txtFreeBiko09"
        Me.txtFreeBiko09.Size = New System.Drawing.Size(29, 19)
        Me.txtFreeBiko09.TabIndex = 889
        Me.txtFreeBiko09.Tag = "9"
        Me.txtFreeBiko09.Value = ""
        '
        'lblFreeBiko09
        '
        Me.lblFreeBiko09.AutoSize = True
        Me.lblFreeBiko09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFreeBiko09.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblFreeBiko09.GuideText = Nothing
        Me.lblFreeBiko09.Location = New System.Drawing.Point(171, 3277)
        Me.lblFreeBiko09.Name = "lblFreeBiko09"
        Me.lblFreeBiko09.Size = New System.Drawing.Size(112, 13)
        Me.lblFreeBiko09.TabIndex = 877
        Me.lblFreeBiko09.Text = "フリー項目０９:"
        Me.lblFreeBiko09.Value = "フリー項目０９:"
        '
        'LabelEx254
        '
        Me.LabelEx254.AutoSize = True
        Me.LabelEx254.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx254.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx254.GuideText = Nothing
        Me.LabelEx254.Location = New System.Drawing.Point(315, 3327)
        Me.LabelEx254.Name = "LabelEx254"
        Me.LabelEx254.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx254.TabIndex = 868
        Me.LabelEx254.Text = "列目"
        Me.LabelEx254.Value = "列目"
        '
        'LabelEx265
        '
        Me.LabelEx265.AutoSize = True
        Me.LabelEx265.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx265.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx265.GuideText = Nothing
        Me.LabelEx265.Location = New System.Drawing.Point(316, 3471)
        Me.LabelEx265.Name = "LabelEx265"
        Me.LabelEx265.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx265.TabIndex = 869
        Me.LabelEx265.Text = "列目"
        Me.LabelEx265.Value = "列目"
        '
        'LabelEx264
        '
        Me.LabelEx264.AutoSize = True
        Me.LabelEx264.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx264.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx264.GuideText = Nothing
        Me.LabelEx264.Location = New System.Drawing.Point(316, 3436)
        Me.LabelEx264.Name = "LabelEx264"
        Me.LabelEx264.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx264.TabIndex = 867
        Me.LabelEx264.Text = "列目"
        Me.LabelEx264.Value = "列目"
        '
        'LabelEx268
        '
        Me.LabelEx268.AutoSize = True
        Me.LabelEx268.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx268.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx268.GuideText = Nothing
        Me.LabelEx268.Location = New System.Drawing.Point(316, 3505)
        Me.LabelEx268.Name = "LabelEx268"
        Me.LabelEx268.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx268.TabIndex = 873
        Me.LabelEx268.Text = "列目"
        Me.LabelEx268.Value = "列目"
        '
        'LabelEx258
        '
        Me.LabelEx258.AutoSize = True
        Me.LabelEx258.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx258.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx258.GuideText = Nothing
        Me.LabelEx258.Location = New System.Drawing.Point(315, 3370)
        Me.LabelEx258.Name = "LabelEx258"
        Me.LabelEx258.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx258.TabIndex = 870
        Me.LabelEx258.Text = "列目"
        Me.LabelEx258.Value = "列目"
        '
        'LabelEx252
        '
        Me.LabelEx252.AutoSize = True
        Me.LabelEx252.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx252.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx252.GuideText = Nothing
        Me.LabelEx252.Location = New System.Drawing.Point(315, 3277)
        Me.LabelEx252.Name = "LabelEx252"
        Me.LabelEx252.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx252.TabIndex = 871
        Me.LabelEx252.Text = "列目"
        Me.LabelEx252.Value = "列目"
        '
        'Panel165
        '
        Me.Panel165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel165.Location = New System.Drawing.Point(29, 3358)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(750, 1)
        Me.Panel165.TabIndex = 859
        '
        'Panel166
        '
        Me.Panel166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel166.Location = New System.Drawing.Point(29, 3257)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(750, 1)
        Me.Panel166.TabIndex = 860
        '
        'Panel167
        '
        Me.Panel167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel167.Location = New System.Drawing.Point(30, 3527)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Size = New System.Drawing.Size(750, 1)
        Me.Panel167.TabIndex = 857
        '
        'Panel169
        '
        Me.Panel169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel169.Location = New System.Drawing.Point(30, 3494)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(750, 1)
        Me.Panel169.TabIndex = 861
        '
        'Panel170
        '
        Me.Panel170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel170.Location = New System.Drawing.Point(30, 3390)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(750, 1)
        Me.Panel170.TabIndex = 864
        '
        'Panel171
        '
        Me.Panel171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel171.Location = New System.Drawing.Point(30, 3459)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Size = New System.Drawing.Size(750, 1)
        Me.Panel171.TabIndex = 865
        '
        'Panel173
        '
        Me.Panel173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel173.Location = New System.Drawing.Point(29, 3308)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Size = New System.Drawing.Size(750, 1)
        Me.Panel173.TabIndex = 863
        '
        'txtFreeBiko07Fix
        '
        Me.txtFreeBiko07Fix.AllowSpace = False
        Me.txtFreeBiko07Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko07Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko07Fix.CanCustomilze = True
        Me.txtFreeBiko07Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko07Fix.Format = Nothing
        Me.txtFreeBiko07Fix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko07Fix.GuideText = Nothing
        Me.txtFreeBiko07Fix.HighLightText = True
        Me.txtFreeBiko07Fix.IsRequired = False
        Me.txtFreeBiko07Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko07Fix.Location = New System.Drawing.Point(623, 3162)
        Me.txtFreeBiko07Fix.Multiline = True
        Me.txtFreeBiko07Fix.Name = "txtFreeBiko07Fix"
        Me.txtFreeBiko07Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtFreeBiko07Fix.TabIndex = 843
        Me.txtFreeBiko07Fix.Value = ""
        '
        'txtFreeBiko04Fix
        '
        Me.txtFreeBiko04Fix.AllowSpace = False
        Me.txtFreeBiko04Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko04Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko04Fix.CanCustomilze = True
        Me.txtFreeBiko04Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko04Fix.Format = Nothing
        Me.txtFreeBiko04Fix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko04Fix.GuideText = Nothing
        Me.txtFreeBiko04Fix.HighLightText = True
        Me.txtFreeBiko04Fix.IsRequired = False
        Me.txtFreeBiko04Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko04Fix.Location = New System.Drawing.Point(623, 3007)
        Me.txtFreeBiko04Fix.Multiline = True
        Me.txtFreeBiko04Fix.Name = "txtFreeBiko04Fix"
        Me.txtFreeBiko04Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtFreeBiko04Fix.TabIndex = 847
        Me.txtFreeBiko04Fix.Value = ""
        '
        'txtFreeBiko08Fix
        '
        Me.txtFreeBiko08Fix.AllowSpace = False
        Me.txtFreeBiko08Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko08Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko08Fix.CanCustomilze = True
        Me.txtFreeBiko08Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko08Fix.Format = Nothing
        Me.txtFreeBiko08Fix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko08Fix.GuideText = Nothing
        Me.txtFreeBiko08Fix.HighLightText = True
        Me.txtFreeBiko08Fix.IsRequired = False
        Me.txtFreeBiko08Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko08Fix.Location = New System.Drawing.Point(623, 3213)
        Me.txtFreeBiko08Fix.Multiline = True
        Me.txtFreeBiko08Fix.Name = "txtFreeBiko08Fix"
        Me.txtFreeBiko08Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtFreeBiko08Fix.TabIndex = 848
        Me.txtFreeBiko08Fix.Value = ""
        '
        'txtFreeBiko05Fix
        '
        Me.txtFreeBiko05Fix.AllowSpace = False
        Me.txtFreeBiko05Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko05Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko05Fix.CanCustomilze = True
        Me.txtFreeBiko05Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko05Fix.Format = Nothing
        Me.txtFreeBiko05Fix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko05Fix.GuideText = Nothing
        Me.txtFreeBiko05Fix.HighLightText = True
        Me.txtFreeBiko05Fix.IsRequired = False
        Me.txtFreeBiko05Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko05Fix.Location = New System.Drawing.Point(623, 3060)
        Me.txtFreeBiko05Fix.Multiline = True
        Me.txtFreeBiko05Fix.Name = "txtFreeBiko05Fix"
        Me.txtFreeBiko05Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtFreeBiko05Fix.TabIndex = 849
        Me.txtFreeBiko05Fix.Value = ""
        '
        'txtFreeBiko02Fix
        '
        Me.txtFreeBiko02Fix.AllowSpace = False
        Me.txtFreeBiko02Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko02Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko02Fix.CanCustomilze = True
        Me.txtFreeBiko02Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko02Fix.Format = Nothing
        Me.txtFreeBiko02Fix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko02Fix.GuideText = Nothing
        Me.txtFreeBiko02Fix.HighLightText = True
        Me.txtFreeBiko02Fix.IsRequired = False
        Me.txtFreeBiko02Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko02Fix.Location = New System.Drawing.Point(623, 2905)
        Me.txtFreeBiko02Fix.Multiline = True
        Me.txtFreeBiko02Fix.Name = "txtFreeBiko02Fix"
        Me.txtFreeBiko02Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtFreeBiko02Fix.TabIndex = 844
        Me.txtFreeBiko02Fix.Value = ""
        '
        'txtFreeBiko06Fix
        '
        Me.txtFreeBiko06Fix.AllowSpace = False
        Me.txtFreeBiko06Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko06Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko06Fix.CanCustomilze = True
        Me.txtFreeBiko06Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko06Fix.Format = Nothing
        Me.txtFreeBiko06Fix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko06Fix.GuideText = Nothing
        Me.txtFreeBiko06Fix.HighLightText = True
        Me.txtFreeBiko06Fix.IsRequired = False
        Me.txtFreeBiko06Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko06Fix.Location = New System.Drawing.Point(623, 3111)
        Me.txtFreeBiko06Fix.Multiline = True
        Me.txtFreeBiko06Fix.Name = "txtFreeBiko06Fix"
        Me.txtFreeBiko06Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtFreeBiko06Fix.TabIndex = 845
        Me.txtFreeBiko06Fix.Value = ""
        '
        'txtFreeBiko03Fix
        '
        Me.txtFreeBiko03Fix.AllowSpace = False
        Me.txtFreeBiko03Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko03Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko03Fix.CanCustomilze = True
        Me.txtFreeBiko03Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko03Fix.Format = Nothing
        Me.txtFreeBiko03Fix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko03Fix.GuideText = Nothing
        Me.txtFreeBiko03Fix.HighLightText = True
        Me.txtFreeBiko03Fix.IsRequired = False
        Me.txtFreeBiko03Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko03Fix.Location = New System.Drawing.Point(623, 2956)
        Me.txtFreeBiko03Fix.Multiline = True
        Me.txtFreeBiko03Fix.Name = "txtFreeBiko03Fix"
        Me.txtFreeBiko03Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtFreeBiko03Fix.TabIndex = 846
        Me.txtFreeBiko03Fix.Value = ""
        '
        'txtFreeBiko07
        '
        Me.txtFreeBiko07.AllowDrop = True
        Me.txtFreeBiko07.AllowSpace = False
        Me.txtFreeBiko07.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko07.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko07.CanCustomilze = True
        Me.txtFreeBiko07.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko07.Format = Nothing
        Me.txtFreeBiko07.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko07.GuideText = Nothing
        Me.txtFreeBiko07.HighLightText = True
        Me.txtFreeBiko07.IsRequired = False
        Me.txtFreeBiko07.LinkLabelControl = Nothing
        Me.txtFreeBiko07.Location = New System.Drawing.Point(286, 3172)
        Me.txtFreeBiko07.MaxLength = 4
        Me.txtFreeBiko07.Name = "txtFreeBiko07"
        Me.txtFreeBiko07.Size = New System.Drawing.Size(29, 19)
        Me.txtFreeBiko07.TabIndex = 850
        Me.txtFreeBiko07.Tag = "9"
        Me.txtFreeBiko07.Value = ""
        '
        'txtFreeBiko04
        '
        Me.txtFreeBiko04.AllowDrop = True
        Me.txtFreeBiko04.AllowSpace = False
        Me.txtFreeBiko04.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko04.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko04.CanCustomilze = True
        Me.txtFreeBiko04.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko04.Format = Nothing
        Me.txtFreeBiko04.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko04.GuideText = Nothing
        Me.txtFreeBiko04.HighLightText = True
        Me.txtFreeBiko04.IsRequired = False
        Me.txtFreeBiko04.LinkLabelControl = Nothing
        Me.txtFreeBiko04.Location = New System.Drawing.Point(286, 3017)
        Me.txtFreeBiko04.MaxLength = 4
        Me.txtFreeBiko04.Name = "txtFreeBiko04"
        Me.txtFreeBiko04.Size = New System.Drawing.Size(29, 19)
        Me.txtFreeBiko04.TabIndex = 854
        Me.txtFreeBiko04.Tag = "9"
        Me.txtFreeBiko04.Value = ""
        '
        'txtFreeBiko08
        '
        Me.txtFreeBiko08.AllowDrop = True
        Me.txtFreeBiko08.AllowSpace = False
        Me.txtFreeBiko08.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko08.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko08.CanCustomilze = True
        Me.txtFreeBiko08.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko08.Format = Nothing
        Me.txtFreeBiko08.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko08.GuideText = Nothing
        Me.txtFreeBiko08.HighLightText = True
        Me.txtFreeBiko08.IsRequired = False
        Me.txtFreeBiko08.LinkLabelControl = Nothing
        Me.txtFreeBiko08.Location = New System.Drawing.Point(286, 3223)
        Me.txtFreeBiko08.MaxLength = 4
        Me.txtFreeBiko08.Name = "txtFreeBiko08"
        Me.txtFreeBiko08.Size = New System.Drawing.Size(29, 19)
        Me.txtFreeBiko08.TabIndex = 855
        Me.txtFreeBiko08.Tag = "9"
        Me.txtFreeBiko08.Value = ""
        '
        'txtFreeBiko05
        '
        Me.txtFreeBiko05.AllowDrop = True
        Me.txtFreeBiko05.AllowSpace = False
        Me.txtFreeBiko05.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko05.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko05.CanCustomilze = True
        Me.txtFreeBiko05.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko05.Format = Nothing
        Me.txtFreeBiko05.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko05.GuideText = Nothing
        Me.txtFreeBiko05.HighLightText = True
        Me.txtFreeBiko05.IsRequired = False
        Me.txtFreeBiko05.LinkLabelControl = Nothing
        Me.txtFreeBiko05.Location = New System.Drawing.Point(286, 3070)
        Me.txtFreeBiko05.MaxLength = 4
        Me.txtFreeBiko05.Name = "txtFreeBiko05"
        Me.txtFreeBiko05.Size = New System.Drawing.Size(29, 19)
        Me.txtFreeBiko05.TabIndex = 856
        Me.txtFreeBiko05.Tag = "9"
        Me.txtFreeBiko05.Value = ""
        '
        'txtFreeBiko02
        '
        Me.txtFreeBiko02.AllowDrop = True
        Me.txtFreeBiko02.AllowSpace = False
        Me.txtFreeBiko02.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko02.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko02.CanCustomilze = True
        Me.txtFreeBiko02.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko02.Format = Nothing
        Me.txtFreeBiko02.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFreeBiko02.GuideText = Nothing
        Me.txtFreeBiko02.HighLightText = True
        Me.txtFreeBiko02.IsRequired = False
        Me.txtFreeBiko02.LinkLabelControl = Nothing
        Me.txtFreeBiko02.Location = New System.Drawing.Point(286, 2915)
        Me.txtFreeBiko02.MaxLength = 4
        Me.txtFreeBiko02.Name = "txtFreeBiko02"
        Me.txtFreeBiko02.Size = New System.Drawing.Size(29, 19)
        Me.txtFreeBiko02.TabIndex = 851
        Me.txtFreeBiko02.Tag = "9"
        Me.txtFreeBiko02.Value = ""
        '
        'lblFreeBiko07
        '
        Me.lblFreeBiko07.AutoSize = True
        Me.lblFreeBiko07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFreeBiko07.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblFreeBiko07.GuideText = Nothing
        Me.lblFreeBiko07.Location = New System.Drawing.Point(171, 3175)
        Me.lblFreeBiko07.Name = "lblFreeBiko07"
        Me.lblFreeBiko07.Size = New System.Drawing.Size(112, 13)
        Me.lblFreeBiko07.TabIndex = 838
        Me.lblFreeBiko07.Text = "フリー項目０７:"
        Me.lblFreeBiko07.Value = "フリー項目０７:"
        '
        'lblFreeBiko04
        '
        Me.lblFreeBiko04.AutoSize = True
        Me.lblFreeBiko04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFreeBiko04.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblFreeBiko04.GuideText = Nothing
        Me.lblFreeBiko04.Location = New System.Drawing.Point(171, 3020)
        Me.lblFreeBiko04.Name = "lblFreeBiko04"
        Me.lblFreeBiko04.Size = New System.Drawing.Size(112, 13)
        Me.lblFreeBiko04.TabIndex = 840
        Me.lblFreeBiko04.Text = "フリー項目０４:"
        Me.lblFreeBiko04.Value = "フリー項目０４:"
        '
        'lblFreeBiko08
        '
        Me.lblFreeBiko08.AutoSize = True
        Me.lblFreeBiko08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFreeBiko08.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblFreeBiko08.GuideText = Nothing
        Me.lblFreeBiko08.Location = New System.Drawing.Point(171, 3226)
        Me.lblFreeBiko08.Name = "lblFreeBiko08"
        Me.lblFreeBiko08.Size = New System.Drawing.Size(112, 13)
        Me.lblFreeBiko08.TabIndex = 839
        Me.lblFreeBiko08.Text = "フリー項目０８:"
        Me.lblFreeBiko08.Value = "フリー項目０８:"
        '
        'lblFreeBiko05
        '
        Me.lblFreeBiko05.AutoSize = True
        Me.lblFreeBiko05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFreeBiko05.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblFreeBiko05.GuideText = Nothing
        Me.lblFreeBiko05.Location = New System.Drawing.Point(171, 3073)
        Me.lblFreeBiko05.Name = "lblFreeBiko05"
        Me.lblFreeBiko05.Size = New System.Drawing.Size(112, 13)
        Me.lblFreeBiko05.TabIndex = 842
        Me.lblFreeBiko05.Text = "フリー項目０５:"
        Me.lblFreeBiko05.Value = "フリー項目０５:"
        '
        'lblFreeBiko02
        '
        Me.lblFreeBiko02.AutoSize = True
        Me.lblFreeBiko02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFreeBiko02.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblFreeBiko02.GuideText = Nothing
        Me.lblFreeBiko02.Location = New System.Drawing.Point(171, 2918)
        Me.lblFreeBiko02.Name = "lblFreeBiko02"
    End Sub

End Class
