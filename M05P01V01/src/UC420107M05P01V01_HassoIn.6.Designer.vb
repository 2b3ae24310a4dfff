Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Partial Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '商品数量（確定）
        Me.txtShohinSuryoFix.Location = New System.Drawing.Point(623, 4002)
        Me.txtShohinSuryoFix.Name = "txtShohinSuryoFix"
        Me.txtShohinSuryoFix.Size = New System.Drawing.Size(60, 19)
        Me.txtShohinSuryoFix.TabIndex = 1404
        Me.txtShohinSuryoFix.Value = ""
        '商品金額（明細）
        Me.txtShohinKingaku.AllowDrop = True
        Me.txtShohinKingaku.AllowSpace = False
        Me.txtShohinKingaku.BackColor = System.Drawing.Color.White
        Me.txtShohinKingaku.BgColor = System.Drawing.Color.White
        Me.txtShohinKingaku.CanCustomilze = True
        Me.txtShohinKingaku.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinKingaku.Format = Nothing
        Me.txtShohinKingaku.Group = Nothing
        Me.txtShohinKingaku.GuideText = Nothing
        Me.txtShohinKingaku.HighLightText = True
        Me.txtShohinKingaku.IsRequired = False
        Me.txtShohinKingaku.LinkLabelControl = Nothing
        Me.txtShohinKingaku.Location = New System.Drawing.Point(286, 4132)
        Me.txtShohinKingaku.MaxLength = 4
        Me.txtShohinKingaku.Name = "txtShohinKingaku"
        Me.txtShohinKingaku.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinKingaku.TabIndex = 1409
        Me.txtShohinKingaku.Tag = "9"
        Me.txtShohinKingaku.Value = ""
        '商品重量（明細）
        Me.txtShohinJyuryo.AllowDrop = True
        Me.txtShohinJyuryo.AllowSpace = False
        Me.txtShohinJyuryo.BackColor = System.Drawing.Color.White
        Me.txtShohinJyuryo.BgColor = System.Drawing.Color.White
        Me.txtShohinJyuryo.CanCustomilze = True
        Me.txtShohinJyuryo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinJyuryo.Format = Nothing
        Me.txtShohinJyuryo.Group = Nothing
        Me.txtShohinJyuryo.GuideText = Nothing
        Me.txtShohinJyuryo.HighLightText = True
        Me.txtShohinJyuryo.IsRequired = False
        Me.txtShohinJyuryo.LinkLabelControl = Nothing
        Me.txtShohinJyuryo.Location = New System.Drawing.Point(286, 4035)
        Me.txtShohinJyuryo.MaxLength = 4
        Me.txtShohinJyuryo.Name = "txtShohinJyuryo"
        Me.txtShohinJyuryo.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinJyuryo.TabIndex = 1410
        Me.txtShohinJyuryo.Tag = "9"
        Me.txtShohinJyuryo.Value = ""
        '商品単価（明細）
        Me.txtShohinTanka.AllowDrop = True
        Me.txtShohinTanka.AllowSpace = False
        Me.txtShohinTanka.BackColor = System.Drawing.Color.White
        Me.txtShohinTanka.BgColor = System.Drawing.Color.White
        Me.txtShohinTanka.CanCustomilze = True
        Me.txtShohinTanka.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinTanka.Format = Nothing
        Me.txtShohinTanka.Group = Nothing
        Me.txtShohinTanka.GuideText = Nothing
        Me.txtShohinTanka.HighLightText = True
        Me.txtShohinTanka.IsRequired = False
        Me.txtShohinTanka.LinkLabelControl = Nothing
        Me.txtShohinTanka.Location = New System.Drawing.Point(286, 4069)
        Me.txtShohinTanka.MaxLength = 4
        Me.txtShohinTanka.Name = "txtShohinTanka"
        Me.txtShohinTanka.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinTanka.TabIndex = 1408
        Me.txtShohinTanka.Tag = "9"
        Me.txtShohinTanka.Value = ""
        '商品個数（明細）
        Me.txtShohinSuryo.AllowDrop = True
        Me.txtShohinSuryo.AllowSpace = False
        Me.txtShohinSuryo.BackColor = System.Drawing.Color.White
        Me.txtShohinSuryo.BgColor = System.Drawing.Color.White
        Me.txtShohinSuryo.CanCustomilze = True
        Me.txtShohinSuryo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinSuryo.Format = Nothing
        Me.txtShohinSuryo.Group = Nothing
        Me.txtShohinSuryo.GuideText = Nothing
        Me.txtShohinSuryo.HighLightText = True
        Me.txtShohinSuryo.IsRequired = False
        Me.txtShohinSuryo.LinkLabelControl = Nothing
        Me.txtShohinSuryo.Location = New System.Drawing.Point(286, 4002)
        Me.txtShohinSuryo.MaxLength = 4
        Me.txtShohinSuryo.Name = "txtShohinSuryo"
        Me.txtShohinSuryo.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinSuryo.TabIndex = 1407
        Me.txtShohinSuryo.Tag = "9"
        Me.txtShohinSuryo.Value = ""
        '商品金額(明細)
        Me.lblShohinKingaku.AutoSize = True
        Me.lblShohinKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinKingaku.Group = Nothing
        Me.lblShohinKingaku.GuideText = Nothing
        Me.lblShohinKingaku.Location = New System.Drawing.Point(192, 4134)
        Me.lblShohinKingaku.Name = "lblShohinKingaku"
        Me.lblShohinKingaku.Size = New System.Drawing.Size(91, 13)
        Me.lblShohinKingaku.TabIndex = 1400
        Me.lblShohinKingaku.Text = "金額 (明細):"
        Me.lblShohinKingaku.Value = "金額 (明細):"
        '商品重量(明細)
        Me.lblShohinJyuryo.AutoSize = True
        Me.lblShohinJyuryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinJyuryo.Group = Nothing
        Me.lblShohinJyuryo.GuideText = Nothing
        Me.lblShohinJyuryo.Location = New System.Drawing.Point(150, 4037)
        Me.lblShohinJyuryo.Name = "lblShohinJyuryo"
        Me.lblShohinJyuryo.Size = New System.Drawing.Size(133, 13)
        Me.lblShohinJyuryo.TabIndex = 1401
        Me.lblShohinJyuryo.Text = "重量（ｇ） (明細):"
        Me.lblShohinJyuryo.Value = "重量（ｇ） (明細):"
        '商品単価(明細)
        Me.lblShohinTanka.AutoSize = True
        Me.lblShohinTanka.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinTanka.Group = Nothing
        Me.lblShohinTanka.GuideText = Nothing
        Me.lblShohinTanka.Location = New System.Drawing.Point(192, 4071)
        Me.lblShohinTanka.Name = "lblShohinTanka"
        Me.lblShohinTanka.Size = New System.Drawing.Size(91, 13)
        Me.lblShohinTanka.TabIndex = 1402
        Me.lblShohinTanka.Text = "単価 (明細):"
        Me.lblShohinTanka.Value = "単価 (明細):"
        '商品個数(明細)
        Me.lblShohinSuryo.AutoSize = True
        Me.lblShohinSuryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinSuryo.Group = Nothing
        Me.lblShohinSuryo.GuideText = Nothing
        Me.lblShohinSuryo.Location = New System.Drawing.Point(192, 4004)
        Me.lblShohinSuryo.Name = "lblShohinSuryo"
        Me.lblShohinSuryo.Size = New System.Drawing.Size(91, 13)
        Me.lblShohinSuryo.TabIndex = 1399
        Me.lblShohinSuryo.Text = "個数 (明細):"
        Me.lblShohinSuryo.Value = "個数 (明細):"

        '項目見出し-列目-金額
        Me.LabelEx462.AutoSize = True
        Me.LabelEx462.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx462.Group = Nothing
        Me.LabelEx462.GuideText = Nothing
        Me.LabelEx462.Location = New System.Drawing.Point(315, 4135)
        Me.LabelEx462.Name = "LabelEx462"
        Me.LabelEx462.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx462.TabIndex = 1396
        Me.LabelEx462.Text = "列目"
        Me.LabelEx462.Value = "列目"
        '項目見出し-列目-重量
        Me.LabelEx466.AutoSize = True
        Me.LabelEx466.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx466.Group = Nothing
        Me.LabelEx466.GuideText = Nothing
        Me.LabelEx466.Location = New System.Drawing.Point(315, 4038)
        Me.LabelEx466.Name = "LabelEx466"
        Me.LabelEx466.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx466.TabIndex = 1395
        Me.LabelEx466.Text = "列目"
        Me.LabelEx466.Value = "列目"
        '項目見出し-列目-単価
        Me.LabelEx467.AutoSize = True
        Me.LabelEx467.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx467.Group = Nothing
        Me.LabelEx467.GuideText = Nothing
        Me.LabelEx467.Location = New System.Drawing.Point(315, 4072)
        Me.LabelEx467.Name = "LabelEx467"
        Me.LabelEx467.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx467.TabIndex = 1398
        Me.LabelEx467.Text = "列目"
        Me.LabelEx467.Value = "列目"
        '項目見出し-列目-個数
        Me.LabelEx468.AutoSize = True
        Me.LabelEx468.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx468.Group = Nothing
        Me.LabelEx468.GuideText = Nothing
        Me.LabelEx468.Location = New System.Drawing.Point(315, 4005)
        Me.LabelEx468.Name = "LabelEx468"
        Me.LabelEx468.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx468.TabIndex = 1397
        Me.LabelEx468.Text = "列目"
        Me.LabelEx468.Value = "列目"
        'Panel名称
        Me.Panel284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel284.Location = New System.Drawing.Point(32, 3995)
        Me.Panel284.Name = "Panel284"
        Me.Panel284.Size = New System.Drawing.Size(750, 1)
        Me.Panel284.TabIndex = 1391
        'Panel名称
        Me.Panel285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel285.Location = New System.Drawing.Point(32, 4156)
        Me.Panel285.Name = "Panel285"
        Me.Panel285.Size = New System.Drawing.Size(750, 1)
        Me.Panel285.TabIndex = 1390
        'Panel名称
        Me.Panel286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel286.Location = New System.Drawing.Point(32, 4062)
        Me.Panel286.Name = "Panel286"
        Me.Panel286.Size = New System.Drawing.Size(750, 1)
        Me.Panel286.TabIndex = 1394
        'Panel名称
        Me.Panel287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel287.Location = New System.Drawing.Point(32, 4094)
        Me.Panel287.Name = "Panel287"
        Me.Panel287.Size = New System.Drawing.Size(750, 1)
        Me.Panel287.TabIndex = 1393
        'Panel名称
        Me.Panel288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel288.Location = New System.Drawing.Point(32, 4028)
        Me.Panel288.Name = "Panel288"
        Me.Panel288.Size = New System.Drawing.Size(750, 1)
        Me.Panel288.TabIndex = 1392
        '商品名称（確定）
        Me.txtShohinNmFix.AllowSpace = False
        Me.txtShohinNmFix.BackColor = System.Drawing.Color.White
        Me.txtShohinNmFix.BgColor = System.Drawing.Color.White
        Me.txtShohinNmFix.CanCustomilze = True
        Me.txtShohinNmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinNmFix.Format = Nothing
        Me.txtShohinNmFix.Group = Nothing
        Me.txtShohinNmFix.GuideText = Nothing
        Me.txtShohinNmFix.HighLightText = True
        Me.txtShohinNmFix.IsRequired = False
        Me.txtShohinNmFix.LinkLabelControl = Nothing
        Me.txtShohinNmFix.Location = New System.Drawing.Point(623, 3951)
        Me.txtShohinNmFix.Multiline = True
        Me.txtShohinNmFix.Name = "txtShohinNmFix"
        Me.txtShohinNmFix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinNmFix.TabIndex = 1388
        Me.txtShohinNmFix.Value = ""
        '商品名称（明細）
        Me.txtShohinNm.AllowDrop = True
        Me.txtShohinNm.AllowSpace = False
        Me.txtShohinNm.BackColor = System.Drawing.Color.White
        Me.txtShohinNm.BgColor = System.Drawing.Color.White
        Me.txtShohinNm.CanCustomilze = True
        Me.txtShohinNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinNm.Format = Nothing
        Me.txtShohinNm.Group = Nothing
        Me.txtShohinNm.GuideText = Nothing
        Me.txtShohinNm.HighLightText = True
        Me.txtShohinNm.IsRequired = False
        Me.txtShohinNm.LinkLabelControl = Nothing
        Me.txtShohinNm.Location = New System.Drawing.Point(286, 3961)
        Me.txtShohinNm.MaxLength = 4
        Me.txtShohinNm.Name = "txtShohinNm"
        Me.txtShohinNm.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinNm.TabIndex = 1389
        Me.txtShohinNm.Tag = "9"
        Me.txtShohinNm.Value = ""
        '品名(明細)
        Me.lblShohinNm.AutoSize = True
        Me.lblShohinNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinNm.Group = Nothing
        Me.lblShohinNm.GuideText = Nothing
        Me.lblShohinNm.Location = New System.Drawing.Point(192, 3964)
        Me.lblShohinNm.Name = "lblShohinNm"
        Me.lblShohinNm.Size = New System.Drawing.Size(91, 13)
        Me.lblShohinNm.TabIndex = 1386
        Me.lblShohinNm.Text = "品名 (明細):"
        Me.lblShohinNm.Value = "品名 (明細):"
        '項目見出し-列目
        Me.LabelEx458.AutoSize = True
        Me.LabelEx458.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx458.Group = Nothing
        Me.LabelEx458.GuideText = Nothing
        Me.LabelEx458.Location = New System.Drawing.Point(315, 3964)
        Me.LabelEx458.Name = "LabelEx458"
        Me.LabelEx458.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx458.TabIndex = 1385
        Me.LabelEx458.Text = "列目"
        Me.LabelEx458.Value = "列目"
        'Panel名称
        Me.Panel268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel268.Location = New System.Drawing.Point(30, 3995)
        Me.Panel268.Name = "Panel268"
        Me.Panel268.Size = New System.Drawing.Size(750, 1)
        Me.Panel268.TabIndex = 1384
        '商品番号（確定）
        Me.txtShohinCdFix.AllowSpace = False
        Me.txtShohinCdFix.BackColor = System.Drawing.Color.White
        Me.txtShohinCdFix.BgColor = System.Drawing.Color.White
        Me.txtShohinCdFix.CanCustomilze = True
        Me.txtShohinCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinCdFix.Format = Nothing
        Me.txtShohinCdFix.Group = Nothing
        Me.txtShohinCdFix.GuideText = Nothing
        Me.txtShohinCdFix.HighLightText = True
        Me.txtShohinCdFix.IsRequired = False
        Me.txtShohinCdFix.LinkLabelControl = Nothing
        Me.txtShohinCdFix.Location = New System.Drawing.Point(623, 3919)
        Me.txtShohinCdFix.Name = "txtShohinCdFix"
        Me.txtShohinCdFix.Size = New System.Drawing.Size(124, 19)
        Me.txtShohinCdFix.TabIndex = 1370
        Me.txtShohinCdFix.Value = ""
        '商品番号（明細）
        Me.txtShohinCd.AllowDrop = True
        Me.txtShohinCd.AllowSpace = False
        Me.txtShohinCd.BackColor = System.Drawing.Color.White
        Me.txtShohinCd.BgColor = System.Drawing.Color.White
        Me.txtShohinCd.CanCustomilze = True
        Me.txtShohinCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinCd.Format = Nothing
        Me.txtShohinCd.Group = Nothing
        Me.txtShohinCd.GuideText = Nothing
        Me.txtShohinCd.HighLightText = True
        Me.txtShohinCd.IsRequired = False
        Me.txtShohinCd.LinkLabelControl = Nothing
        Me.txtShohinCd.Location = New System.Drawing.Point(286, 3919)
        Me.txtShohinCd.MaxLength = 4
        Me.txtShohinCd.Name = "txtShohinCd"
        Me.txtShohinCd.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinCd.TabIndex = 1379
        Me.txtShohinCd.Tag = "9"
        Me.txtShohinCd.Value = ""
        '商品番号（明細）
        Me.lblShohinCd.AutoSize = True
        Me.lblShohinCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinCd.Group = Nothing
        Me.lblShohinCd.GuideText = Nothing
        Me.lblShohinCd.Location = New System.Drawing.Point(164, 3921)
        Me.lblShohinCd.Name = "lblShohinCd"
        Me.lblShohinCd.Size = New System.Drawing.Size(119, 13)
        Me.lblShohinCd.TabIndex = 1360
        Me.lblShohinCd.Text = "商品番号 (明細):"
        Me.lblShohinCd.Value = "商品番号 (明細):"
        '項目見出し-列目
        Me.LabelEx464.AutoSize = True
        Me.LabelEx464.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx464.Group = Nothing
        Me.LabelEx464.GuideText = Nothing
        Me.LabelEx464.Location = New System.Drawing.Point(315, 3922)
        Me.LabelEx464.Name = "LabelEx464"
        Me.LabelEx464.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx464.TabIndex = 1354
        Me.LabelEx464.Text = "列目"
        Me.LabelEx464.Value = "列目"
        'Panel名称
        Me.Panel269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel269.Location = New System.Drawing.Point(30, 3912)
        Me.Panel269.Name = "Panel269"
        Me.Panel269.Size = New System.Drawing.Size(750, 1)
        Me.Panel269.TabIndex = 1342
        'Panel名称
        Me.Panel276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel276.Location = New System.Drawing.Point(30, 3944)
        Me.Panel276.Name = "Panel276"
        Me.Panel276.Size = New System.Drawing.Size(750, 1)
        Me.Panel276.TabIndex = 1344
        '集荷年月日（確定）
        Me.txtSyukaYmdFix.BackColor = System.Drawing.Color.White
        Me.txtSyukaYmdFix.BgColor = System.Drawing.Color.White
        Me.txtSyukaYmdFix.CanCustomilze = True
        Me.txtSyukaYmdFix.DateFormat = NH_DateTimeFormat.YearMonthDay
        Me.txtSyukaYmdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaYmdFix.Format = Nothing
        Me.txtSyukaYmdFix.Group = Nothing
        Me.txtSyukaYmdFix.GuideText = Nothing
        Me.txtSyukaYmdFix.HighLightText = True
        Me.txtSyukaYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyukaYmdFix.IsRequired = False
        Me.txtSyukaYmdFix.LinkLabelControl = Nothing
        Me.txtSyukaYmdFix.Location = New System.Drawing.Point(624, 3730)
        Me.txtSyukaYmdFix.MaxLength = 8
        Me.txtSyukaYmdFix.Name = "txtSyukaYmdFix"
        Me.txtSyukaYmdFix.Size = New System.Drawing.Size(70, 19)
        Me.txtSyukaYmdFix.TabIndex = 1041
        Me.txtSyukaYmdFix.Value = ""
        '代引金額（確定）
        Me.txtDaibikiShinadaiKingakuFix.AllowSpace = False
        Me.txtDaibikiShinadaiKingakuFix.BackColor = System.Drawing.Color.White
        Me.txtDaibikiShinadaiKingakuFix.BgColor = System.Drawing.Color.White
        Me.txtDaibikiShinadaiKingakuFix.CanCustomilze = True
        Me.txtDaibikiShinadaiKingakuFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaibikiShinadaiKingakuFix.Format = Nothing
        Me.txtDaibikiShinadaiKingakuFix.Group = Nothing
        Me.txtDaibikiShinadaiKingakuFix.GuideText = Nothing
        Me.txtDaibikiShinadaiKingakuFix.HighLightText = True
        Me.txtDaibikiShinadaiKingakuFix.IsRequired = False
        Me.txtDaibikiShinadaiKingakuFix.LinkLabelControl = Nothing
        Me.txtDaibikiShinadaiKingakuFix.Location = New System.Drawing.Point(624, 3826)
        Me.txtDaibikiShinadaiKingakuFix.Name = "txtDaibikiShinadaiKingakuFix"
        Me.txtDaibikiShinadaiKingakuFix.Size = New System.Drawing.Size(58, 19)
        Me.txtDaibikiShinadaiKingakuFix.TabIndex = 1036
        Me.txtDaibikiShinadaiKingakuFix.Value = ""
        '代引消費税金額（確定）
        Me.txtDaibikiShinashohizeiKingakuFix.AllowSpace = False
        Me.txtDaibikiShinashohizeiKingakuFix.BackColor = System.Drawing.Color.White
        Me.txtDaibikiShinashohizeiKingakuFix.BgColor = System.Drawing.Color.White
        Me.txtDaibikiShinashohizeiKingakuFix.CanCustomilze = True
        Me.txtDaibikiShinashohizeiKingakuFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaibikiShinashohizeiKingakuFix.Format = Nothing
        Me.txtDaibikiShinashohizeiKingakuFix.Group = Nothing
        Me.txtDaibikiShinashohizeiKingakuFix.GuideText = Nothing
        Me.txtDaibikiShinashohizeiKingakuFix.HighLightText = True
        Me.txtDaibikiShinashohizeiKingakuFix.IsRequired = False
        Me.txtDaibikiShinashohizeiKingakuFix.LinkLabelControl = Nothing
        Me.txtDaibikiShinashohizeiKingakuFix.Location = New System.Drawing.Point(624, 3858)
        Me.txtDaibikiShinashohizeiKingakuFix.Name = "txtDaibikiShinashohizeiKingakuFix"
        Me.txtDaibikiShinashohizeiKingakuFix.Size = New System.Drawing.Size(58, 19)
        Me.txtDaibikiShinashohizeiKingakuFix.TabIndex = 1034
        Me.txtDaibikiShinashohizeiKingakuFix.Value = ""
        '代引金額（明細）
        Me.txtDaibikiShinadaiKingaku.AllowDrop = True
        Me.txtDaibikiShinadaiKingaku.AllowSpace = False
        Me.txtDaibikiShinadaiKingaku.BackColor = System.Drawing.Color.White
        Me.txtDaibikiShinadaiKingaku.BgColor = System.Drawing.Color.White
        Me.txtDaibikiShinadaiKingaku.CanCustomilze = True
        Me.txtDaibikiShinadaiKingaku.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaibikiShinadaiKingaku.Format = Nothing
        Me.txtDaibikiShinadaiKingaku.Group = Nothing
        Me.txtDaibikiShinadaiKingaku.GuideText = Nothing
        Me.txtDaibikiShinadaiKingaku.HighLightText = True
        Me.txtDaibikiShinadaiKingaku.IsRequired = False
        Me.txtDaibikiShinadaiKingaku.LinkLabelControl = Nothing
        Me.txtDaibikiShinadaiKingaku.Location = New System.Drawing.Point(287, 3826)
        Me.txtDaibikiShinadaiKingaku.MaxLength = 4
        Me.txtDaibikiShinadaiKingaku.Name = "txtDaibikiShinadaiKingaku"
        Me.txtDaibikiShinadaiKingaku.Size = New System.Drawing.Size(29, 19)
        Me.txtDaibikiShinadaiKingaku.TabIndex = 1040
        Me.txtDaibikiShinadaiKingaku.Tag = "9"
        Me.txtDaibikiShinadaiKingaku.Value = ""
        '代引金額
        Me.lblDaibikiShinadaiKingaku.AutoSize = True
        Me.lblDaibikiShinadaiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaibikiShinadaiKingaku.Group = Nothing
        Me.lblDaibikiShinadaiKingaku.GuideText = Nothing
        Me.lblDaibikiShinadaiKingaku.Location = New System.Drawing.Point(211, 3828)
        Me.lblDaibikiShinadaiKingaku.Name = "lblDaibikiShinadaiKingaku"
        Me.lblDaibikiShinadaiKingaku.Size = New System.Drawing.Size(70, 13)
        Me.lblDaibikiShinadaiKingaku.TabIndex = 1032
        Me.lblDaibikiShinadaiKingaku.Text = "代引金額:"
        Me.lblDaibikiShinadaiKingaku.Value = "代引金額:"
        '代引消費税金額（明細）
        Me.txtDaibikiShinashohizeiKingaku.AllowDrop = True
        Me.txtDaibikiShinashohizeiKingaku.AllowSpace = False
        Me.txtDaibikiShinashohizeiKingaku.BackColor = System.Drawing.Color.White
        Me.txtDaibikiShinashohizeiKingaku.BgColor = System.Drawing.Color.White
        Me.txtDaibikiShinashohizeiKingaku.CanCustomilze = True
        Me.txtDaibikiShinashohizeiKingaku.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaibikiShinashohizeiKingaku.Format = Nothing
        Me.txtDaibikiShinashohizeiKingaku.Group = Nothing
        Me.txtDaibikiShinashohizeiKingaku.GuideText = Nothing
        Me.txtDaibikiShinashohizeiKingaku.HighLightText = True
        Me.txtDaibikiShinashohizeiKingaku.IsRequired = False
        Me.txtDaibikiShinashohizeiKingaku.LinkLabelControl = Nothing
        Me.txtDaibikiShinashohizeiKingaku.Location = New System.Drawing.Point(287, 3858)
        Me.txtDaibikiShinashohizeiKingaku.MaxLength = 4
        Me.txtDaibikiShinashohizeiKingaku.Name = "txtDaibikiShinashohizeiKingaku"
        Me.txtDaibikiShinashohizeiKingaku.Size = New System.Drawing.Size(29, 19)
        Me.txtDaibikiShinashohizeiKingaku.TabIndex = 1038
        Me.txtDaibikiShinashohizeiKingaku.Tag = "9"
        Me.txtDaibikiShinashohizeiKingaku.Value = ""
        '代引消費税金額
        Me.lblDaibikiShinashohizeiKingaku.AutoSize = True
        Me.lblDaibikiShinashohizeiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaibikiShinashohizeiKingaku.Group = Nothing
        Me.lblDaibikiShinashohizeiKingaku.GuideText = Nothing
        Me.lblDaibikiShinashohizeiKingaku.Location = New System.Drawing.Point(172, 3860)
        Me.lblDaibikiShinashohizeiKingaku.Name = "lblDaibikiShinashohizeiKingaku"
        Me.lblDaibikiShinashohizeiKingaku.Size = New System.Drawing.Size(112, 13)
        Me.lblDaibikiShinashohizeiKingaku.TabIndex = 1029
        Me.lblDaibikiShinashohizeiKingaku.Text = "代引消費税金額:"
        Me.lblDaibikiShinashohizeiKingaku.Value = "代引消費税金額:"
        '項目見出し-列目
        Me.LabelEx325.AutoSize = True
        Me.LabelEx325.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx325.Group = Nothing
        Me.LabelEx325.GuideText = Nothing
        Me.LabelEx325.Location = New System.Drawing.Point(316, 3860)
        Me.LabelEx325.Name = "LabelEx325"
        Me.LabelEx325.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx325.TabIndex = 1026
        Me.LabelEx325.Text = "列目"
        Me.LabelEx325.Value = "列目"
        '項目見出し-列目
        Me.LabelEx326.AutoSize = True
        Me.LabelEx326.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx326.Group = Nothing
        Me.LabelEx326.GuideText = Nothing
        Me.LabelEx326.Location = New System.Drawing.Point(316, 3828)
        Me.LabelEx326.Name = "LabelEx326"
        Me.LabelEx326.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx326.TabIndex = 1028
        Me.LabelEx326.Text = "列目"
        Me.LabelEx326.Value = "列目"
        'Panel名称
        Me.Panel198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel198.Location = New System.Drawing.Point(30, 3851)
        Me.Panel198.Name = "Panel198"
        Me.Panel198.Size = New System.Drawing.Size(750, 1)
        Me.Panel198.TabIndex = 1022
        '集荷年月日（確定）プルダウンボタン
        Me.btnSyukaYmd.Assembly = ""
        Me.btnSyukaYmd.CanCustomilze = True
        Me.btnSyukaYmd.Group = Nothing
        Me.btnSyukaYmd.GuideText = Nothing
        Me.btnSyukaYmd.Location = New System.Drawing.Point(697, 3730)
        Me.btnSyukaYmd.Method = ""
        Me.btnSyukaYmd.Name = "btnSyukaYmd"
        Me.btnSyukaYmd.Parameter = ""
        Me.btnSyukaYmd.Size = New System.Drawing.Size(26, 20)
        Me.btnSyukaYmd.TabIndex = 1020
        Me.btnSyukaYmd.TabStop = False
        Me.btnSyukaYmd.Text = "▼"
        Me.btnSyukaYmd.UseVisualStyleBackColor = True
        Me.btnSyukaYmd.Value = Nothing
        '集荷時間帯区分
        Me.drpSyukaZonKbn.BackColor = System.Drawing.Color.White
        Me.drpSyukaZonKbn.BgColor = System.Drawing.Color.White
        Me.drpSyukaZonKbn.CanCustomilze = True
        Me.drpSyukaZonKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpSyukaZonKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpSyukaZonKbn.FormattingEnabled = True
        Me.drpSyukaZonKbn.Group = Nothing
        Me.drpSyukaZonKbn.GuideText = Nothing
        Me.drpSyukaZonKbn.IsRequired = False
        Me.drpSyukaZonKbn.KBN_NAME = "集荷時間帯区分"
        Me.drpSyukaZonKbn.Location = New System.Drawing.Point(624, 3762)
        Me.drpSyukaZonKbn.Name = "drpSyukaZonKbn"
        Me.drpSyukaZonKbn.Size = New System.Drawing.Size(150, 20)
        Me.drpSyukaZonKbn.TabIndex = 1019
        Me.drpSyukaZonKbn.Value = ""
        '集荷年月日
        Me.txtSyukaYmd.AllowDrop = True
        Me.txtSyukaYmd.AllowSpace = False
        Me.txtSyukaYmd.BackColor = System.Drawing.Color.White
        Me.txtSyukaYmd.BgColor = System.Drawing.Color.White
        Me.txtSyukaYmd.CanCustomilze = True
        Me.txtSyukaYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaYmd.Format = Nothing
        Me.txtSyukaYmd.Group = Nothing
        Me.txtSyukaYmd.GuideText = Nothing
        Me.txtSyukaYmd.HighLightText = True
        Me.txtSyukaYmd.IsRequired = False
        Me.txtSyukaYmd.LinkLabelControl = Nothing
        Me.txtSyukaYmd.Location = New System.Drawing.Point(287, 3730)
        Me.txtSyukaYmd.MaxLength = 4
        Me.txtSyukaYmd.Name = "txtSyukaYmd"
        Me.txtSyukaYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaYmd.TabIndex = 1013
        Me.txtSyukaYmd.Tag = "9"
        Me.txtSyukaYmd.Value = ""
        '集荷時間帯区分
        Me.txtSyukaZonKbn.AllowDrop = True
        Me.txtSyukaZonKbn.AllowSpace = False
        Me.txtSyukaZonKbn.BackColor = System.Drawing.Color.White
        Me.txtSyukaZonKbn.BgColor = System.Drawing.Color.White
        Me.txtSyukaZonKbn.CanCustomilze = True
        Me.txtSyukaZonKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaZonKbn.Format = Nothing
        Me.txtSyukaZonKbn.Group = Nothing
        Me.txtSyukaZonKbn.GuideText = Nothing
        Me.txtSyukaZonKbn.HighLightText = True
        Me.txtSyukaZonKbn.IsRequired = False
        Me.txtSyukaZonKbn.LinkLabelControl = Nothing
        Me.txtSyukaZonKbn.Location = New System.Drawing.Point(287, 3762)
        Me.txtSyukaZonKbn.MaxLength = 4
        Me.txtSyukaZonKbn.Name = "txtSyukaZonKbn"
    End Sub

End Class
