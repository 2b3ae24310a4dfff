Partial Public Class UC420107M05P01V01_Kokyaku
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは、Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtKokyakuTel_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuTel_1.Format = Nothing
        Me.txtKokyakuTel_1.Group = CType(0, Short)
        Me.txtKokyakuTel_1.GuideText = Nothing
        Me.txtKokyakuTel_1.HighLightText = True
        Me.txtKokyakuTel_1.IsRequired = False
        Me.txtKokyakuTel_1.LinkLabelControl = Nothing
        Me.txtKokyakuTel_1.Location = New System.Drawing.Point(226, 457)
        Me.txtKokyakuTel_1.Name = "txtKokyakuTel_1"
        Me.txtKokyakuTel_1.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuTel_1.TabIndex = 43
        Me.txtKokyakuTel_1.Tag = "9"
        Me.txtKokyakuTel_1.Value = ""
        '
        'lblKokyakuTel
        '
        Me.lblKokyakuTel.AutoSize = True
        Me.lblKokyakuTel.Group = CType(0, Short)
        Me.lblKokyakuTel.GuideText = Nothing
        Me.lblKokyakuTel.Location = New System.Drawing.Point(154, 460)
        Me.lblKokyakuTel.Name = "lblKokyakuTel"
        Me.lblKokyakuTel.Size = New System.Drawing.Size(55, 12)
        Me.lblKokyakuTel.TabIndex = 42
        Me.lblKokyakuTel.Text = "電話番号:"
        Me.lblKokyakuTel.Value = "電話番号:"
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.Group = CType(0, Short)
        Me.LabelEx27.GuideText = Nothing
        Me.LabelEx27.Location = New System.Drawing.Point(255, 460)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx27.TabIndex = 41
        Me.LabelEx27.Text = "列目"
        Me.LabelEx27.Value = "列目"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(19, 450)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(740, 1)
        Me.Panel9.TabIndex = 40
        '
        'txtKokyakuAdr3
        '
        Me.txtKokyakuAdr3.AllowDrop = True
        Me.txtKokyakuAdr3.AllowSpace = False
        Me.txtKokyakuAdr3.BackColor = System.Drawing.Color.White
        Me.txtKokyakuAdr3.BgColor = System.Drawing.Color.White
        Me.txtKokyakuAdr3.CanCustomilze = True
        Me.txtKokyakuAdr3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuAdr3.Format = Nothing
        Me.txtKokyakuAdr3.Group = CType(0, Short)
        Me.txtKokyakuAdr3.GuideText = Nothing
        Me.txtKokyakuAdr3.HighLightText = True
        Me.txtKokyakuAdr3.IsRequired = False
        Me.txtKokyakuAdr3.LinkLabelControl = Nothing
        Me.txtKokyakuAdr3.Location = New System.Drawing.Point(226, 411)
        Me.txtKokyakuAdr3.Name = "txtKokyakuAdr3"
        Me.txtKokyakuAdr3.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuAdr3.TabIndex = 39
        Me.txtKokyakuAdr3.Tag = "9"
        Me.txtKokyakuAdr3.Value = ""
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.Group = CType(0, Short)
        Me.LabelEx23.GuideText = Nothing
        Me.LabelEx23.Location = New System.Drawing.Point(255, 414)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx23.TabIndex = 38
        Me.LabelEx23.Text = "列目"
        Me.LabelEx23.Value = "列目"
        '
        'txtKokyakuAdr1Fix
        '
        Me.txtKokyakuAdr1Fix.AllowSpace = False
        Me.txtKokyakuAdr1Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuAdr1Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuAdr1Fix.CanCustomilze = True
        Me.txtKokyakuAdr1Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuAdr1Fix.Format = Nothing
        Me.txtKokyakuAdr1Fix.Group = CType(0, Short)
        Me.txtKokyakuAdr1Fix.GuideText = Nothing
        Me.txtKokyakuAdr1Fix.HighLightText = True
        Me.txtKokyakuAdr1Fix.IsRequired = False
        Me.txtKokyakuAdr1Fix.LinkLabelControl = Nothing
        Me.txtKokyakuAdr1Fix.Location = New System.Drawing.Point(628, 318)
        Me.txtKokyakuAdr1Fix.Multiline = True
        Me.txtKokyakuAdr1Fix.Name = "txtKokyakuAdr1Fix"
        Me.txtKokyakuAdr1Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuAdr1Fix.TabIndex = 37
        Me.txtKokyakuAdr1Fix.Value = ""
        '
        'txtKokyakuAdr2
        '
        Me.txtKokyakuAdr2.AllowDrop = True
        Me.txtKokyakuAdr2.AllowSpace = False
        Me.txtKokyakuAdr2.BackColor = System.Drawing.Color.White
        Me.txtKokyakuAdr2.BgColor = System.Drawing.Color.White
        Me.txtKokyakuAdr2.CanCustomilze = True
        Me.txtKokyakuAdr2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuAdr2.Format = Nothing
        Me.txtKokyakuAdr2.Group = CType(0, Short)
        Me.txtKokyakuAdr2.GuideText = Nothing
        Me.txtKokyakuAdr2.HighLightText = True
        Me.txtKokyakuAdr2.IsRequired = False
        Me.txtKokyakuAdr2.LinkLabelControl = Nothing
        Me.txtKokyakuAdr2.Location = New System.Drawing.Point(226, 364)
        Me.txtKokyakuAdr2.Name = "txtKokyakuAdr2"
        Me.txtKokyakuAdr2.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuAdr2.TabIndex = 36
        Me.txtKokyakuAdr2.Tag = "9"
        Me.txtKokyakuAdr2.Value = ""
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.Group = CType(0, Short)
        Me.LabelEx20.GuideText = Nothing
        Me.LabelEx20.Location = New System.Drawing.Point(255, 367)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx20.TabIndex = 35
        Me.LabelEx20.Text = "列目"
        Me.LabelEx20.Value = "列目"
        '
        'txtKokyakuAdr1
        '
        Me.txtKokyakuAdr1.AllowDrop = True
        Me.txtKokyakuAdr1.AllowSpace = False
        Me.txtKokyakuAdr1.BackColor = System.Drawing.Color.White
        Me.txtKokyakuAdr1.BgColor = System.Drawing.Color.White
        Me.txtKokyakuAdr1.CanCustomilze = True
        Me.txtKokyakuAdr1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuAdr1.Format = Nothing
        Me.txtKokyakuAdr1.Group = CType(0, Short)
        Me.txtKokyakuAdr1.GuideText = Nothing
        Me.txtKokyakuAdr1.HighLightText = True
        Me.txtKokyakuAdr1.IsRequired = False
        Me.txtKokyakuAdr1.LinkLabelControl = Nothing
        Me.txtKokyakuAdr1.Location = New System.Drawing.Point(226, 318)
        Me.txtKokyakuAdr1.Name = "txtKokyakuAdr1"
        Me.txtKokyakuAdr1.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuAdr1.TabIndex = 34
        Me.txtKokyakuAdr1.Tag = "9"
        Me.txtKokyakuAdr1.Value = ""
        '
        'lblKokyakuAdr1
        '
        Me.lblKokyakuAdr1.AutoSize = True
        Me.lblKokyakuAdr1.Group = CType(0, Short)
        Me.lblKokyakuAdr1.GuideText = Nothing
        Me.lblKokyakuAdr1.Location = New System.Drawing.Point(178, 321)
        Me.lblKokyakuAdr1.Name = "lblKokyakuAdr1"
        Me.lblKokyakuAdr1.Size = New System.Drawing.Size(31, 12)
        Me.lblKokyakuAdr1.TabIndex = 33
        Me.lblKokyakuAdr1.Text = "住所:"
        Me.lblKokyakuAdr1.Value = "住所:"
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.Group = CType(0, Short)
        Me.LabelEx22.GuideText = Nothing
        Me.LabelEx22.Location = New System.Drawing.Point(255, 321)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx22.TabIndex = 32
        Me.LabelEx22.Text = "列目"
        Me.LabelEx22.Value = "列目"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(19, 310)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(740, 1)
        Me.Panel8.TabIndex = 31
        '
        'cmbtxtKeishoKbn
        '
        Me.cmbtxtKeishoKbn.BackColor = System.Drawing.Color.White
        Me.cmbtxtKeishoKbn.BgColor = System.Drawing.Color.White
        Me.cmbtxtKeishoKbn.CanCustomilze = True
        Me.cmbtxtKeishoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtxtKeishoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbtxtKeishoKbn.FormattingEnabled = True
        Me.cmbtxtKeishoKbn.Group = CType(0, Short)
        Me.cmbtxtKeishoKbn.GuideText = Nothing
        Me.cmbtxtKeishoKbn.IsRequired = False
        Me.cmbtxtKeishoKbn.KBN_NAME = "敬称区分"
        Me.cmbtxtKeishoKbn.Location = New System.Drawing.Point(628, 284)
        Me.cmbtxtKeishoKbn.Name = "cmbtxtKeishoKbn"
        Me.cmbtxtKeishoKbn.Size = New System.Drawing.Size(76, 20)
        Me.cmbtxtKeishoKbn.TabIndex = 30
        Me.cmbtxtKeishoKbn.Value = ""
        '
        'txtKeishoKbn
        '
        Me.txtKeishoKbn.AllowDrop = True
        Me.txtKeishoKbn.AllowSpace = False
        Me.txtKeishoKbn.BackColor = System.Drawing.Color.White
        Me.txtKeishoKbn.BgColor = System.Drawing.Color.White
        Me.txtKeishoKbn.CanCustomilze = True
        Me.txtKeishoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKeishoKbn.Format = Nothing
        Me.txtKeishoKbn.Group = CType(0, Short)
        Me.txtKeishoKbn.GuideText = Nothing
        Me.txtKeishoKbn.HighLightText = True
        Me.txtKeishoKbn.IsRequired = False
        Me.txtKeishoKbn.LinkLabelControl = Nothing
        Me.txtKeishoKbn.Location = New System.Drawing.Point(226, 284)
        Me.txtKeishoKbn.Name = "txtKeishoKbn"
        Me.txtKeishoKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtKeishoKbn.TabIndex = 29
        Me.txtKeishoKbn.Tag = "9"
        Me.txtKeishoKbn.Value = ""
        '
        'lblKeishoKbn
        '
        Me.lblKeishoKbn.AutoSize = True
        Me.lblKeishoKbn.Group = CType(0, Short)
        Me.lblKeishoKbn.GuideText = Nothing
        Me.lblKeishoKbn.Location = New System.Drawing.Point(154, 287)
        Me.lblKeishoKbn.Name = "lblKeishoKbn"
        Me.lblKeishoKbn.Size = New System.Drawing.Size(55, 12)
        Me.lblKeishoKbn.TabIndex = 28
        Me.lblKeishoKbn.Text = "敬称区分:"
        Me.lblKeishoKbn.Value = "敬称区分:"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.Group = CType(0, Short)
        Me.LabelEx19.GuideText = Nothing
        Me.LabelEx19.Location = New System.Drawing.Point(255, 287)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx19.TabIndex = 27
        Me.LabelEx19.Text = "列目"
        Me.LabelEx19.Value = "列目"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(19, 277)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(740, 1)
        Me.Panel7.TabIndex = 26
        '
        'txtKokyakukana1KnFix
        '
        Me.txtKokyakukana1KnFix.AllowSpace = False
        Me.txtKokyakukana1KnFix.BackColor = System.Drawing.Color.White
        Me.txtKokyakukana1KnFix.BgColor = System.Drawing.Color.White
        Me.txtKokyakukana1KnFix.CanCustomilze = True
        Me.txtKokyakukana1KnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakukana1KnFix.Format = Nothing
        Me.txtKokyakukana1KnFix.Group = CType(0, Short)
        Me.txtKokyakukana1KnFix.GuideText = Nothing
        Me.txtKokyakukana1KnFix.HighLightText = True
        Me.txtKokyakukana1KnFix.IsRequired = False
        Me.txtKokyakukana1KnFix.LinkLabelControl = Nothing
        Me.txtKokyakukana1KnFix.Location = New System.Drawing.Point(628, 195)
        Me.txtKokyakukana1KnFix.Multiline = True
        Me.txtKokyakukana1KnFix.Name = "txtKokyakukana1KnFix"
        Me.txtKokyakukana1KnFix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakukana1KnFix.TabIndex = 25
        Me.txtKokyakukana1KnFix.Value = ""
        '
        'txtKokyakukana2Kn
        '
        Me.txtKokyakukana2Kn.AllowDrop = True
        Me.txtKokyakukana2Kn.AllowSpace = False
        Me.txtKokyakukana2Kn.BackColor = System.Drawing.Color.White
        Me.txtKokyakukana2Kn.BgColor = System.Drawing.Color.White
        Me.txtKokyakukana2Kn.CanCustomilze = True
        Me.txtKokyakukana2Kn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakukana2Kn.Format = Nothing
        Me.txtKokyakukana2Kn.Group = CType(0, Short)
        Me.txtKokyakukana2Kn.GuideText = Nothing
        Me.txtKokyakukana2Kn.HighLightText = True
        Me.txtKokyakukana2Kn.IsRequired = False
        Me.txtKokyakukana2Kn.LinkLabelControl = Nothing
        Me.txtKokyakukana2Kn.Location = New System.Drawing.Point(226, 239)
        Me.txtKokyakukana2Kn.Name = "txtKokyakukana2Kn"
        Me.txtKokyakukana2Kn.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakukana2Kn.TabIndex = 24
        Me.txtKokyakukana2Kn.Tag = "9"
        Me.txtKokyakukana2Kn.Value = ""
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.Group = CType(0, Short)
        Me.LabelEx15.GuideText = Nothing
        Me.LabelEx15.Location = New System.Drawing.Point(255, 242)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx15.TabIndex = 23
        Me.LabelEx15.Text = "列目"
        Me.LabelEx15.Value = "列目"
        '
        'txtKokyakukana1Kn
        '
        Me.txtKokyakukana1Kn.AllowDrop = True
        Me.txtKokyakukana1Kn.AllowSpace = False
        Me.txtKokyakukana1Kn.BackColor = System.Drawing.Color.White
        Me.txtKokyakukana1Kn.BgColor = System.Drawing.Color.White
        Me.txtKokyakukana1Kn.CanCustomilze = True
        Me.txtKokyakukana1Kn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakukana1Kn.Format = Nothing
        Me.txtKokyakukana1Kn.Group = CType(0, Short)
        Me.txtKokyakukana1Kn.GuideText = Nothing
        Me.txtKokyakukana1Kn.HighLightText = True
        Me.txtKokyakukana1Kn.IsRequired = False
        Me.txtKokyakukana1Kn.LinkLabelControl = Nothing
        Me.txtKokyakukana1Kn.Location = New System.Drawing.Point(226, 194)
        Me.txtKokyakukana1Kn.Name = "txtKokyakukana1Kn"
        Me.txtKokyakukana1Kn.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakukana1Kn.TabIndex = 22
        Me.txtKokyakukana1Kn.Tag = "9"
        Me.txtKokyakukana1Kn.Value = ""
        '
        'lblKokyakukana1Kn
        '
        Me.lblKokyakukana1Kn.AutoSize = True
        Me.lblKokyakukana1Kn.Group = CType(0, Short)
        Me.lblKokyakukana1Kn.GuideText = Nothing
        Me.lblKokyakukana1Kn.Location = New System.Drawing.Point(167, 198)
        Me.lblKokyakukana1Kn.Name = "lblKokyakukana1Kn"
        Me.lblKokyakukana1Kn.Size = New System.Drawing.Size(42, 12)
        Me.lblKokyakukana1Kn.TabIndex = 21
        Me.lblKokyakukana1Kn.Text = "フリガナ:"
        Me.lblKokyakukana1Kn.Value = "フリガナ:"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.Group = CType(0, Short)
        Me.LabelEx17.GuideText = Nothing
        Me.LabelEx17.Location = New System.Drawing.Point(255, 197)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx17.TabIndex = 20
        Me.LabelEx17.Text = "列目"
        Me.LabelEx17.Value = "列目"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(19, 189)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(740, 1)
        Me.Panel6.TabIndex = 19
        '
        'txtKokyaku1NmFix
        '
        Me.txtKokyaku1NmFix.AllowSpace = False
        Me.txtKokyaku1NmFix.BackColor = System.Drawing.Color.White
        Me.txtKokyaku1NmFix.BgColor = System.Drawing.Color.White
        Me.txtKokyaku1NmFix.CanCustomilze = True
        Me.txtKokyaku1NmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyaku1NmFix.Format = Nothing
        Me.txtKokyaku1NmFix.Group = CType(0, Short)
        Me.txtKokyaku1NmFix.GuideText = Nothing
        Me.txtKokyaku1NmFix.HighLightText = True
        Me.txtKokyaku1NmFix.IsRequired = False
        Me.txtKokyaku1NmFix.LinkLabelControl = Nothing
        Me.txtKokyaku1NmFix.Location = New System.Drawing.Point(628, 106)
        Me.txtKokyaku1NmFix.Multiline = True
        Me.txtKokyaku1NmFix.Name = "txtKokyaku1NmFix"
        Me.txtKokyaku1NmFix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyaku1NmFix.TabIndex = 18
        Me.txtKokyaku1NmFix.Value = ""
        '
        'txtKokyaku2Nm
        '
        Me.txtKokyaku2Nm.AllowDrop = True
        Me.txtKokyaku2Nm.AllowSpace = False
        Me.txtKokyaku2Nm.BackColor = System.Drawing.Color.White
        Me.txtKokyaku2Nm.BgColor = System.Drawing.Color.White
        Me.txtKokyaku2Nm.CanCustomilze = True
        Me.txtKokyaku2Nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyaku2Nm.Format = Nothing
        Me.txtKokyaku2Nm.Group = CType(0, Short)
        Me.txtKokyaku2Nm.GuideText = Nothing
        Me.txtKokyaku2Nm.HighLightText = True
        Me.txtKokyaku2Nm.IsRequired = False
        Me.txtKokyaku2Nm.LinkLabelControl = Nothing
        Me.txtKokyaku2Nm.Location = New System.Drawing.Point(226, 151)
        Me.txtKokyaku2Nm.Name = "txtKokyaku2Nm"
        Me.txtKokyaku2Nm.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyaku2Nm.TabIndex = 17
        Me.txtKokyaku2Nm.Tag = "9"
        Me.txtKokyaku2Nm.Value = ""
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.Group = CType(0, Short)
        Me.LabelEx14.GuideText = Nothing
        Me.LabelEx14.Location = New System.Drawing.Point(255, 154)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx14.TabIndex = 16
        Me.LabelEx14.Text = "列目"
        Me.LabelEx14.Value = "列目"
        '
        'cmbKokyakuSyukaSbt
        '
        Me.cmbKokyakuSyukaSbt.BackColor = System.Drawing.Color.White
        Me.cmbKokyakuSyukaSbt.BgColor = System.Drawing.Color.White
        Me.cmbKokyakuSyukaSbt.CanCustomilze = True
        Me.cmbKokyakuSyukaSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKokyakuSyukaSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbKokyakuSyukaSbt.FormattingEnabled = True
        Me.cmbKokyakuSyukaSbt.Group = CType(0, Short)
        Me.cmbKokyakuSyukaSbt.GuideText = Nothing
        Me.cmbKokyakuSyukaSbt.IsRequired = False
        Me.cmbKokyakuSyukaSbt.KBN_NAME = "顧客集荷先種別"
        Me.cmbKokyakuSyukaSbt.Location = New System.Drawing.Point(628, 73)
        Me.cmbKokyakuSyukaSbt.Name = "cmbKokyakuSyukaSbt"
        Me.cmbKokyakuSyukaSbt.Size = New System.Drawing.Size(76, 20)
        Me.cmbKokyakuSyukaSbt.TabIndex = 15
        Me.cmbKokyakuSyukaSbt.Value = ""
        '
        'txtKokyaku1Nm
        '
        Me.txtKokyaku1Nm.AllowDrop = True
        Me.txtKokyaku1Nm.AllowSpace = False
        Me.txtKokyaku1Nm.BackColor = System.Drawing.Color.White
        Me.txtKokyaku1Nm.BgColor = System.Drawing.Color.White
        Me.txtKokyaku1Nm.CanCustomilze = True
        Me.txtKokyaku1Nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyaku1Nm.Format = Nothing
        Me.txtKokyaku1Nm.Group = CType(0, Short)
        Me.txtKokyaku1Nm.GuideText = Nothing
        Me.txtKokyaku1Nm.HighLightText = True
        Me.txtKokyaku1Nm.IsRequired = False
        Me.txtKokyaku1Nm.LinkLabelControl = Nothing
        Me.txtKokyaku1Nm.Location = New System.Drawing.Point(226, 106)
        Me.txtKokyaku1Nm.Name = "txtKokyaku1Nm"
        Me.txtKokyaku1Nm.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyaku1Nm.TabIndex = 14
        Me.txtKokyaku1Nm.Tag = "9"
        Me.txtKokyaku1Nm.Value = ""
        '
        'txtKokyakuSyukaSbt
        '
        Me.txtKokyakuSyukaSbt.AllowDrop = True
        Me.txtKokyakuSyukaSbt.AllowSpace = False
        Me.txtKokyakuSyukaSbt.BackColor = System.Drawing.Color.White
        Me.txtKokyakuSyukaSbt.BgColor = System.Drawing.Color.White
        Me.txtKokyakuSyukaSbt.CanCustomilze = True
        Me.txtKokyakuSyukaSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuSyukaSbt.Format = Nothing
        Me.txtKokyakuSyukaSbt.Group = CType(0, Short)
        Me.txtKokyakuSyukaSbt.GuideText = Nothing
        Me.txtKokyakuSyukaSbt.HighLightText = True
        Me.txtKokyakuSyukaSbt.IsRequired = False
        Me.txtKokyakuSyukaSbt.LinkLabelControl = Nothing
        Me.txtKokyakuSyukaSbt.Location = New System.Drawing.Point(226, 73)
        Me.txtKokyakuSyukaSbt.Name = "txtKokyakuSyukaSbt"
        Me.txtKokyakuSyukaSbt.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuSyukaSbt.TabIndex = 14
        Me.txtKokyakuSyukaSbt.Tag = "9"
        Me.txtKokyakuSyukaSbt.Value = ""
        '
        'lblKokyaku1Nm
        '
        Me.lblKokyaku1Nm.AutoSize = True
        Me.lblKokyaku1Nm.Group = CType(0, Short)
        Me.lblKokyaku1Nm.GuideText = Nothing
        Me.lblKokyaku1Nm.Location = New System.Drawing.Point(178, 109)
        Me.lblKokyaku1Nm.Name = "lblKokyaku1Nm"
        Me.lblKokyaku1Nm.Size = New System.Drawing.Size(31, 12)
        Me.lblKokyaku1Nm.TabIndex = 13
        Me.lblKokyaku1Nm.Text = "名称:"
        Me.lblKokyaku1Nm.Value = "名称:"
        '
        'lblKokyakuSyukaSbt
        '
        Me.lblKokyakuSyukaSbt.AutoSize = True
        Me.lblKokyakuSyukaSbt.Group = CType(0, Short)
        Me.lblKokyakuSyukaSbt.GuideText = Nothing
        Me.lblKokyakuSyukaSbt.Location = New System.Drawing.Point(118, 76)
        Me.lblKokyakuSyukaSbt.Name = "lblKokyakuSyukaSbt"
        Me.lblKokyakuSyukaSbt.Size = New System.Drawing.Size(91, 12)
        Me.lblKokyakuSyukaSbt.TabIndex = 13
        Me.lblKokyakuSyukaSbt.Text = "顧客集荷先種別:"
        Me.lblKokyakuSyukaSbt.Value = "顧客集荷先種別:"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.Group = CType(0, Short)
        Me.LabelEx13.GuideText = Nothing
        Me.LabelEx13.Location = New System.Drawing.Point(255, 109)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx13.TabIndex = 12
        Me.LabelEx13.Text = "列目"
        Me.LabelEx13.Value = "列目"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.Group = CType(0, Short)
        Me.LabelEx11.GuideText = Nothing
        Me.LabelEx11.Location = New System.Drawing.Point(255, 76)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx11.TabIndex = 12
        Me.LabelEx11.Text = "列目"
        Me.LabelEx11.Value = "列目"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(19, 99)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(740, 1)
        Me.Panel5.TabIndex = 11
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(19, 66)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(740, 1)
        Me.Panel4.TabIndex = 11
        '
        'cmbKokyakuOtodokeSbt
        '
        Me.cmbKokyakuOtodokeSbt.BackColor = System.Drawing.Color.White
        Me.cmbKokyakuOtodokeSbt.BgColor = System.Drawing.Color.White
        Me.cmbKokyakuOtodokeSbt.CanCustomilze = True
        Me.cmbKokyakuOtodokeSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKokyakuOtodokeSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbKokyakuOtodokeSbt.FormattingEnabled = True
        Me.cmbKokyakuOtodokeSbt.Group = CType(0, Short)
        Me.cmbKokyakuOtodokeSbt.GuideText = Nothing
        Me.cmbKokyakuOtodokeSbt.IsRequired = False
        Me.cmbKokyakuOtodokeSbt.KBN_NAME = "顧客お届け先種別"
        Me.cmbKokyakuOtodokeSbt.Location = New System.Drawing.Point(628, 40)
        Me.cmbKokyakuOtodokeSbt.Name = "cmbKokyakuOtodokeSbt"
        Me.cmbKokyakuOtodokeSbt.Size = New System.Drawing.Size(76, 20)
        Me.cmbKokyakuOtodokeSbt.TabIndex = 10
        Me.cmbKokyakuOtodokeSbt.Value = ""
        '
        'txtKokyakuOtodokeSbt
        '
        Me.txtKokyakuOtodokeSbt.AllowDrop = True
        Me.txtKokyakuOtodokeSbt.AllowSpace = False
        Me.txtKokyakuOtodokeSbt.BackColor = System.Drawing.Color.White
        Me.txtKokyakuOtodokeSbt.BgColor = System.Drawing.Color.White
        Me.txtKokyakuOtodokeSbt.CanCustomilze = True
        Me.txtKokyakuOtodokeSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuOtodokeSbt.Format = Nothing
        Me.txtKokyakuOtodokeSbt.Group = CType(0, Short)
        Me.txtKokyakuOtodokeSbt.GuideText = Nothing
        Me.txtKokyakuOtodokeSbt.HighLightText = True
        Me.txtKokyakuOtodokeSbt.IsRequired = False
        Me.txtKokyakuOtodokeSbt.LinkLabelControl = Nothing
        Me.txtKokyakuOtodokeSbt.Location = New System.Drawing.Point(226, 40)
        Me.txtKokyakuOtodokeSbt.Name = "txtKokyakuOtodokeSbt"
        Me.txtKokyakuOtodokeSbt.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuOtodokeSbt.TabIndex = 9
        Me.txtKokyakuOtodokeSbt.Tag = "9"
        Me.txtKokyakuOtodokeSbt.Value = ""
        '
        'lblKokyakuOtodokeSbt
        '
        Me.lblKokyakuOtodokeSbt.AutoSize = True
        Me.lblKokyakuOtodokeSbt.Group = CType(0, Short)
        Me.lblKokyakuOtodokeSbt.GuideText = Nothing
        Me.lblKokyakuOtodokeSbt.Location = New System.Drawing.Point(110, 43)
        Me.lblKokyakuOtodokeSbt.Name = "lblKokyakuOtodokeSbt"
        Me.lblKokyakuOtodokeSbt.Size = New System.Drawing.Size(99, 12)
        Me.lblKokyakuOtodokeSbt.TabIndex = 8
        Me.lblKokyakuOtodokeSbt.Text = "顧客お届け先種別:"
        Me.lblKokyakuOtodokeSbt.Value = "顧客お届け先種別:"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.Group = CType(0, Short)
        Me.LabelEx9.GuideText = Nothing
        Me.LabelEx9.Location = New System.Drawing.Point(255, 43)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx9.TabIndex = 7
        Me.LabelEx9.Text = "列目"
        Me.LabelEx9.Value = "列目"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(19, 33)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(740, 1)
        Me.Panel3.TabIndex = 6
        '
        'cmbKokyakuGoiraiSbt
        '
        Me.cmbKokyakuGoiraiSbt.BackColor = System.Drawing.Color.White
        Me.cmbKokyakuGoiraiSbt.BgColor = System.Drawing.Color.White
        Me.cmbKokyakuGoiraiSbt.CanCustomilze = True
        Me.cmbKokyakuGoiraiSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKokyakuGoiraiSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbKokyakuGoiraiSbt.FormattingEnabled = True
        Me.cmbKokyakuGoiraiSbt.Group = CType(0, Short)
        Me.cmbKokyakuGoiraiSbt.GuideText = Nothing
        Me.cmbKokyakuGoiraiSbt.IsRequired = False
        Me.cmbKokyakuGoiraiSbt.KBN_NAME = "顧客ご依頼主種別"
        Me.cmbKokyakuGoiraiSbt.Location = New System.Drawing.Point(628, 7)
        Me.cmbKokyakuGoiraiSbt.Name = "cmbKokyakuGoiraiSbt"
        Me.cmbKokyakuGoiraiSbt.Size = New System.Drawing.Size(76, 20)
        Me.cmbKokyakuGoiraiSbt.TabIndex = 5
        Me.cmbKokyakuGoiraiSbt.Value = ""
        '
        'txtKokyakuGoiraiSbt
        '
        Me.txtKokyakuGoiraiSbt.AllowDrop = True
        Me.txtKokyakuGoiraiSbt.AllowSpace = False
        Me.txtKokyakuGoiraiSbt.BackColor = System.Drawing.Color.White
        Me.txtKokyakuGoiraiSbt.BgColor = System.Drawing.Color.White
        Me.txtKokyakuGoiraiSbt.CanCustomilze = True
        Me.txtKokyakuGoiraiSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuGoiraiSbt.Format = Nothing
        Me.txtKokyakuGoiraiSbt.Group = CType(0, Short)
        Me.txtKokyakuGoiraiSbt.GuideText = Nothing
        Me.txtKokyakuGoiraiSbt.HighLightText = True
        Me.txtKokyakuGoiraiSbt.IsRequired = False
        Me.txtKokyakuGoiraiSbt.LinkLabelControl = Nothing
        Me.txtKokyakuGoiraiSbt.Location = New System.Drawing.Point(226, 7)
        Me.txtKokyakuGoiraiSbt.Name = "txtKokyakuGoiraiSbt"
        Me.txtKokyakuGoiraiSbt.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuGoiraiSbt.TabIndex = 4
        Me.txtKokyakuGoiraiSbt.Tag = "9"
        Me.txtKokyakuGoiraiSbt.Value = ""
        '
        'lblKokyakuGoiraiSbt
        '
        Me.lblKokyakuGoiraiSbt.AutoSize = True
        Me.lblKokyakuGoiraiSbt.Group = CType(0, Short)
        Me.lblKokyakuGoiraiSbt.GuideText = Nothing
        Me.lblKokyakuGoiraiSbt.Location = New System.Drawing.Point(109, 10)
        Me.lblKokyakuGoiraiSbt.Name = "lblKokyakuGoiraiSbt"
        Me.lblKokyakuGoiraiSbt.Size = New System.Drawing.Size(100, 12)
        Me.lblKokyakuGoiraiSbt.TabIndex = 3
        Me.lblKokyakuGoiraiSbt.Text = "顧客ご依頼主種別:"
        Me.lblKokyakuGoiraiSbt.Value = "顧客ご依頼主種別:"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.Group = CType(0, Short)
        Me.LabelEx7.GuideText = Nothing
        Me.LabelEx7.Location = New System.Drawing.Point(255, 10)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx7.TabIndex = 2
        Me.LabelEx7.Text = "列目"
        Me.LabelEx7.Value = "列目"

    End Sub

End Class
