Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    '''<summary>
    '''InitializeComponentPart19 
    '''Windows フォーム デザイナで必要です。
    '''このメソッドの内容は、
    '''コード エディタを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        '
        'txtMotoAdrGouFix
        '
        Me.txtMotoAdrGouFix.BgColor = System.Drawing.Color.White
        Me.txtMotoAdrGouFix.CanCustomilze = True
        Me.txtMotoAdrGouFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoAdrGouFix.Format = Nothing
        Me.txtMotoAdrGouFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtMotoAdrGouFix.GuideText = Nothing
        Me.txtMotoAdrGouFix.HighLightText = True
        Me.txtMotoAdrGouFix.IsRequired = False
        Me.txtMotoAdrGouFix.LinkLabelControl = Nothing
        Me.txtMotoAdrGouFix.Location = New System.Drawing.Point(608, 203)
        Me.txtMotoAdrGouFix.Name = "txtMotoAdrGouFix"
        Me.txtMotoAdrGouFix.Size = New System.Drawing.Size(138, 19)
        Me.txtMotoAdrGouFix.TabIndex = 473
        Me.txtMotoAdrGouFix.Value = ""
        '
        'txtMotoAdrBiruFix
        '
        Me.txtMotoAdrBiruFix.AllowSpace = False
        Me.txtMotoAdrBiruFix.BackColor = System.Drawing.Color.White
        Me.txtMotoAdrBiruFix.BgColor = System.Drawing.Color.White
        Me.txtMotoAdrBiruFix.CanCustomilze = True
        Me.txtMotoAdrBiruFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoAdrBiruFix.Format = Nothing
        Me.txtMotoAdrBiruFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtMotoAdrBiruFix.GuideText = Nothing
        Me.txtMotoAdrBiruFix.HighLightText = True
        Me.txtMotoAdrBiruFix.IsRequired = False
        Me.txtMotoAdrBiruFix.LinkLabelControl = Nothing
        Me.txtMotoAdrBiruFix.Location = New System.Drawing.Point(608, 235)
        Me.txtMotoAdrBiruFix.Name = "txtMotoAdrBiruFix"
        Me.txtMotoAdrBiruFix.Size = New System.Drawing.Size(138, 19)
        Me.txtMotoAdrBiruFix.TabIndex = 472
        Me.txtMotoAdrBiruFix.Value = ""
        '
        'txtMotoJisFix
        '
        Me.txtMotoJisFix.AllowSpace = False
        Me.txtMotoJisFix.BackColor = System.Drawing.Color.White
        Me.txtMotoJisFix.BgColor = System.Drawing.Color.White
        Me.txtMotoJisFix.CanCustomilze = True
        Me.txtMotoJisFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoJisFix.Format = Nothing
        Me.txtMotoJisFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtMotoJisFix.GuideText = Nothing
        Me.txtMotoJisFix.HighLightText = True
        Me.txtMotoJisFix.IsRequired = False
        Me.txtMotoJisFix.LinkLabelControl = Nothing
        Me.txtMotoJisFix.Location = New System.Drawing.Point(608, 136)
        Me.txtMotoJisFix.Name = "txtMotoJisFix"
        Me.txtMotoJisFix.Size = New System.Drawing.Size(138, 19)
        Me.txtMotoJisFix.TabIndex = 471
        Me.txtMotoJisFix.Value = ""
        '
        'drpGoiraiSyukaDoitsuKbn
        '
        Me.drpGoiraiSyukaDoitsuKbn.BackColor = System.Drawing.Color.White
        Me.drpGoiraiSyukaDoitsuKbn.BgColor = System.Drawing.Color.White
        Me.drpGoiraiSyukaDoitsuKbn.CanCustomilze = True
        Me.drpGoiraiSyukaDoitsuKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpGoiraiSyukaDoitsuKbn.DropDownWidth = 200
        Me.drpGoiraiSyukaDoitsuKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpGoiraiSyukaDoitsuKbn.FormattingEnabled = True
        Me.drpGoiraiSyukaDoitsuKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.drpGoiraiSyukaDoitsuKbn.GuideText = Nothing
        Me.drpGoiraiSyukaDoitsuKbn.IsRequired = False
        Me.drpGoiraiSyukaDoitsuKbn.KBN_NAME = "ご依頼主 集荷先同一区分"
        Me.drpGoiraiSyukaDoitsuKbn.Location = New System.Drawing.Point(608, 1357)
        Me.drpGoiraiSyukaDoitsuKbn.Name = "drpGoiraiSyukaDoitsuKbn"
        Me.drpGoiraiSyukaDoitsuKbn.Size = New System.Drawing.Size(150, 20)
        Me.drpGoiraiSyukaDoitsuKbn.TabIndex = 468
        Me.drpGoiraiSyukaDoitsuKbn.Value = ""
        '
        'drpTodokeSaihaitatsumailKbn
        '
        Me.drpTodokeSaihaitatsumailKbn.BackColor = System.Drawing.Color.White
        Me.drpTodokeSaihaitatsumailKbn.BgColor = System.Drawing.Color.White
        Me.drpTodokeSaihaitatsumailKbn.CanCustomilze = True
        Me.drpTodokeSaihaitatsumailKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpTodokeSaihaitatsumailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpTodokeSaihaitatsumailKbn.FormattingEnabled = True
        Me.drpTodokeSaihaitatsumailKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.drpTodokeSaihaitatsumailKbn.GuideText = Nothing
        Me.drpTodokeSaihaitatsumailKbn.IsRequired = False
        Me.drpTodokeSaihaitatsumailKbn.KBN_NAME = "ご不在連絡メール利用区分"
        Me.drpTodokeSaihaitatsumailKbn.Location = New System.Drawing.Point(608, 1259)
        Me.drpTodokeSaihaitatsumailKbn.Name = "drpTodokeSaihaitatsumailKbn"
        Me.drpTodokeSaihaitatsumailKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpTodokeSaihaitatsumailKbn.TabIndex = 469
        Me.drpTodokeSaihaitatsumailKbn.Value = ""
        '
        'txtTodokeKokyakuJisFix
        '
        Me.txtTodokeKokyakuJisFix.AllowSpace = False
        Me.txtTodokeKokyakuJisFix.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuJisFix.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuJisFix.CanCustomilze = True
        Me.txtTodokeKokyakuJisFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuJisFix.Format = Nothing
        Me.txtTodokeKokyakuJisFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtTodokeKokyakuJisFix.GuideText = Nothing
        Me.txtTodokeKokyakuJisFix.HighLightText = True
        Me.txtTodokeKokyakuJisFix.IsRequired = False
        Me.txtTodokeKokyakuJisFix.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuJisFix.Location = New System.Drawing.Point(608, 1292)
        Me.txtTodokeKokyakuJisFix.Name = "txtTodokeKokyakuJisFix"
        Me.txtTodokeKokyakuJisFix.Size = New System.Drawing.Size(75, 19)
        Me.txtTodokeKokyakuJisFix.TabIndex = 461
        Me.txtTodokeKokyakuJisFix.Value = ""
        '
        'txtGoiraiKokyakuZipFix
        '
        Me.txtGoiraiKokyakuZipFix.AllowSpace = False
        Me.txtGoiraiKokyakuZipFix.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuZipFix.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuZipFix.CanCustomilze = True
        Me.txtGoiraiKokyakuZipFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuZipFix.Format = Nothing
        Me.txtGoiraiKokyakuZipFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtGoiraiKokyakuZipFix.GuideText = Nothing
        Me.txtGoiraiKokyakuZipFix.HighLightText = True
        Me.txtGoiraiKokyakuZipFix.IsRequired = False
        Me.txtGoiraiKokyakuZipFix.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuZipFix.Location = New System.Drawing.Point(608, 1390)
        Me.txtGoiraiKokyakuZipFix.Name = "txtGoiraiKokyakuZipFix"
        Me.txtGoiraiKokyakuZipFix.Size = New System.Drawing.Size(58, 19)
        Me.txtGoiraiKokyakuZipFix.TabIndex = 456
        Me.txtGoiraiKokyakuZipFix.Text = "___-____"
        Me.txtGoiraiKokyakuZipFix.Value = "___-____"
        '
        'txtTodokeKokyakuJis
        '
        Me.txtTodokeKokyakuJis.AllowDrop = True
        Me.txtTodokeKokyakuJis.AllowSpace = False
        Me.txtTodokeKokyakuJis.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuJis.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuJis.CanCustomilze = True
        Me.txtTodokeKokyakuJis.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuJis.Format = Nothing
        Me.txtTodokeKokyakuJis.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtTodokeKokyakuJis.GuideText = Nothing
        Me.txtTodokeKokyakuJis.HighLightText = True
        Me.txtTodokeKokyakuJis.IsRequired = False
        Me.txtTodokeKokyakuJis.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuJis.Location = New System.Drawing.Point(303, 1292)
        Me.txtTodokeKokyakuJis.MaxLength = 4
        Me.txtTodokeKokyakuJis.Name = "txtTodokeKokyakuJis"
        Me.txtTodokeKokyakuJis.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyakuJis.TabIndex = 465
        Me.txtTodokeKokyakuJis.Tag = "9"
        Me.txtTodokeKokyakuJis.Value = ""
        '
        'txtGoiraiSyukaDoitsuKbn
        '
        Me.txtGoiraiSyukaDoitsuKbn.AllowDrop = True
        Me.txtGoiraiSyukaDoitsuKbn.AllowSpace = False
        Me.txtGoiraiSyukaDoitsuKbn.BackColor = System.Drawing.Color.White
        Me.txtGoiraiSyukaDoitsuKbn.BgColor = System.Drawing.Color.White
        Me.txtGoiraiSyukaDoitsuKbn.CanCustomilze = True
        Me.txtGoiraiSyukaDoitsuKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiSyukaDoitsuKbn.Format = Nothing
        Me.txtGoiraiSyukaDoitsuKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtGoiraiSyukaDoitsuKbn.GuideText = Nothing
        Me.txtGoiraiSyukaDoitsuKbn.HighLightText = True
        Me.txtGoiraiSyukaDoitsuKbn.IsRequired = False
        Me.txtGoiraiSyukaDoitsuKbn.LinkLabelControl = Nothing
        Me.txtGoiraiSyukaDoitsuKbn.Location = New System.Drawing.Point(303, 1357)
        Me.txtGoiraiSyukaDoitsuKbn.MaxLength = 4
        Me.txtGoiraiSyukaDoitsuKbn.Name = "txtGoiraiSyukaDoitsuKbn"
        Me.txtGoiraiSyukaDoitsuKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiSyukaDoitsuKbn.TabIndex = 466
        Me.txtGoiraiSyukaDoitsuKbn.Tag = "9"
        Me.txtGoiraiSyukaDoitsuKbn.Value = ""
        '
        'txtTodokeSaihaitatsumailKbn
        '
        Me.txtTodokeSaihaitatsumailKbn.AllowDrop = True
        Me.txtTodokeSaihaitatsumailKbn.AllowSpace = False
        Me.txtTodokeSaihaitatsumailKbn.BackColor = System.Drawing.Color.White
        Me.txtTodokeSaihaitatsumailKbn.BgColor = System.Drawing.Color.White
        Me.txtTodokeSaihaitatsumailKbn.CanCustomilze = True
        Me.txtTodokeSaihaitatsumailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeSaihaitatsumailKbn.Format = Nothing
        Me.txtTodokeSaihaitatsumailKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtTodokeSaihaitatsumailKbn.GuideText = Nothing
        Me.txtTodokeSaihaitatsumailKbn.HighLightText = True
        Me.txtTodokeSaihaitatsumailKbn.IsRequired = False
        Me.txtTodokeSaihaitatsumailKbn.LinkLabelControl = Nothing
        Me.txtTodokeSaihaitatsumailKbn.Location = New System.Drawing.Point(303, 1259)
        Me.txtTodokeSaihaitatsumailKbn.MaxLength = 4
        Me.txtTodokeSaihaitatsumailKbn.Name = "txtTodokeSaihaitatsumailKbn"
        Me.txtTodokeSaihaitatsumailKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeSaihaitatsumailKbn.TabIndex = 467
        Me.txtTodokeSaihaitatsumailKbn.Tag = "9"
        Me.txtTodokeSaihaitatsumailKbn.Value = ""
        '
        'lblGoiraiSyukaDoitsuKbn
        '
        Me.lblGoiraiSyukaDoitsuKbn.AutoSize = True
        Me.lblGoiraiSyukaDoitsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGoiraiSyukaDoitsuKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.lblGoiraiSyukaDoitsuKbn.GuideText = Nothing
        Me.lblGoiraiSyukaDoitsuKbn.Location = New System.Drawing.Point(110, 1359)
        Me.lblGoiraiSyukaDoitsuKbn.Name = "lblGoiraiSyukaDoitsuKbn"
        Me.lblGoiraiSyukaDoitsuKbn.Size = New System.Drawing.Size(189, 13)
        Me.lblGoiraiSyukaDoitsuKbn.TabIndex = 453
        Me.lblGoiraiSyukaDoitsuKbn.Text = "ご依頼主 集荷先と同一区分:"
        Me.lblGoiraiSyukaDoitsuKbn.Value = "ご依頼主 集荷先と同一区分:"
        '
        'lblTodokeSaihaitatsumailKbn
        '
        Me.lblTodokeSaihaitatsumailKbn.AutoSize = True
        Me.lblTodokeSaihaitatsumailKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeSaihaitatsumailKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.lblTodokeSaihaitatsumailKbn.GuideText = Nothing
        Me.lblTodokeSaihaitatsumailKbn.Location = New System.Drawing.Point(117, 1261)
        Me.lblTodokeSaihaitatsumailKbn.Name = "lblTodokeSaihaitatsumailKbn"
        Me.lblTodokeSaihaitatsumailKbn.Size = New System.Drawing.Size(182, 13)
        Me.lblTodokeSaihaitatsumailKbn.TabIndex = 452
        Me.lblTodokeSaihaitatsumailKbn.Text = "ご不在連絡メール利用区分:"
        Me.lblTodokeSaihaitatsumailKbn.Value = "ご不在連絡メール利用区分:"
        '
        'lblTodokeKokyakuJis
        '
        Me.lblTodokeKokyakuJis.AutoSize = True
        Me.lblTodokeKokyakuJis.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKokyakuJis.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.lblTodokeKokyakuJis.GuideText = Nothing
        Me.lblTodokeKokyakuJis.Location = New System.Drawing.Point(152, 1294)
        Me.lblTodokeKokyakuJis.Name = "lblTodokeKokyakuJis"
        Me.lblTodokeKokyakuJis.Size = New System.Drawing.Size(147, 13)
        Me.lblTodokeKokyakuJis.TabIndex = 449
        Me.lblTodokeKokyakuJis.Text = "お届け先 住所コード:"
        Me.lblTodokeKokyakuJis.Value = "お届け先 住所コード:"
        '
        'txtGoiraiKokyakuZip_1
        '
        Me.txtGoiraiKokyakuZip_1.AllowDrop = True
        Me.txtGoiraiKokyakuZip_1.AllowSpace = False
        Me.txtGoiraiKokyakuZip_1.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuZip_1.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuZip_1.CanCustomilze = True
        Me.txtGoiraiKokyakuZip_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuZip_1.Format = Nothing
        Me.txtGoiraiKokyakuZip_1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtGoiraiKokyakuZip_1.GuideText = Nothing
        Me.txtGoiraiKokyakuZip_1.HighLightText = True
        Me.txtGoiraiKokyakuZip_1.IsRequired = False
        Me.txtGoiraiKokyakuZip_1.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuZip_1.Location = New System.Drawing.Point(303, 1390)
        Me.txtGoiraiKokyakuZip_1.MaxLength = 4
        Me.txtGoiraiKokyakuZip_1.Name = "txtGoiraiKokyakuZip_1"
        Me.txtGoiraiKokyakuZip_1.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiKokyakuZip_1.TabIndex = 463
        Me.txtGoiraiKokyakuZip_1.Tag = "9"
        Me.txtGoiraiKokyakuZip_1.Value = ""
        '
        'lblGoiraiKokyakuZip
        '
        Me.lblGoiraiKokyakuZip.AutoSize = True
        Me.lblGoiraiKokyakuZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGoiraiKokyakuZip.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.lblGoiraiKokyakuZip.GuideText = Nothing
        Me.lblGoiraiKokyakuZip.Location = New System.Drawing.Point(166, 1393)
        Me.lblGoiraiKokyakuZip.Name = "lblGoiraiKokyakuZip"
        Me.lblGoiraiKokyakuZip.Size = New System.Drawing.Size(133, 13)
        Me.lblGoiraiKokyakuZip.TabIndex = 450
        Me.lblGoiraiKokyakuZip.Text = "ご依頼主 郵便番号:"
        Me.lblGoiraiKokyakuZip.Value = "ご依頼主 郵便番号:"
        '
        'LabelEx111
        '
        Me.LabelEx111.AutoSize = True
        Me.LabelEx111.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx111.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.LabelEx111.GuideText = Nothing
        Me.LabelEx111.Location = New System.Drawing.Point(332, 1360)
        Me.LabelEx111.Name = "LabelEx111"
        Me.LabelEx111.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx111.TabIndex = 443
        Me.LabelEx111.Text = "列目"
        Me.LabelEx111.Value = "列目"
        '
        'LabelEx101
        '
        Me.LabelEx101.AutoSize = True
        Me.LabelEx101.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx101.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.LabelEx101.GuideText = Nothing
        Me.LabelEx101.Location = New System.Drawing.Point(332, 1262)
        Me.LabelEx101.Name = "LabelEx101"
        Me.LabelEx101.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx101.TabIndex = 444
        Me.LabelEx101.Text = "列目"
        Me.LabelEx101.Value = "列目"
        '
        'LabelEx104
        '
        Me.LabelEx104.AutoSize = True
        Me.LabelEx104.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx104.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.LabelEx104.GuideText = Nothing
        Me.LabelEx104.Location = New System.Drawing.Point(332, 1295)
        Me.LabelEx104.Name = "LabelEx104"
        Me.LabelEx104.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx104.TabIndex = 448
        Me.LabelEx104.Text = "列目"
        Me.LabelEx104.Value = "列目"
        '
        'LabelEx114
        '
        Me.LabelEx114.AutoSize = True
        Me.LabelEx114.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx114.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.LabelEx114.GuideText = Nothing
        Me.LabelEx114.Location = New System.Drawing.Point(332, 1393)
        Me.LabelEx114.Name = "LabelEx114"
        Me.LabelEx114.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx114.TabIndex = 446
        Me.LabelEx114.Text = "列目"
        Me.LabelEx114.Value = "列目"
        '
        'drpTodokeKyokudomeKbn
        '
        Me.drpTodokeKyokudomeKbn.BackColor = System.Drawing.Color.White
        Me.drpTodokeKyokudomeKbn.BgColor = System.Drawing.Color.White
        Me.drpTodokeKyokudomeKbn.CanCustomilze = True
        Me.drpTodokeKyokudomeKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpTodokeKyokudomeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpTodokeKyokudomeKbn.FormattingEnabled = True
        Me.drpTodokeKyokudomeKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.drpTodokeKyokudomeKbn.GuideText = Nothing
        Me.drpTodokeKyokudomeKbn.IsRequired = False
        Me.drpTodokeKyokudomeKbn.KBN_NAME = "局留め区分"
        Me.drpTodokeKyokudomeKbn.Location = New System.Drawing.Point(608, 1161)
        Me.drpTodokeKyokudomeKbn.Name = "drpTodokeKyokudomeKbn"
        Me.drpTodokeKyokudomeKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpTodokeKyokudomeKbn.TabIndex = 429
        Me.drpTodokeKyokudomeKbn.Value = ""
        '
        'drpTodokeHaitatsumailKbn
        '
        Me.drpTodokeHaitatsumailKbn.BackColor = System.Drawing.Color.White
        Me.drpTodokeHaitatsumailKbn.BgColor = System.Drawing.Color.White
        Me.drpTodokeHaitatsumailKbn.CanCustomilze = True
        Me.drpTodokeHaitatsumailKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpTodokeHaitatsumailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpTodokeHaitatsumailKbn.FormattingEnabled = True
        Me.drpTodokeHaitatsumailKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.drpTodokeHaitatsumailKbn.GuideText = Nothing
        Me.drpTodokeHaitatsumailKbn.IsRequired = False
        Me.drpTodokeHaitatsumailKbn.KBN_NAME = "お届け予定メール利用区分"
        Me.drpTodokeHaitatsumailKbn.Location = New System.Drawing.Point(608, 1226)
        Me.drpTodokeHaitatsumailKbn.Name = "drpTodokeHaitatsumailKbn"
        Me.drpTodokeHaitatsumailKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpTodokeHaitatsumailKbn.TabIndex = 428
        Me.drpTodokeHaitatsumailKbn.Value = ""
        '
        'drpTodokeKeishoKbn
        '
        Me.drpTodokeKeishoKbn.BackColor = System.Drawing.Color.White
        Me.drpTodokeKeishoKbn.BgColor = System.Drawing.Color.White
        Me.drpTodokeKeishoKbn.CanCustomilze = True
        Me.drpTodokeKeishoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpTodokeKeishoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpTodokeKeishoKbn.FormattingEnabled = True
        Me.drpTodokeKeishoKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.drpTodokeKeishoKbn.GuideText = Nothing
        Me.drpTodokeKeishoKbn.IsRequired = False
        Me.drpTodokeKeishoKbn.KBN_NAME = "敬称区分"
        Me.drpTodokeKeishoKbn.Location = New System.Drawing.Point(608, 1065)
        Me.drpTodokeKeishoKbn.Name = "drpTodokeKeishoKbn"
        Me.drpTodokeKeishoKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpTodokeKeishoKbn.TabIndex = 431
        Me.drpTodokeKeishoKbn.Value = ""
        '
        'txtTodokeMail1AdrFix
        '
        Me.txtTodokeMail1AdrFix.AllowSpace = False
        Me.txtTodokeMail1AdrFix.BackColor = System.Drawing.Color.White
        Me.txtTodokeMail1AdrFix.BgColor = System.Drawing.Color.White
        Me.txtTodokeMail1AdrFix.CanCustomilze = True
        Me.txtTodokeMail1AdrFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeMail1AdrFix.Format = Nothing
        Me.txtTodokeMail1AdrFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtTodokeMail1AdrFix.GuideText = Nothing
        Me.txtTodokeMail1AdrFix.HighLightText = True
        Me.txtTodokeMail1AdrFix.IsRequired = False
        Me.txtTodokeMail1AdrFix.LinkLabelControl = Nothing
        Me.txtTodokeMail1AdrFix.Location = New System.Drawing.Point(608, 1129)
        Me.txtTodokeMail1AdrFix.Name = "txtTodokeMail1AdrFix"
        Me.txtTodokeMail1AdrFix.Size = New System.Drawing.Size(150, 19)
        Me.txtTodokeMail1AdrFix.TabIndex = 417
        Me.txtTodokeMail1AdrFix.Value = ""
        '
        'txtTodokeKokyakuTelFix
        '
        Me.txtTodokeKokyakuTelFix.AllowSpace = False
        Me.txtTodokeKokyakuTelFix.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuTelFix.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuTelFix.CanCustomilze = True
        Me.txtTodokeKokyakuTelFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuTelFix.Format = Nothing
        Me.txtTodokeKokyakuTelFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtTodokeKokyakuTelFix.GuideText = Nothing
        Me.txtTodokeKokyakuTelFix.HighLightText = True
        Me.txtTodokeKokyakuTelFix.IsRequired = False
        Me.txtTodokeKokyakuTelFix.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuTelFix.Location = New System.Drawing.Point(608, 1097)
        Me.txtTodokeKokyakuTelFix.Name = "txtTodokeKokyakuTelFix"
        Me.txtTodokeKokyakuTelFix.Size = New System.Drawing.Size(125, 19)
        Me.txtTodokeKokyakuTelFix.TabIndex = 419
        Me.txtTodokeKokyakuTelFix.Value = ""
        '
        'txtTodokeKyokudomeZipFix
        '
        Me.txtTodokeKyokudomeZipFix.AllowSpace = False
        Me.txtTodokeKyokudomeZipFix.BackColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomeZipFix.BgColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomeZipFix.CanCustomilze = True
        Me.txtTodokeKyokudomeZipFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKyokudomeZipFix.Format = Nothing
        Me.txtTodokeKyokudomeZipFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtTodokeKyokudomeZipFix.GuideText = Nothing
        Me.txtTodokeKyokudomeZipFix.HighLightText = True
        Me.txtTodokeKyokudomeZipFix.IsRequired = False
        Me.txtTodokeKyokudomeZipFix.LinkLabelControl = Nothing
        Me.txtTodokeKyokudomeZipFix.Location = New System.Drawing.Point(608, 1194)
        Me.txtTodokeKyokudomeZipFix.Name = "txtTodokeKyokudomeZipFix"
        Me.txtTodokeKyokudomeZipFix.Size = New System.Drawing.Size(58, 19)
        Me.txtTodokeKyokudomeZipFix.TabIndex = 418
        Me.txtTodokeKyokudomeZipFix.Text = "___-____"
        Me.txtTodokeKyokudomeZipFix.Value = "___-____"
        '
        'txtTodokeMail1Adr
        '
        Me.txtTodokeMail1Adr.AllowDrop = True
        Me.txtTodokeMail1Adr.AllowSpace = False
        Me.txtTodokeMail1Adr.BackColor = System.Drawing.Color.White
        Me.txtTodokeMail1Adr.BgColor = System.Drawing.Color.White
        Me.txtTodokeMail1Adr.CanCustomilze = True
        Me.txtTodokeMail1Adr.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeMail1Adr.Format = Nothing
        Me.txtTodokeMail1Adr.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtTodokeMail1Adr.GuideText = Nothing
        Me.txtTodokeMail1Adr.HighLightText = True
        Me.txtTodokeMail1Adr.IsRequired = False
        Me.txtTodokeMail1Adr.LinkLabelControl = Nothing
        Me.txtTodokeMail1Adr.Location = New System.Drawing.Point(303, 1129)
        Me.txtTodokeMail1Adr.MaxLength = 4
        Me.txtTodokeMail1Adr.Name = "txtTodokeMail1Adr"
        Me.txtTodokeMail1Adr.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeMail1Adr.TabIndex = 415
        Me.txtTodokeMail1Adr.Tag = "9"
        Me.txtTodokeMail1Adr.Value = ""
        '
        'txtTodokeKokyakuTel_1
        '
        Me.txtTodokeKokyakuTel_1.AllowDrop = True
        Me.txtTodokeKokyakuTel_1.AllowSpace = False
        Me.txtTodokeKokyakuTel_1.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuTel_1.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuTel_1.CanCustomilze = True
        Me.txtTodokeKokyakuTel_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuTel_1.Format = Nothing
        Me.txtTodokeKokyakuTel_1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtTodokeKokyakuTel_1.GuideText = Nothing
        Me.txtTodokeKokyakuTel_1.HighLightText = True
        Me.txtTodokeKokyakuTel_1.IsRequired = False
        Me.txtTodokeKokyakuTel_1.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuTel_1.Location = New System.Drawing.Point(303, 1097)
        Me.txtTodokeKokyakuTel_1.MaxLength = 4
        Me.txtTodokeKokyakuTel_1.Name = "txtTodokeKokyakuTel_1"
        Me.txtTodokeKokyakuTel_1.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyakuTel_1.TabIndex = 425
        Me.txtTodokeKokyakuTel_1.Tag = "9"
        Me.txtTodokeKokyakuTel_1.Value = ""
        '
        'txtTodokeKyokudomeKbn
        '
        Me.txtTodokeKyokudomeKbn.AllowDrop = True
        Me.txtTodokeKyokudomeKbn.AllowSpace = False
        Me.txtTodokeKyokudomeKbn.BackColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomeKbn.BgColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomeKbn.CanCustomilze = True
        Me.txtTodokeKyokudomeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKyokudomeKbn.Format = Nothing
        Me.txtTodokeKyokudomeKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtTodokeKyokudomeKbn.GuideText = Nothing
        Me.txtTodokeKyokudomeKbn.HighLightText = True
        Me.txtTodokeKyokudomeKbn.IsRequired = False
        Me.txtTodokeKyokudomeKbn.LinkLabelControl = Nothing
        Me.txtTodokeKyokudomeKbn.Location = New System.Drawing.Point(303, 1161)
        Me.txtTodokeKyokudomeKbn.MaxLength = 4
        Me.txtTodokeKyokudomeKbn.Name = "txtTodokeKyokudomeKbn"
        Me.txtTodokeKyokudomeKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKyokudomeKbn.TabIndex = 424
        Me.txtTodokeKyokudomeKbn.Tag = "9"
        Me.txtTodokeKyokudomeKbn.Value = ""
        '
        'txtTodokeHaitatsumailKbn
        '
        Me.txtTodokeHaitatsumailKbn.AllowDrop = True
        Me.txtTodokeHaitatsumailKbn.AllowSpace = False
        Me.txtTodokeHaitatsumailKbn.BackColor = System.Drawing.Color.White
        Me.txtTodokeHaitatsumailKbn.BgColor = System.Drawing.Color.White
        Me.txtTodokeHaitatsumailKbn.CanCustomilze = True
        Me.txtTodokeHaitatsumailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeHaitatsumailKbn.Format = Nothing
        Me.txtTodokeHaitatsumailKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtTodokeHaitatsumailKbn.GuideText = Nothing
        Me.txtTodokeHaitatsumailKbn.HighLightText = True
        Me.txtTodokeHaitatsumailKbn.IsRequired = False
        Me.txtTodokeHaitatsumailKbn.LinkLabelControl = Nothing
        Me.txtTodokeHaitatsumailKbn.Location = New System.Drawing.Point(303, 1226)
        Me.txtTodokeHaitatsumailKbn.MaxLength = 4
        Me.txtTodokeHaitatsumailKbn.Name = "txtTodokeHaitatsumailKbn"
        Me.txtTodokeHaitatsumailKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeHaitatsumailKbn.TabIndex = 427
        Me.txtTodokeHaitatsumailKbn.Tag = "9"
        Me.txtTodokeHaitatsumailKbn.Value = ""
        '
        'txtTodokeKeishoKbn
        '
        Me.txtTodokeKeishoKbn.AllowDrop = True
        Me.txtTodokeKeishoKbn.AllowSpace = False
        Me.txtTodokeKeishoKbn.BackColor = System.Drawing.Color.White
        Me.txtTodokeKeishoKbn.BgColor = System.Drawing.Color.White
        Me.txtTodokeKeishoKbn.CanCustomilze = True
        Me.txtTodokeKeishoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKeishoKbn.Format = Nothing
        Me.txtTodokeKeishoKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.txtTodokeKeishoKbn.GuideText = Nothing
        Me.txtTodokeKeishoKbn.HighLightText = True
        Me.txtTodokeKeishoKbn.IsRequired = False
        Me.txtTodokeKeishoKbn.LinkLabelControl = Nothing
        Me.txtTodokeKeishoKbn.Location = New System.Drawing.Point(303, 1065)
        Me.txtTodokeKeishoKbn.MaxLength = 4
        Me.txtTodokeKeishoKbn.Name = "txtTodokeKeishoKbn"
        Me.txtTodokeKeishoKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKeishoKbn.TabIndex = 420
        Me.txtTodokeKeishoKbn.Tag = "9"
        Me.txtTodokeKeishoKbn.Value = ""
        '
        'lblTodokeKyokudomeKbn
        '
        Me.lblTodokeKyokudomeKbn.AutoSize = True
        Me.lblTodokeKyokudomeKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKyokudomeKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.lblTodokeKyokudomeKbn.GuideText = Nothing
        Me.lblTodokeKyokudomeKbn.Location = New System.Drawing.Point(152, 1164)
        Me.lblTodokeKyokudomeKbn.Name = "lblTodokeKyokudomeKbn"
        Me.lblTodokeKyokudomeKbn.Size = New System.Drawing.Size(147, 13)
        Me.lblTodokeKyokudomeKbn.TabIndex = 408
        Me.lblTodokeKyokudomeKbn.Text = "お届け先 局留め区分:"
        Me.lblTodokeKyokudomeKbn.Value = "お届け先 局留め区分:"
        '
        'lblTodokeHaitatsumailKbn
        '
        Me.lblTodokeHaitatsumailKbn.AutoSize = True
        Me.lblTodokeHaitatsumailKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeHaitatsumailKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.lblTodokeHaitatsumailKbn.GuideText = Nothing
        Me.lblTodokeHaitatsumailKbn.Location = New System.Drawing.Point(117, 1228)
        Me.lblTodokeHaitatsumailKbn.Name = "lblTodokeHaitatsumailKbn"
        Me.lblTodokeHaitatsumailKbn.Size = New System.Drawing.Size(182, 13)
        Me.lblTodokeHaitatsumailKbn.TabIndex = 409
        Me.lblTodokeHaitatsumailKbn.Text = "お届け予定メール利用区分:"
        Me.lblTodokeHaitatsumailKbn.Value = "お届け予定メール利用区分:"
        '
        'lblTodokeKeishoKbn
        '
        Me.lblTodokeKeishoKbn.AutoSize = True
        Me.lblTodokeKeishoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKeishoKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Text
        Me.lblTodokeKeishoKbn.GuideText = Nothing
        Me.lblTodokeKeishoKbn.Location = New System.Drawing.Point(166, 1067)
        Me.lblTodokeKeishoKbn.Name = "lblTodokeKeishoKbn"
        Me.lblTodokeKeishoKbn.Size = New System.Drawing.Size(133, 13)
        Me.lblTodokeKeishoKbn.TabIndex = 411
    End Sub

End Class
