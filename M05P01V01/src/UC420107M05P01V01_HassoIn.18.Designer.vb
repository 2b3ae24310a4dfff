Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows Form デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        '
        'txtHaisoyoteiddYmd
        '
        Me.txtHaisoyoteiddYmd.Name = "txtHaisoyoteiddYmd"
        Me.txtHaisoyoteiddYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtHaisoyoteiddYmd.TabIndex = 271
        Me.txtHaisoyoteiddYmd.Tag = "9"
        Me.txtHaisoyoteiddYmd.Value = ""
        '
        'txtHaisoyoteitimeKbn
        '
        Me.txtHaisoyoteitimeKbn.AllowDrop = True
        Me.txtHaisoyoteitimeKbn.AllowSpace = False
        Me.txtHaisoyoteitimeKbn.BackColor = System.Drawing.Color.White
        Me.txtHaisoyoteitimeKbn.BgColor = System.Drawing.Color.White
        Me.txtHaisoyoteitimeKbn.CanCustomilze = True
        Me.txtHaisoyoteitimeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaisoyoteitimeKbn.Format = Nothing
        Me.txtHaisoyoteitimeKbn.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtHaisoyoteitimeKbn.GuideText = Nothing
        Me.txtHaisoyoteitimeKbn.HighLightText = True
        Me.txtHaisoyoteitimeKbn.IsRequired = False
        Me.txtHaisoyoteitimeKbn.LinkLabelControl = Nothing
        Me.txtHaisoyoteitimeKbn.Location = New System.Drawing.Point(283, 139)
        Me.txtHaisoyoteitimeKbn.MaxLength = 4
        Me.txtHaisoyoteitimeKbn.Name = "txtHaisoyoteitimeKbn"
        Me.txtHaisoyoteitimeKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtHaisoyoteitimeKbn.TabIndex = 270
        Me.txtHaisoyoteitimeKbn.Tag = "9"
        Me.txtHaisoyoteitimeKbn.Value = ""
        '
        'txtSyukkaKigenYmd
        '
        Me.txtSyukkaKigenYmd.AllowDrop = True
        Me.txtSyukkaKigenYmd.AllowSpace = False
        Me.txtSyukkaKigenYmd.BackColor = System.Drawing.Color.White
        Me.txtSyukkaKigenYmd.BgColor = System.Drawing.Color.White
        Me.txtSyukkaKigenYmd.CanCustomilze = True
        Me.txtSyukkaKigenYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukkaKigenYmd.Format = Nothing
        Me.txtSyukkaKigenYmd.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtSyukkaKigenYmd.GuideText = Nothing
        Me.txtSyukkaKigenYmd.HighLightText = True
        Me.txtSyukkaKigenYmd.IsRequired = False
        Me.txtSyukkaKigenYmd.LinkLabelControl = Nothing
        Me.txtSyukkaKigenYmd.Location = New System.Drawing.Point(283, 171)
        Me.txtSyukkaKigenYmd.MaxLength = 4
        Me.txtSyukkaKigenYmd.Name = "txtSyukkaKigenYmd"
        Me.txtSyukkaKigenYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukkaKigenYmd.TabIndex = 273
        Me.txtSyukkaKigenYmd.Tag = "9"
        Me.txtSyukkaKigenYmd.Value = ""
        '
        'lblHaisoyoteiddYmd
        '
        Me.lblHaisoyoteiddYmd.AutoSize = True
        Me.lblHaisoyoteiddYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaisoyoteiddYmd.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblHaisoyoteiddYmd.GuideText = Nothing
        Me.lblHaisoyoteiddYmd.Location = New System.Drawing.Point(194, 109)
        Me.lblHaisoyoteiddYmd.Name = "lblHaisoyoteiddYmd"
        Me.lblHaisoyoteiddYmd.Size = New System.Drawing.Size(84, 13)
        Me.lblHaisoyoteiddYmd.TabIndex = 256
        Me.lblHaisoyoteiddYmd.Text = "発送予定日:"
        Me.lblHaisoyoteiddYmd.Value = "発送予定日:"
        '
        'lblHaisoyoteitimeKbn
        '
        Me.lblHaisoyoteitimeKbn.AutoSize = True
        Me.lblHaisoyoteitimeKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaisoyoteitimeKbn.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblHaisoyoteitimeKbn.GuideText = Nothing
        Me.lblHaisoyoteitimeKbn.Location = New System.Drawing.Point(153, 141)
        Me.lblHaisoyoteitimeKbn.Name = "lblHaisoyoteitimeKbn"
        Me.lblHaisoyoteitimeKbn.Size = New System.Drawing.Size(126, 13)
        Me.lblHaisoyoteitimeKbn.TabIndex = 253
        Me.lblHaisoyoteitimeKbn.Text = "発送予定時間区分:"
        Me.lblHaisoyoteitimeKbn.Value = "発送予定時間区分:"
        '
        'lblSyukkaKigenYmd
        '
        Me.lblSyukkaKigenYmd.AutoSize = True
        Me.lblSyukkaKigenYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukkaKigenYmd.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblSyukkaKigenYmd.GuideText = Nothing
        Me.lblSyukkaKigenYmd.Location = New System.Drawing.Point(195, 173)
        Me.lblSyukkaKigenYmd.Name = "lblSyukkaKigenYmd"
        Me.lblSyukkaKigenYmd.Size = New System.Drawing.Size(84, 13)
        Me.lblSyukkaKigenYmd.TabIndex = 248
        Me.lblSyukkaKigenYmd.Text = "出荷期限日:"
        Me.lblSyukkaKigenYmd.Value = "出荷期限日:"
        '
        'txtOkyakusamaKanriNo
        '
        Me.txtOkyakusamaKanriNo.AllowDrop = True
        Me.txtOkyakusamaKanriNo.AllowSpace = False
        Me.txtOkyakusamaKanriNo.BackColor = System.Drawing.Color.White
        Me.txtOkyakusamaKanriNo.BgColor = System.Drawing.Color.White
        Me.txtOkyakusamaKanriNo.CanCustomilze = True
        Me.txtOkyakusamaKanriNo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOkyakusamaKanriNo.Format = Nothing
        Me.txtOkyakusamaKanriNo.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtOkyakusamaKanriNo.GuideText = Nothing
        Me.txtOkyakusamaKanriNo.HighLightText = True
        Me.txtOkyakusamaKanriNo.IsRequired = False
        Me.txtOkyakusamaKanriNo.LinkLabelControl = Nothing
        Me.txtOkyakusamaKanriNo.Location = New System.Drawing.Point(283, 11)
        Me.txtOkyakusamaKanriNo.MaxLength = 4
        Me.txtOkyakusamaKanriNo.Name = "txtOkyakusamaKanriNo"
        Me.txtOkyakusamaKanriNo.Size = New System.Drawing.Size(29, 19)
        Me.txtOkyakusamaKanriNo.TabIndex = 272
        Me.txtOkyakusamaKanriNo.Tag = "9"
        Me.txtOkyakusamaKanriNo.Value = ""
        '
        'lblOkyakusamaKanriNo
        '
        Me.lblOkyakusamaKanriNo.AutoSize = True
        Me.lblOkyakusamaKanriNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkyakusamaKanriNo.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblOkyakusamaKanriNo.GuideText = Nothing
        Me.lblOkyakusamaKanriNo.Location = New System.Drawing.Point(153, 13)
        Me.lblOkyakusamaKanriNo.Name = "lblOkyakusamaKanriNo"
        Me.lblOkyakusamaKanriNo.Size = New System.Drawing.Size(126, 13)
        Me.lblOkyakusamaKanriNo.TabIndex = 250
        Me.lblOkyakusamaKanriNo.Text = "お客様側管理番号:"
        Me.lblOkyakusamaKanriNo.Value = "お客様側管理番号:"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx44.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx44.GuideText = Nothing
        Me.LabelEx44.Location = New System.Drawing.Point(312, 109)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx44.TabIndex = 237
        Me.LabelEx44.Text = "列目"
        Me.LabelEx44.Value = "列目"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx46.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx46.GuideText = Nothing
        Me.LabelEx46.Location = New System.Drawing.Point(312, 142)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx46.TabIndex = 235
        Me.LabelEx46.Text = "列目"
        Me.LabelEx46.Value = "列目"
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx50.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx50.GuideText = Nothing
        Me.LabelEx50.Location = New System.Drawing.Point(312, 174)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx50.TabIndex = 236
        Me.LabelEx50.Text = "列目"
        Me.LabelEx50.Value = "列目"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx30.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx30.GuideText = Nothing
        Me.LabelEx30.Location = New System.Drawing.Point(312, 14)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx30.TabIndex = 242
        Me.LabelEx30.Text = "列目"
        Me.LabelEx30.Value = "列目"
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Location = New System.Drawing.Point(26, 164)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(750, 1)
        Me.Panel21.TabIndex = 228
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Panel3)
        Me.Panel19.Controls.Add(Me.Panel13)
        Me.Panel19.Location = New System.Drawing.Point(26, 100)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(750, 1)
        Me.Panel19.TabIndex = 229
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(-1, -32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(750, 1)
        Me.Panel3.TabIndex = 231
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(-1, -32)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(750, 1)
        Me.Panel13.TabIndex = 230
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(26, 100)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(750, 1)
        Me.Panel17.TabIndex = 227
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Location = New System.Drawing.Point(26, 36)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(750, 1)
        Me.Panel22.TabIndex = 232
        '
        'drpShitenRenkeiSentakuNm
        '
        Me.drpShitenRenkeiSentakuNm.BackColor = System.Drawing.Color.White
        Me.drpShitenRenkeiSentakuNm.BgColor = System.Drawing.Color.White
        Me.drpShitenRenkeiSentakuNm.CanCustomilze = True
        Me.drpShitenRenkeiSentakuNm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpShitenRenkeiSentakuNm.FocusColor = System.Drawing.Color.LightBlue
        Me.drpShitenRenkeiSentakuNm.FormattingEnabled = True
        Me.drpShitenRenkeiSentakuNm.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.drpShitenRenkeiSentakuNm.GuideText = Nothing
        Me.drpShitenRenkeiSentakuNm.IsRequired = False
        Me.drpShitenRenkeiSentakuNm.KBN_NAME = ""
        Me.drpShitenRenkeiSentakuNm.Location = New System.Drawing.Point(286, 3794)
        Me.drpShitenRenkeiSentakuNm.Name = "drpShitenRenkeiSentakuNm"
        Me.drpShitenRenkeiSentakuNm.Size = New System.Drawing.Size(438, 20)
        Me.drpShitenRenkeiSentakuNm.TabIndex = 1552
        Me.drpShitenRenkeiSentakuNm.Value = ""
        '
        'drpSakiTorokuNm
        '
        Me.drpSakiTorokuNm.BackColor = System.Drawing.Color.White
        Me.drpSakiTorokuNm.BgColor = System.Drawing.Color.White
        Me.drpSakiTorokuNm.CanCustomilze = True
        Me.drpSakiTorokuNm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpSakiTorokuNm.FocusColor = System.Drawing.Color.LightBlue
        Me.drpSakiTorokuNm.FormattingEnabled = True
        Me.drpSakiTorokuNm.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.drpSakiTorokuNm.GuideText = Nothing
        Me.drpSakiTorokuNm.IsRequired = False
        Me.drpSakiTorokuNm.KBN_NAME = ""
        Me.drpSakiTorokuNm.Location = New System.Drawing.Point(286, 3665)
        Me.drpSakiTorokuNm.Name = "drpSakiTorokuNm"
        Me.drpSakiTorokuNm.Size = New System.Drawing.Size(437, 20)
        Me.drpSakiTorokuNm.TabIndex = 1553
        Me.drpSakiTorokuNm.Value = ""
        '
        'btnGoiraiKeishoKbn
        '
        Me.btnGoiraiKeishoKbn.Assembly = ""
        Me.btnGoiraiKeishoKbn.CanCustomilze = True
        Me.btnGoiraiKeishoKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGoiraiKeishoKbn.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoiraiKeishoKbn.GuideText = Nothing
        Me.btnGoiraiKeishoKbn.Location = New System.Drawing.Point(367, 1392)
        Me.btnGoiraiKeishoKbn.Method = ""
        Me.btnGoiraiKeishoKbn.Name = "btnGoiraiKeishoKbn"
        Me.btnGoiraiKeishoKbn.Parameter = ""
        Me.btnGoiraiKeishoKbn.Size = New System.Drawing.Size(64, 20)
        Me.btnGoiraiKeishoKbn.TabIndex = 1554
        Me.btnGoiraiKeishoKbn.TabStop = False
        Me.btnGoiraiKeishoKbn.Text = "変換"
        Me.btnGoiraiKeishoKbn.UseVisualStyleBackColor = True
        Me.btnGoiraiKeishoKbn.Value = Nothing
        '
        'btnTodokeKeishoKbn
        '
        Me.btnTodokeKeishoKbn.Assembly = ""
        Me.btnTodokeKeishoKbn.CanCustomilze = True
        Me.btnTodokeKeishoKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTodokeKeishoKbn.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnTodokeKeishoKbn.GuideText = Nothing
        Me.btnTodokeKeishoKbn.Location = New System.Drawing.Point(367, 745)
        Me.btnTodokeKeishoKbn.Method = ""
        Me.btnTodokeKeishoKbn.Name = "btnTodokeKeishoKbn"
        Me.btnTodokeKeishoKbn.Parameter = ""
        Me.btnTodokeKeishoKbn.Size = New System.Drawing.Size(64, 20)
        Me.btnTodokeKeishoKbn.TabIndex = 1554
        Me.btnTodokeKeishoKbn.TabStop = False
        Me.btnTodokeKeishoKbn.Text = "変換"
        Me.btnTodokeKeishoKbn.UseVisualStyleBackColor = True
        Me.btnTodokeKeishoKbn.Value = Nothing
        '
        'btnSyukaKeishoKbn
        '
        Me.btnSyukaKeishoKbn.Assembly = ""
        Me.btnSyukaKeishoKbn.CanCustomilze = True
        Me.btnSyukaKeishoKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSyukaKeishoKbn.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnSyukaKeishoKbn.GuideText = Nothing
        Me.btnSyukaKeishoKbn.Location = New System.Drawing.Point(370, 1973)
        Me.btnSyukaKeishoKbn.Method = ""
        Me.btnSyukaKeishoKbn.Name = "btnSyukaKeishoKbn"
        Me.btnSyukaKeishoKbn.Parameter = ""
        Me.btnSyukaKeishoKbn.Size = New System.Drawing.Size(64, 20)
        Me.btnSyukaKeishoKbn.TabIndex = 1554
        Me.btnSyukaKeishoKbn.TabStop = False
        Me.btnSyukaKeishoKbn.Text = "変換"
        Me.btnSyukaKeishoKbn.UseVisualStyleBackColor = True
        Me.btnSyukaKeishoKbn.Value = Nothing
        '
        'btnHaitatsushiteiZonKbn
        '
        Me.btnHaitatsushiteiZonKbn.Assembly = ""
        Me.btnHaitatsushiteiZonKbn.CanCustomilze = True
        Me.btnHaitatsushiteiZonKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHaitatsushiteiZonKbn.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnHaitatsushiteiZonKbn.GuideText = Nothing
        Me.btnHaitatsushiteiZonKbn.Location = New System.Drawing.Point(370, 2496)
        Me.btnHaitatsushiteiZonKbn.Method = ""
        Me.btnHaitatsushiteiZonKbn.Name = "btnHaitatsushiteiZonKbn"
        Me.btnHaitatsushiteiZonKbn.Parameter = ""
        Me.btnHaitatsushiteiZonKbn.Size = New System.Drawing.Size(64, 20)
        Me.btnHaitatsushiteiZonKbn.TabIndex = 1554
        Me.btnHaitatsushiteiZonKbn.TabStop = False
        Me.btnHaitatsushiteiZonKbn.Text = "変換"
        Me.btnHaitatsushiteiZonKbn.UseVisualStyleBackColor = True
        Me.btnHaitatsushiteiZonKbn.Value = Nothing
        '
        'btnSizeKbn
        '
        Me.btnSizeKbn.Assembly = ""
        Me.btnSizeKbn.CanCustomilze = True
        Me.btnSizeKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSizeKbn.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnSizeKbn.GuideText = Nothing
        Me.btnSizeKbn.Location = New System.Drawing.Point(370, 2270)
        Me.btnSizeKbn.Method = ""
        Me.btnSizeKbn.Name = "btnSizeKbn"
        Me.btnSizeKbn.Parameter = ""
        Me.btnSizeKbn.Size = New System.Drawing.Size(64, 20)
        Me.btnSizeKbn.TabIndex = 1554
        Me.btnSizeKbn.TabStop = False
        Me.btnSizeKbn.Text = "変換"
        Me.btnSizeKbn.UseVisualStyleBackColor = True
        Me.btnSizeKbn.Value = Nothing
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx1.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(396, 109)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx1.TabIndex = 237
        Me.LabelEx1.Text = "列目"
        Me.LabelEx1.Value = "列目"
        '
        'txtHaisoyoteiddYmd_2
        '
        Me.txtHaisoyoteiddYmd_2.AllowDrop = True
        Me.txtHaisoyoteiddYmd_2.AllowSpace = False
        Me.txtHaisoyoteiddYmd_2.BackColor = System.Drawing.Color.White
        Me.txtHaisoyoteiddYmd_2.BgColor = System.Drawing.Color.White
        Me.txtHaisoyoteiddYmd_2.CanCustomilze = True
        Me.txtHaisoyoteiddYmd_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaisoyoteiddYmd_2.Format = Nothing
        Me.txtHaisoyoteiddYmd_2.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtHaisoyoteiddYmd_2.GuideText = Nothing
        Me.txtHaisoyoteiddYmd_2.HighLightText = True
        Me.txtHaisoyoteiddYmd_2.IsRequired = False
        Me.txtHaisoyoteiddYmd_2.LinkLabelControl = Nothing
        Me.txtHaisoyoteiddYmd_2.Location = New System.Drawing.Point(367, 107)
        Me.txtHaisoyoteiddYmd_2.MaxLength = 4
        Me.txtHaisoyoteiddYmd_2.Name = "txtHaisoyoteiddYmd_2"
        Me.txtHaisoyoteiddYmd_2.Size = New System.Drawing.Size(29, 19)
        Me.txtHaisoyoteiddYmd_2.TabIndex = 271
        Me.txtHaisoyoteiddYmd_2.Tag = "9"
        Me.txtHaisoyoteiddYmd_2.Value = ""
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx10.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx10.GuideText = Nothing
        Me.LabelEx10.Location = New System.Drawing.Point(480, 109)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx10.TabIndex = 237
        Me.LabelEx10.Text = "列目"
        Me.LabelEx10.Value = "列目"
        '
        'txtHaisoyoteiddYmd_3
        '
        Me.txtHaisoyoteiddYmd_3.AllowDrop = True
        Me.txtHaisoyoteiddYmd_3.AllowSpace = False
        Me.txtHaisoyoteiddYmd_3.BackColor = System.Drawing.Color.White
        Me.txtHaisoyoteiddYmd_3.BgColor = System.Drawing.Color.White
        Me.txtHaisoyoteiddYmd_3.CanCustomilze = True
        Me.txtHaisoyoteiddYmd_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaisoyoteiddYmd_3.Format = Nothing
        Me.txtHaisoyoteiddYmd_3.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtHaisoyoteiddYmd_3.GuideText = Nothing
        Me.txtHaisoyoteiddYmd_3.HighLightText = True
        Me.txtHaisoyoteiddYmd_3.IsRequired = False
        Me.txtHaisoyoteiddYmd_3.LinkLabelControl = Nothing
        Me.txtHaisoyoteiddYmd_3.Location = New System.Drawing.Point(451, 107)
        Me.txtHaisoyoteiddYmd_3.MaxLength = 4
        Me.txtHaisoyoteiddYmd_3.Name = "txtHaisoyoteiddYmd_3"
        Me.txtHaisoyoteiddYmd_3.Size = New System.Drawing.Size(29, 19)
        Me.txtHaisoyoteiddYmd_3.TabIndex = 271
        Me.txtHaisoyoteiddYmd_3.Tag = "9"
        Me.txtHaisoyoteiddYmd_3.Value = ""
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx13.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx13.GuideText = Nothing
        Me.LabelEx13.Location = New System.Drawing.Point(396, 173)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx13.TabIndex = 237
        Me.LabelEx13.Text = "列目"
        Me.LabelEx13.Value = "列目"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx15.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx15.GuideText = Nothing
        Me.LabelEx15.Location = New System.Drawing.Point(480, 173)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx15.TabIndex = 237
        Me.LabelEx15.Text = "列目"
        Me.LabelEx15.Value = "列目"
        '
        'txtSyukkaKigenYmd_2
        '
        Me.txtSyukkaKigenYmd_2.AllowDrop = True
        Me.txtSyukkaKigenYmd_2.AllowSpace = False
        Me.txtSyukkaKigenYmd_2.BackColor = System.Drawing.Color.White
        Me.txtSyukkaKigenYmd_2.BgColor = System.Drawing.Color.White
        Me.txtSyukkaKigenYmd_2.CanCustomilze = True
        Me.txtSyukkaKigenYmd_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukkaKigenYmd_2.Format = Nothing
        Me.txtSyukkaKigenYmd_2.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtSyukkaKigenYmd_2.GuideText = Nothing
        Me.txtSyukkaKigenYmd_2.HighLightText = True
        Me.txtSyukkaKigenYmd_2.IsRequired = False
        Me.txtSyukkaKigenYmd_2.LinkLabelControl = Nothing
        Me.txtSyukkaKigenYmd_2.Location = New System.Drawing.Point(367, 171)
        Me.txtSyukkaKigenYmd_2.MaxLength = 4
        Me.txtSyukkaKigenYmd_2.Name = "txtSyukkaKigenYmd_2"
        Me.txtSyukkaKigenYmd_2.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukkaKigenYmd_2.TabIndex = 271
        Me.txtSyukkaKigenYmd_2.Tag = "9"
        Me.txtSyukkaKigenYmd_2.Value = ""
        '
        'txtSyukkaKigenYmd_3
        '
        Me.txtSyukkaKigenYmd_3.AllowDrop = True
        Me.txtSyukkaKigenYmd_3.AllowSpace = False
        Me.txtSyukkaKigenYmd_3.BackColor = System.Drawing.Color.White
        Me.txtSyukkaKigenYmd_3.BgColor = System.Drawing.Color.White
        Me.txtSyukkaKigenYmd_3.CanCustomilze = True
        Me.txtSyukkaKigenYmd_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukkaKigenYmd_3.Format = Nothing
        Me.txtSyukkaKigenYmd_3.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtSyukkaKigenYmd_3.GuideText = Nothing
        Me.txtSyukkaKigenYmd_3.HighLightText = True
        Me.txtSyukkaKigenYmd_3.IsRequired = False
        Me.txtSyukkaKigenYmd_3.LinkLabelControl = Nothing
        Me.txtSyukkaKigenYmd_3.Location = New System.Drawing.Point(451, 171)
        Me.txtSyukkaKigenYmd_3.MaxLength = 4
        Me.txtSyukkaKigenYmd_3.Name = "txtSyukkaKigenYmd_3"
        Me.txtSyukkaKigenYmd_3.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukkaKigenYmd_3.TabIndex = 271
        Me.txtSyukkaKigenYmd_3.Tag = "9"
        Me.txtSyukkaKigenYmd_3.Value = ""
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx16.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx16.GuideText = Nothing
        Me.LabelEx16.Location = New System.Drawing.Point(396, 203)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx16.TabIndex = 237
        Me.LabelEx16.Text = "列目"
        Me.LabelEx16.Value = "列目"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx17.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx17.GuideText = Nothing
        Me.LabelEx17.Location = New System.Drawing.Point(480, 203)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx17.TabIndex = 237
        Me.LabelEx17.Text = "列目"
        Me.LabelEx17.Value = "列目"
        '
        'txtTochakuKigenYmd_2
        '
        Me.txtTochakuKigenYmd_2.AllowDrop = True
        Me.txtTochakuKigenYmd_2.AllowSpace = False
        Me.txtTochakuKigenYmd_2.BackColor = System.Drawing.Color.White
        Me.txtTochakuKigenYmd_2.BgColor = System.Drawing.Color.White
        Me.txtTochakuKigenYmd_2.CanCustomilze = True
        Me.txtTochakuKigenYmd_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTochakuKigenYmd_2.Format = Nothing
        Me.txtTochakuKigenYmd_2.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtTochakuKigenYmd_2.GuideText = Nothing
        Me.txtTochakuKigenYmd_2.HighLightText = True
        Me.txtTochakuKigenYmd_2.IsRequired = False
        Me.txtTochakuKigenYmd_2.LinkLabelControl = Nothing
        Me.txtTochakuKigenYmd_2.Location = New System.Drawing.Point(367, 201)
        Me.txtTochakuKigenYmd_2.MaxLength = 4
        Me.txtTochakuKigenYmd_2.Name = "txtTochakuKigenYmd_2"
        Me.txtTochakuKigenYmd_2.Size = New System.Drawing.Size(29, 19)
        Me.txtTochakuKigenYmd_2.TabIndex = 271
        Me.txtTochakuKigenYmd_2.Tag = "9"
        Me.txtTochakuKigenYmd_2.Value = ""
        '
        'txtTochakuKigenYmd_3
        '
        Me.txtTochakuKigenYmd_3.AllowDrop = True
        Me.txtTochakuKigenYmd_3.AllowSpace = False
        Me.txtTochakuKigenYmd_3.BackColor = System.Drawing.Color.White
        Me.txtTochakuKigenYmd_3.BgColor = System.Drawing.Color.White
        Me.txtTochakuKigenYmd_3.CanCustomilze = True
        Me.txtTochakuKigenYmd_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTochakuKigenYmd_3.Format = Nothing
        Me.txtTochakuKigenYmd_3.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtTochakuKigenYmd_3.GuideText = Nothing
        Me.txtTochakuKigenYmd_3.HighLightText = True
        Me.txtTochakuKigenYmd_3.IsRequired = False
        Me.txtTochakuKigenYmd_3.LinkLabelControl = Nothing
        Me.txtTochakuKigenYmd_3.Location = New System.Drawing.Point(451, 201)
        Me.txtTochakuKigenYmd_3.MaxLength = 4
        Me.txtTochakuKigenYmd_3.Name = "txtTochakuKigenYmd_3"
        Me.txtTochakuKigenYmd_3.Size = New System.Drawing.Size(29, 19)
        Me.txtTochakuKigenYmd_3.TabIndex = 271
        Me.txtTochakuKigenYmd_3.Tag = "9"
        Me.txtTochakuKigenYmd_3.Value = ""
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx19.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx19.GuideText = Nothing
        Me.LabelEx19.Location = New System.Drawing.Point(399, 2460)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx19.TabIndex = 651
        Me.LabelEx19.Text = "列目"
        Me.LabelEx19.Value = "列目"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx21.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx21.GuideText = Nothing
        Me.LabelEx21.Location = New System.Drawing.Point(483, 2460)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx21.TabIndex = 652
        Me.LabelEx21.Text = "列目"
        Me.LabelEx21.Value = "列目"
        '
        'txtHaitatsushiteiYmd_2
        '
        Me.txtHaitatsushiteiYmd_2.AllowDrop = True
        Me.txtHaitatsushiteiYmd_2.AllowSpace = False
        Me.txtHaitatsushiteiYmd_2.BackColor = System.Drawing.Color.White
        Me.txtHaitatsushiteiYmd_2.BgColor = System.Drawing.Color.White
        Me.txtHaitatsushiteiYmd_2.CanCustomilze = True
        Me.txtHaitatsushiteiYmd_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaitatsushiteiYmd_2.Format = Nothing
        Me.txtHaitatsushiteiYmd_2.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtHaitatsushiteiYmd_2.GuideText = Nothing
        Me.txtHaitatsushiteiYmd_2.HighLightText = True
        Me.txtHaitatsushiteiYmd_2.IsRequired = False
        Me.txtHaitatsushiteiYmd_2.LinkLabelControl = Nothing
        Me.txtHaitatsushiteiYmd_2.Location = New System.Drawing.Point(370, 2457)
        Me.txtHaitatsushiteiYmd_2.MaxLength = 4
        Me.txtHaitatsushiteiYmd_2.Name = "txtHaitatsushiteiYmd_2"
        Me.txtHaitatsushiteiYmd_2.Size = New System.Drawing.Size(29, 19)
        Me.txtHaitatsushiteiYmd_2.TabIndex = 662
        Me.txtHaitatsushiteiYmd_2.Tag = "9"
        Me.txtHaitatsushiteiYmd_2.Value = ""
        '
        'txtHaitatsushiteiYmd_3
        '
        Me.txtHaitatsushiteiYmd_3.AllowDrop = True
        Me.txtHaitatsushiteiYmd_3.AllowSpace = False
        Me.txtHaitatsushiteiYmd_3.BackColor = System.Drawing.Color.White
        Me.txtHaitatsushiteiYmd_3.BgColor = System.Drawing.Color.White
        Me.txtHaitatsushiteiYmd_3.CanCustomilze = True
        Me.txtHaitatsushiteiYmd_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaitatsushiteiYmd_3.Format = Nothing
        Me.txtHaitatsushiteiYmd_3.Group = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtHaitatsushiteiYmd_3.GuideText = Nothing
        Me.txtHaitatsushiteiYmd_3.HighLightText = True
        Me.txtHaitatsushiteiYmd_3.IsRequired = False
        Me.txtHaitatsushiteiYmd_3.LinkLabelControl = Nothing
        Me.txtHaitatsushiteiYmd_3.Location = New System.Drawing.Point(454, 2457)
        Me.txtHaitatsushiteiYmd_3.MaxLength = 4
    End Sub

End Class
