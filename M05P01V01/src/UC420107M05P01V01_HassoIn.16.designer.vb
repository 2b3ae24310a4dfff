Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    '''<remarks>
    '''デザイナでの変更をサポートするために必要です。
    '''このメソッドの内容を、コード エディタを使用して変更しないように注意してください。
    '''</remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'txtTodokeKokyaku2NmFix
        '
        Me.txtTodokeKokyaku2NmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyaku2NmFix.Format = Nothing
        Me.txtTodokeKokyaku2NmFix.Group = Nothing
        Me.txtTodokeKokyaku2NmFix.GuideText = Nothing
        Me.txtTodokeKokyaku2NmFix.HighLightText = True
        Me.txtTodokeKokyaku2NmFix.IsRequired = False
        Me.txtTodokeKokyaku2NmFix.LinkLabelControl = Nothing
        Me.txtTodokeKokyaku2NmFix.Location = New System.Drawing.Point(620, 694)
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
        Me.txtTodokeKokyaku2Nm.Location = New System.Drawing.Point(283, 704)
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
        Me.lblTodokeKokyaku2Nm.Location = New System.Drawing.Point(167, 707)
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
        Me.LabelEx22.Location = New System.Drawing.Point(312, 707)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx22.TabIndex = 365
        Me.LabelEx22.Text = "列目"
        Me.LabelEx22.Value = "列目"
        '
        'Panel50
        '
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Location = New System.Drawing.Point(26, 687)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(750, 1)
        Me.Panel50.TabIndex = 363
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
        Me.txtTodokeKokyaku1NmFix.Location = New System.Drawing.Point(620, 643)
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
        Me.txtTodokeKokyaku1Nm.Location = New System.Drawing.Point(283, 653)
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
        Me.lblTodokeKokyaku1Nm.Location = New System.Drawing.Point(167, 656)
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
        Me.LabelEx77.Location = New System.Drawing.Point(312, 656)
        Me.LabelEx77.Name = "LabelEx77"
        Me.LabelEx77.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx77.TabIndex = 359
        Me.LabelEx77.Text = "列目"
        Me.LabelEx77.Value = "列目"
        '
        'Panel47
        '
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Location = New System.Drawing.Point(26, 636)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(750, 1)
        Me.Panel47.TabIndex = 357
        '
        'Panel48
        '
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Location = New System.Drawing.Point(26, 687)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(750, 1)
        Me.Panel48.TabIndex = 358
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
        Me.txtTodokeKokyakuAdr3Fix.Location = New System.Drawing.Point(620, 592)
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
        Me.txtTodokeKokyakuAdr3.Location = New System.Drawing.Point(283, 602)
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
        Me.lblTodokeKokyakuAdr3.Location = New System.Drawing.Point(167, 605)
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
        Me.LabelEx20.Location = New System.Drawing.Point(312, 605)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx20.TabIndex = 353
        Me.LabelEx20.Text = "列目"
        Me.LabelEx20.Value = "列目"
        '
        'Panel44
        '
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Location = New System.Drawing.Point(26, 636)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(750, 1)
        Me.Panel44.TabIndex = 350
        '
        'Panel49
        '
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Location = New System.Drawing.Point(26, 585)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(750, 1)
        Me.Panel49.TabIndex = 351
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
        Me.txtTodokeKokyakuAdr2Fix.Location = New System.Drawing.Point(620, 541)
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
        Me.txtTodokeKokyakuAdr2.Location = New System.Drawing.Point(283, 551)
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
        Me.lblTodokeKokyakuAdr2.Location = New System.Drawing.Point(167, 554)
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
        Me.LabelEx18.Location = New System.Drawing.Point(312, 554)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx18.TabIndex = 345
        Me.LabelEx18.Text = "列目"
        Me.LabelEx18.Value = "列目"
        '
        'Panel43
        '
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Location = New System.Drawing.Point(26, 585)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(750, 1)
        Me.Panel43.TabIndex = 342
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Location = New System.Drawing.Point(26, 450)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(750, 1)
        Me.Panel45.TabIndex = 344
        '
        'Panel46
        '
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Location = New System.Drawing.Point(26, 534)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(750, 1)
        Me.Panel46.TabIndex = 343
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
        Me.txtTodokeKokyakuAdr1Fix.Location = New System.Drawing.Point(620, 490)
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
        Me.txtTodokeKokyakuKeyCdFix.Location = New System.Drawing.Point(620, 426)
        Me.txtTodokeKokyakuKeyCdFix.Name = "txtTodokeKokyakuKeyCdFix"
        Me.txtTodokeKokyakuKeyCdFix.Size = New System.Drawing.Size(150, 19)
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
        Me.txtTodokeKokyakuZipFix.Location = New System.Drawing.Point(620, 458)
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
        Me.txtTodokeKokyakuAdr1.Location = New System.Drawing.Point(283, 500)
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
        Me.lblTodokeKokyakuAdr1.Location = New System.Drawing.Point(167, 503)
        Me.lblTodokeKokyakuAdr1.Name = "lblTodokeKokyakuAdr1"
        Me.lblTodokeKokyakuAdr1.Size = New System.Drawing.Size(112, 13)
        Me.lblTodokeKokyakuAdr1.TabIndex = 331
        Me.lblTodokeKokyakuAdr1.Text = "お届け先 住所1:"
        Me.lblTodokeKokyakuAdr1.Value = "お届け先 住所1:"
        '
        'txtTodokeKokyakuKeyCd_2
        '
        Me.txtTodokeKokyakuKeyCd_2.AllowDrop = True
        Me.txtTodokeKokyakuKeyCd_2.AllowSpace = False
        Me.txtTodokeKokyakuKeyCd_2.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuKeyCd_2.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuKeyCd_2.CanCustomilze = True
        Me.txtTodokeKokyakuKeyCd_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuKeyCd_2.Format = Nothing
        Me.txtTodokeKokyakuKeyCd_2.Group = Nothing
        Me.txtTodokeKokyakuKeyCd_2.GuideText = Nothing
        Me.txtTodokeKokyakuKeyCd_2.HighLightText = True
        Me.txtTodokeKokyakuKeyCd_2.IsRequired = False
        Me.txtTodokeKokyakuKeyCd_2.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuKeyCd_2.Location = New System.Drawing.Point(367, 426)
        Me.txtTodokeKokyakuKeyCd_2.MaxLength = 4
        Me.txtTodokeKokyakuKeyCd_2.Name = "txtTodokeKokyakuKeyCd_2"
        Me.txtTodokeKokyakuKeyCd_2.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyakuKeyCd_2.TabIndex = 339
        Me.txtTodokeKokyakuKeyCd_2.Tag = "9"
        Me.txtTodokeKokyakuKeyCd_2.Value = ""
        '
        'txtTodokeKokyakuZip_2
        '
        Me.txtTodokeKokyakuZip_2.AllowDrop = True
        Me.txtTodokeKokyakuZip_2.AllowSpace = False
        Me.txtTodokeKokyakuZip_2.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuZip_2.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuZip_2.CanCustomilze = True
        Me.txtTodokeKokyakuZip_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuZip_2.Format = Nothing
        Me.txtTodokeKokyakuZip_2.Group = Nothing
        Me.txtTodokeKokyakuZip_2.GuideText = Nothing
        Me.txtTodokeKokyakuZip_2.HighLightText = True
        Me.txtTodokeKokyakuZip_2.IsRequired = False
        Me.txtTodokeKokyakuZip_2.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuZip_2.Location = New System.Drawing.Point(367, 458)
        Me.txtTodokeKokyakuZip_2.MaxLength = 4
        Me.txtTodokeKokyakuZip_2.Name = "txtTodokeKokyakuZip_2"
        Me.txtTodokeKokyakuZip_2.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyakuZip_2.TabIndex = 340
        Me.txtTodokeKokyakuZip_2.Tag = "9"
        Me.txtTodokeKokyakuZip_2.Value = ""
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
        Me.txtTodokeKokyakuKeyCd_1.Location = New System.Drawing.Point(283, 426)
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
        Me.txtTodokeKokyakuZip_1.Location = New System.Drawing.Point(283, 458)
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
        Me.lblTodokeKokyakuKeyCd.Location = New System.Drawing.Point(146, 428)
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
        Me.lblTodokeKokyakuZip.Location = New System.Drawing.Point(146, 460)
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
        Me.LabelEx72.Location = New System.Drawing.Point(312, 503)
        Me.LabelEx72.Name = "LabelEx72"
        Me.LabelEx72.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx72.TabIndex = 326
        Me.LabelEx72.Text = "列目"
        Me.LabelEx72.Value = "列目"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx5.Group = Nothing
        Me.LabelEx5.GuideText = Nothing
        Me.LabelEx5.Location = New System.Drawing.Point(396, 429)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx5.TabIndex = 325
        Me.LabelEx5.Text = "列目"
        Me.LabelEx5.Value = "列目"
        '
        'LabelEx71
        '
        Me.LabelEx71.AutoSize = True
        Me.LabelEx71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx71.Group = Nothing
        Me.LabelEx71.GuideText = Nothing
        Me.LabelEx71.Location = New System.Drawing.Point(396, 461)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx71.TabIndex = 327
        Me.LabelEx71.Text = "列目"
        Me.LabelEx71.Value = "列目"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx6.Group = Nothing
        Me.LabelEx6.GuideText = Nothing
        Me.LabelEx6.Location = New System.Drawing.Point(312, 429)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx6.TabIndex = 329
        Me.LabelEx6.Text = "列目"
        Me.LabelEx6.Value = "列目"
        '
        'LabelEx70
        '
        Me.LabelEx70.AutoSize = True
        Me.LabelEx70.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx70.Group = Nothing
        Me.LabelEx70.GuideText = Nothing
        Me.LabelEx70.Location = New System.Drawing.Point(312, 461)
        Me.LabelEx70.Name = "LabelEx70"
        Me.LabelEx70.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx70.TabIndex = 328
        Me.LabelEx70.Text = "列目"
        Me.LabelEx70.Value = "列目"
        '
        'Panel35
        '
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Location = New System.Drawing.Point(26, 534)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(750, 1)
        Me.Panel35.TabIndex = 322
        '
        'Panel36
        '
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Location = New System.Drawing.Point(26, 419)
        Me.Panel36.Name = "Panel36"

    End Sub

End Class
