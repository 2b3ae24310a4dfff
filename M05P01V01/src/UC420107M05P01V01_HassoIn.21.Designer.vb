Partial Public Class UC420107M05P01V01_HassoIn
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        Me.LabelEx129.TabIndex = 1626
        Me.LabelEx129.Text = " 51"
        Me.LabelEx129.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx129.Value = " 51"
        '
        'LabelEx130
        '
        Me.LabelEx130.AutoSize = True
        Me.LabelEx130.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx130.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx130.GuideText = Nothing
        Me.LabelEx130.Location = New System.Drawing.Point(32, 1936)
        Me.LabelEx130.Name = "LabelEx130"
        Me.LabelEx130.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx130.TabIndex = 1627
        Me.LabelEx130.Text = " 52"
        Me.LabelEx130.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx130.Value = " 52"
        '
        'LabelEx132
        '
        Me.LabelEx132.AutoSize = True
        Me.LabelEx132.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx132.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx132.GuideText = Nothing
        Me.LabelEx132.Location = New System.Drawing.Point(32, 1976)
        Me.LabelEx132.Name = "LabelEx132"
        Me.LabelEx132.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx132.TabIndex = 1628
        Me.LabelEx132.Text = " 53"
        Me.LabelEx132.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx132.Value = " 53"
        '
        'LabelEx133
        '
        Me.LabelEx133.AutoSize = True
        Me.LabelEx133.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx133.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx133.GuideText = Nothing
        Me.LabelEx133.Location = New System.Drawing.Point(32, 2017)
        Me.LabelEx133.Name = "LabelEx133"
        Me.LabelEx133.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx133.TabIndex = 1629
        Me.LabelEx133.Text = " 54"
        Me.LabelEx133.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx133.Value = " 54"
        '
        'LabelEx134
        '
        Me.LabelEx134.AutoSize = True
        Me.LabelEx134.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx134.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx134.GuideText = Nothing
        Me.LabelEx134.Location = New System.Drawing.Point(32, 2049)
        Me.LabelEx134.Name = "LabelEx134"
        Me.LabelEx134.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx134.TabIndex = 1630
        Me.LabelEx134.Text = " 55"
        Me.LabelEx134.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx134.Value = " 55"
        '
        'LabelEx135
        '
        Me.LabelEx135.AutoSize = True
        Me.LabelEx135.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx135.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx135.GuideText = Nothing
        Me.LabelEx135.Location = New System.Drawing.Point(32, 2081)
        Me.LabelEx135.Name = "LabelEx135"
        Me.LabelEx135.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx135.TabIndex = 1631
        Me.LabelEx135.Text = " 56"
        Me.LabelEx135.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx135.Value = " 56"
        '
        'LabelEx136
        '
        Me.LabelEx136.AutoSize = True
        Me.LabelEx136.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx136.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx136.GuideText = Nothing
        Me.LabelEx136.Location = New System.Drawing.Point(32, 2112)
        Me.LabelEx136.Name = "LabelEx136"
        Me.LabelEx136.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx136.TabIndex = 1632
        Me.LabelEx136.Text = " 57"
        Me.LabelEx136.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx136.Value = " 57"
        '
        'LabelEx137
        '
        Me.LabelEx137.AutoSize = True
        Me.LabelEx137.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx137.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx137.GuideText = Nothing
        Me.LabelEx137.Location = New System.Drawing.Point(32, 2144)
        Me.LabelEx137.Name = "LabelEx137"
        Me.LabelEx137.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx137.TabIndex = 1633
        Me.LabelEx137.Text = " 58"
        Me.LabelEx137.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx137.Value = " 58"
        '
        'LabelEx138
        '
        Me.LabelEx138.AutoSize = True
        Me.LabelEx138.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx138.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx138.GuideText = Nothing
        Me.LabelEx138.Location = New System.Drawing.Point(32, 2176)
        Me.LabelEx138.Name = "LabelEx138"
        Me.LabelEx138.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx138.TabIndex = 1634
        Me.LabelEx138.Text = " 59"
        Me.LabelEx138.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx138.Value = " 59"
        '
        'LabelEx139
        '
        Me.LabelEx139.AutoSize = True
        Me.LabelEx139.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx139.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx139.GuideText = Nothing
        Me.LabelEx139.Location = New System.Drawing.Point(32, 2208)
        Me.LabelEx139.Name = "LabelEx139"
        Me.LabelEx139.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx139.TabIndex = 1635
        Me.LabelEx139.Text = " 60"
        Me.LabelEx139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx139.Value = " 60"
        '
        'LabelEx140
        '
        Me.LabelEx140.AutoSize = True
        Me.LabelEx140.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx140.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx140.GuideText = Nothing
        Me.LabelEx140.Location = New System.Drawing.Point(32, 2239)
        Me.LabelEx140.Name = "LabelEx140"
        Me.LabelEx140.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx140.TabIndex = 1636
        Me.LabelEx140.Text = " 61"
        Me.LabelEx140.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx140.Value = " 61"
        '
        'LabelEx143
        '
        Me.LabelEx143.AutoSize = True
        Me.LabelEx143.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx143.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx143.GuideText = Nothing
        Me.LabelEx143.Location = New System.Drawing.Point(32, 2273)
        Me.LabelEx143.Name = "LabelEx143"
        Me.LabelEx143.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx143.TabIndex = 1637
        Me.LabelEx143.Text = " 62"
        Me.LabelEx143.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx143.Value = " 62"
        '
        'LabelEx144
        '
        Me.LabelEx144.AutoSize = True
        Me.LabelEx144.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx144.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx144.GuideText = Nothing
        Me.LabelEx144.Location = New System.Drawing.Point(32, 2304)
        Me.LabelEx144.Name = "LabelEx144"
        Me.LabelEx144.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx144.TabIndex = 1638
        Me.LabelEx144.Text = " 63"
        Me.LabelEx144.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx144.Value = " 63"
        '
        'LabelEx145
        '
        Me.LabelEx145.AutoSize = True
        Me.LabelEx145.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx145.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx145.GuideText = Nothing
        Me.LabelEx145.Location = New System.Drawing.Point(32, 2334)
        Me.LabelEx145.Name = "LabelEx145"
        Me.LabelEx145.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx145.TabIndex = 1639
        Me.LabelEx145.Text = " 64"
        Me.LabelEx145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx145.Value = " 64"
        '
        'LabelEx146
        '
        Me.LabelEx146.AutoSize = True
        Me.LabelEx146.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx146.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx146.GuideText = Nothing
        Me.LabelEx146.Location = New System.Drawing.Point(32, 2367)
        Me.LabelEx146.Name = "LabelEx146"
        Me.LabelEx146.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx146.TabIndex = 1640
        Me.LabelEx146.Text = " 65"
        Me.LabelEx146.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx146.Value = " 65"
        '
        'LabelEx147
        '
        Me.LabelEx147.AutoSize = True
        Me.LabelEx147.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx147.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx147.GuideText = Nothing
        Me.LabelEx147.Location = New System.Drawing.Point(32, 2395)
        Me.LabelEx147.Name = "LabelEx147"
        Me.LabelEx147.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx147.TabIndex = 1641
        Me.LabelEx147.Text = " 66"
        Me.LabelEx147.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx147.Value = " 66"
        '
        'LabelEx148
        '
        Me.LabelEx148.AutoSize = True
        Me.LabelEx148.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx148.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx148.GuideText = Nothing
        Me.LabelEx148.Location = New System.Drawing.Point(32, 2428)
        Me.LabelEx148.Name = "LabelEx148"
        Me.LabelEx148.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx148.TabIndex = 1642
        Me.LabelEx148.Text = " 67"
        Me.LabelEx148.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx148.Value = " 67"
        '
        'LabelEx150
        '
        Me.LabelEx150.AutoSize = True
        Me.LabelEx150.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx150.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx150.GuideText = Nothing
        Me.LabelEx150.Location = New System.Drawing.Point(32, 2463)
        Me.LabelEx150.Name = "LabelEx150"
        Me.LabelEx150.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx150.TabIndex = 1643
        Me.LabelEx150.Text = " 68"
        Me.LabelEx150.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx150.Value = " 68"
        '
        'LabelEx151
        '
        Me.LabelEx151.AutoSize = True
        Me.LabelEx151.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx151.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx151.GuideText = Nothing
        Me.LabelEx151.Location = New System.Drawing.Point(32, 2500)
        Me.LabelEx151.Name = "LabelEx151"
        Me.LabelEx151.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx151.TabIndex = 1644
        Me.LabelEx151.Text = " 69"
        Me.LabelEx151.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx151.Value = " 69"
        '
        'LabelEx152
        '
        Me.LabelEx152.AutoSize = True
        Me.LabelEx152.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx152.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx152.GuideText = Nothing
        Me.LabelEx152.Location = New System.Drawing.Point(32, 2532)
        Me.LabelEx152.Name = "LabelEx152"
        Me.LabelEx152.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx152.TabIndex = 1645
        Me.LabelEx152.Text = " 70"
        Me.LabelEx152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx152.Value = " 70"
        '
        'LabelEx153
        '
        Me.LabelEx153.AutoSize = True
        Me.LabelEx153.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx153.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx153.GuideText = Nothing
        Me.LabelEx153.Location = New System.Drawing.Point(32, 2565)
        Me.LabelEx153.Name = "LabelEx153"
        Me.LabelEx153.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx153.TabIndex = 1646
        Me.LabelEx153.Text = " 71"
        Me.LabelEx153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx153.Value = " 71"
        '
        'LabelEx154
        '
        Me.LabelEx154.AutoSize = True
        Me.LabelEx154.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx154.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx154.GuideText = Nothing
        Me.LabelEx154.Location = New System.Drawing.Point(32, 2596)
        Me.LabelEx154.Name = "LabelEx154"
        Me.LabelEx154.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx154.TabIndex = 1647
        Me.LabelEx154.Text = " 72"
        Me.LabelEx154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx154.Value = " 72"
        '
        'LabelEx156
        '
        Me.LabelEx156.AutoSize = True
        Me.LabelEx156.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx156.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx156.GuideText = Nothing
        Me.LabelEx156.Location = New System.Drawing.Point(32, 2627)
        Me.LabelEx156.Name = "LabelEx156"
        Me.LabelEx156.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx156.TabIndex = 1648
        Me.LabelEx156.Text = " 73"
        Me.LabelEx156.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx156.Value = " 73"
        '
        'LabelEx157
        '
        Me.LabelEx157.AutoSize = True
        Me.LabelEx157.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx157.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx157.GuideText = Nothing
        Me.LabelEx157.Location = New System.Drawing.Point(32, 2661)
        Me.LabelEx157.Name = "LabelEx157"
        Me.LabelEx157.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx157.TabIndex = 1649
        Me.LabelEx157.Text = " 74"
        Me.LabelEx157.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx157.Value = " 74"
        '
        'LabelEx158
        '
        Me.LabelEx158.AutoSize = True
        Me.LabelEx158.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx158.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx158.GuideText = Nothing
        Me.LabelEx158.Location = New System.Drawing.Point(32, 2692)
        Me.LabelEx158.Name = "LabelEx158"
        Me.LabelEx158.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx158.TabIndex = 1650
        Me.LabelEx158.Text = " 75"
        Me.LabelEx158.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx158.Value = " 75"
        '
        'LabelEx162
        '
        Me.LabelEx162.AutoSize = True
        Me.LabelEx162.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx162.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx162.GuideText = Nothing
        Me.LabelEx162.Location = New System.Drawing.Point(32, 2724)
        Me.LabelEx162.Name = "LabelEx162"
        Me.LabelEx162.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx162.TabIndex = 1651
        Me.LabelEx162.Text = " 76"
        Me.LabelEx162.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx162.Value = " 76"
        '
        'LabelEx164
        '
        Me.LabelEx164.AutoSize = True
        Me.LabelEx164.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx164.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx164.GuideText = Nothing
        Me.LabelEx164.Location = New System.Drawing.Point(32, 2766)
        Me.LabelEx164.Name = "LabelEx164"
        Me.LabelEx164.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx164.TabIndex = 1652
        Me.LabelEx164.Text = " 77"
        Me.LabelEx164.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx164.Value = " 77"
        '
        'LabelEx165
        '
        Me.LabelEx165.AutoSize = True
        Me.LabelEx165.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx165.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx165.GuideText = Nothing
        Me.LabelEx165.Location = New System.Drawing.Point(32, 2816)
        Me.LabelEx165.Name = "LabelEx165"
        Me.LabelEx165.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx165.TabIndex = 1653
        Me.LabelEx165.Text = " 78"
        Me.LabelEx165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx165.Value = " 78"
        '
        'LabelEx166
        '
        Me.LabelEx166.AutoSize = True
        Me.LabelEx166.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx166.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx166.GuideText = Nothing
        Me.LabelEx166.Location = New System.Drawing.Point(32, 2866)
        Me.LabelEx166.Name = "LabelEx166"
        Me.LabelEx166.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx166.TabIndex = 1654
        Me.LabelEx166.Text = " 79"
        Me.LabelEx166.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx166.Value = " 79"
        '
        'LabelEx167
        '
        Me.LabelEx167.AutoSize = True
        Me.LabelEx167.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx167.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx167.GuideText = Nothing
        Me.LabelEx167.Location = New System.Drawing.Point(32, 2918)
        Me.LabelEx167.Name = "LabelEx167"
        Me.LabelEx167.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx167.TabIndex = 1655
        Me.LabelEx167.Text = " 80"
        Me.LabelEx167.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx167.Value = " 80"
        '
        'LabelEx168
        '
        Me.LabelEx168.AutoSize = True
        Me.LabelEx168.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx168.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx168.GuideText = Nothing
        Me.LabelEx168.Location = New System.Drawing.Point(32, 2969)
        Me.LabelEx168.Name = "LabelEx168"
        Me.LabelEx168.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx168.TabIndex = 1656
        Me.LabelEx168.Text = " 81"
        Me.LabelEx168.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx168.Value = " 81"
        '
        'LabelEx169
        '
        Me.LabelEx169.AutoSize = True
        Me.LabelEx169.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx169.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx169.GuideText = Nothing
        Me.LabelEx169.Location = New System.Drawing.Point(32, 3020)
        Me.LabelEx169.Name = "LabelEx169"
        Me.LabelEx169.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx169.TabIndex = 1657
        Me.LabelEx169.Text = " 82"
        Me.LabelEx169.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx169.Value = " 82"
        '
        'LabelEx170
        '
        Me.LabelEx170.AutoSize = True
        Me.LabelEx170.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx170.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx170.GuideText = Nothing
        Me.LabelEx170.Location = New System.Drawing.Point(32, 3073)
        Me.LabelEx170.Name = "LabelEx170"
        Me.LabelEx170.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx170.TabIndex = 1658
        Me.LabelEx170.Text = " 83"
        Me.LabelEx170.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx170.Value = " 83"
        '
        'LabelEx171
        '
        Me.LabelEx171.AutoSize = True
        Me.LabelEx171.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx171.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx171.GuideText = Nothing
        Me.LabelEx171.Location = New System.Drawing.Point(32, 3123)
        Me.LabelEx171.Name = "LabelEx171"
        Me.LabelEx171.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx171.TabIndex = 1659
        Me.LabelEx171.Text = " 84"
        Me.LabelEx171.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx171.Value = " 84"
        '
        'LabelEx175
        '
        Me.LabelEx175.AutoSize = True
        Me.LabelEx175.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx175.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx175.GuideText = Nothing
        Me.LabelEx175.Location = New System.Drawing.Point(32, 3175)
        Me.LabelEx175.Name = "LabelEx175"
        Me.LabelEx175.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx175.TabIndex = 1660
        Me.LabelEx175.Text = " 85"
        Me.LabelEx175.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx175.Value = " 85"
        '
        'LabelEx178
        '
        Me.LabelEx178.AutoSize = True
        Me.LabelEx178.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx178.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx178.GuideText = Nothing
        Me.LabelEx178.Location = New System.Drawing.Point(32, 3226)
        Me.LabelEx178.Name = "LabelEx178"
        Me.LabelEx178.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx178.TabIndex = 1661
        Me.LabelEx178.Text = " 86"
        Me.LabelEx178.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx178.Value = " 86"
        '
        'LabelEx179
        '
        Me.LabelEx179.AutoSize = True
        Me.LabelEx179.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx179.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx179.GuideText = Nothing
        Me.LabelEx179.Location = New System.Drawing.Point(32, 3277)
        Me.LabelEx179.Name = "LabelEx179"
        Me.LabelEx179.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx179.TabIndex = 1662
        Me.LabelEx179.Text = " 87"
        Me.LabelEx179.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx179.Value = " 87"
        '
        'LabelEx180
        '
        Me.LabelEx180.AutoSize = True
        Me.LabelEx180.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx180.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx180.GuideText = Nothing
        Me.LabelEx180.Location = New System.Drawing.Point(32, 3326)
        Me.LabelEx180.Name = "LabelEx180"
        Me.LabelEx180.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx180.TabIndex = 1663
        Me.LabelEx180.Text = " 88"
        Me.LabelEx180.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx180.Value = " 88"
        '
        'LabelEx181
        '
        Me.LabelEx181.AutoSize = True
        Me.LabelEx181.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx181.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx181.GuideText = Nothing
        Me.LabelEx181.Location = New System.Drawing.Point(32, 3370)
        Me.LabelEx181.Name = "LabelEx181"
        Me.LabelEx181.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx181.TabIndex = 1664
        Me.LabelEx181.Text = " 89"
        Me.LabelEx181.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx181.Value = " 89"
        '
        'LabelEx188
        '
        Me.LabelEx188.AutoSize = True
        Me.LabelEx188.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx188.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx188.GuideText = Nothing
        Me.LabelEx188.Location = New System.Drawing.Point(32, 3401)
        Me.LabelEx188.Name = "LabelEx188"
        Me.LabelEx188.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx188.TabIndex = 1665
        Me.LabelEx188.Text = " 90"
        Me.LabelEx188.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx188.Value = " 90"
        '
        'LabelEx189
        '
        Me.LabelEx189.AutoSize = True
        Me.LabelEx189.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx189.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx189.GuideText = Nothing
        Me.LabelEx189.Location = New System.Drawing.Point(32, 3435)
        Me.LabelEx189.Name = "LabelEx189"
        Me.LabelEx189.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx189.TabIndex = 1666
        Me.LabelEx189.Text = " 91"
        Me.LabelEx189.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx189.Value = " 91"
        '
        'LabelEx190
        '
        Me.LabelEx190.AutoSize = True
        Me.LabelEx190.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx190.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx190.GuideText = Nothing
        Me.LabelEx190.Location = New System.Drawing.Point(32, 3471)
        Me.LabelEx190.Name = "LabelEx190"
        Me.LabelEx190.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx190.TabIndex = 1667
        Me.LabelEx190.Text = " 92"
        Me.LabelEx190.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx190.Value = " 92"
        '
        'LabelEx191
        '
        Me.LabelEx191.AutoSize = True
        Me.LabelEx191.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx191.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx191.GuideText = Nothing
        Me.LabelEx191.Location = New System.Drawing.Point(32, 3504)
        Me.LabelEx191.Name = "LabelEx191"
        Me.LabelEx191.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx191.TabIndex = 1668
        Me.LabelEx191.Text = " 93"
        Me.LabelEx191.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx191.Value = " 93"
        '
        'LabelEx192
        '
        Me.LabelEx192.AutoSize = True
        Me.LabelEx192.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx192.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx192.GuideText = Nothing
        Me.LabelEx192.Location = New System.Drawing.Point(32, 3538)
        Me.LabelEx192.Name = "LabelEx192"
        Me.LabelEx192.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx192.TabIndex = 1669
        Me.LabelEx192.Text = " 94"
        Me.LabelEx192.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx192.Value = " 94"
        '
        'LabelEx193
        '
        Me.LabelEx193.AutoSize = True
        Me.LabelEx193.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx193.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx193.GuideText = Nothing
        Me.LabelEx193.Location = New System.Drawing.Point(32, 3569)
        Me.LabelEx193.Name = "LabelEx193"
        Me.LabelEx193.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx193.TabIndex = 1670
        Me.LabelEx193.Text = " 95"
        Me.LabelEx193.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx193.Value = " 95"
        '
        'LabelEx194
        '
        Me.LabelEx194.AutoSize = True
        Me.LabelEx194.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx194.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx194.GuideText = Nothing
        Me.LabelEx194.Location = New System.Drawing.Point(32, 3601)
        Me.LabelEx194.Name = "LabelEx194"
        Me.LabelEx194.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx194.TabIndex = 1671
        Me.LabelEx194.Text = " 96"
        Me.LabelEx194.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx194.Value = " 96"
        '
        'LabelEx197
        '
        Me.LabelEx197.AutoSize = True
        Me.LabelEx197.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx197.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx197.GuideText = Nothing
        Me.LabelEx197.Location = New System.Drawing.Point(32, 3636)
        Me.LabelEx197.Name = "LabelEx197"
        Me.LabelEx197.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx197.TabIndex = 1672
        Me.LabelEx197.Text = " 97"
        Me.LabelEx197.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx197.Value = " 97"
        '
        'LabelEx198
        '
        Me.LabelEx198.AutoSize = True
        Me.LabelEx198.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx198.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx198.GuideText = Nothing
        Me.LabelEx198.Location = New System.Drawing.Point(32, 3667)
        Me.LabelEx198.Name = "LabelEx198"
        Me.LabelEx198.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx198.TabIndex = 1673
        Me.LabelEx198.Text = " 98"
        Me.LabelEx198.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx198.Value = " 98"
        '
        'LabelEx199
        '
        Me.LabelEx199.AutoSize = True
        Me.LabelEx199.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx199.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx199.GuideText = Nothing
        Me.LabelEx199.Location = New System.Drawing.Point(32, 3701)
        Me.LabelEx199.Name = "LabelEx199"
        Me.LabelEx199.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx199.TabIndex = 1674
        Me.LabelEx199.Text = " 99"
        Me.LabelEx199.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx199.Value = " 99"
        '
        'LabelEx200
        '
        Me.LabelEx200.AutoSize = True
        Me.LabelEx200.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx200.Group = Z01I01V01.Controls.GroupKey.None
    End Sub

End Class
