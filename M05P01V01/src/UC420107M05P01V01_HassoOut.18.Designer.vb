Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()

        '
        'lblTodokeKeishoKbn
        '
        Me.lblTodokeKeishoKbn.Text = "お届け先 敬称区分:"
        Me.lblTodokeKeishoKbn.Value = "お届け先 敬称区分:"
        '
        'lblTodokeMail1Adr
        '
        Me.lblTodokeMail1Adr.AutoSize = True
        Me.lblTodokeMail1Adr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeMail1Adr.Group = Nothing
        Me.lblTodokeMail1Adr.GuideText = Nothing
        Me.lblTodokeMail1Adr.Location = New System.Drawing.Point(110, 1131)
        Me.lblTodokeMail1Adr.Name = "lblTodokeMail1Adr"
        Me.lblTodokeMail1Adr.Size = New System.Drawing.Size(189, 13)
        Me.lblTodokeMail1Adr.TabIndex = 403
        Me.lblTodokeMail1Adr.Text = "お届け先 メールアドレス１:"
        Me.lblTodokeMail1Adr.Value = "お届け先 メールアドレス１:"
        '
        'lblTodokeKokyakuTel
        '
        Me.lblTodokeKokyakuTel.AutoSize = True
        Me.lblTodokeKokyakuTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKokyakuTel.Group = Nothing
        Me.lblTodokeKokyakuTel.GuideText = Nothing
        Me.lblTodokeKokyakuTel.Location = New System.Drawing.Point(166, 1099)
        Me.lblTodokeKokyakuTel.Name = "lblTodokeKokyakuTel"
        Me.lblTodokeKokyakuTel.Size = New System.Drawing.Size(133, 13)
        Me.lblTodokeKokyakuTel.TabIndex = 404
        Me.lblTodokeKokyakuTel.Text = "お届け先 電話番号:"
        Me.lblTodokeKokyakuTel.Value = "お届け先 電話番号:"
        '
        'txtTodokeKyokudomeZip_1
        '
        Me.txtTodokeKyokudomeZip_1.AllowDrop = True
        Me.txtTodokeKyokudomeZip_1.AllowSpace = False
        Me.txtTodokeKyokudomeZip_1.BackColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomeZip_1.BgColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomeZip_1.CanCustomilze = True
        Me.txtTodokeKyokudomeZip_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKyokudomeZip_1.Format = Nothing
        Me.txtTodokeKyokudomeZip_1.Group = Nothing
        Me.txtTodokeKyokudomeZip_1.GuideText = Nothing
        Me.txtTodokeKyokudomeZip_1.HighLightText = True
        Me.txtTodokeKyokudomeZip_1.IsRequired = False
        Me.txtTodokeKyokudomeZip_1.LinkLabelControl = Nothing
        Me.txtTodokeKyokudomeZip_1.Location = New System.Drawing.Point(303, 1194)
        Me.txtTodokeKyokudomeZip_1.MaxLength = 4
        Me.txtTodokeKyokudomeZip_1.Name = "txtTodokeKyokudomeZip_1"
        Me.txtTodokeKyokudomeZip_1.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKyokudomeZip_1.TabIndex = 423
        Me.txtTodokeKyokudomeZip_1.Tag = "9"
        Me.txtTodokeKyokudomeZip_1.Value = ""
        '
        'lblTodokeKyokudomeZip
        '
        Me.lblTodokeKyokudomeZip.AutoSize = True
        Me.lblTodokeKyokudomeZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKyokudomeZip.Group = Nothing
        Me.lblTodokeKyokudomeZip.GuideText = Nothing
        Me.lblTodokeKyokudomeZip.Location = New System.Drawing.Point(124, 1197)
        Me.lblTodokeKyokudomeZip.Name = "lblTodokeKyokudomeZip"
        Me.lblTodokeKyokudomeZip.Size = New System.Drawing.Size(175, 13)
        Me.lblTodokeKyokudomeZip.TabIndex = 405
        Me.lblTodokeKyokudomeZip.Text = "お届け先 局留め郵便番号:"
        Me.lblTodokeKyokudomeZip.Value = "お届け先 局留め郵便番号:"
        '
        'LabelEx95
        '
        Me.LabelEx95.AutoSize = True
        Me.LabelEx95.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx95.Group = Nothing
        Me.LabelEx95.GuideText = Nothing
        Me.LabelEx95.Location = New System.Drawing.Point(332, 1164)
        Me.LabelEx95.Name = "LabelEx95"
        Me.LabelEx95.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx95.TabIndex = 396
        Me.LabelEx95.Text = "列目"
        Me.LabelEx95.Value = "列目"
        '
        'LabelEx100
        '
        Me.LabelEx100.AutoSize = True
        Me.LabelEx100.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx100.Group = Nothing
        Me.LabelEx100.GuideText = Nothing
        Me.LabelEx100.Location = New System.Drawing.Point(332, 1229)
        Me.LabelEx100.Name = "LabelEx100"
        Me.LabelEx100.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx100.TabIndex = 391
        Me.LabelEx100.Text = "列目"
        Me.LabelEx100.Value = "列目"
        '
        'LabelEx81
        '
        Me.LabelEx81.AutoSize = True
        Me.LabelEx81.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx81.Group = Nothing
        Me.LabelEx81.GuideText = Nothing
        Me.LabelEx81.Location = New System.Drawing.Point(332, 1068)
        Me.LabelEx81.Name = "LabelEx81"
        Me.LabelEx81.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx81.TabIndex = 400
        Me.LabelEx81.Text = "列目"
        Me.LabelEx81.Value = "列目"
        '
        'LabelEx87
        '
        Me.LabelEx87.AutoSize = True
        Me.LabelEx87.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx87.Group = Nothing
        Me.LabelEx87.GuideText = Nothing
        Me.LabelEx87.Location = New System.Drawing.Point(332, 1132)
        Me.LabelEx87.Name = "LabelEx87"
        Me.LabelEx87.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx87.TabIndex = 402
        Me.LabelEx87.Text = "列目"
        Me.LabelEx87.Value = "列目"
        '
        'LabelEx68
        '
        Me.LabelEx68.AutoSize = True
        Me.LabelEx68.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx68.Group = Nothing
        Me.LabelEx68.GuideText = Nothing
        Me.LabelEx68.Location = New System.Drawing.Point(332, 1100)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx68.TabIndex = 397
        Me.LabelEx68.Text = "列目"
        Me.LabelEx68.Value = "列目"
        '
        'LabelEx97
        '
        Me.LabelEx97.AutoSize = True
        Me.LabelEx97.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx97.Group = Nothing
        Me.LabelEx97.GuideText = Nothing
        Me.LabelEx97.Location = New System.Drawing.Point(332, 1197)
        Me.LabelEx97.Name = "LabelEx97"
        Me.LabelEx97.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx97.TabIndex = 399
        Me.LabelEx97.Text = "列目"
        Me.LabelEx97.Value = "列目"
        '
        'txtTodokeKokyaku2NmFix
        '
        Me.txtTodokeKokyaku2NmFix.AllowSpace = False
        Me.txtTodokeKokyaku2NmFix.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyaku2NmFix.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyaku2NmFix.CanCustomilze = True
        Me.txtTodokeKokyaku2NmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyaku2NmFix.Format = Nothing
        Me.txtTodokeKokyaku2NmFix.Group = Nothing
        Me.txtTodokeKokyaku2NmFix.GuideText = Nothing
        Me.txtTodokeKokyaku2NmFix.HighLightText = True
        Me.txtTodokeKokyaku2NmFix.IsRequired = False
        Me.txtTodokeKokyaku2NmFix.LinkLabelControl = Nothing
        Me.txtTodokeKokyaku2NmFix.Location = New System.Drawing.Point(608, 1014)
        Me.txtTodokeKokyaku2NmFix.Multiline = True
        Me.txtTodokeKokyaku2NmFix.Name = "txtTodokeKokyaku2NmFix"
        Me.txtTodokeKokyaku2NmFix.Size = New System.Drawing.Size(150, 38)
        Me.txtTodokeKokyaku2NmFix.TabIndex = 367
        Me.txtTodokeKokyaku2NmFix.Value = ""
        '
        'txtTodokeKokyaku2Nm
        '
        Me.txtTodokeKokyaku2Nm.AllowDrop = True
        Me.txtTodokeKokyaku2Nm.AllowSpace = False
        Me.txtTodokeKokyaku2Nm.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyaku2Nm.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyaku2Nm.CanCustomilze = True
        Me.txtTodokeKokyaku2Nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyaku2Nm.Format = Nothing
        Me.txtTodokeKokyaku2Nm.Group = Nothing
        Me.txtTodokeKokyaku2Nm.GuideText = Nothing
        Me.txtTodokeKokyaku2Nm.HighLightText = True
        Me.txtTodokeKokyaku2Nm.IsRequired = False
        Me.txtTodokeKokyaku2Nm.LinkLabelControl = Nothing
        Me.txtTodokeKokyaku2Nm.Location = New System.Drawing.Point(303, 1024)
        Me.txtTodokeKokyaku2Nm.MaxLength = 4
        Me.txtTodokeKokyaku2Nm.Name = "txtTodokeKokyaku2Nm"
        Me.txtTodokeKokyaku2Nm.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyaku2Nm.TabIndex = 368
        Me.txtTodokeKokyaku2Nm.Tag = "9"
        Me.txtTodokeKokyaku2Nm.Value = ""
        '
        'lblTodokeKokyaku2Nm
        '
        Me.lblTodokeKokyaku2Nm.AutoSize = True
        Me.lblTodokeKokyaku2Nm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKokyaku2Nm.Group = Nothing
        Me.lblTodokeKokyaku2Nm.GuideText = Nothing
        Me.lblTodokeKokyaku2Nm.Location = New System.Drawing.Point(187, 1027)
        Me.lblTodokeKokyaku2Nm.Name = "lblTodokeKokyaku2Nm"
        Me.lblTodokeKokyaku2Nm.Size = New System.Drawing.Size(112, 13)
        Me.lblTodokeKokyaku2Nm.TabIndex = 366
        Me.lblTodokeKokyaku2Nm.Text = "お届け先 名称2:"
        Me.lblTodokeKokyaku2Nm.Value = "お届け先 名称2:"
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx22.Group = Nothing
        Me.LabelEx22.GuideText = Nothing
        Me.LabelEx22.Location = New System.Drawing.Point(332, 1027)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx22.TabIndex = 365
        Me.LabelEx22.Text = "列目"
        Me.LabelEx22.Value = "列目"
        '
        'txtTodokeKokyaku1NmFix
        '
        Me.txtTodokeKokyaku1NmFix.AllowSpace = False
        Me.txtTodokeKokyaku1NmFix.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyaku1NmFix.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyaku1NmFix.CanCustomilze = True
        Me.txtTodokeKokyaku1NmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyaku1NmFix.Format = Nothing
        Me.txtTodokeKokyaku1NmFix.Group = Nothing
        Me.txtTodokeKokyaku1NmFix.GuideText = Nothing
        Me.txtTodokeKokyaku1NmFix.HighLightText = True
        Me.txtTodokeKokyaku1NmFix.IsRequired = False
        Me.txtTodokeKokyaku1NmFix.LinkLabelControl = Nothing
        Me.txtTodokeKokyaku1NmFix.Location = New System.Drawing.Point(608, 963)
        Me.txtTodokeKokyaku1NmFix.Multiline = True
        Me.txtTodokeKokyaku1NmFix.Name = "txtTodokeKokyaku1NmFix"
        Me.txtTodokeKokyaku1NmFix.Size = New System.Drawing.Size(150, 38)
        Me.txtTodokeKokyaku1NmFix.TabIndex = 361
        Me.txtTodokeKokyaku1NmFix.Value = ""
        '
        'txtTodokeKokyaku1Nm
        '
        Me.txtTodokeKokyaku1Nm.AllowDrop = True
        Me.txtTodokeKokyaku1Nm.AllowSpace = False
        Me.txtTodokeKokyaku1Nm.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyaku1Nm.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyaku1Nm.CanCustomilze = True
        Me.txtTodokeKokyaku1Nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyaku1Nm.Format = Nothing
        Me.txtTodokeKokyaku1Nm.Group = Nothing
        Me.txtTodokeKokyaku1Nm.GuideText = Nothing
        Me.txtTodokeKokyaku1Nm.HighLightText = True
        Me.txtTodokeKokyaku1Nm.IsRequired = False
        Me.txtTodokeKokyaku1Nm.LinkLabelControl = Nothing
        Me.txtTodokeKokyaku1Nm.Location = New System.Drawing.Point(303, 973)
        Me.txtTodokeKokyaku1Nm.MaxLength = 4
        Me.txtTodokeKokyaku1Nm.Name = "txtTodokeKokyaku1Nm"
        Me.txtTodokeKokyaku1Nm.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyaku1Nm.TabIndex = 362
        Me.txtTodokeKokyaku1Nm.Tag = "9"
        Me.txtTodokeKokyaku1Nm.Value = ""
        '
        'lblTodokeKokyaku1Nm
        '
        Me.lblTodokeKokyaku1Nm.AutoSize = True
        Me.lblTodokeKokyaku1Nm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKokyaku1Nm.Group = Nothing
        Me.lblTodokeKokyaku1Nm.GuideText = Nothing
        Me.lblTodokeKokyaku1Nm.Location = New System.Drawing.Point(187, 976)
        Me.lblTodokeKokyaku1Nm.Name = "lblTodokeKokyaku1Nm"
        Me.lblTodokeKokyaku1Nm.Size = New System.Drawing.Size(112, 13)
        Me.lblTodokeKokyaku1Nm.TabIndex = 360
        Me.lblTodokeKokyaku1Nm.Text = "お届け先 名称1:"
        Me.lblTodokeKokyaku1Nm.Value = "お届け先 名称1:"
        '
        'LabelEx77
        '
        Me.LabelEx77.AutoSize = True
        Me.LabelEx77.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx77.Group = Nothing
        Me.LabelEx77.GuideText = Nothing
        Me.LabelEx77.Location = New System.Drawing.Point(332, 976)
        Me.LabelEx77.Name = "LabelEx77"
        Me.LabelEx77.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx77.TabIndex = 359
        Me.LabelEx77.Text = "列目"
        Me.LabelEx77.Value = "列目"
        '
        'txtTodokeKokyakuAdr3Fix
        '
        Me.txtTodokeKokyakuAdr3Fix.AllowSpace = False
        Me.txtTodokeKokyakuAdr3Fix.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuAdr3Fix.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuAdr3Fix.CanCustomilze = True
        Me.txtTodokeKokyakuAdr3Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuAdr3Fix.Format = Nothing
        Me.txtTodokeKokyakuAdr3Fix.Group = Nothing
        Me.txtTodokeKokyakuAdr3Fix.GuideText = Nothing
        Me.txtTodokeKokyakuAdr3Fix.HighLightText = True
        Me.txtTodokeKokyakuAdr3Fix.IsRequired = False
        Me.txtTodokeKokyakuAdr3Fix.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuAdr3Fix.Location = New System.Drawing.Point(608, 912)
        Me.txtTodokeKokyakuAdr3Fix.Multiline = True
        Me.txtTodokeKokyakuAdr3Fix.Name = "txtTodokeKokyakuAdr3Fix"
        Me.txtTodokeKokyakuAdr3Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtTodokeKokyakuAdr3Fix.TabIndex = 355
        Me.txtTodokeKokyakuAdr3Fix.Value = ""
        '
        'txtTodokeKokyakuAdr3
        '
        Me.txtTodokeKokyakuAdr3.AllowDrop = True
        Me.txtTodokeKokyakuAdr3.AllowSpace = False
        Me.txtTodokeKokyakuAdr3.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuAdr3.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuAdr3.CanCustomilze = True
        Me.txtTodokeKokyakuAdr3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuAdr3.Format = Nothing
        Me.txtTodokeKokyakuAdr3.Group = Nothing
        Me.txtTodokeKokyakuAdr3.GuideText = Nothing
        Me.txtTodokeKokyakuAdr3.HighLightText = True
        Me.txtTodokeKokyakuAdr3.IsRequired = False
        Me.txtTodokeKokyakuAdr3.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuAdr3.Location = New System.Drawing.Point(303, 922)
        Me.txtTodokeKokyakuAdr3.MaxLength = 4
        Me.txtTodokeKokyakuAdr3.Name = "txtTodokeKokyakuAdr3"
        Me.txtTodokeKokyakuAdr3.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyakuAdr3.TabIndex = 356
        Me.txtTodokeKokyakuAdr3.Tag = "9"
        Me.txtTodokeKokyakuAdr3.Value = ""
        '
        'lblTodokeKokyakuAdr3
        '
        Me.lblTodokeKokyakuAdr3.AutoSize = True
        Me.lblTodokeKokyakuAdr3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKokyakuAdr3.Group = Nothing
        Me.lblTodokeKokyakuAdr3.GuideText = Nothing
        Me.lblTodokeKokyakuAdr3.Location = New System.Drawing.Point(187, 925)
        Me.lblTodokeKokyakuAdr3.Name = "lblTodokeKokyakuAdr3"
        Me.lblTodokeKokyakuAdr3.Size = New System.Drawing.Size(112, 13)
        Me.lblTodokeKokyakuAdr3.TabIndex = 354
        Me.lblTodokeKokyakuAdr3.Text = "お届け先 住所3:"
        Me.lblTodokeKokyakuAdr3.Value = "お届け先 住所3:"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx20.Group = Nothing
        Me.LabelEx20.GuideText = Nothing
        Me.LabelEx20.Location = New System.Drawing.Point(332, 925)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx20.TabIndex = 353
        Me.LabelEx20.Text = "列目"
        Me.LabelEx20.Value = "列目"
        '
        'txtTodokeKokyakuAdr2Fix
        '
        Me.txtTodokeKokyakuAdr2Fix.AllowSpace = False
        Me.txtTodokeKokyakuAdr2Fix.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuAdr2Fix.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuAdr2Fix.CanCustomilze = True
        Me.txtTodokeKokyakuAdr2Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuAdr2Fix.Format = Nothing
        Me.txtTodokeKokyakuAdr2Fix.Group = Nothing
        Me.txtTodokeKokyakuAdr2Fix.GuideText = Nothing
        Me.txtTodokeKokyakuAdr2Fix.HighLightText = True
        Me.txtTodokeKokyakuAdr2Fix.IsRequired = False
        Me.txtTodokeKokyakuAdr2Fix.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuAdr2Fix.Location = New System.Drawing.Point(608, 861)
        Me.txtTodokeKokyakuAdr2Fix.Multiline = True
        Me.txtTodokeKokyakuAdr2Fix.Name = "txtTodokeKokyakuAdr2Fix"
        Me.txtTodokeKokyakuAdr2Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtTodokeKokyakuAdr2Fix.TabIndex = 347
        Me.txtTodokeKokyakuAdr2Fix.Value = ""
        '
        'txtTodokeKokyakuAdr2
        '
        Me.txtTodokeKokyakuAdr2.AllowDrop = True
        Me.txtTodokeKokyakuAdr2.AllowSpace = False
        Me.txtTodokeKokyakuAdr2.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuAdr2.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuAdr2.CanCustomilze = True
        Me.txtTodokeKokyakuAdr2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuAdr2.Format = Nothing
        Me.txtTodokeKokyakuAdr2.Group = Nothing
        Me.txtTodokeKokyakuAdr2.GuideText = Nothing
        Me.txtTodokeKokyakuAdr2.HighLightText = True
        Me.txtTodokeKokyakuAdr2.IsRequired = False
        Me.txtTodokeKokyakuAdr2.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuAdr2.Location = New System.Drawing.Point(303, 871)
        Me.txtTodokeKokyakuAdr2.MaxLength = 4
        Me.txtTodokeKokyakuAdr2.Name = "txtTodokeKokyakuAdr2"
        Me.txtTodokeKokyakuAdr2.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyakuAdr2.TabIndex = 348
        Me.txtTodokeKokyakuAdr2.Tag = "9"
        Me.txtTodokeKokyakuAdr2.Value = ""
        '
        'lblTodokeKokyakuAdr2
        '
        Me.lblTodokeKokyakuAdr2.AutoSize = True
        Me.lblTodokeKokyakuAdr2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKokyakuAdr2.Group = Nothing
        Me.lblTodokeKokyakuAdr2.GuideText = Nothing
        Me.lblTodokeKokyakuAdr2.Location = New System.Drawing.Point(187, 874)
        Me.lblTodokeKokyakuAdr2.Name = "lblTodokeKokyakuAdr2"
        Me.lblTodokeKokyakuAdr2.Size = New System.Drawing.Size(112, 13)
        Me.lblTodokeKokyakuAdr2.TabIndex = 346
        Me.lblTodokeKokyakuAdr2.Text = "お届け先 住所2:"
        Me.lblTodokeKokyakuAdr2.Value = "お届け先 住所2:"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx18.Group = Nothing
        Me.LabelEx18.GuideText = Nothing
        Me.LabelEx18.Location = New System.Drawing.Point(332, 874)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx18.TabIndex = 345
        Me.LabelEx18.Text = "列目"
        Me.LabelEx18.Value = "列目"
        '
        'txtTodokeKokyakuAdr1Fix
        '
        Me.txtTodokeKokyakuAdr1Fix.AllowSpace = False
        Me.txtTodokeKokyakuAdr1Fix.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuAdr1Fix.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuAdr1Fix.CanCustomilze = True
        Me.txtTodokeKokyakuAdr1Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuAdr1Fix.Format = Nothing
        Me.txtTodokeKokyakuAdr1Fix.Group = Nothing
        Me.txtTodokeKokyakuAdr1Fix.GuideText = Nothing
        Me.txtTodokeKokyakuAdr1Fix.HighLightText = True
        Me.txtTodokeKokyakuAdr1Fix.IsRequired = False
        Me.txtTodokeKokyakuAdr1Fix.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuAdr1Fix.Location = New System.Drawing.Point(608, 810)
        Me.txtTodokeKokyakuAdr1Fix.Multiline = True
        Me.txtTodokeKokyakuAdr1Fix.Name = "txtTodokeKokyakuAdr1Fix"
        Me.txtTodokeKokyakuAdr1Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtTodokeKokyakuAdr1Fix.TabIndex = 335
        Me.txtTodokeKokyakuAdr1Fix.Value = ""
        '
        'txtTodokeKokyakuKeyCdFix
        '
        Me.txtTodokeKokyakuKeyCdFix.AllowSpace = False
        Me.txtTodokeKokyakuKeyCdFix.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuKeyCdFix.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuKeyCdFix.CanCustomilze = True
        Me.txtTodokeKokyakuKeyCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuKeyCdFix.Format = Nothing
        Me.txtTodokeKokyakuKeyCdFix.Group = Nothing
        Me.txtTodokeKokyakuKeyCdFix.GuideText = Nothing
        Me.txtTodokeKokyakuKeyCdFix.HighLightText = True
        Me.txtTodokeKokyakuKeyCdFix.IsRequired = False
        Me.txtTodokeKokyakuKeyCdFix.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuKeyCdFix.Location = New System.Drawing.Point(608, 746)
        Me.txtTodokeKokyakuKeyCdFix.Name = "txtTodokeKokyakuKeyCdFix"
        Me.txtTodokeKokyakuKeyCdFix.Size = New System.Drawing.Size(152, 19)
        Me.txtTodokeKokyakuKeyCdFix.TabIndex = 334
        Me.txtTodokeKokyakuKeyCdFix.Value = ""
        '
        'txtTodokeKokyakuZipFix
        '
        Me.txtTodokeKokyakuZipFix.AllowSpace = False
        Me.txtTodokeKokyakuZipFix.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuZipFix.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuZipFix.CanCustomilze = True
        Me.txtTodokeKokyakuZipFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuZipFix.Format = Nothing
        Me.txtTodokeKokyakuZipFix.Group = Nothing
        Me.txtTodokeKokyakuZipFix.GuideText = Nothing
        Me.txtTodokeKokyakuZipFix.HighLightText = True
        Me.txtTodokeKokyakuZipFix.IsRequired = False
        Me.txtTodokeKokyakuZipFix.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuZipFix.Location = New System.Drawing.Point(608, 778)
        Me.txtTodokeKokyakuZipFix.Name = "txtTodokeKokyakuZipFix"
        Me.txtTodokeKokyakuZipFix.Size = New System.Drawing.Size(58, 19)
        Me.txtTodokeKokyakuZipFix.TabIndex = 336
        Me.txtTodokeKokyakuZipFix.Text = "___-____"
        Me.txtTodokeKokyakuZipFix.Value = "___-____"
        '
        'txtTodokeKokyakuAdr1
        '
        Me.txtTodokeKokyakuAdr1.AllowDrop = True
        Me.txtTodokeKokyakuAdr1.AllowSpace = False
        Me.txtTodokeKokyakuAdr1.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuAdr1.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuAdr1.CanCustomilze = True
        Me.txtTodokeKokyakuAdr1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuAdr1.Format = Nothing
        Me.txtTodokeKokyakuAdr1.Group = Nothing
        Me.txtTodokeKokyakuAdr1.GuideText = Nothing
        Me.txtTodokeKokyakuAdr1.HighLightText = True
        Me.txtTodokeKokyakuAdr1.IsRequired = False
        Me.txtTodokeKokyakuAdr1.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuAdr1.Location = New System.Drawing.Point(303, 820)
        Me.txtTodokeKokyakuAdr1.MaxLength = 4
        Me.txtTodokeKokyakuAdr1.Name = "txtTodokeKokyakuAdr1"
        Me.txtTodokeKokyakuAdr1.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyakuAdr1.TabIndex = 333
        Me.txtTodokeKokyakuAdr1.Tag = "9"
        Me.txtTodokeKokyakuAdr1.Value = ""
        '
        'lblTodokeKokyakuAdr1
        '
        Me.lblTodokeKokyakuAdr1.AutoSize = True
        Me.lblTodokeKokyakuAdr1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKokyakuAdr1.Group = Nothing
        Me.lblTodokeKokyakuAdr1.GuideText = Nothing
        Me.lblTodokeKokyakuAdr1.Location = New System.Drawing.Point(187, 823)
        Me.lblTodokeKokyakuAdr1.Name = "lblTodokeKokyakuAdr1"
        Me.lblTodokeKokyakuAdr1.Size = New System.Drawing.Size(112, 13)
        Me.lblTodokeKokyakuAdr1.TabIndex = 331
        Me.lblTodokeKokyakuAdr1.Text = "お届け先 住所1:"
        Me.lblTodokeKokyakuAdr1.Value = "お届け先 住所1:"
        '
        'txtTodokeKokyakuKeyCd_1
        '
        Me.txtTodokeKokyakuKeyCd_1.AllowDrop = True
        Me.txtTodokeKokyakuKeyCd_1.AllowSpace = False
        Me.txtTodokeKokyakuKeyCd_1.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuKeyCd_1.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuKeyCd_1.CanCustomilze = True
        Me.txtTodokeKokyakuKeyCd_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuKeyCd_1.Format = Nothing
        Me.txtTodokeKokyakuKeyCd_1.Group = Nothing
        Me.txtTodokeKokyakuKeyCd_1.GuideText = Nothing
        Me.txtTodokeKokyakuKeyCd_1.HighLightText = True
        Me.txtTodokeKokyakuKeyCd_1.IsRequired = False
        Me.txtTodokeKokyakuKeyCd_1.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuKeyCd_1.Location = New System.Drawing.Point(303, 746)
        Me.txtTodokeKokyakuKeyCd_1.MaxLength = 4
        Me.txtTodokeKokyakuKeyCd_1.Name = "txtTodokeKokyakuKeyCd_1"
        Me.txtTodokeKokyakuKeyCd_1.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyakuKeyCd_1.TabIndex = 337
        Me.txtTodokeKokyakuKeyCd_1.Tag = "9"
        Me.txtTodokeKokyakuKeyCd_1.Value = ""
        '
        'txtTodokeKokyakuZip_1
        '
        Me.txtTodokeKokyakuZip_1.AllowDrop = True
        Me.txtTodokeKokyakuZip_1.AllowSpace = False
        Me.txtTodokeKokyakuZip_1.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuZip_1.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuZip_1.CanCustomilze = True
        Me.txtTodokeKokyakuZip_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuZip_1.Format = Nothing
        Me.txtTodokeKokyakuZip_1.Group = Nothing
        Me.txtTodokeKokyakuZip_1.GuideText = Nothing
        Me.txtTodokeKokyakuZip_1.HighLightText = True
        Me.txtTodokeKokyakuZip_1.IsRequired = False
        Me.txtTodokeKokyakuZip_1.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuZip_1.Location = New System.Drawing.Point(303, 778)
        Me.txtTodokeKokyakuZip_1.MaxLength = 4
        Me.txtTodokeKokyakuZip_1.Name = "txtTodokeKokyakuZip_1"
        Me.txtTodokeKokyakuZip_1.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyakuZip_1.TabIndex = 338
        Me.txtTodokeKokyakuZip_1.Tag = "9"
        Me.txtTodokeKokyakuZip_1.Value = ""
        '
        'lblTodokeKokyakuKeyCd
        '
        Me.lblTodokeKokyakuKeyCd.AutoSize = True
        Me.lblTodokeKokyakuKeyCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKokyakuKeyCd.Group = Nothing
        Me.lblTodokeKokyakuKeyCd.GuideText = Nothing
        Me.lblTodokeKokyakuKeyCd.Location = New System.Drawing.Point(180, 748)
        Me.lblTodokeKokyakuKeyCd.Name = "lblTodokeKokyakuKeyCd"
        Me.lblTodokeKokyakuKeyCd.Size = New System.Drawing.Size(119, 13)
        Me.lblTodokeKokyakuKeyCd.TabIndex = 332
        Me.lblTodokeKokyakuKeyCd.Text = "お届け先 コード:"
        Me.lblTodokeKokyakuKeyCd.Value = "お届け先 コード:"
        '
        'lblTodokeKokyakuZip
        '
        Me.lblTodokeKokyakuZip.AutoSize = True
        Me.lblTodokeKokyakuZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKokyakuZip.Group = Nothing
        Me.lblTodokeKokyakuZip.GuideText = Nothing
        Me.lblTodokeKokyakuZip.Location = New System.Drawing.Point(166, 780)
        Me.lblTodokeKokyakuZip.Name = "lblTodokeKokyakuZip"
        Me.lblTodokeKokyakuZip.Size = New System.Drawing.Size(133, 13)
        Me.lblTodokeKokyakuZip.TabIndex = 330
        Me.lblTodokeKokyakuZip.Text = "お届け先 郵便番号:"
        Me.lblTodokeKokyakuZip.Value = "お届け先 郵便番号:"
        '
        'LabelEx72
        '
        Me.LabelEx72.AutoSize = True
        Me.LabelEx72.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx72.Group = Nothing
        Me.LabelEx72.GuideText = Nothing
        Me.LabelEx72.Location = New System.Drawing.Point(332, 823)
        Me.LabelEx72.Name = "LabelEx72"
        Me.LabelEx72.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx72.TabIndex = 326
        Me.LabelEx72.Text = "列目"
        Me.LabelEx72.Value = "列目"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
