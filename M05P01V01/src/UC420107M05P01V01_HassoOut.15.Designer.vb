Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'lblShohinJyuryoAmn
        '
        Me.lblShohinJyuryoAmn.Size = New System.Drawing.Size(84, 13)
        Me.lblShohinJyuryoAmn.TabIndex = 693
        Me.lblShohinJyuryoAmn.Text = "重量（ｇ）:"
        Me.lblShohinJyuryoAmn.Value = "重量（ｇ）:"
        '
        'LabelEx201
        '
        Me.LabelEx201.AutoSize = True
        Me.LabelEx201.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx201.Group = Nothing
        Me.LabelEx201.GuideText = Nothing
        Me.LabelEx201.Location = New System.Drawing.Point(332, 2388)
        Me.LabelEx201.Name = "LabelEx201"
        Me.LabelEx201.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx201.TabIndex = 682
        Me.LabelEx201.Text = "列目"
        Me.LabelEx201.Value = "列目"
        '
        'LabelEx195
        '
        Me.LabelEx195.AutoSize = True
        Me.LabelEx195.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx195.Group = Nothing
        Me.LabelEx195.GuideText = Nothing
        Me.LabelEx195.Location = New System.Drawing.Point(331, 2720)
        Me.LabelEx195.Name = "LabelEx195"
        Me.LabelEx195.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx195.TabIndex = 681
        Me.LabelEx195.Text = "列目"
        Me.LabelEx195.Value = "列目"
        '
        'LabelEx187
        '
        Me.LabelEx187.AutoSize = True
        Me.LabelEx187.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx187.Group = Nothing
        Me.LabelEx187.GuideText = Nothing
        Me.LabelEx187.Location = New System.Drawing.Point(332, 2621)
        Me.LabelEx187.Name = "LabelEx187"
        Me.LabelEx187.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx187.TabIndex = 679
        Me.LabelEx187.Text = "列目"
        Me.LabelEx187.Value = "列目"
        '
        'LabelEx186
        '
        Me.LabelEx186.AutoSize = True
        Me.LabelEx186.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx186.Group = Nothing
        Me.LabelEx186.GuideText = Nothing
        Me.LabelEx186.Location = New System.Drawing.Point(332, 2556)
        Me.LabelEx186.Name = "LabelEx186"
        Me.LabelEx186.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx186.TabIndex = 680
        Me.LabelEx186.Text = "列目"
        Me.LabelEx186.Value = "列目"
        '
        'LabelEx185
        '
        Me.LabelEx185.AutoSize = True
        Me.LabelEx185.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx185.Group = Nothing
        Me.LabelEx185.GuideText = Nothing
        Me.LabelEx185.Location = New System.Drawing.Point(332, 2588)
        Me.LabelEx185.Name = "LabelEx185"
        Me.LabelEx185.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx185.TabIndex = 684
        Me.LabelEx185.Text = "列目"
        Me.LabelEx185.Value = "列目"
        '
        'LabelEx184
        '
        Me.LabelEx184.AutoSize = True
        Me.LabelEx184.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx184.Group = Nothing
        Me.LabelEx184.GuideText = Nothing
        Me.LabelEx184.Location = New System.Drawing.Point(332, 2492)
        Me.LabelEx184.Name = "LabelEx184"
        Me.LabelEx184.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx184.TabIndex = 688
        Me.LabelEx184.Text = "列目"
        Me.LabelEx184.Value = "列目"
        '
        'LabelEx183
        '
        Me.LabelEx183.AutoSize = True
        Me.LabelEx183.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx183.Group = Nothing
        Me.LabelEx183.GuideText = Nothing
        Me.LabelEx183.Location = New System.Drawing.Point(332, 2524)
        Me.LabelEx183.Name = "LabelEx183"
        Me.LabelEx183.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx183.TabIndex = 689
        Me.LabelEx183.Text = "列目"
        Me.LabelEx183.Value = "列目"
        '
        'LabelEx182
        '
        Me.LabelEx182.AutoSize = True
        Me.LabelEx182.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx182.Group = Nothing
        Me.LabelEx182.GuideText = Nothing
        Me.LabelEx182.Location = New System.Drawing.Point(332, 2457)
        Me.LabelEx182.Name = "LabelEx182"
        Me.LabelEx182.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx182.TabIndex = 687
        Me.LabelEx182.Text = "列目"
        Me.LabelEx182.Value = "列目"
        '
        'LabelEx173
        '
        Me.LabelEx173.AutoSize = True
        Me.LabelEx173.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx173.Group = Nothing
        Me.LabelEx173.GuideText = Nothing
        Me.LabelEx173.Location = New System.Drawing.Point(332, 2652)
        Me.LabelEx173.Name = "LabelEx173"
        Me.LabelEx173.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx173.TabIndex = 686
        Me.LabelEx173.Text = "列目"
        Me.LabelEx173.Value = "列目"
        '
        'drpSyukaKeishoKbn
        '
        Me.drpSyukaKeishoKbn.BackColor = System.Drawing.Color.White
        Me.drpSyukaKeishoKbn.BgColor = System.Drawing.Color.White
        Me.drpSyukaKeishoKbn.CanCustomilze = True
        Me.drpSyukaKeishoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpSyukaKeishoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpSyukaKeishoKbn.FormattingEnabled = True
        Me.drpSyukaKeishoKbn.Group = Nothing
        Me.drpSyukaKeishoKbn.GuideText = Nothing
        Me.drpSyukaKeishoKbn.IsRequired = False
        Me.drpSyukaKeishoKbn.KBN_NAME = "敬称区分"
        Me.drpSyukaKeishoKbn.Location = New System.Drawing.Point(608, 2291)
        Me.drpSyukaKeishoKbn.Name = "drpSyukaKeishoKbn"
        Me.drpSyukaKeishoKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpSyukaKeishoKbn.TabIndex = 666
        Me.drpSyukaKeishoKbn.Value = ""
        '
        'txtSyukaKokyakuJisFix
        '
        Me.txtSyukaKokyakuJisFix.AllowSpace = False
        Me.txtSyukaKokyakuJisFix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuJisFix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuJisFix.CanCustomilze = True
        Me.txtSyukaKokyakuJisFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuJisFix.Format = Nothing
        Me.txtSyukaKokyakuJisFix.Group = Nothing
        Me.txtSyukaKokyakuJisFix.GuideText = Nothing
        Me.txtSyukaKokyakuJisFix.HighLightText = True
        Me.txtSyukaKokyakuJisFix.IsRequired = False
        Me.txtSyukaKokyakuJisFix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuJisFix.Location = New System.Drawing.Point(608, 2353)
        Me.txtSyukaKokyakuJisFix.Name = "txtSyukaKokyakuJisFix"
        Me.txtSyukaKokyakuJisFix.Size = New System.Drawing.Size(58, 19)
        Me.txtSyukaKokyakuJisFix.TabIndex = 661
        Me.txtSyukaKokyakuJisFix.Value = ""
        '
        'txtSyukaKokyakuTelFix
        '
        Me.txtSyukaKokyakuTelFix.AllowSpace = False
        Me.txtSyukaKokyakuTelFix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTelFix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTelFix.CanCustomilze = True
        Me.txtSyukaKokyakuTelFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuTelFix.Format = Nothing
        Me.txtSyukaKokyakuTelFix.Group = Nothing
        Me.txtSyukaKokyakuTelFix.GuideText = Nothing
        Me.txtSyukaKokyakuTelFix.HighLightText = True
        Me.txtSyukaKokyakuTelFix.IsRequired = False
        Me.txtSyukaKokyakuTelFix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuTelFix.Location = New System.Drawing.Point(608, 2323)
        Me.txtSyukaKokyakuTelFix.Name = "txtSyukaKokyakuTelFix"
        Me.txtSyukaKokyakuTelFix.Size = New System.Drawing.Size(125, 19)
        Me.txtSyukaKokyakuTelFix.TabIndex = 660
        Me.txtSyukaKokyakuTelFix.Value = ""
        '
        'txtSyukaKokyakuTel_3
        '
        Me.txtSyukaKokyakuTel_3.AllowDrop = True
        Me.txtSyukaKokyakuTel_3.AllowSpace = False
        Me.txtSyukaKokyakuTel_3.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTel_3.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTel_3.CanCustomilze = True
        Me.txtSyukaKokyakuTel_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuTel_3.Format = Nothing
        Me.txtSyukaKokyakuTel_3.Group = Nothing
        Me.txtSyukaKokyakuTel_3.GuideText = Nothing
        Me.txtSyukaKokyakuTel_3.HighLightText = True
        Me.txtSyukaKokyakuTel_3.IsRequired = False
        Me.txtSyukaKokyakuTel_3.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuTel_3.Location = New System.Drawing.Point(471, 2323)
        Me.txtSyukaKokyakuTel_3.MaxLength = 4
        Me.txtSyukaKokyakuTel_3.Name = "txtSyukaKokyakuTel_3"
        Me.txtSyukaKokyakuTel_3.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuTel_3.TabIndex = 659
        Me.txtSyukaKokyakuTel_3.Tag = "9"
        Me.txtSyukaKokyakuTel_3.Value = ""
        '
        'txtSyukaKokyakuTel_2
        '
        Me.txtSyukaKokyakuTel_2.AllowDrop = True
        Me.txtSyukaKokyakuTel_2.AllowSpace = False
        Me.txtSyukaKokyakuTel_2.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTel_2.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTel_2.CanCustomilze = True
        Me.txtSyukaKokyakuTel_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuTel_2.Format = Nothing
        Me.txtSyukaKokyakuTel_2.Group = Nothing
        Me.txtSyukaKokyakuTel_2.GuideText = Nothing
        Me.txtSyukaKokyakuTel_2.HighLightText = True
        Me.txtSyukaKokyakuTel_2.IsRequired = False
        Me.txtSyukaKokyakuTel_2.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuTel_2.Location = New System.Drawing.Point(387, 2323)
        Me.txtSyukaKokyakuTel_2.MaxLength = 4
        Me.txtSyukaKokyakuTel_2.Name = "txtSyukaKokyakuTel_2"
        Me.txtSyukaKokyakuTel_2.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuTel_2.TabIndex = 662
        Me.txtSyukaKokyakuTel_2.Tag = "9"
        Me.txtSyukaKokyakuTel_2.Value = ""
        '
        'txtSyukaKokyakuJis
        '
        Me.txtSyukaKokyakuJis.AllowDrop = True
        Me.txtSyukaKokyakuJis.AllowSpace = False
        Me.txtSyukaKokyakuJis.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuJis.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuJis.CanCustomilze = True
        Me.txtSyukaKokyakuJis.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuJis.Format = Nothing
        Me.txtSyukaKokyakuJis.Group = Nothing
        Me.txtSyukaKokyakuJis.GuideText = Nothing
        Me.txtSyukaKokyakuJis.HighLightText = True
        Me.txtSyukaKokyakuJis.IsRequired = False
        Me.txtSyukaKokyakuJis.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuJis.Location = New System.Drawing.Point(303, 2353)
        Me.txtSyukaKokyakuJis.MaxLength = 4
        Me.txtSyukaKokyakuJis.Name = "txtSyukaKokyakuJis"
        Me.txtSyukaKokyakuJis.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuJis.TabIndex = 665
        Me.txtSyukaKokyakuJis.Tag = "9"
        Me.txtSyukaKokyakuJis.Value = ""
        '
        'txtSyukaKokyakuTel_1
        '
        Me.txtSyukaKokyakuTel_1.AllowDrop = True
        Me.txtSyukaKokyakuTel_1.AllowSpace = False
        Me.txtSyukaKokyakuTel_1.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTel_1.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuTel_1.CanCustomilze = True
        Me.txtSyukaKokyakuTel_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuTel_1.Format = Nothing
        Me.txtSyukaKokyakuTel_1.Group = Nothing
        Me.txtSyukaKokyakuTel_1.GuideText = Nothing
        Me.txtSyukaKokyakuTel_1.HighLightText = True
        Me.txtSyukaKokyakuTel_1.IsRequired = False
        Me.txtSyukaKokyakuTel_1.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuTel_1.Location = New System.Drawing.Point(303, 2323)
        Me.txtSyukaKokyakuTel_1.MaxLength = 4
        Me.txtSyukaKokyakuTel_1.Name = "txtSyukaKokyakuTel_1"
        Me.txtSyukaKokyakuTel_1.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuTel_1.TabIndex = 664
        Me.txtSyukaKokyakuTel_1.Tag = "9"
        Me.txtSyukaKokyakuTel_1.Value = ""
        '
        'txtSyukaKeishoKbn
        '
        Me.txtSyukaKeishoKbn.AllowDrop = True
        Me.txtSyukaKeishoKbn.AllowSpace = False
        Me.txtSyukaKeishoKbn.BackColor = System.Drawing.Color.White
        Me.txtSyukaKeishoKbn.BgColor = System.Drawing.Color.White
        Me.txtSyukaKeishoKbn.CanCustomilze = True
        Me.txtSyukaKeishoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKeishoKbn.Format = Nothing
        Me.txtSyukaKeishoKbn.Group = Nothing
        Me.txtSyukaKeishoKbn.GuideText = Nothing
        Me.txtSyukaKeishoKbn.HighLightText = True
        Me.txtSyukaKeishoKbn.IsRequired = False
        Me.txtSyukaKeishoKbn.LinkLabelControl = Nothing
        Me.txtSyukaKeishoKbn.Location = New System.Drawing.Point(303, 2291)
        Me.txtSyukaKeishoKbn.MaxLength = 4
        Me.txtSyukaKeishoKbn.Name = "txtSyukaKeishoKbn"
        Me.txtSyukaKeishoKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKeishoKbn.TabIndex = 663
        Me.txtSyukaKeishoKbn.Tag = "9"
        Me.txtSyukaKeishoKbn.Value = ""
        '
        'lblSyukaKeishoKbn
        '
        Me.lblSyukaKeishoKbn.AutoSize = True
        Me.lblSyukaKeishoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKeishoKbn.Group = Nothing
        Me.lblSyukaKeishoKbn.GuideText = Nothing
        Me.lblSyukaKeishoKbn.Location = New System.Drawing.Point(208, 2293)
        Me.lblSyukaKeishoKbn.Name = "lblSyukaKeishoKbn"
        Me.lblSyukaKeishoKbn.Size = New System.Drawing.Size(91, 13)
        Me.lblSyukaKeishoKbn.TabIndex = 657
        Me.lblSyukaKeishoKbn.Text = "集荷先 敬称:"
        Me.lblSyukaKeishoKbn.Value = "集荷先 敬称:"
        '
        'lblSyukaKokyakuJis
        '
        Me.lblSyukaKokyakuJis.AutoSize = True
        Me.lblSyukaKokyakuJis.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyakuJis.Group = Nothing
        Me.lblSyukaKokyakuJis.GuideText = Nothing
        Me.lblSyukaKokyakuJis.Location = New System.Drawing.Point(166, 2355)
        Me.lblSyukaKokyakuJis.Name = "lblSyukaKokyakuJis"
        Me.lblSyukaKokyakuJis.Size = New System.Drawing.Size(133, 13)
        Me.lblSyukaKokyakuJis.TabIndex = 658
        Me.lblSyukaKokyakuJis.Text = "集荷先 住所コード:"
        Me.lblSyukaKokyakuJis.Value = "集荷先 住所コード:"
        '
        'lblSyukaKokyakuTel
        '
        Me.lblSyukaKokyakuTel.AutoSize = True
        Me.lblSyukaKokyakuTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyakuTel.Group = Nothing
        Me.lblSyukaKokyakuTel.GuideText = Nothing
        Me.lblSyukaKokyakuTel.Location = New System.Drawing.Point(180, 2325)
        Me.lblSyukaKokyakuTel.Name = "lblSyukaKokyakuTel"
        Me.lblSyukaKokyakuTel.Size = New System.Drawing.Size(119, 13)
        Me.lblSyukaKokyakuTel.TabIndex = 656
        Me.lblSyukaKokyakuTel.Text = "集荷先 電話番号:"
        Me.lblSyukaKokyakuTel.Value = "集荷先 電話番号:"
        '
        'LabelEx177
        '
        Me.LabelEx177.AutoSize = True
        Me.LabelEx177.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx177.Group = Nothing
        Me.LabelEx177.GuideText = Nothing
        Me.LabelEx177.Location = New System.Drawing.Point(500, 2326)
        Me.LabelEx177.Name = "LabelEx177"
        Me.LabelEx177.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx177.TabIndex = 652
        Me.LabelEx177.Text = "列目"
        Me.LabelEx177.Value = "列目"
        '
        'LabelEx176
        '
        Me.LabelEx176.AutoSize = True
        Me.LabelEx176.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx176.Group = Nothing
        Me.LabelEx176.GuideText = Nothing
        Me.LabelEx176.Location = New System.Drawing.Point(416, 2326)
        Me.LabelEx176.Name = "LabelEx176"
        Me.LabelEx176.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx176.TabIndex = 651
        Me.LabelEx176.Text = "列目"
        Me.LabelEx176.Value = "列目"
        '
        'LabelEx174
        '
        Me.LabelEx174.AutoSize = True
        Me.LabelEx174.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx174.Group = Nothing
        Me.LabelEx174.GuideText = Nothing
        Me.LabelEx174.Location = New System.Drawing.Point(332, 2294)
        Me.LabelEx174.Name = "LabelEx174"
        Me.LabelEx174.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx174.TabIndex = 653
        Me.LabelEx174.Text = "列目"
        Me.LabelEx174.Value = "列目"
        '
        'LabelEx200
        '
        Me.LabelEx200.AutoSize = True
        Me.LabelEx200.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx200.Group = Nothing
        Me.LabelEx200.GuideText = Nothing
        Me.LabelEx200.Location = New System.Drawing.Point(332, 2356)
        Me.LabelEx200.Name = "LabelEx200"
        Me.LabelEx200.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx200.TabIndex = 655
        Me.LabelEx200.Text = "列目"
        Me.LabelEx200.Value = "列目"
        '
        'LabelEx172
        '
        Me.LabelEx172.AutoSize = True
        Me.LabelEx172.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx172.Group = Nothing
        Me.LabelEx172.GuideText = Nothing
        Me.LabelEx172.Location = New System.Drawing.Point(332, 2326)
        Me.LabelEx172.Name = "LabelEx172"
        Me.LabelEx172.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx172.TabIndex = 654
        Me.LabelEx172.Text = "列目"
        Me.LabelEx172.Value = "列目"
        '
        'txtSyukaKokyaku2NmFix
        '
        Me.txtSyukaKokyaku2NmFix.AllowSpace = False
        Me.txtSyukaKokyaku2NmFix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku2NmFix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku2NmFix.CanCustomilze = True
        Me.txtSyukaKokyaku2NmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyaku2NmFix.Format = Nothing
        Me.txtSyukaKokyaku2NmFix.Group = Nothing
        Me.txtSyukaKokyaku2NmFix.GuideText = Nothing
        Me.txtSyukaKokyaku2NmFix.HighLightText = True
        Me.txtSyukaKokyaku2NmFix.IsRequired = False
        Me.txtSyukaKokyaku2NmFix.LinkLabelControl = Nothing
        Me.txtSyukaKokyaku2NmFix.Location = New System.Drawing.Point(608, 2240)
        Me.txtSyukaKokyaku2NmFix.Multiline = True
        Me.txtSyukaKokyaku2NmFix.Name = "txtSyukaKokyaku2NmFix"
        Me.txtSyukaKokyaku2NmFix.Size = New System.Drawing.Size(150, 38)
        Me.txtSyukaKokyaku2NmFix.TabIndex = 633
        Me.txtSyukaKokyaku2NmFix.Value = ""
        '
        'txtSyukaKokyaku2Nm
        '
        Me.txtSyukaKokyaku2Nm.AllowDrop = True
        Me.txtSyukaKokyaku2Nm.AllowSpace = False
        Me.txtSyukaKokyaku2Nm.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku2Nm.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku2Nm.CanCustomilze = True
        Me.txtSyukaKokyaku2Nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyaku2Nm.Format = Nothing
        Me.txtSyukaKokyaku2Nm.Group = Nothing
        Me.txtSyukaKokyaku2Nm.GuideText = Nothing
        Me.txtSyukaKokyaku2Nm.HighLightText = True
        Me.txtSyukaKokyaku2Nm.IsRequired = False
        Me.txtSyukaKokyaku2Nm.LinkLabelControl = Nothing
        Me.txtSyukaKokyaku2Nm.Location = New System.Drawing.Point(303, 2250)
        Me.txtSyukaKokyaku2Nm.MaxLength = 4
        Me.txtSyukaKokyaku2Nm.Name = "txtSyukaKokyaku2Nm"
        Me.txtSyukaKokyaku2Nm.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyaku2Nm.TabIndex = 634
        Me.txtSyukaKokyaku2Nm.Tag = "9"
        Me.txtSyukaKokyaku2Nm.Value = ""
        '
        'lblSyukaKokyaku2Nm
        '
        Me.lblSyukaKokyaku2Nm.AutoSize = True
        Me.lblSyukaKokyaku2Nm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyaku2Nm.Group = Nothing
        Me.lblSyukaKokyaku2Nm.GuideText = Nothing
        Me.lblSyukaKokyaku2Nm.Location = New System.Drawing.Point(201, 2253)
        Me.lblSyukaKokyaku2Nm.Name = "lblSyukaKokyaku2Nm"
        Me.lblSyukaKokyaku2Nm.Size = New System.Drawing.Size(98, 13)
        Me.lblSyukaKokyaku2Nm.TabIndex = 632
        Me.lblSyukaKokyaku2Nm.Text = "集荷先 名称2:"
        Me.lblSyukaKokyaku2Nm.Value = "集荷先 名称2:"
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx53.Group = Nothing
        Me.LabelEx53.GuideText = Nothing
        Me.LabelEx53.Location = New System.Drawing.Point(332, 2253)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx53.TabIndex = 631
        Me.LabelEx53.Text = "列目"
        Me.LabelEx53.Value = "列目"
        '
        'txtSyukaKokyaku1NmFix
        '
        Me.txtSyukaKokyaku1NmFix.AllowSpace = False
        Me.txtSyukaKokyaku1NmFix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku1NmFix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku1NmFix.CanCustomilze = True
        Me.txtSyukaKokyaku1NmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyaku1NmFix.Format = Nothing
        Me.txtSyukaKokyaku1NmFix.Group = Nothing
        Me.txtSyukaKokyaku1NmFix.GuideText = Nothing
        Me.txtSyukaKokyaku1NmFix.HighLightText = True
        Me.txtSyukaKokyaku1NmFix.IsRequired = False
        Me.txtSyukaKokyaku1NmFix.LinkLabelControl = Nothing
        Me.txtSyukaKokyaku1NmFix.Location = New System.Drawing.Point(608, 2189)
        Me.txtSyukaKokyaku1NmFix.Multiline = True
        Me.txtSyukaKokyaku1NmFix.Name = "txtSyukaKokyaku1NmFix"
        Me.txtSyukaKokyaku1NmFix.Size = New System.Drawing.Size(150, 38)
        Me.txtSyukaKokyaku1NmFix.TabIndex = 627
        Me.txtSyukaKokyaku1NmFix.Value = ""
        '
        'txtSyukaKokyaku1Nm
        '
        Me.txtSyukaKokyaku1Nm.AllowDrop = True
        Me.txtSyukaKokyaku1Nm.AllowSpace = False
        Me.txtSyukaKokyaku1Nm.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku1Nm.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyaku1Nm.CanCustomilze = True
        Me.txtSyukaKokyaku1Nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyaku1Nm.Format = Nothing
        Me.txtSyukaKokyaku1Nm.Group = Nothing
        Me.txtSyukaKokyaku1Nm.GuideText = Nothing
        Me.txtSyukaKokyaku1Nm.HighLightText = True
        Me.txtSyukaKokyaku1Nm.IsRequired = False
        Me.txtSyukaKokyaku1Nm.LinkLabelControl = Nothing
        Me.txtSyukaKokyaku1Nm.Location = New System.Drawing.Point(303, 2199)
        Me.txtSyukaKokyaku1Nm.MaxLength = 4
        Me.txtSyukaKokyaku1Nm.Name = "txtSyukaKokyaku1Nm"
        Me.txtSyukaKokyaku1Nm.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyaku1Nm.TabIndex = 628
        Me.txtSyukaKokyaku1Nm.Tag = "9"
        Me.txtSyukaKokyaku1Nm.Value = ""
        '
        'lblSyukaKokyaku1Nm
        '
        Me.lblSyukaKokyaku1Nm.AutoSize = True
        Me.lblSyukaKokyaku1Nm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyaku1Nm.Group = Nothing
        Me.lblSyukaKokyaku1Nm.GuideText = Nothing
        Me.lblSyukaKokyaku1Nm.Location = New System.Drawing.Point(201, 2202)
        Me.lblSyukaKokyaku1Nm.Name = "lblSyukaKokyaku1Nm"
        Me.lblSyukaKokyaku1Nm.Size = New System.Drawing.Size(98, 13)
        Me.lblSyukaKokyaku1Nm.TabIndex = 626
        Me.lblSyukaKokyaku1Nm.Text = "集荷先 名称1:"
        Me.lblSyukaKokyaku1Nm.Value = "集荷先 名称1:"
        '
        'LabelEx160
        '
        Me.LabelEx160.AutoSize = True
        Me.LabelEx160.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx160.Group = Nothing
        Me.LabelEx160.GuideText = Nothing
        Me.LabelEx160.Location = New System.Drawing.Point(332, 2202)
        Me.LabelEx160.Name = "LabelEx160"
        Me.LabelEx160.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx160.TabIndex = 625
        Me.LabelEx160.Text = "列目"
        Me.LabelEx160.Value = "列目"
        '
        'txtSyukaKokyakuAdr3Fix
        '
        Me.txtSyukaKokyakuAdr3Fix.AllowSpace = False
        Me.txtSyukaKokyakuAdr3Fix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr3Fix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr3Fix.CanCustomilze = True
        Me.txtSyukaKokyakuAdr3Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuAdr3Fix.Format = Nothing
        Me.txtSyukaKokyakuAdr3Fix.Group = Nothing
        Me.txtSyukaKokyakuAdr3Fix.GuideText = Nothing
        Me.txtSyukaKokyakuAdr3Fix.HighLightText = True
        Me.txtSyukaKokyakuAdr3Fix.IsRequired = False
        Me.txtSyukaKokyakuAdr3Fix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuAdr3Fix.Location = New System.Drawing.Point(608, 2138)
        Me.txtSyukaKokyakuAdr3Fix.Multiline = True
        Me.txtSyukaKokyakuAdr3Fix.Name = "txtSyukaKokyakuAdr3Fix"
        Me.txtSyukaKokyakuAdr3Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtSyukaKokyakuAdr3Fix.TabIndex = 621
        Me.txtSyukaKokyakuAdr3Fix.Value = ""
        '
        'txtSyukaKokyakuAdr3
        '
        Me.txtSyukaKokyakuAdr3.AllowDrop = True
        Me.txtSyukaKokyakuAdr3.AllowSpace = False
        Me.txtSyukaKokyakuAdr3.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr3.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr3.CanCustomilze = True
        Me.txtSyukaKokyakuAdr3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuAdr3.Format = Nothing
        Me.txtSyukaKokyakuAdr3.Group = Nothing
        Me.txtSyukaKokyakuAdr3.GuideText = Nothing
        Me.txtSyukaKokyakuAdr3.HighLightText = True
        Me.txtSyukaKokyakuAdr3.IsRequired = False
        Me.txtSyukaKokyakuAdr3.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuAdr3.Location = New System.Drawing.Point(303, 2148)
        Me.txtSyukaKokyakuAdr3.MaxLength = 4
        Me.txtSyukaKokyakuAdr3.Name = "txtSyukaKokyakuAdr3"
        Me.txtSyukaKokyakuAdr3.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaKokyakuAdr3.TabIndex = 622
        Me.txtSyukaKokyakuAdr3.Tag = "9"
        Me.txtSyukaKokyakuAdr3.Value = ""
        '
        'lblSyukaKokyakuAdr3
        '
        Me.lblSyukaKokyakuAdr3.AutoSize = True
        Me.lblSyukaKokyakuAdr3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukaKokyakuAdr3.Group = Nothing
        Me.lblSyukaKokyakuAdr3.GuideText = Nothing
        Me.lblSyukaKokyakuAdr3.Location = New System.Drawing.Point(201, 2151)
        Me.lblSyukaKokyakuAdr3.Name = "lblSyukaKokyakuAdr3"
        Me.lblSyukaKokyakuAdr3.Size = New System.Drawing.Size(98, 13)
        Me.lblSyukaKokyakuAdr3.TabIndex = 620
        Me.lblSyukaKokyakuAdr3.Text = "集荷先 住所3:"
        Me.lblSyukaKokyakuAdr3.Value = "集荷先 住所3:"
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx49.Group = Nothing
        Me.LabelEx49.GuideText = Nothing
        Me.LabelEx49.Location = New System.Drawing.Point(332, 2151)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx49.TabIndex = 619
        Me.LabelEx49.Text = "列目"
        Me.LabelEx49.Value = "列目"
        '
        'txtSyukaKokyakuAdr2Fix
        '
        Me.txtSyukaKokyakuAdr2Fix.AllowSpace = False
        Me.txtSyukaKokyakuAdr2Fix.BackColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr2Fix.BgColor = System.Drawing.Color.White
        Me.txtSyukaKokyakuAdr2Fix.CanCustomilze = True
        Me.txtSyukaKokyakuAdr2Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaKokyakuAdr2Fix.Format = Nothing
        Me.txtSyukaKokyakuAdr2Fix.Group = Nothing
        Me.txtSyukaKokyakuAdr2Fix.GuideText = Nothing
        Me.txtSyukaKokyakuAdr2Fix.HighLightText = True
        Me.txtSyukaKokyakuAdr2Fix.IsRequired = False
        Me.txtSyukaKokyakuAdr2Fix.LinkLabelControl = Nothing
        Me.txtSyukaKokyakuAdr2Fix.Location = New System.Drawing.Point(608, 2087)
        Me.txtSyukaKokyakuAdr2Fix.Multiline = True
        Me.txtSyukaKokyakuAdr2Fix.Name = "txtSyukaKokyakuAdr2Fix"
    End Sub

End Class
