Partial Public Class UC420107M05P01V01_Shohin
    Inherits UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtShohinBiko04Fix
        '
        Me.txtShohinBiko04Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko04Fix.CanCustomilze = True
        Me.txtShohinBiko04Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko04Fix.Format = Nothing
        Me.txtShohinBiko04Fix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtShohinBiko04Fix.GuideText = Nothing
        Me.txtShohinBiko04Fix.HighLightText = True
        Me.txtShohinBiko04Fix.IsRequired = False
        Me.txtShohinBiko04Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko04Fix.Location = New System.Drawing.Point(625, 854)
        Me.txtShohinBiko04Fix.Multiline = True
        Me.txtShohinBiko04Fix.Name = "txtShohinBiko04Fix"
        Me.txtShohinBiko04Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtShohinBiko04Fix.TabIndex = 234
        Me.txtShohinBiko04Fix.Value = ""
        '
        'txtShohinBiko04
        '
        Me.txtShohinBiko04.AllowDrop = True
        Me.txtShohinBiko04.AllowSpace = False
        Me.txtShohinBiko04.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko04.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko04.CanCustomilze = True
        Me.txtShohinBiko04.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko04.Format = Nothing
        Me.txtShohinBiko04.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtShohinBiko04.GuideText = Nothing
        Me.txtShohinBiko04.HighLightText = True
        Me.txtShohinBiko04.IsRequired = False
        Me.txtShohinBiko04.LinkLabelControl = Nothing
        Me.txtShohinBiko04.Location = New System.Drawing.Point(221, 854)
        Me.txtShohinBiko04.Name = "txtShohinBiko04"
        Me.txtShohinBiko04.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinBiko04.TabIndex = 233
        Me.txtShohinBiko04.Tag = "9"
        Me.txtShohinBiko04.Value = ""
        '
        'lblShohinBiko04
        '
        Me.lblShohinBiko04.AutoSize = True
        Me.lblShohinBiko04.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShohinBiko04.GuideText = Nothing
        Me.lblShohinBiko04.Location = New System.Drawing.Point(135, 857)
        Me.lblShohinBiko04.Name = "lblShohinBiko04"
        Me.lblShohinBiko04.Size = New System.Drawing.Size(71, 12)
        Me.lblShohinBiko04.TabIndex = 232
        Me.lblShohinBiko04.Text = "商品備考０４:"
        Me.lblShohinBiko04.Value = "商品備考０４:"
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx53.GuideText = Nothing
        Me.LabelEx53.Location = New System.Drawing.Point(250, 857)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx53.TabIndex = 231
        Me.LabelEx53.Text = "列目"
        Me.LabelEx53.Value = "列目"
        '
        'Panel40
        '
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Location = New System.Drawing.Point(16, 893)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(740, 1)
        Me.Panel40.TabIndex = 230
        '
        'txtShohinBiko03Fix
        '
        Me.txtShohinBiko03Fix.AllowSpace = False
        Me.txtShohinBiko03Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko03Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko03Fix.CanCustomilze = True
        Me.txtShohinBiko03Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko03Fix.Format = Nothing
        Me.txtShohinBiko03Fix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtShohinBiko03Fix.GuideText = Nothing
        Me.txtShohinBiko03Fix.HighLightText = True
        Me.txtShohinBiko03Fix.IsRequired = False
        Me.txtShohinBiko03Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko03Fix.Location = New System.Drawing.Point(625, 804)
        Me.txtShohinBiko03Fix.Multiline = True
        Me.txtShohinBiko03Fix.Name = "txtShohinBiko03Fix"
        Me.txtShohinBiko03Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtShohinBiko03Fix.TabIndex = 229
        Me.txtShohinBiko03Fix.Value = ""
        '
        'txtShohinBiko03
        '
        Me.txtShohinBiko03.AllowDrop = True
        Me.txtShohinBiko03.AllowSpace = False
        Me.txtShohinBiko03.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko03.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko03.CanCustomilze = True
        Me.txtShohinBiko03.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko03.Format = Nothing
        Me.txtShohinBiko03.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtShohinBiko03.GuideText = Nothing
        Me.txtShohinBiko03.HighLightText = True
        Me.txtShohinBiko03.IsRequired = False
        Me.txtShohinBiko03.LinkLabelControl = Nothing
        Me.txtShohinBiko03.Location = New System.Drawing.Point(221, 804)
        Me.txtShohinBiko03.Name = "txtShohinBiko03"
        Me.txtShohinBiko03.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinBiko03.TabIndex = 228
        Me.txtShohinBiko03.Tag = "9"
        Me.txtShohinBiko03.Value = ""
        '
        'lblShohinBiko03
        '
        Me.lblShohinBiko03.AutoSize = True
        Me.lblShohinBiko03.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShohinBiko03.GuideText = Nothing
        Me.lblShohinBiko03.Location = New System.Drawing.Point(135, 807)
        Me.lblShohinBiko03.Name = "lblShohinBiko03"
        Me.lblShohinBiko03.Size = New System.Drawing.Size(71, 12)
        Me.lblShohinBiko03.TabIndex = 227
        Me.lblShohinBiko03.Text = "商品備考０３:"
        Me.lblShohinBiko03.Value = "商品備考０３:"
        '
        'LabelEx57
        '
        Me.LabelEx57.AutoSize = True
        Me.LabelEx57.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx57.GuideText = Nothing
        Me.LabelEx57.Location = New System.Drawing.Point(250, 807)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx57.TabIndex = 226
        Me.LabelEx57.Text = "列目"
        Me.LabelEx57.Value = "列目"
        '
        'Panel41
        '
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Location = New System.Drawing.Point(16, 845)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(740, 1)
        Me.Panel41.TabIndex = 225
        '
        'txtShohinBiko02Fix
        '
        Me.txtShohinBiko02Fix.AllowSpace = False
        Me.txtShohinBiko02Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko02Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko02Fix.CanCustomilze = True
        Me.txtShohinBiko02Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko02Fix.Format = Nothing
        Me.txtShohinBiko02Fix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtShohinBiko02Fix.GuideText = Nothing
        Me.txtShohinBiko02Fix.HighLightText = True
        Me.txtShohinBiko02Fix.IsRequired = False
        Me.txtShohinBiko02Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko02Fix.Location = New System.Drawing.Point(625, 758)
        Me.txtShohinBiko02Fix.Multiline = True
        Me.txtShohinBiko02Fix.Name = "txtShohinBiko02Fix"
        Me.txtShohinBiko02Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtShohinBiko02Fix.TabIndex = 224
        Me.txtShohinBiko02Fix.Value = ""
        '
        'txtShohinBiko02
        '
        Me.txtShohinBiko02.AllowDrop = True
        Me.txtShohinBiko02.AllowSpace = False
        Me.txtShohinBiko02.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko02.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko02.CanCustomilze = True
        Me.txtShohinBiko02.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko02.Format = Nothing
        Me.txtShohinBiko02.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtShohinBiko02.GuideText = Nothing
        Me.txtShohinBiko02.HighLightText = True
        Me.txtShohinBiko02.IsRequired = False
        Me.txtShohinBiko02.LinkLabelControl = Nothing
        Me.txtShohinBiko02.Location = New System.Drawing.Point(221, 758)
        Me.txtShohinBiko02.Name = "txtShohinBiko02"
        Me.txtShohinBiko02.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinBiko02.TabIndex = 223
        Me.txtShohinBiko02.Tag = "9"
        Me.txtShohinBiko02.Value = ""
        '
        'lblShohinBiko02
        '
        Me.lblShohinBiko02.AutoSize = True
        Me.lblShohinBiko02.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShohinBiko02.GuideText = Nothing
        Me.lblShohinBiko02.Location = New System.Drawing.Point(135, 761)
        Me.lblShohinBiko02.Name = "lblShohinBiko02"
        Me.lblShohinBiko02.Size = New System.Drawing.Size(71, 12)
        Me.lblShohinBiko02.TabIndex = 222
        Me.lblShohinBiko02.Text = "商品備考０２:"
        Me.lblShohinBiko02.Value = "商品備考０２:"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx43.GuideText = Nothing
        Me.LabelEx43.Location = New System.Drawing.Point(250, 761)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx43.TabIndex = 221
        Me.LabelEx43.Text = "列目"
        Me.LabelEx43.Value = "列目"
        '
        'Panel38
        '
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Location = New System.Drawing.Point(16, 795)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(740, 1)
        Me.Panel38.TabIndex = 220
        '
        'txtShohinBiko01Fix
        '
        Me.txtShohinBiko01Fix.AllowSpace = False
        Me.txtShohinBiko01Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko01Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko01Fix.CanCustomilze = True
        Me.txtShohinBiko01Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko01Fix.Format = Nothing
        Me.txtShohinBiko01Fix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtShohinBiko01Fix.GuideText = Nothing
        Me.txtShohinBiko01Fix.HighLightText = True
        Me.txtShohinBiko01Fix.IsRequired = False
        Me.txtShohinBiko01Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko01Fix.Location = New System.Drawing.Point(625, 712)
        Me.txtShohinBiko01Fix.Multiline = True
        Me.txtShohinBiko01Fix.Name = "txtShohinBiko01Fix"
        Me.txtShohinBiko01Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtShohinBiko01Fix.TabIndex = 219
        Me.txtShohinBiko01Fix.Value = ""
        '
        'txtShohinBiko01
        '
        Me.txtShohinBiko01.AllowDrop = True
        Me.txtShohinBiko01.AllowSpace = False
        Me.txtShohinBiko01.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko01.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko01.CanCustomilze = True
        Me.txtShohinBiko01.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko01.Format = Nothing
        Me.txtShohinBiko01.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtShohinBiko01.GuideText = Nothing
        Me.txtShohinBiko01.HighLightText = True
        Me.txtShohinBiko01.IsRequired = False
        Me.txtShohinBiko01.LinkLabelControl = Nothing
        Me.txtShohinBiko01.Location = New System.Drawing.Point(221, 712)
        Me.txtShohinBiko01.Name = "txtShohinBiko01"
        Me.txtShohinBiko01.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinBiko01.TabIndex = 218
        Me.txtShohinBiko01.Tag = "9"
        Me.txtShohinBiko01.Value = ""
        '
        'lblShohinBiko01
        '
        Me.lblShohinBiko01.AutoSize = True
        Me.lblShohinBiko01.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShohinBiko01.GuideText = Nothing
        Me.lblShohinBiko01.Location = New System.Drawing.Point(135, 715)
        Me.lblShohinBiko01.Name = "lblShohinBiko01"
        Me.lblShohinBiko01.Size = New System.Drawing.Size(71, 12)
        Me.lblShohinBiko01.TabIndex = 217
        Me.lblShohinBiko01.Text = "商品備考０１:"
        Me.lblShohinBiko01.Value = "商品備考０１:"
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx50.GuideText = Nothing
        Me.LabelEx50.Location = New System.Drawing.Point(250, 715)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx50.TabIndex = 216
        Me.LabelEx50.Text = "列目"
        Me.LabelEx50.Value = "列目"
        '
        'Panel39
        '
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Location = New System.Drawing.Point(16, 749)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(740, 1)
        Me.Panel39.TabIndex = 186
        '
        'txtSakiLoginUserIdFix
        '
        Me.txtSakiLoginUserIdFix.AllowSpace = False
        Me.txtSakiLoginUserIdFix.BackColor = System.Drawing.Color.White
        Me.txtSakiLoginUserIdFix.BgColor = System.Drawing.Color.White
        Me.txtSakiLoginUserIdFix.CanCustomilze = True
        Me.txtSakiLoginUserIdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSakiLoginUserIdFix.Format = Nothing
        Me.txtSakiLoginUserIdFix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtSakiLoginUserIdFix.GuideText = Nothing
        Me.txtSakiLoginUserIdFix.HighLightText = True
        Me.txtSakiLoginUserIdFix.IsRequired = False
        Me.txtSakiLoginUserIdFix.LinkLabelControl = Nothing
        Me.txtSakiLoginUserIdFix.Location = New System.Drawing.Point(624, 680)
        Me.txtSakiLoginUserIdFix.Name = "txtSakiLoginUserIdFix"
        Me.txtSakiLoginUserIdFix.Size = New System.Drawing.Size(93, 19)
        Me.txtSakiLoginUserIdFix.TabIndex = 180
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
        Me.txtSakiLoginUserId.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtSakiLoginUserId.GuideText = Nothing
        Me.txtSakiLoginUserId.HighLightText = True
        Me.txtSakiLoginUserId.IsRequired = False
        Me.txtSakiLoginUserId.LinkLabelControl = Nothing
        Me.txtSakiLoginUserId.Location = New System.Drawing.Point(221, 680)
        Me.txtSakiLoginUserId.Name = "txtSakiLoginUserId"
        Me.txtSakiLoginUserId.Size = New System.Drawing.Size(23, 19)
        Me.txtSakiLoginUserId.TabIndex = 178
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
        Me.txtSakiComMemberIdFix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtSakiComMemberIdFix.GuideText = Nothing
        Me.txtSakiComMemberIdFix.HighLightText = True
        Me.txtSakiComMemberIdFix.IsRequired = False
        Me.txtSakiComMemberIdFix.LinkLabelControl = Nothing
        Me.txtSakiComMemberIdFix.Location = New System.Drawing.Point(624, 616)
        Me.txtSakiComMemberIdFix.Name = "txtSakiComMemberIdFix"
        Me.txtSakiComMemberIdFix.Size = New System.Drawing.Size(93, 19)
        Me.txtSakiComMemberIdFix.TabIndex = 185
        Me.txtSakiComMemberIdFix.Value = ""
        '
        'lblSakiLoginUserId
        '
        Me.lblSakiLoginUserId.AutoSize = True
        Me.lblSakiLoginUserId.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSakiLoginUserId.GuideText = Nothing
        Me.lblSakiLoginUserId.Location = New System.Drawing.Point(76, 682)
        Me.lblSakiLoginUserId.Name = "lblSakiLoginUserId"
        Me.lblSakiLoginUserId.Size = New System.Drawing.Size(130, 12)
        Me.lblSakiLoginUserId.TabIndex = 176
        Me.lblSakiLoginUserId.Text = "出荷先ログインユーザーID:"
        Me.lblSakiLoginUserId.Value = "出荷先ログインユーザーID:"
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx49.GuideText = Nothing
        Me.LabelEx49.Location = New System.Drawing.Point(250, 683)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx49.TabIndex = 174
        Me.LabelEx49.Text = "列目"
        Me.LabelEx49.Value = "列目"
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
        Me.txtSakiComMemberId.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtSakiComMemberId.GuideText = Nothing
        Me.txtSakiComMemberId.HighLightText = True
        Me.txtSakiComMemberId.IsRequired = False
        Me.txtSakiComMemberId.LinkLabelControl = Nothing
        Me.txtSakiComMemberId.Location = New System.Drawing.Point(221, 616)
        Me.txtSakiComMemberId.Name = "txtSakiComMemberId"
        Me.txtSakiComMemberId.Size = New System.Drawing.Size(23, 19)
        Me.txtSakiComMemberId.TabIndex = 184
        Me.txtSakiComMemberId.Tag = "9"
        Me.txtSakiComMemberId.Value = ""
        '
        'Panel37
        '
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Location = New System.Drawing.Point(15, 705)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(740, 1)
        Me.Panel37.TabIndex = 172
        '
        'lblSakiComMemberId
        '
        Me.lblSakiComMemberId.AutoSize = True
        Me.lblSakiComMemberId.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSakiComMemberId.GuideText = Nothing
        Me.lblSakiComMemberId.Location = New System.Drawing.Point(64, 619)
        Me.lblSakiComMemberId.Name = "lblSakiComMemberId"
        Me.lblSakiComMemberId.Size = New System.Drawing.Size(139, 12)
        Me.lblSakiComMemberId.TabIndex = 183
        Me.lblSakiComMemberId.Text = "出荷先発行指示会員番号:"
        Me.lblSakiComMemberId.Value = "出荷先発行指示会員番号:"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx41.GuideText = Nothing
        Me.LabelEx41.Location = New System.Drawing.Point(250, 619)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx41.TabIndex = 182
        Me.LabelEx41.Text = "列目"
        Me.LabelEx41.Value = "列目"
        '
        'Panel36
        '
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Location = New System.Drawing.Point(15, 673)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(740, 1)
        Me.Panel36.TabIndex = 173
        '
        'txtTransYusoKosu
        '
        Me.txtTransYusoKosu.AllowDrop = True
        Me.txtTransYusoKosu.AllowSpace = False
        Me.txtTransYusoKosu.BackColor = System.Drawing.Color.White
        Me.txtTransYusoKosu.BgColor = System.Drawing.Color.White
        Me.txtTransYusoKosu.CanCustomilze = True
        Me.txtTransYusoKosu.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTransYusoKosu.Format = Nothing
        Me.txtTransYusoKosu.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTransYusoKosu.GuideText = Nothing
        Me.txtTransYusoKosu.HighLightText = True
        Me.txtTransYusoKosu.IsRequired = False
        Me.txtTransYusoKosu.LinkLabelControl = Nothing
        Me.txtTransYusoKosu.Location = New System.Drawing.Point(221, 584)
        Me.txtTransYusoKosu.Name = "txtTransYusoKosu"
        Me.txtTransYusoKosu.Size = New System.Drawing.Size(23, 19)
        Me.txtTransYusoKosu.TabIndex = 163
        Me.txtTransYusoKosu.Tag = "9"
        Me.txtTransYusoKosu.Value = ""
        '
        'txtTransYusoKosuFix
        '
        Me.txtTransYusoKosuFix.AllowSpace = False
        Me.txtTransYusoKosuFix.BackColor = System.Drawing.Color.White
        Me.txtTransYusoKosuFix.BgColor = System.Drawing.Color.White
        Me.txtTransYusoKosuFix.CanCustomilze = True
        Me.txtTransYusoKosuFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTransYusoKosuFix.Format = Nothing
        Me.txtTransYusoKosuFix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTransYusoKosuFix.GuideText = Nothing
        Me.txtTransYusoKosuFix.HighLightText = True
        Me.txtTransYusoKosuFix.IsRequired = False
        Me.txtTransYusoKosuFix.LinkLabelControl = Nothing
        Me.txtTransYusoKosuFix.Location = New System.Drawing.Point(623, 584)
        Me.txtTransYusoKosuFix.Name = "txtTransYusoKosuFix"
        Me.txtTransYusoKosuFix.Size = New System.Drawing.Size(58, 19)
        Me.txtTransYusoKosuFix.TabIndex = 164
        Me.txtTransYusoKosuFix.Value = ""
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(16, 643)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(740, 1)
        Me.Panel18.TabIndex = 160
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx12.GuideText = Nothing
        Me.LabelEx12.Location = New System.Drawing.Point(250, 587)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx12.TabIndex = 161
        Me.LabelEx12.Text = "列目"
        Me.LabelEx12.Value = "列目"
        '
        'lblTransYusoKosu
        '
        Me.lblTransYusoKosu.AutoSize = True
        Me.lblTransYusoKosu.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTransYusoKosu.GuideText = Nothing
        Me.lblTransYusoKosu.Location = New System.Drawing.Point(124, 587)
        Me.lblTransYusoKosu.Name = "lblTransYusoKosu"
        Me.lblTransYusoKosu.Size = New System.Drawing.Size(79, 12)
        Me.lblTransYusoKosu.TabIndex = 162
        Me.lblTransYusoKosu.Text = "変換後個口数:"
        Me.lblTransYusoKosu.Value = "変換後個口数:"
        '
        'txtTransShohinSuryo
        '
        Me.txtTransShohinSuryo.AllowDrop = True
        Me.txtTransShohinSuryo.AllowSpace = False
        Me.txtTransShohinSuryo.BackColor = System.Drawing.Color.White
        Me.txtTransShohinSuryo.BgColor = System.Drawing.Color.White
        Me.txtTransShohinSuryo.CanCustomilze = True
        Me.txtTransShohinSuryo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTransShohinSuryo.Format = Nothing
        Me.txtTransShohinSuryo.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTransShohinSuryo.GuideText = Nothing
        Me.txtTransShohinSuryo.HighLightText = True
        Me.txtTransShohinSuryo.IsRequired = False
        Me.txtTransShohinSuryo.LinkLabelControl = Nothing
        Me.txtTransShohinSuryo.Location = New System.Drawing.Point(221, 548)
        Me.txtTransShohinSuryo.Name = "txtTransShohinSuryo"
        Me.txtTransShohinSuryo.Size = New System.Drawing.Size(23, 19)
        Me.txtTransShohinSuryo.TabIndex = 158
        Me.txtTransShohinSuryo.Tag = "9"
        Me.txtTransShohinSuryo.Value = ""
        '
        'txtTransShohinSuryoFix
        '
        Me.txtTransShohinSuryoFix.AllowSpace = False
        Me.txtTransShohinSuryoFix.BackColor = System.Drawing.Color.White
        Me.txtTransShohinSuryoFix.BgColor = System.Drawing.Color.White
        Me.txtTransShohinSuryoFix.CanCustomilze = True
        Me.txtTransShohinSuryoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTransShohinSuryoFix.Format = Nothing
        Me.txtTransShohinSuryoFix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTransShohinSuryoFix.GuideText = Nothing
        Me.txtTransShohinSuryoFix.HighLightText = True
        Me.txtTransShohinSuryoFix.IsRequired = False
        Me.txtTransShohinSuryoFix.LinkLabelControl = Nothing
        Me.txtTransShohinSuryoFix.Location = New System.Drawing.Point(623, 549)
        Me.txtTransShohinSuryoFix.Name = "txtTransShohinSuryoFix"
        Me.txtTransShohinSuryoFix.Size = New System.Drawing.Size(58, 19)
        Me.txtTransShohinSuryoFix.TabIndex = 159
        Me.txtTransShohinSuryoFix.Value = ""
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Location = New System.Drawing.Point(16, 608)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(740, 1)
        Me.Panel19.TabIndex = 155
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx17.GuideText = Nothing
        Me.LabelEx17.Location = New System.Drawing.Point(250, 551)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx17.TabIndex = 156
        Me.LabelEx17.Text = "列目"
        Me.LabelEx17.Value = "列目"
        '
        'lblTransShohinSuryo
        '
        Me.lblTransShohinSuryo.AutoSize = True
        Me.lblTransShohinSuryo.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTransShohinSuryo.GuideText = Nothing
        Me.lblTransShohinSuryo.Location = New System.Drawing.Point(124, 551)
        Me.lblTransShohinSuryo.Name = "lblTransShohinSuryo"
        Me.lblTransShohinSuryo.Size = New System.Drawing.Size(79, 12)
        Me.lblTransShohinSuryo.TabIndex = 157
        Me.lblTransShohinSuryo.Text = "変換前個口数:"
        Me.lblTransShohinSuryo.Value = "変換前個口数:"
        '
        'cmbShitadumiNgKbn
        '
        Me.cmbShitadumiNgKbn.BackColor = System.Drawing.Color.White
        Me.cmbShitadumiNgKbn.BgColor = System.Drawing.Color.White
        Me.cmbShitadumiNgKbn.CanCustomilze = True
        Me.cmbShitadumiNgKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShitadumiNgKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbShitadumiNgKbn.FormattingEnabled = True
        Me.cmbShitadumiNgKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cmbShitadumiNgKbn.GuideText = Nothing
        Me.cmbShitadumiNgKbn.IsRequired = False
        Me.cmbShitadumiNgKbn.KBN_NAME = "下積み厳禁区分"
        Me.cmbShitadumiNgKbn.Location = New System.Drawing.Point(623, 517)
        Me.cmbShitadumiNgKbn.Name = "cmbShitadumiNgKbn"
        Me.cmbShitadumiNgKbn.Size = New System.Drawing.Size(70, 20)
        Me.cmbShitadumiNgKbn.TabIndex = 144
        Me.cmbShitadumiNgKbn.Value = ""
        '
        'txtShitadumiNgKbn
        '
        Me.txtShitadumiNgKbn.AllowDrop = True
        Me.txtShitadumiNgKbn.AllowSpace = False
        Me.txtShitadumiNgKbn.BackColor = System.Drawing.Color.White
        Me.txtShitadumiNgKbn.BgColor = System.Drawing.Color.White
        Me.txtShitadumiNgKbn.CanCustomilze = True
        Me.txtShitadumiNgKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShitadumiNgKbn.Format = Nothing
        Me.txtShitadumiNgKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtShitadumiNgKbn.GuideText = Nothing
        Me.txtShitadumiNgKbn.HighLightText = True
        Me.txtShitadumiNgKbn.IsRequired = False
        Me.txtShitadumiNgKbn.LinkLabelControl = Nothing
        Me.txtShitadumiNgKbn.Location = New System.Drawing.Point(221, 517)
        Me.txtShitadumiNgKbn.Name = "txtShitadumiNgKbn"
        Me.txtShitadumiNgKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtShitadumiNgKbn.TabIndex = 143
        Me.txtShitadumiNgKbn.Tag = "9"
        Me.txtShitadumiNgKbn.Value = ""
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx20.GuideText = Nothing
        Me.LabelEx20.Location = New System.Drawing.Point(250, 520)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx20.TabIndex = 141
        Me.LabelEx20.Text = "列目"
        Me.LabelEx20.Value = "列目"
        '
        'lblShitadumiNgKbn
        '
        Me.lblShitadumiNgKbn.AutoSize = True
        Me.lblShitadumiNgKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShitadumiNgKbn.GuideText = Nothing
        Me.lblShitadumiNgKbn.Location = New System.Drawing.Point(113, 520)
        Me.lblShitadumiNgKbn.Name = "lblShitadumiNgKbn"
        Me.lblShitadumiNgKbn.Size = New System.Drawing.Size(90, 12)
        Me.lblShitadumiNgKbn.TabIndex = 142
        Me.lblShitadumiNgKbn.Text = "下積み厳禁区分:"
        Me.lblShitadumiNgKbn.Value = "下積み厳禁区分:"
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Location = New System.Drawing.Point(16, 576)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(740, 1)
        Me.Panel14.TabIndex = 140
        '
        'cmbSakasamaNgKbn
        '
        Me.cmbSakasamaNgKbn.BackColor = System.Drawing.Color.White
        Me.cmbSakasamaNgKbn.BgColor = System.Drawing.Color.White
        Me.cmbSakasamaNgKbn.CanCustomilze = True
        Me.cmbSakasamaNgKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSakasamaNgKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbSakasamaNgKbn.FormattingEnabled = True
        Me.cmbSakasamaNgKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cmbSakasamaNgKbn.GuideText = Nothing
        Me.cmbSakasamaNgKbn.IsRequired = False
        Me.cmbSakasamaNgKbn.KBN_NAME = "逆さま厳禁区分"
        Me.cmbSakasamaNgKbn.Location = New System.Drawing.Point(623, 484)
        Me.cmbSakasamaNgKbn.Name = "cmbSakasamaNgKbn"
        Me.cmbSakasamaNgKbn.Size = New System.Drawing.Size(70, 20)

    End Sub

End Class
