Partial Class UC420107M05P01V01_Kokyaku
    Inherits UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(26, 9)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx1.TabIndex = 1577
        Me.LabelEx1.Text = " 1"
        Me.LabelEx1.Value = " 1"
        '
        'txtKokyakuAdr3Fix
        '
        Me.txtKokyakuAdr3Fix.AllowSpace = False
        Me.txtKokyakuAdr3Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuAdr3Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuAdr3Fix.CanCustomilze = True
        Me.txtKokyakuAdr3Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuAdr3Fix.Format = Nothing
        Me.txtKokyakuAdr3Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakuAdr3Fix.GuideText = Nothing
        Me.txtKokyakuAdr3Fix.HighLightText = True
        Me.txtKokyakuAdr3Fix.IsRequired = False
        Me.txtKokyakuAdr3Fix.LinkLabelControl = Nothing
        Me.txtKokyakuAdr3Fix.Location = New System.Drawing.Point(628, 411)
        Me.txtKokyakuAdr3Fix.Multiline = True
        Me.txtKokyakuAdr3Fix.Name = "txtKokyakuAdr3Fix"
        Me.txtKokyakuAdr3Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuAdr3Fix.TabIndex = 243
        Me.txtKokyakuAdr3Fix.Value = ""
        '
        'txtKokyakuAdr2Fix
        '
        Me.txtKokyakuAdr2Fix.AllowSpace = False
        Me.txtKokyakuAdr2Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuAdr2Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuAdr2Fix.CanCustomilze = True
        Me.txtKokyakuAdr2Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuAdr2Fix.Format = Nothing
        Me.txtKokyakuAdr2Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakuAdr2Fix.GuideText = Nothing
        Me.txtKokyakuAdr2Fix.HighLightText = True
        Me.txtKokyakuAdr2Fix.IsRequired = False
        Me.txtKokyakuAdr2Fix.LinkLabelControl = Nothing
        Me.txtKokyakuAdr2Fix.Location = New System.Drawing.Point(628, 364)
        Me.txtKokyakuAdr2Fix.Multiline = True
        Me.txtKokyakuAdr2Fix.Name = "txtKokyakuAdr2Fix"
        Me.txtKokyakuAdr2Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuAdr2Fix.TabIndex = 242
        Me.txtKokyakuAdr2Fix.Value = ""
        '
        'Panel50
        '
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Location = New System.Drawing.Point(19, 403)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(740, 1)
        Me.Panel50.TabIndex = 33
        '
        'lblKokyakuAdr3
        '
        Me.lblKokyakuAdr3.AutoSize = True
        Me.lblKokyakuAdr3.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKokyakuAdr3.GuideText = Nothing
        Me.lblKokyakuAdr3.Location = New System.Drawing.Point(170, 414)
        Me.lblKokyakuAdr3.Name = "lblKokyakuAdr3"
        Me.lblKokyakuAdr3.Size = New System.Drawing.Size(39, 12)
        Me.lblKokyakuAdr3.TabIndex = 241
        Me.lblKokyakuAdr3.Text = "住所３:"
        Me.lblKokyakuAdr3.Value = "住所３:"
        '
        'lblKokyakuAdr2
        '
        Me.lblKokyakuAdr2.AutoSize = True
        Me.lblKokyakuAdr2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKokyakuAdr2.GuideText = Nothing
        Me.lblKokyakuAdr2.Location = New System.Drawing.Point(170, 367)
        Me.lblKokyakuAdr2.Name = "lblKokyakuAdr2"
        Me.lblKokyakuAdr2.Size = New System.Drawing.Size(39, 12)
        Me.lblKokyakuAdr2.TabIndex = 240
        Me.lblKokyakuAdr2.Text = "住所２:"
        Me.lblKokyakuAdr2.Value = "住所２:"
        '
        'Panel39
        '
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Location = New System.Drawing.Point(19, 357)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(740, 1)
        Me.Panel39.TabIndex = 32
        '
        'txtKokyakukana2KnFix
        '
        Me.txtKokyakukana2KnFix.AllowSpace = False
        Me.txtKokyakukana2KnFix.BackColor = System.Drawing.Color.White
        Me.txtKokyakukana2KnFix.BgColor = System.Drawing.Color.White
        Me.txtKokyakukana2KnFix.CanCustomilze = True
        Me.txtKokyakukana2KnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakukana2KnFix.Format = Nothing
        Me.txtKokyakukana2KnFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakukana2KnFix.GuideText = Nothing
        Me.txtKokyakukana2KnFix.HighLightText = True
        Me.txtKokyakukana2KnFix.IsRequired = False
        Me.txtKokyakukana2KnFix.LinkLabelControl = Nothing
        Me.txtKokyakukana2KnFix.Location = New System.Drawing.Point(628, 239)
        Me.txtKokyakukana2KnFix.Multiline = True
        Me.txtKokyakukana2KnFix.Name = "txtKokyakukana2KnFix"
        Me.txtKokyakukana2KnFix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakukana2KnFix.TabIndex = 239
        Me.txtKokyakukana2KnFix.Value = ""
        '
        'lblKokyakukana2Kn
        '
        Me.lblKokyakukana2Kn.AutoSize = True
        Me.lblKokyakukana2Kn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKokyakukana2Kn.GuideText = Nothing
        Me.lblKokyakukana2Kn.Location = New System.Drawing.Point(159, 242)
        Me.lblKokyakukana2Kn.Name = "lblKokyakukana2Kn"
        Me.lblKokyakukana2Kn.Size = New System.Drawing.Size(50, 12)
        Me.lblKokyakukana2Kn.TabIndex = 238
        Me.lblKokyakukana2Kn.Text = "フリガナ２:"
        Me.lblKokyakukana2Kn.Value = "フリガナ２:"
        '
        'Panel37
        '
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Location = New System.Drawing.Point(19, 233)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(740, 1)
        Me.Panel37.TabIndex = 20
        '
        'txtKokyaku2NmFix
        '
        Me.txtKokyaku2NmFix.AllowSpace = False
        Me.txtKokyaku2NmFix.BackColor = System.Drawing.Color.White
        Me.txtKokyaku2NmFix.BgColor = System.Drawing.Color.White
        Me.txtKokyaku2NmFix.CanCustomilze = True
        Me.txtKokyaku2NmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyaku2NmFix.Format = Nothing
        Me.txtKokyaku2NmFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyaku2NmFix.GuideText = Nothing
        Me.txtKokyaku2NmFix.HighLightText = True
        Me.txtKokyaku2NmFix.IsRequired = False
        Me.txtKokyaku2NmFix.LinkLabelControl = Nothing
        Me.txtKokyaku2NmFix.Location = New System.Drawing.Point(628, 151)
        Me.txtKokyaku2NmFix.Multiline = True
        Me.txtKokyaku2NmFix.Name = "txtKokyaku2NmFix"
        Me.txtKokyaku2NmFix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyaku2NmFix.TabIndex = 237
        Me.txtKokyaku2NmFix.Value = ""
        '
        'lblKokyaku2Nm
        '
        Me.lblKokyaku2Nm.AutoSize = True
        Me.lblKokyaku2Nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKokyaku2Nm.GuideText = Nothing
        Me.lblKokyaku2Nm.Location = New System.Drawing.Point(170, 154)
        Me.lblKokyaku2Nm.Name = "lblKokyaku2Nm"
        Me.lblKokyaku2Nm.Size = New System.Drawing.Size(39, 12)
        Me.lblKokyaku2Nm.TabIndex = 236
        Me.lblKokyaku2Nm.Text = "名称２:"
        Me.lblKokyaku2Nm.Value = "名称２:"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(19, 145)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(740, 1)
        Me.Panel2.TabIndex = 12
        '
        'txtKokyakuBiko10Fix
        '
        Me.txtKokyakuBiko10Fix.AllowSpace = False
        Me.txtKokyakuBiko10Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko10Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko10Fix.CanCustomilze = True
        Me.txtKokyakuBiko10Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko10Fix.Format = Nothing
        Me.txtKokyakuBiko10Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakuBiko10Fix.GuideText = Nothing
        Me.txtKokyakuBiko10Fix.HighLightText = True
        Me.txtKokyakuBiko10Fix.IsRequired = False
        Me.txtKokyakuBiko10Fix.LinkLabelControl = Nothing
        Me.txtKokyakuBiko10Fix.Location = New System.Drawing.Point(628, 1763)
        Me.txtKokyakuBiko10Fix.Multiline = True
        Me.txtKokyakuBiko10Fix.Name = "txtKokyakuBiko10Fix"
        Me.txtKokyakuBiko10Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuBiko10Fix.TabIndex = 235
        Me.txtKokyakuBiko10Fix.Value = ""
        '
        'txtKokyakuBiko10
        '
        Me.txtKokyakuBiko10.AllowDrop = True
        Me.txtKokyakuBiko10.AllowSpace = False
        Me.txtKokyakuBiko10.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko10.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko10.CanCustomilze = True
        Me.txtKokyakuBiko10.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko10.Format = Nothing
        Me.txtKokyakuBiko10.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakuBiko10.GuideText = Nothing
        Me.txtKokyakuBiko10.HighLightText = True
        Me.txtKokyakuBiko10.IsRequired = False
        Me.txtKokyakuBiko10.LinkLabelControl = Nothing
        Me.txtKokyakuBiko10.Location = New System.Drawing.Point(226, 1763)
        Me.txtKokyakuBiko10.Name = "txtKokyakuBiko10"
        Me.txtKokyakuBiko10.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuBiko10.TabIndex = 234
        Me.txtKokyakuBiko10.Tag = "9"
        Me.txtKokyakuBiko10.Value = ""
        '
        'lblKokyakuBiko10
        '
        Me.lblKokyakuBiko10.AutoSize = True
        Me.lblKokyakuBiko10.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKokyakuBiko10.GuideText = Nothing
        Me.lblKokyakuBiko10.Location = New System.Drawing.Point(138, 1766)
        Me.lblKokyakuBiko10.Name = "lblKokyakuBiko10"
        Me.lblKokyakuBiko10.Size = New System.Drawing.Size(71, 12)
        Me.lblKokyakuBiko10.TabIndex = 233
        Me.lblKokyakuBiko10.Text = "顧客備考１０:"
        Me.lblKokyakuBiko10.Value = "顧客備考１０:"
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx45.GuideText = Nothing
        Me.LabelEx45.Location = New System.Drawing.Point(255, 1766)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx45.TabIndex = 232
        Me.LabelEx45.Text = "列目"
        Me.LabelEx45.Value = "列目"
        '
        'Panel47
        '
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Location = New System.Drawing.Point(19, 1391)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(740, 1)
        Me.Panel47.TabIndex = 230
        '
        'txtSakiLoginUserIdFix
        '
        Me.txtSakiLoginUserIdFix.AllowSpace = False
        Me.txtSakiLoginUserIdFix.BackColor = System.Drawing.Color.White
        Me.txtSakiLoginUserIdFix.BgColor = System.Drawing.Color.White
        Me.txtSakiLoginUserIdFix.CanCustomilze = True
        Me.txtSakiLoginUserIdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSakiLoginUserIdFix.Format = Nothing
        Me.txtSakiLoginUserIdFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtSakiLoginUserIdFix.GuideText = Nothing
        Me.txtSakiLoginUserIdFix.HighLightText = True
        Me.txtSakiLoginUserIdFix.IsRequired = False
        Me.txtSakiLoginUserIdFix.LinkLabelControl = Nothing
        Me.txtSakiLoginUserIdFix.Location = New System.Drawing.Point(628, 1320)
        Me.txtSakiLoginUserIdFix.Name = "txtSakiLoginUserIdFix"
        Me.txtSakiLoginUserIdFix.Size = New System.Drawing.Size(93, 19)
        Me.txtSakiLoginUserIdFix.TabIndex = 224
        Me.txtSakiLoginUserIdFix.Value = ""
        '
        'txtSakiLoginUserId
        '
        Me.txtSakiLoginUserId.AllowDrop = True
        Me.txtSakiLoginUserId.AllowSpace = False
        Me.txtSakiLoginUserId.BackColor = System.Drawing.Color.White
        Me.txtSakiLoginUserId.BgColor = System.Drawing.Color.White
        Me.txtSakiLoginUserId.CanCustomilze = True
        Me.txtSakiLoginUserId.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSakiLoginUserId.Format = Nothing
        Me.txtSakiLoginUserId.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtSakiLoginUserId.GuideText = Nothing
        Me.txtSakiLoginUserId.HighLightText = True
        Me.txtSakiLoginUserId.IsRequired = False
        Me.txtSakiLoginUserId.LinkLabelControl = Nothing
        Me.txtSakiLoginUserId.Location = New System.Drawing.Point(226, 1319)
        Me.txtSakiLoginUserId.Name = "txtSakiLoginUserId"
        Me.txtSakiLoginUserId.Size = New System.Drawing.Size(23, 19)
        Me.txtSakiLoginUserId.TabIndex = 222
        Me.txtSakiLoginUserId.Tag = "9"
        Me.txtSakiLoginUserId.Value = ""
        '
        'txtSakiComMemberIdFix
        '
        Me.txtSakiComMemberIdFix.AllowSpace = False
        Me.txtSakiComMemberIdFix.BackColor = System.Drawing.Color.White
        Me.txtSakiComMemberIdFix.BgColor = System.Drawing.Color.White
        Me.txtSakiComMemberIdFix.CanCustomilze = True
        Me.txtSakiComMemberIdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSakiComMemberIdFix.Format = Nothing
        Me.txtSakiComMemberIdFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtSakiComMemberIdFix.GuideText = Nothing
        Me.txtSakiComMemberIdFix.HighLightText = True
        Me.txtSakiComMemberIdFix.IsRequired = False
        Me.txtSakiComMemberIdFix.LinkLabelControl = Nothing
        Me.txtSakiComMemberIdFix.Location = New System.Drawing.Point(628, 1258)
        Me.txtSakiComMemberIdFix.Name = "txtSakiComMemberIdFix"
        Me.txtSakiComMemberIdFix.Size = New System.Drawing.Size(93, 19)
        Me.txtSakiComMemberIdFix.TabIndex = 229
        Me.txtSakiComMemberIdFix.Value = ""
        '
        'lblSakiLoginUserId
        '
        Me.lblSakiLoginUserId.AutoSize = True
        Me.lblSakiLoginUserId.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblSakiLoginUserId.GuideText = Nothing
        Me.lblSakiLoginUserId.Location = New System.Drawing.Point(78, 1322)
        Me.lblSakiLoginUserId.Name = "lblSakiLoginUserId"
        Me.lblSakiLoginUserId.Size = New System.Drawing.Size(130, 12)
        Me.lblSakiLoginUserId.TabIndex = 220
        Me.lblSakiLoginUserId.Text = "出荷先ログインユーザーID:"
        Me.lblSakiLoginUserId.Value = "出荷先ログインユーザーID:"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx47.GuideText = Nothing
        Me.LabelEx47.Location = New System.Drawing.Point(255, 1322)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx47.TabIndex = 218
        Me.LabelEx47.Text = "列目"
        Me.LabelEx47.Value = "列目"
        '
        'txtSakiComMemberId
        '
        Me.txtSakiComMemberId.AllowDrop = True
        Me.txtSakiComMemberId.AllowSpace = False
        Me.txtSakiComMemberId.BackColor = System.Drawing.Color.White
        Me.txtSakiComMemberId.BgColor = System.Drawing.Color.White
        Me.txtSakiComMemberId.CanCustomilze = True
        Me.txtSakiComMemberId.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSakiComMemberId.Format = Nothing
        Me.txtSakiComMemberId.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtSakiComMemberId.GuideText = Nothing
        Me.txtSakiComMemberId.HighLightText = True
        Me.txtSakiComMemberId.IsRequired = False
        Me.txtSakiComMemberId.LinkLabelControl = Nothing
        Me.txtSakiComMemberId.Location = New System.Drawing.Point(226, 1257)
        Me.txtSakiComMemberId.Name = "txtSakiComMemberId"
        Me.txtSakiComMemberId.Size = New System.Drawing.Size(23, 19)
        Me.txtSakiComMemberId.TabIndex = 228
        Me.txtSakiComMemberId.Tag = "9"
        Me.txtSakiComMemberId.Value = ""
        '
        'Panel48
        '
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Location = New System.Drawing.Point(19, 1346)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(740, 1)
        Me.Panel48.TabIndex = 216
        '
        'lblSakiComMemberId
        '
        Me.lblSakiComMemberId.AutoSize = True
        Me.lblSakiComMemberId.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblSakiComMemberId.GuideText = Nothing
        Me.lblSakiComMemberId.Location = New System.Drawing.Point(70, 1261)
        Me.lblSakiComMemberId.Name = "lblSakiComMemberId"
        Me.lblSakiComMemberId.Size = New System.Drawing.Size(139, 12)
        Me.lblSakiComMemberId.TabIndex = 227
        Me.lblSakiComMemberId.Text = "出荷先発行指示会員番号:"
        Me.lblSakiComMemberId.Value = "出荷先発行指示会員番号:"
        '
        'LabelEx61
        '
        Me.LabelEx61.AutoSize = True
        Me.LabelEx61.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx61.GuideText = Nothing
        Me.LabelEx61.Location = New System.Drawing.Point(255, 1260)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx61.TabIndex = 226
        Me.LabelEx61.Text = "列目"
        Me.LabelEx61.Value = "列目"
        '
        'Panel49
        '
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Location = New System.Drawing.Point(19, 1314)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(740, 1)
        Me.Panel49.TabIndex = 217
        '
        'txtKokyakuBiko09Fix
        '
        Me.txtKokyakuBiko09Fix.AllowSpace = False
        Me.txtKokyakuBiko09Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko09Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko09Fix.CanCustomilze = True
        Me.txtKokyakuBiko09Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko09Fix.Format = Nothing
        Me.txtKokyakuBiko09Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakuBiko09Fix.GuideText = Nothing
        Me.txtKokyakuBiko09Fix.HighLightText = True
        Me.txtKokyakuBiko09Fix.IsRequired = False
        Me.txtKokyakuBiko09Fix.LinkLabelControl = Nothing
        Me.txtKokyakuBiko09Fix.Location = New System.Drawing.Point(628, 1717)
        Me.txtKokyakuBiko09Fix.Multiline = True
        Me.txtKokyakuBiko09Fix.Name = "txtKokyakuBiko09Fix"
        Me.txtKokyakuBiko09Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuBiko09Fix.TabIndex = 215
        Me.txtKokyakuBiko09Fix.Value = ""
        '
        'txtKokyakuBiko09
        '
        Me.txtKokyakuBiko09.AllowDrop = True
        Me.txtKokyakuBiko09.AllowSpace = False
        Me.txtKokyakuBiko09.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko09.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko09.CanCustomilze = True
        Me.txtKokyakuBiko09.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko09.Format = Nothing
        Me.txtKokyakuBiko09.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakuBiko09.GuideText = Nothing
        Me.txtKokyakuBiko09.HighLightText = True
        Me.txtKokyakuBiko09.IsRequired = False
        Me.txtKokyakuBiko09.LinkLabelControl = Nothing
        Me.txtKokyakuBiko09.Location = New System.Drawing.Point(226, 1717)
        Me.txtKokyakuBiko09.Name = "txtKokyakuBiko09"
        Me.txtKokyakuBiko09.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuBiko09.TabIndex = 214
        Me.txtKokyakuBiko09.Tag = "9"
        Me.txtKokyakuBiko09.Value = ""
        '
        'lblKokyakuBiko09
        '
        Me.lblKokyakuBiko09.AutoSize = True
        Me.lblKokyakuBiko09.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKokyakuBiko09.GuideText = Nothing
        Me.lblKokyakuBiko09.Location = New System.Drawing.Point(138, 1720)
        Me.lblKokyakuBiko09.Name = "lblKokyakuBiko09"
        Me.lblKokyakuBiko09.Size = New System.Drawing.Size(71, 12)
        Me.lblKokyakuBiko09.TabIndex = 213
        Me.lblKokyakuBiko09.Text = "顧客備考０９:"
        Me.lblKokyakuBiko09.Value = "顧客備考０９:"
        '
        'LabelEx68
        '
        Me.LabelEx68.AutoSize = True
        Me.LabelEx68.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx68.GuideText = Nothing
        Me.LabelEx68.Location = New System.Drawing.Point(255, 1720)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx68.TabIndex = 212
        Me.LabelEx68.Text = "列目"
        Me.LabelEx68.Value = "列目"
        '
        'Panel46
        '
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Location = New System.Drawing.Point(19, 1755)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(740, 1)
        Me.Panel46.TabIndex = 211
        '
        'txtKokyakuBiko08Fix
        '
        Me.txtKokyakuBiko08Fix.AllowSpace = False
        Me.txtKokyakuBiko08Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko08Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko08Fix.CanCustomilze = True
        Me.txtKokyakuBiko08Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko08Fix.Format = Nothing
        Me.txtKokyakuBiko08Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakuBiko08Fix.GuideText = Nothing
        Me.txtKokyakuBiko08Fix.HighLightText = True
        Me.txtKokyakuBiko08Fix.IsRequired = False
        Me.txtKokyakuBiko08Fix.LinkLabelControl = Nothing
        Me.txtKokyakuBiko08Fix.Location = New System.Drawing.Point(628, 1671)
        Me.txtKokyakuBiko08Fix.Multiline = True
        Me.txtKokyakuBiko08Fix.Name = "txtKokyakuBiko08Fix"
        Me.txtKokyakuBiko08Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuBiko08Fix.TabIndex = 210
        Me.txtKokyakuBiko08Fix.Value = ""
        '
        'txtKokyakuBiko08
        '
        Me.txtKokyakuBiko08.AllowDrop = True
        Me.txtKokyakuBiko08.AllowSpace = False
        Me.txtKokyakuBiko08.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko08.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko08.CanCustomilze = True
        Me.txtKokyakuBiko08.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko08.Format = Nothing
        Me.txtKokyakuBiko08.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakuBiko08.GuideText = Nothing
        Me.txtKokyakuBiko08.HighLightText = True
        Me.txtKokyakuBiko08.IsRequired = False
        Me.txtKokyakuBiko08.LinkLabelControl = Nothing
        Me.txtKokyakuBiko08.Location = New System.Drawing.Point(226, 1671)
        Me.txtKokyakuBiko08.Name = "txtKokyakuBiko08"
        Me.txtKokyakuBiko08.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuBiko08.TabIndex = 209
        Me.txtKokyakuBiko08.Tag = "9"
        Me.txtKokyakuBiko08.Value = ""
        '
        'lblKokyakuBiko08
        '
        Me.lblKokyakuBiko08.AutoSize = True
        Me.lblKokyakuBiko08.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKokyakuBiko08.GuideText = Nothing
        Me.lblKokyakuBiko08.Location = New System.Drawing.Point(138, 1674)
        Me.lblKokyakuBiko08.Name = "lblKokyakuBiko08"
        Me.lblKokyakuBiko08.Size = New System.Drawing.Size(71, 12)
        Me.lblKokyakuBiko08.TabIndex = 208
        Me.lblKokyakuBiko08.Text = "顧客備考０８:"
        Me.lblKokyakuBiko08.Value = "顧客備考０８:"
        '
        'LabelEx60
        '
        Me.LabelEx60.AutoSize = True
        Me.LabelEx60.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx60.GuideText = Nothing
        Me.LabelEx60.Location = New System.Drawing.Point(255, 1674)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx60.TabIndex = 207
        Me.LabelEx60.Text = "列目"
        Me.LabelEx60.Value = "列目"
        '
        'Panel42
        '
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Location = New System.Drawing.Point(19, 1710)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(740, 1)
        Me.Panel42.TabIndex = 206
        '
        'txtKokyakuBiko07Fix
        '
        Me.txtKokyakuBiko07Fix.AllowSpace = False
        Me.txtKokyakuBiko07Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko07Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko07Fix.CanCustomilze = True
        Me.txtKokyakuBiko07Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko07Fix.Format = Nothing
        Me.txtKokyakuBiko07Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakuBiko07Fix.GuideText = Nothing
        Me.txtKokyakuBiko07Fix.HighLightText = True
        Me.txtKokyakuBiko07Fix.IsRequired = False
        Me.txtKokyakuBiko07Fix.LinkLabelControl = Nothing
        Me.txtKokyakuBiko07Fix.Location = New System.Drawing.Point(628, 1629)
        Me.txtKokyakuBiko07Fix.Multiline = True
        Me.txtKokyakuBiko07Fix.Name = "txtKokyakuBiko07Fix"
        Me.txtKokyakuBiko07Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuBiko07Fix.TabIndex = 205
        Me.txtKokyakuBiko07Fix.Value = ""
        '
        'txtKokyakuBiko07
        '
        Me.txtKokyakuBiko07.AllowDrop = True
        Me.txtKokyakuBiko07.AllowSpace = False
        Me.txtKokyakuBiko07.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko07.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko07.CanCustomilze = True
        Me.txtKokyakuBiko07.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko07.Format = Nothing
        Me.txtKokyakuBiko07.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakuBiko07.GuideText = Nothing
        Me.txtKokyakuBiko07.HighLightText = True
        Me.txtKokyakuBiko07.IsRequired = False
        Me.txtKokyakuBiko07.LinkLabelControl = Nothing
        Me.txtKokyakuBiko07.Location = New System.Drawing.Point(226, 1629)
        Me.txtKokyakuBiko07.Name = "txtKokyakuBiko07"
        Me.txtKokyakuBiko07.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuBiko07.TabIndex = 204
        Me.txtKokyakuBiko07.Tag = "9"
        Me.txtKokyakuBiko07.Value = ""
        '
        'lblKokyakuBiko07
        '
        Me.lblKokyakuBiko07.AutoSize = True
        Me.lblKokyakuBiko07.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKokyakuBiko07.GuideText = Nothing
        Me.lblKokyakuBiko07.Location = New System.Drawing.Point(138, 1632)
        Me.lblKokyakuBiko07.Name = "lblKokyakuBiko07"
        Me.lblKokyakuBiko07.Size = New System.Drawing.Size(71, 12)
        Me.lblKokyakuBiko07.TabIndex = 203
        Me.lblKokyakuBiko07.Text = "顧客備考０７:"
        Me.lblKokyakuBiko07.Value = "顧客備考０７:"
        '
        'LabelEx62
        '
        Me.LabelEx62.AutoSize = True
        Me.LabelEx62.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx62.GuideText = Nothing
        Me.LabelEx62.Location = New System.Drawing.Point(255, 1632)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx62.TabIndex = 202
        Me.LabelEx62.Text = "列目"
        Me.LabelEx62.Value = "列目"
        '
        'Panel43
        '
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Location = New System.Drawing.Point(19, 1664)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(740, 1)
        Me.Panel43.TabIndex = 201
        '
        'txtKokyakuBiko06Fix
        '
        Me.txtKokyakuBiko06Fix.AllowSpace = False
        Me.txtKokyakuBiko06Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko06Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko06Fix.CanCustomilze = True
        Me.txtKokyakuBiko06Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko06Fix.Format = Nothing
        Me.txtKokyakuBiko06Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakuBiko06Fix.GuideText = Nothing
        Me.txtKokyakuBiko06Fix.HighLightText = True
        Me.txtKokyakuBiko06Fix.IsRequired = False
        Me.txtKokyakuBiko06Fix.LinkLabelControl = Nothing
        Me.txtKokyakuBiko06Fix.Location = New System.Drawing.Point(628, 1583)
        Me.txtKokyakuBiko06Fix.Multiline = True
        Me.txtKokyakuBiko06Fix.Name = "txtKokyakuBiko06Fix"
        Me.txtKokyakuBiko06Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuBiko06Fix.TabIndex = 200
        Me.txtKokyakuBiko06Fix.Value = ""
        '
        'txtKokyakuBiko06
        '
        Me.txtKokyakuBiko06.AllowDrop = True
        Me.txtKokyakuBiko06.AllowSpace = False
        Me.txtKokyakuBiko06.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko06.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko06.CanCustomilze = True
        Me.txtKokyakuBiko06.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko06.Format = Nothing
        Me.txtKokyakuBiko06.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokyakuBiko06.GuideText = Nothing
        Me.txtKokyakuBiko06.HighLightText = True
        Me.txtKokyakuBiko06.IsRequired = False
        Me.txtKokyakuBiko06.LinkLabelControl = Nothing
        Me.txtKokyakuBiko06.Location = New System.Drawing.Point(226, 1583)
        Me.txtKokyakuBiko06.Name = "txtKokyakuBiko06"
        Me.txtKokyakuBiko06.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuBiko06.TabIndex = 199
        Me.txtKokyakuBiko06.Tag = "9"
        Me.txtKokyakuBiko06.Value = ""
        '
    End Sub
End Class
