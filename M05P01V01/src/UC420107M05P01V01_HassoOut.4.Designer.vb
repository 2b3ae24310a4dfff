Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    '''<summary>
    '''Windows フォーム デザイナで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Panel245
        '
        Me.Panel245.Name = "Panel245"
        Me.Panel245.Size = New System.Drawing.Size(750, 1)
        Me.Panel245.TabIndex = 1254
        '
        'Panel249
        '
        Me.Panel249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel249.Location = New System.Drawing.Point(12, 5020)
        Me.Panel249.Name = "Panel249"
        Me.Panel249.Size = New System.Drawing.Size(750, 1)
        Me.Panel249.TabIndex = 1212
        '
        'Panel251
        '
        Me.Panel251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel251.Location = New System.Drawing.Point(12, 4988)
        Me.Panel251.Name = "Panel251"
        Me.Panel251.Size = New System.Drawing.Size(750, 1)
        Me.Panel251.TabIndex = 1210
        '
        'Panel252
        '
        Me.Panel252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel252.Location = New System.Drawing.Point(12, 4956)
        Me.Panel252.Name = "Panel252"
        Me.Panel252.Size = New System.Drawing.Size(750, 1)
        Me.Panel252.TabIndex = 1213
        '
        'Panel254
        '
        Me.Panel254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel254.Location = New System.Drawing.Point(14, 4860)
        Me.Panel254.Name = "Panel254"
        Me.Panel254.Size = New System.Drawing.Size(750, 1)
        Me.Panel254.TabIndex = 1215
        '
        'Panel255
        '
        Me.Panel255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel255.Location = New System.Drawing.Point(13, 4892)
        Me.Panel255.Name = "Panel255"
        Me.Panel255.Size = New System.Drawing.Size(750, 1)
        Me.Panel255.TabIndex = 1214
        '
        'Panel260
        '
        Me.Panel260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel260.Location = New System.Drawing.Point(13, 5284)
        Me.Panel260.Name = "Panel260"
        Me.Panel260.Size = New System.Drawing.Size(750, 1)
        Me.Panel260.TabIndex = 1276
        '
        'Panel261
        '
        Me.Panel261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel261.Location = New System.Drawing.Point(12, 5150)
        Me.Panel261.Name = "Panel261"
        Me.Panel261.Size = New System.Drawing.Size(750, 1)
        Me.Panel261.TabIndex = 1277
        '
        'Panel262
        '
        Me.Panel262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel262.Location = New System.Drawing.Point(13, 5182)
        Me.Panel262.Name = "Panel262"
        Me.Panel262.Size = New System.Drawing.Size(750, 1)
        Me.Panel262.TabIndex = 1274
        '
        'Panel263
        '
        Me.Panel263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel263.Location = New System.Drawing.Point(12, 5118)
        Me.Panel263.Name = "Panel263"
        Me.Panel263.Size = New System.Drawing.Size(750, 1)
        Me.Panel263.TabIndex = 1275
        '
        'Panel265
        '
        Me.Panel265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel265.Location = New System.Drawing.Point(12, 5086)
        Me.Panel265.Name = "Panel265"
        Me.Panel265.Size = New System.Drawing.Size(750, 1)
        Me.Panel265.TabIndex = 1281
        '
        'Panel266
        '
        Me.Panel266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel266.Location = New System.Drawing.Point(14, 5313)
        Me.Panel266.Name = "Panel266"
        Me.Panel266.Size = New System.Drawing.Size(750, 1)
        Me.Panel266.TabIndex = 1278
        '
        'Panel267
        '
        Me.Panel267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel267.Location = New System.Drawing.Point(12, 5054)
        Me.Panel267.Name = "Panel267"
        Me.Panel267.Size = New System.Drawing.Size(750, 1)
        Me.Panel267.TabIndex = 1279
        '
        'Panel269
        '
        Me.Panel269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel269.Location = New System.Drawing.Point(13, 5345)
        Me.Panel269.Name = "Panel269"
        Me.Panel269.Size = New System.Drawing.Size(750, 1)
        Me.Panel269.TabIndex = 1342
        '
        'Panel276
        '
        Me.Panel276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel276.Location = New System.Drawing.Point(13, 5377)
        Me.Panel276.Name = "Panel276"
        Me.Panel276.Size = New System.Drawing.Size(750, 1)
        Me.Panel276.TabIndex = 1344
        '
        'Panel280
        '
        Me.Panel280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel280.Location = New System.Drawing.Point(14, 5744)
        Me.Panel280.Name = "Panel280"
        Me.Panel280.Size = New System.Drawing.Size(750, 1)
        Me.Panel280.TabIndex = 1413
        '
        'Panel282
        '
        Me.Panel282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel282.Location = New System.Drawing.Point(14, 5641)
        Me.Panel282.Name = "Panel282"
        Me.Panel282.Size = New System.Drawing.Size(750, 1)
        Me.Panel282.TabIndex = 1411
        '
        'Panel283
        '
        Me.Panel283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel283.Location = New System.Drawing.Point(14, 5692)
        Me.Panel283.Name = "Panel283"
        Me.Panel283.Size = New System.Drawing.Size(750, 1)
        Me.Panel283.TabIndex = 1414
        '
        'Panel284
        '
        Me.Panel284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel284.Location = New System.Drawing.Point(15, 5428)
        Me.Panel284.Name = "Panel284"
        Me.Panel284.Size = New System.Drawing.Size(750, 1)
        Me.Panel284.TabIndex = 1391
        '
        'Panel285
        '
        Me.Panel285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel285.Location = New System.Drawing.Point(15, 5592)
        Me.Panel285.Name = "Panel285"
        Me.Panel285.Size = New System.Drawing.Size(750, 1)
        Me.Panel285.TabIndex = 1390
        '
        'Panel286
        '
        Me.Panel286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel286.Location = New System.Drawing.Point(15, 5494)
        Me.Panel286.Name = "Panel286"
        Me.Panel286.Size = New System.Drawing.Size(750, 1)
        Me.Panel286.TabIndex = 1394
        '
        'Panel287
        '
        Me.Panel287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel287.Location = New System.Drawing.Point(15, 5526)
        Me.Panel287.Name = "Panel287"
        Me.Panel287.Size = New System.Drawing.Size(750, 1)
        Me.Panel287.TabIndex = 1393
        '
        'Panel288
        '
        Me.Panel288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel288.Location = New System.Drawing.Point(15, 5461)
        Me.Panel288.Name = "Panel288"
        Me.Panel288.Size = New System.Drawing.Size(750, 1)
        Me.Panel288.TabIndex = 1392
        '
        'Panel289
        '
        Me.Panel289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel289.Location = New System.Drawing.Point(13, 5998)
        Me.Panel289.Name = "Panel289"
        Me.Panel289.Size = New System.Drawing.Size(750, 1)
        Me.Panel289.TabIndex = 1434
        '
        'Panel290
        '
        Me.Panel290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel290.Location = New System.Drawing.Point(13, 6051)
        Me.Panel290.Name = "Panel290"
        Me.Panel290.Size = New System.Drawing.Size(750, 1)
        Me.Panel290.TabIndex = 1433
        '
        'Panel291
        '
        Me.Panel291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel291.Location = New System.Drawing.Point(13, 5898)
        Me.Panel291.Name = "Panel291"
        Me.Panel291.Size = New System.Drawing.Size(750, 1)
        Me.Panel291.TabIndex = 1431
        '
        'Panel292
        '
        Me.Panel292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel292.Location = New System.Drawing.Point(14, 5794)
        Me.Panel292.Name = "Panel292"
        Me.Panel292.Size = New System.Drawing.Size(750, 1)
        Me.Panel292.TabIndex = 1432
        '
        'Panel293
        '
        Me.Panel293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel293.Location = New System.Drawing.Point(13, 5947)
        Me.Panel293.Name = "Panel293"
        Me.Panel293.Size = New System.Drawing.Size(750, 1)
        Me.Panel293.TabIndex = 1435
        '
        'Panel294
        '
        Me.Panel294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel294.Location = New System.Drawing.Point(13, 5845)
        Me.Panel294.Name = "Panel294"
        Me.Panel294.Size = New System.Drawing.Size(750, 1)
        Me.Panel294.TabIndex = 1436
        '
        'txtShohinBiko08Fix
        '
        Me.txtShohinBiko08Fix.AllowSpace = False
        Me.txtShohinBiko08Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko08Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko08Fix.CanCustomilze = True
        Me.txtShohinBiko08Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko08Fix.Format = Nothing
        Me.txtShohinBiko08Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko08Fix.GuideText = Nothing
        Me.txtShohinBiko08Fix.HighLightText = True
        Me.txtShohinBiko08Fix.IsRequired = False
        Me.txtShohinBiko08Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko08Fix.Location = New System.Drawing.Point(606, 5954)
        Me.txtShohinBiko08Fix.Multiline = True
        Me.txtShohinBiko08Fix.Name = "txtShohinBiko08Fix"
        Me.txtShohinBiko08Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko08Fix.TabIndex = 1449
        Me.txtShohinBiko08Fix.Value = ""
        '
        'txtShohinBiko09Fix
        '
        Me.txtShohinBiko09Fix.AllowSpace = False
        Me.txtShohinBiko09Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko09Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko09Fix.CanCustomilze = True
        Me.txtShohinBiko09Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko09Fix.Format = Nothing
        Me.txtShohinBiko09Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko09Fix.GuideText = Nothing
        Me.txtShohinBiko09Fix.HighLightText = True
        Me.txtShohinBiko09Fix.IsRequired = False
        Me.txtShohinBiko09Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko09Fix.Location = New System.Drawing.Point(606, 6005)
        Me.txtShohinBiko09Fix.Multiline = True
        Me.txtShohinBiko09Fix.Name = "txtShohinBiko09Fix"
        Me.txtShohinBiko09Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko09Fix.TabIndex = 1453
        Me.txtShohinBiko09Fix.Value = ""
        '
        'txtShohinBiko06Fix
        '
        Me.txtShohinBiko06Fix.AllowSpace = False
        Me.txtShohinBiko06Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko06Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko06Fix.CanCustomilze = True
        Me.txtShohinBiko06Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko06Fix.Format = Nothing
        Me.txtShohinBiko06Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko06Fix.GuideText = Nothing
        Me.txtShohinBiko06Fix.HighLightText = True
        Me.txtShohinBiko06Fix.IsRequired = False
        Me.txtShohinBiko06Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko06Fix.Location = New System.Drawing.Point(606, 5854)
        Me.txtShohinBiko06Fix.Multiline = True
        Me.txtShohinBiko06Fix.Name = "txtShohinBiko06Fix"
        Me.txtShohinBiko06Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko06Fix.TabIndex = 1454
        Me.txtShohinBiko06Fix.Value = ""
        '
        'txtShohinBiko10Fix
        '
        Me.txtShohinBiko10Fix.AllowSpace = False
        Me.txtShohinBiko10Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko10Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko10Fix.CanCustomilze = True
        Me.txtShohinBiko10Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko10Fix.Format = Nothing
        Me.txtShohinBiko10Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko10Fix.GuideText = Nothing
        Me.txtShohinBiko10Fix.HighLightText = True
        Me.txtShohinBiko10Fix.IsRequired = False
        Me.txtShohinBiko10Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko10Fix.Location = New System.Drawing.Point(606, 6058)
        Me.txtShohinBiko10Fix.Multiline = True
        Me.txtShohinBiko10Fix.Name = "txtShohinBiko10Fix"
        Me.txtShohinBiko10Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko10Fix.TabIndex = 1450
        Me.txtShohinBiko10Fix.Value = ""
        '
        'txtShohinBiko05Fix
        '
        Me.txtShohinBiko05Fix.AllowSpace = False
        Me.txtShohinBiko05Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko05Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko05Fix.CanCustomilze = True
        Me.txtShohinBiko05Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko05Fix.Format = Nothing
        Me.txtShohinBiko05Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko05Fix.GuideText = Nothing
        Me.txtShohinBiko05Fix.HighLightText = True
        Me.txtShohinBiko05Fix.IsRequired = False
        Me.txtShohinBiko05Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko05Fix.Location = New System.Drawing.Point(606, 5801)
        Me.txtShohinBiko05Fix.Multiline = True
        Me.txtShohinBiko05Fix.Name = "txtShohinBiko05Fix"
        Me.txtShohinBiko05Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko05Fix.TabIndex = 1451
        Me.txtShohinBiko05Fix.Value = ""
        '
        'txtShohinBiko07Fix
        '
        Me.txtShohinBiko07Fix.AllowSpace = False
        Me.txtShohinBiko07Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko07Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko07Fix.CanCustomilze = True
        Me.txtShohinBiko07Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko07Fix.Format = Nothing
        Me.txtShohinBiko07Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko07Fix.GuideText = Nothing
        Me.txtShohinBiko07Fix.HighLightText = True
        Me.txtShohinBiko07Fix.IsRequired = False
        Me.txtShohinBiko07Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko07Fix.Location = New System.Drawing.Point(606, 5905)
        Me.txtShohinBiko07Fix.Multiline = True
        Me.txtShohinBiko07Fix.Name = "txtShohinBiko07Fix"
        Me.txtShohinBiko07Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko07Fix.TabIndex = 1452
        Me.txtShohinBiko07Fix.Value = ""
        '
        'txtShohinBiko08
        '
        Me.txtShohinBiko08.AllowDrop = True
        Me.txtShohinBiko08.AllowSpace = False
        Me.txtShohinBiko08.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko08.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko08.CanCustomilze = True
        Me.txtShohinBiko08.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko08.Format = Nothing
        Me.txtShohinBiko08.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko08.GuideText = Nothing
        Me.txtShohinBiko08.HighLightText = True
        Me.txtShohinBiko08.IsRequired = False
        Me.txtShohinBiko08.LinkLabelControl = Nothing
        Me.txtShohinBiko08.Location = New System.Drawing.Point(303, 5964)
        Me.txtShohinBiko08.MaxLength = 4
        Me.txtShohinBiko08.Name = "txtShohinBiko08"
        Me.txtShohinBiko08.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko08.TabIndex = 1455
        Me.txtShohinBiko08.Tag = "9"
        Me.txtShohinBiko08.Value = ""
        '
        'txtShohinBiko09
        '
        Me.txtShohinBiko09.AllowDrop = True
        Me.txtShohinBiko09.AllowSpace = False
        Me.txtShohinBiko09.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko09.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko09.CanCustomilze = True
        Me.txtShohinBiko09.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko09.Format = Nothing
        Me.txtShohinBiko09.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko09.GuideText = Nothing
        Me.txtShohinBiko09.HighLightText = True
        Me.txtShohinBiko09.IsRequired = False
        Me.txtShohinBiko09.LinkLabelControl = Nothing
        Me.txtShohinBiko09.Location = New System.Drawing.Point(303, 6015)
        Me.txtShohinBiko09.MaxLength = 4
        Me.txtShohinBiko09.Name = "txtShohinBiko09"
        Me.txtShohinBiko09.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko09.TabIndex = 1459
        Me.txtShohinBiko09.Tag = "9"
        Me.txtShohinBiko09.Value = ""
        '
        'txtShohinBiko06
        '
        Me.txtShohinBiko06.AllowDrop = True
        Me.txtShohinBiko06.AllowSpace = False
        Me.txtShohinBiko06.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko06.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko06.CanCustomilze = True
        Me.txtShohinBiko06.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko06.Format = Nothing
        Me.txtShohinBiko06.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko06.GuideText = Nothing
        Me.txtShohinBiko06.HighLightText = True
        Me.txtShohinBiko06.IsRequired = False
        Me.txtShohinBiko06.LinkLabelControl = Nothing
        Me.txtShohinBiko06.Location = New System.Drawing.Point(303, 5864)
        Me.txtShohinBiko06.MaxLength = 4
        Me.txtShohinBiko06.Name = "txtShohinBiko06"
        Me.txtShohinBiko06.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko06.TabIndex = 1460
        Me.txtShohinBiko06.Tag = "9"
        Me.txtShohinBiko06.Value = ""
        '
        'lblShohinBiko08
        '
        Me.lblShohinBiko08.AutoSize = True
        Me.lblShohinBiko08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko08.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.lblShohinBiko08.GuideText = Nothing
        Me.lblShohinBiko08.Location = New System.Drawing.Point(153, 5966)
        Me.lblShohinBiko08.Name = "lblShohinBiko08"
        Me.lblShohinBiko08.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko08.TabIndex = 1448
        Me.lblShohinBiko08.Text = "商品備考０８ (明細):"
        Me.lblShohinBiko08.Value = "商品備考０８ (明細):"
        '
        'lblShohinBiko09
        '
        Me.lblShohinBiko09.AutoSize = True
        Me.lblShohinBiko09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko09.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.lblShohinBiko09.GuideText = Nothing
        Me.lblShohinBiko09.Location = New System.Drawing.Point(153, 6017)
        Me.lblShohinBiko09.Name = "lblShohinBiko09"
        Me.lblShohinBiko09.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko09.TabIndex = 1446
        Me.lblShohinBiko09.Text = "商品備考０９ (明細):"
        Me.lblShohinBiko09.Value = "商品備考０９ (明細):"
        '
        'lblShohinBiko06
        '
        Me.lblShohinBiko06.AutoSize = True
        Me.lblShohinBiko06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko06.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.lblShohinBiko06.GuideText = Nothing
        Me.lblShohinBiko06.Location = New System.Drawing.Point(153, 5866)
        Me.lblShohinBiko06.Name = "lblShohinBiko06"
        Me.lblShohinBiko06.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko06.TabIndex = 1447
        Me.lblShohinBiko06.Text = "商品備考０６ (明細):"
        Me.lblShohinBiko06.Value = "商品備考０６ (明細):"
        '
        'txtShohinBiko10
        '
        Me.txtShohinBiko10.AllowDrop = True
        Me.txtShohinBiko10.AllowSpace = False
        Me.txtShohinBiko10.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko10.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko10.CanCustomilze = True
        Me.txtShohinBiko10.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko10.Format = Nothing
        Me.txtShohinBiko10.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko10.GuideText = Nothing
        Me.txtShohinBiko10.HighLightText = True
        Me.txtShohinBiko10.IsRequired = False
        Me.txtShohinBiko10.LinkLabelControl = Nothing
        Me.txtShohinBiko10.Location = New System.Drawing.Point(303, 6068)
        Me.txtShohinBiko10.MaxLength = 4
        Me.txtShohinBiko10.Name = "txtShohinBiko10"
        Me.txtShohinBiko10.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko10.TabIndex = 1456
        Me.txtShohinBiko10.Tag = "9"
        Me.txtShohinBiko10.Value = ""
        '
        'txtShohinBiko07
        '
        Me.txtShohinBiko07.AllowDrop = True
        Me.txtShohinBiko07.AllowSpace = False
        Me.txtShohinBiko07.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko07.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko07.CanCustomilze = True
        Me.txtShohinBiko07.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko07.Format = Nothing
        Me.txtShohinBiko07.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko07.GuideText = Nothing
        Me.txtShohinBiko07.HighLightText = True
        Me.txtShohinBiko07.IsRequired = False
        Me.txtShohinBiko07.LinkLabelControl = Nothing
        Me.txtShohinBiko07.Location = New System.Drawing.Point(303, 5915)
        Me.txtShohinBiko07.MaxLength = 4
        Me.txtShohinBiko07.Name = "txtShohinBiko07"
        Me.txtShohinBiko07.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko07.TabIndex = 1458
        Me.txtShohinBiko07.Tag = "9"
        Me.txtShohinBiko07.Value = ""
        '
        'txtShohinBiko05
        '
        Me.txtShohinBiko05.AllowDrop = True
        Me.txtShohinBiko05.AllowSpace = False
        Me.txtShohinBiko05.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko05.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko05.CanCustomilze = True
        Me.txtShohinBiko05.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko05.Format = Nothing
        Me.txtShohinBiko05.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko05.GuideText = Nothing
        Me.txtShohinBiko05.HighLightText = True
        Me.txtShohinBiko05.IsRequired = False
        Me.txtShohinBiko05.LinkLabelControl = Nothing
        Me.txtShohinBiko05.Location = New System.Drawing.Point(303, 5811)
        Me.txtShohinBiko05.MaxLength = 4
        Me.txtShohinBiko05.Name = "txtShohinBiko05"
        Me.txtShohinBiko05.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko05.TabIndex = 1457
        Me.txtShohinBiko05.Tag = "9"
        Me.txtShohinBiko05.Value = ""
        '
        'lblShohinBiko10
        '
        Me.lblShohinBiko10.AutoSize = True
        Me.lblShohinBiko10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko10.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.lblShohinBiko10.GuideText = Nothing
        Me.lblShohinBiko10.Location = New System.Drawing.Point(152, 6071)
        Me.lblShohinBiko10.Name = "lblShohinBiko10"
        Me.lblShohinBiko10.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko10.TabIndex = 1444
        Me.lblShohinBiko10.Text = "商品備考１０ (明細):"
        Me.lblShohinBiko10.Value = "商品備考１０ (明細):"
        '
        'lblShohinBiko07
        '
        Me.lblShohinBiko07.AutoSize = True
        Me.lblShohinBiko07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko07.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.lblShohinBiko07.GuideText = Nothing
        Me.lblShohinBiko07.Location = New System.Drawing.Point(153, 5917)
        Me.lblShohinBiko07.Name = "lblShohinBiko07"
        Me.lblShohinBiko07.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko07.TabIndex = 1443
        Me.lblShohinBiko07.Text = "商品備考０７ (明細):"
        Me.lblShohinBiko07.Value = "商品備考０７ (明細):"
        '
        'lblShohinBiko05
        '
        Me.lblShohinBiko05.AutoSize = True
        Me.lblShohinBiko05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinBiko05.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.lblShohinBiko05.GuideText = Nothing
        Me.lblShohinBiko05.Location = New System.Drawing.Point(153, 5814)
        Me.lblShohinBiko05.Name = "lblShohinBiko05"
        Me.lblShohinBiko05.Size = New System.Drawing.Size(147, 13)
        Me.lblShohinBiko05.TabIndex = 1445
        Me.lblShohinBiko05.Text = "商品備考０５ (明細):"
        Me.lblShohinBiko05.Value = "商品備考０５ (明細):"
        '
        'LabelEx482
        '
        Me.LabelEx482.AutoSize = True
        Me.LabelEx482.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx482.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.LabelEx482.GuideText = Nothing
        Me.LabelEx482.Location = New System.Drawing.Point(332, 6017)
        Me.LabelEx482.Name = "LabelEx482"
        Me.LabelEx482.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx482.TabIndex = 1439
        Me.LabelEx482.Text = "列目"
        Me.LabelEx482.Value = "列目"
        '
        'LabelEx481
        '
        Me.LabelEx481.AutoSize = True
        Me.LabelEx481.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx481.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.LabelEx481.GuideText = Nothing
        Me.LabelEx481.Location = New System.Drawing.Point(332, 5918)
        Me.LabelEx481.Name = "LabelEx481"
        Me.LabelEx481.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx481.TabIndex = 1438
        Me.LabelEx481.Text = "列目"
        Me.LabelEx481.Value = "列目"
        '
        'LabelEx480
        '
        Me.LabelEx480.AutoSize = True
        Me.LabelEx480.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx480.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.LabelEx480.GuideText = Nothing
        Me.LabelEx480.Location = New System.Drawing.Point(332, 5867)
        Me.LabelEx480.Name = "LabelEx480"
        Me.LabelEx480.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx480.TabIndex = 1437
        Me.LabelEx480.Text = "列目"
        Me.LabelEx480.Value = "列目"
        '
        'LabelEx479
        '
        Me.LabelEx479.AutoSize = True
        Me.LabelEx479.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx479.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.LabelEx479.GuideText = Nothing
        Me.LabelEx479.Location = New System.Drawing.Point(332, 6071)
        Me.LabelEx479.Name = "LabelEx479"
        Me.LabelEx479.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx479.TabIndex = 1442
        Me.LabelEx479.Text = "列目"
        Me.LabelEx479.Value = "列目"
        '
        'LabelEx478
        '
        Me.LabelEx478.AutoSize = True
        Me.LabelEx478.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx478.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.LabelEx478.GuideText = Nothing
        Me.LabelEx478.Location = New System.Drawing.Point(332, 5967)
        Me.LabelEx478.Name = "LabelEx478"
        Me.LabelEx478.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx478.TabIndex = 1440
        Me.LabelEx478.Text = "列目"
        Me.LabelEx478.Value = "列目"
        '
        'LabelEx476
        '
        Me.LabelEx476.AutoSize = True
        Me.LabelEx476.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx476.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.LabelEx476.GuideText = Nothing
        Me.LabelEx476.Location = New System.Drawing.Point(332, 5814)
        Me.LabelEx476.Name = "LabelEx476"
        Me.LabelEx476.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx476.TabIndex = 1441
        Me.LabelEx476.Text = "列目"
        Me.LabelEx476.Value = "列目"
        '
        'txtShohinBiko03Fix
        '
        Me.txtShohinBiko03Fix.AllowSpace = False
        Me.txtShohinBiko03Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko03Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko03Fix.CanCustomilze = True
        Me.txtShohinBiko03Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko03Fix.Format = Nothing
        Me.txtShohinBiko03Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko03Fix.GuideText = Nothing
        Me.txtShohinBiko03Fix.HighLightText = True
        Me.txtShohinBiko03Fix.IsRequired = False
        Me.txtShohinBiko03Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko03Fix.Location = New System.Drawing.Point(605, 5700)
        Me.txtShohinBiko03Fix.Multiline = True
        Me.txtShohinBiko03Fix.Name = "txtShohinBiko03Fix"
        Me.txtShohinBiko03Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko03Fix.TabIndex = 1423
        Me.txtShohinBiko03Fix.Value = ""
        '
        'txtShohinBiko04Fix
        '
        Me.txtShohinBiko04Fix.AllowSpace = False
        Me.txtShohinBiko04Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko04Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko04Fix.CanCustomilze = True
        Me.txtShohinBiko04Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko04Fix.Format = Nothing
        Me.txtShohinBiko04Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko04Fix.GuideText = Nothing
        Me.txtShohinBiko04Fix.HighLightText = True
        Me.txtShohinBiko04Fix.IsRequired = False
        Me.txtShohinBiko04Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko04Fix.Location = New System.Drawing.Point(606, 5750)
        Me.txtShohinBiko04Fix.Multiline = True
        Me.txtShohinBiko04Fix.Name = "txtShohinBiko04Fix"
        Me.txtShohinBiko04Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko04Fix.TabIndex = 1425
        Me.txtShohinBiko04Fix.Value = ""
        '
        'txtShohinBiko01Fix
        '
        Me.txtShohinBiko01Fix.AllowSpace = False
        Me.txtShohinBiko01Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko01Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko01Fix.CanCustomilze = True
        Me.txtShohinBiko01Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko01Fix.Format = Nothing
        Me.txtShohinBiko01Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.ユーザー1
        Me.txtShohinBiko01Fix.GuideText = Nothing
        Me.txtShohinBiko01Fix.HighLightText = True
        Me.txtShohinBiko01Fix.IsRequired = False
        Me.txtShohinBiko01Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko01Fix.Location = New System.Drawing.Point(606, 5599)
        Me.txtShohinBiko01Fix.Multiline = True
        Me.txtShohinBiko01Fix.Name = "txtShohinBiko01Fix"
        Me.txtShohinBiko01Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtShohinBiko01Fix.TabIndex = 1426
        Me.txtShohinBiko01Fix.Value = ""
        '
        'txtShohinBiko02Fix
        '
        Me.txtShohinBiko02Fix.AllowSpace = False
    End Sub

End Class
