Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'txtHaitenCd
        '
        Me.txtHaitenCd.Format = Nothing
        Me.txtHaitenCd.Group = Nothing
        Me.txtHaitenCd.GuideText = Nothing
        Me.txtHaitenCd.HighLightText = True
        Me.txtHaitenCd.IsRequired = False
        Me.txtHaitenCd.LinkLabelControl = Nothing
        Me.txtHaitenCd.Location = New System.Drawing.Point(303, 4803)
        Me.txtHaitenCd.MaxLength = 4
        Me.txtHaitenCd.Name = "txtHaitenCd"
        Me.txtHaitenCd.Size = New System.Drawing.Size(29, 19)
        Me.txtHaitenCd.TabIndex = 1173
        Me.txtHaitenCd.Tag = "9"
        Me.txtHaitenCd.Value = ""
        '
        'lblHaitenCd
        '
        Me.lblHaitenCd.AutoSize = True
        Me.lblHaitenCd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaitenCd.Group = Nothing
        Me.lblHaitenCd.GuideText = Nothing
        Me.lblHaitenCd.Location = New System.Drawing.Point(202, 4805)
        Me.lblHaitenCd.Name = "lblHaitenCd"
        Me.lblHaitenCd.Size = New System.Drawing.Size(98, 13)
        Me.lblHaitenCd.TabIndex = 1165
        Me.lblHaitenCd.Text = "配達店コード:"
        Me.lblHaitenCd.Value = "配達店コード:"
        '
        'txtShiwakeNo
        '
        Me.txtShiwakeNo.AllowDrop = True
        Me.txtShiwakeNo.AllowSpace = False
        Me.txtShiwakeNo.BackColor = System.Drawing.Color.White
        Me.txtShiwakeNo.BgColor = System.Drawing.Color.White
        Me.txtShiwakeNo.CanCustomilze = True
        Me.txtShiwakeNo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShiwakeNo.Format = Nothing
        Me.txtShiwakeNo.Group = Nothing
        Me.txtShiwakeNo.GuideText = Nothing
        Me.txtShiwakeNo.HighLightText = True
        Me.txtShiwakeNo.IsRequired = False
        Me.txtShiwakeNo.LinkLabelControl = Nothing
        Me.txtShiwakeNo.Location = New System.Drawing.Point(303, 4771)
        Me.txtShiwakeNo.MaxLength = 4
        Me.txtShiwakeNo.Name = "txtShiwakeNo"
        Me.txtShiwakeNo.Size = New System.Drawing.Size(29, 19)
        Me.txtShiwakeNo.TabIndex = 1170
        Me.txtShiwakeNo.Tag = "9"
        Me.txtShiwakeNo.Value = ""
        '
        'lblShiwakeNo
        '
        Me.lblShiwakeNo.AutoSize = True
        Me.lblShiwakeNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeNo.Group = Nothing
        Me.lblShiwakeNo.GuideText = Nothing
        Me.lblShiwakeNo.Location = New System.Drawing.Point(230, 4773)
        Me.lblShiwakeNo.Name = "lblShiwakeNo"
        Me.lblShiwakeNo.Size = New System.Drawing.Size(70, 13)
        Me.lblShiwakeNo.TabIndex = 1162
        Me.lblShiwakeNo.Text = "仕分番号:"
        Me.lblShiwakeNo.Value = "仕分番号:"
        '
        'LabelEx371
        '
        Me.LabelEx371.AutoSize = True
        Me.LabelEx371.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx371.Group = Nothing
        Me.LabelEx371.GuideText = Nothing
        Me.LabelEx371.Location = New System.Drawing.Point(332, 4805)
        Me.LabelEx371.Name = "LabelEx371"
        Me.LabelEx371.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx371.TabIndex = 1158
        Me.LabelEx371.Text = "列目"
        Me.LabelEx371.Value = "列目"
        '
        'LabelEx370
        '
        Me.LabelEx370.AutoSize = True
        Me.LabelEx370.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx370.Group = Nothing
        Me.LabelEx370.GuideText = Nothing
        Me.LabelEx370.Location = New System.Drawing.Point(332, 4774)
        Me.LabelEx370.Name = "LabelEx370"
        Me.LabelEx370.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx370.TabIndex = 1161
        Me.LabelEx370.Text = "列目"
        Me.LabelEx370.Value = "列目"
        '
        'txtSonotaAmnFix
        '
        Me.txtSonotaAmnFix.AllowSpace = False
        Me.txtSonotaAmnFix.BackColor = System.Drawing.Color.White
        Me.txtSonotaAmnFix.BgColor = System.Drawing.Color.White
        Me.txtSonotaAmnFix.CanCustomilze = True
        Me.txtSonotaAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSonotaAmnFix.Format = Nothing
        Me.txtSonotaAmnFix.Group = Nothing
        Me.txtSonotaAmnFix.GuideText = Nothing
        Me.txtSonotaAmnFix.HighLightText = True
        Me.txtSonotaAmnFix.IsRequired = False
        Me.txtSonotaAmnFix.LinkLabelControl = Nothing
        Me.txtSonotaAmnFix.Location = New System.Drawing.Point(606, 4583)
        Me.txtSonotaAmnFix.Name = "txtSonotaAmnFix"
        Me.txtSonotaAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtSonotaAmnFix.TabIndex = 1123
        Me.txtSonotaAmnFix.Value = ""
        '
        'txtKakitomeAmnFix
        '
        Me.txtKakitomeAmnFix.AllowSpace = False
        Me.txtKakitomeAmnFix.BackColor = System.Drawing.Color.White
        Me.txtKakitomeAmnFix.BgColor = System.Drawing.Color.White
        Me.txtKakitomeAmnFix.CanCustomilze = True
        Me.txtKakitomeAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKakitomeAmnFix.Format = Nothing
        Me.txtKakitomeAmnFix.Group = Nothing
        Me.txtKakitomeAmnFix.GuideText = Nothing
        Me.txtKakitomeAmnFix.HighLightText = True
        Me.txtKakitomeAmnFix.IsRequired = False
        Me.txtKakitomeAmnFix.LinkLabelControl = Nothing
        Me.txtKakitomeAmnFix.Location = New System.Drawing.Point(606, 4489)
        Me.txtKakitomeAmnFix.Name = "txtKakitomeAmnFix"
        Me.txtKakitomeAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtKakitomeAmnFix.TabIndex = 1124
        Me.txtKakitomeAmnFix.Value = ""
        '
        'txtTomeokiKikanFix
        '
        Me.txtTomeokiKikanFix.AllowSpace = False
        Me.txtTomeokiKikanFix.BackColor = System.Drawing.Color.White
        Me.txtTomeokiKikanFix.BgColor = System.Drawing.Color.White
        Me.txtTomeokiKikanFix.CanCustomilze = True
        Me.txtTomeokiKikanFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTomeokiKikanFix.Format = Nothing
        Me.txtTomeokiKikanFix.Group = Nothing
        Me.txtTomeokiKikanFix.GuideText = Nothing
        Me.txtTomeokiKikanFix.HighLightText = True
        Me.txtTomeokiKikanFix.IsRequired = False
        Me.txtTomeokiKikanFix.LinkLabelControl = Nothing
        Me.txtTomeokiKikanFix.Location = New System.Drawing.Point(606, 4739)
        Me.txtTomeokiKikanFix.Name = "txtTomeokiKikanFix"
        Me.txtTomeokiKikanFix.Size = New System.Drawing.Size(58, 19)
        Me.txtTomeokiKikanFix.TabIndex = 1127
        Me.txtTomeokiKikanFix.Value = ""
        '
        'txtChoseiAmnFix
        '
        Me.txtChoseiAmnFix.AllowSpace = False
        Me.txtChoseiAmnFix.BackColor = System.Drawing.Color.White
        Me.txtChoseiAmnFix.BgColor = System.Drawing.Color.White
        Me.txtChoseiAmnFix.CanCustomilze = True
        Me.txtChoseiAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtChoseiAmnFix.Format = Nothing
        Me.txtChoseiAmnFix.Group = Nothing
        Me.txtChoseiAmnFix.GuideText = Nothing
        Me.txtChoseiAmnFix.HighLightText = True
        Me.txtChoseiAmnFix.IsRequired = False
        Me.txtChoseiAmnFix.LinkLabelControl = Nothing
        Me.txtChoseiAmnFix.Location = New System.Drawing.Point(606, 4551)
        Me.txtChoseiAmnFix.Name = "txtChoseiAmnFix"
        Me.txtChoseiAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtChoseiAmnFix.TabIndex = 1128
        Me.txtChoseiAmnFix.Value = ""
        '
        'txtRyosyuAmnFix
        '
        Me.txtRyosyuAmnFix.AllowSpace = False
        Me.txtRyosyuAmnFix.BackColor = System.Drawing.Color.White
        Me.txtRyosyuAmnFix.BgColor = System.Drawing.Color.White
        Me.txtRyosyuAmnFix.CanCustomilze = True
        Me.txtRyosyuAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtRyosyuAmnFix.Format = Nothing
        Me.txtRyosyuAmnFix.Group = Nothing
        Me.txtRyosyuAmnFix.GuideText = Nothing
        Me.txtRyosyuAmnFix.HighLightText = True
        Me.txtRyosyuAmnFix.IsRequired = False
        Me.txtRyosyuAmnFix.LinkLabelControl = Nothing
        Me.txtRyosyuAmnFix.Location = New System.Drawing.Point(606, 4647)
        Me.txtRyosyuAmnFix.Name = "txtRyosyuAmnFix"
        Me.txtRyosyuAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtRyosyuAmnFix.TabIndex = 1129
        Me.txtRyosyuAmnFix.Value = ""
        '
        'txtDaibikiHikikaeAmnFix
        '
        Me.txtDaibikiHikikaeAmnFix.AllowSpace = False
        Me.txtDaibikiHikikaeAmnFix.BackColor = System.Drawing.Color.White
        Me.txtDaibikiHikikaeAmnFix.BgColor = System.Drawing.Color.White
        Me.txtDaibikiHikikaeAmnFix.CanCustomilze = True
        Me.txtDaibikiHikikaeAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaibikiHikikaeAmnFix.Format = Nothing
        Me.txtDaibikiHikikaeAmnFix.Group = Nothing
        Me.txtDaibikiHikikaeAmnFix.GuideText = Nothing
        Me.txtDaibikiHikikaeAmnFix.HighLightText = True
        Me.txtDaibikiHikikaeAmnFix.IsRequired = False
        Me.txtDaibikiHikikaeAmnFix.LinkLabelControl = Nothing
        Me.txtDaibikiHikikaeAmnFix.Location = New System.Drawing.Point(606, 4519)
        Me.txtDaibikiHikikaeAmnFix.Name = "txtDaibikiHikikaeAmnFix"
        Me.txtDaibikiHikikaeAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtDaibikiHikikaeAmnFix.TabIndex = 1130
        Me.txtDaibikiHikikaeAmnFix.Value = ""
        '
        'txtUnchinshohizeiAmnFix
        '
        Me.txtUnchinshohizeiAmnFix.AllowSpace = False
        Me.txtUnchinshohizeiAmnFix.BackColor = System.Drawing.Color.White
        Me.txtUnchinshohizeiAmnFix.BgColor = System.Drawing.Color.White
        Me.txtUnchinshohizeiAmnFix.CanCustomilze = True
        Me.txtUnchinshohizeiAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtUnchinshohizeiAmnFix.Format = Nothing
        Me.txtUnchinshohizeiAmnFix.Group = Nothing
        Me.txtUnchinshohizeiAmnFix.GuideText = Nothing
        Me.txtUnchinshohizeiAmnFix.HighLightText = True
        Me.txtUnchinshohizeiAmnFix.IsRequired = False
        Me.txtUnchinshohizeiAmnFix.LinkLabelControl = Nothing
        Me.txtUnchinshohizeiAmnFix.Location = New System.Drawing.Point(606, 4615)
        Me.txtUnchinshohizeiAmnFix.Name = "txtUnchinshohizeiAmnFix"
        Me.txtUnchinshohizeiAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtUnchinshohizeiAmnFix.TabIndex = 1125
        Me.txtUnchinshohizeiAmnFix.Value = ""
        '
        'txtShizaiAmnFix
        '
        Me.txtShizaiAmnFix.AllowSpace = False
        Me.txtShizaiAmnFix.BackColor = System.Drawing.Color.White
        Me.txtShizaiAmnFix.BgColor = System.Drawing.Color.White
        Me.txtShizaiAmnFix.CanCustomilze = True
        Me.txtShizaiAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShizaiAmnFix.Format = Nothing
        Me.txtShizaiAmnFix.Group = Nothing
        Me.txtShizaiAmnFix.GuideText = Nothing
        Me.txtShizaiAmnFix.HighLightText = True
        Me.txtShizaiAmnFix.IsRequired = False
        Me.txtShizaiAmnFix.LinkLabelControl = Nothing
        Me.txtShizaiAmnFix.Location = New System.Drawing.Point(606, 4710)
        Me.txtShizaiAmnFix.Name = "txtShizaiAmnFix"
        Me.txtShizaiAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtShizaiAmnFix.TabIndex = 1126
        Me.txtShizaiAmnFix.Value = ""
        '
        'txtSonotaAmn
        '
        Me.txtSonotaAmn.AllowDrop = True
        Me.txtSonotaAmn.AllowSpace = False
        Me.txtSonotaAmn.BackColor = System.Drawing.Color.White
        Me.txtSonotaAmn.BgColor = System.Drawing.Color.White
        Me.txtSonotaAmn.CanCustomilze = True
        Me.txtSonotaAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSonotaAmn.Format = Nothing
        Me.txtSonotaAmn.Group = Nothing
        Me.txtSonotaAmn.GuideText = Nothing
        Me.txtSonotaAmn.HighLightText = True
        Me.txtSonotaAmn.IsRequired = False
        Me.txtSonotaAmn.LinkLabelControl = Nothing
        Me.txtSonotaAmn.Location = New System.Drawing.Point(303, 4583)
        Me.txtSonotaAmn.MaxLength = 4
        Me.txtSonotaAmn.Name = "txtSonotaAmn"
        Me.txtSonotaAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtSonotaAmn.TabIndex = 1131
        Me.txtSonotaAmn.Tag = "9"
        Me.txtSonotaAmn.Value = ""
        '
        'txtKakitomeAmn
        '
        Me.txtKakitomeAmn.AllowDrop = True
        Me.txtKakitomeAmn.AllowSpace = False
        Me.txtKakitomeAmn.BackColor = System.Drawing.Color.White
        Me.txtKakitomeAmn.BgColor = System.Drawing.Color.White
        Me.txtKakitomeAmn.CanCustomilze = True
        Me.txtKakitomeAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKakitomeAmn.Format = Nothing
        Me.txtKakitomeAmn.Group = Nothing
        Me.txtKakitomeAmn.GuideText = Nothing
        Me.txtKakitomeAmn.HighLightText = True
        Me.txtKakitomeAmn.IsRequired = False
        Me.txtKakitomeAmn.LinkLabelControl = Nothing
        Me.txtKakitomeAmn.Location = New System.Drawing.Point(303, 4489)
        Me.txtKakitomeAmn.MaxLength = 4
        Me.txtKakitomeAmn.Name = "txtKakitomeAmn"
        Me.txtKakitomeAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtKakitomeAmn.TabIndex = 1132
        Me.txtKakitomeAmn.Tag = "9"
        Me.txtKakitomeAmn.Value = ""
        '
        'txtTomeokiKikan
        '
        Me.txtTomeokiKikan.AllowDrop = True
        Me.txtTomeokiKikan.AllowSpace = False
        Me.txtTomeokiKikan.BackColor = System.Drawing.Color.White
        Me.txtTomeokiKikan.BgColor = System.Drawing.Color.White
        Me.txtTomeokiKikan.CanCustomilze = True
        Me.txtTomeokiKikan.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTomeokiKikan.Format = Nothing
        Me.txtTomeokiKikan.Group = Nothing
        Me.txtTomeokiKikan.GuideText = Nothing
        Me.txtTomeokiKikan.HighLightText = True
        Me.txtTomeokiKikan.IsRequired = False
        Me.txtTomeokiKikan.LinkLabelControl = Nothing
        Me.txtTomeokiKikan.Location = New System.Drawing.Point(303, 4739)
        Me.txtTomeokiKikan.MaxLength = 4
        Me.txtTomeokiKikan.Name = "txtTomeokiKikan"
        Me.txtTomeokiKikan.Size = New System.Drawing.Size(29, 19)
        Me.txtTomeokiKikan.TabIndex = 1135
        Me.txtTomeokiKikan.Tag = "9"
        Me.txtTomeokiKikan.Value = ""
        '
        'txtChoseiAmn
        '
        Me.txtChoseiAmn.AllowDrop = True
        Me.txtChoseiAmn.AllowSpace = False
        Me.txtChoseiAmn.BackColor = System.Drawing.Color.White
        Me.txtChoseiAmn.BgColor = System.Drawing.Color.White
        Me.txtChoseiAmn.CanCustomilze = True
        Me.txtChoseiAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtChoseiAmn.Format = Nothing
        Me.txtChoseiAmn.Group = Nothing
        Me.txtChoseiAmn.GuideText = Nothing
        Me.txtChoseiAmn.HighLightText = True
        Me.txtChoseiAmn.IsRequired = False
        Me.txtChoseiAmn.LinkLabelControl = Nothing
        Me.txtChoseiAmn.Location = New System.Drawing.Point(303, 4551)
        Me.txtChoseiAmn.MaxLength = 4
        Me.txtChoseiAmn.Name = "txtChoseiAmn"
        Me.txtChoseiAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtChoseiAmn.TabIndex = 1136
        Me.txtChoseiAmn.Tag = "9"
        Me.txtChoseiAmn.Value = ""
        '
        'txtRyosyuAmn
        '
        Me.txtRyosyuAmn.AllowDrop = True
        Me.txtRyosyuAmn.AllowSpace = False
        Me.txtRyosyuAmn.BackColor = System.Drawing.Color.White
        Me.txtRyosyuAmn.BgColor = System.Drawing.Color.White
        Me.txtRyosyuAmn.CanCustomilze = True
        Me.txtRyosyuAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtRyosyuAmn.Format = Nothing
        Me.txtRyosyuAmn.Group = Nothing
        Me.txtRyosyuAmn.GuideText = Nothing
        Me.txtRyosyuAmn.HighLightText = True
        Me.txtRyosyuAmn.IsRequired = False
        Me.txtRyosyuAmn.LinkLabelControl = Nothing
        Me.txtRyosyuAmn.Location = New System.Drawing.Point(303, 4647)
        Me.txtRyosyuAmn.MaxLength = 4
        Me.txtRyosyuAmn.Name = "txtRyosyuAmn"
        Me.txtRyosyuAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtRyosyuAmn.TabIndex = 1137
        Me.txtRyosyuAmn.Tag = "9"
        Me.txtRyosyuAmn.Value = ""
        '
        'txtDaibikiHikikaeAmn
        '
        Me.txtDaibikiHikikaeAmn.AllowDrop = True
        Me.txtDaibikiHikikaeAmn.AllowSpace = False
        Me.txtDaibikiHikikaeAmn.BackColor = System.Drawing.Color.White
        Me.txtDaibikiHikikaeAmn.BgColor = System.Drawing.Color.White
        Me.txtDaibikiHikikaeAmn.CanCustomilze = True
        Me.txtDaibikiHikikaeAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaibikiHikikaeAmn.Format = Nothing
        Me.txtDaibikiHikikaeAmn.Group = Nothing
        Me.txtDaibikiHikikaeAmn.GuideText = Nothing
        Me.txtDaibikiHikikaeAmn.HighLightText = True
        Me.txtDaibikiHikikaeAmn.IsRequired = False
        Me.txtDaibikiHikikaeAmn.LinkLabelControl = Nothing
        Me.txtDaibikiHikikaeAmn.Location = New System.Drawing.Point(303, 4519)
        Me.txtDaibikiHikikaeAmn.MaxLength = 4
        Me.txtDaibikiHikikaeAmn.Name = "txtDaibikiHikikaeAmn"
        Me.txtDaibikiHikikaeAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtDaibikiHikikaeAmn.TabIndex = 1138
        Me.txtDaibikiHikikaeAmn.Tag = "9"
        Me.txtDaibikiHikikaeAmn.Value = ""
        '
        'lblSonotaAmn
        '
        Me.lblSonotaAmn.AutoSize = True
        Me.lblSonotaAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaAmn.Group = Nothing
        Me.lblSonotaAmn.GuideText = Nothing
        Me.lblSonotaAmn.Location = New System.Drawing.Point(188, 4586)
        Me.lblSonotaAmn.Name = "lblSonotaAmn"
        Me.lblSonotaAmn.Size = New System.Drawing.Size(112, 13)
        Me.lblSonotaAmn.TabIndex = 1118
        Me.lblSonotaAmn.Text = "その他料金小計:"
        Me.lblSonotaAmn.Value = "その他料金小計:"
        '
        'lblKakitomeAmn
        '
        Me.lblKakitomeAmn.AutoSize = True
        Me.lblKakitomeAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakitomeAmn.Group = Nothing
        Me.lblKakitomeAmn.GuideText = Nothing
        Me.lblKakitomeAmn.Location = New System.Drawing.Point(230, 4491)
        Me.lblKakitomeAmn.Name = "lblKakitomeAmn"
        Me.lblKakitomeAmn.Size = New System.Drawing.Size(70, 13)
        Me.lblKakitomeAmn.TabIndex = 1117
        Me.lblKakitomeAmn.Text = "書留料金:"
        Me.lblKakitomeAmn.Value = "書留料金:"
        '
        'lblTomeokiKikan
        '
        Me.lblTomeokiKikan.AutoSize = True
        Me.lblTomeokiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTomeokiKikan.Group = Nothing
        Me.lblTomeokiKikan.GuideText = Nothing
        Me.lblTomeokiKikan.Location = New System.Drawing.Point(202, 4741)
        Me.lblTomeokiKikan.Name = "lblTomeokiKikan"
        Me.lblTomeokiKikan.Size = New System.Drawing.Size(98, 13)
        Me.lblTomeokiKikan.TabIndex = 1120
        Me.lblTomeokiKikan.Text = "不在留置期間:"
        Me.lblTomeokiKikan.Value = "不在留置期間:"
        '
        'lblChoseiAmn
        '
        Me.lblChoseiAmn.AutoSize = True
        Me.lblChoseiAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiAmn.Group = Nothing
        Me.lblChoseiAmn.GuideText = Nothing
        Me.lblChoseiAmn.Location = New System.Drawing.Point(244, 4553)
        Me.lblChoseiAmn.Name = "lblChoseiAmn"
        Me.lblChoseiAmn.Size = New System.Drawing.Size(56, 13)
        Me.lblChoseiAmn.TabIndex = 1119
        Me.lblChoseiAmn.Text = "調整額:"
        Me.lblChoseiAmn.Value = "調整額:"
        '
        'lblRyosyuAmn
        '
        Me.lblRyosyuAmn.AutoSize = True
        Me.lblRyosyuAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRyosyuAmn.Group = Nothing
        Me.lblRyosyuAmn.GuideText = Nothing
        Me.lblRyosyuAmn.Location = New System.Drawing.Point(216, 4649)
        Me.lblRyosyuAmn.Name = "lblRyosyuAmn"
        Me.lblRyosyuAmn.Size = New System.Drawing.Size(84, 13)
        Me.lblRyosyuAmn.TabIndex = 1121
        Me.lblRyosyuAmn.Text = "領収金額計:"
        Me.lblRyosyuAmn.Value = "領収金額計:"
        '
        'lblDaibikiHikikaeAmn
        '
        Me.lblDaibikiHikikaeAmn.AutoSize = True
        Me.lblDaibikiHikikaeAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaibikiHikikaeAmn.Group = Nothing
        Me.lblDaibikiHikikaeAmn.GuideText = Nothing
        Me.lblDaibikiHikikaeAmn.Location = New System.Drawing.Point(188, 4521)
        Me.lblDaibikiHikikaeAmn.Name = "lblDaibikiHikikaeAmn"
        Me.lblDaibikiHikikaeAmn.Size = New System.Drawing.Size(112, 13)
        Me.lblDaibikiHikikaeAmn.TabIndex = 1122
        Me.lblDaibikiHikikaeAmn.Text = "代引引換手数料:"
        Me.lblDaibikiHikikaeAmn.Value = "代引引換手数料:"
        '
        'txtUnchinshohizeiAmn
        '
        Me.txtUnchinshohizeiAmn.AllowDrop = True
        Me.txtUnchinshohizeiAmn.AllowSpace = False
        Me.txtUnchinshohizeiAmn.BackColor = System.Drawing.Color.White
        Me.txtUnchinshohizeiAmn.BgColor = System.Drawing.Color.White
        Me.txtUnchinshohizeiAmn.CanCustomilze = True
        Me.txtUnchinshohizeiAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtUnchinshohizeiAmn.Format = Nothing
        Me.txtUnchinshohizeiAmn.Group = Nothing
        Me.txtUnchinshohizeiAmn.GuideText = Nothing
        Me.txtUnchinshohizeiAmn.HighLightText = True
        Me.txtUnchinshohizeiAmn.IsRequired = False
        Me.txtUnchinshohizeiAmn.LinkLabelControl = Nothing
        Me.txtUnchinshohizeiAmn.Location = New System.Drawing.Point(303, 4615)
        Me.txtUnchinshohizeiAmn.MaxLength = 4
        Me.txtUnchinshohizeiAmn.Name = "txtUnchinshohizeiAmn"
        Me.txtUnchinshohizeiAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtUnchinshohizeiAmn.TabIndex = 1134
        Me.txtUnchinshohizeiAmn.Tag = "9"
        Me.txtUnchinshohizeiAmn.Value = ""
        '
        'txtShizaiAmn
        '
        Me.txtShizaiAmn.AllowDrop = True
        Me.txtShizaiAmn.AllowSpace = False
        Me.txtShizaiAmn.BackColor = System.Drawing.Color.White
        Me.txtShizaiAmn.BgColor = System.Drawing.Color.White
        Me.txtShizaiAmn.CanCustomilze = True
        Me.txtShizaiAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShizaiAmn.Format = Nothing
        Me.txtShizaiAmn.Group = Nothing
        Me.txtShizaiAmn.GuideText = Nothing
        Me.txtShizaiAmn.HighLightText = True
        Me.txtShizaiAmn.IsRequired = False
        Me.txtShizaiAmn.LinkLabelControl = Nothing
        Me.txtShizaiAmn.Location = New System.Drawing.Point(303, 4710)
        Me.txtShizaiAmn.MaxLength = 4
        Me.txtShizaiAmn.Name = "txtShizaiAmn"
        Me.txtShizaiAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtShizaiAmn.TabIndex = 1133
        Me.txtShizaiAmn.Tag = "9"
        Me.txtShizaiAmn.Value = ""
        '
        'lblUnchinshohizeiAmn
        '
        Me.lblUnchinshohizeiAmn.AutoSize = True
        Me.lblUnchinshohizeiAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnchinshohizeiAmn.Group = Nothing
        Me.lblUnchinshohizeiAmn.GuideText = Nothing
        Me.lblUnchinshohizeiAmn.Location = New System.Drawing.Point(174, 4617)
        Me.lblUnchinshohizeiAmn.Name = "lblUnchinshohizeiAmn"
        Me.lblUnchinshohizeiAmn.Size = New System.Drawing.Size(126, 13)
        Me.lblUnchinshohizeiAmn.TabIndex = 1116
        Me.lblUnchinshohizeiAmn.Text = "運賃消費税(外税):"
        Me.lblUnchinshohizeiAmn.Value = "運賃消費税(外税):"
        '
        'lblShizaiAmn
        '
        Me.lblShizaiAmn.AutoSize = True
        Me.lblShizaiAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShizaiAmn.Group = Nothing
        Me.lblShizaiAmn.GuideText = Nothing
        Me.lblShizaiAmn.Location = New System.Drawing.Point(174, 4712)
        Me.lblShizaiAmn.Name = "lblShizaiAmn"
        Me.lblShizaiAmn.Size = New System.Drawing.Size(126, 13)
        Me.lblShizaiAmn.TabIndex = 1115
        Me.lblShizaiAmn.Text = "請求金額内消費税:"
        Me.lblShizaiAmn.Value = "請求金額内消費税:"
        '
        'LabelEx357
        '
        Me.LabelEx357.AutoSize = True
        Me.LabelEx357.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx357.Group = Nothing
        Me.LabelEx357.GuideText = Nothing
        Me.LabelEx357.Location = New System.Drawing.Point(332, 4586)
        Me.LabelEx357.Name = "LabelEx357"
        Me.LabelEx357.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx357.TabIndex = 1111
        Me.LabelEx357.Text = "列目"
        Me.LabelEx357.Value = "列目"
        '
        'LabelEx347
        '
        Me.LabelEx347.AutoSize = True
        Me.LabelEx347.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx347.Group = Nothing
        Me.LabelEx347.GuideText = Nothing
        Me.LabelEx347.Location = New System.Drawing.Point(332, 4492)
        Me.LabelEx347.Name = "LabelEx347"
        Me.LabelEx347.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx347.TabIndex = 1112
        Me.LabelEx347.Text = "列目"
        Me.LabelEx347.Value = "列目"
        '
        'LabelEx356
        '
        Me.LabelEx356.AutoSize = True
        Me.LabelEx356.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx356.Group = Nothing
        Me.LabelEx356.GuideText = Nothing
        Me.LabelEx356.Location = New System.Drawing.Point(332, 4742)
        Me.LabelEx356.Name = "LabelEx356"
        Me.LabelEx356.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx356.TabIndex = 1110
        Me.LabelEx356.Text = "列目"
        Me.LabelEx356.Value = "列目"
        '
        'LabelEx346
        '
        Me.LabelEx346.AutoSize = True
        Me.LabelEx346.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx346.Group = Nothing
        Me.LabelEx346.GuideText = Nothing
        Me.LabelEx346.Location = New System.Drawing.Point(332, 4554)
        Me.LabelEx346.Name = "LabelEx346"
        Me.LabelEx346.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx346.TabIndex = 1109
        Me.LabelEx346.Text = "列目"
        Me.LabelEx346.Value = "列目"
        '
        'LabelEx355
        '
        Me.LabelEx355.AutoSize = True
        Me.LabelEx355.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx355.Group = Nothing
        Me.LabelEx355.GuideText = Nothing
        Me.LabelEx355.Location = New System.Drawing.Point(332, 4649)
        Me.LabelEx355.Name = "LabelEx355"
        Me.LabelEx355.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx355.TabIndex = 1107
        Me.LabelEx355.Text = "列目"
        Me.LabelEx355.Value = "列目"
        '
        'LabelEx345
        '
        Me.LabelEx345.AutoSize = True
        Me.LabelEx345.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx345.Group = Nothing
        Me.LabelEx345.GuideText = Nothing
        Me.LabelEx345.Location = New System.Drawing.Point(332, 4521)
        Me.LabelEx345.Name = "LabelEx345"
        Me.LabelEx345.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx345.TabIndex = 1108
        Me.LabelEx345.Text = "列目"
        Me.LabelEx345.Value = "列目"
        '
        'LabelEx354
        '
        Me.LabelEx354.AutoSize = True
        Me.LabelEx354.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx354.Group = Nothing
        Me.LabelEx354.GuideText = Nothing
        Me.LabelEx354.Location = New System.Drawing.Point(332, 4618)
        Me.LabelEx354.Name = "LabelEx354"
    End Sub
End Class
