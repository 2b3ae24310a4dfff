Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart24()
        '
        'LabelEx21
        '
        Me.LabelEx21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx21.Group = Nothing
        Me.LabelEx21.GuideText = Nothing
        Me.LabelEx21.Location = New System.Drawing.Point(332, 5261)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx21.TabIndex = 1476
        Me.LabelEx21.Text = "列目"
        Me.LabelEx21.Value = "列目"
        '
        'Panel298
        '
        Me.Panel298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel298.Location = New System.Drawing.Point(12, 5249)
        Me.Panel298.Name = "Panel298"
        Me.Panel298.Size = New System.Drawing.Size(750, 1)
        Me.Panel298.TabIndex = 1475
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(14, 356)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(750, 1)
        Me.Panel8.TabIndex = 233
        '
        'txtLinShopCopCdFix
        '
        Me.txtLinShopCopCdFix.AllowSpace = False
        Me.txtLinShopCopCdFix.BackColor = System.Drawing.Color.White
        Me.txtLinShopCopCdFix.BgColor = System.Drawing.Color.White
        Me.txtLinShopCopCdFix.CanCustomilze = True
        Me.txtLinShopCopCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtLinShopCopCdFix.Format = Nothing
        Me.txtLinShopCopCdFix.Group = Nothing
        Me.txtLinShopCopCdFix.GuideText = Nothing
        Me.txtLinShopCopCdFix.HighLightText = True
        Me.txtLinShopCopCdFix.IsRequired = False
        Me.txtLinShopCopCdFix.LinkLabelControl = Nothing
        Me.txtLinShopCopCdFix.Location = New System.Drawing.Point(608, 1939)
        Me.txtLinShopCopCdFix.Name = "txtLinShopCopCdFix"
        Me.txtLinShopCopCdFix.Size = New System.Drawing.Size(150, 19)
        Me.txtLinShopCopCdFix.TabIndex = 1500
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
        Me.txtLinShopCopCd.Group = Nothing
        Me.txtLinShopCopCd.GuideText = Nothing
        Me.txtLinShopCopCd.HighLightText = True
        Me.txtLinShopCopCd.IsRequired = False
        Me.txtLinShopCopCd.LinkLabelControl = Nothing
        Me.txtLinShopCopCd.Location = New System.Drawing.Point(303, 1939)
        Me.txtLinShopCopCd.MaxLength = 4
        Me.txtLinShopCopCd.Name = "txtLinShopCopCd"
        Me.txtLinShopCopCd.Size = New System.Drawing.Size(29, 19)
        Me.txtLinShopCopCd.TabIndex = 1501
        Me.txtLinShopCopCd.Tag = "9"
        Me.txtLinShopCopCd.Value = ""
        '
        'lblLinShopCopCd
        '
        Me.lblLinShopCopCd.AutoSize = True
        Me.lblLinShopCopCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLinShopCopCd.Group = Nothing
        Me.lblLinShopCopCd.GuideText = Nothing
        Me.lblLinShopCopCd.Location = New System.Drawing.Point(166, 1941)
        Me.lblLinShopCopCd.Name = "lblLinShopCopCd"
        Me.lblLinShopCopCd.Size = New System.Drawing.Size(133, 13)
        Me.lblLinShopCopCd.TabIndex = 1499
        Me.lblLinShopCopCd.Text = "集荷先 会社コード:"
        Me.lblLinShopCopCd.Value = "集荷先 会社コード:"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx9.Group = Nothing
        Me.LabelEx9.GuideText = Nothing
        Me.LabelEx9.Location = New System.Drawing.Point(332, 1942)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx9.TabIndex = 1498
        Me.LabelEx9.Text = "列目"
        Me.LabelEx9.Value = "列目"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(14, 1932)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(750, 1)
        Me.Panel2.TabIndex = 1503
        '
        'Panel53
        '
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel53.Location = New System.Drawing.Point(15, 2909)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(750, 1)
        Me.Panel53.TabIndex = 1509
        '
        'Panel55
        '
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Location = New System.Drawing.Point(16, 2942)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(750, 1)
        Me.Panel55.TabIndex = 1507
        '
        'txtGoiraiKokyakuKeyCdFix
        '
        Me.txtGoiraiKokyakuKeyCdFix.AllowSpace = False
        Me.txtGoiraiKokyakuKeyCdFix.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuKeyCdFix.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuKeyCdFix.CanCustomilze = True
        Me.txtGoiraiKokyakuKeyCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuKeyCdFix.Format = Nothing
        Me.txtGoiraiKokyakuKeyCdFix.Group = Nothing
        Me.txtGoiraiKokyakuKeyCdFix.GuideText = Nothing
        Me.txtGoiraiKokyakuKeyCdFix.HighLightText = True
        Me.txtGoiraiKokyakuKeyCdFix.IsRequired = False
        Me.txtGoiraiKokyakuKeyCdFix.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuKeyCdFix.Location = New System.Drawing.Point(608, 1324)
        Me.txtGoiraiKokyakuKeyCdFix.Name = "txtGoiraiKokyakuKeyCdFix"
        Me.txtGoiraiKokyakuKeyCdFix.Size = New System.Drawing.Size(150, 19)
        Me.txtGoiraiKokyakuKeyCdFix.TabIndex = 1532
        Me.txtGoiraiKokyakuKeyCdFix.Value = ""
        '
        'txtGoiraiKokyakuKeyCd
        '
        Me.txtGoiraiKokyakuKeyCd.AllowDrop = True
        Me.txtGoiraiKokyakuKeyCd.AllowSpace = False
        Me.txtGoiraiKokyakuKeyCd.BackColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuKeyCd.BgColor = System.Drawing.Color.White
        Me.txtGoiraiKokyakuKeyCd.CanCustomilze = True
        Me.txtGoiraiKokyakuKeyCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtGoiraiKokyakuKeyCd.Format = Nothing
        Me.txtGoiraiKokyakuKeyCd.Group = Nothing
        Me.txtGoiraiKokyakuKeyCd.GuideText = Nothing
        Me.txtGoiraiKokyakuKeyCd.HighLightText = True
        Me.txtGoiraiKokyakuKeyCd.IsRequired = False
        Me.txtGoiraiKokyakuKeyCd.LinkLabelControl = Nothing
        Me.txtGoiraiKokyakuKeyCd.Location = New System.Drawing.Point(303, 1324)
        Me.txtGoiraiKokyakuKeyCd.MaxLength = 4
        Me.txtGoiraiKokyakuKeyCd.Name = "txtGoiraiKokyakuKeyCd"
        Me.txtGoiraiKokyakuKeyCd.Size = New System.Drawing.Size(29, 19)
        Me.txtGoiraiKokyakuKeyCd.TabIndex = 1531
        Me.txtGoiraiKokyakuKeyCd.Tag = "9"
        Me.txtGoiraiKokyakuKeyCd.Value = ""
        '
        'lblGoiraiKokyakuKeyCd
        '
        Me.lblGoiraiKokyakuKeyCd.AutoSize = True
        Me.lblGoiraiKokyakuKeyCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGoiraiKokyakuKeyCd.Group = Nothing
        Me.lblGoiraiKokyakuKeyCd.GuideText = Nothing
        Me.lblGoiraiKokyakuKeyCd.Location = New System.Drawing.Point(179, 1326)
        Me.lblGoiraiKokyakuKeyCd.Name = "lblGoiraiKokyakuKeyCd"
        Me.lblGoiraiKokyakuKeyCd.Size = New System.Drawing.Size(119, 13)
        Me.lblGoiraiKokyakuKeyCd.TabIndex = 1530
        Me.lblGoiraiKokyakuKeyCd.Text = "ご依頼主 コード:"
        Me.lblGoiraiKokyakuKeyCd.Value = "ご依頼主 コード:"
        '
        'LabelEx106
        '
        Me.LabelEx106.AutoSize = True
        Me.LabelEx106.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx106.Group = Nothing
        Me.LabelEx106.GuideText = Nothing
        Me.LabelEx106.Location = New System.Drawing.Point(332, 1327)
        Me.LabelEx106.Name = "LabelEx106"
        Me.LabelEx106.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx106.TabIndex = 1529
        Me.LabelEx106.Text = "列目"
        Me.LabelEx106.Value = "列目"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(14, 4733)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(750, 1)
        Me.Panel3.TabIndex = 1533
        '
        'txtNimotsuAmnFix
        '
        Me.txtNimotsuAmnFix.AllowSpace = False
        Me.txtNimotsuAmnFix.BackColor = System.Drawing.Color.White
        Me.txtNimotsuAmnFix.BgColor = System.Drawing.Color.White
        Me.txtNimotsuAmnFix.CanCustomilze = True
        Me.txtNimotsuAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtNimotsuAmnFix.Format = Nothing
        Me.txtNimotsuAmnFix.Group = Nothing
        Me.txtNimotsuAmnFix.GuideText = Nothing
        Me.txtNimotsuAmnFix.HighLightText = True
        Me.txtNimotsuAmnFix.IsRequired = False
        Me.txtNimotsuAmnFix.LinkLabelControl = Nothing
        Me.txtNimotsuAmnFix.Location = New System.Drawing.Point(606, 4678)
        Me.txtNimotsuAmnFix.Name = "txtNimotsuAmnFix"
        Me.txtNimotsuAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtNimotsuAmnFix.TabIndex = 1536
        Me.txtNimotsuAmnFix.Value = ""
        '
        'txtNimotsuAmn
        '
        Me.txtNimotsuAmn.AllowDrop = True
        Me.txtNimotsuAmn.AllowSpace = False
        Me.txtNimotsuAmn.BackColor = System.Drawing.Color.White
        Me.txtNimotsuAmn.BgColor = System.Drawing.Color.White
        Me.txtNimotsuAmn.CanCustomilze = True
        Me.txtNimotsuAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtNimotsuAmn.Format = Nothing
        Me.txtNimotsuAmn.Group = Nothing
        Me.txtNimotsuAmn.GuideText = Nothing
        Me.txtNimotsuAmn.HighLightText = True
        Me.txtNimotsuAmn.IsRequired = False
        Me.txtNimotsuAmn.LinkLabelControl = Nothing
        Me.txtNimotsuAmn.Location = New System.Drawing.Point(303, 4678)
        Me.txtNimotsuAmn.MaxLength = 4
        Me.txtNimotsuAmn.Name = "txtNimotsuAmn"
        Me.txtNimotsuAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtNimotsuAmn.TabIndex = 1537
        Me.txtNimotsuAmn.Tag = "9"
        Me.txtNimotsuAmn.Value = ""
        '
        'lblNimotsuAmn
        '
        Me.lblNimotsuAmn.AutoSize = True
        Me.lblNimotsuAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNimotsuAmn.Group = Nothing
        Me.lblNimotsuAmn.GuideText = Nothing
        Me.lblNimotsuAmn.Location = New System.Drawing.Point(230, 4682)
        Me.lblNimotsuAmn.Name = "lblNimotsuAmn"
        Me.lblNimotsuAmn.Size = New System.Drawing.Size(70, 13)
        Me.lblNimotsuAmn.TabIndex = 1535
        Me.lblNimotsuAmn.Text = "請求金額:"
        Me.lblNimotsuAmn.Value = "請求金額:"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx5.Group = Nothing
        Me.LabelEx5.GuideText = Nothing
        Me.LabelEx5.Location = New System.Drawing.Point(332, 4680)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx5.TabIndex = 1534
        Me.LabelEx5.Text = "列目"
        Me.LabelEx5.Value = "列目"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(15, 2706)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(750, 1)
        Me.Panel4.TabIndex = 1538
        '
        'lblTeikeigaiKikakugaiFlg
        '
        Me.lblTeikeigaiKikakugaiFlg.AutoSize = True
        Me.lblTeikeigaiKikakugaiFlg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeikeigaiKikakugaiFlg.Group = Nothing
        Me.lblTeikeigaiKikakugaiFlg.GuideText = Nothing
        Me.lblTeikeigaiKikakugaiFlg.Location = New System.Drawing.Point(119, 2683)
        Me.lblTeikeigaiKikakugaiFlg.Name = "lblTeikeigaiKikakugaiFlg"
        Me.lblTeikeigaiKikakugaiFlg.Size = New System.Drawing.Size(182, 13)
        Me.lblTeikeigaiKikakugaiFlg.TabIndex = 1539
        Me.lblTeikeigaiKikakugaiFlg.Text = "定形外郵便物規格設定区分:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblTeikeigaiKikakugaiFlg.Value = "定形外郵便物規格設定区分:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtTeikeigaiKikakugaiFlg
        '
        Me.txtTeikeigaiKikakugaiFlg.AllowDrop = True
        Me.txtTeikeigaiKikakugaiFlg.AllowSpace = False
        Me.txtTeikeigaiKikakugaiFlg.BackColor = System.Drawing.Color.White
        Me.txtTeikeigaiKikakugaiFlg.BgColor = System.Drawing.Color.White
        Me.txtTeikeigaiKikakugaiFlg.CanCustomilze = True
        Me.txtTeikeigaiKikakugaiFlg.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTeikeigaiKikakugaiFlg.Format = Nothing
        Me.txtTeikeigaiKikakugaiFlg.Group = Nothing
        Me.txtTeikeigaiKikakugaiFlg.GuideText = Nothing
        Me.txtTeikeigaiKikakugaiFlg.HighLightText = True
        Me.txtTeikeigaiKikakugaiFlg.IsRequired = False
        Me.txtTeikeigaiKikakugaiFlg.LinkLabelControl = Nothing
        Me.txtTeikeigaiKikakugaiFlg.Location = New System.Drawing.Point(303, 2681)
        Me.txtTeikeigaiKikakugaiFlg.MaxLength = 4
        Me.txtTeikeigaiKikakugaiFlg.Name = "txtTeikeigaiKikakugaiFlg"
        Me.txtTeikeigaiKikakugaiFlg.Size = New System.Drawing.Size(29, 19)
        Me.txtTeikeigaiKikakugaiFlg.TabIndex = 1541
        Me.txtTeikeigaiKikakugaiFlg.Tag = "9"
        Me.txtTeikeigaiKikakugaiFlg.Value = ""
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx7.Group = Nothing
        Me.LabelEx7.GuideText = Nothing
        Me.LabelEx7.Location = New System.Drawing.Point(331, 2684)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx7.TabIndex = 1540
        Me.LabelEx7.Text = "列目"
        Me.LabelEx7.Value = "列目"
        '
        'drpTeikeigaiKikakugaiFlg
        '
        Me.drpTeikeigaiKikakugaiFlg.BackColor = System.Drawing.Color.White
        Me.drpTeikeigaiKikakugaiFlg.BgColor = System.Drawing.Color.White
        Me.drpTeikeigaiKikakugaiFlg.CanCustomilze = True
        Me.drpTeikeigaiKikakugaiFlg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpTeikeigaiKikakugaiFlg.FocusColor = System.Drawing.Color.LightBlue
        Me.drpTeikeigaiKikakugaiFlg.FormattingEnabled = True
        Me.drpTeikeigaiKikakugaiFlg.Group = Nothing
        Me.drpTeikeigaiKikakugaiFlg.GuideText = Nothing
        Me.drpTeikeigaiKikakugaiFlg.IsRequired = False
        Me.drpTeikeigaiKikakugaiFlg.KBN_NAME = "定形外郵便物規格設定区分"
        Me.drpTeikeigaiKikakugaiFlg.Location = New System.Drawing.Point(607, 2680)
        Me.drpTeikeigaiKikakugaiFlg.Name = "drpTeikeigaiKikakugaiFlg"
        Me.drpTeikeigaiKikakugaiFlg.Size = New System.Drawing.Size(75, 20)
        Me.drpTeikeigaiKikakugaiFlg.TabIndex = 1542
        Me.drpTeikeigaiKikakugaiFlg.Value = ""
        '
        'DrpTaxRateKbn
        '
        Me.DrpTaxRateKbn.BackColor = System.Drawing.Color.White
        Me.DrpTaxRateKbn.BgColor = System.Drawing.Color.White
        Me.DrpTaxRateKbn.CanCustomilze = True
        Me.DrpTaxRateKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DrpTaxRateKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.DrpTaxRateKbn.FormattingEnabled = True
        Me.DrpTaxRateKbn.Group = Nothing
        Me.DrpTaxRateKbn.GuideText = Nothing
        Me.DrpTaxRateKbn.IsRequired = False
        Me.DrpTaxRateKbn.KBN_NAME = "消費税率区分"
        Me.DrpTaxRateKbn.Location = New System.Drawing.Point(606, 5533)
        Me.DrpTaxRateKbn.Name = "DrpTaxRateKbn"
        Me.DrpTaxRateKbn.Size = New System.Drawing.Size(75, 20)
        Me.DrpTaxRateKbn.TabIndex = 1411
        Me.DrpTaxRateKbn.Value = ""
        '
        'TxtTaxRateKbn
        '
        Me.TxtTaxRateKbn.AllowDrop = True
        Me.TxtTaxRateKbn.AllowSpace = False
        Me.TxtTaxRateKbn.BackColor = System.Drawing.Color.White
        Me.TxtTaxRateKbn.BgColor = System.Drawing.Color.White
        Me.TxtTaxRateKbn.CanCustomilze = True
        Me.TxtTaxRateKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.TxtTaxRateKbn.Format = Nothing
        Me.TxtTaxRateKbn.Group = Nothing
        Me.TxtTaxRateKbn.GuideText = Nothing
        Me.TxtTaxRateKbn.HighLightText = True
        Me.TxtTaxRateKbn.IsRequired = False
        Me.TxtTaxRateKbn.LinkLabelControl = Nothing
        Me.TxtTaxRateKbn.Location = New System.Drawing.Point(303, 5533)
        Me.TxtTaxRateKbn.MaxLength = 4
        Me.TxtTaxRateKbn.Name = "TxtTaxRateKbn"
        Me.TxtTaxRateKbn.Size = New System.Drawing.Size(29, 19)
        Me.TxtTaxRateKbn.TabIndex = 1410
        Me.TxtTaxRateKbn.Tag = "9"
        Me.TxtTaxRateKbn.Value = ""
        '
        'LblTaxRateKbn
        '
        Me.LblTaxRateKbn.AutoSize = True
        Me.LblTaxRateKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblTaxRateKbn.Group = Nothing
        Me.LblTaxRateKbn.GuideText = Nothing
        Me.LblTaxRateKbn.Location = New System.Drawing.Point(154, 5535)
        Me.LblTaxRateKbn.Name = "LblTaxRateKbn"
        Me.LblTaxRateKbn.Size = New System.Drawing.Size(147, 13)
        Me.LblTaxRateKbn.TabIndex = 1567
        Me.LblTaxRateKbn.Text = "消費税率区分 (明細):"
        Me.LblTaxRateKbn.Value = "消費税率区分 (明細):"
        '
        'LabelEx37
        '
        Me.LabelEx37.AutoSize = True
        Me.LabelEx37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx37.Group = Nothing
        Me.LabelEx37.GuideText = Nothing
        Me.LabelEx37.Location = New System.Drawing.Point(332, 5536)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx37.TabIndex = 1566
        Me.LabelEx37.Text = "列目"
        Me.LabelEx37.Value = "列目"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(16, 5558)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(750, 1)
        Me.Panel6.TabIndex = 1563
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Panel51)
        Me.Panel13.Controls.Add(Me.Panel61)
        Me.Panel13.Location = New System.Drawing.Point(16, 2411)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(750, 1)
        Me.Panel13.TabIndex = 1585
        '
        'Panel51
        '
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Location = New System.Drawing.Point(-1, -32)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(750, 1)
        Me.Panel51.TabIndex = 231
        '
        'Panel61
        '
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Location = New System.Drawing.Point(-1, -32)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(750, 1)
        Me.Panel61.TabIndex = 230
        '
        'TxtOrderYMDFix
        '
        Me.TxtOrderYMDFix.BackColor = System.Drawing.Color.White
        Me.TxtOrderYMDFix.BgColor = System.Drawing.Color.White
        Me.TxtOrderYMDFix.CanCustomilze = True
        Me.TxtOrderYMDFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.TxtOrderYMDFix.FocusColor = System.Drawing.Color.LightBlue
        Me.TxtOrderYMDFix.Format = Nothing
        Me.TxtOrderYMDFix.Group = Nothing
        Me.TxtOrderYMDFix.GuideText = Nothing
        Me.TxtOrderYMDFix.HighLightText = True
        Me.TxtOrderYMDFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TxtOrderYMDFix.IsRequired = False
        Me.TxtOrderYMDFix.LinkLabelControl = Nothing
        Me.TxtOrderYMDFix.Location = New System.Drawing.Point(608, 2420)
        Me.TxtOrderYMDFix.MaxLength = 8
        Me.TxtOrderYMDFix.Name = "TxtOrderYMDFix"
        Me.TxtOrderYMDFix.Size = New System.Drawing.Size(70, 19)
        Me.TxtOrderYMDFix.TabIndex = 709
        Me.TxtOrderYMDFix.Value = ""
        '
        'BtnOrderYMDFix
        '
        Me.BtnOrderYMDFix.Assembly = ""
        Me.BtnOrderYMDFix.CanCustomilze = True
        Me.BtnOrderYMDFix.Group = Nothing
        Me.BtnOrderYMDFix.GuideText = Nothing
        Me.BtnOrderYMDFix.Location = New System.Drawing.Point(681, 2419)
        Me.BtnOrderYMDFix.Method = ""
        Me.BtnOrderYMDFix.Name = "BtnOrderYMDFix"
        Me.BtnOrderYMDFix.Parameter = ""
        Me.BtnOrderYMDFix.Size = New System.Drawing.Size(29, 19)
        Me.BtnOrderYMDFix.TabIndex = 710
        Me.BtnOrderYMDFix.TabStop = False
        Me.BtnOrderYMDFix.Text = "▼"
        Me.BtnOrderYMDFix.UseVisualStyleBackColor = True
        Me.BtnOrderYMDFix.Value = Nothing
        '
        'TxtOrderYMD
        '
        Me.TxtOrderYMD.AllowDrop = True
        Me.TxtOrderYMD.AllowSpace = False
        Me.TxtOrderYMD.BackColor = System.Drawing.Color.White
        Me.TxtOrderYMD.BgColor = System.Drawing.Color.White
        Me.TxtOrderYMD.CanCustomilze = True
        Me.TxtOrderYMD.FocusColor = System.Drawing.Color.LightBlue
        Me.TxtOrderYMD.Format = Nothing
        Me.TxtOrderYMD.Group = Nothing
        Me.TxtOrderYMD.GuideText = Nothing
        Me.TxtOrderYMD.HighLightText = True
        Me.TxtOrderYMD.IsRequired = False
        Me.TxtOrderYMD.LinkLabelControl = Nothing
        Me.TxtOrderYMD.Location = New System.Drawing.Point(303, 2419)
        Me.TxtOrderYMD.MaxLength = 4
        Me.TxtOrderYMD.Name = "TxtOrderYMD"
        Me.TxtOrderYMD.Size = New System.Drawing.Size(29, 19)
        Me.TxtOrderYMD.TabIndex = 706
        Me.TxtOrderYMD.Tag = "9"
        Me.TxtOrderYMD.Value = ""
        '
        'LblOrderYMD
        '
        Me.LblOrderYMD.AutoSize = True
        Me.LblOrderYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblOrderYMD.Group = Nothing
        Me.LblOrderYMD.GuideText = Nothing
        Me.LblOrderYMD.Location = New System.Drawing.Point(243, 2422)
        Me.LblOrderYMD.Name = "LblOrderYMD"
        Me.LblOrderYMD.Size = New System.Drawing.Size(56, 13)
        Me.LblOrderYMD.TabIndex = 1584
        Me.LblOrderYMD.Text = "注文日:"
        Me.LblOrderYMD.Value = "注文日:"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx1.Group = Nothing
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(332, 2422)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx1.TabIndex = 1583
        Me.LabelEx1.Text = "列目"
        Me.LabelEx1.Value = "列目"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx8.Group = Nothing
        Me.LabelEx8.GuideText = Nothing
        Me.LabelEx8.Location = New System.Drawing.Point(22, 10)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx8.TabIndex = 1586
        Me.LabelEx8.Text = "  1"
        Me.LabelEx8.Value = "  1"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx10.Group = Nothing
        Me.LabelEx10.GuideText = Nothing
        Me.LabelEx10.Location = New System.Drawing.Point(22, 42)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx10.TabIndex = 1587
        Me.LabelEx10.Text = "  2"
        Me.LabelEx10.Value = "  2"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx11.Group = Nothing
        Me.LabelEx11.GuideText = Nothing
        Me.LabelEx11.Location = New System.Drawing.Point(22, 74)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx11.TabIndex = 1588
        Me.LabelEx11.Text = "  3"
        Me.LabelEx11.Value = "  3"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx13.Group = Nothing
        Me.LabelEx13.GuideText = Nothing
        Me.LabelEx13.Location = New System.Drawing.Point(22, 106)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx13.TabIndex = 1589
        Me.LabelEx13.Text = "  4"
        Me.LabelEx13.Value = "  4"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx19.Group = Nothing
        Me.LabelEx19.GuideText = Nothing
        Me.LabelEx19.Location = New System.Drawing.Point(22, 138)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx19.TabIndex = 1590
        Me.LabelEx19.Text = "  5"
        Me.LabelEx19.Value = "  5"
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx26.Group = Nothing
        Me.LabelEx26.GuideText = Nothing
        Me.LabelEx26.Location = New System.Drawing.Point(22, 173)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx26.TabIndex = 1591
        Me.LabelEx26.Text = "  6"
        Me.LabelEx26.Value = "  6"
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx27.Group = Nothing
        Me.LabelEx27.GuideText = Nothing
        Me.LabelEx27.Location = New System.Drawing.Point(22, 205)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx27.TabIndex = 1592
        Me.LabelEx27.Text = "  7"
        Me.LabelEx27.Value = "  7"
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx28.Group = Nothing
        Me.LabelEx28.GuideText = Nothing
        Me.LabelEx28.Location = New System.Drawing.Point(22, 236)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx28.TabIndex = 1593
        Me.LabelEx28.Text = "  8"
        Me.LabelEx28.Value = "  8"
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx29.Group = Nothing
        Me.LabelEx29.GuideText = Nothing
        Me.LabelEx29.Location = New System.Drawing.Point(22, 270)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx29.TabIndex = 1594
        Me.LabelEx29.Text = "  9"
        Me.LabelEx29.Value = "  9"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx31.Group = Nothing
        Me.LabelEx31.GuideText = Nothing
        Me.LabelEx31.Location = New System.Drawing.Point(22, 302)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx31.TabIndex = 1595
        Me.LabelEx31.Text = " 10"
        Me.LabelEx31.Value = " 10"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx35.Group = Nothing
        Me.LabelEx35.GuideText = Nothing
        Me.LabelEx35.Location = New System.Drawing.Point(22, 333)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx35.TabIndex = 1596
        Me.LabelEx35.Text = " 11"
        Me.LabelEx35.Value = " 11"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx39.Group = Nothing
        Me.LabelEx39.GuideText = Nothing
        Me.LabelEx39.Location = New System.Drawing.Point(22, 366)
        Me.LabelEx39.Name = "LabelEx39"
    End Sub

End Class
