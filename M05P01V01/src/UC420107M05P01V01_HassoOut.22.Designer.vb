Partial Public Class UC420107M05P01V01_HassoOut
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart25()
        '
        'LabelEx39
        '
        Me.LabelEx39.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx39.TabIndex = 1597
        Me.LabelEx39.Text = " 12"
        Me.LabelEx39.Value = " 12"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx41.Group = Nothing
        Me.LabelEx41.GuideText = Nothing
        Me.LabelEx41.Location = New System.Drawing.Point(22, 398)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx41.TabIndex = 1598
        Me.LabelEx41.Text = " 13"
        Me.LabelEx41.Value = " 13"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx43.Group = Nothing
        Me.LabelEx43.GuideText = Nothing
        Me.LabelEx43.Location = New System.Drawing.Point(22, 430)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx43.TabIndex = 1599
        Me.LabelEx43.Text = " 14"
        Me.LabelEx43.Value = " 14"
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx48.Group = Nothing
        Me.LabelEx48.GuideText = Nothing
        Me.LabelEx48.Location = New System.Drawing.Point(22, 462)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx48.TabIndex = 1600
        Me.LabelEx48.Text = " 15"
        Me.LabelEx48.Value = " 15"
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx52.Group = Nothing
        Me.LabelEx52.GuideText = Nothing
        Me.LabelEx52.Location = New System.Drawing.Point(22, 494)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx52.TabIndex = 1601
        Me.LabelEx52.Text = " 16"
        Me.LabelEx52.Value = " 16"
        '
        'LabelEx55
        '
        Me.LabelEx55.AutoSize = True
        Me.LabelEx55.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx55.Group = Nothing
        Me.LabelEx55.GuideText = Nothing
        Me.LabelEx55.Location = New System.Drawing.Point(22, 526)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx55.TabIndex = 1602
        Me.LabelEx55.Text = " 17"
        Me.LabelEx55.Value = " 17"
        '
        'LabelEx57
        '
        Me.LabelEx57.AutoSize = True
        Me.LabelEx57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx57.Group = Nothing
        Me.LabelEx57.GuideText = Nothing
        Me.LabelEx57.Location = New System.Drawing.Point(22, 556)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx57.TabIndex = 1603
        Me.LabelEx57.Text = " 18"
        Me.LabelEx57.Value = " 18"
        '
        'LabelEx59
        '
        Me.LabelEx59.AutoSize = True
        Me.LabelEx59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx59.Group = Nothing
        Me.LabelEx59.GuideText = Nothing
        Me.LabelEx59.Location = New System.Drawing.Point(22, 588)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx59.TabIndex = 1604
        Me.LabelEx59.Text = " 19"
        Me.LabelEx59.Value = " 19"
        '
        'LabelEx61
        '
        Me.LabelEx61.AutoSize = True
        Me.LabelEx61.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx61.Group = Nothing
        Me.LabelEx61.GuideText = Nothing
        Me.LabelEx61.Location = New System.Drawing.Point(22, 620)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx61.TabIndex = 1605
        Me.LabelEx61.Text = " 20"
        Me.LabelEx61.Value = " 20"
        '
        'LabelEx64
        '
        Me.LabelEx64.AutoSize = True
        Me.LabelEx64.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx64.Group = Nothing
        Me.LabelEx64.GuideText = Nothing
        Me.LabelEx64.Location = New System.Drawing.Point(22, 652)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx64.TabIndex = 1606
        Me.LabelEx64.Text = " 21"
        Me.LabelEx64.Value = " 21"
        '
        'LabelEx65
        '
        Me.LabelEx65.AutoSize = True
        Me.LabelEx65.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx65.Group = Nothing
        Me.LabelEx65.GuideText = Nothing
        Me.LabelEx65.Location = New System.Drawing.Point(22, 684)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx65.TabIndex = 1607
        Me.LabelEx65.Text = " 22"
        Me.LabelEx65.Value = " 22"
        '
        'LabelEx66
        '
        Me.LabelEx66.AutoSize = True
        Me.LabelEx66.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx66.Group = Nothing
        Me.LabelEx66.GuideText = Nothing
        Me.LabelEx66.Location = New System.Drawing.Point(22, 717)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx66.TabIndex = 1608
        Me.LabelEx66.Text = " 23"
        Me.LabelEx66.Value = " 23"
        '
        'LabelEx67
        '
        Me.LabelEx67.AutoSize = True
        Me.LabelEx67.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx67.Group = Nothing
        Me.LabelEx67.GuideText = Nothing
        Me.LabelEx67.Location = New System.Drawing.Point(22, 749)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx67.TabIndex = 1609
        Me.LabelEx67.Text = " 24"
        Me.LabelEx67.Value = " 24"
        '
        'LabelEx69
        '
        Me.LabelEx69.AutoSize = True
        Me.LabelEx69.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx69.Group = Nothing
        Me.LabelEx69.GuideText = Nothing
        Me.LabelEx69.Location = New System.Drawing.Point(22, 781)
        Me.LabelEx69.Name = "LabelEx69"
        Me.LabelEx69.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx69.TabIndex = 1610
        Me.LabelEx69.Text = " 25"
        Me.LabelEx69.Value = " 25"
        '
        'LabelEx71
        '
        Me.LabelEx71.AutoSize = True
        Me.LabelEx71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx71.Group = Nothing
        Me.LabelEx71.GuideText = Nothing
        Me.LabelEx71.Location = New System.Drawing.Point(22, 823)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx71.TabIndex = 1611
        Me.LabelEx71.Text = " 26"
        Me.LabelEx71.Value = " 26"
        '
        'LabelEx74
        '
        Me.LabelEx74.AutoSize = True
        Me.LabelEx74.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx74.Group = Nothing
        Me.LabelEx74.GuideText = Nothing
        Me.LabelEx74.Location = New System.Drawing.Point(22, 874)
        Me.LabelEx74.Name = "LabelEx74"
        Me.LabelEx74.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx74.TabIndex = 1612
        Me.LabelEx74.Text = " 27"
        Me.LabelEx74.Value = " 27"
        '
        'LabelEx75
        '
        Me.LabelEx75.AutoSize = True
        Me.LabelEx75.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx75.Group = Nothing
        Me.LabelEx75.GuideText = Nothing
        Me.LabelEx75.Location = New System.Drawing.Point(22, 925)
        Me.LabelEx75.Name = "LabelEx75"
        Me.LabelEx75.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx75.TabIndex = 1613
        Me.LabelEx75.Text = " 28"
        Me.LabelEx75.Value = " 28"
        '
        'LabelEx76
        '
        Me.LabelEx76.AutoSize = True
        Me.LabelEx76.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx76.Group = Nothing
        Me.LabelEx76.GuideText = Nothing
        Me.LabelEx76.Location = New System.Drawing.Point(22, 976)
        Me.LabelEx76.Name = "LabelEx76"
        Me.LabelEx76.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx76.TabIndex = 1614
        Me.LabelEx76.Text = " 29"
        Me.LabelEx76.Value = " 29"
        '
        'LabelEx78
        '
        Me.LabelEx78.AutoSize = True
        Me.LabelEx78.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx78.Group = Nothing
        Me.LabelEx78.GuideText = Nothing
        Me.LabelEx78.Location = New System.Drawing.Point(22, 1027)
        Me.LabelEx78.Name = "LabelEx78"
        Me.LabelEx78.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx78.TabIndex = 1615
        Me.LabelEx78.Text = " 30"
        Me.LabelEx78.Value = " 30"
        '
        'LabelEx79
        '
        Me.LabelEx79.AutoSize = True
        Me.LabelEx79.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx79.Group = Nothing
        Me.LabelEx79.GuideText = Nothing
        Me.LabelEx79.Location = New System.Drawing.Point(22, 1068)
        Me.LabelEx79.Name = "LabelEx79"
        Me.LabelEx79.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx79.TabIndex = 1616
        Me.LabelEx79.Text = " 31"
        Me.LabelEx79.Value = " 31"
        '
        'LabelEx80
        '
        Me.LabelEx80.AutoSize = True
        Me.LabelEx80.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx80.Group = Nothing
        Me.LabelEx80.GuideText = Nothing
        Me.LabelEx80.Location = New System.Drawing.Point(22, 1100)
        Me.LabelEx80.Name = "LabelEx80"
        Me.LabelEx80.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx80.TabIndex = 1617
        Me.LabelEx80.Text = " 32"
        Me.LabelEx80.Value = " 32"
        '
        'LabelEx82
        '
        Me.LabelEx82.AutoSize = True
        Me.LabelEx82.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx82.Group = Nothing
        Me.LabelEx82.GuideText = Nothing
        Me.LabelEx82.Location = New System.Drawing.Point(22, 1132)
        Me.LabelEx82.Name = "LabelEx82"
        Me.LabelEx82.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx82.TabIndex = 1618
        Me.LabelEx82.Text = " 33"
        Me.LabelEx82.Value = " 33"
        '
        'LabelEx83
        '
        Me.LabelEx83.AutoSize = True
        Me.LabelEx83.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx83.Group = Nothing
        Me.LabelEx83.GuideText = Nothing
        Me.LabelEx83.Location = New System.Drawing.Point(22, 1164)
        Me.LabelEx83.Name = "LabelEx83"
        Me.LabelEx83.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx83.TabIndex = 1619
        Me.LabelEx83.Text = " 34"
        Me.LabelEx83.Value = " 34"
        '
        'LabelEx84
        '
        Me.LabelEx84.AutoSize = True
        Me.LabelEx84.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx84.Group = Nothing
        Me.LabelEx84.GuideText = Nothing
        Me.LabelEx84.Location = New System.Drawing.Point(22, 1197)
        Me.LabelEx84.Name = "LabelEx84"
        Me.LabelEx84.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx84.TabIndex = 1620
        Me.LabelEx84.Text = " 35"
        Me.LabelEx84.Value = " 35"
        '
        'LabelEx85
        '
        Me.LabelEx85.AutoSize = True
        Me.LabelEx85.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx85.Group = Nothing
        Me.LabelEx85.GuideText = Nothing
        Me.LabelEx85.Location = New System.Drawing.Point(22, 1229)
        Me.LabelEx85.Name = "LabelEx85"
        Me.LabelEx85.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx85.TabIndex = 1621
        Me.LabelEx85.Text = " 36"
        Me.LabelEx85.Value = " 36"
        '
        'LabelEx86
        '
        Me.LabelEx86.AutoSize = True
        Me.LabelEx86.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx86.Group = Nothing
        Me.LabelEx86.GuideText = Nothing
        Me.LabelEx86.Location = New System.Drawing.Point(22, 1262)
        Me.LabelEx86.Name = "LabelEx86"
        Me.LabelEx86.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx86.TabIndex = 1622
        Me.LabelEx86.Text = " 37"
        Me.LabelEx86.Value = " 37"
        '
        'LabelEx88
        '
        Me.LabelEx88.AutoSize = True
        Me.LabelEx88.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx88.Group = Nothing
        Me.LabelEx88.GuideText = Nothing
        Me.LabelEx88.Location = New System.Drawing.Point(22, 1295)
        Me.LabelEx88.Name = "LabelEx88"
        Me.LabelEx88.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx88.TabIndex = 1623
        Me.LabelEx88.Text = " 38"
        Me.LabelEx88.Value = " 38"
        '
        'LabelEx89
        '
        Me.LabelEx89.AutoSize = True
        Me.LabelEx89.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx89.Group = Nothing
        Me.LabelEx89.GuideText = Nothing
        Me.LabelEx89.Location = New System.Drawing.Point(22, 1327)
        Me.LabelEx89.Name = "LabelEx89"
        Me.LabelEx89.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx89.TabIndex = 1624
        Me.LabelEx89.Text = " 39"
        Me.LabelEx89.Value = " 39"
        '
        'LabelEx90
        '
        Me.LabelEx90.AutoSize = True
        Me.LabelEx90.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx90.Group = Nothing
        Me.LabelEx90.GuideText = Nothing
        Me.LabelEx90.Location = New System.Drawing.Point(22, 1360)
        Me.LabelEx90.Name = "LabelEx90"
        Me.LabelEx90.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx90.TabIndex = 1625
        Me.LabelEx90.Text = " 40"
        Me.LabelEx90.Value = " 40"
        '
        'LabelEx91
        '
        Me.LabelEx91.AutoSize = True
        Me.LabelEx91.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx91.Group = Nothing
        Me.LabelEx91.GuideText = Nothing
        Me.LabelEx91.Location = New System.Drawing.Point(22, 1393)
        Me.LabelEx91.Name = "LabelEx91"
        Me.LabelEx91.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx91.TabIndex = 1626
        Me.LabelEx91.Text = " 41"
        Me.LabelEx91.Value = " 41"
        '
        'LabelEx92
        '
        Me.LabelEx92.AutoSize = True
        Me.LabelEx92.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx92.Group = Nothing
        Me.LabelEx92.GuideText = Nothing
        Me.LabelEx92.Location = New System.Drawing.Point(22, 1435)
        Me.LabelEx92.Name = "LabelEx92"
        Me.LabelEx92.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx92.TabIndex = 1627
        Me.LabelEx92.Text = " 42"
        Me.LabelEx92.Value = " 42"
        '
        'LabelEx93
        '
        Me.LabelEx93.AutoSize = True
        Me.LabelEx93.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx93.Group = Nothing
        Me.LabelEx93.GuideText = Nothing
        Me.LabelEx93.Location = New System.Drawing.Point(22, 1486)
        Me.LabelEx93.Name = "LabelEx93"
        Me.LabelEx93.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx93.TabIndex = 1628
        Me.LabelEx93.Text = " 43"
        Me.LabelEx93.Value = " 43"
        '
        'LabelEx94
        '
        Me.LabelEx94.AutoSize = True
        Me.LabelEx94.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx94.Group = Nothing
        Me.LabelEx94.GuideText = Nothing
        Me.LabelEx94.Location = New System.Drawing.Point(22, 1538)
        Me.LabelEx94.Name = "LabelEx94"
        Me.LabelEx94.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx94.TabIndex = 1629
        Me.LabelEx94.Text = " 44"
        Me.LabelEx94.Value = " 44"
        '
        'LabelEx96
        '
        Me.LabelEx96.AutoSize = True
        Me.LabelEx96.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx96.Group = Nothing
        Me.LabelEx96.GuideText = Nothing
        Me.LabelEx96.Location = New System.Drawing.Point(22, 1591)
        Me.LabelEx96.Name = "LabelEx96"
        Me.LabelEx96.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx96.TabIndex = 1630
        Me.LabelEx96.Text = " 45"
        Me.LabelEx96.Value = " 45"
        '
        'LabelEx98
        '
        Me.LabelEx98.AutoSize = True
        Me.LabelEx98.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx98.Group = Nothing
        Me.LabelEx98.GuideText = Nothing
        Me.LabelEx98.Location = New System.Drawing.Point(22, 1643)
        Me.LabelEx98.Name = "LabelEx98"
        Me.LabelEx98.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx98.TabIndex = 1631
        Me.LabelEx98.Text = " 46"
        Me.LabelEx98.Value = " 46"
        '
        'LabelEx99
        '
        Me.LabelEx99.AutoSize = True
        Me.LabelEx99.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx99.Group = Nothing
        Me.LabelEx99.GuideText = Nothing
        Me.LabelEx99.Location = New System.Drawing.Point(22, 1683)
        Me.LabelEx99.Name = "LabelEx99"
        Me.LabelEx99.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx99.TabIndex = 1632
        Me.LabelEx99.Text = " 47"
        Me.LabelEx99.Value = " 47"
        '
        'LabelEx102
        '
        Me.LabelEx102.AutoSize = True
        Me.LabelEx102.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx102.Group = Nothing
        Me.LabelEx102.GuideText = Nothing
        Me.LabelEx102.Location = New System.Drawing.Point(22, 1716)
        Me.LabelEx102.Name = "LabelEx102"
        Me.LabelEx102.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx102.TabIndex = 1633
        Me.LabelEx102.Text = " 48"
        Me.LabelEx102.Value = " 48"
        '
        'LabelEx103
        '
        Me.LabelEx103.AutoSize = True
        Me.LabelEx103.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx103.Group = Nothing
        Me.LabelEx103.GuideText = Nothing
        Me.LabelEx103.Location = New System.Drawing.Point(22, 1748)
        Me.LabelEx103.Name = "LabelEx103"
        Me.LabelEx103.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx103.TabIndex = 1634
        Me.LabelEx103.Text = " 49"
        Me.LabelEx103.Value = " 49"
        '
        'LabelEx105
        '
        Me.LabelEx105.AutoSize = True
        Me.LabelEx105.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx105.Group = Nothing
        Me.LabelEx105.GuideText = Nothing
        Me.LabelEx105.Location = New System.Drawing.Point(22, 1780)
        Me.LabelEx105.Name = "LabelEx105"
        Me.LabelEx105.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx105.TabIndex = 1635
        Me.LabelEx105.Text = " 50"
        Me.LabelEx105.Value = " 50"
        '
        'LabelEx107
        '
        Me.LabelEx107.AutoSize = True
        Me.LabelEx107.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx107.Group = Nothing
        Me.LabelEx107.GuideText = Nothing
        Me.LabelEx107.Location = New System.Drawing.Point(22, 1813)
        Me.LabelEx107.Name = "LabelEx107"
        Me.LabelEx107.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx107.TabIndex = 1636
        Me.LabelEx107.Text = " 51"
        Me.LabelEx107.Value = " 51"
        '
        'LabelEx108
        '
        Me.LabelEx108.AutoSize = True
        Me.LabelEx108.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx108.Group = Nothing
        Me.LabelEx108.GuideText = Nothing
        Me.LabelEx108.Location = New System.Drawing.Point(22, 1844)
        Me.LabelEx108.Name = "LabelEx108"
        Me.LabelEx108.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx108.TabIndex = 1637
        Me.LabelEx108.Text = " 52"
        Me.LabelEx108.Value = " 52"
        '
        'LabelEx109
        '
        Me.LabelEx109.AutoSize = True
        Me.LabelEx109.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx109.Group = Nothing
        Me.LabelEx109.GuideText = Nothing
        Me.LabelEx109.Location = New System.Drawing.Point(22, 1877)
        Me.LabelEx109.Name = "LabelEx109"
        Me.LabelEx109.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx109.TabIndex = 1638
        Me.LabelEx109.Text = " 53"
        Me.LabelEx109.Value = " 53"
        '
        'LabelEx110
        '
        Me.LabelEx110.AutoSize = True
        Me.LabelEx110.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx110.Group = Nothing
        Me.LabelEx110.GuideText = Nothing
        Me.LabelEx110.Location = New System.Drawing.Point(22, 1910)
        Me.LabelEx110.Name = "LabelEx110"
        Me.LabelEx110.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx110.TabIndex = 1639
        Me.LabelEx110.Text = " 54"
        Me.LabelEx110.Value = " 54"
        '
        'LabelEx112
        '
        Me.LabelEx112.AutoSize = True
        Me.LabelEx112.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx112.Group = Nothing
        Me.LabelEx112.GuideText = Nothing
        Me.LabelEx112.Location = New System.Drawing.Point(22, 1942)
        Me.LabelEx112.Name = "LabelEx112"
        Me.LabelEx112.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx112.TabIndex = 1640
        Me.LabelEx112.Text = " 55"
        Me.LabelEx112.Value = " 55"
        '
        'LabelEx113
        '
        Me.LabelEx113.AutoSize = True
        Me.LabelEx113.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx113.Group = Nothing
        Me.LabelEx113.GuideText = Nothing
        Me.LabelEx113.Location = New System.Drawing.Point(22, 1975)
        Me.LabelEx113.Name = "LabelEx113"
        Me.LabelEx113.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx113.TabIndex = 1641
        Me.LabelEx113.Text = " 56"
        Me.LabelEx113.Value = " 56"
        '
        'LabelEx115
        '
        Me.LabelEx115.AutoSize = True
        Me.LabelEx115.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx115.Group = Nothing
        Me.LabelEx115.GuideText = Nothing
        Me.LabelEx115.Location = New System.Drawing.Point(22, 2007)
        Me.LabelEx115.Name = "LabelEx115"
        Me.LabelEx115.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx115.TabIndex = 1642
        Me.LabelEx115.Text = " 57"
        Me.LabelEx115.Value = " 57"
        '
        'LabelEx116
        '
        Me.LabelEx116.AutoSize = True
        Me.LabelEx116.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx116.Group = Nothing
        Me.LabelEx116.GuideText = Nothing
        Me.LabelEx116.Location = New System.Drawing.Point(22, 2049)
        Me.LabelEx116.Name = "LabelEx116"
        Me.LabelEx116.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx116.TabIndex = 1643
        Me.LabelEx116.Text = " 58"
        Me.LabelEx116.Value = " 58"
        '
        'LabelEx118
        '
        Me.LabelEx118.AutoSize = True
        Me.LabelEx118.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx118.Group = Nothing
        Me.LabelEx118.GuideText = Nothing
        Me.LabelEx118.Location = New System.Drawing.Point(22, 2100)
        Me.LabelEx118.Name = "LabelEx118"
        Me.LabelEx118.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx118.TabIndex = 1644
        Me.LabelEx118.Text = " 59"
        Me.LabelEx118.Value = " 59"
        '
        'LabelEx121
        '
        Me.LabelEx121.AutoSize = True
        Me.LabelEx121.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx121.Group = Nothing
        Me.LabelEx121.GuideText = Nothing
        Me.LabelEx121.Location = New System.Drawing.Point(22, 2150)
        Me.LabelEx121.Name = "LabelEx121"
        Me.LabelEx121.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx121.TabIndex = 1645
        Me.LabelEx121.Text = " 60"
        Me.LabelEx121.Value = " 60"
        '
        'LabelEx124
        '
        Me.LabelEx124.AutoSize = True
        Me.LabelEx124.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx124.Group = Nothing
        Me.LabelEx124.GuideText = Nothing
        Me.LabelEx124.Location = New System.Drawing.Point(22, 2201)
        Me.LabelEx124.Name = "LabelEx124"
        Me.LabelEx124.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx124.TabIndex = 1646
        Me.LabelEx124.Text = " 61"
        Me.LabelEx124.Value = " 61"
        '
        'LabelEx125
        '
        Me.LabelEx125.AutoSize = True
        Me.LabelEx125.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx125.Group = Nothing
        Me.LabelEx125.GuideText = Nothing
        Me.LabelEx125.Location = New System.Drawing.Point(22, 2253)
        Me.LabelEx125.Name = "LabelEx125"
        Me.LabelEx125.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx125.TabIndex = 1647
        Me.LabelEx125.Text = " 62"
        Me.LabelEx125.Value = " 62"
        '
        'LabelEx126
        '
        Me.LabelEx126.AutoSize = True
        Me.LabelEx126.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx126.Group = Nothing
        Me.LabelEx126.GuideText = Nothing
        Me.LabelEx126.Location = New System.Drawing.Point(22, 2293)
        Me.LabelEx126.Name = "LabelEx126"
        Me.LabelEx126.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx126.TabIndex = 1648
        Me.LabelEx126.Text = " 63"
        Me.LabelEx126.Value = " 63"
        '
        'LabelEx127
        '
        Me.LabelEx127.AutoSize = True
        Me.LabelEx127.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx127.Group = Nothing
        Me.LabelEx127.GuideText = Nothing
        Me.LabelEx127.Location = New System.Drawing.Point(22, 2326)
        Me.LabelEx127.Name = "LabelEx127"
        Me.LabelEx127.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx127.TabIndex = 1649
        Me.LabelEx127.Text = " 64"
        Me.LabelEx127.Value = " 64"
        '
        'LabelEx128
        '
        Me.LabelEx128.AutoSize = True
        Me.LabelEx128.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx128.Group = Nothing
        Me.LabelEx128.GuideText = Nothing
        Me.LabelEx128.Location = New System.Drawing.Point(22, 2356)
        Me.LabelEx128.Name = "LabelEx128"
        Me.LabelEx128.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx128.TabIndex = 1650
        Me.LabelEx128.Text = " 65"
        Me.LabelEx128.Value = " 65"
        '
        'LabelEx129
        '
        Me.LabelEx129.AutoSize = True
        Me.LabelEx129.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx129.Group = Nothing
        Me.LabelEx129.GuideText = Nothing
        Me.LabelEx129.Location = New System.Drawing.Point(22, 2388)
        Me.LabelEx129.Name = "LabelEx129"
    End Sub
End Class
