Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '
        'txtShohinBiko02Fix
        '
        Me.txtShohinBiko02Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko02Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko02Fix.CanCustomilze = True
        Me.txtShohinBiko02Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko02Fix.Format = Nothing
        Me.txtShohinBiko02Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko02Fix.GuideText = Nothing
        Me.txtShohinBiko02Fix.HighLightText = True
        Me.txtShohinBiko02Fix.IsRequired = False
        Me.txtShohinBiko02Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko02Fix.Location = New System.Drawing.Point(605, 5648)
        Me.txtShohinBiko02Fix.Multiline = True
        Me.txtShohinBiko02Fix.Name = "txtShohinBiko02Fix"
        Me.txtShohinBiko02Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko02Fix.TabIndex = 1424
        Me.txtShohinBiko02Fix.Value = ""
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
        Me.txtShohinBiko03.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko03.GuideText = Nothing
        Me.txtShohinBiko03.HighLightText = True
        Me.txtShohinBiko03.IsRequired = False
        Me.txtShohinBiko03.LinkLabelControl = Nothing
        Me.txtShohinBiko03.Location = New System.Drawing.Point(303, 5705)
        Me.txtShohinBiko03.MaxLength = 4
        Me.txtShohinBiko03.Name = "txtShohinBiko03"
        Me.txtShohinBiko03.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko03.TabIndex = 1427
        Me.txtShohinBiko03.Tag = "9"
        Me.txtShohinBiko03.Value = ""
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
        Me.txtShohinBiko04.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko04.GuideText = Nothing
        Me.txtShohinBiko04.HighLightText = True
        Me.txtShohinBiko04.IsRequired = False
        Me.txtShohinBiko04.LinkLabelControl = Nothing
        Me.txtShohinBiko04.Location = New System.Drawing.Point(303, 5760)
        Me.txtShohinBiko04.MaxLength = 4
        Me.txtShohinBiko04.Name = "txtShohinBiko04"
        Me.txtShohinBiko04.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko04.TabIndex = 1429
        Me.txtShohinBiko04.Tag = "9"
        Me.txtShohinBiko04.Value = ""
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
        Me.txtShohinBiko01.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko01.GuideText = Nothing
        Me.txtShohinBiko01.HighLightText = True
        Me.txtShohinBiko01.IsRequired = False
        Me.txtShohinBiko01.LinkLabelControl = Nothing
        Me.txtShohinBiko01.Location = New System.Drawing.Point(303, 5609)
        Me.txtShohinBiko01.MaxLength = 4
        Me.txtShohinBiko01.Name = "txtShohinBiko01"
        Me.txtShohinBiko01.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko01.TabIndex = 1430
        Me.txtShohinBiko01.Tag = "9"
        Me.txtShohinBiko01.Value = ""
        '
        'lblShohinBiko03
        '
        Me.lblShohinBiko03.AutoSize = True
        Me.lblShohinBiko03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko03.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinBiko03.GuideText = Nothing
        Me.lblShohinBiko03.Location = New System.Drawing.Point(153, 5707)
        Me.lblShohinBiko03.Name = "lblShohinBiko03"
        Me.lblShohinBiko03.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko03.TabIndex = 1422
        Me.lblShohinBiko03.Text = "商品備考０３ (明細):"
        Me.lblShohinBiko03.Value = "商品備考０３ (明細):"
        '
        'lblShohinBiko04
        '
        Me.lblShohinBiko04.AutoSize = True
        Me.lblShohinBiko04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko04.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinBiko04.GuideText = Nothing
        Me.lblShohinBiko04.Location = New System.Drawing.Point(153, 5762)
        Me.lblShohinBiko04.Name = "lblShohinBiko04"
        Me.lblShohinBiko04.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko04.TabIndex = 1420
        Me.lblShohinBiko04.Text = "商品備考０４ (明細):"
        Me.lblShohinBiko04.Value = "商品備考０４ (明細):"
        '
        'lblShohinBiko01
        '
        Me.lblShohinBiko01.AutoSize = True
        Me.lblShohinBiko01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko01.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinBiko01.GuideText = Nothing
        Me.lblShohinBiko01.Location = New System.Drawing.Point(153, 5612)
        Me.lblShohinBiko01.Name = "lblShohinBiko01"
        Me.lblShohinBiko01.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko01.TabIndex = 1421
        Me.lblShohinBiko01.Text = "商品備考０１ (明細):"
        Me.lblShohinBiko01.Value = "商品備考０１ (明細):"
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
        Me.txtShohinBiko02.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko02.GuideText = Nothing
        Me.txtShohinBiko02.HighLightText = True
        Me.txtShohinBiko02.IsRequired = False
        Me.txtShohinBiko02.LinkLabelControl = Nothing
        Me.txtShohinBiko02.Location = New System.Drawing.Point(303, 5658)
        Me.txtShohinBiko02.MaxLength = 4
        Me.txtShohinBiko02.Name = "txtShohinBiko02"
        Me.txtShohinBiko02.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko02.TabIndex = 1428
        Me.txtShohinBiko02.Tag = "9"
        Me.txtShohinBiko02.Value = ""
        '
        'lblShohinBiko02
        '
        Me.lblShohinBiko02.AutoSize = True
        Me.lblShohinBiko02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko02.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinBiko02.GuideText = Nothing
        Me.lblShohinBiko02.Location = New System.Drawing.Point(153, 5660)
        Me.lblShohinBiko02.Name = "lblShohinBiko02"
        Me.lblShohinBiko02.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko02.TabIndex = 1419
        Me.lblShohinBiko02.Text = "商品備考０２ (明細):"
        Me.lblShohinBiko02.Value = "商品備考０２ (明細):"
        '
        'LabelEx473
        '
        Me.LabelEx473.AutoSize = True
        Me.LabelEx473.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx473.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx473.GuideText = Nothing
        Me.LabelEx473.Location = New System.Drawing.Point(332, 5762)
        Me.LabelEx473.Name = "LabelEx473"
        Me.LabelEx473.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx473.TabIndex = 1417
        Me.LabelEx473.Text = "列目"
        Me.LabelEx473.Value = "列目"
        '
        'LabelEx474
        '
        Me.LabelEx474.AutoSize = True
        Me.LabelEx474.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx474.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx474.GuideText = Nothing
        Me.LabelEx474.Location = New System.Drawing.Point(332, 5664)
        Me.LabelEx474.Name = "LabelEx474"
        Me.LabelEx474.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx474.TabIndex = 1416
        Me.LabelEx474.Text = "列目"
        Me.LabelEx474.Value = "列目"
        '
        'LabelEx475
        '
        Me.LabelEx475.AutoSize = True
        Me.LabelEx475.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx475.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx475.GuideText = Nothing
        Me.LabelEx475.Location = New System.Drawing.Point(332, 5612)
        Me.LabelEx475.Name = "LabelEx475"
        Me.LabelEx475.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx475.TabIndex = 1415
        Me.LabelEx475.Text = "列目"
        Me.LabelEx475.Value = "列目"
        '
        'LabelEx477
        '
        Me.LabelEx477.AutoSize = True
        Me.LabelEx477.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx477.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx477.GuideText = Nothing
        Me.LabelEx477.Location = New System.Drawing.Point(332, 5708)
        Me.LabelEx477.Name = "LabelEx477"
        Me.LabelEx477.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx477.TabIndex = 1418
        Me.LabelEx477.Text = "列目"
        Me.LabelEx477.Value = "列目"
        '
        'txtShohinKingakuFix
        '
        Me.txtShohinKingakuFix.AllowSpace = False
        Me.txtShohinKingakuFix.BackColor = System.Drawing.Color.White
        Me.txtShohinKingakuFix.BgColor = System.Drawing.Color.White
        Me.txtShohinKingakuFix.CanCustomilze = True
        Me.txtShohinKingakuFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinKingakuFix.Format = Nothing
        Me.txtShohinKingakuFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinKingakuFix.GuideText = Nothing
        Me.txtShohinKingakuFix.HighLightText = True
        Me.txtShohinKingakuFix.IsRequired = False
        Me.txtShohinKingakuFix.LinkLabelControl = Nothing
        Me.txtShohinKingakuFix.Location = New System.Drawing.Point(606, 5566)
        Me.txtShohinKingakuFix.Name = "txtShohinKingakuFix"
        Me.txtShohinKingakuFix.Size = New System.Drawing.Size(60, 19)
        Me.txtShohinKingakuFix.TabIndex = 1406
        Me.txtShohinKingakuFix.Value = ""
        '
        'txtShohinJyuryoFix
        '
        Me.txtShohinJyuryoFix.AllowSpace = False
        Me.txtShohinJyuryoFix.BackColor = System.Drawing.Color.White
        Me.txtShohinJyuryoFix.BgColor = System.Drawing.Color.White
        Me.txtShohinJyuryoFix.CanCustomilze = True
        Me.txtShohinJyuryoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinJyuryoFix.Format = Nothing
        Me.txtShohinJyuryoFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinJyuryoFix.GuideText = Nothing
        Me.txtShohinJyuryoFix.HighLightText = True
        Me.txtShohinJyuryoFix.IsRequired = False
        Me.txtShohinJyuryoFix.LinkLabelControl = Nothing
        Me.txtShohinJyuryoFix.Location = New System.Drawing.Point(606, 5468)
        Me.txtShohinJyuryoFix.Name = "txtShohinJyuryoFix"
        Me.txtShohinJyuryoFix.Size = New System.Drawing.Size(60, 19)
        Me.txtShohinJyuryoFix.TabIndex = 1405
        Me.txtShohinJyuryoFix.Value = ""
        '
        'txtShohinTankaFix
        '
        Me.txtShohinTankaFix.AllowSpace = False
        Me.txtShohinTankaFix.BackColor = System.Drawing.Color.White
        Me.txtShohinTankaFix.BgColor = System.Drawing.Color.White
        Me.txtShohinTankaFix.CanCustomilze = True
        Me.txtShohinTankaFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinTankaFix.Format = Nothing
        Me.txtShohinTankaFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinTankaFix.GuideText = Nothing
        Me.txtShohinTankaFix.HighLightText = True
        Me.txtShohinTankaFix.IsRequired = False
        Me.txtShohinTankaFix.LinkLabelControl = Nothing
        Me.txtShohinTankaFix.Location = New System.Drawing.Point(606, 5501)
        Me.txtShohinTankaFix.Name = "txtShohinTankaFix"
        Me.txtShohinTankaFix.Size = New System.Drawing.Size(60, 19)
        Me.txtShohinTankaFix.TabIndex = 1403
        Me.txtShohinTankaFix.Value = ""
        '
        'txtShohinSuryoFix
        '
        Me.txtShohinSuryoFix.AllowSpace = False
        Me.txtShohinSuryoFix.BackColor = System.Drawing.Color.White
        Me.txtShohinSuryoFix.BgColor = System.Drawing.Color.White
        Me.txtShohinSuryoFix.CanCustomilze = True
        Me.txtShohinSuryoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinSuryoFix.Format = Nothing
        Me.txtShohinSuryoFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinSuryoFix.GuideText = Nothing
        Me.txtShohinSuryoFix.HighLightText = True
        Me.txtShohinSuryoFix.IsRequired = False
        Me.txtShohinSuryoFix.LinkLabelControl = Nothing
        Me.txtShohinSuryoFix.Location = New System.Drawing.Point(606, 5435)
        Me.txtShohinSuryoFix.Name = "txtShohinSuryoFix"
        Me.txtShohinSuryoFix.Size = New System.Drawing.Size(60, 19)
        Me.txtShohinSuryoFix.TabIndex = 1404
        Me.txtShohinSuryoFix.Value = ""
        '
        'txtShohinKingaku
        '
        Me.txtShohinKingaku.AllowDrop = True
        Me.txtShohinKingaku.AllowSpace = False
        Me.txtShohinKingaku.BackColor = System.Drawing.Color.White
        Me.txtShohinKingaku.BgColor = System.Drawing.Color.White
        Me.txtShohinKingaku.CanCustomilze = True
        Me.txtShohinKingaku.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinKingaku.Format = Nothing
        Me.txtShohinKingaku.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinKingaku.GuideText = Nothing
        Me.txtShohinKingaku.HighLightText = True
        Me.txtShohinKingaku.IsRequired = False
        Me.txtShohinKingaku.LinkLabelControl = Nothing
        Me.txtShohinKingaku.Location = New System.Drawing.Point(303, 5566)
        Me.txtShohinKingaku.MaxLength = 4
        Me.txtShohinKingaku.Name = "txtShohinKingaku"
        Me.txtShohinKingaku.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinKingaku.TabIndex = 1409
        Me.txtShohinKingaku.Tag = "9"
        Me.txtShohinKingaku.Value = ""
        '
        'txtShohinJyuryo
        '
        Me.txtShohinJyuryo.AllowDrop = True
        Me.txtShohinJyuryo.AllowSpace = False
        Me.txtShohinJyuryo.BackColor = System.Drawing.Color.White
        Me.txtShohinJyuryo.BgColor = System.Drawing.Color.White
        Me.txtShohinJyuryo.CanCustomilze = True
        Me.txtShohinJyuryo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinJyuryo.Format = Nothing
        Me.txtShohinJyuryo.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinJyuryo.GuideText = Nothing
        Me.txtShohinJyuryo.HighLightText = True
        Me.txtShohinJyuryo.IsRequired = False
        Me.txtShohinJyuryo.LinkLabelControl = Nothing
        Me.txtShohinJyuryo.Location = New System.Drawing.Point(303, 5468)
        Me.txtShohinJyuryo.MaxLength = 4
        Me.txtShohinJyuryo.Name = "txtShohinJyuryo"
        Me.txtShohinJyuryo.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinJyuryo.TabIndex = 1410
        Me.txtShohinJyuryo.Tag = "9"
        Me.txtShohinJyuryo.Value = ""
        '
        'txtShohinTanka
        '
        Me.txtShohinTanka.AllowDrop = True
        Me.txtShohinTanka.AllowSpace = False
        Me.txtShohinTanka.BackColor = System.Drawing.Color.White
        Me.txtShohinTanka.BgColor = System.Drawing.Color.White
        Me.txtShohinTanka.CanCustomilze = True
        Me.txtShohinTanka.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinTanka.Format = Nothing
        Me.txtShohinTanka.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinTanka.GuideText = Nothing
        Me.txtShohinTanka.HighLightText = True
        Me.txtShohinTanka.IsRequired = False
        Me.txtShohinTanka.LinkLabelControl = Nothing
        Me.txtShohinTanka.Location = New System.Drawing.Point(303, 5501)
        Me.txtShohinTanka.MaxLength = 4
        Me.txtShohinTanka.Name = "txtShohinTanka"
        Me.txtShohinTanka.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinTanka.TabIndex = 1408
        Me.txtShohinTanka.Tag = "9"
        Me.txtShohinTanka.Value = ""
        '
        'txtShohinSuryo
        '
        Me.txtShohinSuryo.AllowDrop = True
        Me.txtShohinSuryo.AllowSpace = False
        Me.txtShohinSuryo.BackColor = System.Drawing.Color.White
        Me.txtShohinSuryo.BgColor = System.Drawing.Color.White
        Me.txtShohinSuryo.CanCustomilze = True
        Me.txtShohinSuryo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinSuryo.Format = Nothing
        Me.txtShohinSuryo.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinSuryo.GuideText = Nothing
        Me.txtShohinSuryo.HighLightText = True
        Me.txtShohinSuryo.IsRequired = False
        Me.txtShohinSuryo.LinkLabelControl = Nothing
        Me.txtShohinSuryo.Location = New System.Drawing.Point(303, 5435)
        Me.txtShohinSuryo.MaxLength = 4
        Me.txtShohinSuryo.Name = "txtShohinSuryo"
        Me.txtShohinSuryo.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinSuryo.TabIndex = 1407
        Me.txtShohinSuryo.Tag = "9"
        Me.txtShohinSuryo.Value = ""
        '
        'lblShohinKingaku
        '
        Me.lblShohinKingaku.AutoSize = True
        Me.lblShohinKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinKingaku.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinKingaku.GuideText = Nothing
        Me.lblShohinKingaku.Location = New System.Drawing.Point(209, 5568)
        Me.lblShohinKingaku.Name = "lblShohinKingaku"
        Me.lblShohinKingaku.Size = New System.Drawing.Size(91, 13)
        Me.lblShohinKingaku.TabIndex = 1400
        Me.lblShohinKingaku.Text = "金額 (明細):"
        Me.lblShohinKingaku.Value = "金額 (明細):"
        '
        'lblShohinJyuryo
        '
        Me.lblShohinJyuryo.AutoSize = True
        Me.lblShohinJyuryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinJyuryo.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinJyuryo.GuideText = Nothing
        Me.lblShohinJyuryo.Location = New System.Drawing.Point(167, 5470)
        Me.lblShohinJyuryo.Name = "lblShohinJyuryo"
        Me.lblShohinJyuryo.Size = New System.Drawing.Size(133, 13)
        Me.lblShohinJyuryo.TabIndex = 1401
        Me.lblShohinJyuryo.Text = "重量（ｇ） (明細):"
        Me.lblShohinJyuryo.Value = "重量（ｇ） (明細):"
        '
        'lblShohinTanka
        '
        Me.lblShohinTanka.AutoSize = True
        Me.lblShohinTanka.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinTanka.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinTanka.GuideText = Nothing
        Me.lblShohinTanka.Location = New System.Drawing.Point(209, 5503)
        Me.lblShohinTanka.Name = "lblShohinTanka"
        Me.lblShohinTanka.Size = New System.Drawing.Size(91, 13)
        Me.lblShohinTanka.TabIndex = 1402
        Me.lblShohinTanka.Text = "単価 (明細):"
        Me.lblShohinTanka.Value = "単価 (明細):"
        '
        'lblShohinSuryo
        '
        Me.lblShohinSuryo.AutoSize = True
        Me.lblShohinSuryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinSuryo.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinSuryo.GuideText = Nothing
        Me.lblShohinSuryo.Location = New System.Drawing.Point(209, 5437)
        Me.lblShohinSuryo.Name = "lblShohinSuryo"
        Me.lblShohinSuryo.Size = New System.Drawing.Size(91, 13)
        Me.lblShohinSuryo.TabIndex = 1399
        Me.lblShohinSuryo.Text = "個数 (明細):"
        Me.lblShohinSuryo.Value = "個数 (明細):"
        '
        'LabelEx462
        '
        Me.LabelEx462.AutoSize = True
        Me.LabelEx462.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx462.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx462.GuideText = Nothing
        Me.LabelEx462.Location = New System.Drawing.Point(332, 5569)
        Me.LabelEx462.Name = "LabelEx462"
        Me.LabelEx462.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx462.TabIndex = 1396
        Me.LabelEx462.Text = "列目"
        Me.LabelEx462.Value = "列目"
        '
        'LabelEx466
        '
        Me.LabelEx466.AutoSize = True
        Me.LabelEx466.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx466.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx466.GuideText = Nothing
        Me.LabelEx466.Location = New System.Drawing.Point(332, 5471)
        Me.LabelEx466.Name = "LabelEx466"
        Me.LabelEx466.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx466.TabIndex = 1395
        Me.LabelEx466.Text = "列目"
        Me.LabelEx466.Value = "列目"
        '
        'LabelEx467
        '
        Me.LabelEx467.AutoSize = True
        Me.LabelEx467.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx467.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx467.GuideText = Nothing
        Me.LabelEx467.Location = New System.Drawing.Point(332, 5504)
        Me.LabelEx467.Name = "LabelEx467"
        Me.LabelEx467.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx467.TabIndex = 1398
        Me.LabelEx467.Text = "列目"
        Me.LabelEx467.Value = "列目"
        '
        'LabelEx468
        '
        Me.LabelEx468.AutoSize = True
        Me.LabelEx468.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx468.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx468.GuideText = Nothing
        Me.LabelEx468.Location = New System.Drawing.Point(332, 5438)
        Me.LabelEx468.Name = "LabelEx468"
        Me.LabelEx468.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx468.TabIndex = 1397
        Me.LabelEx468.Text = "列目"
        Me.LabelEx468.Value = "列目"
        '
        'txtShohinNmFix
        '
        Me.txtShohinNmFix.AllowSpace = False
        Me.txtShohinNmFix.BackColor = System.Drawing.Color.White
        Me.txtShohinNmFix.BgColor = System.Drawing.Color.White
        Me.txtShohinNmFix.CanCustomilze = True
        Me.txtShohinNmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinNmFix.Format = Nothing
        Me.txtShohinNmFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinNmFix.GuideText = Nothing
        Me.txtShohinNmFix.HighLightText = True
        Me.txtShohinNmFix.IsRequired = False
        Me.txtShohinNmFix.LinkLabelControl = Nothing
        Me.txtShohinNmFix.Location = New System.Drawing.Point(606, 5384)
        Me.txtShohinNmFix.Multiline = True
        Me.txtShohinNmFix.Name = "txtShohinNmFix"
        Me.txtShohinNmFix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinNmFix.TabIndex = 1388
        Me.txtShohinNmFix.Value = ""
        '
        'txtShohinNm
        '
        Me.txtShohinNm.AllowDrop = True
        Me.txtShohinNm.AllowSpace = False
        Me.txtShohinNm.BackColor = System.Drawing.Color.White
        Me.txtShohinNm.BgColor = System.Drawing.Color.White
        Me.txtShohinNm.CanCustomilze = True
        Me.txtShohinNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinNm.Format = Nothing
        Me.txtShohinNm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinNm.GuideText = Nothing
        Me.txtShohinNm.HighLightText = True
        Me.txtShohinNm.IsRequired = False
        Me.txtShohinNm.LinkLabelControl = Nothing
        Me.txtShohinNm.Location = New System.Drawing.Point(303, 5394)
        Me.txtShohinNm.MaxLength = 4
        Me.txtShohinNm.Name = "txtShohinNm"
        Me.txtShohinNm.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinNm.TabIndex = 1389
        Me.txtShohinNm.Tag = "9"
        Me.txtShohinNm.Value = ""
        '
        'lblShohinNm
        '
        Me.lblShohinNm.AutoSize = True
        Me.lblShohinNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinNm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinNm.GuideText = Nothing
        Me.lblShohinNm.Location = New System.Drawing.Point(209, 5397)
        Me.lblShohinNm.Name = "lblShohinNm"
        Me.lblShohinNm.Size = New System.Drawing.Size(91, 13)
        Me.lblShohinNm.TabIndex = 1386
        Me.lblShohinNm.Text = "品名 (明細):"
        Me.lblShohinNm.Value = "品名 (明細):"
        '
        'LabelEx458
        '
        Me.LabelEx458.AutoSize = True
        Me.LabelEx458.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx458.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx458.GuideText = Nothing
        Me.LabelEx458.Location = New System.Drawing.Point(332, 5397)
        Me.LabelEx458.Name = "LabelEx458"
        Me.LabelEx458.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx458.TabIndex = 1385
        Me.LabelEx458.Text = "列目"
        Me.LabelEx458.Value = "列目"
        '
        'txtShohinCdFix
        '
        Me.txtShohinCdFix.AllowSpace = False
        Me.txtShohinCdFix.BackColor = System.Drawing.Color.White
        Me.txtShohinCdFix.BgColor = System.Drawing.Color.White
        Me.txtShohinCdFix.CanCustomilze = True
        Me.txtShohinCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinCdFix.Format = Nothing
        Me.txtShohinCdFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinCdFix.GuideText = Nothing
        Me.txtShohinCdFix.HighLightText = True
        Me.txtShohinCdFix.IsRequired = False
        Me.txtShohinCdFix.LinkLabelControl = Nothing
        Me.txtShohinCdFix.Location = New System.Drawing.Point(606, 5352)
        Me.txtShohinCdFix.Name = "txtShohinCdFix"
        Me.txtShohinCdFix.Size = New System.Drawing.Size(124, 19)
        Me.txtShohinCdFix.TabIndex = 1370
        Me.txtShohinCdFix.Value = ""
        '
        'txtShohinCd
        '
        Me.txtShohinCd.AllowDrop = True
        Me.txtShohinCd.AllowSpace = False
        Me.txtShohinCd.BackColor = System.Drawing.Color.White
        Me.txtShohinCd.BgColor = System.Drawing.Color.White
        Me.txtShohinCd.CanCustomilze = True
        Me.txtShohinCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinCd.Format = Nothing
        Me.txtShohinCd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinCd.GuideText = Nothing
        Me.txtShohinCd.HighLightText = True
        Me.txtShohinCd.IsRequired = False
        Me.txtShohinCd.LinkLabelControl = Nothing
        Me.txtShohinCd.Location = New System.Drawing.Point(303, 5352)
        Me.txtShohinCd.MaxLength = 4
        Me.txtShohinCd.Name = "txtShohinCd"
        Me.txtShohinCd.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinCd.TabIndex = 1379
        Me.txtShohinCd.Tag = "9"
        Me.txtShohinCd.Value = ""
        '
        'lblShohinCd
        '
        Me.lblShohinCd.AutoSize = True
        Me.lblShohinCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinCd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinCd.GuideText = Nothing
        Me.lblShohinCd.Location = New System.Drawing.Point(181, 5354)
        Me.lblShohinCd.Name = "lblShohinCd"
        Me.lblShohinCd.Size = New System.Drawing.Size(119, 13)
        Me.lblShohinCd.TabIndex = 1360
        Me.lblShohinCd.Text = "商品番号 (明細):"
        Me.lblShohinCd.Value = "商品番号 (明細):"
        '
        'LabelEx464
        '
        Me.LabelEx464.AutoSize = True
        Me.LabelEx464.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx464.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx464.GuideText = Nothing
        Me.LabelEx464.Location = New System.Drawing.Point(332, 5355)
        Me.LabelEx464.Name = "LabelEx464"
        Me.LabelEx464.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx464.TabIndex = 1354
        Me.LabelEx464.Text = "列目"

    End Sub

End Class
