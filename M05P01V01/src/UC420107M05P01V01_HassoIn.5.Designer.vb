Partial Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    '''<summary>
    '''InitializeComponent メソッド
    '''</summary>
    '''<remarks>
    '''このメソッドの内容をコード エディターを使用して変更しないでください。
    '''</remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lblShohinBiko08
        '
        Me.lblShohinBiko08.AutoSize = True
        Me.lblShohinBiko08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko08.Group = Nothing
        Me.lblShohinBiko08.GuideText = Nothing
        Me.lblShohinBiko08.Location = New System.Drawing.Point(136, 4536)
        Me.lblShohinBiko08.Name = "lblShohinBiko08"
        Me.lblShohinBiko08.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko08.TabIndex = 1448
        Me.lblShohinBiko08.Text = "商品備考０８ (明細):"
        Me.lblShohinBiko08.Value = "商品備考０８ (明細):"
        '
        'lblShohinBiko09
        '
        Me.lblShohinBiko09.AutoSize = True
        Me.lblShohinBiko09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko09.Group = Nothing
        Me.lblShohinBiko09.GuideText = Nothing
        Me.lblShohinBiko09.Location = New System.Drawing.Point(136, 4587)
        Me.lblShohinBiko09.Name = "lblShohinBiko09"
        Me.lblShohinBiko09.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko09.TabIndex = 1446
        Me.lblShohinBiko09.Text = "商品備考０９ (明細):"
        Me.lblShohinBiko09.Value = "商品備考０９ (明細):"
        '
        'lblShohinBiko06
        '
        Me.lblShohinBiko06.AutoSize = True
        Me.lblShohinBiko06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko06.Group = Nothing
        Me.lblShohinBiko06.GuideText = Nothing
        Me.lblShohinBiko06.Location = New System.Drawing.Point(136, 4433)
        Me.lblShohinBiko06.Name = "lblShohinBiko06"
        Me.lblShohinBiko06.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko06.TabIndex = 1447
        Me.lblShohinBiko06.Text = "商品備考０６ (明細):"
        Me.lblShohinBiko06.Value = "商品備考０６ (明細):"
        '
        'txtShohinBiko10
        '
        Me.txtShohinBiko10.AllowDrop = True
        Me.txtShohinBiko10.AllowSpace = False
        Me.txtShohinBiko10.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko10.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko10.CanCustomilze = True
        Me.txtShohinBiko10.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko10.Format = Nothing
        Me.txtShohinBiko10.Group = Nothing
        Me.txtShohinBiko10.GuideText = Nothing
        Me.txtShohinBiko10.HighLightText = True
        Me.txtShohinBiko10.IsRequired = False
        Me.txtShohinBiko10.LinkLabelControl = Nothing
        Me.txtShohinBiko10.Location = New System.Drawing.Point(286, 4638)
        Me.txtShohinBiko10.MaxLength = 4
        Me.txtShohinBiko10.Name = "txtShohinBiko10"
        Me.txtShohinBiko10.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko10.TabIndex = 1456
        Me.txtShohinBiko10.Tag = "9"
        Me.txtShohinBiko10.Value = ""
        '
        'txtShohinBiko07
        '
        Me.txtShohinBiko07.AllowDrop = True
        Me.txtShohinBiko07.AllowSpace = False
        Me.txtShohinBiko07.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko07.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko07.CanCustomilze = True
        Me.txtShohinBiko07.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko07.Format = Nothing
        Me.txtShohinBiko07.Group = Nothing
        Me.txtShohinBiko07.GuideText = Nothing
        Me.txtShohinBiko07.HighLightText = True
        Me.txtShohinBiko07.IsRequired = False
        Me.txtShohinBiko07.LinkLabelControl = Nothing
        Me.txtShohinBiko07.Location = New System.Drawing.Point(286, 4482)
        Me.txtShohinBiko07.MaxLength = 4
        Me.txtShohinBiko07.Name = "txtShohinBiko07"
        Me.txtShohinBiko07.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko07.TabIndex = 1458
        Me.txtShohinBiko07.Tag = "9"
        Me.txtShohinBiko07.Value = ""
        '
        'txtShohinBiko05
        '
        Me.txtShohinBiko05.AllowDrop = True
        Me.txtShohinBiko05.AllowSpace = False
        Me.txtShohinBiko05.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko05.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko05.CanCustomilze = True
        Me.txtShohinBiko05.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko05.Format = Nothing
        Me.txtShohinBiko05.Group = Nothing
        Me.txtShohinBiko05.GuideText = Nothing
        Me.txtShohinBiko05.HighLightText = True
        Me.txtShohinBiko05.IsRequired = False
        Me.txtShohinBiko05.LinkLabelControl = Nothing
        Me.txtShohinBiko05.Location = New System.Drawing.Point(286, 4378)
        Me.txtShohinBiko05.MaxLength = 4
        Me.txtShohinBiko05.Name = "txtShohinBiko05"
        Me.txtShohinBiko05.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko05.TabIndex = 1457
        Me.txtShohinBiko05.Tag = "9"
        Me.txtShohinBiko05.Value = ""
        '
        'lblShohinBiko10
        '
        Me.lblShohinBiko10.AutoSize = True
        Me.lblShohinBiko10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko10.Group = Nothing
        Me.lblShohinBiko10.GuideText = Nothing
        Me.lblShohinBiko10.Location = New System.Drawing.Point(136, 4641)
        Me.lblShohinBiko10.Name = "lblShohinBiko10"
        Me.lblShohinBiko10.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko10.TabIndex = 1444
        Me.lblShohinBiko10.Text = "商品備考１０ (明細):"
        Me.lblShohinBiko10.Value = "商品備考１０ (明細):"
        '
        'lblShohinBiko07
        '
        Me.lblShohinBiko07.AutoSize = True
        Me.lblShohinBiko07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko07.Group = Nothing
        Me.lblShohinBiko07.GuideText = Nothing
        Me.lblShohinBiko07.Location = New System.Drawing.Point(136, 4484)
        Me.lblShohinBiko07.Name = "lblShohinBiko07"
        Me.lblShohinBiko07.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko07.TabIndex = 1443
        Me.lblShohinBiko07.Text = "商品備考０７ (明細):"
        Me.lblShohinBiko07.Value = "商品備考０７ (明細):"
        '
        'lblShohinBiko05
        '
        Me.lblShohinBiko05.AutoSize = True
        Me.lblShohinBiko05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko05.Group = Nothing
        Me.lblShohinBiko05.GuideText = Nothing
        Me.lblShohinBiko05.Location = New System.Drawing.Point(136, 4381)
        Me.lblShohinBiko05.Name = "lblShohinBiko05"
        Me.lblShohinBiko05.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko05.TabIndex = 1445
        Me.lblShohinBiko05.Text = "商品備考０５ (明細):"
        Me.lblShohinBiko05.Value = "商品備考０５ (明細):"
        '
        'LabelEx482
        '
        Me.LabelEx482.AutoSize = True
        Me.LabelEx482.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx482.Group = Nothing
        Me.LabelEx482.GuideText = Nothing
        Me.LabelEx482.Location = New System.Drawing.Point(315, 4587)
        Me.LabelEx482.Name = "LabelEx482"
        Me.LabelEx482.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx482.TabIndex = 1439
        Me.LabelEx482.Text = "列目"
        Me.LabelEx482.Value = "列目"
        '
        'LabelEx481
        '
        Me.LabelEx481.AutoSize = True
        Me.LabelEx481.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx481.Group = Nothing
        Me.LabelEx481.GuideText = Nothing
        Me.LabelEx481.Location = New System.Drawing.Point(315, 4485)
        Me.LabelEx481.Name = "LabelEx481"
        Me.LabelEx481.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx481.TabIndex = 1438
        Me.LabelEx481.Text = "列目"
        Me.LabelEx481.Value = "列目"
        '
        'LabelEx480
        '
        Me.LabelEx480.AutoSize = True
        Me.LabelEx480.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx480.Group = Nothing
        Me.LabelEx480.GuideText = Nothing
        Me.LabelEx480.Location = New System.Drawing.Point(315, 4434)
        Me.LabelEx480.Name = "LabelEx480"
        Me.LabelEx480.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx480.TabIndex = 1437
        Me.LabelEx480.Text = "列目"
        Me.LabelEx480.Value = "列目"
        '
        'LabelEx479
        '
        Me.LabelEx479.AutoSize = True
        Me.LabelEx479.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx479.Group = Nothing
        Me.LabelEx479.GuideText = Nothing
        Me.LabelEx479.Location = New System.Drawing.Point(315, 4641)
        Me.LabelEx479.Name = "LabelEx479"
        Me.LabelEx479.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx479.TabIndex = 1442
        Me.LabelEx479.Text = "列目"
        Me.LabelEx479.Value = "列目"
        '
        'LabelEx478
        '
        Me.LabelEx478.AutoSize = True
        Me.LabelEx478.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx478.Group = Nothing
        Me.LabelEx478.GuideText = Nothing
        Me.LabelEx478.Location = New System.Drawing.Point(315, 4537)
        Me.LabelEx478.Name = "LabelEx478"
        Me.LabelEx478.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx478.TabIndex = 1440
        Me.LabelEx478.Text = "列目"
        Me.LabelEx478.Value = "列目"
        '
        'LabelEx476
        '
        Me.LabelEx476.AutoSize = True
        Me.LabelEx476.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx476.Group = Nothing
        Me.LabelEx476.GuideText = Nothing
        Me.LabelEx476.Location = New System.Drawing.Point(315, 4381)
        Me.LabelEx476.Name = "LabelEx476"
        Me.LabelEx476.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx476.TabIndex = 1441
        Me.LabelEx476.Text = "列目"
        Me.LabelEx476.Value = "列目"
        '
        'Panel289
        '
        Me.Panel289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel289.Location = New System.Drawing.Point(30, 4568)
        Me.Panel289.Name = "Panel289"
        Me.Panel289.Size = New System.Drawing.Size(750, 1)
        Me.Panel289.TabIndex = 1434
        '
        'Panel290
        '
        Me.Panel290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel290.Location = New System.Drawing.Point(30, 4621)
        Me.Panel290.Name = "Panel290"
        Me.Panel290.Size = New System.Drawing.Size(750, 1)
        Me.Panel290.TabIndex = 1433
        '
        'Panel291
        '
        Me.Panel291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel291.Location = New System.Drawing.Point(30, 4465)
        Me.Panel291.Name = "Panel291"
        Me.Panel291.Size = New System.Drawing.Size(750, 1)
        Me.Panel291.TabIndex = 1431
        '
        'Panel292
        '
        Me.Panel292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel292.Location = New System.Drawing.Point(31, 4361)
        Me.Panel292.Name = "Panel292"
        Me.Panel292.Size = New System.Drawing.Size(750, 1)
        Me.Panel292.TabIndex = 1432
        '
        'Panel293
        '
        Me.Panel293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel293.Location = New System.Drawing.Point(30, 4517)
        Me.Panel293.Name = "Panel293"
        Me.Panel293.Size = New System.Drawing.Size(750, 1)
        Me.Panel293.TabIndex = 1435
        '
        'Panel294
        '
        Me.Panel294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel294.Location = New System.Drawing.Point(30, 4412)
        Me.Panel294.Name = "Panel294"
        Me.Panel294.Size = New System.Drawing.Size(750, 1)
        Me.Panel294.TabIndex = 1436
        '
        'txtShohinBiko03Fix
        '
        Me.txtShohinBiko03Fix.AllowSpace = False
        Me.txtShohinBiko03Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko03Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko03Fix.CanCustomilze = True
        Me.txtShohinBiko03Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko03Fix.Format = Nothing
        Me.txtShohinBiko03Fix.Group = Nothing
        Me.txtShohinBiko03Fix.GuideText = Nothing
        Me.txtShohinBiko03Fix.HighLightText = True
        Me.txtShohinBiko03Fix.IsRequired = False
        Me.txtShohinBiko03Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko03Fix.Location = New System.Drawing.Point(623, 4267)
        Me.txtShohinBiko03Fix.Multiline = True
        Me.txtShohinBiko03Fix.Name = "txtShohinBiko03Fix"
        Me.txtShohinBiko03Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko03Fix.TabIndex = 1423
        Me.txtShohinBiko03Fix.Value = ""
        '
        'txtShohinBiko04Fix
        '
        Me.txtShohinBiko04Fix.AllowSpace = False
        Me.txtShohinBiko04Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko04Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko04Fix.CanCustomilze = True
        Me.txtShohinBiko04Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko04Fix.Format = Nothing
        Me.txtShohinBiko04Fix.Group = Nothing
        Me.txtShohinBiko04Fix.GuideText = Nothing
        Me.txtShohinBiko04Fix.HighLightText = True
        Me.txtShohinBiko04Fix.IsRequired = False
        Me.txtShohinBiko04Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko04Fix.Location = New System.Drawing.Point(623, 4317)
        Me.txtShohinBiko04Fix.Multiline = True
        Me.txtShohinBiko04Fix.Name = "txtShohinBiko04Fix"
        Me.txtShohinBiko04Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko04Fix.TabIndex = 1425
        Me.txtShohinBiko04Fix.Value = ""
        '
        'txtShohinBiko01Fix
        '
        Me.txtShohinBiko01Fix.AllowSpace = False
        Me.txtShohinBiko01Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko01Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko01Fix.CanCustomilze = True
        Me.txtShohinBiko01Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko01Fix.Format = Nothing
        Me.txtShohinBiko01Fix.Group = Nothing
        Me.txtShohinBiko01Fix.GuideText = Nothing
        Me.txtShohinBiko01Fix.HighLightText = True
        Me.txtShohinBiko01Fix.IsRequired = False
        Me.txtShohinBiko01Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko01Fix.Location = New System.Drawing.Point(623, 4164)
        Me.txtShohinBiko01Fix.Multiline = True
        Me.txtShohinBiko01Fix.Name = "txtShohinBiko01Fix"
        Me.txtShohinBiko01Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko01Fix.TabIndex = 1426
        Me.txtShohinBiko01Fix.Value = ""
        '
        'txtShohinBiko02Fix
        '
        Me.txtShohinBiko02Fix.AllowSpace = False
        Me.txtShohinBiko02Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko02Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko02Fix.CanCustomilze = True
        Me.txtShohinBiko02Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko02Fix.Format = Nothing
        Me.txtShohinBiko02Fix.Group = Nothing
        Me.txtShohinBiko02Fix.GuideText = Nothing
        Me.txtShohinBiko02Fix.HighLightText = True
        Me.txtShohinBiko02Fix.IsRequired = False
        Me.txtShohinBiko02Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko02Fix.Location = New System.Drawing.Point(623, 4216)
        Me.txtShohinBiko02Fix.Multiline = True
        Me.txtShohinBiko02Fix.Name = "txtShohinBiko02Fix"
        Me.txtShohinBiko02Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko02Fix.TabIndex = 1424
        Me.txtShohinBiko02Fix.Value = ""
        '
        'txtShohinBiko03
        '
        Me.txtShohinBiko03.AllowDrop = True
        Me.txtShohinBiko03.AllowSpace = False
        Me.txtShohinBiko03.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko03.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko03.CanCustomilze = True
        Me.txtShohinBiko03.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko03.Format = Nothing
        Me.txtShohinBiko03.Group = Nothing
        Me.txtShohinBiko03.GuideText = Nothing
        Me.txtShohinBiko03.HighLightText = True
        Me.txtShohinBiko03.IsRequired = False
        Me.txtShohinBiko03.LinkLabelControl = Nothing
        Me.txtShohinBiko03.Location = New System.Drawing.Point(286, 4277)
        Me.txtShohinBiko03.MaxLength = 4
        Me.txtShohinBiko03.Name = "txtShohinBiko03"
        Me.txtShohinBiko03.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko03.TabIndex = 1427
        Me.txtShohinBiko03.Tag = "9"
        Me.txtShohinBiko03.Value = ""
        '
        'txtShohinBiko04
        '
        Me.txtShohinBiko04.AllowDrop = True
        Me.txtShohinBiko04.AllowSpace = False
        Me.txtShohinBiko04.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko04.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko04.CanCustomilze = True
        Me.txtShohinBiko04.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko04.Format = Nothing
        Me.txtShohinBiko04.Group = Nothing
        Me.txtShohinBiko04.GuideText = Nothing
        Me.txtShohinBiko04.HighLightText = True
        Me.txtShohinBiko04.IsRequired = False
        Me.txtShohinBiko04.LinkLabelControl = Nothing
        Me.txtShohinBiko04.Location = New System.Drawing.Point(286, 4327)
        Me.txtShohinBiko04.MaxLength = 4
        Me.txtShohinBiko04.Name = "txtShohinBiko04"
        Me.txtShohinBiko04.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko04.TabIndex = 1429
        Me.txtShohinBiko04.Tag = "9"
        Me.txtShohinBiko04.Value = ""
        '
        'txtShohinBiko01
        '
        Me.txtShohinBiko01.AllowDrop = True
        Me.txtShohinBiko01.AllowSpace = False
        Me.txtShohinBiko01.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko01.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko01.CanCustomilze = True
        Me.txtShohinBiko01.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko01.Format = Nothing
        Me.txtShohinBiko01.Group = Nothing
        Me.txtShohinBiko01.GuideText = Nothing
        Me.txtShohinBiko01.HighLightText = True
        Me.txtShohinBiko01.IsRequired = False
        Me.txtShohinBiko01.LinkLabelControl = Nothing
        Me.txtShohinBiko01.Location = New System.Drawing.Point(286, 4174)
        Me.txtShohinBiko01.MaxLength = 4
        Me.txtShohinBiko01.Name = "txtShohinBiko01"
        Me.txtShohinBiko01.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko01.TabIndex = 1430
        Me.txtShohinBiko01.Tag = "9"
        Me.txtShohinBiko01.Value = ""
        '
        'lblShohinBiko03
        '
        Me.lblShohinBiko03.AutoSize = True
        Me.lblShohinBiko03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko03.Group = Nothing
        Me.lblShohinBiko03.GuideText = Nothing
        Me.lblShohinBiko03.Location = New System.Drawing.Point(136, 4279)
        Me.lblShohinBiko03.Name = "lblShohinBiko03"
        Me.lblShohinBiko03.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko03.TabIndex = 1422
        Me.lblShohinBiko03.Text = "商品備考０３ (明細):"
        Me.lblShohinBiko03.Value = "商品備考０３ (明細):"
        '
        'lblShohinBiko04
        '
        Me.lblShohinBiko04.AutoSize = True
        Me.lblShohinBiko04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko04.Group = Nothing
        Me.lblShohinBiko04.GuideText = Nothing
        Me.lblShohinBiko04.Location = New System.Drawing.Point(136, 4329)
        Me.lblShohinBiko04.Name = "lblShohinBiko04"
        Me.lblShohinBiko04.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko04.TabIndex = 1420
        Me.lblShohinBiko04.Text = "商品備考０４ (明細):"
        Me.lblShohinBiko04.Value = "商品備考０４ (明細):"
        '
        'lblShohinBiko01
        '
        Me.lblShohinBiko01.AutoSize = True
        Me.lblShohinBiko01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko01.Group = Nothing
        Me.lblShohinBiko01.GuideText = Nothing
        Me.lblShohinBiko01.Location = New System.Drawing.Point(136, 4177)
        Me.lblShohinBiko01.Name = "lblShohinBiko01"
        Me.lblShohinBiko01.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko01.TabIndex = 1421
        Me.lblShohinBiko01.Text = "商品備考０１ (明細):"
        Me.lblShohinBiko01.Value = "商品備考０１ (明細):"
        '
        'txtShohinBiko02
        '
        Me.txtShohinBiko02.AllowDrop = True
        Me.txtShohinBiko02.AllowSpace = False
        Me.txtShohinBiko02.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko02.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko02.CanCustomilze = True
        Me.txtShohinBiko02.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko02.Format = Nothing
        Me.txtShohinBiko02.Group = Nothing
        Me.txtShohinBiko02.GuideText = Nothing
        Me.txtShohinBiko02.HighLightText = True
        Me.txtShohinBiko02.IsRequired = False
        Me.txtShohinBiko02.LinkLabelControl = Nothing
        Me.txtShohinBiko02.Location = New System.Drawing.Point(286, 4226)
        Me.txtShohinBiko02.MaxLength = 4
        Me.txtShohinBiko02.Name = "txtShohinBiko02"
        Me.txtShohinBiko02.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko02.TabIndex = 1428
        Me.txtShohinBiko02.Tag = "9"
        Me.txtShohinBiko02.Value = ""
        '
        'lblShohinBiko02
        '
        Me.lblShohinBiko02.AutoSize = True
        Me.lblShohinBiko02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko02.Group = Nothing
        Me.lblShohinBiko02.GuideText = Nothing
        Me.lblShohinBiko02.Location = New System.Drawing.Point(136, 4228)
        Me.lblShohinBiko02.Name = "lblShohinBiko02"
        Me.lblShohinBiko02.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko02.TabIndex = 1419
        Me.lblShohinBiko02.Text = "商品備考０２ (明細):"
        Me.lblShohinBiko02.Value = "商品備考０２ (明細):"
        '
        'LabelEx473
        '
        Me.LabelEx473.AutoSize = True
        Me.LabelEx473.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx473.Group = Nothing
        Me.LabelEx473.GuideText = Nothing
        Me.LabelEx473.Location = New System.Drawing.Point(315, 4329)
        Me.LabelEx473.Name = "LabelEx473"
        Me.LabelEx473.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx473.TabIndex = 1417
        Me.LabelEx473.Text = "列目"
        Me.LabelEx473.Value = "列目"
        '
        'LabelEx474
        '
        Me.LabelEx474.AutoSize = True
        Me.LabelEx474.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx474.Group = Nothing
        Me.LabelEx474.GuideText = Nothing
        Me.LabelEx474.Location = New System.Drawing.Point(315, 4229)
        Me.LabelEx474.Name = "LabelEx474"
        Me.LabelEx474.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx474.TabIndex = 1416
        Me.LabelEx474.Text = "列目"
        Me.LabelEx474.Value = "列目"
        '
        'LabelEx475
        '
        Me.LabelEx475.AutoSize = True
        Me.LabelEx475.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx475.Group = Nothing
        Me.LabelEx475.GuideText = Nothing
        Me.LabelEx475.Location = New System.Drawing.Point(315, 4178)
        Me.LabelEx475.Name = "LabelEx475"
        Me.LabelEx475.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx475.TabIndex = 1415
        Me.LabelEx475.Text = "列目"
        Me.LabelEx475.Value = "列目"
        '
        'LabelEx477
        '
        Me.LabelEx477.AutoSize = True
        Me.LabelEx477.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx477.Group = Nothing
        Me.LabelEx477.GuideText = Nothing
        Me.LabelEx477.Location = New System.Drawing.Point(315, 4280)
        Me.LabelEx477.Name = "LabelEx477"
        Me.LabelEx477.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx477.TabIndex = 1418
        Me.LabelEx477.Text = "列目"
        Me.LabelEx477.Value = "列目"
        '
        'Panel280
        '
        Me.Panel280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel280.Location = New System.Drawing.Point(31, 4311)
        Me.Panel280.Name = "Panel280"
        Me.Panel280.Size = New System.Drawing.Size(750, 1)
        Me.Panel280.TabIndex = 1413
        '
        'Panel281
        '
        Me.Panel281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel281.Location = New System.Drawing.Point(31, 4361)
        Me.Panel281.Name = "Panel281"
        Me.Panel281.Size = New System.Drawing.Size(750, 1)
        Me.Panel281.TabIndex = 1412
        '
        'Panel282
        '
        Me.Panel282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel282.Location = New System.Drawing.Point(32, 4208)
        Me.Panel282.Name = "Panel282"
        Me.Panel282.Size = New System.Drawing.Size(750, 1)
        Me.Panel282.TabIndex = 1411
        '
        'Panel283
        '
        Me.Panel283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel283.Location = New System.Drawing.Point(32, 4260)
        Me.Panel283.Name = "Panel283"
        Me.Panel283.Size = New System.Drawing.Size(750, 1)
        Me.Panel283.TabIndex = 1414
        '
        'txtShohinKingakuFix
        '
        Me.txtShohinKingakuFix.AllowSpace = False
        Me.txtShohinKingakuFix.BackColor = System.Drawing.Color.White
        Me.txtShohinKingakuFix.BgColor = System.Drawing.Color.White
        Me.txtShohinKingakuFix.CanCustomilze = True
        Me.txtShohinKingakuFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinKingakuFix.Format = Nothing
        Me.txtShohinKingakuFix.Group = Nothing
        Me.txtShohinKingakuFix.GuideText = Nothing
        Me.txtShohinKingakuFix.HighLightText = True
        Me.txtShohinKingakuFix.IsRequired = False
        Me.txtShohinKingakuFix.LinkLabelControl = Nothing
        Me.txtShohinKingakuFix.Location = New System.Drawing.Point(623, 4132)
        Me.txtShohinKingakuFix.Name = "txtShohinKingakuFix"
        Me.txtShohinKingakuFix.Size = New System.Drawing.Size(60, 19)
        Me.txtShohinKingakuFix.TabIndex = 1406
        Me.txtShohinKingakuFix.Value = ""
        '
        'txtShohinJyuryoFix
        '
        Me.txtShohinJyuryoFix.AllowSpace = False
        Me.txtShohinJyuryoFix.BackColor = System.Drawing.Color.White
        Me.txtShohinJyuryoFix.BgColor = System.Drawing.Color.White
        Me.txtShohinJyuryoFix.CanCustomilze = True
        Me.txtShohinJyuryoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinJyuryoFix.Format = Nothing
        Me.txtShohinJyuryoFix.Group = Nothing
        Me.txtShohinJyuryoFix.GuideText = Nothing
        Me.txtShohinJyuryoFix.HighLightText = True
        Me.txtShohinJyuryoFix.IsRequired = False
        Me.txtShohinJyuryoFix.LinkLabelControl = Nothing
        Me.txtShohinJyuryoFix.Location = New System.Drawing.Point(623, 4035)
        Me.txtShohinJyuryoFix.Name = "txtShohinJyuryoFix"
        Me.txtShohinJyuryoFix.Size = New System.Drawing.Size(60, 19)
        Me.txtShohinJyuryoFix.TabIndex = 1405
        Me.txtShohinJyuryoFix.Value = ""
        '
        'txtShohinTankaFix
        '
        Me.txtShohinTankaFix.AllowSpace = False
        Me.txtShohinTankaFix.BackColor = System.Drawing.Color.White
        Me.txtShohinTankaFix.BgColor = System.Drawing.Color.White
        Me.txtShohinTankaFix.CanCustomilze = True
        Me.txtShohinTankaFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinTankaFix.Format = Nothing
        Me.txtShohinTankaFix.Group = Nothing
        Me.txtShohinTankaFix.GuideText = Nothing
        Me.txtShohinTankaFix.HighLightText = True
        Me.txtShohinTankaFix.IsRequired = False
        Me.txtShohinTankaFix.LinkLabelControl = Nothing
        Me.txtShohinTankaFix.Location = New System.Drawing.Point(623, 4069)
        Me.txtShohinTankaFix.Name = "txtShohinTankaFix"
        Me.txtShohinTankaFix.Size = New System.Drawing.Size(60, 19)
        Me.txtShohinTankaFix.TabIndex = 1403
        Me.txtShohinTankaFix.Value = ""
        '
        'txtShohinSuryoFix
        '
        Me.txtShohinSuryoFix.AllowSpace = False
        Me.txtShohinSuryoFix.BackColor = System.Drawing.Color.White
        Me.txtShohinSuryoFix.BgColor = System.Drawing.Color.White
        Me.txtShohinSuryoFix.CanCustomilze = True
        Me.txtShohinSuryoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinSuryoFix.Format = Nothing
        Me.txtShohinSuryoFix.Group = Nothing
        Me.txtShohinSuryoFix.GuideText = Nothing
        Me.txtShohinSuryoFix.HighLightText = True
        Me.txtShohinSuryoFix.IsRequired = False
        Me.txtShohinSuryoFix.LinkLabelControl = Nothing
    End Sub

End Class
