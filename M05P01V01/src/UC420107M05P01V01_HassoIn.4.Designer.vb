Partial Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'drpYupackFukusuwariKbn
        '
        Me.drpYupackFukusuwariKbn.BackColor = System.Drawing.Color.White
        Me.drpYupackFukusuwariKbn.BgColor = System.Drawing.Color.White
        Me.drpYupackFukusuwariKbn.CanCustomilze = True
        Me.drpYupackFukusuwariKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpYupackFukusuwariKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpYupackFukusuwariKbn.FormattingEnabled = True
        Me.drpYupackFukusuwariKbn.Group = Z01I01V01.Controls.GroupKey.None
        Me.drpYupackFukusuwariKbn.GuideText = Nothing
        Me.drpYupackFukusuwariKbn.IsRequired = False
        Me.drpYupackFukusuwariKbn.KBN_NAME = "ゆうパック複数個割引"
        Me.drpYupackFukusuwariKbn.Location = New System.Drawing.Point(622, 2562)
        Me.drpYupackFukusuwariKbn.Name = "drpYupackFukusuwariKbn"
        Me.drpYupackFukusuwariKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpYupackFukusuwariKbn.TabIndex = 1500
        Me.drpYupackFukusuwariKbn.Value = ""
        '
        'txtYupackFukusuwariKbn
        '
        Me.txtYupackFukusuwariKbn.AllowDrop = True
        Me.txtYupackFukusuwariKbn.AllowSpace = False
        Me.txtYupackFukusuwariKbn.BackColor = System.Drawing.Color.White
        Me.txtYupackFukusuwariKbn.BgColor = System.Drawing.Color.White
        Me.txtYupackFukusuwariKbn.CanCustomilze = True
        Me.txtYupackFukusuwariKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtYupackFukusuwariKbn.Format = Nothing
        Me.txtYupackFukusuwariKbn.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtYupackFukusuwariKbn.GuideText = Nothing
        Me.txtYupackFukusuwariKbn.HighLightText = True
        Me.txtYupackFukusuwariKbn.IsRequired = False
        Me.txtYupackFukusuwariKbn.LinkLabelControl = Nothing
        Me.txtYupackFukusuwariKbn.Location = New System.Drawing.Point(285, 2562)
        Me.txtYupackFukusuwariKbn.MaxLength = 4
        Me.txtYupackFukusuwariKbn.Name = "txtYupackFukusuwariKbn"
        Me.txtYupackFukusuwariKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtYupackFukusuwariKbn.TabIndex = 1499
        Me.txtYupackFukusuwariKbn.Tag = "9"
        Me.txtYupackFukusuwariKbn.Value = ""
        '
        'lblYupackFukusuwariKbn
        '
        Me.lblYupackFukusuwariKbn.AutoSize = True
        Me.lblYupackFukusuwariKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYupackFukusuwariKbn.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblYupackFukusuwariKbn.GuideText = Nothing
        Me.lblYupackFukusuwariKbn.Location = New System.Drawing.Point(128, 2565)
        Me.lblYupackFukusuwariKbn.Name = "lblYupackFukusuwariKbn"
        Me.lblYupackFukusuwariKbn.Size = New System.Drawing.Size(154, 13)
        Me.lblYupackFukusuwariKbn.TabIndex = 1498
        Me.lblYupackFukusuwariKbn.Text = "ゆうパック複数個割引:"
        Me.lblYupackFukusuwariKbn.Value = "ゆうパック複数個割引:"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx8.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx8.GuideText = Nothing
        Me.LabelEx8.Location = New System.Drawing.Point(314, 2565)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx8.TabIndex = 1497
        Me.LabelEx8.Text = "列目"
        Me.LabelEx8.Value = "列目"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(29, 2555)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(750, 1)
        Me.Panel11.TabIndex = 1496
        '
        'txtLinShopCopCdFix
        '
        Me.txtLinShopCopCdFix.AllowSpace = False
        Me.txtLinShopCopCdFix.BackColor = System.Drawing.Color.White
        Me.txtLinShopCopCdFix.BgColor = System.Drawing.Color.White
        Me.txtLinShopCopCdFix.CanCustomilze = True
        Me.txtLinShopCopCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtLinShopCopCdFix.Format = Nothing
        Me.txtLinShopCopCdFix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtLinShopCopCdFix.GuideText = Nothing
        Me.txtLinShopCopCdFix.HighLightText = True
        Me.txtLinShopCopCdFix.IsRequired = False
        Me.txtLinShopCopCdFix.LinkLabelControl = Nothing
        Me.txtLinShopCopCdFix.Location = New System.Drawing.Point(620, 1620)
        Me.txtLinShopCopCdFix.Name = "txtLinShopCopCdFix"
        Me.txtLinShopCopCdFix.Size = New System.Drawing.Size(150, 19)
        Me.txtLinShopCopCdFix.TabIndex = 1493
        Me.txtLinShopCopCdFix.Value = ""
        '
        'txtLinShopCopCd
        '
        Me.txtLinShopCopCd.AllowDrop = True
        Me.txtLinShopCopCd.AllowSpace = False
        Me.txtLinShopCopCd.BackColor = System.Drawing.Color.White
        Me.txtLinShopCopCd.BgColor = System.Drawing.Color.White
        Me.txtLinShopCopCd.CanCustomilze = True
        Me.txtLinShopCopCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtLinShopCopCd.Format = Nothing
        Me.txtLinShopCopCd.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtLinShopCopCd.GuideText = Nothing
        Me.txtLinShopCopCd.HighLightText = True
        Me.txtLinShopCopCd.IsRequired = False
        Me.txtLinShopCopCd.LinkLabelControl = Nothing
        Me.txtLinShopCopCd.Location = New System.Drawing.Point(283, 1620)
        Me.txtLinShopCopCd.MaxLength = 4
        Me.txtLinShopCopCd.Name = "txtLinShopCopCd"
        Me.txtLinShopCopCd.Size = New System.Drawing.Size(29, 19)
        Me.txtLinShopCopCd.TabIndex = 1494
        Me.txtLinShopCopCd.Tag = "9"
        Me.txtLinShopCopCd.Value = ""
        '
        'lblLinShopCopCd
        '
        Me.lblLinShopCopCd.AutoSize = True
        Me.lblLinShopCopCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLinShopCopCd.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblLinShopCopCd.GuideText = Nothing
        Me.lblLinShopCopCd.Location = New System.Drawing.Point(146, 1622)
        Me.lblLinShopCopCd.Name = "lblLinShopCopCd"
        Me.lblLinShopCopCd.Size = New System.Drawing.Size(133, 13)
        Me.lblLinShopCopCd.TabIndex = 1492
        Me.lblLinShopCopCd.Text = "集荷先 会社コード:"
        Me.lblLinShopCopCd.Value = "集荷先 会社コード:"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx9.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx9.GuideText = Nothing
        Me.LabelEx9.Location = New System.Drawing.Point(312, 1623)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx9.TabIndex = 1491
        Me.LabelEx9.Text = "列目"
        Me.LabelEx9.Value = "列目"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(26, 1645)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(750, 1)
        Me.Panel12.TabIndex = 1490
        '
        'txtSyukaRenkeiKbn
        '
        Me.txtSyukaRenkeiKbn.AllowDrop = True
        Me.txtSyukaRenkeiKbn.AllowSpace = False
        Me.txtSyukaRenkeiKbn.BackColor = System.Drawing.Color.White
        Me.txtSyukaRenkeiKbn.BgColor = System.Drawing.Color.White
        Me.txtSyukaRenkeiKbn.CanCustomilze = True
        Me.txtSyukaRenkeiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaRenkeiKbn.Format = Nothing
        Me.txtSyukaRenkeiKbn.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtSyukaRenkeiKbn.GuideText = Nothing
        Me.txtSyukaRenkeiKbn.HighLightText = True
        Me.txtSyukaRenkeiKbn.IsRequired = False
        Me.txtSyukaRenkeiKbn.LinkLabelControl = Nothing
        Me.txtSyukaRenkeiKbn.Location = New System.Drawing.Point(283, 1588)
        Me.txtSyukaRenkeiKbn.MaxLength = 4
        Me.txtSyukaRenkeiKbn.Name = "txtSyukaRenkeiKbn"
        Me.txtSyukaRenkeiKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaRenkeiKbn.TabIndex = 1488
        Me.txtSyukaRenkeiKbn.Tag = "9"
        Me.txtSyukaRenkeiKbn.Value = ""
        '
        'lblSyukaRenkeiKbn
        '
        Me.lblSyukaRenkeiKbn.AutoSize = True
        Me.lblSyukaRenkeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaRenkeiKbn.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblSyukaRenkeiKbn.GuideText = Nothing
        Me.lblSyukaRenkeiKbn.Location = New System.Drawing.Point(132, 1590)
        Me.lblSyukaRenkeiKbn.Name = "lblSyukaRenkeiKbn"
        Me.lblSyukaRenkeiKbn.Size = New System.Drawing.Size(147, 13)
        Me.lblSyukaRenkeiKbn.TabIndex = 1486
        Me.lblSyukaRenkeiKbn.Text = "集荷先 連携可否区分:"
        Me.lblSyukaRenkeiKbn.Value = "集荷先 連携可否区分:"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx4.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx4.GuideText = Nothing
        Me.LabelEx4.Location = New System.Drawing.Point(312, 1591)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx4.TabIndex = 1485
        Me.LabelEx4.Text = "列目"
        Me.LabelEx4.Value = "列目"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(26, 1613)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(750, 1)
        Me.Panel10.TabIndex = 1484
        '
        'txtTodokeKyokudomemailKbn
        '
        Me.txtTodokeKyokudomemailKbn.AllowDrop = True
        Me.txtTodokeKyokudomemailKbn.AllowSpace = False
        Me.txtTodokeKyokudomemailKbn.BackColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomemailKbn.BgColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomemailKbn.CanCustomilze = True
        Me.txtTodokeKyokudomemailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKyokudomemailKbn.Format = Nothing
        Me.txtTodokeKyokudomemailKbn.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtTodokeKyokudomemailKbn.GuideText = Nothing
        Me.txtTodokeKyokudomemailKbn.HighLightText = True
        Me.txtTodokeKyokudomemailKbn.IsRequired = False
        Me.txtTodokeKyokudomemailKbn.LinkLabelControl = Nothing
        Me.txtTodokeKyokudomemailKbn.Location = New System.Drawing.Point(283, 905)
        Me.txtTodokeKyokudomemailKbn.MaxLength = 4
        Me.txtTodokeKyokudomemailKbn.Name = "txtTodokeKyokudomemailKbn"
        Me.txtTodokeKyokudomemailKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKyokudomemailKbn.TabIndex = 1480
        Me.txtTodokeKyokudomemailKbn.Tag = "9"
        Me.txtTodokeKyokudomemailKbn.Value = ""
        '
        'txtTodokeKyokudomeShitenNm
        '
        Me.txtTodokeKyokudomeShitenNm.AllowDrop = True
        Me.txtTodokeKyokudomeShitenNm.AllowSpace = False
        Me.txtTodokeKyokudomeShitenNm.BackColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomeShitenNm.BgColor = System.Drawing.Color.White
        Me.txtTodokeKyokudomeShitenNm.CanCustomilze = True
        Me.txtTodokeKyokudomeShitenNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokeKyokudomeShitenNm.Format = Nothing
        Me.txtTodokeKyokudomeShitenNm.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtTodokeKyokudomeShitenNm.GuideText = Nothing
        Me.txtTodokeKyokudomeShitenNm.HighLightText = True
        Me.txtTodokeKyokudomeShitenNm.IsRequired = False
        Me.txtTodokeKyokudomeShitenNm.LinkLabelControl = Nothing
        Me.txtTodokeKyokudomeShitenNm.Location = New System.Drawing.Point(283, 873)
        Me.txtTodokeKyokudomeShitenNm.MaxLength = 4
        Me.txtTodokeKyokudomeShitenNm.Name = "txtTodokeKyokudomeShitenNm"
        Me.txtTodokeKyokudomeShitenNm.Size = New System.Drawing.Size(29, 19)
        Me.txtTodokeKyokudomeShitenNm.TabIndex = 1479
        Me.txtTodokeKyokudomeShitenNm.Tag = "9"
        Me.txtTodokeKyokudomeShitenNm.Value = ""
        '
        'drpTodokeKyokudomemailKbn
        '
        Me.drpTodokeKyokudomemailKbn.BackColor = System.Drawing.Color.White
        Me.drpTodokeKyokudomemailKbn.BgColor = System.Drawing.Color.White
        Me.drpTodokeKyokudomemailKbn.CanCustomilze = True
        Me.drpTodokeKyokudomemailKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpTodokeKyokudomemailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpTodokeKyokudomemailKbn.FormattingEnabled = True
        Me.drpTodokeKyokudomemailKbn.Group = Z01I01V01.Controls.GroupKey.None
        Me.drpTodokeKyokudomemailKbn.GuideText = Nothing
        Me.drpTodokeKyokudomemailKbn.IsRequired = False
        Me.drpTodokeKyokudomemailKbn.KBN_NAME = "郵便局留めメール利用区分"
        Me.drpTodokeKyokudomemailKbn.Location = New System.Drawing.Point(620, 905)
        Me.drpTodokeKyokudomemailKbn.Name = "drpTodokeKyokudomemailKbn"
        Me.drpTodokeKyokudomemailKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpTodokeKyokudomemailKbn.TabIndex = 1478
        Me.drpTodokeKyokudomemailKbn.Value = ""
        '
        'lblTodokeKyokudomemailKbn
        '
        Me.lblTodokeKyokudomemailKbn.AutoSize = True
        Me.lblTodokeKyokudomemailKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKyokudomemailKbn.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblTodokeKyokudomemailKbn.GuideText = Nothing
        Me.lblTodokeKyokudomemailKbn.Location = New System.Drawing.Point(96, 908)
        Me.lblTodokeKyokudomemailKbn.Name = "lblTodokeKyokudomemailKbn"
        Me.lblTodokeKyokudomemailKbn.Size = New System.Drawing.Size(182, 13)
        Me.lblTodokeKyokudomemailKbn.TabIndex = 1476
        Me.lblTodokeKyokudomemailKbn.Text = "郵便局留めメール利用区分:"
        Me.lblTodokeKyokudomemailKbn.Value = "郵便局留めメール利用区分:"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx7.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx7.GuideText = Nothing
        Me.LabelEx7.Location = New System.Drawing.Point(312, 908)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx7.TabIndex = 1475
        Me.LabelEx7.Text = "列目"
        Me.LabelEx7.Value = "列目"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(26, 900)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(750, 1)
        Me.Panel7.TabIndex = 1474
        '
        'lblTodokeKyokudomeShitenNm
        '
        Me.lblTodokeKyokudomeShitenNm.AutoSize = True
        Me.lblTodokeKyokudomeShitenNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodokeKyokudomeShitenNm.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblTodokeKyokudomeShitenNm.GuideText = Nothing
        Me.lblTodokeKyokudomeShitenNm.Location = New System.Drawing.Point(104, 876)
        Me.lblTodokeKyokudomeShitenNm.Name = "lblTodokeKyokudomeShitenNm"
        Me.lblTodokeKyokudomeShitenNm.Size = New System.Drawing.Size(175, 13)
        Me.lblTodokeKyokudomeShitenNm.TabIndex = 1469
        Me.lblTodokeKyokudomeShitenNm.Text = "お届け先 局留め郵便局名:"
        Me.lblTodokeKyokudomeShitenNm.Value = "お届け先 局留め郵便局名:"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx3.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx3.GuideText = Nothing
        Me.LabelEx3.Location = New System.Drawing.Point(312, 876)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx3.TabIndex = 1468
        Me.LabelEx3.Text = "列目"
        Me.LabelEx3.Value = "列目"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(26, 868)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(750, 1)
        Me.Panel6.TabIndex = 1467
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Location = New System.Drawing.Point(26, 354)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(750, 1)
        Me.Panel1.TabIndex = 1465
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Location = New System.Drawing.Point(-1, -27)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(750, 1)
        Me.Panel2.TabIndex = 326
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(-1, -26)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(750, 1)
        Me.Panel4.TabIndex = 325
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(-1, -26)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(750, 1)
        Me.Panel5.TabIndex = 325
        '
        'drpHaitatsuZonShiteiyubinSbt
        '
        Me.drpHaitatsuZonShiteiyubinSbt.BackColor = System.Drawing.Color.White
        Me.drpHaitatsuZonShiteiyubinSbt.BgColor = System.Drawing.Color.White
        Me.drpHaitatsuZonShiteiyubinSbt.CanCustomilze = True
        Me.drpHaitatsuZonShiteiyubinSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpHaitatsuZonShiteiyubinSbt.DropDownWidth = 170
        Me.drpHaitatsuZonShiteiyubinSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.drpHaitatsuZonShiteiyubinSbt.FormattingEnabled = True
        Me.drpHaitatsuZonShiteiyubinSbt.Group = Z01I01V01.Controls.GroupKey.None
        Me.drpHaitatsuZonShiteiyubinSbt.GuideText = Nothing
        Me.drpHaitatsuZonShiteiyubinSbt.IsRequired = False
        Me.drpHaitatsuZonShiteiyubinSbt.KBN_NAME = "配達時間帯指定郵便種別"
        Me.drpHaitatsuZonShiteiyubinSbt.Location = New System.Drawing.Point(620, 361)
        Me.drpHaitatsuZonShiteiyubinSbt.Name = "drpHaitatsuZonShiteiyubinSbt"
        Me.drpHaitatsuZonShiteiyubinSbt.Size = New System.Drawing.Size(150, 20)
        Me.drpHaitatsuZonShiteiyubinSbt.TabIndex = 1464
        Me.drpHaitatsuZonShiteiyubinSbt.Value = ""
        '
        'txtHaitatsuZonShiteiyubinSbt
        '
        Me.txtHaitatsuZonShiteiyubinSbt.AllowDrop = True
        Me.txtHaitatsuZonShiteiyubinSbt.AllowSpace = False
        Me.txtHaitatsuZonShiteiyubinSbt.BackColor = System.Drawing.Color.White
        Me.txtHaitatsuZonShiteiyubinSbt.BgColor = System.Drawing.Color.White
        Me.txtHaitatsuZonShiteiyubinSbt.CanCustomilze = True
        Me.txtHaitatsuZonShiteiyubinSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaitatsuZonShiteiyubinSbt.Format = Nothing
        Me.txtHaitatsuZonShiteiyubinSbt.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtHaitatsuZonShiteiyubinSbt.GuideText = Nothing
        Me.txtHaitatsuZonShiteiyubinSbt.HighLightText = True
        Me.txtHaitatsuZonShiteiyubinSbt.IsRequired = False
        Me.txtHaitatsuZonShiteiyubinSbt.LinkLabelControl = Nothing
        Me.txtHaitatsuZonShiteiyubinSbt.Location = New System.Drawing.Point(283, 361)
        Me.txtHaitatsuZonShiteiyubinSbt.MaxLength = 4
        Me.txtHaitatsuZonShiteiyubinSbt.Name = "txtHaitatsuZonShiteiyubinSbt"
        Me.txtHaitatsuZonShiteiyubinSbt.Size = New System.Drawing.Size(29, 19)
        Me.txtHaitatsuZonShiteiyubinSbt.TabIndex = 1463
        Me.txtHaitatsuZonShiteiyubinSbt.Tag = "9"
        Me.txtHaitatsuZonShiteiyubinSbt.Value = ""
        '
        'lblHaitatsuZonShiteiyubinSbt
        '
        Me.lblHaitatsuZonShiteiyubinSbt.AutoSize = True
        Me.lblHaitatsuZonShiteiyubinSbt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaitatsuZonShiteiyubinSbt.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblHaitatsuZonShiteiyubinSbt.GuideText = Nothing
        Me.lblHaitatsuZonShiteiyubinSbt.Location = New System.Drawing.Point(111, 364)
        Me.lblHaitatsuZonShiteiyubinSbt.Name = "lblHaitatsuZonShiteiyubinSbt"
        Me.lblHaitatsuZonShiteiyubinSbt.Size = New System.Drawing.Size(168, 13)
        Me.lblHaitatsuZonShiteiyubinSbt.TabIndex = 1462
        Me.lblHaitatsuZonShiteiyubinSbt.Text = "配達時間帯指定郵便種別:"
        Me.lblHaitatsuZonShiteiyubinSbt.Value = "配達時間帯指定郵便種別:"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx2.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx2.GuideText = Nothing
        Me.LabelEx2.Location = New System.Drawing.Point(312, 364)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx2.TabIndex = 1461
        Me.LabelEx2.Text = "列目"
        Me.LabelEx2.Value = "列目"
        '
        'txtShohinBiko08Fix
        '
        Me.txtShohinBiko08Fix.AllowSpace = False
        Me.txtShohinBiko08Fix.BackColor = System.Drawing.Color.White
        Me.txtShohinBiko08Fix.BgColor = System.Drawing.Color.White
        Me.txtShohinBiko08Fix.CanCustomilze = True
        Me.txtShohinBiko08Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinBiko08Fix.Format = Nothing
        Me.txtShohinBiko08Fix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko08Fix.GuideText = Nothing
        Me.txtShohinBiko08Fix.HighLightText = True
        Me.txtShohinBiko08Fix.IsRequired = False
        Me.txtShohinBiko08Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko08Fix.Location = New System.Drawing.Point(623, 4524)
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
        Me.txtShohinBiko09Fix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko09Fix.GuideText = Nothing
        Me.txtShohinBiko09Fix.HighLightText = True
        Me.txtShohinBiko09Fix.IsRequired = False
        Me.txtShohinBiko09Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko09Fix.Location = New System.Drawing.Point(623, 4575)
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
        Me.txtShohinBiko06Fix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko06Fix.GuideText = Nothing
        Me.txtShohinBiko06Fix.HighLightText = True
        Me.txtShohinBiko06Fix.IsRequired = False
        Me.txtShohinBiko06Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko06Fix.Location = New System.Drawing.Point(623, 4421)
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
        Me.txtShohinBiko10Fix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko10Fix.GuideText = Nothing
        Me.txtShohinBiko10Fix.HighLightText = True
        Me.txtShohinBiko10Fix.IsRequired = False
        Me.txtShohinBiko10Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko10Fix.Location = New System.Drawing.Point(623, 4628)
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
        Me.txtShohinBiko05Fix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko05Fix.GuideText = Nothing
        Me.txtShohinBiko05Fix.HighLightText = True
        Me.txtShohinBiko05Fix.IsRequired = False
        Me.txtShohinBiko05Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko05Fix.Location = New System.Drawing.Point(623, 4368)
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
        Me.txtShohinBiko07Fix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko07Fix.GuideText = Nothing
        Me.txtShohinBiko07Fix.HighLightText = True
        Me.txtShohinBiko07Fix.IsRequired = False
        Me.txtShohinBiko07Fix.LinkLabelControl = Nothing
        Me.txtShohinBiko07Fix.Location = New System.Drawing.Point(623, 4472)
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
        Me.txtShohinBiko08.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko08.GuideText = Nothing
        Me.txtShohinBiko08.HighLightText = True
        Me.txtShohinBiko08.IsRequired = False
        Me.txtShohinBiko08.LinkLabelControl = Nothing
        Me.txtShohinBiko08.Location = New System.Drawing.Point(286, 4534)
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
        Me.txtShohinBiko09.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko09.GuideText = Nothing
        Me.txtShohinBiko09.HighLightText = True
        Me.txtShohinBiko09.IsRequired = False
        Me.txtShohinBiko09.LinkLabelControl = Nothing
        Me.txtShohinBiko09.Location = New System.Drawing.Point(286, 4585)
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
        Me.txtShohinBiko06.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinBiko06.GuideText = Nothing
        Me.txtShohinBiko06.HighLightText = True
        Me.txtShohinBiko06.IsRequired = False
        Me.txtShohinBiko06.LinkLabelControl = Nothing
        Me.txtShohinBiko06.Location = New System.Drawing.Point(286, 4431)
        Me.txtShohinBiko06.MaxLength = 4
        Me.txtShohinBiko06.Name = "txtShohinBiko06"
        Me.txtShohinBiko06.Size = New System.Drawing.Size(29, 19)
        Me.txtShohinBiko06.TabIndex = 1460
        Me.txtShohinBiko06.Tag = "9"
        Me.txtShohinBiko06.Value = ""
        '
    End Sub

End Class
