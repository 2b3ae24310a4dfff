Partial Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtMatomeSokinAmnFix
        '
        Me.txtMatomeSokinAmnFix.Size = New System.Drawing.Size(46, 19)
        Me.txtMatomeSokinAmnFix.TabIndex = 1239
        Me.txtMatomeSokinAmnFix.Value = ""
        '
        'txtFurikaeAccountFix
        '
        Me.txtFurikaeAccountFix.AllowSpace = False
        Me.txtFurikaeAccountFix.BackColor = System.Drawing.Color.White
        Me.txtFurikaeAccountFix.BgColor = System.Drawing.Color.White
        Me.txtFurikaeAccountFix.CanCustomilze = True
        Me.txtFurikaeAccountFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFurikaeAccountFix.Format = Nothing
        Me.txtFurikaeAccountFix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtFurikaeAccountFix.GuideText = Nothing
        Me.txtFurikaeAccountFix.HighLightText = True
        Me.txtFurikaeAccountFix.IsRequired = False
        Me.txtFurikaeAccountFix.LinkLabelControl = Nothing
        Me.txtFurikaeAccountFix.Location = New System.Drawing.Point(604, 4963)
        Me.txtFurikaeAccountFix.Name = "txtFurikaeAccountFix"
        Me.txtFurikaeAccountFix.Size = New System.Drawing.Size(142, 19)
        Me.txtFurikaeAccountFix.TabIndex = 1241
        Me.txtFurikaeAccountFix.Text = "_____-_-________"
        Me.txtFurikaeAccountFix.Value = "_____-_-________"
        '
        'txtKanyusyaNmFix
        '
        Me.txtKanyusyaNmFix.AllowSpace = False
        Me.txtKanyusyaNmFix.BackColor = System.Drawing.Color.White
        Me.txtKanyusyaNmFix.BgColor = System.Drawing.Color.White
        Me.txtKanyusyaNmFix.CanCustomilze = True
        Me.txtKanyusyaNmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKanyusyaNmFix.Format = Nothing
        Me.txtKanyusyaNmFix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtKanyusyaNmFix.GuideText = Nothing
        Me.txtKanyusyaNmFix.HighLightText = True
        Me.txtKanyusyaNmFix.IsRequired = False
        Me.txtKanyusyaNmFix.LinkLabelControl = Nothing
        Me.txtKanyusyaNmFix.Location = New System.Drawing.Point(604, 4931)
        Me.txtKanyusyaNmFix.Name = "txtKanyusyaNmFix"
        Me.txtKanyusyaNmFix.Size = New System.Drawing.Size(142, 19)
        Me.txtKanyusyaNmFix.TabIndex = 1240
        Me.txtKanyusyaNmFix.Value = ""
        '
        'txtSashidashiShikuJisFix
        '
        Me.txtSashidashiShikuJisFix.AllowSpace = False
        Me.txtSashidashiShikuJisFix.BackColor = System.Drawing.Color.White
        Me.txtSashidashiShikuJisFix.BgColor = System.Drawing.Color.White
        Me.txtSashidashiShikuJisFix.CanCustomilze = True
        Me.txtSashidashiShikuJisFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSashidashiShikuJisFix.Format = Nothing
        Me.txtSashidashiShikuJisFix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtSashidashiShikuJisFix.GuideText = Nothing
        Me.txtSashidashiShikuJisFix.HighLightText = True
        Me.txtSashidashiShikuJisFix.IsRequired = False
        Me.txtSashidashiShikuJisFix.LinkLabelControl = Nothing
        Me.txtSashidashiShikuJisFix.Location = New System.Drawing.Point(605, 4899)
        Me.txtSashidashiShikuJisFix.Name = "txtSashidashiShikuJisFix"
        Me.txtSashidashiShikuJisFix.Size = New System.Drawing.Size(46, 19)
        Me.txtSashidashiShikuJisFix.TabIndex = 1236
        Me.txtSashidashiShikuJisFix.Value = ""
        '
        'txtSashidashiKenJisFix
        '
        Me.txtSashidashiKenJisFix.AllowSpace = False
        Me.txtSashidashiKenJisFix.BackColor = System.Drawing.Color.White
        Me.txtSashidashiKenJisFix.BgColor = System.Drawing.Color.White
        Me.txtSashidashiKenJisFix.CanCustomilze = True
        Me.txtSashidashiKenJisFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSashidashiKenJisFix.Format = Nothing
        Me.txtSashidashiKenJisFix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtSashidashiKenJisFix.GuideText = Nothing
        Me.txtSashidashiKenJisFix.HighLightText = True
        Me.txtSashidashiKenJisFix.IsRequired = False
        Me.txtSashidashiKenJisFix.LinkLabelControl = Nothing
        Me.txtSashidashiKenJisFix.Location = New System.Drawing.Point(605, 4867)
        Me.txtSashidashiKenJisFix.Name = "txtSashidashiKenJisFix"
        Me.txtSashidashiKenJisFix.Size = New System.Drawing.Size(46, 19)
        Me.txtSashidashiKenJisFix.TabIndex = 1235
        Me.txtSashidashiKenJisFix.Value = ""
        '
        'txtSashidashiZip
        '
        Me.txtSashidashiZip.AllowDrop = True
        Me.txtSashidashiZip.AllowSpace = False
        Me.txtSashidashiZip.BackColor = System.Drawing.Color.White
        Me.txtSashidashiZip.BgColor = System.Drawing.Color.White
        Me.txtSashidashiZip.CanCustomilze = True
        Me.txtSashidashiZip.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSashidashiZip.Format = Nothing
        Me.txtSashidashiZip.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtSashidashiZip.GuideText = Nothing
        Me.txtSashidashiZip.HighLightText = True
        Me.txtSashidashiZip.IsRequired = False
        Me.txtSashidashiZip.LinkLabelControl = Nothing
        Me.txtSashidashiZip.Location = New System.Drawing.Point(303, 4835)
        Me.txtSashidashiZip.MaxLength = 4
        Me.txtSashidashiZip.Name = "txtSashidashiZip"
        Me.txtSashidashiZip.Size = New System.Drawing.Size(29, 19)
        Me.txtSashidashiZip.TabIndex = 1248
        Me.txtSashidashiZip.Tag = "9"
        Me.txtSashidashiZip.Value = ""
        '
        'txtSogoAccount_1
        '
        Me.txtSogoAccount_1.AllowDrop = True
        Me.txtSogoAccount_1.AllowSpace = False
        Me.txtSogoAccount_1.BackColor = System.Drawing.Color.White
        Me.txtSogoAccount_1.BgColor = System.Drawing.Color.White
        Me.txtSogoAccount_1.CanCustomilze = True
        Me.txtSogoAccount_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSogoAccount_1.Format = Nothing
        Me.txtSogoAccount_1.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtSogoAccount_1.GuideText = Nothing
        Me.txtSogoAccount_1.HighLightText = True
        Me.txtSogoAccount_1.IsRequired = False
        Me.txtSogoAccount_1.LinkLabelControl = Nothing
        Me.txtSogoAccount_1.Location = New System.Drawing.Point(303, 4995)
        Me.txtSogoAccount_1.MaxLength = 4
        Me.txtSogoAccount_1.Name = "txtSogoAccount_1"
        Me.txtSogoAccount_1.Size = New System.Drawing.Size(29, 19)
        Me.txtSogoAccount_1.TabIndex = 1247
        Me.txtSogoAccount_1.Tag = "9"
        Me.txtSogoAccount_1.Value = ""
        '
        'txtMatomeSokinAmn
        '
        Me.txtMatomeSokinAmn.AllowDrop = True
        Me.txtMatomeSokinAmn.AllowSpace = False
        Me.txtMatomeSokinAmn.BackColor = System.Drawing.Color.White
        Me.txtMatomeSokinAmn.BgColor = System.Drawing.Color.White
        Me.txtMatomeSokinAmn.CanCustomilze = True
        Me.txtMatomeSokinAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMatomeSokinAmn.Format = Nothing
        Me.txtMatomeSokinAmn.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtMatomeSokinAmn.GuideText = Nothing
        Me.txtMatomeSokinAmn.HighLightText = True
        Me.txtMatomeSokinAmn.IsRequired = False
        Me.txtMatomeSokinAmn.LinkLabelControl = Nothing
        Me.txtMatomeSokinAmn.Location = New System.Drawing.Point(303, 5029)
        Me.txtMatomeSokinAmn.MaxLength = 4
        Me.txtMatomeSokinAmn.Name = "txtMatomeSokinAmn"
        Me.txtMatomeSokinAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtMatomeSokinAmn.TabIndex = 1246
        Me.txtMatomeSokinAmn.Tag = "9"
        Me.txtMatomeSokinAmn.Value = ""
        '
        'txtSogoAccount_3
        '
        Me.txtSogoAccount_3.AllowDrop = True
        Me.txtSogoAccount_3.AllowSpace = False
        Me.txtSogoAccount_3.BackColor = System.Drawing.Color.White
        Me.txtSogoAccount_3.BgColor = System.Drawing.Color.White
        Me.txtSogoAccount_3.CanCustomilze = True
        Me.txtSogoAccount_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSogoAccount_3.Format = Nothing
        Me.txtSogoAccount_3.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtSogoAccount_3.GuideText = Nothing
        Me.txtSogoAccount_3.HighLightText = True
        Me.txtSogoAccount_3.IsRequired = False
        Me.txtSogoAccount_3.LinkLabelControl = Nothing
        Me.txtSogoAccount_3.Location = New System.Drawing.Point(474, 4995)
        Me.txtSogoAccount_3.MaxLength = 4
        Me.txtSogoAccount_3.Name = "txtSogoAccount_3"
        Me.txtSogoAccount_3.Size = New System.Drawing.Size(29, 19)
        Me.txtSogoAccount_3.TabIndex = 1249
        Me.txtSogoAccount_3.Tag = "9"
        Me.txtSogoAccount_3.Value = ""
        '
        'txtSogoAccount_2
        '
        Me.txtSogoAccount_2.AllowDrop = True
        Me.txtSogoAccount_2.AllowSpace = False
        Me.txtSogoAccount_2.BackColor = System.Drawing.Color.White
        Me.txtSogoAccount_2.BgColor = System.Drawing.Color.White
        Me.txtSogoAccount_2.CanCustomilze = True
        Me.txtSogoAccount_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSogoAccount_2.Format = Nothing
        Me.txtSogoAccount_2.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtSogoAccount_2.GuideText = Nothing
        Me.txtSogoAccount_2.HighLightText = True
        Me.txtSogoAccount_2.IsRequired = False
        Me.txtSogoAccount_2.LinkLabelControl = Nothing
        Me.txtSogoAccount_2.Location = New System.Drawing.Point(390, 4995)
        Me.txtSogoAccount_2.MaxLength = 4
        Me.txtSogoAccount_2.Name = "txtSogoAccount_2"
        Me.txtSogoAccount_2.Size = New System.Drawing.Size(29, 19)
        Me.txtSogoAccount_2.TabIndex = 1252
        Me.txtSogoAccount_2.Tag = "9"
        Me.txtSogoAccount_2.Value = ""
        '
        'txtFurikaeAccount_3
        '
        Me.txtFurikaeAccount_3.AllowDrop = True
        Me.txtFurikaeAccount_3.AllowSpace = False
        Me.txtFurikaeAccount_3.BackColor = System.Drawing.Color.White
        Me.txtFurikaeAccount_3.BgColor = System.Drawing.Color.White
        Me.txtFurikaeAccount_3.CanCustomilze = True
        Me.txtFurikaeAccount_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFurikaeAccount_3.Format = Nothing
        Me.txtFurikaeAccount_3.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtFurikaeAccount_3.GuideText = Nothing
        Me.txtFurikaeAccount_3.HighLightText = True
        Me.txtFurikaeAccount_3.IsRequired = False
        Me.txtFurikaeAccount_3.LinkLabelControl = Nothing
        Me.txtFurikaeAccount_3.Location = New System.Drawing.Point(474, 4963)
        Me.txtFurikaeAccount_3.MaxLength = 4
        Me.txtFurikaeAccount_3.Name = "txtFurikaeAccount_3"
        Me.txtFurikaeAccount_3.Size = New System.Drawing.Size(29, 19)
        Me.txtFurikaeAccount_3.TabIndex = 1251
        Me.txtFurikaeAccount_3.Tag = "9"
        Me.txtFurikaeAccount_3.Value = ""
        '
        'txtFurikaeAccount_2
        '
        Me.txtFurikaeAccount_2.AllowDrop = True
        Me.txtFurikaeAccount_2.AllowSpace = False
        Me.txtFurikaeAccount_2.BackColor = System.Drawing.Color.White
        Me.txtFurikaeAccount_2.BgColor = System.Drawing.Color.White
        Me.txtFurikaeAccount_2.CanCustomilze = True
        Me.txtFurikaeAccount_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFurikaeAccount_2.Format = Nothing
        Me.txtFurikaeAccount_2.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtFurikaeAccount_2.GuideText = Nothing
        Me.txtFurikaeAccount_2.HighLightText = True
        Me.txtFurikaeAccount_2.IsRequired = False
        Me.txtFurikaeAccount_2.LinkLabelControl = Nothing
        Me.txtFurikaeAccount_2.Location = New System.Drawing.Point(390, 4963)
        Me.txtFurikaeAccount_2.MaxLength = 4
        Me.txtFurikaeAccount_2.Name = "txtFurikaeAccount_2"
        Me.txtFurikaeAccount_2.Size = New System.Drawing.Size(29, 19)
        Me.txtFurikaeAccount_2.TabIndex = 1250
        Me.txtFurikaeAccount_2.Tag = "9"
        Me.txtFurikaeAccount_2.Value = ""
        '
        'txtFurikaeAccount_1
        '
        Me.txtFurikaeAccount_1.AllowDrop = True
        Me.txtFurikaeAccount_1.AllowSpace = False
        Me.txtFurikaeAccount_1.BackColor = System.Drawing.Color.White
        Me.txtFurikaeAccount_1.BgColor = System.Drawing.Color.White
        Me.txtFurikaeAccount_1.CanCustomilze = True
        Me.txtFurikaeAccount_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFurikaeAccount_1.Format = Nothing
        Me.txtFurikaeAccount_1.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtFurikaeAccount_1.GuideText = Nothing
        Me.txtFurikaeAccount_1.HighLightText = True
        Me.txtFurikaeAccount_1.IsRequired = False
        Me.txtFurikaeAccount_1.LinkLabelControl = Nothing
        Me.txtFurikaeAccount_1.Location = New System.Drawing.Point(303, 4963)
        Me.txtFurikaeAccount_1.MaxLength = 4
        Me.txtFurikaeAccount_1.Name = "txtFurikaeAccount_1"
        Me.txtFurikaeAccount_1.Size = New System.Drawing.Size(29, 19)
        Me.txtFurikaeAccount_1.TabIndex = 1245
        Me.txtFurikaeAccount_1.Tag = "9"
        Me.txtFurikaeAccount_1.Value = ""
        '
        'txtKanyusyaNm
        '
        Me.txtKanyusyaNm.AllowDrop = True
        Me.txtKanyusyaNm.AllowSpace = False
        Me.txtKanyusyaNm.BackColor = System.Drawing.Color.White
        Me.txtKanyusyaNm.BgColor = System.Drawing.Color.White
        Me.txtKanyusyaNm.CanCustomilze = True
        Me.txtKanyusyaNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKanyusyaNm.Format = Nothing
        Me.txtKanyusyaNm.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtKanyusyaNm.GuideText = Nothing
        Me.txtKanyusyaNm.HighLightText = True
        Me.txtKanyusyaNm.IsRequired = False
        Me.txtKanyusyaNm.LinkLabelControl = Nothing
        Me.txtKanyusyaNm.Location = New System.Drawing.Point(303, 4931)
        Me.txtKanyusyaNm.MaxLength = 4
        Me.txtKanyusyaNm.Name = "txtKanyusyaNm"
        Me.txtKanyusyaNm.Size = New System.Drawing.Size(29, 19)
        Me.txtKanyusyaNm.TabIndex = 1242
        Me.txtKanyusyaNm.Tag = "9"
        Me.txtKanyusyaNm.Value = ""
        '
        'txtSashidashiShikuJis
        '
        Me.txtSashidashiShikuJis.AllowDrop = True
        Me.txtSashidashiShikuJis.AllowSpace = False
        Me.txtSashidashiShikuJis.BackColor = System.Drawing.Color.White
        Me.txtSashidashiShikuJis.BgColor = System.Drawing.Color.White
        Me.txtSashidashiShikuJis.CanCustomilze = True
        Me.txtSashidashiShikuJis.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSashidashiShikuJis.Format = Nothing
        Me.txtSashidashiShikuJis.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtSashidashiShikuJis.GuideText = Nothing
        Me.txtSashidashiShikuJis.HighLightText = True
        Me.txtSashidashiShikuJis.IsRequired = False
        Me.txtSashidashiShikuJis.LinkLabelControl = Nothing
        Me.txtSashidashiShikuJis.Location = New System.Drawing.Point(303, 4899)
        Me.txtSashidashiShikuJis.MaxLength = 4
        Me.txtSashidashiShikuJis.Name = "txtSashidashiShikuJis"
        Me.txtSashidashiShikuJis.Size = New System.Drawing.Size(29, 19)
        Me.txtSashidashiShikuJis.TabIndex = 1243
        Me.txtSashidashiShikuJis.Tag = "9"
        Me.txtSashidashiShikuJis.Value = ""
        '
        'txtSashidashiKenJis
        '
        Me.txtSashidashiKenJis.AllowDrop = True
        Me.txtSashidashiKenJis.AllowSpace = False
        Me.txtSashidashiKenJis.BackColor = System.Drawing.Color.White
        Me.txtSashidashiKenJis.BgColor = System.Drawing.Color.White
        Me.txtSashidashiKenJis.CanCustomilze = True
        Me.txtSashidashiKenJis.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSashidashiKenJis.Format = Nothing
        Me.txtSashidashiKenJis.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtSashidashiKenJis.GuideText = Nothing
        Me.txtSashidashiKenJis.HighLightText = True
        Me.txtSashidashiKenJis.IsRequired = False
        Me.txtSashidashiKenJis.LinkLabelControl = Nothing
        Me.txtSashidashiKenJis.Location = New System.Drawing.Point(303, 4867)
        Me.txtSashidashiKenJis.MaxLength = 4
        Me.txtSashidashiKenJis.Name = "txtSashidashiKenJis"
        Me.txtSashidashiKenJis.Size = New System.Drawing.Size(29, 19)
        Me.txtSashidashiKenJis.TabIndex = 1244
        Me.txtSashidashiKenJis.Tag = "9"
        Me.txtSashidashiKenJis.Value = ""
        '
        'lblSogoAccount
        '
        Me.lblSogoAccount.AutoSize = True
        Me.lblSogoAccount.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSogoAccount.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblSogoAccount.GuideText = Nothing
        Me.lblSogoAccount.Location = New System.Drawing.Point(230, 4997)
        Me.lblSogoAccount.Name = "lblSogoAccount"
        Me.lblSogoAccount.Size = New System.Drawing.Size(70, 13)
        Me.lblSogoAccount.TabIndex = 1231
        Me.lblSogoAccount.Text = "総合口座:"
        Me.lblSogoAccount.Value = "総合口座:"
        '
        'lblMatomeSokinAmn
        '
        Me.lblMatomeSokinAmn.AutoSize = True
        Me.lblMatomeSokinAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMatomeSokinAmn.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblMatomeSokinAmn.GuideText = Nothing
        Me.lblMatomeSokinAmn.Location = New System.Drawing.Point(83, 5031)
        Me.lblMatomeSokinAmn.Name = "lblMatomeSokinAmn"
        Me.lblMatomeSokinAmn.Size = New System.Drawing.Size(217, 13)
        Me.lblMatomeSokinAmn.TabIndex = 1228
        Me.lblMatomeSokinAmn.Text = "代引まとめ精算 代引送金手数料:"
        Me.lblMatomeSokinAmn.Value = "代引まとめ精算 代引送金手数料:"
        '
        'lblFurikaeAccount
        '
        Me.lblFurikaeAccount.AutoSize = True
        Me.lblFurikaeAccount.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFurikaeAccount.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblFurikaeAccount.GuideText = Nothing
        Me.lblFurikaeAccount.Location = New System.Drawing.Point(230, 4965)
        Me.lblFurikaeAccount.Name = "lblFurikaeAccount"
        Me.lblFurikaeAccount.Size = New System.Drawing.Size(70, 13)
        Me.lblFurikaeAccount.TabIndex = 1229
        Me.lblFurikaeAccount.Text = "振替口座:"
        Me.lblFurikaeAccount.Value = "振替口座:"
        '
        'lblKanyusyaNm
        '
        Me.lblKanyusyaNm.AutoSize = True
        Me.lblKanyusyaNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanyusyaNm.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblKanyusyaNm.GuideText = Nothing
        Me.lblKanyusyaNm.Location = New System.Drawing.Point(230, 4933)
        Me.lblKanyusyaNm.Name = "lblKanyusyaNm"
        Me.lblKanyusyaNm.Size = New System.Drawing.Size(70, 13)
        Me.lblKanyusyaNm.TabIndex = 1230
        Me.lblKanyusyaNm.Text = "加入者名:"
        Me.lblKanyusyaNm.Value = "加入者名:"
        '
        'lblSashidashiShikuJis
        '
        Me.lblSashidashiShikuJis.AutoSize = True
        Me.lblSashidashiShikuJis.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashidashiShikuJis.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblSashidashiShikuJis.GuideText = Nothing
        Me.lblSashidashiShikuJis.Location = New System.Drawing.Point(97, 4901)
        Me.lblSashidashiShikuJis.Name = "lblSashidashiShikuJis"
        Me.lblSashidashiShikuJis.Size = New System.Drawing.Size(203, 13)
        Me.lblSashidashiShikuJis.TabIndex = 1234
        Me.lblSashidashiShikuJis.Text = "差出／集荷地 市区町村コード:"
        Me.lblSashidashiShikuJis.Value = "差出／集荷地 市区町村コード:"
        '
        'lblSashidashiZip
        '
        Me.lblSashidashiZip.AutoSize = True
        Me.lblSashidashiZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashidashiZip.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblSashidashiZip.GuideText = Nothing
        Me.lblSashidashiZip.Location = New System.Drawing.Point(139, 4837)
        Me.lblSashidashiZip.Name = "lblSashidashiZip"
        Me.lblSashidashiZip.Size = New System.Drawing.Size(161, 13)
        Me.lblSashidashiZip.TabIndex = 1233
        Me.lblSashidashiZip.Text = "差出／集荷局 郵便番号:"
        Me.lblSashidashiZip.Value = "差出／集荷局 郵便番号:"
        '
        'lblSashidashiKenJis
        '
        Me.lblSashidashiKenJis.AutoSize = True
        Me.lblSashidashiKenJis.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashidashiKenJis.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblSashidashiKenJis.GuideText = Nothing
        Me.lblSashidashiKenJis.Location = New System.Drawing.Point(97, 4869)
        Me.lblSashidashiKenJis.Name = "lblSashidashiKenJis"
        Me.lblSashidashiKenJis.Size = New System.Drawing.Size(203, 13)
        Me.lblSashidashiKenJis.TabIndex = 1232
        Me.lblSashidashiKenJis.Text = "差出／集荷地 都道府県コード:"
        Me.lblSashidashiKenJis.Value = "差出／集荷地 都道府県コード:"
        '
        'LabelEx417
        '
        Me.LabelEx417.AutoSize = True
        Me.LabelEx417.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx417.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx417.GuideText = Nothing
        Me.LabelEx417.Location = New System.Drawing.Point(503, 4998)
        Me.LabelEx417.Name = "LabelEx417"
        Me.LabelEx417.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx417.TabIndex = 1220
        Me.LabelEx417.Text = "列目"
        Me.LabelEx417.Value = "列目"
        '
        'LabelEx408
        '
        Me.LabelEx408.AutoSize = True
        Me.LabelEx408.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx408.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx408.GuideText = Nothing
        Me.LabelEx408.Location = New System.Drawing.Point(332, 4998)
        Me.LabelEx408.Name = "LabelEx408"
        Me.LabelEx408.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx408.TabIndex = 1221
        Me.LabelEx408.Text = "列目"
        Me.LabelEx408.Value = "列目"
        '
        'LabelEx415
        '
        Me.LabelEx415.AutoSize = True
        Me.LabelEx415.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx415.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx415.GuideText = Nothing
        Me.LabelEx415.Location = New System.Drawing.Point(419, 4998)
        Me.LabelEx415.Name = "LabelEx415"
        Me.LabelEx415.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx415.TabIndex = 1219
        Me.LabelEx415.Text = "列目"
        Me.LabelEx415.Value = "列目"
        '
        'LabelEx416
        '
        Me.LabelEx416.AutoSize = True
        Me.LabelEx416.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx416.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx416.GuideText = Nothing
        Me.LabelEx416.Location = New System.Drawing.Point(503, 4966)
        Me.LabelEx416.Name = "LabelEx416"
        Me.LabelEx416.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx416.TabIndex = 1217
        Me.LabelEx416.Text = "列目"
        Me.LabelEx416.Value = "列目"
        '
        'LabelEx410
        '
        Me.LabelEx410.AutoSize = True
        Me.LabelEx410.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx410.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx410.GuideText = Nothing
        Me.LabelEx410.Location = New System.Drawing.Point(332, 5031)
        Me.LabelEx410.Name = "LabelEx410"
        Me.LabelEx410.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx410.TabIndex = 1218
        Me.LabelEx410.Text = "列目"
        Me.LabelEx410.Value = "列目"
        '
        'LabelEx414
        '
        Me.LabelEx414.AutoSize = True
        Me.LabelEx414.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx414.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx414.GuideText = Nothing
        Me.LabelEx414.Location = New System.Drawing.Point(419, 4966)
        Me.LabelEx414.Name = "LabelEx414"
        Me.LabelEx414.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx414.TabIndex = 1222
        Me.LabelEx414.Text = "列目"
        Me.LabelEx414.Value = "列目"
        '
        'LabelEx406
        '
        Me.LabelEx406.AutoSize = True
        Me.LabelEx406.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx406.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx406.GuideText = Nothing
        Me.LabelEx406.Location = New System.Drawing.Point(332, 4966)
        Me.LabelEx406.Name = "LabelEx406"
        Me.LabelEx406.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx406.TabIndex = 1226
        Me.LabelEx406.Text = "列目"
        Me.LabelEx406.Value = "列目"
        '
        'LabelEx404
        '
        Me.LabelEx404.AutoSize = True
        Me.LabelEx404.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx404.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx404.GuideText = Nothing
        Me.LabelEx404.Location = New System.Drawing.Point(332, 4934)
        Me.LabelEx404.Name = "LabelEx404"
        Me.LabelEx404.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx404.TabIndex = 1227
        Me.LabelEx404.Text = "列目"
        Me.LabelEx404.Value = "列目"
        '
        'LabelEx398
        '
        Me.LabelEx398.AutoSize = True
        Me.LabelEx398.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx398.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx398.GuideText = Nothing
        Me.LabelEx398.Location = New System.Drawing.Point(332, 4902)
        Me.LabelEx398.Name = "LabelEx398"
        Me.LabelEx398.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx398.TabIndex = 1225
        Me.LabelEx398.Text = "列目"
        Me.LabelEx398.Value = "列目"
        '
        'LabelEx394
        '
        Me.LabelEx394.AutoSize = True
        Me.LabelEx394.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx394.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx394.GuideText = Nothing
        Me.LabelEx394.Location = New System.Drawing.Point(332, 4838)
        Me.LabelEx394.Name = "LabelEx394"
        Me.LabelEx394.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx394.TabIndex = 1223
        Me.LabelEx394.Text = "列目"
        Me.LabelEx394.Value = "列目"
        '
        'LabelEx396
        '
        Me.LabelEx396.AutoSize = True
        Me.LabelEx396.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx396.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx396.GuideText = Nothing
        Me.LabelEx396.Location = New System.Drawing.Point(332, 4870)
        Me.LabelEx396.Name = "LabelEx396"
        Me.LabelEx396.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx396.TabIndex = 1224
        Me.LabelEx396.Text = "列目"
        Me.LabelEx396.Value = "列目"
        '
        'txtHaitenCdFix
        '
        Me.txtHaitenCdFix.AllowSpace = False
        Me.txtHaitenCdFix.BackColor = System.Drawing.Color.White
        Me.txtHaitenCdFix.BgColor = System.Drawing.Color.White
        Me.txtHaitenCdFix.CanCustomilze = True
        Me.txtHaitenCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaitenCdFix.Format = Nothing
        Me.txtHaitenCdFix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtHaitenCdFix.GuideText = Nothing
        Me.txtHaitenCdFix.HighLightText = True
        Me.txtHaitenCdFix.IsRequired = False
        Me.txtHaitenCdFix.LinkLabelControl = Nothing
        Me.txtHaitenCdFix.Location = New System.Drawing.Point(606, 4803)
        Me.txtHaitenCdFix.Name = "txtHaitenCdFix"
        Me.txtHaitenCdFix.Size = New System.Drawing.Size(58, 19)
        Me.txtHaitenCdFix.TabIndex = 1169
        Me.txtHaitenCdFix.Value = ""
        '
        'txtShiwakeNoFix
        '
        Me.txtShiwakeNoFix.AllowSpace = False
        Me.txtShiwakeNoFix.BackColor = System.Drawing.Color.White
        Me.txtShiwakeNoFix.BgColor = System.Drawing.Color.White
        Me.txtShiwakeNoFix.CanCustomilze = True
        Me.txtShiwakeNoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShiwakeNoFix.Format = Nothing
        Me.txtShiwakeNoFix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShiwakeNoFix.GuideText = Nothing
        Me.txtShiwakeNoFix.HighLightText = True
        Me.txtShiwakeNoFix.IsRequired = False
        Me.txtShiwakeNoFix.LinkLabelControl = Nothing
        Me.txtShiwakeNoFix.Location = New System.Drawing.Point(606, 4771)
        Me.txtShiwakeNoFix.Name = "txtShiwakeNoFix"
        Me.txtShiwakeNoFix.Size = New System.Drawing.Size(58, 19)
        Me.txtShiwakeNoFix.TabIndex = 1166
        Me.txtShiwakeNoFix.Value = ""
        '
        'txtHaitenCd
        '
        Me.txtHaitenCd.AllowDrop = True
        Me.txtHaitenCd.AllowSpace = False
        Me.txtHaitenCd.BackColor = System.Drawing.Color.White
        Me.txtHaitenCd.BgColor = System.Drawing.Color.White
        Me.txtHaitenCd.CanCustomilze = True
        Me.txtHaitenCd.FocusColor = System.Drawing.Color.LightBlue
    End Sub

End Class
