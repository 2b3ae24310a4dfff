Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        '
        'LabelEx129
        '
        Me.LabelEx129.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx129.TabIndex = 1651
        Me.LabelEx129.Text = " 66"
        Me.LabelEx129.Value = " 66"
        '
        'LabelEx130
        '
        Me.LabelEx130.AutoSize = True
        Me.LabelEx130.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx130.Group = Nothing
        Me.LabelEx130.GuideText = Nothing
        Me.LabelEx130.Location = New System.Drawing.Point(22, 2422)
        Me.LabelEx130.Name = "LabelEx130"
        Me.LabelEx130.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx130.TabIndex = 1652
        Me.LabelEx130.Text = " 67"
        Me.LabelEx130.Value = " 67"
        '
        'LabelEx131
        '
        Me.LabelEx131.AutoSize = True
        Me.LabelEx131.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx131.Group = Nothing
        Me.LabelEx131.GuideText = Nothing
        Me.LabelEx131.Location = New System.Drawing.Point(22, 2456)
        Me.LabelEx131.Name = "LabelEx131"
        Me.LabelEx131.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx131.TabIndex = 1653
        Me.LabelEx131.Text = " 68"
        Me.LabelEx131.Value = " 68"
        '
        'LabelEx132
        '
        Me.LabelEx132.AutoSize = True
        Me.LabelEx132.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx132.Group = Nothing
        Me.LabelEx132.GuideText = Nothing
        Me.LabelEx132.Location = New System.Drawing.Point(22, 2492)
        Me.LabelEx132.Name = "LabelEx132"
        Me.LabelEx132.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx132.TabIndex = 1654
        Me.LabelEx132.Text = " 69"
        Me.LabelEx132.Value = " 69"
        '
        'LabelEx133
        '
        Me.LabelEx133.AutoSize = True
        Me.LabelEx133.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx133.Group = Nothing
        Me.LabelEx133.GuideText = Nothing
        Me.LabelEx133.Location = New System.Drawing.Point(22, 2524)
        Me.LabelEx133.Name = "LabelEx133"
        Me.LabelEx133.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx133.TabIndex = 1655
        Me.LabelEx133.Text = " 70"
        Me.LabelEx133.Value = " 70"
        '
        'LabelEx134
        '
        Me.LabelEx134.AutoSize = True
        Me.LabelEx134.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx134.Group = Nothing
        Me.LabelEx134.GuideText = Nothing
        Me.LabelEx134.Location = New System.Drawing.Point(22, 2556)
        Me.LabelEx134.Name = "LabelEx134"
        Me.LabelEx134.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx134.TabIndex = 1656
        Me.LabelEx134.Text = " 71"
        Me.LabelEx134.Value = " 71"
        '
        'LabelEx135
        '
        Me.LabelEx135.AutoSize = True
        Me.LabelEx135.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx135.Group = Nothing
        Me.LabelEx135.GuideText = Nothing
        Me.LabelEx135.Location = New System.Drawing.Point(22, 2588)
        Me.LabelEx135.Name = "LabelEx135"
        Me.LabelEx135.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx135.TabIndex = 1657
        Me.LabelEx135.Text = " 72"
        Me.LabelEx135.Value = " 72"
        '
        'LabelEx136
        '
        Me.LabelEx136.AutoSize = True
        Me.LabelEx136.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx136.Group = Nothing
        Me.LabelEx136.GuideText = Nothing
        Me.LabelEx136.Location = New System.Drawing.Point(22, 2620)
        Me.LabelEx136.Name = "LabelEx136"
        Me.LabelEx136.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx136.TabIndex = 1658
        Me.LabelEx136.Text = " 73"
        Me.LabelEx136.Value = " 73"
        '
        'LabelEx137
        '
        Me.LabelEx137.AutoSize = True
        Me.LabelEx137.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx137.Group = Nothing
        Me.LabelEx137.GuideText = Nothing
        Me.LabelEx137.Location = New System.Drawing.Point(22, 2652)
        Me.LabelEx137.Name = "LabelEx137"
        Me.LabelEx137.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx137.TabIndex = 1659
        Me.LabelEx137.Text = " 74"
        Me.LabelEx137.Value = " 74"
        '
        'LabelEx138
        '
        Me.LabelEx138.AutoSize = True
        Me.LabelEx138.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx138.Group = Nothing
        Me.LabelEx138.GuideText = Nothing
        Me.LabelEx138.Location = New System.Drawing.Point(22, 2684)
        Me.LabelEx138.Name = "LabelEx138"
        Me.LabelEx138.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx138.TabIndex = 1660
        Me.LabelEx138.Text = " 75"
        Me.LabelEx138.Value = " 75"
        '
        'LabelEx139
        '
        Me.LabelEx139.AutoSize = True
        Me.LabelEx139.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx139.Group = Nothing
        Me.LabelEx139.GuideText = Nothing
        Me.LabelEx139.Location = New System.Drawing.Point(22, 2720)
        Me.LabelEx139.Name = "LabelEx139"
        Me.LabelEx139.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx139.TabIndex = 1661
        Me.LabelEx139.Text = " 76"
        Me.LabelEx139.Value = " 76"
        '
        'LabelEx140
        '
        Me.LabelEx140.AutoSize = True
        Me.LabelEx140.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx140.Group = Nothing
        Me.LabelEx140.GuideText = Nothing
        Me.LabelEx140.Location = New System.Drawing.Point(22, 2752)
        Me.LabelEx140.Name = "LabelEx140"
        Me.LabelEx140.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx140.TabIndex = 1662
        Me.LabelEx140.Text = " 77"
        Me.LabelEx140.Value = " 77"
        '
        'LabelEx143
        '
        Me.LabelEx143.AutoSize = True
        Me.LabelEx143.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx143.Group = Nothing
        Me.LabelEx143.GuideText = Nothing
        Me.LabelEx143.Location = New System.Drawing.Point(22, 2784)
        Me.LabelEx143.Name = "LabelEx143"
        Me.LabelEx143.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx143.TabIndex = 1663
        Me.LabelEx143.Text = " 78"
        Me.LabelEx143.Value = " 78"
        '
        'LabelEx144
        '
        Me.LabelEx144.AutoSize = True
        Me.LabelEx144.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx144.Group = Nothing
        Me.LabelEx144.GuideText = Nothing
        Me.LabelEx144.Location = New System.Drawing.Point(22, 2816)
        Me.LabelEx144.Name = "LabelEx144"
        Me.LabelEx144.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx144.TabIndex = 1664
        Me.LabelEx144.Text = " 79"
        Me.LabelEx144.Value = " 79"
        '
        'LabelEx145
        '
        Me.LabelEx145.AutoSize = True
        Me.LabelEx145.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx145.Group = Nothing
        Me.LabelEx145.GuideText = Nothing
        Me.LabelEx145.Location = New System.Drawing.Point(22, 2849)
        Me.LabelEx145.Name = "LabelEx145"
        Me.LabelEx145.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx145.TabIndex = 1665
        Me.LabelEx145.Text = " 80"
        Me.LabelEx145.Value = " 80"
        '
        'LabelEx146
        '
        Me.LabelEx146.AutoSize = True
        Me.LabelEx146.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx146.Group = Nothing
        Me.LabelEx146.GuideText = Nothing
        Me.LabelEx146.Location = New System.Drawing.Point(22, 2881)
        Me.LabelEx146.Name = "LabelEx146"
        Me.LabelEx146.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx146.TabIndex = 1666
        Me.LabelEx146.Text = " 81"
        Me.LabelEx146.Value = " 81"
        '
        'LabelEx148
        '
        Me.LabelEx148.AutoSize = True
        Me.LabelEx148.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx148.Group = Nothing
        Me.LabelEx148.GuideText = Nothing
        Me.LabelEx148.Location = New System.Drawing.Point(22, 2918)
        Me.LabelEx148.Name = "LabelEx148"
        Me.LabelEx148.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx148.TabIndex = 1667
        Me.LabelEx148.Text = " 82"
        Me.LabelEx148.Value = " 82"
        '
        'LabelEx151
        '
        Me.LabelEx151.AutoSize = True
        Me.LabelEx151.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx151.Group = Nothing
        Me.LabelEx151.GuideText = Nothing
        Me.LabelEx151.Location = New System.Drawing.Point(22, 2951)
        Me.LabelEx151.Name = "LabelEx151"
        Me.LabelEx151.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx151.TabIndex = 1668
        Me.LabelEx151.Text = " 83"
        Me.LabelEx151.Value = " 83"
        '
        'LabelEx152
        '
        Me.LabelEx152.AutoSize = True
        Me.LabelEx152.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx152.Group = Nothing
        Me.LabelEx152.GuideText = Nothing
        Me.LabelEx152.Location = New System.Drawing.Point(22, 2984)
        Me.LabelEx152.Name = "LabelEx152"
        Me.LabelEx152.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx152.TabIndex = 1669
        Me.LabelEx152.Text = " 84"
        Me.LabelEx152.Value = " 84"
        '
        'LabelEx153
        '
        Me.LabelEx153.AutoSize = True
        Me.LabelEx153.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx153.Group = Nothing
        Me.LabelEx153.GuideText = Nothing
        Me.LabelEx153.Location = New System.Drawing.Point(22, 3015)
        Me.LabelEx153.Name = "LabelEx153"
        Me.LabelEx153.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx153.TabIndex = 1670
        Me.LabelEx153.Text = " 85"
        Me.LabelEx153.Value = " 85"
        '
        'LabelEx154
        '
        Me.LabelEx154.AutoSize = True
        Me.LabelEx154.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx154.Group = Nothing
        Me.LabelEx154.GuideText = Nothing
        Me.LabelEx154.Location = New System.Drawing.Point(22, 3058)
        Me.LabelEx154.Name = "LabelEx154"
        Me.LabelEx154.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx154.TabIndex = 1671
        Me.LabelEx154.Text = " 86"
        Me.LabelEx154.Value = " 86"
        '
        'LabelEx156
        '
        Me.LabelEx156.AutoSize = True
        Me.LabelEx156.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx156.Group = Nothing
        Me.LabelEx156.GuideText = Nothing
        Me.LabelEx156.Location = New System.Drawing.Point(22, 3109)
        Me.LabelEx156.Name = "LabelEx156"
        Me.LabelEx156.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx156.TabIndex = 1672
        Me.LabelEx156.Text = " 87"
        Me.LabelEx156.Value = " 87"
        '
        'LabelEx157
        '
        Me.LabelEx157.AutoSize = True
        Me.LabelEx157.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx157.Group = Nothing
        Me.LabelEx157.GuideText = Nothing
        Me.LabelEx157.Location = New System.Drawing.Point(22, 3157)
        Me.LabelEx157.Name = "LabelEx157"
        Me.LabelEx157.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx157.TabIndex = 1673
        Me.LabelEx157.Text = " 88"
        Me.LabelEx157.Value = " 88"
        '
        'LabelEx158
        '
        Me.LabelEx158.AutoSize = True
        Me.LabelEx158.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx158.Group = Nothing
        Me.LabelEx158.GuideText = Nothing
        Me.LabelEx158.Location = New System.Drawing.Point(22, 3210)
        Me.LabelEx158.Name = "LabelEx158"
        Me.LabelEx158.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx158.TabIndex = 1674
        Me.LabelEx158.Text = " 89"
        Me.LabelEx158.Value = " 89"
        '
        'LabelEx162
        '
        Me.LabelEx162.AutoSize = True
        Me.LabelEx162.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx162.Group = Nothing
        Me.LabelEx162.GuideText = Nothing
        Me.LabelEx162.Location = New System.Drawing.Point(22, 3261)
        Me.LabelEx162.Name = "LabelEx162"
        Me.LabelEx162.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx162.TabIndex = 1675
        Me.LabelEx162.Text = " 90"
        Me.LabelEx162.Value = " 90"
        '
        'LabelEx164
        '
        Me.LabelEx164.AutoSize = True
        Me.LabelEx164.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx164.Group = Nothing
        Me.LabelEx164.GuideText = Nothing
        Me.LabelEx164.Location = New System.Drawing.Point(22, 3311)
        Me.LabelEx164.Name = "LabelEx164"
        Me.LabelEx164.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx164.TabIndex = 1676
        Me.LabelEx164.Text = " 91"
        Me.LabelEx164.Value = " 91"
        '
        'LabelEx165
        '
        Me.LabelEx165.AutoSize = True
        Me.LabelEx165.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx165.Group = Nothing
        Me.LabelEx165.GuideText = Nothing
        Me.LabelEx165.Location = New System.Drawing.Point(22, 3362)
        Me.LabelEx165.Name = "LabelEx165"
        Me.LabelEx165.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx165.TabIndex = 1677
        Me.LabelEx165.Text = " 92"
        Me.LabelEx165.Value = " 92"
        '
        'LabelEx166
        '
        Me.LabelEx166.AutoSize = True
        Me.LabelEx166.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx166.Group = Nothing
        Me.LabelEx166.GuideText = Nothing
        Me.LabelEx166.Location = New System.Drawing.Point(22, 3414)
        Me.LabelEx166.Name = "LabelEx166"
        Me.LabelEx166.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx166.TabIndex = 1678
        Me.LabelEx166.Text = " 93"
        Me.LabelEx166.Value = " 93"
        '
        'LabelEx167
        '
        Me.LabelEx167.AutoSize = True
        Me.LabelEx167.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx167.Group = Nothing
        Me.LabelEx167.GuideText = Nothing
        Me.LabelEx167.Location = New System.Drawing.Point(22, 3467)
        Me.LabelEx167.Name = "LabelEx167"
        Me.LabelEx167.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx167.TabIndex = 1679
        Me.LabelEx167.Text = " 94"
        Me.LabelEx167.Value = " 94"
        '
        'LabelEx168
        '
        Me.LabelEx168.AutoSize = True
        Me.LabelEx168.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx168.Group = Nothing
        Me.LabelEx168.GuideText = Nothing
        Me.LabelEx168.Location = New System.Drawing.Point(22, 3519)
        Me.LabelEx168.Name = "LabelEx168"
        Me.LabelEx168.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx168.TabIndex = 1680
        Me.LabelEx168.Text = " 95"
        Me.LabelEx168.Value = " 95"
        '
        'LabelEx169
        '
        Me.LabelEx169.AutoSize = True
        Me.LabelEx169.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx169.Group = Nothing
        Me.LabelEx169.GuideText = Nothing
        Me.LabelEx169.Location = New System.Drawing.Point(22, 3570)
        Me.LabelEx169.Name = "LabelEx169"
        Me.LabelEx169.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx169.TabIndex = 1681
        Me.LabelEx169.Text = " 96"
        Me.LabelEx169.Value = " 96"
        '
        'LabelEx170
        '
        Me.LabelEx170.AutoSize = True
        Me.LabelEx170.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx170.Group = Nothing
        Me.LabelEx170.GuideText = Nothing
        Me.LabelEx170.Location = New System.Drawing.Point(22, 3621)
        Me.LabelEx170.Name = "LabelEx170"
        Me.LabelEx170.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx170.TabIndex = 1682
        Me.LabelEx170.Text = " 97"
        Me.LabelEx170.Value = " 97"
        '
        'LabelEx171
        '
        Me.LabelEx171.AutoSize = True
        Me.LabelEx171.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx171.Group = Nothing
        Me.LabelEx171.GuideText = Nothing
        Me.LabelEx171.Location = New System.Drawing.Point(22, 3663)
        Me.LabelEx171.Name = "LabelEx171"
        Me.LabelEx171.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx171.TabIndex = 1683
        Me.LabelEx171.Text = " 98"
        Me.LabelEx171.Value = " 98"
        '
        'LabelEx175
        '
        Me.LabelEx175.AutoSize = True
        Me.LabelEx175.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx175.Group = Nothing
        Me.LabelEx175.GuideText = Nothing
        Me.LabelEx175.Location = New System.Drawing.Point(22, 3696)
        Me.LabelEx175.Name = "LabelEx175"
        Me.LabelEx175.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx175.TabIndex = 1684
        Me.LabelEx175.Text = " 99"
        Me.LabelEx175.Value = " 99"
        '
        'LabelEx178
        '
        Me.LabelEx178.AutoSize = True
        Me.LabelEx178.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx178.Group = Nothing
        Me.LabelEx178.GuideText = Nothing
        Me.LabelEx178.Location = New System.Drawing.Point(22, 3730)
        Me.LabelEx178.Name = "LabelEx178"
        Me.LabelEx178.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx178.TabIndex = 1685
        Me.LabelEx178.Text = "100"
        Me.LabelEx178.Value = "100"
        '
        'LabelEx179
        '
        Me.LabelEx179.AutoSize = True
        Me.LabelEx179.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx179.Group = Nothing
        Me.LabelEx179.GuideText = Nothing
        Me.LabelEx179.Location = New System.Drawing.Point(22, 3764)
        Me.LabelEx179.Name = "LabelEx179"
        Me.LabelEx179.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx179.TabIndex = 1686
        Me.LabelEx179.Text = "101"
        Me.LabelEx179.Value = "101"
        '
        'LabelEx180
        '
        Me.LabelEx180.AutoSize = True
        Me.LabelEx180.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx180.Group = Nothing
        Me.LabelEx180.GuideText = Nothing
        Me.LabelEx180.Location = New System.Drawing.Point(22, 3799)
        Me.LabelEx180.Name = "LabelEx180"
        Me.LabelEx180.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx180.TabIndex = 1687
        Me.LabelEx180.Text = "102"
        Me.LabelEx180.Value = "102"
        '
        'LabelEx181
        '
        Me.LabelEx181.AutoSize = True
        Me.LabelEx181.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx181.Group = Nothing
        Me.LabelEx181.GuideText = Nothing
        Me.LabelEx181.Location = New System.Drawing.Point(22, 3831)
        Me.LabelEx181.Name = "LabelEx181"
        Me.LabelEx181.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx181.TabIndex = 1688
        Me.LabelEx181.Text = "103"
        Me.LabelEx181.Value = "103"
        '
        'LabelEx188
        '
        Me.LabelEx188.AutoSize = True
        Me.LabelEx188.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx188.Group = Nothing
        Me.LabelEx188.GuideText = Nothing
        Me.LabelEx188.Location = New System.Drawing.Point(22, 3865)
        Me.LabelEx188.Name = "LabelEx188"
        Me.LabelEx188.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx188.TabIndex = 1689
        Me.LabelEx188.Text = "104"
        Me.LabelEx188.Value = "104"
        '
        'LabelEx189
        '
        Me.LabelEx189.AutoSize = True
        Me.LabelEx189.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx189.Group = Nothing
        Me.LabelEx189.GuideText = Nothing
        Me.LabelEx189.Location = New System.Drawing.Point(22, 3898)
        Me.LabelEx189.Name = "LabelEx189"
        Me.LabelEx189.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx189.TabIndex = 1690
        Me.LabelEx189.Text = "105"
        Me.LabelEx189.Value = "105"
        '
        'LabelEx190
        '
        Me.LabelEx190.AutoSize = True
        Me.LabelEx190.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx190.Group = Nothing
        Me.LabelEx190.GuideText = Nothing
        Me.LabelEx190.Location = New System.Drawing.Point(22, 3930)
        Me.LabelEx190.Name = "LabelEx190"
        Me.LabelEx190.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx190.TabIndex = 1691
        Me.LabelEx190.Text = "106"
        Me.LabelEx190.Value = "106"
        '
        'LabelEx191
        '
        Me.LabelEx191.AutoSize = True
        Me.LabelEx191.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx191.Group = Nothing
        Me.LabelEx191.GuideText = Nothing
        Me.LabelEx191.Location = New System.Drawing.Point(22, 3971)
        Me.LabelEx191.Name = "LabelEx191"
        Me.LabelEx191.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx191.TabIndex = 1692
        Me.LabelEx191.Text = "107"
        Me.LabelEx191.Value = "107"
        '
        'LabelEx192
        '
        Me.LabelEx192.AutoSize = True
        Me.LabelEx192.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx192.Group = Nothing
        Me.LabelEx192.GuideText = Nothing
        Me.LabelEx192.Location = New System.Drawing.Point(22, 4014)
        Me.LabelEx192.Name = "LabelEx192"
        Me.LabelEx192.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx192.TabIndex = 1693
        Me.LabelEx192.Text = "108"
        Me.LabelEx192.Value = "108"
        '
        'LabelEx193
        '
        Me.LabelEx193.AutoSize = True
        Me.LabelEx193.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx193.Group = Nothing
        Me.LabelEx193.GuideText = Nothing
        Me.LabelEx193.Location = New System.Drawing.Point(22, 4047)
        Me.LabelEx193.Name = "LabelEx193"
        Me.LabelEx193.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx193.TabIndex = 1694
        Me.LabelEx193.Text = "109"
        Me.LabelEx193.Value = "109"
        '
        'LabelEx194
        '
        Me.LabelEx194.AutoSize = True
        Me.LabelEx194.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx194.Group = Nothing
        Me.LabelEx194.GuideText = Nothing
        Me.LabelEx194.Location = New System.Drawing.Point(22, 4078)
        Me.LabelEx194.Name = "LabelEx194"
        Me.LabelEx194.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx194.TabIndex = 1695
        Me.LabelEx194.Text = "110"
        Me.LabelEx194.Value = "110"
        '
        'LabelEx197
        '
        Me.LabelEx197.AutoSize = True
        Me.LabelEx197.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx197.Group = Nothing
        Me.LabelEx197.GuideText = Nothing
        Me.LabelEx197.Location = New System.Drawing.Point(22, 4110)
        Me.LabelEx197.Name = "LabelEx197"
        Me.LabelEx197.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx197.TabIndex = 1696
        Me.LabelEx197.Text = "111"
        Me.LabelEx197.Value = "111"
        '
        'LabelEx198
        '
        Me.LabelEx198.AutoSize = True
        Me.LabelEx198.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx198.Group = Nothing
        Me.LabelEx198.GuideText = Nothing
        Me.LabelEx198.Location = New System.Drawing.Point(22, 4142)
        Me.LabelEx198.Name = "LabelEx198"
        Me.LabelEx198.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx198.TabIndex = 1697
        Me.LabelEx198.Text = "112"
        Me.LabelEx198.Value = "112"
        '
        'LabelEx199
        '
        Me.LabelEx199.AutoSize = True
        Me.LabelEx199.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx199.Group = Nothing
        Me.LabelEx199.GuideText = Nothing
        Me.LabelEx199.Location = New System.Drawing.Point(22, 4173)
        Me.LabelEx199.Name = "LabelEx199"
        Me.LabelEx199.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx199.TabIndex = 1698
        Me.LabelEx199.Text = "113"
        Me.LabelEx199.Value = "113"
        '
        'LabelEx202
        '
        Me.LabelEx202.AutoSize = True
        Me.LabelEx202.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx202.Group = Nothing
        Me.LabelEx202.GuideText = Nothing
        Me.LabelEx202.Location = New System.Drawing.Point(22, 4205)
        Me.LabelEx202.Name = "LabelEx202"
        Me.LabelEx202.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx202.TabIndex = 1699
        Me.LabelEx202.Text = "114"
        Me.LabelEx202.Value = "114"
        '
        'LabelEx203
        '
        Me.LabelEx203.AutoSize = True
        Me.LabelEx203.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx203.Group = Nothing
        Me.LabelEx203.GuideText = Nothing
        Me.LabelEx203.Location = New System.Drawing.Point(22, 4237)
        Me.LabelEx203.Name = "LabelEx203"
        Me.LabelEx203.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx203.TabIndex = 1700
        Me.LabelEx203.Text = "115"
        Me.LabelEx203.Value = "115"
        '
        'LabelEx205
        '
        Me.LabelEx205.AutoSize = True
        Me.LabelEx205.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx205.Group = Nothing
        Me.LabelEx205.GuideText = Nothing
        Me.LabelEx205.Location = New System.Drawing.Point(22, 4269)
        Me.LabelEx205.Name = "LabelEx205"
        Me.LabelEx205.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx205.TabIndex = 1701
        Me.LabelEx205.Text = "116"
        Me.LabelEx205.Value = "116"
        '
        'LabelEx207
        '
        Me.LabelEx207.AutoSize = True
        Me.LabelEx207.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx207.Group = Nothing
        Me.LabelEx207.GuideText = Nothing
        Me.LabelEx207.Location = New System.Drawing.Point(22, 4301)
        Me.LabelEx207.Name = "LabelEx207"
        Me.LabelEx207.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx207.TabIndex = 1702
        Me.LabelEx207.Text = "117"
        Me.LabelEx207.Value = "117"
        '
        'LabelEx208
        '
        Me.LabelEx208.AutoSize = True
        Me.LabelEx208.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx208.Group = Nothing
        Me.LabelEx208.GuideText = Nothing
        Me.LabelEx208.Location = New System.Drawing.Point(22, 4334)
        Me.LabelEx208.Name = "LabelEx208"
        Me.LabelEx208.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx208.TabIndex = 1703
        Me.LabelEx208.Text = "118"
        Me.LabelEx208.Value = "118"
        '
        'LabelEx209
        '
        Me.LabelEx209.AutoSize = True
        Me.LabelEx209.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx209.Group = Nothing
        Me.LabelEx209.GuideText = Nothing
        Me.LabelEx209.Location = New System.Drawing.Point(22, 4365)
        Me.LabelEx209.Name = "LabelEx209"
        Me.LabelEx209.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx209.TabIndex = 1704
        Me.LabelEx209.Text = "119"
        Me.LabelEx209.Value = "119"
        '
        'LabelEx211
        '
        Me.LabelEx211.AutoSize = True
        Me.LabelEx211.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx211.Group = Nothing
    End Sub

End Class
