Imports jp.pelrora.LabelPrintClient.Z01I01V01.GUICommon
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility.Util
Imports jp.pelrora.LabelPrintClient.Z01I01V01.DataAccess
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Business.LogicSetting
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Business.LogicGuideLine
Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    '''<summary>
    '''InitializeComponent メソッドの内容。
    '''</summary> 
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        '
        'LabelEx43
        '
        Me.LabelEx43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx43.Value = "  2"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx47.Group = CType(0, GroupKey)
        Me.LabelEx47.GuideText = Nothing
        Me.LabelEx47.Location = New System.Drawing.Point(32, 78)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx47.TabIndex = 1578
        Me.LabelEx47.Text = "  3"
        Me.LabelEx47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx47.Value = "  3"
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx48.Group = CType(0, GroupKey)
        Me.LabelEx48.GuideText = Nothing
        Me.LabelEx48.Location = New System.Drawing.Point(32, 109)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx48.TabIndex = 1579
        Me.LabelEx48.Text = "  4"
        Me.LabelEx48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx48.Value = "  4"
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx52.Group = CType(0, GroupKey)
        Me.LabelEx52.GuideText = Nothing
        Me.LabelEx52.Location = New System.Drawing.Point(32, 142)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx52.TabIndex = 1580
        Me.LabelEx52.Text = "  5"
        Me.LabelEx52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx52.Value = "  5"
        '
        'LabelEx55
        '
        Me.LabelEx55.AutoSize = True
        Me.LabelEx55.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx55.Group = CType(0, GroupKey)
        Me.LabelEx55.GuideText = Nothing
        Me.LabelEx55.Location = New System.Drawing.Point(32, 173)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx55.TabIndex = 1581
        Me.LabelEx55.Text = "  6"
        Me.LabelEx55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx55.Value = "  6"
        '
        'LabelEx57
        '
        Me.LabelEx57.AutoSize = True
        Me.LabelEx57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx57.Group = CType(0, GroupKey)
        Me.LabelEx57.GuideText = Nothing
        Me.LabelEx57.Location = New System.Drawing.Point(32, 203)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx57.TabIndex = 1582
        Me.LabelEx57.Text = "  7"
        Me.LabelEx57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx57.Value = "  7"
        '
        'LabelEx59
        '
        Me.LabelEx59.AutoSize = True
        Me.LabelEx59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx59.Group = CType(0, GroupKey)
        Me.LabelEx59.GuideText = Nothing
        Me.LabelEx59.Location = New System.Drawing.Point(32, 236)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx59.TabIndex = 1583
        Me.LabelEx59.Text = "  8"
        Me.LabelEx59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx59.Value = "  8"
        '
        'LabelEx61
        '
        Me.LabelEx61.AutoSize = True
        Me.LabelEx61.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx61.Group = CType(0, GroupKey)
        Me.LabelEx61.GuideText = Nothing
        Me.LabelEx61.Location = New System.Drawing.Point(32, 268)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx61.TabIndex = 1584
        Me.LabelEx61.Text = "  9"
        Me.LabelEx61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx61.Value = "  9"
        '
        'LabelEx64
        '
        Me.LabelEx64.AutoSize = True
        Me.LabelEx64.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx64.Group = CType(0, GroupKey)
        Me.LabelEx64.GuideText = Nothing
        Me.LabelEx64.Location = New System.Drawing.Point(32, 299)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx64.TabIndex = 1585
        Me.LabelEx64.Text = " 10"
        Me.LabelEx64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx64.Value = " 10"
        '
        'LabelEx65
        '
        Me.LabelEx65.AutoSize = True
        Me.LabelEx65.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx65.Group = CType(0, GroupKey)
        Me.LabelEx65.GuideText = Nothing
        Me.LabelEx65.Location = New System.Drawing.Point(32, 331)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx65.TabIndex = 1586
        Me.LabelEx65.Text = " 11"
        Me.LabelEx65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx65.Value = " 11"
        '
        'LabelEx66
        '
        Me.LabelEx66.AutoSize = True
        Me.LabelEx66.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx66.Group = CType(0, GroupKey)
        Me.LabelEx66.GuideText = Nothing
        Me.LabelEx66.Location = New System.Drawing.Point(32, 363)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx66.TabIndex = 1587
        Me.LabelEx66.Text = " 12"
        Me.LabelEx66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx66.Value = " 12"
        '
        'LabelEx67
        '
        Me.LabelEx67.AutoSize = True
        Me.LabelEx67.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx67.Group = CType(0, GroupKey)
        Me.LabelEx67.GuideText = Nothing
        Me.LabelEx67.Location = New System.Drawing.Point(32, 396)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx67.TabIndex = 1588
        Me.LabelEx67.Text = " 13"
        Me.LabelEx67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx67.Value = " 13"
        '
        'LabelEx69
        '
        Me.LabelEx69.AutoSize = True
        Me.LabelEx69.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx69.Group = CType(0, GroupKey)
        Me.LabelEx69.GuideText = Nothing
        Me.LabelEx69.Location = New System.Drawing.Point(32, 428)
        Me.LabelEx69.Name = "LabelEx69"
        Me.LabelEx69.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx69.TabIndex = 1589
        Me.LabelEx69.Text = " 14"
        Me.LabelEx69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx69.Value = " 14"
        '
        'LabelEx73
        '
        Me.LabelEx73.AutoSize = True
        Me.LabelEx73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx73.Group = CType(0, GroupKey)
        Me.LabelEx73.GuideText = Nothing
        Me.LabelEx73.Location = New System.Drawing.Point(32, 460)
        Me.LabelEx73.Name = "LabelEx73"
        Me.LabelEx73.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx73.TabIndex = 1590
        Me.LabelEx73.Text = " 15"
        Me.LabelEx73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx73.Value = " 15"
        '
        'LabelEx74
        '
        Me.LabelEx74.AutoSize = True
        Me.LabelEx74.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx74.Group = CType(0, GroupKey)
        Me.LabelEx74.GuideText = Nothing
        Me.LabelEx74.Location = New System.Drawing.Point(32, 503)
        Me.LabelEx74.Name = "LabelEx74"
        Me.LabelEx74.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx74.TabIndex = 1591
        Me.LabelEx74.Text = " 16"
        Me.LabelEx74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx74.Value = " 16"
        '
        'LabelEx75
        '
        Me.LabelEx75.AutoSize = True
        Me.LabelEx75.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx75.Group = CType(0, GroupKey)
        Me.LabelEx75.GuideText = Nothing
        Me.LabelEx75.Location = New System.Drawing.Point(32, 554)
        Me.LabelEx75.Name = "LabelEx75"
        Me.LabelEx75.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx75.TabIndex = 1592
        Me.LabelEx75.Text = " 17"
        Me.LabelEx75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx75.Value = " 17"
        '
        'LabelEx76
        '
        Me.LabelEx76.AutoSize = True
        Me.LabelEx76.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx76.Group = CType(0, GroupKey)
        Me.LabelEx76.GuideText = Nothing
        Me.LabelEx76.Location = New System.Drawing.Point(32, 605)
        Me.LabelEx76.Name = "LabelEx76"
        Me.LabelEx76.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx76.TabIndex = 1593
        Me.LabelEx76.Text = " 18"
        Me.LabelEx76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx76.Value = " 18"
        '
        'LabelEx78
        '
        Me.LabelEx78.AutoSize = True
        Me.LabelEx78.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx78.Group = CType(0, GroupKey)
        Me.LabelEx78.GuideText = Nothing
        Me.LabelEx78.Location = New System.Drawing.Point(32, 656)
        Me.LabelEx78.Name = "LabelEx78"
        Me.LabelEx78.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx78.TabIndex = 1594
        Me.LabelEx78.Text = " 19"
        Me.LabelEx78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx78.Value = " 19"
        '
        'LabelEx79
        '
        Me.LabelEx79.AutoSize = True
        Me.LabelEx79.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx79.Group = CType(0, GroupKey)
        Me.LabelEx79.GuideText = Nothing
        Me.LabelEx79.Location = New System.Drawing.Point(32, 707)
        Me.LabelEx79.Name = "LabelEx79"
        Me.LabelEx79.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx79.TabIndex = 1595
        Me.LabelEx79.Text = " 20"
        Me.LabelEx79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx79.Value = " 20"
        '
        'LabelEx80
        '
        Me.LabelEx80.AutoSize = True
        Me.LabelEx80.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx80.Group = CType(0, GroupKey)
        Me.LabelEx80.GuideText = Nothing
        Me.LabelEx80.Location = New System.Drawing.Point(32, 748)
        Me.LabelEx80.Name = "LabelEx80"
        Me.LabelEx80.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx80.TabIndex = 1596
        Me.LabelEx80.Text = " 21"
        Me.LabelEx80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx80.Value = " 21"
        '
        'LabelEx82
        '
        Me.LabelEx82.AutoSize = True
        Me.LabelEx82.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx82.Group = CType(0, GroupKey)
        Me.LabelEx82.GuideText = Nothing
        Me.LabelEx82.Location = New System.Drawing.Point(32, 779)
        Me.LabelEx82.Name = "LabelEx82"
        Me.LabelEx82.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx82.TabIndex = 1597
        Me.LabelEx82.Text = " 22"
        Me.LabelEx82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx82.Value = " 22"
        '
        'LabelEx83
        '
        Me.LabelEx83.AutoSize = True
        Me.LabelEx83.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx83.Group = CType(0, GroupKey)
        Me.LabelEx83.GuideText = Nothing
        Me.LabelEx83.Location = New System.Drawing.Point(32, 811)
        Me.LabelEx83.Name = "LabelEx83"
        Me.LabelEx83.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx83.TabIndex = 1598
        Me.LabelEx83.Text = " 23"
        Me.LabelEx83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx83.Value = " 23"
        '
        'LabelEx84
        '
        Me.LabelEx84.AutoSize = True
        Me.LabelEx84.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx84.Group = CType(0, GroupKey)
        Me.LabelEx84.GuideText = Nothing
        Me.LabelEx84.Location = New System.Drawing.Point(32, 844)
        Me.LabelEx84.Name = "LabelEx84"
        Me.LabelEx84.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx84.TabIndex = 1599
        Me.LabelEx84.Text = " 24"
        Me.LabelEx84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx84.Value = " 24"
        '
        'LabelEx88
        '
        Me.LabelEx88.AutoSize = True
        Me.LabelEx88.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx88.Group = CType(0, GroupKey)
        Me.LabelEx88.GuideText = Nothing
        Me.LabelEx88.Location = New System.Drawing.Point(32, 876)
        Me.LabelEx88.Name = "LabelEx88"
        Me.LabelEx88.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx88.TabIndex = 1600
        Me.LabelEx88.Text = " 25"
        Me.LabelEx88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx88.Value = " 25"
        '
        'LabelEx89
        '
        Me.LabelEx89.AutoSize = True
        Me.LabelEx89.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx89.Group = CType(0, GroupKey)
        Me.LabelEx89.GuideText = Nothing
        Me.LabelEx89.Location = New System.Drawing.Point(32, 908)
        Me.LabelEx89.Name = "LabelEx89"
        Me.LabelEx89.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx89.TabIndex = 1601
        Me.LabelEx89.Text = " 26"
        Me.LabelEx89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx89.Value = " 26"
        '
        'LabelEx90
        '
        Me.LabelEx90.AutoSize = True
        Me.LabelEx90.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx90.Group = CType(0, GroupKey)
        Me.LabelEx90.GuideText = Nothing
        Me.LabelEx90.Location = New System.Drawing.Point(32, 942)
        Me.LabelEx90.Name = "LabelEx90"
        Me.LabelEx90.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx90.TabIndex = 1602
        Me.LabelEx90.Text = " 27"
        Me.LabelEx90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx90.Value = " 27"
        '
        'LabelEx91
        '
        Me.LabelEx91.AutoSize = True
        Me.LabelEx91.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx91.Group = CType(0, GroupKey)
        Me.LabelEx91.GuideText = Nothing
        Me.LabelEx91.Location = New System.Drawing.Point(32, 974)
        Me.LabelEx91.Name = "LabelEx91"
        Me.LabelEx91.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx91.TabIndex = 1603
        Me.LabelEx91.Text = " 28"
        Me.LabelEx91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx91.Value = " 28"
        '
        'LabelEx92
        '
        Me.LabelEx92.AutoSize = True
        Me.LabelEx92.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx92.Group = CType(0, GroupKey)
        Me.LabelEx92.GuideText = Nothing
        Me.LabelEx92.Location = New System.Drawing.Point(32, 1007)
        Me.LabelEx92.Name = "LabelEx92"
        Me.LabelEx92.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx92.TabIndex = 1604
        Me.LabelEx92.Text = " 29"
        Me.LabelEx92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx92.Value = " 29"
        '
        'LabelEx93
        '
        Me.LabelEx93.AutoSize = True
        Me.LabelEx93.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx93.Group = CType(0, GroupKey)
        Me.LabelEx93.GuideText = Nothing
        Me.LabelEx93.Location = New System.Drawing.Point(32, 1040)
        Me.LabelEx93.Name = "LabelEx93"
        Me.LabelEx93.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx93.TabIndex = 1605
        Me.LabelEx93.Text = " 30"
        Me.LabelEx93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx93.Value = " 30"
        '
        'LabelEx94
        '
        Me.LabelEx94.AutoSize = True
        Me.LabelEx94.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx94.Group = CType(0, GroupKey)
        Me.LabelEx94.GuideText = Nothing
        Me.LabelEx94.Location = New System.Drawing.Point(32, 1073)
        Me.LabelEx94.Name = "LabelEx94"
        Me.LabelEx94.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx94.TabIndex = 1606
        Me.LabelEx94.Text = " 31"
        Me.LabelEx94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx94.Value = " 31"
        '
        'LabelEx96
        '
        Me.LabelEx96.AutoSize = True
        Me.LabelEx96.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx96.Group = CType(0, GroupKey)
        Me.LabelEx96.GuideText = Nothing
        Me.LabelEx96.Location = New System.Drawing.Point(32, 1105)
        Me.LabelEx96.Name = "LabelEx96"
        Me.LabelEx96.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx96.TabIndex = 1607
        Me.LabelEx96.Text = " 32"
        Me.LabelEx96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx96.Value = " 32"
        '
        'LabelEx99
        '
        Me.LabelEx99.AutoSize = True
        Me.LabelEx99.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx99.Group = CType(0, GroupKey)
        Me.LabelEx99.GuideText = Nothing
        Me.LabelEx99.Location = New System.Drawing.Point(32, 1148)
        Me.LabelEx99.Name = "LabelEx99"
        Me.LabelEx99.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx99.TabIndex = 1608
        Me.LabelEx99.Text = " 33"
        Me.LabelEx99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx99.Value = " 33"
        '
        'LabelEx102
        '
        Me.LabelEx102.AutoSize = True
        Me.LabelEx102.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx102.Group = CType(0, GroupKey)
        Me.LabelEx102.GuideText = Nothing
        Me.LabelEx102.Location = New System.Drawing.Point(32, 1200)
        Me.LabelEx102.Name = "LabelEx102"
        Me.LabelEx102.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx102.TabIndex = 1609
        Me.LabelEx102.Text = " 34"
        Me.LabelEx102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx102.Value = " 34"
        '
        'LabelEx103
        '
        Me.LabelEx103.AutoSize = True
        Me.LabelEx103.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx103.Group = CType(0, GroupKey)
        Me.LabelEx103.GuideText = Nothing
        Me.LabelEx103.Location = New System.Drawing.Point(32, 1252)
        Me.LabelEx103.Name = "LabelEx103"
        Me.LabelEx103.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx103.TabIndex = 1610
        Me.LabelEx103.Text = " 35"
        Me.LabelEx103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx103.Value = " 35"
        '
        'LabelEx104
        '
        Me.LabelEx104.AutoSize = True
        Me.LabelEx104.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx104.Group = CType(0, GroupKey)
        Me.LabelEx104.GuideText = Nothing
        Me.LabelEx104.Location = New System.Drawing.Point(32, 1303)
        Me.LabelEx104.Name = "LabelEx104"
        Me.LabelEx104.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx104.TabIndex = 1611
        Me.LabelEx104.Text = " 36"
        Me.LabelEx104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx104.Value = " 36"
        '
        'LabelEx105
        '
        Me.LabelEx105.AutoSize = True
        Me.LabelEx105.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx105.Group = CType(0, GroupKey)
        Me.LabelEx105.GuideText = Nothing
        Me.LabelEx105.Location = New System.Drawing.Point(32, 1355)
        Me.LabelEx105.Name = "LabelEx105"
        Me.LabelEx105.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx105.TabIndex = 1612
        Me.LabelEx105.Text = " 37"
        Me.LabelEx105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx105.Value = " 37"
        '
        'LabelEx107
        '
        Me.LabelEx107.AutoSize = True
        Me.LabelEx107.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx107.Group = CType(0, GroupKey)
        Me.LabelEx107.GuideText = Nothing
        Me.LabelEx107.Location = New System.Drawing.Point(32, 1396)
        Me.LabelEx107.Name = "LabelEx107"
        Me.LabelEx107.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx107.TabIndex = 1613
        Me.LabelEx107.Text = " 38"
        Me.LabelEx107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx107.Value = " 38"
        '
        'LabelEx108
        '
        Me.LabelEx108.AutoSize = True
        Me.LabelEx108.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx108.Group = CType(0, GroupKey)
        Me.LabelEx108.GuideText = Nothing
        Me.LabelEx108.Location = New System.Drawing.Point(32, 1427)
        Me.LabelEx108.Name = "LabelEx108"
        Me.LabelEx108.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx108.TabIndex = 1614
        Me.LabelEx108.Text = " 39"
        Me.LabelEx108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx108.Value = " 39"
        '
        'LabelEx109
        '
        Me.LabelEx109.AutoSize = True
        Me.LabelEx109.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx109.Group = CType(0, GroupKey)
        Me.LabelEx109.GuideText = Nothing
        Me.LabelEx109.Location = New System.Drawing.Point(32, 1459)
        Me.LabelEx109.Name = "LabelEx109"
        Me.LabelEx109.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx109.TabIndex = 1615
        Me.LabelEx109.Text = " 40"
        Me.LabelEx109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx109.Value = " 40"
        '
        'LabelEx110
        '
        Me.LabelEx110.AutoSize = True
        Me.LabelEx110.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx110.Group = CType(0, GroupKey)
        Me.LabelEx110.GuideText = Nothing
        Me.LabelEx110.Location = New System.Drawing.Point(32, 1492)
        Me.LabelEx110.Name = "LabelEx110"
        Me.LabelEx110.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx110.TabIndex = 1616
        Me.LabelEx110.Text = " 41"
        Me.LabelEx110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx110.Value = " 41"
        '
        'LabelEx112
        '
        Me.LabelEx112.AutoSize = True
        Me.LabelEx112.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx112.Group = CType(0, GroupKey)
        Me.LabelEx112.GuideText = Nothing
        Me.LabelEx112.Location = New System.Drawing.Point(32, 1524)
        Me.LabelEx112.Name = "LabelEx112"
        Me.LabelEx112.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx112.TabIndex = 1617
        Me.LabelEx112.Text = " 42"
        Me.LabelEx112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx112.Value = " 42"
        '
        'LabelEx113
        '
        Me.LabelEx113.AutoSize = True
        Me.LabelEx113.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx113.Group = CType(0, GroupKey)
        Me.LabelEx113.GuideText = Nothing
        Me.LabelEx113.Location = New System.Drawing.Point(32, 1559)
        Me.LabelEx113.Name = "LabelEx113"
        Me.LabelEx113.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx113.TabIndex = 1618
        Me.LabelEx113.Text = " 43"
        Me.LabelEx113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx113.Value = " 43"
        '
        'LabelEx116
        '
        Me.LabelEx116.AutoSize = True
        Me.LabelEx116.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx116.Group = CType(0, GroupKey)
        Me.LabelEx116.GuideText = Nothing
        Me.LabelEx116.Location = New System.Drawing.Point(32, 1590)
        Me.LabelEx116.Name = "LabelEx116"
        Me.LabelEx116.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx116.TabIndex = 1619
        Me.LabelEx116.Text = " 44"
        Me.LabelEx116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx116.Value = " 44"
        '
        'LabelEx118
        '
        Me.LabelEx118.AutoSize = True
        Me.LabelEx118.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx118.Group = CType(0, GroupKey)
        Me.LabelEx118.GuideText = Nothing
        Me.LabelEx118.Location = New System.Drawing.Point(32, 1622)
        Me.LabelEx118.Name = "LabelEx118"
        Me.LabelEx118.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx118.TabIndex = 1620
        Me.LabelEx118.Text = " 45"
        Me.LabelEx118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx118.Value = " 45"
        '
        'LabelEx121
        '
        Me.LabelEx121.AutoSize = True
        Me.LabelEx121.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx121.Group = CType(0, GroupKey)
        Me.LabelEx121.GuideText = Nothing
        Me.LabelEx121.Location = New System.Drawing.Point(32, 1654)
        Me.LabelEx121.Name = "LabelEx121"
        Me.LabelEx121.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx121.TabIndex = 1621
        Me.LabelEx121.Text = " 46"
        Me.LabelEx121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx121.Value = " 46"
        '
        'LabelEx124
        '
        Me.LabelEx124.AutoSize = True
        Me.LabelEx124.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx124.Group = CType(0, GroupKey)
        Me.LabelEx124.GuideText = Nothing
        Me.LabelEx124.Location = New System.Drawing.Point(32, 1686)
        Me.LabelEx124.Name = "LabelEx124"
        Me.LabelEx124.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx124.TabIndex = 1622
        Me.LabelEx124.Text = " 47"
        Me.LabelEx124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx124.Value = " 47"
        '
        'LabelEx125
        '
        Me.LabelEx125.AutoSize = True
        Me.LabelEx125.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx125.Group = CType(0, GroupKey)
        Me.LabelEx125.GuideText = Nothing
        Me.LabelEx125.Location = New System.Drawing.Point(32, 1731)
        Me.LabelEx125.Name = "LabelEx125"
        Me.LabelEx125.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx125.TabIndex = 1623
        Me.LabelEx125.Text = " 48"
        Me.LabelEx125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx125.Value = " 48"
        '
        'LabelEx126
        '
        Me.LabelEx126.AutoSize = True
        Me.LabelEx126.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx126.Group = CType(0, GroupKey)
        Me.LabelEx126.GuideText = Nothing
        Me.LabelEx126.Location = New System.Drawing.Point(32, 1783)
        Me.LabelEx126.Name = "LabelEx126"
        Me.LabelEx126.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx126.TabIndex = 1624
        Me.LabelEx126.Text = " 49"
        Me.LabelEx126.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx126.Value = " 49"
        '
        'LabelEx127
        '
        Me.LabelEx127.AutoSize = True
        Me.LabelEx127.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx127.Group = CType(0, GroupKey)
        Me.LabelEx127.GuideText = Nothing
        Me.LabelEx127.Location = New System.Drawing.Point(32, 1834)
        Me.LabelEx127.Name = "LabelEx127"
        Me.LabelEx127.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx127.TabIndex = 1625
        Me.LabelEx127.Text = " 50"
        Me.LabelEx127.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx127.Value = " 50"
        '
        'LabelEx129
        '
        Me.LabelEx129.AutoSize = True
        Me.LabelEx129.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx129.Group = CType(0, GroupKey)
        Me.LabelEx129.GuideText = Nothing
        Me.LabelEx129.Location = New System.Drawing.Point(32, 1885)
        Me.LabelEx129.Name = "LabelEx129"
        Me.LabelEx129.Size = New System.Drawing.Size(28, 13)

    End Sub

End Class
