Partial Public Class UC420107M05P01V01_Kokyaku
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    '''<summary>
    '''Windows フォーム デザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmbHoreiSbt)
        Me.Panel1.Controls.Add(Me.txtHoreiSbt)
        Me.Panel1.Controls.Add(Me.lblHoreiSbt)
        Me.Panel1.Controls.Add(Me.LabelEx16)
        Me.Panel1.Controls.Add(Me.Panel17)
        Me.Panel1.Controls.Add(Me.cmbYubinSbt)
        Me.Panel1.Controls.Add(Me.txtYubinSbt)
        Me.Panel1.Controls.Add(Me.lblYubinSbt)
        Me.Panel1.Controls.Add(Me.LabelEx10)
        Me.Panel1.Controls.Add(Me.Panel16)
        Me.Panel1.Controls.Add(Me.txttxtKiji2Fix)
        Me.Panel1.Controls.Add(Me.txtKiji2)
        Me.Panel1.Controls.Add(Me.lblkiji2)
        Me.Panel1.Controls.Add(Me.LabelEx8)
        Me.Panel1.Controls.Add(Me.Panel15)
        Me.Panel1.Controls.Add(Me.txtkiji1Fix)
        Me.Panel1.Controls.Add(Me.txtkiji1)
        Me.Panel1.Controls.Add(Me.lblkiji1)
        Me.Panel1.Controls.Add(Me.LabelEx18)
        Me.Panel1.Controls.Add(Me.Panel14)
        Me.Panel1.Controls.Add(Me.txtKokyakuJisFix)
        Me.Panel1.Controls.Add(Me.txtKokyakuJis)
        Me.Panel1.Controls.Add(Me.lblKokyakuJis)
        Me.Panel1.Controls.Add(Me.LabelEx12)
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Controls.Add(Me.txtKokyakuFax_3)
        Me.Panel1.Controls.Add(Me.LabelEx31)
        Me.Panel1.Controls.Add(Me.txtKokyakuFaxFix)
        Me.Panel1.Controls.Add(Me.txtKokyakuFax_2)
        Me.Panel1.Controls.Add(Me.LabelEx34)
        Me.Panel1.Controls.Add(Me.txtKokyakuFax_1)
        Me.Panel1.Controls.Add(Me.lblKokyakuFax)
        Me.Panel1.Controls.Add(Me.LabelEx36)
        Me.Panel1.Controls.Add(Me.Panel12)
        Me.Panel1.Controls.Add(Me.txtKokyakuIntelFix)
        Me.Panel1.Controls.Add(Me.txtKokyakuIntel)
        Me.Panel1.Controls.Add(Me.lblKokyakuIntel)
        Me.Panel1.Controls.Add(Me.LabelEx33)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Controls.Add(Me.txtKokyakuZipFix)
        Me.Panel1.Controls.Add(Me.txtKokyakuZip_2)
        Me.Panel1.Controls.Add(Me.LabelEx28)
        Me.Panel1.Controls.Add(Me.txtKokyakuZip_1)
        Me.Panel1.Controls.Add(Me.lblKokyakuZip)
        Me.Panel1.Controls.Add(Me.LabelEx30)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.txtKokyakuTel_3)
        Me.Panel1.Controls.Add(Me.LabelEx24)
        Me.Panel1.Controls.Add(Me.txtKokyakuTelFix)
        Me.Panel1.Controls.Add(Me.txtKokyakuTel_2)
        Me.Panel1.Controls.Add(Me.LabelEx25)
        Me.Panel1.Controls.Add(Me.txtKokyakuTel_1)
        Me.Panel1.Controls.Add(Me.lblKokyakuTel)
        Me.Panel1.Controls.Add(Me.LabelEx27)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.txtKokyakuAdr3)
        Me.Panel1.Controls.Add(Me.LabelEx23)
        Me.Panel1.Controls.Add(Me.txtKokyakuAdr1Fix)
        Me.Panel1.Controls.Add(Me.txtKokyakuAdr2)
        Me.Panel1.Controls.Add(Me.LabelEx20)
        Me.Panel1.Controls.Add(Me.txtKokyakuAdr1)
        Me.Panel1.Controls.Add(Me.lblKokyakuAdr1)
        Me.Panel1.Controls.Add(Me.LabelEx22)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.cmbtxtKeishoKbn)
        Me.Panel1.Controls.Add(Me.txtKeishoKbn)
        Me.Panel1.Controls.Add(Me.lblKeishoKbn)
        Me.Panel1.Controls.Add(Me.LabelEx19)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.txtKokyakukana1KnFix)
        Me.Panel1.Controls.Add(Me.txtKokyakukana2Kn)
        Me.Panel1.Controls.Add(Me.LabelEx15)
        Me.Panel1.Controls.Add(Me.txtKokyakukana1Kn)
        Me.Panel1.Controls.Add(Me.lblKokyakukana1Kn)
        Me.Panel1.Controls.Add(Me.LabelEx17)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.txtKokyaku1NmFix)
        Me.Panel1.Controls.Add(Me.txtKokyaku2Nm)
        Me.Panel1.Controls.Add(Me.LabelEx14)
        Me.Panel1.Controls.Add(Me.cmbKokyakuSyukaSbt)
        Me.Panel1.Controls.Add(Me.txtKokyaku1Nm)
        Me.Panel1.Controls.Add(Me.txtKokyakuSyukaSbt)
        Me.Panel1.Controls.Add(Me.lblKokyaku1Nm)
        Me.Panel1.Controls.Add(Me.lblKokyakuSyukaSbt)
        Me.Panel1.Controls.Add(Me.LabelEx13)
        Me.Panel1.Controls.Add(Me.LabelEx11)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.cmbKokyakuOtodokeSbt)
        Me.Panel1.Controls.Add(Me.txtKokyakuOtodokeSbt)
        Me.Panel1.Controls.Add(Me.lblKokyakuOtodokeSbt)
        Me.Panel1.Controls.Add(Me.LabelEx9)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.cmbKokyakuGoiraiSbt)
        Me.Panel1.Controls.Add(Me.txtKokyakuGoiraiSbt)
        Me.Panel1.Controls.Add(Me.lblKokyakuGoiraiSbt)
        Me.Panel1.Controls.Add(Me.LabelEx7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(797, 400)
        Me.Panel1.TabIndex = 0
        '
        'LabelEx97
        '
        Me.LabelEx97.AutoSize = True
        Me.LabelEx97.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx97.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx97.GuideText = Nothing
        Me.LabelEx97.Location = New System.Drawing.Point(26, 1769)
        Me.LabelEx97.Name = "LabelEx97"
        Me.LabelEx97.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx97.TabIndex = 1624
        Me.LabelEx97.Text = "48"
        Me.LabelEx97.Value = "48"
        '
        'LabelEx96
        '
        Me.LabelEx96.AutoSize = True
        Me.LabelEx96.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx96.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx96.GuideText = Nothing
        Me.LabelEx96.Location = New System.Drawing.Point(26, 1723)
        Me.LabelEx96.Name = "LabelEx96"
        Me.LabelEx96.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx96.TabIndex = 1623
        Me.LabelEx96.Text = "47"
        Me.LabelEx96.Value = "47"
        '
        'LabelEx95
        '
        Me.LabelEx95.AutoSize = True
        Me.LabelEx95.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx95.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx95.GuideText = Nothing
        Me.LabelEx95.Location = New System.Drawing.Point(26, 1677)
        Me.LabelEx95.Name = "LabelEx95"
        Me.LabelEx95.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx95.TabIndex = 1622
        Me.LabelEx95.Text = "46"
        Me.LabelEx95.Value = "46"
        '
        'LabelEx94
        '
        Me.LabelEx94.AutoSize = True
        Me.LabelEx94.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx94.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx94.GuideText = Nothing
        Me.LabelEx94.Location = New System.Drawing.Point(26, 1635)
        Me.LabelEx94.Name = "LabelEx94"
        Me.LabelEx94.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx94.TabIndex = 1621
        Me.LabelEx94.Text = "45"
        Me.LabelEx94.Value = "45"
        '
        'LabelEx93
        '
        Me.LabelEx93.AutoSize = True
        Me.LabelEx93.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx93.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx93.GuideText = Nothing
        Me.LabelEx93.Location = New System.Drawing.Point(26, 1543)
        Me.LabelEx93.Name = "LabelEx93"
        Me.LabelEx93.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx93.TabIndex = 1620
        Me.LabelEx93.Text = "43"
        Me.LabelEx93.Value = "43"
        '
        'LabelEx92
        '
        Me.LabelEx92.AutoSize = True
        Me.LabelEx92.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx92.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx92.GuideText = Nothing
        Me.LabelEx92.Location = New System.Drawing.Point(26, 1589)
        Me.LabelEx92.Name = "LabelEx92"
        Me.LabelEx92.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx92.TabIndex = 1619
        Me.LabelEx92.Text = "44"
        Me.LabelEx92.Value = "44"
        '
        'LabelEx91
        '
        Me.LabelEx91.AutoSize = True
        Me.LabelEx91.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx91.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx91.GuideText = Nothing
        Me.LabelEx91.Location = New System.Drawing.Point(26, 1497)
        Me.LabelEx91.Name = "LabelEx91"
        Me.LabelEx91.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx91.TabIndex = 1618
        Me.LabelEx91.Text = "42"
        Me.LabelEx91.Value = "42"
        '
        'LabelEx90
        '
        Me.LabelEx90.AutoSize = True
        Me.LabelEx90.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx90.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx90.GuideText = Nothing
        Me.LabelEx90.Location = New System.Drawing.Point(26, 1451)
        Me.LabelEx90.Name = "LabelEx90"
        Me.LabelEx90.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx90.TabIndex = 1617
        Me.LabelEx90.Text = "41"
        Me.LabelEx90.Value = "41"
        '
        'LabelEx89
        '
        Me.LabelEx89.AutoSize = True
        Me.LabelEx89.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx89.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx89.GuideText = Nothing
        Me.LabelEx89.Location = New System.Drawing.Point(26, 1405)
        Me.LabelEx89.Name = "LabelEx89"
        Me.LabelEx89.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx89.TabIndex = 1616
        Me.LabelEx89.Text = "40"
        Me.LabelEx89.Value = "40"
        '
        'LabelEx88
        '
        Me.LabelEx88.AutoSize = True
        Me.LabelEx88.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx88.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx88.GuideText = Nothing
        Me.LabelEx88.Location = New System.Drawing.Point(26, 1359)
        Me.LabelEx88.Name = "LabelEx88"
        Me.LabelEx88.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx88.TabIndex = 1615
        Me.LabelEx88.Text = "39"
        Me.LabelEx88.Value = "39"
        '
        'LabelEx87
        '
        Me.LabelEx87.AutoSize = True
        Me.LabelEx87.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx87.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx87.GuideText = Nothing
        Me.LabelEx87.Location = New System.Drawing.Point(26, 1322)
        Me.LabelEx87.Name = "LabelEx87"
        Me.LabelEx87.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx87.TabIndex = 1614
        Me.LabelEx87.Text = "38"
        Me.LabelEx87.Value = "38"
        '
        'LabelEx86
        '
        Me.LabelEx86.AutoSize = True
        Me.LabelEx86.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx86.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx86.GuideText = Nothing
        Me.LabelEx86.Location = New System.Drawing.Point(26, 1292)
        Me.LabelEx86.Name = "LabelEx86"
        Me.LabelEx86.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx86.TabIndex = 1613
        Me.LabelEx86.Text = "37"
        Me.LabelEx86.Value = "37"
        '
        'LabelEx85
        '
        Me.LabelEx85.AutoSize = True
        Me.LabelEx85.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx85.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx85.GuideText = Nothing
        Me.LabelEx85.Location = New System.Drawing.Point(26, 1260)
        Me.LabelEx85.Name = "LabelEx85"
        Me.LabelEx85.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx85.TabIndex = 1612
        Me.LabelEx85.Text = "36"
        Me.LabelEx85.Value = "36"
        '
        'LabelEx84
        '
        Me.LabelEx84.AutoSize = True
        Me.LabelEx84.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx84.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx84.GuideText = Nothing
        Me.LabelEx84.Location = New System.Drawing.Point(26, 1228)
        Me.LabelEx84.Name = "LabelEx84"
        Me.LabelEx84.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx84.TabIndex = 1611
        Me.LabelEx84.Text = "35"
        Me.LabelEx84.Value = "35"
        '
        'LabelEx83
        '
        Me.LabelEx83.AutoSize = True
        Me.LabelEx83.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx83.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx83.GuideText = Nothing
        Me.LabelEx83.Location = New System.Drawing.Point(26, 1196)
        Me.LabelEx83.Name = "LabelEx83"
        Me.LabelEx83.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx83.TabIndex = 1610
        Me.LabelEx83.Text = "34"
        Me.LabelEx83.Value = "34"
        '
        'LabelEx82
        '
        Me.LabelEx82.AutoSize = True
        Me.LabelEx82.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx82.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx82.GuideText = Nothing
        Me.LabelEx82.Location = New System.Drawing.Point(26, 1163)
        Me.LabelEx82.Name = "LabelEx82"
        Me.LabelEx82.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx82.TabIndex = 1609
        Me.LabelEx82.Text = "33"
        Me.LabelEx82.Value = "33"
        '
        'LabelEx81
        '
        Me.LabelEx81.AutoSize = True
        Me.LabelEx81.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx81.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx81.GuideText = Nothing
        Me.LabelEx81.Location = New System.Drawing.Point(26, 1131)
        Me.LabelEx81.Name = "LabelEx81"
        Me.LabelEx81.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx81.TabIndex = 1608
        Me.LabelEx81.Text = "32"
        Me.LabelEx81.Value = "32"
        '
        'LabelEx80
        '
        Me.LabelEx80.AutoSize = True
        Me.LabelEx80.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx80.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx80.GuideText = Nothing
        Me.LabelEx80.Location = New System.Drawing.Point(26, 1098)
        Me.LabelEx80.Name = "LabelEx80"
        Me.LabelEx80.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx80.TabIndex = 1607
        Me.LabelEx80.Text = "31"
        Me.LabelEx80.Value = "31"
        '
        'LabelEx79
        '
        Me.LabelEx79.AutoSize = True
        Me.LabelEx79.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx79.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx79.GuideText = Nothing
        Me.LabelEx79.Location = New System.Drawing.Point(26, 1066)
        Me.LabelEx79.Name = "LabelEx79"
        Me.LabelEx79.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx79.TabIndex = 1606
        Me.LabelEx79.Text = "30"
        Me.LabelEx79.Value = "30"
        '
        'LabelEx78
        '
        Me.LabelEx78.AutoSize = True
        Me.LabelEx78.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx78.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx78.GuideText = Nothing
        Me.LabelEx78.Location = New System.Drawing.Point(26, 1034)
        Me.LabelEx78.Name = "LabelEx78"
        Me.LabelEx78.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx78.TabIndex = 1605
        Me.LabelEx78.Text = "29"
        Me.LabelEx78.Value = "29"
        '
        'LabelEx77
        '
        Me.LabelEx77.AutoSize = True
        Me.LabelEx77.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx77.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx77.GuideText = Nothing
        Me.LabelEx77.Location = New System.Drawing.Point(26, 1001)
        Me.LabelEx77.Name = "LabelEx77"
        Me.LabelEx77.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx77.TabIndex = 1604
        Me.LabelEx77.Text = "28"
        Me.LabelEx77.Value = "28"
        '
        'LabelEx76
        '
        Me.LabelEx76.AutoSize = True
        Me.LabelEx76.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx76.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx76.GuideText = Nothing
        Me.LabelEx76.Location = New System.Drawing.Point(26, 969)
        Me.LabelEx76.Name = "LabelEx76"
        Me.LabelEx76.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx76.TabIndex = 1603
        Me.LabelEx76.Text = "27"
        Me.LabelEx76.Value = "27"
        '
        'LabelEx75
        '
        Me.LabelEx75.AutoSize = True
        Me.LabelEx75.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx75.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx75.GuideText = Nothing
        Me.LabelEx75.Location = New System.Drawing.Point(26, 938)
        Me.LabelEx75.Name = "LabelEx75"
        Me.LabelEx75.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx75.TabIndex = 1602
        Me.LabelEx75.Text = "26"
        Me.LabelEx75.Value = "26"
        '
        'LabelEx74
        '
        Me.LabelEx74.AutoSize = True
        Me.LabelEx74.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx74.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx74.GuideText = Nothing
        Me.LabelEx74.Location = New System.Drawing.Point(26, 906)
        Me.LabelEx74.Name = "LabelEx74"
        Me.LabelEx74.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx74.TabIndex = 1601
        Me.LabelEx74.Text = "25"
        Me.LabelEx74.Value = "25"
        '
        'LabelEx73
        '
        Me.LabelEx73.AutoSize = True
        Me.LabelEx73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx73.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx73.GuideText = Nothing
        Me.LabelEx73.Location = New System.Drawing.Point(26, 874)
        Me.LabelEx73.Name = "LabelEx73"
        Me.LabelEx73.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx73.TabIndex = 1600
        Me.LabelEx73.Text = "24"
        Me.LabelEx73.Value = "24"
        '
        'LabelEx72
        '
        Me.LabelEx72.AutoSize = True
        Me.LabelEx72.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx72.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx72.GuideText = Nothing
        Me.LabelEx72.Location = New System.Drawing.Point(26, 841)
        Me.LabelEx72.Name = "LabelEx72"
        Me.LabelEx72.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx72.TabIndex = 1599
        Me.LabelEx72.Text = "23"
        Me.LabelEx72.Value = "23"
        '
        'LabelEx71
        '
        Me.LabelEx71.AutoSize = True
        Me.LabelEx71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx71.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx71.GuideText = Nothing
        Me.LabelEx71.Location = New System.Drawing.Point(26, 809)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx71.TabIndex = 1598
        Me.LabelEx71.Text = "22"
        Me.LabelEx71.Value = "22"
        '
        'LabelEx70
        '
        Me.LabelEx70.AutoSize = True
        Me.LabelEx70.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx70.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx70.GuideText = Nothing
        Me.LabelEx70.Location = New System.Drawing.Point(26, 777)
        Me.LabelEx70.Name = "LabelEx70"
        Me.LabelEx70.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx70.TabIndex = 1597
        Me.LabelEx70.Text = "21"
        Me.LabelEx70.Value = "21"
        '
        'LabelEx69
        '
        Me.LabelEx69.AutoSize = True
        Me.LabelEx69.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx69.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx69.GuideText = Nothing
        Me.LabelEx69.Location = New System.Drawing.Point(26, 744)
        Me.LabelEx69.Name = "LabelEx69"
        Me.LabelEx69.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx69.TabIndex = 1596
        Me.LabelEx69.Text = "20"
        Me.LabelEx69.Value = "20"
        '
        'LabelEx67
        '
        Me.LabelEx67.AutoSize = True
        Me.LabelEx67.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx67.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx67.GuideText = Nothing
        Me.LabelEx67.Location = New System.Drawing.Point(26, 712)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx67.TabIndex = 1595
        Me.LabelEx67.Text = "19"
        Me.LabelEx67.Value = "19"
        '
        'LabelEx65
        '
        Me.LabelEx65.AutoSize = True
        Me.LabelEx65.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx65.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx65.GuideText = Nothing
        Me.LabelEx65.Location = New System.Drawing.Point(26, 671)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx65.TabIndex = 1594
        Me.LabelEx65.Text = "18"
        Me.LabelEx65.Value = "18"
        '
        'LabelEx63
        '
        Me.LabelEx63.AutoSize = True
        Me.LabelEx63.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx63.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx63.GuideText = Nothing
        Me.LabelEx63.Location = New System.Drawing.Point(26, 625)
        Me.LabelEx63.Name = "LabelEx63"
        Me.LabelEx63.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx63.TabIndex = 1593
        Me.LabelEx63.Text = "17"
        Me.LabelEx63.Value = "17"
        '
        'LabelEx59
        '
        Me.LabelEx59.AutoSize = True
        Me.LabelEx59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx59.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx59.GuideText = Nothing
        Me.LabelEx59.Location = New System.Drawing.Point(26, 588)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx59.TabIndex = 1592
        Me.LabelEx59.Text = "16"
        Me.LabelEx59.Value = "16"
        '
        'LabelEx55
        '
        Me.LabelEx55.AutoSize = True
        Me.LabelEx55.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx55.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx55.GuideText = Nothing
        Me.LabelEx55.Location = New System.Drawing.Point(26, 556)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx55.TabIndex = 1591
        Me.LabelEx55.Text = "15"
        Me.LabelEx55.Value = "15"
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx51.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx51.GuideText = Nothing
        Me.LabelEx51.Location = New System.Drawing.Point(26, 524)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx51.TabIndex = 1590
        Me.LabelEx51.Text = "14"
        Me.LabelEx51.Value = "14"
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx49.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx49.GuideText = Nothing
        Me.LabelEx49.Location = New System.Drawing.Point(26, 492)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx49.TabIndex = 1589
        Me.LabelEx49.Text = "13"
        Me.LabelEx49.Value = "13"
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx48.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx48.GuideText = Nothing
        Me.LabelEx48.Location = New System.Drawing.Point(26, 459)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx48.TabIndex = 1588
        Me.LabelEx48.Text = "12"
        Me.LabelEx48.Value = "12"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx41.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx41.GuideText = Nothing
        Me.LabelEx41.Location = New System.Drawing.Point(26, 417)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx41.TabIndex = 1587
        Me.LabelEx41.Text = "11"
        Me.LabelEx41.Value = "11"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx39.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx39.GuideText = Nothing
        Me.LabelEx39.Location = New System.Drawing.Point(26, 367)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx39.TabIndex = 1586
        Me.LabelEx39.Text = "10"
        Me.LabelEx39.Value = "10"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx35.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx35.GuideText = Nothing
        Me.LabelEx35.Location = New System.Drawing.Point(26, 324)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx35.TabIndex = 1585
        Me.LabelEx35.Text = " 9"
        Me.LabelEx35.Value = " 9"
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx29.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx29.GuideText = Nothing
        Me.LabelEx29.Location = New System.Drawing.Point(26, 286)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx29.TabIndex = 1584
        Me.LabelEx29.Text = " 8"
        Me.LabelEx29.Value = " 8"
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx26.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx26.GuideText = Nothing
        Me.LabelEx26.Location = New System.Drawing.Point(26, 245)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx26.TabIndex = 1583
        Me.LabelEx26.Text = " 7"
        Me.LabelEx26.Value = " 7"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx6.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx6.GuideText = Nothing
        Me.LabelEx6.Location = New System.Drawing.Point(26, 200)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx6.TabIndex = 1582
        Me.LabelEx6.Text = " 6"
        Me.LabelEx6.Value = " 6"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx5.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx5.GuideText = Nothing
        Me.LabelEx5.Location = New System.Drawing.Point(26, 157)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx5.TabIndex = 1581
        Me.LabelEx5.Text = " 5"
        Me.LabelEx5.Value = " 5"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx4.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx4.GuideText = Nothing
        Me.LabelEx4.Location = New System.Drawing.Point(26, 112)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx4.TabIndex = 1580
        Me.LabelEx4.Text = " 4"
        Me.LabelEx4.Value = " 4"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx3.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx3.GuideText = Nothing
        Me.LabelEx3.Location = New System.Drawing.Point(26, 75)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx3.TabIndex = 1579
        Me.LabelEx3.Text = " 3"
        Me.LabelEx3.Value = " 3"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx2.GuideText = Nothing
        Me.LabelEx2.Location = New System.Drawing.Point(26, 42)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx2.TabIndex = 1578
        Me.LabelEx2.Text = " 2"
        Me.LabelEx2.Value = " 2"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
    End Sub

End Class
