Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.LabelEx106.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx106.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx106.GuideText = Nothing
        Me.LabelEx106.Location = New System.Drawing.Point(312, 1041)
        Me.LabelEx106.Name = "LabelEx106"
        Me.LabelEx106.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx106.TabIndex = 442
        Me.LabelEx106.Text = "列目"
        Me.LabelEx106.Value = "列目"
        '
        'LabelEx115
        '
        Me.LabelEx115.AutoSize = True
        Me.LabelEx115.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx115.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx115.GuideText = Nothing
        Me.LabelEx115.Location = New System.Drawing.Point(396, 1106)
        Me.LabelEx115.Name = "LabelEx115"
        Me.LabelEx115.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx115.TabIndex = 445
        Me.LabelEx115.Text = "列目"
        Me.LabelEx115.Value = "列目"
        '
        'LabelEx114
        '
        Me.LabelEx114.AutoSize = True
        Me.LabelEx114.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx114.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx114.GuideText = Nothing
        Me.LabelEx114.Location = New System.Drawing.Point(312, 1106)
        Me.LabelEx114.Name = "LabelEx114"
        Me.LabelEx114.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx114.TabIndex = 446
        Me.LabelEx114.Text = "列目"
        Me.LabelEx114.Value = "列目"
        '
        'Panel66
        '
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Location = New System.Drawing.Point(26, 1096)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(750, 1)
        Me.Panel66.TabIndex = 435
        '
        'Panel68
        '
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Location = New System.Drawing.Point(26, 1063)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(750, 1)
        Me.Panel68.TabIndex = 433
        '
        'Panel69
        '
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Location = New System.Drawing.Point(26, 998)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(750, 1)
        Me.Panel69.TabIndex = 434
        '
        'Panel71
        '
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel71.Location = New System.Drawing.Point(26, 1031)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(750, 1)
        Me.Panel71.TabIndex = 440
        '
        'Panel73
        '
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel73.Location = New System.Drawing.Point(26, 1128)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(750, 1)
        Me.Panel73.TabIndex = 438
        '
        'drpTodokeKyokudomeKbn
        '
        Me.drpTodokeKyokudomeKbn.BackColor = System.Drawing.Color.White
        Me.drpTodokeKyokudomeKbn.BgColor = System.Drawing.Color.White
        Me.drpTodokeKyokudomeKbn.CanCustomilze = True
        Me.drpTodokeKyokudomeKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpTodokeKyokudomeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpTodokeKyokudomeKbn.FormattingEnabled = True
        Me.drpTodokeKyokudomeKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.drpTodokeKyokudomeKbn.GuideText = Nothing
        Me.drpTodokeKyokudomeKbn.IsRequired = False
        Me.drpTodokeKyokudomeKbn.KBN_NAME = "局留め区分"
        Me.drpTodokeKyokudomeKbn.Location = New System.Drawing.Point(620, 841)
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
        Me.drpTodokeHaitatsumailKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.drpTodokeHaitatsumailKbn.GuideText = Nothing
        Me.drpTodokeHaitatsumailKbn.IsRequired = False
        Me.drpTodokeHaitatsumailKbn.KBN_NAME = "お届け予定メール利用区分"
        Me.drpTodokeHaitatsumailKbn.Location = New System.Drawing.Point(620, 972)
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
        Me.drpTodokeKeishoKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.drpTodokeKeishoKbn.GuideText = Nothing
        Me.drpTodokeKeishoKbn.IsRequired = False
        Me.drpTodokeKeishoKbn.KBN_NAME = "敬称区分"
        Me.drpTodokeKeishoKbn.Location = New System.Drawing.Point(620, 745)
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
        Me.txtTodokeMail1AdrFix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTodokeMail1AdrFix.GuideText = Nothing
        Me.txtTodokeMail1AdrFix.HighLightText = True
        Me.txtTodokeMail1AdrFix.IsRequired = False
        Me.txtTodokeMail1AdrFix.LinkLabelControl = Nothing
        Me.txtTodokeMail1AdrFix.Location = New System.Drawing.Point(620, 809)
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
        Me.txtTodokeKokyakuTelFix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTodokeKokyakuTelFix.GuideText = Nothing
        Me.txtTodokeKokyakuTelFix.HighLightText = True
        Me.txtTodokeKokyakuTelFix.IsRequired = False
        Me.txtTodokeKokyakuTelFix.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuTelFix.Location = New System.Drawing.Point(620, 777)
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
        Me.txtTodokeKyokudomeZipFix.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTodokeKyokudomeZipFix.GuideText = Nothing
        Me.txtTodokeKyokudomeZipFix.HighLightText = True
        Me.txtTodokeKyokudomeZipFix.IsRequired = False
        Me.txtTodokeKyokudomeZipFix.LinkLabelControl = Nothing
        Me.txtTodokeKyokudomeZipFix.Location = New System.Drawing.Point(620, 940)
        Me.txtTodokeKyokudomeZipFix.Name = "txtTodokeKyokudomeZipFix"
        Me.txtTodokeKyokudomeZipFix.Size = New System.Drawing.Size(58, 19)
        Me.txtTodokeKyokudomeZipFix.TabIndex = 418
        Me.txtTodokeKyokudomeZipFix.Text = "___-____"
        Me.txtTodokeKyokudomeZipFix.Value = "___-____"
        '
        'txtTodokeKokyakuTel_3
        '
        Me.txtTodokeKokyakuTel_3.AllowDrop = True
        Me.txtTodokeKokyakuTel_3.AllowSpace = False
        Me.txtTodokeKokyakuTel_3.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuTel_3.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuTel_3.CanCustomilze = True
        Me.txtTodokeKokyakuTel_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuTel_3.Format = Nothing
        Me.txtTodokeKokyakuTel_3.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTodokeKokyakuTel_3.GuideText = Nothing
        Me.txtTodokeKokyakuTel_3.HighLightText = True
        Me.txtTodokeKokyakuTel_3.IsRequired = False
        Me.txtTodokeKokyakuTel_3.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuTel_3.Location = New System.Drawing.Point(451, 777)
        Me.txtTodokeKokyakuTel_3.MaxLength = 4
        Me.txtTodokeKokyakuTel_3.Name = "txtTodokeKokyakuTel_3"
        Me.txtTodokeKokyakuTel_3.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyakuTel_3.TabIndex = 412
        Me.txtTodokeKokyakuTel_3.Tag = "9"
        Me.txtTodokeKokyakuTel_3.Value = ""
        '
        'txtTodokeKokyakuTel_2
        '
        Me.txtTodokeKokyakuTel_2.AllowDrop = True
        Me.txtTodokeKokyakuTel_2.AllowSpace = False
        Me.txtTodokeKokyakuTel_2.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuTel_2.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyakuTel_2.CanCustomilze = True
        Me.txtTodokeKokyakuTel_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKokyakuTel_2.Format = Nothing
        Me.txtTodokeKokyakuTel_2.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTodokeKokyakuTel_2.GuideText = Nothing
        Me.txtTodokeKokyakuTel_2.HighLightText = True
        Me.txtTodokeKokyakuTel_2.IsRequired = False
        Me.txtTodokeKokyakuTel_2.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuTel_2.Location = New System.Drawing.Point(367, 777)
        Me.txtTodokeKokyakuTel_2.MaxLength = 4
        Me.txtTodokeKokyakuTel_2.Name = "txtTodokeKokyakuTel_2"
        Me.txtTodokeKokyakuTel_2.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKokyakuTel_2.TabIndex = 413
        Me.txtTodokeKokyakuTel_2.Tag = "9"
        Me.txtTodokeKokyakuTel_2.Value = ""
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
        Me.txtTodokeMail1Adr.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTodokeMail1Adr.GuideText = Nothing
        Me.txtTodokeMail1Adr.HighLightText = True
        Me.txtTodokeMail1Adr.IsRequired = False
        Me.txtTodokeMail1Adr.LinkLabelControl = Nothing
        Me.txtTodokeMail1Adr.Location = New System.Drawing.Point(283, 809)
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
        Me.txtTodokeKokyakuTel_1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTodokeKokyakuTel_1.GuideText = Nothing
        Me.txtTodokeKokyakuTel_1.HighLightText = True
        Me.txtTodokeKokyakuTel_1.IsRequired = False
        Me.txtTodokeKokyakuTel_1.LinkLabelControl = Nothing
        Me.txtTodokeKokyakuTel_1.Location = New System.Drawing.Point(283, 777)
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
        Me.txtTodokeKyokudomeKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTodokeKyokudomeKbn.GuideText = Nothing
        Me.txtTodokeKyokudomeKbn.HighLightText = True
        Me.txtTodokeKyokudomeKbn.IsRequired = False
        Me.txtTodokeKyokudomeKbn.LinkLabelControl = Nothing
        Me.txtTodokeKyokudomeKbn.Location = New System.Drawing.Point(283, 841)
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
        Me.txtTodokeHaitatsumailKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTodokeHaitatsumailKbn.GuideText = Nothing
        Me.txtTodokeHaitatsumailKbn.HighLightText = True
        Me.txtTodokeHaitatsumailKbn.IsRequired = False
        Me.txtTodokeHaitatsumailKbn.LinkLabelControl = Nothing
        Me.txtTodokeHaitatsumailKbn.Location = New System.Drawing.Point(283, 972)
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
        Me.txtTodokeKeishoKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTodokeKeishoKbn.GuideText = Nothing
        Me.txtTodokeKeishoKbn.HighLightText = True
        Me.txtTodokeKeishoKbn.IsRequired = False
        Me.txtTodokeKeishoKbn.LinkLabelControl = Nothing
        Me.txtTodokeKeishoKbn.Location = New System.Drawing.Point(283, 745)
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
        Me.lblTodokeKyokudomeKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodokeKyokudomeKbn.GuideText = Nothing
        Me.lblTodokeKyokudomeKbn.Location = New System.Drawing.Point(132, 844)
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
        Me.lblTodokeHaitatsumailKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodokeHaitatsumailKbn.GuideText = Nothing
        Me.lblTodokeHaitatsumailKbn.Location = New System.Drawing.Point(96, 974)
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
        Me.lblTodokeKeishoKbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodokeKeishoKbn.GuideText = Nothing
        Me.lblTodokeKeishoKbn.Location = New System.Drawing.Point(146, 747)
        Me.lblTodokeKeishoKbn.Name = "lblTodokeKeishoKbn"
        Me.lblTodokeKeishoKbn.Size = New System.Drawing.Size(133, 13)
        Me.lblTodokeKeishoKbn.TabIndex = 411
        Me.lblTodokeKeishoKbn.Text = "お届け先 敬称区分:"
        Me.lblTodokeKeishoKbn.Value = "お届け先 敬称区分:"
        '
        'lblTodokeMail1Adr
        '
        Me.lblTodokeMail1Adr.AutoSize = True
        Me.lblTodokeMail1Adr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeMail1Adr.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodokeMail1Adr.GuideText = Nothing
        Me.lblTodokeMail1Adr.Location = New System.Drawing.Point(90, 811)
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
        Me.lblTodokeKokyakuTel.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodokeKokyakuTel.GuideText = Nothing
        Me.lblTodokeKokyakuTel.Location = New System.Drawing.Point(146, 779)
        Me.lblTodokeKokyakuTel.Name = "lblTodokeKokyakuTel"
        Me.lblTodokeKokyakuTel.Size = New System.Drawing.Size(133, 13)
        Me.lblTodokeKokyakuTel.TabIndex = 404
        Me.lblTodokeKokyakuTel.Text = "お届け先 電話番号:"
        Me.lblTodokeKokyakuTel.Value = "お届け先 電話番号:"
        '
        'txtTodokeKyokudomeZip_2
        '
        Me.txtTodokeKyokudomeZip_2.AllowDrop = True
        Me.txtTodokeKyokudomeZip_2.AllowSpace = False
        Me.txtTodokeKyokudomeZip_2.BackColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomeZip_2.BgColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomeZip_2.CanCustomilze = True
        Me.txtTodokeKyokudomeZip_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKyokudomeZip_2.Format = Nothing
        Me.txtTodokeKyokudomeZip_2.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTodokeKyokudomeZip_2.GuideText = Nothing
        Me.txtTodokeKyokudomeZip_2.HighLightText = True
        Me.txtTodokeKyokudomeZip_2.IsRequired = False
        Me.txtTodokeKyokudomeZip_2.LinkLabelControl = Nothing
        Me.txtTodokeKyokudomeZip_2.Location = New System.Drawing.Point(367, 940)
        Me.txtTodokeKyokudomeZip_2.MaxLength = 4
        Me.txtTodokeKyokudomeZip_2.Name = "txtTodokeKyokudomeZip_2"
        Me.txtTodokeKyokudomeZip_2.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKyokudomeZip_2.TabIndex = 422
        Me.txtTodokeKyokudomeZip_2.Tag = "9"
        Me.txtTodokeKyokudomeZip_2.Value = ""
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
        Me.txtTodokeKyokudomeZip_1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtTodokeKyokudomeZip_1.GuideText = Nothing
        Me.txtTodokeKyokudomeZip_1.HighLightText = True
        Me.txtTodokeKyokudomeZip_1.IsRequired = False
        Me.txtTodokeKyokudomeZip_1.LinkLabelControl = Nothing
        Me.txtTodokeKyokudomeZip_1.Location = New System.Drawing.Point(283, 940)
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
        Me.lblTodokeKyokudomeZip.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodokeKyokudomeZip.GuideText = Nothing
        Me.lblTodokeKyokudomeZip.Location = New System.Drawing.Point(104, 943)
        Me.lblTodokeKyokudomeZip.Name = "lblTodokeKyokudomeZip"
        Me.lblTodokeKyokudomeZip.Size = New System.Drawing.Size(175, 13)
        Me.lblTodokeKyokudomeZip.TabIndex = 405
        Me.lblTodokeKyokudomeZip.Text = "お届け先 局留め郵便番号:"
        Me.lblTodokeKyokudomeZip.Value = "お届け先 局留め郵便番号:"
        '
        'LabelEx86
        '
        Me.LabelEx86.AutoSize = True
        Me.LabelEx86.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx86.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx86.GuideText = Nothing
        Me.LabelEx86.Location = New System.Drawing.Point(480, 780)
        Me.LabelEx86.Name = "LabelEx86"
        Me.LabelEx86.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx86.TabIndex = 394
        Me.LabelEx86.Text = "列目"
        Me.LabelEx86.Value = "列目"
        '
        'LabelEx85
        '
        Me.LabelEx85.AutoSize = True
        Me.LabelEx85.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx85.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx85.GuideText = Nothing
        Me.LabelEx85.Location = New System.Drawing.Point(396, 780)
        Me.LabelEx85.Name = "LabelEx85"
        Me.LabelEx85.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx85.TabIndex = 395
        Me.LabelEx85.Text = "列目"
        Me.LabelEx85.Value = "列目"
        '
        'LabelEx95
        '
        Me.LabelEx95.AutoSize = True
        Me.LabelEx95.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx95.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx95.GuideText = Nothing
        Me.LabelEx95.Location = New System.Drawing.Point(312, 844)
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
        Me.LabelEx100.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx100.GuideText = Nothing
        Me.LabelEx100.Location = New System.Drawing.Point(312, 975)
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
        Me.LabelEx81.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx81.GuideText = Nothing
        Me.LabelEx81.Location = New System.Drawing.Point(312, 748)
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
        Me.LabelEx87.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx87.GuideText = Nothing
        Me.LabelEx87.Location = New System.Drawing.Point(312, 812)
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
        Me.LabelEx68.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx68.GuideText = Nothing
        Me.LabelEx68.Location = New System.Drawing.Point(312, 780)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx68.TabIndex = 397
        Me.LabelEx68.Text = "列目"
        Me.LabelEx68.Value = "列目"
        '
        'LabelEx98
        '
        Me.LabelEx98.AutoSize = True
        Me.LabelEx98.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx98.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx98.GuideText = Nothing
        Me.LabelEx98.Location = New System.Drawing.Point(396, 943)
        Me.LabelEx98.Name = "LabelEx98"
        Me.LabelEx98.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx98.TabIndex = 398
        Me.LabelEx98.Text = "列目"
        Me.LabelEx98.Value = "列目"
        '
        'LabelEx97
        '
        Me.LabelEx97.AutoSize = True
        Me.LabelEx97.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx97.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx97.GuideText = Nothing
        Me.LabelEx97.Location = New System.Drawing.Point(312, 943)
        Me.LabelEx97.Name = "LabelEx97"
        Me.LabelEx97.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx97.TabIndex = 399
        Me.LabelEx97.Text = "列目"
        Me.LabelEx97.Value = "列目"
        '
        'Panel56
        '
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Location = New System.Drawing.Point(26, 738)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(750, 1)
        Me.Panel56.TabIndex = 384
        '
        'Panel57
        '
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Location = New System.Drawing.Point(26, 770)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(750, 1)
        Me.Panel57.TabIndex = 385
        '
        'Panel58
        '
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Location = New System.Drawing.Point(26, 933)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(750, 1)
        Me.Panel58.TabIndex = 383
        '
        'Panel59
        '
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Location = New System.Drawing.Point(26, 998)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(750, 1)
        Me.Panel59.TabIndex = 381
        '
        'Panel60
        '
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Location = New System.Drawing.Point(26, 834)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(750, 1)
        Me.Panel60.TabIndex = 382
        '
        'Panel64
        '
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Location = New System.Drawing.Point(26, 802)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(750, 1)
        Me.Panel64.TabIndex = 386
        '
        'Panel65
        '
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Location = New System.Drawing.Point(26, 965)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(750, 1)
        Me.Panel65.TabIndex = 387
        '
        'Panel54
        '
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Location = New System.Drawing.Point(26, 738)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(750, 1)
        Me.Panel54.TabIndex = 375
        '
        'txtTodokeKokyaku2NmFix
        '
        Me.txtTodokeKokyaku2NmFix.AllowSpace = False
        Me.txtTodokeKokyaku2NmFix.BackColor = System.Drawing.Color.White
        Me.txtTodokeKokyaku2NmFix.BgColor = System.Drawing.Color.White
        Me.txtTodokeKokyaku2NmFix.CanCustomilze = True
    End Sub

End Class
