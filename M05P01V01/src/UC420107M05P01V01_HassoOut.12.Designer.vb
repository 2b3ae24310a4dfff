Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'txtFreeBiko09
        '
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
        Me.lblFreeBiko09.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.lblFreeBiko09.GuideText = Nothing
        Me.lblFreeBiko09.Location = New System.Drawing.Point(188, 3570)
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
        Me.LabelEx254.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx254.GuideText = Nothing
        Me.LabelEx254.Location = New System.Drawing.Point(332, 3621)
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
        Me.LabelEx265.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx265.GuideText = Nothing
        Me.LabelEx265.Location = New System.Drawing.Point(332, 3765)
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
        Me.LabelEx264.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx264.GuideText = Nothing
        Me.LabelEx264.Location = New System.Drawing.Point(332, 3731)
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
        Me.LabelEx268.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx268.GuideText = Nothing
        Me.LabelEx268.Location = New System.Drawing.Point(332, 3799)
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
        Me.LabelEx258.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx258.GuideText = Nothing
        Me.LabelEx258.Location = New System.Drawing.Point(332, 3664)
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
        Me.LabelEx252.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx252.GuideText = Nothing
        Me.LabelEx252.Location = New System.Drawing.Point(332, 3570)
        Me.LabelEx252.Name = "LabelEx252"
        Me.LabelEx252.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx252.TabIndex = 871
        Me.LabelEx252.Text = "列目"
        Me.LabelEx252.Value = "列目"
        '
        'txtFreeBiko07Fix
        '
        Me.txtFreeBiko07Fix.AllowSpace = False
        Me.txtFreeBiko07Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko07Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko07Fix.CanCustomilze = True
        Me.txtFreeBiko07Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko07Fix.Format = Nothing
        Me.txtFreeBiko07Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko07Fix.GuideText = Nothing
        Me.txtFreeBiko07Fix.HighLightText = True
        Me.txtFreeBiko07Fix.IsRequired = False
        Me.txtFreeBiko07Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko07Fix.Location = New System.Drawing.Point(607, 3455)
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
        Me.txtFreeBiko04Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko04Fix.GuideText = Nothing
        Me.txtFreeBiko04Fix.HighLightText = True
        Me.txtFreeBiko04Fix.IsRequired = False
        Me.txtFreeBiko04Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko04Fix.Location = New System.Drawing.Point(608, 3299)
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
        Me.txtFreeBiko08Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko08Fix.GuideText = Nothing
        Me.txtFreeBiko08Fix.HighLightText = True
        Me.txtFreeBiko08Fix.IsRequired = False
        Me.txtFreeBiko08Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko08Fix.Location = New System.Drawing.Point(607, 3506)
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
        Me.txtFreeBiko05Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko05Fix.GuideText = Nothing
        Me.txtFreeBiko05Fix.HighLightText = True
        Me.txtFreeBiko05Fix.IsRequired = False
        Me.txtFreeBiko05Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko05Fix.Location = New System.Drawing.Point(607, 3350)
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
        Me.txtFreeBiko02Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko02Fix.GuideText = Nothing
        Me.txtFreeBiko02Fix.HighLightText = True
        Me.txtFreeBiko02Fix.IsRequired = False
        Me.txtFreeBiko02Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko02Fix.Location = New System.Drawing.Point(608, 3197)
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
        Me.txtFreeBiko06Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko06Fix.GuideText = Nothing
        Me.txtFreeBiko06Fix.HighLightText = True
        Me.txtFreeBiko06Fix.IsRequired = False
        Me.txtFreeBiko06Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko06Fix.Location = New System.Drawing.Point(607, 3401)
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
        Me.txtFreeBiko03Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko03Fix.GuideText = Nothing
        Me.txtFreeBiko03Fix.HighLightText = True
        Me.txtFreeBiko03Fix.IsRequired = False
        Me.txtFreeBiko03Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko03Fix.Location = New System.Drawing.Point(608, 3248)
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
        Me.txtFreeBiko07.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko07.GuideText = Nothing
        Me.txtFreeBiko07.HighLightText = True
        Me.txtFreeBiko07.IsRequired = False
        Me.txtFreeBiko07.LinkLabelControl = Nothing
        Me.txtFreeBiko07.Location = New System.Drawing.Point(303, 3465)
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
        Me.txtFreeBiko04.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko04.GuideText = Nothing
        Me.txtFreeBiko04.HighLightText = True
        Me.txtFreeBiko04.IsRequired = False
        Me.txtFreeBiko04.LinkLabelControl = Nothing
        Me.txtFreeBiko04.Location = New System.Drawing.Point(303, 3309)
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
        Me.txtFreeBiko08.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko08.GuideText = Nothing
        Me.txtFreeBiko08.HighLightText = True
        Me.txtFreeBiko08.IsRequired = False
        Me.txtFreeBiko08.LinkLabelControl = Nothing
        Me.txtFreeBiko08.Location = New System.Drawing.Point(303, 3516)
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
        Me.txtFreeBiko05.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko05.GuideText = Nothing
        Me.txtFreeBiko05.HighLightText = True
        Me.txtFreeBiko05.IsRequired = False
        Me.txtFreeBiko05.LinkLabelControl = Nothing
        Me.txtFreeBiko05.Location = New System.Drawing.Point(303, 3360)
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
        Me.txtFreeBiko02.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko02.GuideText = Nothing
        Me.txtFreeBiko02.HighLightText = True
        Me.txtFreeBiko02.IsRequired = False
        Me.txtFreeBiko02.LinkLabelControl = Nothing
        Me.txtFreeBiko02.Location = New System.Drawing.Point(303, 3207)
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
        Me.lblFreeBiko07.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.lblFreeBiko07.GuideText = Nothing
        Me.lblFreeBiko07.Location = New System.Drawing.Point(188, 3468)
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
        Me.lblFreeBiko04.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.lblFreeBiko04.GuideText = Nothing
        Me.lblFreeBiko04.Location = New System.Drawing.Point(188, 3312)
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
        Me.lblFreeBiko08.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.lblFreeBiko08.GuideText = Nothing
        Me.lblFreeBiko08.Location = New System.Drawing.Point(188, 3519)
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
        Me.lblFreeBiko05.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.lblFreeBiko05.GuideText = Nothing
        Me.lblFreeBiko05.Location = New System.Drawing.Point(188, 3363)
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
        Me.lblFreeBiko02.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.lblFreeBiko02.GuideText = Nothing
        Me.lblFreeBiko02.Location = New System.Drawing.Point(188, 3210)
        Me.lblFreeBiko02.Name = "lblFreeBiko02"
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
        Me.txtFreeBiko06.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko06.GuideText = Nothing
        Me.txtFreeBiko06.HighLightText = True
        Me.txtFreeBiko06.IsRequired = False
        Me.txtFreeBiko06.LinkLabelControl = Nothing
        Me.txtFreeBiko06.Location = New System.Drawing.Point(303, 3411)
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
        Me.txtFreeBiko03.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko03.GuideText = Nothing
        Me.txtFreeBiko03.HighLightText = True
        Me.txtFreeBiko03.IsRequired = False
        Me.txtFreeBiko03.LinkLabelControl = Nothing
        Me.txtFreeBiko03.Location = New System.Drawing.Point(303, 3258)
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
        Me.lblFreeBiko06.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.lblFreeBiko06.GuideText = Nothing
        Me.lblFreeBiko06.Location = New System.Drawing.Point(188, 3414)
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
        Me.lblFreeBiko03.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.lblFreeBiko03.GuideText = Nothing
        Me.lblFreeBiko03.Location = New System.Drawing.Point(188, 3261)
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
        Me.LabelEx248.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx248.GuideText = Nothing
        Me.LabelEx248.Location = New System.Drawing.Point(332, 3468)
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
        Me.LabelEx239.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx239.GuideText = Nothing
        Me.LabelEx239.Location = New System.Drawing.Point(332, 3312)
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
        Me.LabelEx253.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx253.GuideText = Nothing
        Me.LabelEx253.Location = New System.Drawing.Point(332, 3519)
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
        Me.LabelEx247.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx247.GuideText = Nothing
        Me.LabelEx247.Location = New System.Drawing.Point(332, 3363)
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
        Me.LabelEx238.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx238.GuideText = Nothing
        Me.LabelEx238.Location = New System.Drawing.Point(332, 3210)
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
        Me.LabelEx246.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx246.GuideText = Nothing
        Me.LabelEx246.Location = New System.Drawing.Point(332, 3414)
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
        Me.LabelEx235.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.LabelEx235.GuideText = Nothing
        Me.LabelEx235.Location = New System.Drawing.Point(332, 3261)
        Me.LabelEx235.Name = "LabelEx235"
        Me.LabelEx235.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx235.TabIndex = 834
        Me.LabelEx235.Text = "列目"
        Me.LabelEx235.Value = "列目"
        '
        'drpSetshohinKbn
        '
        Me.drpSetshohinKbn.BackColor = System.Drawing.Color.White
        Me.drpSetshohinKbn.BgColor = System.Drawing.Color.White
        Me.drpSetshohinKbn.CanCustomilze = True
        Me.drpSetshohinKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpSetshohinKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpSetshohinKbn.FormattingEnabled = True
        Me.drpSetshohinKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.drpSetshohinKbn.GuideText = Nothing
        Me.drpSetshohinKbn.IsRequired = False
        Me.drpSetshohinKbn.KBN_NAME = "セット商品名ラベル印字区分"
        Me.drpSetshohinKbn.Location = New System.Drawing.Point(608, 2949)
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
        Me.txtFreeBiko01Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtFreeBiko01Fix.GuideText = Nothing
        Me.txtFreeBiko01Fix.HighLightText = True
        Me.txtFreeBiko01Fix.IsRequired = False
        Me.txtFreeBiko01Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko01Fix.Location = New System.Drawing.Point(608, 3145)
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
        Me.txtKiji1NmFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Kensaku
        Me.txtKiji1NmFix.GuideText = Nothing
        Me.txtKiji1NmFix.HighLightText = True
        Me.txtKiji1NmFix.IsRequired = False
        Me.txtKiji1NmFix.LinkLabelControl = Nothing
    End Sub

End Class
