Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    'メモ : 次のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'LabelEx200
        '
        Me.LabelEx200.GuideText = Nothing
        Me.LabelEx200.Location = New System.Drawing.Point(32, 3734)
        Me.LabelEx200.Name = "LabelEx200"
        Me.LabelEx200.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx200.TabIndex = 1675
        Me.LabelEx200.Text = "100"
        Me.LabelEx200.Value = "100"
        '
        'LabelEx202
        '
        Me.LabelEx202.AutoSize = True
        Me.LabelEx202.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx202.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx202.GuideText = Nothing
        Me.LabelEx202.Location = New System.Drawing.Point(32, 3765)
        Me.LabelEx202.Name = "LabelEx202"
        Me.LabelEx202.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx202.TabIndex = 1676
        Me.LabelEx202.Text = "101"
        Me.LabelEx202.Value = "101"
        '
        'LabelEx203
        '
        Me.LabelEx203.AutoSize = True
        Me.LabelEx203.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx203.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx203.GuideText = Nothing
        Me.LabelEx203.Location = New System.Drawing.Point(32, 3796)
        Me.LabelEx203.Name = "LabelEx203"
        Me.LabelEx203.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx203.TabIndex = 1677
        Me.LabelEx203.Text = "102"
        Me.LabelEx203.Value = "102"
        '
        'LabelEx205
        '
        Me.LabelEx205.AutoSize = True
        Me.LabelEx205.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx205.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx205.GuideText = Nothing
        Me.LabelEx205.Location = New System.Drawing.Point(32, 3828)
        Me.LabelEx205.Name = "LabelEx205"
        Me.LabelEx205.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx205.TabIndex = 1678
        Me.LabelEx205.Text = "103"
        Me.LabelEx205.Value = "103"
        '
        'LabelEx207
        '
        Me.LabelEx207.AutoSize = True
        Me.LabelEx207.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx207.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx207.GuideText = Nothing
        Me.LabelEx207.Location = New System.Drawing.Point(32, 3860)
        Me.LabelEx207.Name = "LabelEx207"
        Me.LabelEx207.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx207.TabIndex = 1679
        Me.LabelEx207.Text = "104"
        Me.LabelEx207.Value = "104"
        '
        'LabelEx208
        '
        Me.LabelEx208.AutoSize = True
        Me.LabelEx208.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx208.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx208.GuideText = Nothing
        Me.LabelEx208.Location = New System.Drawing.Point(32, 3890)
        Me.LabelEx208.Name = "LabelEx208"
        Me.LabelEx208.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx208.TabIndex = 1680
        Me.LabelEx208.Text = "105"
        Me.LabelEx208.Value = "105"
        '
        'LabelEx209
        '
        Me.LabelEx209.AutoSize = True
        Me.LabelEx209.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx209.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx209.GuideText = Nothing
        Me.LabelEx209.Location = New System.Drawing.Point(32, 3922)
        Me.LabelEx209.Name = "LabelEx209"
        Me.LabelEx209.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx209.TabIndex = 1681
        Me.LabelEx209.Text = "106"
        Me.LabelEx209.Value = "106"
        '
        'LabelEx211
        '
        Me.LabelEx211.AutoSize = True
        Me.LabelEx211.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx211.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx211.GuideText = Nothing
        Me.LabelEx211.Location = New System.Drawing.Point(32, 3964)
        Me.LabelEx211.Name = "LabelEx211"
        Me.LabelEx211.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx211.TabIndex = 1682
        Me.LabelEx211.Text = "107"
        Me.LabelEx211.Value = "107"
        '
        'LabelEx213
        '
        Me.LabelEx213.AutoSize = True
        Me.LabelEx213.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx213.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx213.GuideText = Nothing
        Me.LabelEx213.Location = New System.Drawing.Point(32, 4005)
        Me.LabelEx213.Name = "LabelEx213"
        Me.LabelEx213.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx213.TabIndex = 1683
        Me.LabelEx213.Text = "108"
        Me.LabelEx213.Value = "108"
        '
        'LabelEx214
        '
        Me.LabelEx214.AutoSize = True
        Me.LabelEx214.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx214.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx214.GuideText = Nothing
        Me.LabelEx214.Location = New System.Drawing.Point(32, 4038)
        Me.LabelEx214.Name = "LabelEx214"
        Me.LabelEx214.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx214.TabIndex = 1684
        Me.LabelEx214.Text = "109"
        Me.LabelEx214.Value = "109"
        '
        'LabelEx215
        '
        Me.LabelEx215.AutoSize = True
        Me.LabelEx215.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx215.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx215.GuideText = Nothing
        Me.LabelEx215.Location = New System.Drawing.Point(32, 4071)
        Me.LabelEx215.Name = "LabelEx215"
        Me.LabelEx215.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx215.TabIndex = 1685
        Me.LabelEx215.Text = "110"
        Me.LabelEx215.Value = "110"
        '
        'LabelEx216
        '
        Me.LabelEx216.AutoSize = True
        Me.LabelEx216.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx216.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx216.GuideText = Nothing
        Me.LabelEx216.Location = New System.Drawing.Point(32, 4102)
        Me.LabelEx216.Name = "LabelEx216"
        Me.LabelEx216.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx216.TabIndex = 1686
        Me.LabelEx216.Text = "111"
        Me.LabelEx216.Value = "111"
        '
        'LabelEx217
        '
        Me.LabelEx217.AutoSize = True
        Me.LabelEx217.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx217.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx217.GuideText = Nothing
        Me.LabelEx217.Location = New System.Drawing.Point(32, 4135)
        Me.LabelEx217.Name = "LabelEx217"
        Me.LabelEx217.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx217.TabIndex = 1687
        Me.LabelEx217.Text = "112"
        Me.LabelEx217.Value = "112"
        '
        'LabelEx218
        '
        Me.LabelEx218.AutoSize = True
        Me.LabelEx218.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx218.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx218.GuideText = Nothing
        Me.LabelEx218.Location = New System.Drawing.Point(32, 4176)
        Me.LabelEx218.Name = "LabelEx218"
        Me.LabelEx218.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx218.TabIndex = 1688
        Me.LabelEx218.Text = "113"
        Me.LabelEx218.Value = "113"
        '
        'LabelEx219
        '
        Me.LabelEx219.AutoSize = True
        Me.LabelEx219.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx219.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx219.GuideText = Nothing
        Me.LabelEx219.Location = New System.Drawing.Point(32, 4229)
        Me.LabelEx219.Name = "LabelEx219"
        Me.LabelEx219.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx219.TabIndex = 1689
        Me.LabelEx219.Text = "114"
        Me.LabelEx219.Value = "114"
        '
        'LabelEx220
        '
        Me.LabelEx220.AutoSize = True
        Me.LabelEx220.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx220.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx220.GuideText = Nothing
        Me.LabelEx220.Location = New System.Drawing.Point(32, 4280)
        Me.LabelEx220.Name = "LabelEx220"
        Me.LabelEx220.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx220.TabIndex = 1690
        Me.LabelEx220.Text = "115"
        Me.LabelEx220.Value = "115"
        '
        'LabelEx221
        '
        Me.LabelEx221.AutoSize = True
        Me.LabelEx221.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx221.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx221.GuideText = Nothing
        Me.LabelEx221.Location = New System.Drawing.Point(32, 4329)
        Me.LabelEx221.Name = "LabelEx221"
        Me.LabelEx221.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx221.TabIndex = 1691
        Me.LabelEx221.Text = "116"
        Me.LabelEx221.Value = "116"
        '
        'LabelEx222
        '
        Me.LabelEx222.AutoSize = True
        Me.LabelEx222.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx222.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx222.GuideText = Nothing
        Me.LabelEx222.Location = New System.Drawing.Point(32, 4380)
        Me.LabelEx222.Name = "LabelEx222"
        Me.LabelEx222.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx222.TabIndex = 1692
        Me.LabelEx222.Text = "117"
        Me.LabelEx222.Value = "117"
        '
        'LabelEx223
        '
        Me.LabelEx223.AutoSize = True
        Me.LabelEx223.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx223.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx223.GuideText = Nothing
        Me.LabelEx223.Location = New System.Drawing.Point(32, 4434)
        Me.LabelEx223.Name = "LabelEx223"
        Me.LabelEx223.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx223.TabIndex = 1693
        Me.LabelEx223.Text = "118"
        Me.LabelEx223.Value = "118"
        '
        'LabelEx224
        '
        Me.LabelEx224.AutoSize = True
        Me.LabelEx224.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx224.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx224.GuideText = Nothing
        Me.LabelEx224.Location = New System.Drawing.Point(32, 4484)
        Me.LabelEx224.Name = "LabelEx224"
        Me.LabelEx224.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx224.TabIndex = 1694
        Me.LabelEx224.Text = "119"
        Me.LabelEx224.Value = "119"
        '
        'LabelEx225
        '
        Me.LabelEx225.AutoSize = True
        Me.LabelEx225.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx225.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx225.GuideText = Nothing
        Me.LabelEx225.Location = New System.Drawing.Point(32, 4537)
        Me.LabelEx225.Name = "LabelEx225"
        Me.LabelEx225.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx225.TabIndex = 1695
        Me.LabelEx225.Text = "120"
        Me.LabelEx225.Value = "120"
        '
        'LabelEx229
        '
        Me.LabelEx229.AutoSize = True
        Me.LabelEx229.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx229.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx229.GuideText = Nothing
        Me.LabelEx229.Location = New System.Drawing.Point(32, 4587)
        Me.LabelEx229.Name = "LabelEx229"
        Me.LabelEx229.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx229.TabIndex = 1696
        Me.LabelEx229.Text = "121"
        Me.LabelEx229.Value = "121"
        '
        'LabelEx230
        '
        Me.LabelEx230.AutoSize = True
        Me.LabelEx230.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx230.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx230.GuideText = Nothing
        Me.LabelEx230.Location = New System.Drawing.Point(32, 4640)
        Me.LabelEx230.Name = "LabelEx230"
        Me.LabelEx230.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx230.TabIndex = 1697
        Me.LabelEx230.Text = "122"
        Me.LabelEx230.Value = "122"
        '
        'UC420107M05P01V01_HassoIn
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(0, 400)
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
        Me.Controls.Add(Me.LabelEx200)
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
        Me.Controls.Add(Me.LabelEx150)
        Me.Controls.Add(Me.LabelEx148)
        Me.Controls.Add(Me.LabelEx147)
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
        Me.Controls.Add(Me.LabelEx134)
        Me.Controls.Add(Me.LabelEx133)
        Me.Controls.Add(Me.LabelEx132)
        Me.Controls.Add(Me.LabelEx130)
        Me.Controls.Add(Me.LabelEx129)
        Me.Controls.Add(Me.LabelEx127)
        Me.Controls.Add(Me.LabelEx126)
        Me.Controls.Add(Me.LabelEx125)
        Me.Controls.Add(Me.LabelEx124)
        Me.Controls.Add(Me.LabelEx121)
        Me.Controls.Add(Me.LabelEx118)
        Me.Controls.Add(Me.LabelEx116)
        Me.Controls.Add(Me.LabelEx113)
        Me.Controls.Add(Me.LabelEx112)
        Me.Controls.Add(Me.LabelEx110)
        Me.Controls.Add(Me.LabelEx109)
        Me.Controls.Add(Me.LabelEx108)
        Me.Controls.Add(Me.LabelEx107)
        Me.Controls.Add(Me.LabelEx105)
        Me.Controls.Add(Me.LabelEx104)
        Me.Controls.Add(Me.LabelEx103)
        Me.Controls.Add(Me.LabelEx102)
        Me.Controls.Add(Me.LabelEx99)
        Me.Controls.Add(Me.LabelEx96)
        Me.Controls.Add(Me.LabelEx94)
        Me.Controls.Add(Me.LabelEx93)
        Me.Controls.Add(Me.LabelEx92)
        Me.Controls.Add(Me.LabelEx91)
        Me.Controls.Add(Me.LabelEx90)
        Me.Controls.Add(Me.LabelEx89)
        Me.Controls.Add(Me.LabelEx88)
        Me.Controls.Add(Me.LabelEx84)
        Me.Controls.Add(Me.LabelEx83)
        Me.Controls.Add(Me.LabelEx82)
        Me.Controls.Add(Me.LabelEx80)
        Me.Controls.Add(Me.LabelEx79)
        Me.Controls.Add(Me.LabelEx78)
        Me.Controls.Add(Me.LabelEx76)
        Me.Controls.Add(Me.LabelEx75)
        Me.Controls.Add(Me.LabelEx74)
        Me.Controls.Add(Me.LabelEx73)
        Me.Controls.Add(Me.LabelEx69)
        Me.Controls.Add(Me.LabelEx67)
        Me.Controls.Add(Me.LabelEx66)
        Me.Controls.Add(Me.LabelEx65)
        Me.Controls.Add(Me.LabelEx64)
        Me.Controls.Add(Me.LabelEx61)
        Me.Controls.Add(Me.LabelEx59)
        Me.Controls.Add(Me.LabelEx57)
        Me.Controls.Add(Me.LabelEx55)
        Me.Controls.Add(Me.LabelEx52)
        Me.Controls.Add(Me.LabelEx48)
        Me.Controls.Add(Me.LabelEx47)
        Me.Controls.Add(Me.LabelEx43)
        Me.Controls.Add(Me.LabelEx33)
        Me.Controls.Add(Me.Panel53)
        Me.Controls.Add(Me.TxtOrderYMDFix)
        Me.Controls.Add(Me.BtnOrderYMDFix)
        Me.Controls.Add(Me.TxtOrderYMD_3)
        Me.Controls.Add(Me.TxtOrderYMD_2)
        Me.Controls.Add(Me.TxtOrderYMD)
        Me.Controls.Add(Me.LblOrderYMD)
        Me.Controls.Add(Me.LabelEx39)
        Me.Controls.Add(Me.LabelEx41)
        Me.Controls.Add(Me.LabelEx42)
        Me.Controls.Add(Me.DrpTaxRateKbn)
        Me.Controls.Add(Me.TxtTaxRateKbn)
        Me.Controls.Add(Me.LblTaxRateKbn)
        Me.Controls.Add(Me.LabelEx37)
        Me.Controls.Add(Me.Panel52)
        Me.Controls.Add(Me.drpTeikeigaiKikakugaiFlg)
        Me.Controls.Add(Me.LabelEx35)
        Me.Controls.Add(Me.txtTeikeigaiKikakugaiFlg)
        Me.Controls.Add(Me.lblTeikeigaiKikakugaiFlg)
        Me.Controls.Add(Me.Panel51)
        Me.Controls.Add(Me.btnSizeKbn)
        Me.Controls.Add(Me.btnHaitatsushiteiZonKbn)
        Me.Controls.Add(Me.btnSyukaKeishoKbn)
        Me.Controls.Add(Me.btnTodokeKeishoKbn)
        Me.Controls.Add(Me.btnGoiraiKeishoKbn)
        Me.Controls.Add(Me.Panel42)
        Me.Controls.Add(Me.drpSakiTorokuNm)
        Me.Controls.Add(Me.drpShitenRenkeiSentakuNm)
        Me.Controls.Add(Me.lblTsuisekiNo)
        Me.Controls.Add(Me.txtDaihyoTsuisekiNoFix)
        Me.Controls.Add(Me.txtTsuisekiNoFix)
        Me.Controls.Add(Me.txtDaihyoTsuisekiNo)
        Me.Controls.Add(Me.txtTsuisekiNo)
        Me.Controls.Add(Me.lblDaihyoTsuisekiNo)
        Me.Controls.Add(Me.LabelEx40)
        Me.Controls.Add(Me.LabelEx32)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.drpSyukaRenkeiKbn)
        Me.Controls.Add(Me.txtTodokeKyokudomeShitenNmFix)
        Me.Controls.Add(Me.txtOkuriPrintYmdFix)
        Me.Controls.Add(Me.btnOkuriPrintYmd)
        Me.Controls.Add(Me.drpSyukaKibouKbn)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.txtOkuriPrintYmd)
        Me.Controls.Add(Me.lblOkuriPrintYmd)
        Me.Controls.Add(Me.LabelEx14)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.lblShitenRenkeiSentakuNm)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.txtSyukaKibouKbn)
        Me.Controls.Add(Me.lblSyukaKibouKbn)
        Me.Controls.Add(Me.LabelEx12)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.lblSakiTorokuNm)
        Me.Controls.Add(Me.drpYupackDoitsuwariKbn)
        Me.Controls.Add(Me.txtYupackDoitsuwariKbn)
        Me.Controls.Add(Me.lblYupackDoitsuwariKbn)
        Me.Controls.Add(Me.LabelEx11)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.drpYupackFukusuwariKbn)
        Me.Controls.Add(Me.txtYupackFukusuwariKbn)
        Me.Controls.Add(Me.lblYupackFukusuwariKbn)
        Me.Controls.Add(Me.LabelEx8)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.txtLinShopCopCdFix)
        Me.Controls.Add(Me.txtLinShopCopCd)
        Me.Controls.Add(Me.lblLinShopCopCd)
        Me.Controls.Add(Me.LabelEx9)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.txtSyukaRenkeiKbn)
        Me.Controls.Add(Me.lblSyukaRenkeiKbn)
        Me.Controls.Add(Me.LabelEx4)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.txtTodokeKyokudomemailKbn)
        Me.Controls.Add(Me.txtTodokeKyokudomeShitenNm)
        Me.Controls.Add(Me.drpTodokeKyokudomemailKbn)
        Me.Controls.Add(Me.lblTodokeKyokudomemailKbn)
        Me.Controls.Add(Me.LabelEx7)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.lblTodokeKyokudomeShitenNm)
        Me.Controls.Add(Me.LabelEx3)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.drpHaitatsuZonShiteiyubinSbt)
        Me.Controls.Add(Me.txtHaitatsuZonShiteiyubinSbt)
        Me.Controls.Add(Me.lblHaitatsuZonShiteiyubinSbt)
        Me.Controls.Add(Me.LabelEx2)
        Me.Controls.Add(Me.txtShohinBiko08Fix)
        Me.Controls.Add(Me.txtShohinBiko09Fix)
        Me.Controls.Add(Me.txtShohinBiko06Fix)
        Me.Controls.Add(Me.txtShohinBiko10Fix)
        Me.Controls.Add(Me.txtShohinBiko05Fix)
        Me.Controls.Add(Me.txtShohinBiko07Fix)
        Me.Controls.Add(Me.txtShohinBiko08)
        Me.Controls.Add(Me.txtShohinBiko09)
        Me.Controls.Add(Me.txtShohinBiko06)
        Me.Controls.Add(Me.lblShohinBiko08)
        Me.Controls.Add(Me.lblShohinBiko09)
        Me.Controls.Add(Me.lblShohinBiko06)
        Me.Controls.Add(Me.txtShohinBiko10)
        Me.Controls.Add(Me.txtShohinBiko07)
        Me.Controls.Add(Me.txtShohinBiko05)
        Me.Controls.Add(Me.lblShohinBiko10)
        Me.Controls.Add(Me.lblShohinBiko07)
        Me.Controls.Add(Me.lblShohinBiko05)
        Me.Controls.Add(Me.LabelEx482)
        Me.Controls.Add(Me.LabelEx481)
        Me.Controls.Add(Me.LabelEx480)
        Me.Controls.Add(Me.LabelEx479)
        Me.Controls.Add(Me.LabelEx478)
        Me.Controls.Add(Me.LabelEx476)
        Me.Controls.Add(Me.Panel289)
        Me.Controls.Add(Me.Panel290)
        Me.Controls.Add(Me.Panel291)
        Me.Controls.Add(Me.Panel292)
        Me.Controls.Add(Me.Panel293)
        Me.Controls.Add(Me.Panel294)
        Me.Controls.Add(Me.txtShohinBiko03Fix)
        Me.Controls.Add(Me.txtShohinBiko04Fix)
        Me.Controls.Add(Me.txtShohinBiko01Fix)
        Me.Controls.Add(Me.txtShohinBiko02Fix)
        Me.Controls.Add(Me.txtShohinBiko03)
        Me.Controls.Add(Me.txtShohinBiko04)
        Me.Controls.Add(Me.txtShohinBiko01)
        Me.Controls.Add(Me.lblShohinBiko03)
        Me.Controls.Add(Me.lblShohinBiko04)
        Me.Controls.Add(Me.lblShohinBiko01)
        Me.Controls.Add(Me.txtShohinBiko02)
        Me.Controls.Add(Me.lblShohinBiko02)
        Me.Controls.Add(Me.LabelEx473)
        Me.Controls.Add(Me.LabelEx474)
        Me.Controls.Add(Me.LabelEx475)
        Me.Controls.Add(Me.LabelEx477)
        Me.Controls.Add(Me.Panel280)
        Me.Controls.Add(Me.Panel281)
        Me.Controls.Add(Me.Panel282)
        Me.Controls.Add(Me.Panel283)
        Me.Controls.Add(Me.txtShohinKingakuFix)
        Me.Controls.Add(Me.txtShohinJyuryoFix)
        Me.Controls.Add(Me.txtShohinTankaFix)
        Me.Controls.Add(Me.txtShohinSuryoFix)
        Me.Controls.Add(Me.txtShohinKingaku)
        Me.Controls.Add(Me.txtShohinJyuryo)
        Me.Controls.Add(Me.txtShohinTanka)
        Me.Controls.Add(Me.txtShohinSuryo)
        Me.Controls.Add(Me.lblShohinKingaku)
        Me.Controls.Add(Me.lblShohinJyuryo)
        Me.Controls.Add(Me.lblShohinTanka)
        Me.Controls.Add(Me.lblShohinSuryo)
        Me.Controls.Add(Me.LabelEx462)
        Me.Controls.Add(Me.LabelEx466)
        Me.Controls.Add(Me.LabelEx467)
        Me.Controls.Add(Me.LabelEx468)
        Me.Controls.Add(Me.Panel284)
        Me.Controls.Add(Me.Panel285)
        Me.Controls.Add(Me.Panel286)
        Me.Controls.Add(Me.Panel287)
        Me.Controls.Add(Me.Panel288)
        Me.Controls.Add(Me.txtShohinNmFix)
        Me.Controls.Add(Me.txtShohinNm)
        Me.Controls.Add(Me.lblShohinNm)
        Me.Controls.Add(Me.LabelEx458)
        Me.Controls.Add(Me.Panel268)
        Me.Controls.Add(Me.txtShohinCdFix)
        Me.Controls.Add(Me.txtShohinCd)
        Me.Controls.Add(Me.lblShohinCd)
        Me.Controls.Add(Me.LabelEx464)
        Me.Controls.Add(Me.Panel269)
        Me.Controls.Add(Me.Panel276)
        Me.Controls.Add(Me.txtSyukaYmdFix)
        Me.Controls.Add(Me.txtDaibikiShinadaiKingakuFix)
        Me.Controls.Add(Me.txtDaibikiShinashohizeiKingakuFix)
        Me.Controls.Add(Me.txtDaibikiShinadaiKingaku)
        Me.Controls.Add(Me.lblDaibikiShinadaiKingaku)
        Me.Controls.Add(Me.txtDaibikiShinashohizeiKingaku)
        Me.Controls.Add(Me.lblDaibikiShinashohizeiKingaku)
        Me.Controls.Add(Me.LabelEx325)
        Me.Controls.Add(Me.LabelEx326)
        Me.Controls.Add(Me.Panel198)
        Me.Controls.Add(Me.btnSyukaYmd)
        Me.Controls.Add(Me.drpSyukaZonKbn)
        Me.Controls.Add(Me.txtSyukaYmd)
        Me.Controls.Add(Me.txtSyukaZonKbn)
        Me.Controls.Add(Me.lblSyukaZonKbn)
        Me.Controls.Add(Me.lblSyukaYmd)
        Me.Controls.Add(Me.LabelEx312)
        Me.Controls.Add(Me.LabelEx310)
        Me.Controls.Add(Me.Panel202)
        Me.Controls.Add(Me.Panel203)
        Me.Controls.Add(Me.Panel204)
        Me.Controls.Add(Me.Panel185)
        Me.Controls.Add(Me.txtFukurosyukaYmdFix)
        Me.Controls.Add(Me.txtPlayYmdFix)
        Me.Controls.Add(Me.Panel174)
        Me.Controls.Add(Me.btnFukurosyukaYmd)
        Me.Controls.Add(Me.btnPlayYmd)
        Me.Controls.Add(Me.txtClubHonsuFix)
        Me.Controls.Add(Me.txtPlayHhFix)
        Me.Controls.Add(Me.txtFukurosyukaYmd)
        Me.Controls.Add(Me.txtPlayYmd)
        Me.Controls.Add(Me.txtClubHonsu)
        Me.Controls.Add(Me.txtPlayHh)
        Me.Controls.Add(Me.lblFukurosyukaYmd)
        Me.Controls.Add(Me.lblPlayYmd)
        Me.Controls.Add(Me.lblClubHonsu)
        Me.Controls.Add(Me.lblPlayHh)
        Me.Controls.Add(Me.LabelEx276)
        Me.Controls.Add(Me.LabelEx270)
        Me.Controls.Add(Me.LabelEx273)
        Me.Controls.Add(Me.LabelEx272)
        Me.Controls.Add(Me.Panel176)
        Me.Controls.Add(Me.Panel177)
        Me.Controls.Add(Me.Panel178)
        Me.Controls.Add(Me.Panel179)
        Me.Controls.Add(Me.Panel182)
        Me.Controls.Add(Me.txtKukoDelvrydaynumobscodFix)
        Me.Controls.Add(Me.txtKukoDelvrydaynumobscod)
        Me.Controls.Add(Me.lblKukoDelvrydaynumobscod)
        Me.Controls.Add(Me.LabelEx60)
        Me.Controls.Add(Me.Panel164)
        Me.Controls.Add(Me.drpLeisureKbn)
        Me.Controls.Add(Me.drpKukoriyoKbn)
        Me.Controls.Add(Me.txtFreeBiko10Fix)
        Me.Controls.Add(Me.txtRiyobinNmFix)
        Me.Controls.Add(Me.txtKokusyaNmFix)
        Me.Controls.Add(Me.txtFreeBiko09Fix)
        Me.Controls.Add(Me.txtFreeBiko10)
        Me.Controls.Add(Me.txtRiyobinNm)
        Me.Controls.Add(Me.txtKokusyaNm)
        Me.Controls.Add(Me.txtLeisureKbn)
        Me.Controls.Add(Me.txtKukoriyoKbn)
        Me.Controls.Add(Me.lblRiyobinNm)
        Me.Controls.Add(Me.lblKokusyaNm)
        Me.Controls.Add(Me.lblLeisureKbn)
        Me.Controls.Add(Me.lblKukoriyoKbn)
        Me.Controls.Add(Me.lblFreeBiko10)
        Me.Controls.Add(Me.txtFreeBiko09)
        Me.Controls.Add(Me.lblFreeBiko09)
        Me.Controls.Add(Me.LabelEx254)
        Me.Controls.Add(Me.LabelEx265)
        Me.Controls.Add(Me.LabelEx264)
        Me.Controls.Add(Me.LabelEx268)
        Me.Controls.Add(Me.LabelEx258)
        Me.Controls.Add(Me.LabelEx252)
        Me.Controls.Add(Me.Panel165)
        Me.Controls.Add(Me.Panel166)
        Me.Controls.Add(Me.Panel167)
        Me.Controls.Add(Me.Panel169)
        Me.Controls.Add(Me.Panel170)
        Me.Controls.Add(Me.Panel171)
        Me.Controls.Add(Me.Panel173)
        Me.Controls.Add(Me.txtFreeBiko07Fix)
        Me.Controls.Add(Me.txtFreeBiko04Fix)
        Me.Controls.Add(Me.txtFreeBiko08Fix)
        Me.Controls.Add(Me.txtFreeBiko05Fix)
        Me.Controls.Add(Me.txtFreeBiko02Fix)
        Me.Controls.Add(Me.txtFreeBiko06Fix)
        Me.Controls.Add(Me.txtFreeBiko03Fix)
        Me.Controls.Add(Me.txtFreeBiko07)
        Me.Controls.Add(Me.txtFreeBiko04)
        Me.Controls.Add(Me.txtFreeBiko08)
        Me.Controls.Add(Me.txtFreeBiko05)
        Me.Controls.Add(Me.txtFreeBiko02)
        Me.Controls.Add(Me.lblFreeBiko07)
        Me.Controls.Add(Me.lblFreeBiko04)
        Me.Controls.Add(Me.lblFreeBiko08)
        Me.Controls.Add(Me.lblFreeBiko05)
        Me.Controls.Add(Me.lblFreeBiko02)
        Me.Controls.Add(Me.txtFreeBiko06)
        Me.Controls.Add(Me.txtFreeBiko03)
        Me.Controls.Add(Me.lblFreeBiko06)
        Me.Controls.Add(Me.lblFreeBiko03)
        Me.Controls.Add(Me.LabelEx248)
        Me.Controls.Add(Me.LabelEx239)
        Me.Controls.Add(Me.LabelEx253)
        Me.Controls.Add(Me.LabelEx247)
        Me.Controls.Add(Me.LabelEx238)
        Me.Controls.Add(Me.LabelEx246)
        Me.Controls.Add(Me.LabelEx235)
        Me.Controls.Add(Me.Panel156)
        Me.Controls.Add(Me.Panel157)
        Me.Controls.Add(Me.Panel158)
        Me.Controls.Add(Me.Panel159)
        Me.Controls.Add(Me.Panel160)
        Me.Controls.Add(Me.Panel161)
        Me.Controls.Add(Me.Panel162)
        Me.Controls.Add(Me.Panel163)
        Me.Controls.Add(Me.drpSetshohinKbn)
        Me.Controls.Add(Me.txtFreeBiko01Fix)
        Me.Controls.Add(Me.txtKiji1NmFix)
        Me.Controls.Add(Me.txtSetshohinCdFix)
        Me.Controls.Add(Me.txtYusoKosuFix)
        Me.Controls.Add(Me.txtSouKosuFix)
        Me.Controls.Add(Me.txtKiji2NmFix)
        Me.Controls.Add(Me.txtFreeBiko01)
        Me.Controls.Add(Me.txtKiji1Nm)
        Me.Controls.Add(Me.txtYusoKosu)
        Me.Controls.Add(Me.txtSouKosu)
        Me.Controls.Add(Me.txtSetshohinCd)
        Me.Controls.Add(Me.txtSetshohinKbn)
        Me.Controls.Add(Me.lblSetshohinCd)

    End Sub

End Class
