Partial Public Class UC420107M05P01V01_Kokyaku
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtHaitatsumailKbn
        '
        Me.txtHaitatsumailKbn.CanCustomilze = True
        Me.txtHaitatsumailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaitatsumailKbn.Format = Nothing
        Me.txtHaitatsumailKbn.Group = Nothing
        Me.txtHaitatsumailKbn.GuideText = Nothing
        Me.txtHaitatsumailKbn.HighLightText = True
        Me.txtHaitatsumailKbn.IsRequired = False
        Me.txtHaitatsumailKbn.LinkLabelControl = Nothing
        Me.txtHaitatsumailKbn.Location = New System.Drawing.Point(226, 1032)
        Me.txtHaitatsumailKbn.Name = "txtHaitatsumailKbn"
        Me.txtHaitatsumailKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtHaitatsumailKbn.TabIndex = 154
        Me.txtHaitatsumailKbn.Tag = "9"
        Me.txtHaitatsumailKbn.Value = ""
        '
        'lblHaitatsudomeKbn
        '
        Me.lblHaitatsudomeKbn.AutoSize = True
        Me.lblHaitatsudomeKbn.Group = Nothing
        Me.lblHaitatsudomeKbn.GuideText = Nothing
        Me.lblHaitatsudomeKbn.Location = New System.Drawing.Point(120, 1197)
        Me.lblHaitatsudomeKbn.Name = "lblHaitatsudomeKbn"
        Me.lblHaitatsudomeKbn.Size = New System.Drawing.Size(89, 12)
        Me.lblHaitatsudomeKbn.TabIndex = 128
        Me.lblHaitatsudomeKbn.Text = "配達店止め区分:"
        Me.lblHaitatsudomeKbn.Value = "配達店止め区分:"
        '
        'lblHaitatsumailKbn
        '
        Me.lblHaitatsumailKbn.AutoSize = True
        Me.lblHaitatsumailKbn.Group = Nothing
        Me.lblHaitatsumailKbn.GuideText = Nothing
        Me.lblHaitatsumailKbn.Location = New System.Drawing.Point(70, 1035)
        Me.lblHaitatsumailKbn.Name = "lblHaitatsumailKbn"
        Me.lblHaitatsumailKbn.Size = New System.Drawing.Size(139, 12)
        Me.lblHaitatsumailKbn.TabIndex = 153
        Me.lblHaitatsumailKbn.Text = "お届け予定メール利用区分:"
        Me.lblHaitatsumailKbn.Value = "お届け予定メール利用区分:"
        '
        'LabelEx54
        '
        Me.LabelEx54.AutoSize = True
        Me.LabelEx54.Group = Nothing
        Me.LabelEx54.GuideText = Nothing
        Me.LabelEx54.Location = New System.Drawing.Point(255, 1197)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx54.TabIndex = 127
        Me.LabelEx54.Text = "列目"
        Me.LabelEx54.Value = "列目"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.Group = Nothing
        Me.LabelEx44.GuideText = Nothing
        Me.LabelEx44.Location = New System.Drawing.Point(255, 1035)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx44.TabIndex = 152
        Me.LabelEx44.Text = "列目"
        Me.LabelEx44.Value = "列目"
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Location = New System.Drawing.Point(19, 1219)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(740, 1)
        Me.Panel33.TabIndex = 126
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Location = New System.Drawing.Point(19, 1057)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(740, 1)
        Me.Panel28.TabIndex = 151
        '
        'cmbSyukajikanKbn
        '
        Me.cmbSyukajikanKbn.BackColor = System.Drawing.Color.White
        Me.cmbSyukajikanKbn.BgColor = System.Drawing.Color.White
        Me.cmbSyukajikanKbn.CanCustomilze = True
        Me.cmbSyukajikanKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSyukajikanKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbSyukajikanKbn.FormattingEnabled = True
        Me.cmbSyukajikanKbn.Group = Nothing
        Me.cmbSyukajikanKbn.GuideText = Nothing
        Me.cmbSyukajikanKbn.IsRequired = False
        Me.cmbSyukajikanKbn.KBN_NAME = "集荷時間帯区分"
        Me.cmbSyukajikanKbn.Location = New System.Drawing.Point(628, 1161)
        Me.cmbSyukajikanKbn.Name = "cmbSyukajikanKbn"
        Me.cmbSyukajikanKbn.Size = New System.Drawing.Size(131, 20)
        Me.cmbSyukajikanKbn.TabIndex = 125
        Me.cmbSyukajikanKbn.Value = ""
        '
        'cmbTodokemailKbn
        '
        Me.cmbTodokemailKbn.BackColor = System.Drawing.Color.White
        Me.cmbTodokemailKbn.BgColor = System.Drawing.Color.White
        Me.cmbTodokemailKbn.CanCustomilze = True
        Me.cmbTodokemailKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTodokemailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbTodokemailKbn.FormattingEnabled = True
        Me.cmbTodokemailKbn.Group = Nothing
        Me.cmbTodokemailKbn.GuideText = Nothing
        Me.cmbTodokemailKbn.IsRequired = False
        Me.cmbTodokemailKbn.KBN_NAME = "お届け完了メール利用区分"
        Me.cmbTodokemailKbn.Location = New System.Drawing.Point(628, 999)
        Me.cmbTodokemailKbn.Name = "cmbTodokemailKbn"
        Me.cmbTodokemailKbn.Size = New System.Drawing.Size(76, 20)
        Me.cmbTodokemailKbn.TabIndex = 150
        Me.cmbTodokemailKbn.Value = ""
        '
        'txtSyukajikanKbn
        '
        Me.txtSyukajikanKbn.AllowDrop = True
        Me.txtSyukajikanKbn.AllowSpace = False
        Me.txtSyukajikanKbn.BackColor = System.Drawing.Color.White
        Me.txtSyukajikanKbn.BgColor = System.Drawing.Color.White
        Me.txtSyukajikanKbn.CanCustomilze = True
        Me.txtSyukajikanKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukajikanKbn.Format = Nothing
        Me.txtSyukajikanKbn.Group = Nothing
        Me.txtSyukajikanKbn.GuideText = Nothing
        Me.txtSyukajikanKbn.HighLightText = True
        Me.txtSyukajikanKbn.IsRequired = False
        Me.txtSyukajikanKbn.LinkLabelControl = Nothing
        Me.txtSyukajikanKbn.Location = New System.Drawing.Point(226, 1161)
        Me.txtSyukajikanKbn.Name = "txtSyukajikanKbn"
        Me.txtSyukajikanKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtSyukajikanKbn.TabIndex = 124
        Me.txtSyukajikanKbn.Tag = "9"
        Me.txtSyukajikanKbn.Value = ""
        '
        'txtTodokemailKbn
        '
        Me.txtTodokemailKbn.AllowDrop = True
        Me.txtTodokemailKbn.AllowSpace = False
        Me.txtTodokemailKbn.BackColor = System.Drawing.Color.White
        Me.txtTodokemailKbn.BgColor = System.Drawing.Color.White
        Me.txtTodokemailKbn.CanCustomilze = True
        Me.txtTodokemailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodokemailKbn.Format = Nothing
        Me.txtTodokemailKbn.Group = Nothing
        Me.txtTodokemailKbn.GuideText = Nothing
        Me.txtTodokemailKbn.HighLightText = True
        Me.txtTodokemailKbn.IsRequired = False
        Me.txtTodokemailKbn.LinkLabelControl = Nothing
        Me.txtTodokemailKbn.Location = New System.Drawing.Point(226, 999)
        Me.txtTodokemailKbn.Name = "txtTodokemailKbn"
        Me.txtTodokemailKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtTodokemailKbn.TabIndex = 149
        Me.txtTodokemailKbn.Tag = "9"
        Me.txtTodokemailKbn.Value = ""
        '
        'lblSyukajikanKbn
        '
        Me.lblSyukajikanKbn.AutoSize = True
        Me.lblSyukajikanKbn.Group = Nothing
        Me.lblSyukajikanKbn.GuideText = Nothing
        Me.lblSyukajikanKbn.Location = New System.Drawing.Point(118, 1164)
        Me.lblSyukajikanKbn.Name = "lblSyukajikanKbn"
        Me.lblSyukajikanKbn.Size = New System.Drawing.Size(91, 12)
        Me.lblSyukajikanKbn.TabIndex = 123
        Me.lblSyukajikanKbn.Text = "集荷時間帯区分:"
        Me.lblSyukajikanKbn.Value = "集荷時間帯区分:"
        '
        'lblTodokemailKbn
        '
        Me.lblTodokemailKbn.AutoSize = True
        Me.lblTodokemailKbn.Group = Nothing
        Me.lblTodokemailKbn.GuideText = Nothing
        Me.lblTodokemailKbn.Location = New System.Drawing.Point(70, 1002)
        Me.lblTodokemailKbn.Name = "lblTodokemailKbn"
        Me.lblTodokemailKbn.Size = New System.Drawing.Size(139, 12)
        Me.lblTodokemailKbn.TabIndex = 148
        Me.lblTodokemailKbn.Text = "お届け完了メール利用区分:"
        Me.lblTodokemailKbn.Value = "お届け完了メール利用区分:"
        '
        'LabelEx56
        '
        Me.LabelEx56.AutoSize = True
        Me.LabelEx56.Group = Nothing
        Me.LabelEx56.GuideText = Nothing
        Me.LabelEx56.Location = New System.Drawing.Point(255, 1164)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx56.TabIndex = 122
        Me.LabelEx56.Text = "列目"
        Me.LabelEx56.Value = "列目"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.Group = Nothing
        Me.LabelEx46.GuideText = Nothing
        Me.LabelEx46.Location = New System.Drawing.Point(255, 1002)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx46.TabIndex = 147
        Me.LabelEx46.Text = "列目"
        Me.LabelEx46.Value = "列目"
        '
        'Panel34
        '
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Location = New System.Drawing.Point(19, 1186)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(740, 1)
        Me.Panel34.TabIndex = 121
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Location = New System.Drawing.Point(19, 1024)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(740, 1)
        Me.Panel29.TabIndex = 146
        '
        'cmbHaitatsujikanKbn
        '
        Me.cmbHaitatsujikanKbn.BackColor = System.Drawing.Color.White
        Me.cmbHaitatsujikanKbn.BgColor = System.Drawing.Color.White
        Me.cmbHaitatsujikanKbn.CanCustomilze = True
        Me.cmbHaitatsujikanKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHaitatsujikanKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbHaitatsujikanKbn.FormattingEnabled = True
        Me.cmbHaitatsujikanKbn.Group = Nothing
        Me.cmbHaitatsujikanKbn.GuideText = Nothing
        Me.cmbHaitatsujikanKbn.IsRequired = False
        Me.cmbHaitatsujikanKbn.KBN_NAME = "配達時間帯区分"
        Me.cmbHaitatsujikanKbn.Location = New System.Drawing.Point(628, 1129)
        Me.cmbHaitatsujikanKbn.Name = "cmbHaitatsujikanKbn"
        Me.cmbHaitatsujikanKbn.Size = New System.Drawing.Size(131, 20)
        Me.cmbHaitatsujikanKbn.TabIndex = 120
        Me.cmbHaitatsujikanKbn.Value = ""
        '
        'txtHaitatsujikanKbn
        '
        Me.txtHaitatsujikanKbn.AllowDrop = True
        Me.txtHaitatsujikanKbn.AllowSpace = False
        Me.txtHaitatsujikanKbn.BackColor = System.Drawing.Color.White
        Me.txtHaitatsujikanKbn.BgColor = System.Drawing.Color.White
        Me.txtHaitatsujikanKbn.CanCustomilze = True
        Me.txtHaitatsujikanKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaitatsujikanKbn.Format = Nothing
        Me.txtHaitatsujikanKbn.Group = Nothing
        Me.txtHaitatsujikanKbn.GuideText = Nothing
        Me.txtHaitatsujikanKbn.HighLightText = True
        Me.txtHaitatsujikanKbn.IsRequired = False
        Me.txtHaitatsujikanKbn.LinkLabelControl = Nothing
        Me.txtHaitatsujikanKbn.Location = New System.Drawing.Point(226, 1129)
        Me.txtHaitatsujikanKbn.Name = "txtHaitatsujikanKbn"
        Me.txtHaitatsujikanKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtHaitatsujikanKbn.TabIndex = 119
        Me.txtHaitatsujikanKbn.Tag = "9"
        Me.txtHaitatsujikanKbn.Value = ""
        '
        'lblHaitatsujikanKbn
        '
        Me.lblHaitatsujikanKbn.AutoSize = True
        Me.lblHaitatsujikanKbn.Group = Nothing
        Me.lblHaitatsujikanKbn.GuideText = Nothing
        Me.lblHaitatsujikanKbn.Location = New System.Drawing.Point(118, 1132)
        Me.lblHaitatsujikanKbn.Name = "lblHaitatsujikanKbn"
        Me.lblHaitatsujikanKbn.Size = New System.Drawing.Size(91, 12)
        Me.lblHaitatsujikanKbn.TabIndex = 118
        Me.lblHaitatsujikanKbn.Text = "配達時間帯区分:"
        Me.lblHaitatsujikanKbn.Value = "配達時間帯区分:"
        '
        'LabelEx58
        '
        Me.LabelEx58.AutoSize = True
        Me.LabelEx58.Group = Nothing
        Me.LabelEx58.GuideText = Nothing
        Me.LabelEx58.Location = New System.Drawing.Point(255, 1132)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx58.TabIndex = 117
        Me.LabelEx58.Text = "列目"
        Me.LabelEx58.Value = "列目"
        '
        'Panel35
        '
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Location = New System.Drawing.Point(19, 1154)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(740, 1)
        Me.Panel35.TabIndex = 116
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Location = New System.Drawing.Point(19, 992)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(740, 1)
        Me.Panel30.TabIndex = 141
        '
        'txtKokyakuKeyCdFix
        '
        Me.txtKokyakuKeyCdFix.AllowSpace = False
        Me.txtKokyakuKeyCdFix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuKeyCdFix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuKeyCdFix.CanCustomilze = True
        Me.txtKokyakuKeyCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuKeyCdFix.Format = Nothing
        Me.txtKokyakuKeyCdFix.Group = Nothing
        Me.txtKokyakuKeyCdFix.GuideText = Nothing
        Me.txtKokyakuKeyCdFix.HighLightText = True
        Me.txtKokyakuKeyCdFix.IsRequired = False
        Me.txtKokyakuKeyCdFix.LinkLabelControl = Nothing
        Me.txtKokyakuKeyCdFix.Location = New System.Drawing.Point(628, 968)
        Me.txtKokyakuKeyCdFix.Name = "txtKokyakuKeyCdFix"
        Me.txtKokyakuKeyCdFix.Size = New System.Drawing.Size(93, 19)
        Me.txtKokyakuKeyCdFix.TabIndex = 140
        Me.txtKokyakuKeyCdFix.Value = ""
        '
        'txtKokyakuKeyCd
        '
        Me.txtKokyakuKeyCd.AllowDrop = True
        Me.txtKokyakuKeyCd.AllowSpace = False
        Me.txtKokyakuKeyCd.BackColor = System.Drawing.Color.White
        Me.txtKokyakuKeyCd.BgColor = System.Drawing.Color.White
        Me.txtKokyakuKeyCd.CanCustomilze = True
        Me.txtKokyakuKeyCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuKeyCd.Format = Nothing
        Me.txtKokyakuKeyCd.Group = Nothing
        Me.txtKokyakuKeyCd.GuideText = Nothing
        Me.txtKokyakuKeyCd.HighLightText = True
        Me.txtKokyakuKeyCd.IsRequired = False
        Me.txtKokyakuKeyCd.LinkLabelControl = Nothing
        Me.txtKokyakuKeyCd.Location = New System.Drawing.Point(226, 967)
        Me.txtKokyakuKeyCd.Name = "txtKokyakuKeyCd"
        Me.txtKokyakuKeyCd.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuKeyCd.TabIndex = 139
        Me.txtKokyakuKeyCd.Tag = "9"
        Me.txtKokyakuKeyCd.Value = ""
        '
        'lblKokyakuKeyCd
        '
        Me.lblKokyakuKeyCd.AutoSize = True
        Me.lblKokyakuKeyCd.Group = Nothing
        Me.lblKokyakuKeyCd.GuideText = Nothing
        Me.lblKokyakuKeyCd.Location = New System.Drawing.Point(151, 970)
        Me.lblKokyakuKeyCd.Name = "lblKokyakuKeyCd"
        Me.lblKokyakuKeyCd.Size = New System.Drawing.Size(58, 12)
        Me.lblKokyakuKeyCd.TabIndex = 138
        Me.lblKokyakuKeyCd.Text = "顧客コード:"
        Me.lblKokyakuKeyCd.Value = "顧客コード:"
        '
        'LabelEx38
        '
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.Group = Nothing
        Me.LabelEx38.GuideText = Nothing
        Me.LabelEx38.Location = New System.Drawing.Point(255, 970)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx38.TabIndex = 137
        Me.LabelEx38.Text = "列目"
        Me.LabelEx38.Value = "列目"
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Location = New System.Drawing.Point(19, 960)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(740, 1)
        Me.Panel25.TabIndex = 136
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Location = New System.Drawing.Point(19, 928)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(740, 1)
        Me.Panel23.TabIndex = 131
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(19, 896)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(740, 1)
        Me.Panel24.TabIndex = 126
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Location = New System.Drawing.Point(19, 864)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(740, 1)
        Me.Panel22.TabIndex = 121
        '
        'txtMail1AdrFix
        '
        Me.txtMail1AdrFix.AllowSpace = False
        Me.txtMail1AdrFix.BackColor = System.Drawing.Color.White
        Me.txtMail1AdrFix.BgColor = System.Drawing.Color.White
        Me.txtMail1AdrFix.CanCustomilze = True
        Me.txtMail1AdrFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMail1AdrFix.Format = Nothing
        Me.txtMail1AdrFix.Group = Nothing
        Me.txtMail1AdrFix.GuideText = Nothing
        Me.txtMail1AdrFix.HighLightText = True
        Me.txtMail1AdrFix.IsRequired = False
        Me.txtMail1AdrFix.LinkLabelControl = Nothing
        Me.txtMail1AdrFix.Location = New System.Drawing.Point(628, 840)
        Me.txtMail1AdrFix.Name = "txtMail1AdrFix"
        Me.txtMail1AdrFix.Size = New System.Drawing.Size(93, 19)
        Me.txtMail1AdrFix.TabIndex = 120
        Me.txtMail1AdrFix.Value = ""
        '
        'txtMail1Adr
        '
        Me.txtMail1Adr.AllowDrop = True
        Me.txtMail1Adr.AllowSpace = False
        Me.txtMail1Adr.BackColor = System.Drawing.Color.White
        Me.txtMail1Adr.BgColor = System.Drawing.Color.White
        Me.txtMail1Adr.CanCustomilze = True
        Me.txtMail1Adr.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMail1Adr.Format = Nothing
        Me.txtMail1Adr.Group = Nothing
        Me.txtMail1Adr.GuideText = Nothing
        Me.txtMail1Adr.HighLightText = True
        Me.txtMail1Adr.IsRequired = False
        Me.txtMail1Adr.LinkLabelControl = Nothing
        Me.txtMail1Adr.Location = New System.Drawing.Point(226, 839)
        Me.txtMail1Adr.Name = "txtMail1Adr"
        Me.txtMail1Adr.Size = New System.Drawing.Size(23, 19)
        Me.txtMail1Adr.TabIndex = 119
        Me.txtMail1Adr.Tag = "9"
        Me.txtMail1Adr.Value = ""
        '
        'lblMail1Adr
        '
        Me.lblMail1Adr.AutoSize = True
        Me.lblMail1Adr.Group = Nothing
        Me.lblMail1Adr.GuideText = Nothing
        Me.lblMail1Adr.Location = New System.Drawing.Point(130, 842)
        Me.lblMail1Adr.Name = "lblMail1Adr"
        Me.lblMail1Adr.Size = New System.Drawing.Size(79, 12)
        Me.lblMail1Adr.TabIndex = 118
        Me.lblMail1Adr.Text = "メールアドレス１:"
        Me.lblMail1Adr.Value = "メールアドレス１:"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.Group = Nothing
        Me.LabelEx21.GuideText = Nothing
        Me.LabelEx21.Location = New System.Drawing.Point(255, 842)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx21.TabIndex = 117
        Me.LabelEx21.Text = "列目"
        Me.LabelEx21.Value = "列目"
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Location = New System.Drawing.Point(19, 832)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(740, 1)
        Me.Panel21.TabIndex = 116
        '
        'cmbPrintNo
        '
        Me.cmbPrintNo.BackColor = System.Drawing.Color.White
        Me.cmbPrintNo.BgColor = System.Drawing.Color.White
        Me.cmbPrintNo.CanCustomilze = True
        Me.cmbPrintNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrintNo.DropDownWidth = 295
        Me.cmbPrintNo.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbPrintNo.FormattingEnabled = True
        Me.cmbPrintNo.Group = Nothing
        Me.cmbPrintNo.GuideText = Nothing
        Me.cmbPrintNo.IsRequired = False
        Me.cmbPrintNo.KBN_NAME = "送り状種別"
        Me.cmbPrintNo.Location = New System.Drawing.Point(628, 807)
        Me.cmbPrintNo.Name = "cmbPrintNo"
        Me.cmbPrintNo.Size = New System.Drawing.Size(131, 20)
        Me.cmbPrintNo.TabIndex = 115
        Me.cmbPrintNo.Value = ""
        '
        'txtPrintNo
        '
        Me.txtPrintNo.AllowDrop = True
        Me.txtPrintNo.AllowSpace = False
        Me.txtPrintNo.BackColor = System.Drawing.Color.White
        Me.txtPrintNo.BgColor = System.Drawing.Color.White
        Me.txtPrintNo.CanCustomilze = True
        Me.txtPrintNo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtPrintNo.Format = Nothing
        Me.txtPrintNo.Group = Nothing
        Me.txtPrintNo.GuideText = Nothing
        Me.txtPrintNo.HighLightText = True
        Me.txtPrintNo.IsRequired = False
        Me.txtPrintNo.LinkLabelControl = Nothing
        Me.txtPrintNo.Location = New System.Drawing.Point(226, 807)
        Me.txtPrintNo.Name = "txtPrintNo"
        Me.txtPrintNo.Size = New System.Drawing.Size(23, 19)
        Me.txtPrintNo.TabIndex = 114
        Me.txtPrintNo.Tag = "9"
        Me.txtPrintNo.Value = ""
        '
        'lblPrintNo
        '
        Me.lblPrintNo.AutoSize = True
        Me.lblPrintNo.Group = Nothing
        Me.lblPrintNo.GuideText = Nothing
        Me.lblPrintNo.Location = New System.Drawing.Point(146, 810)
        Me.lblPrintNo.Name = "lblPrintNo"
        Me.lblPrintNo.Size = New System.Drawing.Size(63, 12)
        Me.lblPrintNo.TabIndex = 113
        Me.lblPrintNo.Text = "送り状種別:"
        Me.lblPrintNo.Value = "送り状種別:"
        '
        'LabelEx37
        '
        Me.LabelEx37.AutoSize = True
        Me.LabelEx37.Group = Nothing
        Me.LabelEx37.GuideText = Nothing
        Me.LabelEx37.Location = New System.Drawing.Point(255, 810)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx37.TabIndex = 112
        Me.LabelEx37.Text = "列目"
        Me.LabelEx37.Value = "列目"
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Location = New System.Drawing.Point(19, 800)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(740, 1)
        Me.Panel20.TabIndex = 111
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(19, 800)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(740, 1)
        Me.Panel18.TabIndex = 106
        '
        'cmbMotochakuSbt
        '
        Me.cmbMotochakuSbt.BackColor = System.Drawing.Color.White
        Me.cmbMotochakuSbt.BgColor = System.Drawing.Color.White
        Me.cmbMotochakuSbt.CanCustomilze = True
        Me.cmbMotochakuSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMotochakuSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbMotochakuSbt.FormattingEnabled = True
        Me.cmbMotochakuSbt.Group = Nothing
        Me.cmbMotochakuSbt.GuideText = Nothing
        Me.cmbMotochakuSbt.IsRequired = False
        Me.cmbMotochakuSbt.KBN_NAME = "元／着払い種別"
        Me.cmbMotochakuSbt.Location = New System.Drawing.Point(628, 775)
        Me.cmbMotochakuSbt.Name = "cmbMotochakuSbt"
        Me.cmbMotochakuSbt.Size = New System.Drawing.Size(76, 20)
        Me.cmbMotochakuSbt.TabIndex = 105
        Me.cmbMotochakuSbt.Value = ""
        '
        'txtMotochakuSbt
        '
        Me.txtMotochakuSbt.AllowDrop = True
        Me.txtMotochakuSbt.AllowSpace = False
        Me.txtMotochakuSbt.BackColor = System.Drawing.Color.White
        Me.txtMotochakuSbt.BgColor = System.Drawing.Color.White
        Me.txtMotochakuSbt.CanCustomilze = True
        Me.txtMotochakuSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotochakuSbt.Format = Nothing
        Me.txtMotochakuSbt.Group = Nothing
        Me.txtMotochakuSbt.GuideText = Nothing
        Me.txtMotochakuSbt.HighLightText = True
        Me.txtMotochakuSbt.IsRequired = False
        Me.txtMotochakuSbt.LinkLabelControl = Nothing
        Me.txtMotochakuSbt.Location = New System.Drawing.Point(226, 775)
        Me.txtMotochakuSbt.Name = "txtMotochakuSbt"
        Me.txtMotochakuSbt.Size = New System.Drawing.Size(23, 19)
        Me.txtMotochakuSbt.TabIndex = 104
        Me.txtMotochakuSbt.Tag = "9"
        Me.txtMotochakuSbt.Value = ""
        '
        'lblMotochakuSbt
        '
        Me.lblMotochakuSbt.AutoSize = True
        Me.lblMotochakuSbt.Group = Nothing
        Me.lblMotochakuSbt.GuideText = Nothing
        Me.lblMotochakuSbt.Location = New System.Drawing.Point(120, 778)
        Me.lblMotochakuSbt.Name = "lblMotochakuSbt"
        Me.lblMotochakuSbt.Size = New System.Drawing.Size(89, 12)
        Me.lblMotochakuSbt.TabIndex = 103
        Me.lblMotochakuSbt.Text = "元／着払い種別:"
        Me.lblMotochakuSbt.Value = "元／着払い種別:"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.Group = Nothing
        Me.LabelEx32.GuideText = Nothing
        Me.LabelEx32.Location = New System.Drawing.Point(255, 778)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx32.TabIndex = 102
        Me.LabelEx32.Text = "列目"
        Me.LabelEx32.Value = "列目"
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Location = New System.Drawing.Point(19, 768)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(740, 1)
        Me.Panel19.TabIndex = 101
        '
        'cmbHoreiSbt
        '
        Me.cmbHoreiSbt.BackColor = System.Drawing.Color.White
        Me.cmbHoreiSbt.BgColor = System.Drawing.Color.White
        Me.cmbHoreiSbt.CanCustomilze = True
        Me.cmbHoreiSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHoreiSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbHoreiSbt.FormattingEnabled = True
        Me.cmbHoreiSbt.Group = Nothing
        Me.cmbHoreiSbt.GuideText = Nothing
        Me.cmbHoreiSbt.IsRequired = False
        Me.cmbHoreiSbt.KBN_NAME = "保冷種別"
        Me.cmbHoreiSbt.Location = New System.Drawing.Point(628, 742)
        Me.cmbHoreiSbt.Name = "cmbHoreiSbt"
        Me.cmbHoreiSbt.Size = New System.Drawing.Size(76, 20)
        Me.cmbHoreiSbt.TabIndex = 100
        Me.cmbHoreiSbt.Value = ""
        '
        'txtHoreiSbt
        '
        Me.txtHoreiSbt.AllowDrop = True
        Me.txtHoreiSbt.AllowSpace = False
        Me.txtHoreiSbt.BackColor = System.Drawing.Color.White
        Me.txtHoreiSbt.BgColor = System.Drawing.Color.White
        Me.txtHoreiSbt.CanCustomilze = True
        Me.txtHoreiSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHoreiSbt.Format = Nothing
        Me.txtHoreiSbt.Group = Nothing
        Me.txtHoreiSbt.GuideText = Nothing
        Me.txtHoreiSbt.HighLightText = True
        Me.txtHoreiSbt.IsRequired = False
        Me.txtHoreiSbt.LinkLabelControl = Nothing
        Me.txtHoreiSbt.Location = New System.Drawing.Point(226, 742)
        Me.txtHoreiSbt.Name = "txtHoreiSbt"
        Me.txtHoreiSbt.Size = New System.Drawing.Size(23, 19)
        Me.txtHoreiSbt.TabIndex = 99
        Me.txtHoreiSbt.Tag = "9"
        Me.txtHoreiSbt.Value = ""
        '
        'lblHoreiSbt
        '
        Me.lblHoreiSbt.AutoSize = True
        Me.lblHoreiSbt.Group = Nothing
        Me.lblHoreiSbt.GuideText = Nothing
        Me.lblHoreiSbt.Location = New System.Drawing.Point(155, 745)
        Me.lblHoreiSbt.Name = "lblHoreiSbt"
        Me.lblHoreiSbt.Size = New System.Drawing.Size(55, 12)
        Me.lblHoreiSbt.TabIndex = 98
        Me.lblHoreiSbt.Text = "保冷種別:"
        Me.lblHoreiSbt.Value = "保冷種別:"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.Group = Nothing
        Me.LabelEx16.GuideText = Nothing
        Me.LabelEx16.Location = New System.Drawing.Point(255, 745)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx16.TabIndex = 97
        Me.LabelEx16.Text = "列目"
        Me.LabelEx16.Value = "列目"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(19, 735)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(740, 1)
        Me.Panel17.TabIndex = 96
        '
        'cmbYubinSbt
        '
        Me.cmbYubinSbt.BackColor = System.Drawing.Color.White
        Me.cmbYubinSbt.BgColor = System.Drawing.Color.White
        Me.cmbYubinSbt.CanCustomilze = True
        Me.cmbYubinSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYubinSbt.DropDownWidth = 120
        Me.cmbYubinSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbYubinSbt.FormattingEnabled = True
        Me.cmbYubinSbt.Group = Nothing
        Me.cmbYubinSbt.GuideText = Nothing
        Me.cmbYubinSbt.IsRequired = False
        Me.cmbYubinSbt.KBN_NAME = "郵便種別"
        Me.cmbYubinSbt.Location = New System.Drawing.Point(628, 710)
        Me.cmbYubinSbt.Name = "cmbYubinSbt"
        Me.cmbYubinSbt.Size = New System.Drawing.Size(120, 20)
        Me.cmbYubinSbt.TabIndex = 95
        Me.cmbYubinSbt.Value = ""
        '
        'txtYubinSbt
        '
        Me.txtYubinSbt.AllowDrop = True
        Me.txtYubinSbt.AllowSpace = False
        Me.txtYubinSbt.BackColor = System.Drawing.Color.White
        Me.txtYubinSbt.BgColor = System.Drawing.Color.White
        Me.txtYubinSbt.CanCustomilze = True
        Me.txtYubinSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtYubinSbt.Format = Nothing
        Me.txtYubinSbt.Group = Nothing
        Me.txtYubinSbt.GuideText = Nothing
        Me.txtYubinSbt.HighLightText = True

    End Sub

End Class
