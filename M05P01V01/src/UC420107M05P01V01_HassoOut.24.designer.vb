Partial Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart27()
        '
        'LabelEx211
        '
        Me.LabelEx211.GuideText = Nothing
        Me.LabelEx211.Location = New System.Drawing.Point(22, 4398)
        Me.LabelEx211.Name = "LabelEx211"
        Me.LabelEx211.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx211.TabIndex = 1705
        Me.LabelEx211.Text = "120"
        Me.LabelEx211.Value = "120"
        '
        'LabelEx213
        '
        Me.LabelEx213.AutoSize = True
        Me.LabelEx213.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx213.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx213.GuideText = Nothing
        Me.LabelEx213.Location = New System.Drawing.Point(22, 4429)
        Me.LabelEx213.Name = "LabelEx213"
        Me.LabelEx213.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx213.TabIndex = 1706
        Me.LabelEx213.Text = "121"
        Me.LabelEx213.Value = "121"
        '
        'LabelEx214
        '
        Me.LabelEx214.AutoSize = True
        Me.LabelEx214.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx214.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx214.GuideText = Nothing
        Me.LabelEx214.Location = New System.Drawing.Point(22, 4461)
        Me.LabelEx214.Name = "LabelEx214"
        Me.LabelEx214.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx214.TabIndex = 1707
        Me.LabelEx214.Text = "122"
        Me.LabelEx214.Value = "122"
        '
        'LabelEx215
        '
        Me.LabelEx215.AutoSize = True
        Me.LabelEx215.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx215.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx215.GuideText = Nothing
        Me.LabelEx215.Location = New System.Drawing.Point(22, 4492)
        Me.LabelEx215.Name = "LabelEx215"
        Me.LabelEx215.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx215.TabIndex = 1708
        Me.LabelEx215.Text = "123"
        Me.LabelEx215.Value = "123"
        '
        'LabelEx216
        '
        Me.LabelEx216.AutoSize = True
        Me.LabelEx216.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx216.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx216.GuideText = Nothing
        Me.LabelEx216.Location = New System.Drawing.Point(22, 4521)
        Me.LabelEx216.Name = "LabelEx216"
        Me.LabelEx216.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx216.TabIndex = 1709
        Me.LabelEx216.Text = "124"
        Me.LabelEx216.Value = "124"
        '
        'LabelEx217
        '
        Me.LabelEx217.AutoSize = True
        Me.LabelEx217.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx217.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx217.GuideText = Nothing
        Me.LabelEx217.Location = New System.Drawing.Point(22, 4554)
        Me.LabelEx217.Name = "LabelEx217"
        Me.LabelEx217.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx217.TabIndex = 1710
        Me.LabelEx217.Text = "125"
        Me.LabelEx217.Value = "125"
        '
        'LabelEx218
        '
        Me.LabelEx218.AutoSize = True
        Me.LabelEx218.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx218.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx218.GuideText = Nothing
        Me.LabelEx218.Location = New System.Drawing.Point(22, 4586)
        Me.LabelEx218.Name = "LabelEx218"
        Me.LabelEx218.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx218.TabIndex = 1711
        Me.LabelEx218.Text = "126"
        Me.LabelEx218.Value = "126"
        '
        'LabelEx219
        '
        Me.LabelEx219.AutoSize = True
        Me.LabelEx219.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx219.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx219.GuideText = Nothing
        Me.LabelEx219.Location = New System.Drawing.Point(22, 4618)
        Me.LabelEx219.Name = "LabelEx219"
        Me.LabelEx219.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx219.TabIndex = 1712
        Me.LabelEx219.Text = "127"
        Me.LabelEx219.Value = "127"
        '
        'LabelEx220
        '
        Me.LabelEx220.AutoSize = True
        Me.LabelEx220.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx220.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx220.GuideText = Nothing
        Me.LabelEx220.Location = New System.Drawing.Point(22, 4649)
        Me.LabelEx220.Name = "LabelEx220"
        Me.LabelEx220.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx220.TabIndex = 1713
        Me.LabelEx220.Text = "128"
        Me.LabelEx220.Value = "128"
        '
        'LabelEx221
        '
        Me.LabelEx221.AutoSize = True
        Me.LabelEx221.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx221.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx221.GuideText = Nothing
        Me.LabelEx221.Location = New System.Drawing.Point(22, 4682)
        Me.LabelEx221.Name = "LabelEx221"
        Me.LabelEx221.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx221.TabIndex = 1714
        Me.LabelEx221.Text = "129"
        Me.LabelEx221.Value = "129"
        '
        'LabelEx222
        '
        Me.LabelEx222.AutoSize = True
        Me.LabelEx222.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx222.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx222.GuideText = Nothing
        Me.LabelEx222.Location = New System.Drawing.Point(22, 4712)
        Me.LabelEx222.Name = "LabelEx222"
        Me.LabelEx222.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx222.TabIndex = 1715
        Me.LabelEx222.Text = "130"
        Me.LabelEx222.Value = "130"
        '
        'LabelEx223
        '
        Me.LabelEx223.AutoSize = True
        Me.LabelEx223.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx223.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx223.GuideText = Nothing
        Me.LabelEx223.Location = New System.Drawing.Point(22, 4742)
        Me.LabelEx223.Name = "LabelEx223"
        Me.LabelEx223.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx223.TabIndex = 1716
        Me.LabelEx223.Text = "131"
        Me.LabelEx223.Value = "131"
        '
        'LabelEx224
        '
        Me.LabelEx224.AutoSize = True
        Me.LabelEx224.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx224.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx224.GuideText = Nothing
        Me.LabelEx224.Location = New System.Drawing.Point(22, 4774)
        Me.LabelEx224.Name = "LabelEx224"
        Me.LabelEx224.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx224.TabIndex = 1717
        Me.LabelEx224.Text = "132"
        Me.LabelEx224.Value = "132"
        '
        'LabelEx225
        '
        Me.LabelEx225.AutoSize = True
        Me.LabelEx225.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx225.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx225.GuideText = Nothing
        Me.LabelEx225.Location = New System.Drawing.Point(22, 4805)
        Me.LabelEx225.Name = "LabelEx225"
        Me.LabelEx225.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx225.TabIndex = 1718
        Me.LabelEx225.Text = "133"
        Me.LabelEx225.Value = "133"
        '
        'LabelEx229
        '
        Me.LabelEx229.AutoSize = True
        Me.LabelEx229.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx229.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx229.GuideText = Nothing
        Me.LabelEx229.Location = New System.Drawing.Point(22, 4838)
        Me.LabelEx229.Name = "LabelEx229"
        Me.LabelEx229.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx229.TabIndex = 1719
        Me.LabelEx229.Text = "134"
        Me.LabelEx229.Value = "134"
        '
        'LabelEx230
        '
        Me.LabelEx230.AutoSize = True
        Me.LabelEx230.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx230.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx230.GuideText = Nothing
        Me.LabelEx230.Location = New System.Drawing.Point(22, 4870)
        Me.LabelEx230.Name = "LabelEx230"
        Me.LabelEx230.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx230.TabIndex = 1720
        Me.LabelEx230.Text = "135"
        Me.LabelEx230.Value = "135"
        '
        'LabelEx231
        '
        Me.LabelEx231.AutoSize = True
        Me.LabelEx231.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx231.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx231.GuideText = Nothing
        Me.LabelEx231.Location = New System.Drawing.Point(22, 4902)
        Me.LabelEx231.Name = "LabelEx231"
        Me.LabelEx231.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx231.TabIndex = 1721
        Me.LabelEx231.Text = "136"
        Me.LabelEx231.Value = "136"
        '
        'LabelEx233
        '
        Me.LabelEx233.AutoSize = True
        Me.LabelEx233.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx233.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx233.GuideText = Nothing
        Me.LabelEx233.Location = New System.Drawing.Point(22, 4934)
        Me.LabelEx233.Name = "LabelEx233"
        Me.LabelEx233.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx233.TabIndex = 1722
        Me.LabelEx233.Text = "137"
        Me.LabelEx233.Value = "137"
        '
        'LabelEx240
        '
        Me.LabelEx240.AutoSize = True
        Me.LabelEx240.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx240.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx240.GuideText = Nothing
        Me.LabelEx240.Location = New System.Drawing.Point(22, 4966)
        Me.LabelEx240.Name = "LabelEx240"
        Me.LabelEx240.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx240.TabIndex = 1723
        Me.LabelEx240.Text = "138"
        Me.LabelEx240.Value = "138"
        '
        'LabelEx241
        '
        Me.LabelEx241.AutoSize = True
        Me.LabelEx241.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx241.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx241.GuideText = Nothing
        Me.LabelEx241.Location = New System.Drawing.Point(22, 4998)
        Me.LabelEx241.Name = "LabelEx241"
        Me.LabelEx241.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx241.TabIndex = 1724
        Me.LabelEx241.Text = "139"
        Me.LabelEx241.Value = "139"
        '
        'LabelEx242
        '
        Me.LabelEx242.AutoSize = True
        Me.LabelEx242.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx242.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx242.GuideText = Nothing
        Me.LabelEx242.Location = New System.Drawing.Point(22, 5031)
        Me.LabelEx242.Name = "LabelEx242"
        Me.LabelEx242.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx242.TabIndex = 1725
        Me.LabelEx242.Text = "140"
        Me.LabelEx242.Value = "140"
        '
        'LabelEx243
        '
        Me.LabelEx243.AutoSize = True
        Me.LabelEx243.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx243.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx243.GuideText = Nothing
        Me.LabelEx243.Location = New System.Drawing.Point(22, 5063)
        Me.LabelEx243.Name = "LabelEx243"
        Me.LabelEx243.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx243.TabIndex = 1726
        Me.LabelEx243.Text = "141"
        Me.LabelEx243.Value = "141"
        '
        'LabelEx244
        '
        Me.LabelEx244.AutoSize = True
        Me.LabelEx244.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx244.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx244.GuideText = Nothing
        Me.LabelEx244.Location = New System.Drawing.Point(22, 5095)
        Me.LabelEx244.Name = "LabelEx244"
        Me.LabelEx244.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx244.TabIndex = 1727
        Me.LabelEx244.Text = "142"
        Me.LabelEx244.Value = "142"
        '
        'LabelEx245
        '
        Me.LabelEx245.AutoSize = True
        Me.LabelEx245.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx245.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx245.GuideText = Nothing
        Me.LabelEx245.Location = New System.Drawing.Point(22, 5127)
        Me.LabelEx245.Name = "LabelEx245"
        Me.LabelEx245.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx245.TabIndex = 1728
        Me.LabelEx245.Text = "143"
        Me.LabelEx245.Value = "143"
        '
        'LabelEx249
        '
        Me.LabelEx249.AutoSize = True
        Me.LabelEx249.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx249.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx249.GuideText = Nothing
        Me.LabelEx249.Location = New System.Drawing.Point(22, 5160)
        Me.LabelEx249.Name = "LabelEx249"
        Me.LabelEx249.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx249.TabIndex = 1729
        Me.LabelEx249.Text = "144"
        Me.LabelEx249.Value = "144"
        '
        'LabelEx250
        '
        Me.LabelEx250.AutoSize = True
        Me.LabelEx250.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx250.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx250.GuideText = Nothing
        Me.LabelEx250.Location = New System.Drawing.Point(22, 5193)
        Me.LabelEx250.Name = "LabelEx250"
        Me.LabelEx250.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx250.TabIndex = 1730
        Me.LabelEx250.Text = "145"
        Me.LabelEx250.Value = "145"
        '
        'LabelEx251
        '
        Me.LabelEx251.AutoSize = True
        Me.LabelEx251.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx251.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx251.GuideText = Nothing
        Me.LabelEx251.Location = New System.Drawing.Point(22, 5228)
        Me.LabelEx251.Name = "LabelEx251"
        Me.LabelEx251.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx251.TabIndex = 1731
        Me.LabelEx251.Text = "146"
        Me.LabelEx251.Value = "146"
        '
        'LabelEx255
        '
        Me.LabelEx255.AutoSize = True
        Me.LabelEx255.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx255.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx255.GuideText = Nothing
        Me.LabelEx255.Location = New System.Drawing.Point(22, 5260)
        Me.LabelEx255.Name = "LabelEx255"
        Me.LabelEx255.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx255.TabIndex = 1732
        Me.LabelEx255.Text = "147"
        Me.LabelEx255.Value = "147"
        '
        'LabelEx256
        '
        Me.LabelEx256.AutoSize = True
        Me.LabelEx256.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx256.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx256.GuideText = Nothing
        Me.LabelEx256.Location = New System.Drawing.Point(22, 5293)
        Me.LabelEx256.Name = "LabelEx256"
        Me.LabelEx256.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx256.TabIndex = 1733
        Me.LabelEx256.Text = "148"
        Me.LabelEx256.Value = "148"
        '
        'LabelEx257
        '
        Me.LabelEx257.AutoSize = True
        Me.LabelEx257.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx257.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx257.GuideText = Nothing
        Me.LabelEx257.Location = New System.Drawing.Point(22, 5322)
        Me.LabelEx257.Name = "LabelEx257"
        Me.LabelEx257.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx257.TabIndex = 1734
        Me.LabelEx257.Text = "149"
        Me.LabelEx257.Value = "149"
        '
        'LabelEx259
        '
        Me.LabelEx259.AutoSize = True
        Me.LabelEx259.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx259.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx259.GuideText = Nothing
        Me.LabelEx259.Location = New System.Drawing.Point(22, 5354)
        Me.LabelEx259.Name = "LabelEx259"
        Me.LabelEx259.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx259.TabIndex = 1735
        Me.LabelEx259.Text = "150"
        Me.LabelEx259.Value = "150"
        '
        'LabelEx260
        '
        Me.LabelEx260.AutoSize = True
        Me.LabelEx260.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx260.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx260.GuideText = Nothing
        Me.LabelEx260.Location = New System.Drawing.Point(22, 5397)
        Me.LabelEx260.Name = "LabelEx260"
        Me.LabelEx260.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx260.TabIndex = 1736
        Me.LabelEx260.Text = "151"
        Me.LabelEx260.Value = "151"
        '
        'LabelEx261
        '
        Me.LabelEx261.AutoSize = True
        Me.LabelEx261.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx261.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx261.GuideText = Nothing
        Me.LabelEx261.Location = New System.Drawing.Point(22, 5437)
        Me.LabelEx261.Name = "LabelEx261"
        Me.LabelEx261.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx261.TabIndex = 1737
        Me.LabelEx261.Text = "152"
        Me.LabelEx261.Value = "152"
        '
        'LabelEx262
        '
        Me.LabelEx262.AutoSize = True
        Me.LabelEx262.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx262.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx262.GuideText = Nothing
        Me.LabelEx262.Location = New System.Drawing.Point(22, 5471)
        Me.LabelEx262.Name = "LabelEx262"
        Me.LabelEx262.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx262.TabIndex = 1738
        Me.LabelEx262.Text = "153"
        Me.LabelEx262.Value = "153"
        '
        'LabelEx263
        '
        Me.LabelEx263.AutoSize = True
        Me.LabelEx263.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx263.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx263.GuideText = Nothing
        Me.LabelEx263.Location = New System.Drawing.Point(22, 5503)
        Me.LabelEx263.Name = "LabelEx263"
        Me.LabelEx263.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx263.TabIndex = 1739
        Me.LabelEx263.Text = "154"
        Me.LabelEx263.Value = "154"
        '
        'LabelEx266
        '
        Me.LabelEx266.AutoSize = True
        Me.LabelEx266.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx266.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx266.GuideText = Nothing
        Me.LabelEx266.Location = New System.Drawing.Point(22, 5535)
        Me.LabelEx266.Name = "LabelEx266"
        Me.LabelEx266.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx266.TabIndex = 1740
        Me.LabelEx266.Text = "155"
        Me.LabelEx266.Value = "155"
        '
        'LabelEx267
        '
        Me.LabelEx267.AutoSize = True
        Me.LabelEx267.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx267.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx267.GuideText = Nothing
        Me.LabelEx267.Location = New System.Drawing.Point(22, 5569)
        Me.LabelEx267.Name = "LabelEx267"
        Me.LabelEx267.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx267.TabIndex = 1741
        Me.LabelEx267.Text = "156"
        Me.LabelEx267.Value = "156"
        '
        'LabelEx269
        '
        Me.LabelEx269.AutoSize = True
        Me.LabelEx269.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx269.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx269.GuideText = Nothing
        Me.LabelEx269.Location = New System.Drawing.Point(22, 5612)
        Me.LabelEx269.Name = "LabelEx269"
        Me.LabelEx269.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx269.TabIndex = 1742
        Me.LabelEx269.Text = "157"
        Me.LabelEx269.Value = "157"
        '
        'LabelEx271
        '
        Me.LabelEx271.AutoSize = True
        Me.LabelEx271.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx271.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx271.GuideText = Nothing
        Me.LabelEx271.Location = New System.Drawing.Point(22, 5660)
        Me.LabelEx271.Name = "LabelEx271"
        Me.LabelEx271.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx271.TabIndex = 1743
        Me.LabelEx271.Text = "158"
        Me.LabelEx271.Value = "158"
        '
        'LabelEx274
        '
        Me.LabelEx274.AutoSize = True
        Me.LabelEx274.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx274.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx274.GuideText = Nothing
        Me.LabelEx274.Location = New System.Drawing.Point(22, 5708)
        Me.LabelEx274.Name = "LabelEx274"
        Me.LabelEx274.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx274.TabIndex = 1744
        Me.LabelEx274.Text = "159"
        Me.LabelEx274.Value = "159"
        '
        'LabelEx275
        '
        Me.LabelEx275.AutoSize = True
        Me.LabelEx275.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx275.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx275.GuideText = Nothing
        Me.LabelEx275.Location = New System.Drawing.Point(22, 5762)
        Me.LabelEx275.Name = "LabelEx275"
        Me.LabelEx275.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx275.TabIndex = 1745
        Me.LabelEx275.Text = "160"
        Me.LabelEx275.Value = "160"
        '
        'LabelEx277
        '
        Me.LabelEx277.AutoSize = True
        Me.LabelEx277.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx277.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx277.GuideText = Nothing
        Me.LabelEx277.Location = New System.Drawing.Point(22, 5814)
        Me.LabelEx277.Name = "LabelEx277"
        Me.LabelEx277.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx277.TabIndex = 1746
        Me.LabelEx277.Text = "161"
        Me.LabelEx277.Value = "161"
        '
        'LabelEx278
        '
        Me.LabelEx278.AutoSize = True
        Me.LabelEx278.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx278.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx278.GuideText = Nothing
        Me.LabelEx278.Location = New System.Drawing.Point(22, 5867)
        Me.LabelEx278.Name = "LabelEx278"
        Me.LabelEx278.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx278.TabIndex = 1747
        Me.LabelEx278.Text = "162"
        Me.LabelEx278.Value = "162"
        '
        'LabelEx279
        '
        Me.LabelEx279.AutoSize = True
        Me.LabelEx279.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx279.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx279.GuideText = Nothing
        Me.LabelEx279.Location = New System.Drawing.Point(22, 5918)
        Me.LabelEx279.Name = "LabelEx279"
        Me.LabelEx279.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx279.TabIndex = 1748
        Me.LabelEx279.Text = "163"
        Me.LabelEx279.Value = "163"
        '
        'LabelEx280
        '
        Me.LabelEx280.AutoSize = True
        Me.LabelEx280.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx280.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx280.GuideText = Nothing
        Me.LabelEx280.Location = New System.Drawing.Point(22, 5966)
        Me.LabelEx280.Name = "LabelEx280"
        Me.LabelEx280.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx280.TabIndex = 1749
        Me.LabelEx280.Text = "164"
        Me.LabelEx280.Value = "164"
        '
        'LabelEx281
        '
        Me.LabelEx281.AutoSize = True
        Me.LabelEx281.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx281.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx281.GuideText = Nothing
        Me.LabelEx281.Location = New System.Drawing.Point(22, 6017)
        Me.LabelEx281.Name = "LabelEx281"
        Me.LabelEx281.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx281.TabIndex = 1750
        Me.LabelEx281.Text = "165"
        Me.LabelEx281.Value = "165"
        '
        'LabelEx282
        '
        Me.LabelEx282.AutoSize = True
        Me.LabelEx282.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx282.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx282.GuideText = Nothing
        Me.LabelEx282.Location = New System.Drawing.Point(22, 6070)
        Me.LabelEx282.Name = "LabelEx282"
        Me.LabelEx282.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx282.TabIndex = 1751
        Me.LabelEx282.Text = "166"
        Me.LabelEx282.Value = "166"
        '
        'UC420107M05P01V01_HassoOut
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(0, 480)
        Me.Controls.Add(Me.LabelEx282)
        Me.Controls.Add(Me.LabelEx281)
        Me.Controls.Add(Me.LabelEx280)
        Me.Controls.Add(Me.LabelEx279)
        Me.Controls.Add(Me.LabelEx278)
        Me.Controls.Add(Me.LabelEx277)
        Me.Controls.Add(Me.LabelEx275)
        Me.Controls.Add(Me.LabelEx274)
        Me.Controls.Add(Me.LabelEx271)
        Me.Controls.Add(Me.LabelEx269)
        Me.Controls.Add(Me.LabelEx267)
        Me.Controls.Add(Me.LabelEx266)
        Me.Controls.Add(Me.LabelEx263)
        Me.Controls.Add(Me.LabelEx262)
        Me.Controls.Add(Me.LabelEx261)
        Me.Controls.Add(Me.LabelEx260)
        Me.Controls.Add(Me.LabelEx259)
        Me.Controls.Add(Me.LabelEx257)
        Me.Controls.Add(Me.LabelEx256)
        Me.Controls.Add(Me.LabelEx255)
        Me.Controls.Add(Me.LabelEx251)
        Me.Controls.Add(Me.LabelEx250)
        Me.Controls.Add(Me.LabelEx249)
        Me.Controls.Add(Me.LabelEx245)
        Me.Controls.Add(Me.LabelEx244)
        Me.Controls.Add(Me.LabelEx243)
        Me.Controls.Add(Me.LabelEx242)
        Me.Controls.Add(Me.LabelEx241)
        Me.Controls.Add(Me.LabelEx240)
        Me.Controls.Add(Me.LabelEx233)
        Me.Controls.Add(Me.LabelEx231)
        Me.Controls.Add(Me.LabelEx230)
        Me.Controls.Add(Me.LabelEx229)
        Me.Controls.Add(Me.LabelEx225)
        Me.Controls.Add(Me.LabelEx224)
        Me.Controls.Add(Me.LabelEx223)
        Me.Controls.Add(Me.LabelEx222)
        Me.Controls.Add(Me.LabelEx221)
        Me.Controls.Add(Me.LabelEx220)
        Me.Controls.Add(Me.LabelEx219)
        Me.Controls.Add(Me.LabelEx218)
        Me.Controls.Add(Me.LabelEx217)
        Me.Controls.Add(Me.LabelEx216)
        Me.Controls.Add(Me.LabelEx215)
        Me.Controls.Add(Me.LabelEx214)
        Me.Controls.Add(Me.LabelEx213)
        Me.Controls.Add(Me.LabelEx211)
        Me.Controls.Add(Me.LabelEx209)
        Me.Controls.Add(Me.LabelEx208)
        Me.Controls.Add(Me.LabelEx207)
        Me.Controls.Add(Me.LabelEx205)
        Me.Controls.Add(Me.LabelEx203)
        Me.Controls.Add(Me.LabelEx202)
        Me.Controls.Add(Me.LabelEx199)
        Me.Controls.Add(Me.LabelEx198)
        Me.Controls.Add(Me.LabelEx197)
        Me.Controls.Add(Me.LabelEx194)
        Me.Controls.Add(Me.LabelEx193)
        Me.Controls.Add(Me.LabelEx192)
        Me.Controls.Add(Me.LabelEx191)
        Me.Controls.Add(Me.LabelEx190)
        Me.Controls.Add(Me.LabelEx189)
        Me.Controls.Add(Me.LabelEx188)
        Me.Controls.Add(Me.LabelEx181)
        Me.Controls.Add(Me.LabelEx180)
        Me.Controls.Add(Me.LabelEx179)
        Me.Controls.Add(Me.LabelEx178)
        Me.Controls.Add(Me.LabelEx175)
        Me.Controls.Add(Me.LabelEx171)
        Me.Controls.Add(Me.LabelEx170)
        Me.Controls.Add(Me.LabelEx169)
        Me.Controls.Add(Me.LabelEx168)
        Me.Controls.Add(Me.LabelEx167)
        Me.Controls.Add(Me.LabelEx166)
        Me.Controls.Add(Me.LabelEx165)
        Me.Controls.Add(Me.LabelEx164)
        Me.Controls.Add(Me.LabelEx162)
        Me.Controls.Add(Me.LabelEx158)
        Me.Controls.Add(Me.LabelEx157)
        Me.Controls.Add(Me.LabelEx156)
        Me.Controls.Add(Me.LabelEx154)
        Me.Controls.Add(Me.LabelEx153)
        Me.Controls.Add(Me.LabelEx152)
        Me.Controls.Add(Me.LabelEx151)
        Me.Controls.Add(Me.LabelEx148)
        Me.Controls.Add(Me.LabelEx146)
        Me.Controls.Add(Me.LabelEx145)
        Me.Controls.Add(Me.LabelEx144)
        Me.Controls.Add(Me.LabelEx143)
        Me.Controls.Add(Me.LabelEx140)
        Me.Controls.Add(Me.LabelEx139)
        Me.Controls.Add(Me.LabelEx138)
        Me.Controls.Add(Me.LabelEx137)
        Me.Controls.Add(Me.LabelEx136)
        Me.Controls.Add(Me.LabelEx135)

    End Sub

End Class
