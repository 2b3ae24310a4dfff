Partial Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'LabelEx354
        '
        Me.LabelEx354.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx354.TabIndex = 1114
        Me.LabelEx354.Text = "列目"
        Me.LabelEx354.Value = "列目"
        '
        'LabelEx342
        '
        Me.LabelEx342.AutoSize = True
        Me.LabelEx342.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx342.Group = Nothing
        Me.LabelEx342.GuideText = Nothing
        Me.LabelEx342.Location = New System.Drawing.Point(332, 4712)
        Me.LabelEx342.Name = "LabelEx342"
        Me.LabelEx342.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx342.TabIndex = 1113
        Me.LabelEx342.Text = "列目"
        Me.LabelEx342.Value = "列目"
        '
        'txtKihonryokinAmnFix
        '
        Me.txtKihonryokinAmnFix.AllowSpace = False
        Me.txtKihonryokinAmnFix.BackColor = System.Drawing.Color.White
        Me.txtKihonryokinAmnFix.BgColor = System.Drawing.Color.White
        Me.txtKihonryokinAmnFix.CanCustomilze = True
        Me.txtKihonryokinAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKihonryokinAmnFix.Format = Nothing
        Me.txtKihonryokinAmnFix.Group = Nothing
        Me.txtKihonryokinAmnFix.GuideText = Nothing
        Me.txtKihonryokinAmnFix.HighLightText = True
        Me.txtKihonryokinAmnFix.IsRequired = False
        Me.txtKihonryokinAmnFix.LinkLabelControl = Nothing
        Me.txtKihonryokinAmnFix.Location = New System.Drawing.Point(607, 4299)
        Me.txtKihonryokinAmnFix.Name = "txtKihonryokinAmnFix"
        Me.txtKihonryokinAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtKihonryokinAmnFix.TabIndex = 1078
        Me.txtKihonryokinAmnFix.Value = ""
        '
        'txtHoreiAmnFix
        '
        Me.txtHoreiAmnFix.AllowSpace = False
        Me.txtHoreiAmnFix.BackColor = System.Drawing.Color.White
        Me.txtHoreiAmnFix.BgColor = System.Drawing.Color.White
        Me.txtHoreiAmnFix.CanCustomilze = True
        Me.txtHoreiAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHoreiAmnFix.Format = Nothing
        Me.txtHoreiAmnFix.Group = Nothing
        Me.txtHoreiAmnFix.GuideText = Nothing
        Me.txtHoreiAmnFix.HighLightText = True
        Me.txtHoreiAmnFix.IsRequired = False
        Me.txtHoreiAmnFix.LinkLabelControl = Nothing
        Me.txtHoreiAmnFix.Location = New System.Drawing.Point(607, 4395)
        Me.txtHoreiAmnFix.Name = "txtHoreiAmnFix"
        Me.txtHoreiAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtHoreiAmnFix.TabIndex = 1084
        Me.txtHoreiAmnFix.Value = ""
        '
        'txtDaibikiShinasokinKingakuFix
        '
        Me.txtDaibikiShinasokinKingakuFix.AllowSpace = False
        Me.txtDaibikiShinasokinKingakuFix.BackColor = System.Drawing.Color.White
        Me.txtDaibikiShinasokinKingakuFix.BgColor = System.Drawing.Color.White
        Me.txtDaibikiShinasokinKingakuFix.CanCustomilze = True
        Me.txtDaibikiShinasokinKingakuFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaibikiShinasokinKingakuFix.Format = Nothing
        Me.txtDaibikiShinasokinKingakuFix.Group = Nothing
        Me.txtDaibikiShinasokinKingakuFix.GuideText = Nothing
        Me.txtDaibikiShinasokinKingakuFix.HighLightText = True
        Me.txtDaibikiShinasokinKingakuFix.IsRequired = False
        Me.txtDaibikiShinasokinKingakuFix.LinkLabelControl = Nothing
        Me.txtDaibikiShinasokinKingakuFix.Location = New System.Drawing.Point(607, 4203)
        Me.txtDaibikiShinasokinKingakuFix.Name = "txtDaibikiShinasokinKingakuFix"
        Me.txtDaibikiShinasokinKingakuFix.Size = New System.Drawing.Size(58, 19)
        Me.txtDaibikiShinasokinKingakuFix.TabIndex = 1085
        Me.txtDaibikiShinasokinKingakuFix.Value = ""
        '
        'txtSokutatsushiteiAmnFix
        '
        Me.txtSokutatsushiteiAmnFix.AllowSpace = False
        Me.txtSokutatsushiteiAmnFix.BackColor = System.Drawing.Color.White
        Me.txtSokutatsushiteiAmnFix.BgColor = System.Drawing.Color.White
        Me.txtSokutatsushiteiAmnFix.CanCustomilze = True
        Me.txtSokutatsushiteiAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSokutatsushiteiAmnFix.Format = Nothing
        Me.txtSokutatsushiteiAmnFix.Group = Nothing
        Me.txtSokutatsushiteiAmnFix.GuideText = Nothing
        Me.txtSokutatsushiteiAmnFix.HighLightText = True
        Me.txtSokutatsushiteiAmnFix.IsRequired = False
        Me.txtSokutatsushiteiAmnFix.LinkLabelControl = Nothing
        Me.txtSokutatsushiteiAmnFix.Location = New System.Drawing.Point(607, 4363)
        Me.txtSokutatsushiteiAmnFix.Name = "txtSokutatsushiteiAmnFix"
        Me.txtSokutatsushiteiAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtSokutatsushiteiAmnFix.TabIndex = 1087
        Me.txtSokutatsushiteiAmnFix.Value = ""
        '
        'txtDaibikiShinasokinAmnFix
        '
        Me.txtDaibikiShinasokinAmnFix.AllowSpace = False
        Me.txtDaibikiShinasokinAmnFix.BackColor = System.Drawing.Color.White
        Me.txtDaibikiShinasokinAmnFix.BgColor = System.Drawing.Color.White
        Me.txtDaibikiShinasokinAmnFix.CanCustomilze = True
        Me.txtDaibikiShinasokinAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaibikiShinasokinAmnFix.Format = Nothing
        Me.txtDaibikiShinasokinAmnFix.Group = Nothing
        Me.txtDaibikiShinasokinAmnFix.GuideText = Nothing
        Me.txtDaibikiShinasokinAmnFix.HighLightText = True
        Me.txtDaibikiShinasokinAmnFix.IsRequired = False
        Me.txtDaibikiShinasokinAmnFix.LinkLabelControl = Nothing
        Me.txtDaibikiShinasokinAmnFix.Location = New System.Drawing.Point(607, 4171)
        Me.txtDaibikiShinasokinAmnFix.Name = "txtDaibikiShinasokinAmnFix"
        Me.txtDaibikiShinasokinAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtDaibikiShinasokinAmnFix.TabIndex = 1086
        Me.txtDaibikiShinasokinAmnFix.Value = ""
        '
        'txtWaribikiAmnFix
        '
        Me.txtWaribikiAmnFix.AllowSpace = False
        Me.txtWaribikiAmnFix.BackColor = System.Drawing.Color.White
        Me.txtWaribikiAmnFix.BgColor = System.Drawing.Color.White
        Me.txtWaribikiAmnFix.CanCustomilze = True
        Me.txtWaribikiAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtWaribikiAmnFix.Format = Nothing
        Me.txtWaribikiAmnFix.Group = Nothing
        Me.txtWaribikiAmnFix.GuideText = Nothing
        Me.txtWaribikiAmnFix.HighLightText = True
        Me.txtWaribikiAmnFix.IsRequired = False
        Me.txtWaribikiAmnFix.LinkLabelControl = Nothing
        Me.txtWaribikiAmnFix.Location = New System.Drawing.Point(607, 4427)
        Me.txtWaribikiAmnFix.Name = "txtWaribikiAmnFix"
        Me.txtWaribikiAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtWaribikiAmnFix.TabIndex = 1082
        Me.txtWaribikiAmnFix.Value = ""
        '
        'txtUnchinAmnFix
        '
        Me.txtUnchinAmnFix.AllowSpace = False
        Me.txtUnchinAmnFix.BackColor = System.Drawing.Color.White
        Me.txtUnchinAmnFix.BgColor = System.Drawing.Color.White
        Me.txtUnchinAmnFix.CanCustomilze = True
        Me.txtUnchinAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtUnchinAmnFix.Format = Nothing
        Me.txtUnchinAmnFix.Group = Nothing
        Me.txtUnchinAmnFix.GuideText = Nothing
        Me.txtUnchinAmnFix.HighLightText = True
        Me.txtUnchinAmnFix.IsRequired = False
        Me.txtUnchinAmnFix.LinkLabelControl = Nothing
        Me.txtUnchinAmnFix.Location = New System.Drawing.Point(607, 4235)
        Me.txtUnchinAmnFix.Name = "txtUnchinAmnFix"
        Me.txtUnchinAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtUnchinAmnFix.TabIndex = 1083
        Me.txtUnchinAmnFix.Value = ""
        '
        'txtYuubinsyokeiAmnFix
        '
        Me.txtYuubinsyokeiAmnFix.AllowSpace = False
        Me.txtYuubinsyokeiAmnFix.BackColor = System.Drawing.Color.White
        Me.txtYuubinsyokeiAmnFix.BgColor = System.Drawing.Color.White
        Me.txtYuubinsyokeiAmnFix.CanCustomilze = True
        Me.txtYuubinsyokeiAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtYuubinsyokeiAmnFix.Format = Nothing
        Me.txtYuubinsyokeiAmnFix.Group = Nothing
        Me.txtYuubinsyokeiAmnFix.GuideText = Nothing
        Me.txtYuubinsyokeiAmnFix.HighLightText = True
        Me.txtYuubinsyokeiAmnFix.IsRequired = False
        Me.txtYuubinsyokeiAmnFix.LinkLabelControl = Nothing
        Me.txtYuubinsyokeiAmnFix.Location = New System.Drawing.Point(606, 4459)
        Me.txtYuubinsyokeiAmnFix.Name = "txtYuubinsyokeiAmnFix"
        Me.txtYuubinsyokeiAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtYuubinsyokeiAmnFix.TabIndex = 1079
        Me.txtYuubinsyokeiAmnFix.Value = ""
        '
        'txtFukurounchinAmnFix
        '
        Me.txtFukurounchinAmnFix.AllowSpace = False
        Me.txtFukurounchinAmnFix.BackColor = System.Drawing.Color.White
        Me.txtFukurounchinAmnFix.BgColor = System.Drawing.Color.White
        Me.txtFukurounchinAmnFix.CanCustomilze = True
        Me.txtFukurounchinAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFukurounchinAmnFix.Format = Nothing
        Me.txtFukurounchinAmnFix.Group = Nothing
        Me.txtFukurounchinAmnFix.GuideText = Nothing
        Me.txtFukurounchinAmnFix.HighLightText = True
        Me.txtFukurounchinAmnFix.IsRequired = False
        Me.txtFukurounchinAmnFix.LinkLabelControl = Nothing
        Me.txtFukurounchinAmnFix.Location = New System.Drawing.Point(607, 4267)
        Me.txtFukurounchinAmnFix.Name = "txtFukurounchinAmnFix"
        Me.txtFukurounchinAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtFukurounchinAmnFix.TabIndex = 1080
        Me.txtFukurounchinAmnFix.Value = ""
        '
        'txtWarimashiAmnFix
        '
        Me.txtWarimashiAmnFix.AllowSpace = False
        Me.txtWarimashiAmnFix.BackColor = System.Drawing.Color.White
        Me.txtWarimashiAmnFix.BgColor = System.Drawing.Color.White
        Me.txtWarimashiAmnFix.CanCustomilze = True
        Me.txtWarimashiAmnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtWarimashiAmnFix.Format = Nothing
        Me.txtWarimashiAmnFix.Group = Nothing
        Me.txtWarimashiAmnFix.GuideText = Nothing
        Me.txtWarimashiAmnFix.HighLightText = True
        Me.txtWarimashiAmnFix.IsRequired = False
        Me.txtWarimashiAmnFix.LinkLabelControl = Nothing
        Me.txtWarimashiAmnFix.Location = New System.Drawing.Point(607, 4331)
        Me.txtWarimashiAmnFix.Name = "txtWarimashiAmnFix"
        Me.txtWarimashiAmnFix.Size = New System.Drawing.Size(58, 19)
        Me.txtWarimashiAmnFix.TabIndex = 1081
        Me.txtWarimashiAmnFix.Value = ""
        '
        'txtKihonryokinAmn
        '
        Me.txtKihonryokinAmn.AllowDrop = True
        Me.txtKihonryokinAmn.AllowSpace = False
        Me.txtKihonryokinAmn.BackColor = System.Drawing.Color.White
        Me.txtKihonryokinAmn.BgColor = System.Drawing.Color.White
        Me.txtKihonryokinAmn.CanCustomilze = True
        Me.txtKihonryokinAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKihonryokinAmn.Format = Nothing
        Me.txtKihonryokinAmn.Group = Nothing
        Me.txtKihonryokinAmn.GuideText = Nothing
        Me.txtKihonryokinAmn.HighLightText = True
        Me.txtKihonryokinAmn.IsRequired = False
        Me.txtKihonryokinAmn.LinkLabelControl = Nothing
        Me.txtKihonryokinAmn.Location = New System.Drawing.Point(303, 4299)
        Me.txtKihonryokinAmn.MaxLength = 4
        Me.txtKihonryokinAmn.Name = "txtKihonryokinAmn"
        Me.txtKihonryokinAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtKihonryokinAmn.TabIndex = 1088
        Me.txtKihonryokinAmn.Tag = "9"
        Me.txtKihonryokinAmn.Value = ""
        '
        'txtHoreiAmn
        '
        Me.txtHoreiAmn.AllowDrop = True
        Me.txtHoreiAmn.AllowSpace = False
        Me.txtHoreiAmn.BackColor = System.Drawing.Color.White
        Me.txtHoreiAmn.BgColor = System.Drawing.Color.White
        Me.txtHoreiAmn.CanCustomilze = True
        Me.txtHoreiAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHoreiAmn.Format = Nothing
        Me.txtHoreiAmn.Group = Nothing
        Me.txtHoreiAmn.GuideText = Nothing
        Me.txtHoreiAmn.HighLightText = True
        Me.txtHoreiAmn.IsRequired = False
        Me.txtHoreiAmn.LinkLabelControl = Nothing
        Me.txtHoreiAmn.Location = New System.Drawing.Point(303, 4395)
        Me.txtHoreiAmn.MaxLength = 4
        Me.txtHoreiAmn.Name = "txtHoreiAmn"
        Me.txtHoreiAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtHoreiAmn.TabIndex = 1094
        Me.txtHoreiAmn.Tag = "9"
        Me.txtHoreiAmn.Value = ""
        '
        'txtDaibikiShinasokinKingaku
        '
        Me.txtDaibikiShinasokinKingaku.AllowDrop = True
        Me.txtDaibikiShinasokinKingaku.AllowSpace = False
        Me.txtDaibikiShinasokinKingaku.BackColor = System.Drawing.Color.White
        Me.txtDaibikiShinasokinKingaku.BgColor = System.Drawing.Color.White
        Me.txtDaibikiShinasokinKingaku.CanCustomilze = True
        Me.txtDaibikiShinasokinKingaku.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaibikiShinasokinKingaku.Format = Nothing
        Me.txtDaibikiShinasokinKingaku.Group = Nothing
        Me.txtDaibikiShinasokinKingaku.GuideText = Nothing
        Me.txtDaibikiShinasokinKingaku.HighLightText = True
        Me.txtDaibikiShinasokinKingaku.IsRequired = False
        Me.txtDaibikiShinasokinKingaku.LinkLabelControl = Nothing
        Me.txtDaibikiShinasokinKingaku.Location = New System.Drawing.Point(303, 4203)
        Me.txtDaibikiShinasokinKingaku.MaxLength = 4
        Me.txtDaibikiShinasokinKingaku.Name = "txtDaibikiShinasokinKingaku"
        Me.txtDaibikiShinasokinKingaku.Size = New System.Drawing.Size(29, 19)
        Me.txtDaibikiShinasokinKingaku.TabIndex = 1095
        Me.txtDaibikiShinasokinKingaku.Tag = "9"
        Me.txtDaibikiShinasokinKingaku.Value = ""
        '
        'txtSokutatsushiteiAmn
        '
        Me.txtSokutatsushiteiAmn.AllowDrop = True
        Me.txtSokutatsushiteiAmn.AllowSpace = False
        Me.txtSokutatsushiteiAmn.BackColor = System.Drawing.Color.White
        Me.txtSokutatsushiteiAmn.BgColor = System.Drawing.Color.White
        Me.txtSokutatsushiteiAmn.CanCustomilze = True
        Me.txtSokutatsushiteiAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSokutatsushiteiAmn.Format = Nothing
        Me.txtSokutatsushiteiAmn.Group = Nothing
        Me.txtSokutatsushiteiAmn.GuideText = Nothing
        Me.txtSokutatsushiteiAmn.HighLightText = True
        Me.txtSokutatsushiteiAmn.IsRequired = False
        Me.txtSokutatsushiteiAmn.LinkLabelControl = Nothing
        Me.txtSokutatsushiteiAmn.Location = New System.Drawing.Point(303, 4363)
        Me.txtSokutatsushiteiAmn.MaxLength = 4
        Me.txtSokutatsushiteiAmn.Name = "txtSokutatsushiteiAmn"
        Me.txtSokutatsushiteiAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtSokutatsushiteiAmn.TabIndex = 1097
        Me.txtSokutatsushiteiAmn.Tag = "9"
        Me.txtSokutatsushiteiAmn.Value = ""
        '
        'txtDaibikiShinasokinAmn
        '
        Me.txtDaibikiShinasokinAmn.AllowDrop = True
        Me.txtDaibikiShinasokinAmn.AllowSpace = False
        Me.txtDaibikiShinasokinAmn.BackColor = System.Drawing.Color.White
        Me.txtDaibikiShinasokinAmn.BgColor = System.Drawing.Color.White
        Me.txtDaibikiShinasokinAmn.CanCustomilze = True
        Me.txtDaibikiShinasokinAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaibikiShinasokinAmn.Format = Nothing
        Me.txtDaibikiShinasokinAmn.Group = Nothing
        Me.txtDaibikiShinasokinAmn.GuideText = Nothing
        Me.txtDaibikiShinasokinAmn.HighLightText = True
        Me.txtDaibikiShinasokinAmn.IsRequired = False
        Me.txtDaibikiShinasokinAmn.LinkLabelControl = Nothing
        Me.txtDaibikiShinasokinAmn.Location = New System.Drawing.Point(303, 4171)
        Me.txtDaibikiShinasokinAmn.MaxLength = 4
        Me.txtDaibikiShinasokinAmn.Name = "txtDaibikiShinasokinAmn"
        Me.txtDaibikiShinasokinAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtDaibikiShinasokinAmn.TabIndex = 1096
        Me.txtDaibikiShinasokinAmn.Tag = "9"
        Me.txtDaibikiShinasokinAmn.Value = ""
        '
        'txtWaribikiAmn
        '
        Me.txtWaribikiAmn.AllowDrop = True
        Me.txtWaribikiAmn.AllowSpace = False
        Me.txtWaribikiAmn.BackColor = System.Drawing.Color.White
        Me.txtWaribikiAmn.BgColor = System.Drawing.Color.White
        Me.txtWaribikiAmn.CanCustomilze = True
        Me.txtWaribikiAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtWaribikiAmn.Format = Nothing
        Me.txtWaribikiAmn.Group = Nothing
        Me.txtWaribikiAmn.GuideText = Nothing
        Me.txtWaribikiAmn.HighLightText = True
        Me.txtWaribikiAmn.IsRequired = False
        Me.txtWaribikiAmn.LinkLabelControl = Nothing
        Me.txtWaribikiAmn.Location = New System.Drawing.Point(303, 4427)
        Me.txtWaribikiAmn.MaxLength = 4
        Me.txtWaribikiAmn.Name = "txtWaribikiAmn"
        Me.txtWaribikiAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtWaribikiAmn.TabIndex = 1093
        Me.txtWaribikiAmn.Tag = "9"
        Me.txtWaribikiAmn.Value = ""
        '
        'txtUnchinAmn
        '
        Me.txtUnchinAmn.AllowDrop = True
        Me.txtUnchinAmn.AllowSpace = False
        Me.txtUnchinAmn.BackColor = System.Drawing.Color.White
        Me.txtUnchinAmn.BgColor = System.Drawing.Color.White
        Me.txtUnchinAmn.CanCustomilze = True
        Me.txtUnchinAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtUnchinAmn.Format = Nothing
        Me.txtUnchinAmn.Group = Nothing
        Me.txtUnchinAmn.GuideText = Nothing
        Me.txtUnchinAmn.HighLightText = True
        Me.txtUnchinAmn.IsRequired = False
        Me.txtUnchinAmn.LinkLabelControl = Nothing
        Me.txtUnchinAmn.Location = New System.Drawing.Point(303, 4235)
        Me.txtUnchinAmn.MaxLength = 4
        Me.txtUnchinAmn.Name = "txtUnchinAmn"
        Me.txtUnchinAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtUnchinAmn.TabIndex = 1092
        Me.txtUnchinAmn.Tag = "9"
        Me.txtUnchinAmn.Value = ""
        '
        'lblKihonryokinAmn
        '
        Me.lblKihonryokinAmn.AutoSize = True
        Me.lblKihonryokinAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKihonryokinAmn.Group = Nothing
        Me.lblKihonryokinAmn.GuideText = Nothing
        Me.lblKihonryokinAmn.Location = New System.Drawing.Point(202, 4301)
        Me.lblKihonryokinAmn.Name = "lblKihonryokinAmn"
        Me.lblKihonryokinAmn.Size = New System.Drawing.Size(98, 13)
        Me.lblKihonryokinAmn.TabIndex = 1071
        Me.lblKihonryokinAmn.Text = "基本料金小計:"
        Me.lblKihonryokinAmn.Value = "基本料金小計:"
        '
        'lblHoreiAmn
        '
        Me.lblHoreiAmn.AutoSize = True
        Me.lblHoreiAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoreiAmn.Group = Nothing
        Me.lblHoreiAmn.GuideText = Nothing
        Me.lblHoreiAmn.Location = New System.Drawing.Point(202, 4397)
        Me.lblHoreiAmn.Name = "lblHoreiAmn"
        Me.lblHoreiAmn.Size = New System.Drawing.Size(98, 13)
        Me.lblHoreiAmn.TabIndex = 1073
        Me.lblHoreiAmn.Text = "保冷料金内訳:"
        Me.lblHoreiAmn.Value = "保冷料金内訳:"
        '
        'lblSokutatsushiteiAmn
        '
        Me.lblSokutatsushiteiAmn.AutoSize = True
        Me.lblSokutatsushiteiAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSokutatsushiteiAmn.Group = Nothing
        Me.lblSokutatsushiteiAmn.GuideText = Nothing
        Me.lblSokutatsushiteiAmn.Location = New System.Drawing.Point(118, 4365)
        Me.lblSokutatsushiteiAmn.Name = "lblSokutatsushiteiAmn"
        Me.lblSokutatsushiteiAmn.Size = New System.Drawing.Size(182, 13)
        Me.lblSokutatsushiteiAmn.TabIndex = 1074
        Me.lblSokutatsushiteiAmn.Text = "速達・配達日指定料金内訳:"
        Me.lblSokutatsushiteiAmn.Value = "速達・配達日指定料金内訳:"
        '
        'lblWaribikiAmn
        '
        Me.lblWaribikiAmn.AutoSize = True
        Me.lblWaribikiAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWaribikiAmn.Group = Nothing
        Me.lblWaribikiAmn.GuideText = Nothing
        Me.lblWaribikiAmn.Location = New System.Drawing.Point(230, 4429)
        Me.lblWaribikiAmn.Name = "lblWaribikiAmn"
        Me.lblWaribikiAmn.Size = New System.Drawing.Size(70, 13)
        Me.lblWaribikiAmn.TabIndex = 1076
        Me.lblWaribikiAmn.Text = "割引金額:"
        Me.lblWaribikiAmn.Value = "割引金額:"
        '
        'lblDaibikiShinasokinKingaku
        '
        Me.lblDaibikiShinasokinKingaku.AutoSize = True
        Me.lblDaibikiShinasokinKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaibikiShinasokinKingaku.Group = Nothing
        Me.lblDaibikiShinasokinKingaku.GuideText = Nothing
        Me.lblDaibikiShinasokinKingaku.Location = New System.Drawing.Point(202, 4205)
        Me.lblDaibikiShinasokinKingaku.Name = "lblDaibikiShinasokinKingaku"
        Me.lblDaibikiShinasokinKingaku.Size = New System.Drawing.Size(98, 13)
        Me.lblDaibikiShinasokinKingaku.TabIndex = 1072
        Me.lblDaibikiShinasokinKingaku.Text = "代引送金金額:"
        Me.lblDaibikiShinasokinKingaku.Value = "代引送金金額:"
        '
        'lblUnchinAmn
        '
        Me.lblUnchinAmn.AutoSize = True
        Me.lblUnchinAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnchinAmn.Group = Nothing
        Me.lblUnchinAmn.GuideText = Nothing
        Me.lblUnchinAmn.Location = New System.Drawing.Point(230, 4237)
        Me.lblUnchinAmn.Name = "lblUnchinAmn"
        Me.lblUnchinAmn.Size = New System.Drawing.Size(70, 13)
        Me.lblUnchinAmn.TabIndex = 1077
        Me.lblUnchinAmn.Text = "往路運賃:"
        Me.lblUnchinAmn.Value = "往路運賃:"
        '
        'txtYuubinsyokeiAmn
        '
        Me.txtYuubinsyokeiAmn.AllowDrop = True
        Me.txtYuubinsyokeiAmn.AllowSpace = False
        Me.txtYuubinsyokeiAmn.BackColor = System.Drawing.Color.White
        Me.txtYuubinsyokeiAmn.BgColor = System.Drawing.Color.White
        Me.txtYuubinsyokeiAmn.CanCustomilze = True
        Me.txtYuubinsyokeiAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtYuubinsyokeiAmn.Format = Nothing
        Me.txtYuubinsyokeiAmn.Group = Nothing
        Me.txtYuubinsyokeiAmn.GuideText = Nothing
        Me.txtYuubinsyokeiAmn.HighLightText = True
        Me.txtYuubinsyokeiAmn.IsRequired = False
        Me.txtYuubinsyokeiAmn.LinkLabelControl = Nothing
        Me.txtYuubinsyokeiAmn.Location = New System.Drawing.Point(303, 4458)
        Me.txtYuubinsyokeiAmn.MaxLength = 4
        Me.txtYuubinsyokeiAmn.Name = "txtYuubinsyokeiAmn"
        Me.txtYuubinsyokeiAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtYuubinsyokeiAmn.TabIndex = 1090
        Me.txtYuubinsyokeiAmn.Tag = "9"
        Me.txtYuubinsyokeiAmn.Value = ""
        '
        'lblDaibikiShinasokinAmn
        '
        Me.lblDaibikiShinasokinAmn.AutoSize = True
        Me.lblDaibikiShinasokinAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaibikiShinasokinAmn.Group = Nothing
        Me.lblDaibikiShinasokinAmn.GuideText = Nothing
        Me.lblDaibikiShinasokinAmn.Location = New System.Drawing.Point(188, 4173)
        Me.lblDaibikiShinasokinAmn.Name = "lblDaibikiShinasokinAmn"
        Me.lblDaibikiShinasokinAmn.Size = New System.Drawing.Size(112, 13)
        Me.lblDaibikiShinasokinAmn.TabIndex = 1075
        Me.lblDaibikiShinasokinAmn.Text = "代引送金手数料:"
        Me.lblDaibikiShinasokinAmn.Value = "代引送金手数料:"
        '
        'txtFukurounchinAmn
        '
        Me.txtFukurounchinAmn.AllowDrop = True
        Me.txtFukurounchinAmn.AllowSpace = False
        Me.txtFukurounchinAmn.BackColor = System.Drawing.Color.White
        Me.txtFukurounchinAmn.BgColor = System.Drawing.Color.White
        Me.txtFukurounchinAmn.CanCustomilze = True
        Me.txtFukurounchinAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFukurounchinAmn.Format = Nothing
        Me.txtFukurounchinAmn.Group = Nothing
        Me.txtFukurounchinAmn.GuideText = Nothing
        Me.txtFukurounchinAmn.HighLightText = True
        Me.txtFukurounchinAmn.IsRequired = False
        Me.txtFukurounchinAmn.LinkLabelControl = Nothing
        Me.txtFukurounchinAmn.Location = New System.Drawing.Point(303, 4267)
        Me.txtFukurounchinAmn.MaxLength = 4
        Me.txtFukurounchinAmn.Name = "txtFukurounchinAmn"
        Me.txtFukurounchinAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtFukurounchinAmn.TabIndex = 1089
        Me.txtFukurounchinAmn.Tag = "9"
        Me.txtFukurounchinAmn.Value = ""
        '
        'lblYuubinsyokeiAmn
        '
        Me.lblYuubinsyokeiAmn.AutoSize = True
        Me.lblYuubinsyokeiAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYuubinsyokeiAmn.Group = Nothing
        Me.lblYuubinsyokeiAmn.GuideText = Nothing
        Me.lblYuubinsyokeiAmn.Location = New System.Drawing.Point(202, 4460)
        Me.lblYuubinsyokeiAmn.Name = "lblYuubinsyokeiAmn"
        Me.lblYuubinsyokeiAmn.Size = New System.Drawing.Size(98, 13)
        Me.lblYuubinsyokeiAmn.TabIndex = 1069
        Me.lblYuubinsyokeiAmn.Text = "郵便料金小計:"
        Me.lblYuubinsyokeiAmn.Value = "郵便料金小計:"
        '
        'lblFukurounchinAmn
        '
        Me.lblFukurounchinAmn.AutoSize = True
        Me.lblFukurounchinAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukurounchinAmn.Group = Nothing
        Me.lblFukurounchinAmn.GuideText = Nothing
        Me.lblFukurounchinAmn.Location = New System.Drawing.Point(230, 4269)
        Me.lblFukurounchinAmn.Name = "lblFukurounchinAmn"
        Me.lblFukurounchinAmn.Size = New System.Drawing.Size(70, 13)
        Me.lblFukurounchinAmn.TabIndex = 1068
        Me.lblFukurounchinAmn.Text = "復路運賃:"
        Me.lblFukurounchinAmn.Value = "復路運賃:"
        '
        'txtWarimashiAmn
        '
        Me.txtWarimashiAmn.AllowDrop = True
        Me.txtWarimashiAmn.AllowSpace = False
        Me.txtWarimashiAmn.BackColor = System.Drawing.Color.White
        Me.txtWarimashiAmn.BgColor = System.Drawing.Color.White
        Me.txtWarimashiAmn.CanCustomilze = True
        Me.txtWarimashiAmn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtWarimashiAmn.Format = Nothing
        Me.txtWarimashiAmn.Group = Nothing
        Me.txtWarimashiAmn.GuideText = Nothing
        Me.txtWarimashiAmn.HighLightText = True
        Me.txtWarimashiAmn.IsRequired = False
        Me.txtWarimashiAmn.LinkLabelControl = Nothing
        Me.txtWarimashiAmn.Location = New System.Drawing.Point(303, 4331)
        Me.txtWarimashiAmn.MaxLength = 4
        Me.txtWarimashiAmn.Name = "txtWarimashiAmn"
        Me.txtWarimashiAmn.Size = New System.Drawing.Size(29, 19)
        Me.txtWarimashiAmn.TabIndex = 1091
        Me.txtWarimashiAmn.Tag = "9"
        Me.txtWarimashiAmn.Value = ""
        '
        'lblWarimashiAmn
        '
        Me.lblWarimashiAmn.AutoSize = True
        Me.lblWarimashiAmn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWarimashiAmn.Group = Nothing
        Me.lblWarimashiAmn.GuideText = Nothing
        Me.lblWarimashiAmn.Location = New System.Drawing.Point(230, 4333)
        Me.lblWarimashiAmn.Name = "lblWarimashiAmn"
        Me.lblWarimashiAmn.Size = New System.Drawing.Size(70, 13)
        Me.lblWarimashiAmn.TabIndex = 1070
        Me.lblWarimashiAmn.Text = "割増金額:"
        Me.lblWarimashiAmn.Value = "割増金額:"
        '
        'LabelEx335
        '
        Me.LabelEx335.AutoSize = True
        Me.LabelEx335.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx335.Group = Nothing
        Me.LabelEx335.GuideText = Nothing
        Me.LabelEx335.Location = New System.Drawing.Point(332, 4302)
        Me.LabelEx335.Name = "LabelEx335"
        Me.LabelEx335.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx335.TabIndex = 1062
        Me.LabelEx335.Text = "列目"
        Me.LabelEx335.Value = "列目"
        '
        'LabelEx334
        '
        Me.LabelEx334.AutoSize = True
        Me.LabelEx334.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx334.Group = Nothing
        Me.LabelEx334.GuideText = Nothing
    End Sub

End Class
