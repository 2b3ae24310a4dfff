Partial Public Class UC420107M05P01V01_Shohin
    Inherits UC420107M05P01V01_Base

    'メモ: プロシージャの変更に Windows フォーム デザイナが必要です。
    'デザイナを使用して変更してください。コード エディタは使わないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.cmbSakasamaNgKbn.TabIndex = 139
        Me.cmbSakasamaNgKbn.Value = ""
        Me.txtSakasamaNgKbn.AllowDrop = True
        Me.txtSakasamaNgKbn.AllowSpace = False
        Me.txtSakasamaNgKbn.BackColor = System.Drawing.Color.White
        Me.txtSakasamaNgKbn.BgColor = System.Drawing.Color.White
        Me.txtSakasamaNgKbn.CanCustomilze = True
        Me.txtSakasamaNgKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSakasamaNgKbn.Format = Nothing
        Me.txtSakasamaNgKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtSakasamaNgKbn.GuideText = Nothing
        Me.txtSakasamaNgKbn.HighLightText = True
        Me.txtSakasamaNgKbn.IsRequired = False
        Me.txtSakasamaNgKbn.LinkLabelControl = Nothing
        Me.txtSakasamaNgKbn.Location = New System.Drawing.Point(221, 484)
        Me.txtSakasamaNgKbn.Name = "txtSakasamaNgKbn"
        Me.txtSakasamaNgKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtSakasamaNgKbn.TabIndex = 138
        Me.txtSakasamaNgKbn.Tag = "9"
        Me.txtSakasamaNgKbn.Value = ""
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx22.GuideText = Nothing
        Me.LabelEx22.Location = New System.Drawing.Point(250, 487)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx22.TabIndex = 136
        Me.LabelEx22.Text = "列目"
        Me.LabelEx22.Value = "列目"
        '
        'lblSakasamaNgKbn
        '
        Me.lblSakasamaNgKbn.AutoSize = True
        Me.lblSakasamaNgKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblSakasamaNgKbn.GuideText = Nothing
        Me.lblSakasamaNgKbn.Location = New System.Drawing.Point(119, 487)
        Me.lblSakasamaNgKbn.Name = "lblSakasamaNgKbn"
        Me.lblSakasamaNgKbn.Size = New System.Drawing.Size(84, 12)
        Me.lblSakasamaNgKbn.TabIndex = 137
        Me.lblSakasamaNgKbn.Text = "逆さま厳禁区分:"
        Me.lblSakasamaNgKbn.Value = "逆さま厳禁区分:"
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(16, 542)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(740, 1)
        Me.Panel15.TabIndex = 135
        '
        'cmbBinruiKbn
        '
        Me.cmbBinruiKbn.BackColor = System.Drawing.Color.White
        Me.cmbBinruiKbn.BgColor = System.Drawing.Color.White
        Me.cmbBinruiKbn.CanCustomilze = True
        Me.cmbBinruiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBinruiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbBinruiKbn.FormattingEnabled = True
        Me.cmbBinruiKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.cmbBinruiKbn.GuideText = Nothing
        Me.cmbBinruiKbn.IsRequired = False
        Me.cmbBinruiKbn.KBN_NAME = "ビン類区分"
        Me.cmbBinruiKbn.Location = New System.Drawing.Point(623, 450)
        Me.cmbBinruiKbn.Name = "cmbBinruiKbn"
        Me.cmbBinruiKbn.Size = New System.Drawing.Size(70, 20)
        Me.cmbBinruiKbn.TabIndex = 134
        Me.cmbBinruiKbn.Value = ""
        '
        'txtBinruiKbn
        '
        Me.txtBinruiKbn.AllowDrop = True
        Me.txtBinruiKbn.AllowSpace = False
        Me.txtBinruiKbn.BackColor = System.Drawing.Color.White
        Me.txtBinruiKbn.BgColor = System.Drawing.Color.White
        Me.txtBinruiKbn.CanCustomilze = True
        Me.txtBinruiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtBinruiKbn.Format = Nothing
        Me.txtBinruiKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtBinruiKbn.GuideText = Nothing
        Me.txtBinruiKbn.HighLightText = True
        Me.txtBinruiKbn.IsRequired = False
        Me.txtBinruiKbn.LinkLabelControl = Nothing
        Me.txtBinruiKbn.Location = New System.Drawing.Point(221, 450)
        Me.txtBinruiKbn.Name = "txtBinruiKbn"
        Me.txtBinruiKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtBinruiKbn.TabIndex = 133
        Me.txtBinruiKbn.Tag = "9"
        Me.txtBinruiKbn.Value = ""
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx24.GuideText = Nothing
        Me.LabelEx24.Location = New System.Drawing.Point(250, 453)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx24.TabIndex = 131
        Me.LabelEx24.Text = "列目"
        Me.LabelEx24.Value = "列目"
        '
        'lblBinruiKbn
        '
        Me.lblBinruiKbn.AutoSize = True
        Me.lblBinruiKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblBinruiKbn.GuideText = Nothing
        Me.lblBinruiKbn.Location = New System.Drawing.Point(143, 453)
        Me.lblBinruiKbn.Name = "lblBinruiKbn"
        Me.lblBinruiKbn.Size = New System.Drawing.Size(60, 12)
        Me.lblBinruiKbn.TabIndex = 132
        Me.lblBinruiKbn.Text = "ビン類区分:"
        Me.lblBinruiKbn.Value = "ビン類区分:"
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Location = New System.Drawing.Point(16, 510)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(740, 1)
        Me.Panel16.TabIndex = 130
        '
        'cmbNamamonoKbn
        '
        Me.cmbNamamonoKbn.BackColor = System.Drawing.Color.White
        Me.cmbNamamonoKbn.BgColor = System.Drawing.Color.White
        Me.cmbNamamonoKbn.CanCustomilze = True
        Me.cmbNamamonoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNamamonoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbNamamonoKbn.FormattingEnabled = True
        Me.cmbNamamonoKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.cmbNamamonoKbn.GuideText = Nothing
        Me.cmbNamamonoKbn.IsRequired = False
        Me.cmbNamamonoKbn.KBN_NAME = "なまもの区分"
        Me.cmbNamamonoKbn.Location = New System.Drawing.Point(623, 417)
        Me.cmbNamamonoKbn.Name = "cmbNamamonoKbn"
        Me.cmbNamamonoKbn.Size = New System.Drawing.Size(70, 20)
        Me.cmbNamamonoKbn.TabIndex = 129
        Me.cmbNamamonoKbn.Value = ""
        '
        'txtNamamonoKbn
        '
        Me.txtNamamonoKbn.AllowDrop = True
        Me.txtNamamonoKbn.AllowSpace = False
        Me.txtNamamonoKbn.BackColor = System.Drawing.Color.White
        Me.txtNamamonoKbn.BgColor = System.Drawing.Color.White
        Me.txtNamamonoKbn.CanCustomilze = True
        Me.txtNamamonoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtNamamonoKbn.Format = Nothing
        Me.txtNamamonoKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtNamamonoKbn.GuideText = Nothing
        Me.txtNamamonoKbn.HighLightText = True
        Me.txtNamamonoKbn.IsRequired = False
        Me.txtNamamonoKbn.LinkLabelControl = Nothing
        Me.txtNamamonoKbn.Location = New System.Drawing.Point(221, 417)
        Me.txtNamamonoKbn.Name = "txtNamamonoKbn"
        Me.txtNamamonoKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtNamamonoKbn.TabIndex = 128
        Me.txtNamamonoKbn.Tag = "9"
        Me.txtNamamonoKbn.Value = ""
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx26.GuideText = Nothing
        Me.LabelEx26.Location = New System.Drawing.Point(250, 420)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx26.TabIndex = 126
        Me.LabelEx26.Text = "列目"
        Me.LabelEx26.Value = "列目"
        '
        'lblNamamonoKbn
        '
        Me.lblNamamonoKbn.AutoSize = True
        Me.lblNamamonoKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblNamamonoKbn.GuideText = Nothing
        Me.lblNamamonoKbn.Location = New System.Drawing.Point(134, 420)
        Me.lblNamamonoKbn.Name = "lblNamamonoKbn"
        Me.lblNamamonoKbn.Size = New System.Drawing.Size(69, 12)
        Me.lblNamamonoKbn.TabIndex = 127
        Me.lblNamamonoKbn.Text = "なまもの区分:"
        Me.lblNamamonoKbn.Value = "なまもの区分:"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(16, 477)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(740, 1)
        Me.Panel17.TabIndex = 125
        '
        'cmbWaremonoKbn
        '
        Me.cmbWaremonoKbn.BackColor = System.Drawing.Color.White
        Me.cmbWaremonoKbn.BgColor = System.Drawing.Color.White
        Me.cmbWaremonoKbn.CanCustomilze = True
        Me.cmbWaremonoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWaremonoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbWaremonoKbn.FormattingEnabled = True
        Me.cmbWaremonoKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.cmbWaremonoKbn.GuideText = Nothing
        Me.cmbWaremonoKbn.IsRequired = False
        Me.cmbWaremonoKbn.KBN_NAME = "こわれもの区分"
        Me.cmbWaremonoKbn.Location = New System.Drawing.Point(623, 383)
        Me.cmbWaremonoKbn.Name = "cmbWaremonoKbn"
        Me.cmbWaremonoKbn.Size = New System.Drawing.Size(70, 20)
        Me.cmbWaremonoKbn.TabIndex = 124
        Me.cmbWaremonoKbn.Value = ""
        '
        'txtWaremonoKbn
        '
        Me.txtWaremonoKbn.AllowDrop = True
        Me.txtWaremonoKbn.AllowSpace = False
        Me.txtWaremonoKbn.BackColor = System.Drawing.Color.White
        Me.txtWaremonoKbn.BgColor = System.Drawing.Color.White
        Me.txtWaremonoKbn.CanCustomilze = True
        Me.txtWaremonoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtWaremonoKbn.Format = Nothing
        Me.txtWaremonoKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtWaremonoKbn.GuideText = Nothing
        Me.txtWaremonoKbn.HighLightText = True
        Me.txtWaremonoKbn.IsRequired = False
        Me.txtWaremonoKbn.LinkLabelControl = Nothing
        Me.txtWaremonoKbn.Location = New System.Drawing.Point(221, 383)
        Me.txtWaremonoKbn.Name = "txtWaremonoKbn"
        Me.txtWaremonoKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtWaremonoKbn.TabIndex = 123
        Me.txtWaremonoKbn.Tag = "9"
        Me.txtWaremonoKbn.Value = ""
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx16.GuideText = Nothing
        Me.LabelEx16.Location = New System.Drawing.Point(250, 386)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx16.TabIndex = 121
        Me.LabelEx16.Text = "列目"
        Me.LabelEx16.Value = "列目"
        '
        'lblWaremonoKbn
        '
        Me.lblWaremonoKbn.AutoSize = True
        Me.lblWaremonoKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblWaremonoKbn.GuideText = Nothing
        Me.lblWaremonoKbn.Location = New System.Drawing.Point(124, 386)
        Me.lblWaremonoKbn.Name = "lblWaremonoKbn"
        Me.lblWaremonoKbn.Size = New System.Drawing.Size(79, 12)
        Me.lblWaremonoKbn.TabIndex = 122
        Me.lblWaremonoKbn.Text = "こわれもの区分:"
        Me.lblWaremonoKbn.Value = "こわれもの区分:"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(16, 443)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(740, 1)
        Me.Panel12.TabIndex = 120
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(16, 410)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(740, 1)
        Me.Panel13.TabIndex = 115
        '
        'cmbKakitomeSecuritySbt
        '
        Me.cmbKakitomeSecuritySbt.BackColor = System.Drawing.Color.White
        Me.cmbKakitomeSecuritySbt.BgColor = System.Drawing.Color.White
        Me.cmbKakitomeSecuritySbt.CanCustomilze = True
        Me.cmbKakitomeSecuritySbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKakitomeSecuritySbt.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbKakitomeSecuritySbt.FormattingEnabled = True
        Me.cmbKakitomeSecuritySbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.cmbKakitomeSecuritySbt.GuideText = Nothing
        Me.cmbKakitomeSecuritySbt.IsRequired = False
        Me.cmbKakitomeSecuritySbt.KBN_NAME = "書留／セキュリティ／特定記録種別"
        Me.cmbKakitomeSecuritySbt.Location = New System.Drawing.Point(623, 350)
        Me.cmbKakitomeSecuritySbt.Name = "cmbKakitomeSecuritySbt"
        Me.cmbKakitomeSecuritySbt.Size = New System.Drawing.Size(120, 20)
        Me.cmbKakitomeSecuritySbt.TabIndex = 114
        Me.cmbKakitomeSecuritySbt.Value = ""
        '
        'txtKakitomeSecuritySbt
        '
        Me.txtKakitomeSecuritySbt.AllowDrop = True
        Me.txtKakitomeSecuritySbt.AllowSpace = False
        Me.txtKakitomeSecuritySbt.BackColor = System.Drawing.Color.White
        Me.txtKakitomeSecuritySbt.BgColor = System.Drawing.Color.White
        Me.txtKakitomeSecuritySbt.CanCustomilze = True
        Me.txtKakitomeSecuritySbt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKakitomeSecuritySbt.Format = Nothing
        Me.txtKakitomeSecuritySbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKakitomeSecuritySbt.GuideText = Nothing
        Me.txtKakitomeSecuritySbt.HighLightText = True
        Me.txtKakitomeSecuritySbt.IsRequired = False
        Me.txtKakitomeSecuritySbt.LinkLabelControl = Nothing
        Me.txtKakitomeSecuritySbt.Location = New System.Drawing.Point(221, 350)
        Me.txtKakitomeSecuritySbt.Name = "txtKakitomeSecuritySbt"
        Me.txtKakitomeSecuritySbt.Size = New System.Drawing.Size(23, 19)
        Me.txtKakitomeSecuritySbt.TabIndex = 113
        Me.txtKakitomeSecuritySbt.Tag = "9"
        Me.txtKakitomeSecuritySbt.Value = ""
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx14.GuideText = Nothing
        Me.LabelEx14.Location = New System.Drawing.Point(250, 353)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx14.TabIndex = 111
        Me.LabelEx14.Text = "列目"
        Me.LabelEx14.Value = "列目"
        '
        'lblKakitomeSecuritySbt
        '
        Me.lblKakitomeSecuritySbt.AutoSize = True
        Me.lblKakitomeSecuritySbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKakitomeSecuritySbt.GuideText = Nothing
        Me.lblKakitomeSecuritySbt.Location = New System.Drawing.Point(85, 353)
        Me.lblKakitomeSecuritySbt.Name = "lblKakitomeSecuritySbt"
        Me.lblKakitomeSecuritySbt.Size = New System.Drawing.Size(118, 12)
        Me.lblKakitomeSecuritySbt.TabIndex = 112
        Me.lblKakitomeSecuritySbt.Text = "書留／セキュリティ種別:"
        Me.lblKakitomeSecuritySbt.Value = "書留／セキュリティ種別:"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(16, 376)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(740, 1)
        Me.Panel10.TabIndex = 110
        '
        'cmbHoreiSbt
        '
        Me.cmbHoreiSbt.BackColor = System.Drawing.Color.White
        Me.cmbHoreiSbt.BgColor = System.Drawing.Color.White
        Me.cmbHoreiSbt.CanCustomilze = True
        Me.cmbHoreiSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHoreiSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbHoreiSbt.FormattingEnabled = True
        Me.cmbHoreiSbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.cmbHoreiSbt.GuideText = Nothing
        Me.cmbHoreiSbt.IsRequired = False
        Me.cmbHoreiSbt.KBN_NAME = "保冷種別"
        Me.cmbHoreiSbt.Location = New System.Drawing.Point(623, 317)
        Me.cmbHoreiSbt.Name = "cmbHoreiSbt"
        Me.cmbHoreiSbt.Size = New System.Drawing.Size(70, 20)
        Me.cmbHoreiSbt.TabIndex = 109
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
        Me.txtHoreiSbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtHoreiSbt.GuideText = Nothing
        Me.txtHoreiSbt.HighLightText = True
        Me.txtHoreiSbt.IsRequired = False
        Me.txtHoreiSbt.LinkLabelControl = Nothing
        Me.txtHoreiSbt.Location = New System.Drawing.Point(221, 317)
        Me.txtHoreiSbt.Name = "txtHoreiSbt"
        Me.txtHoreiSbt.Size = New System.Drawing.Size(23, 19)
        Me.txtHoreiSbt.TabIndex = 108
        Me.txtHoreiSbt.Tag = "9"
        Me.txtHoreiSbt.Value = ""
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx9.GuideText = Nothing
        Me.LabelEx9.Location = New System.Drawing.Point(250, 320)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx9.TabIndex = 106
        Me.LabelEx9.Text = "列目"
        Me.LabelEx9.Value = "列目"
        '
        'lblHoreiSbt
        '
        Me.lblHoreiSbt.AutoSize = True
        Me.lblHoreiSbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblHoreiSbt.GuideText = Nothing
        Me.lblHoreiSbt.Location = New System.Drawing.Point(148, 320)
        Me.lblHoreiSbt.Name = "lblHoreiSbt"
        Me.lblHoreiSbt.Size = New System.Drawing.Size(55, 12)
        Me.lblHoreiSbt.TabIndex = 107
        Me.lblHoreiSbt.Text = "保冷種別:"
        Me.lblHoreiSbt.Value = "保冷種別:"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(16, 343)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(740, 1)
        Me.Panel9.TabIndex = 105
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
        Me.txtShohinTanka.Location = New System.Drawing.Point(221, 251)
        Me.txtShohinTanka.Name = "txtShohinTanka"
        Me.txtShohinTanka.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinTanka.TabIndex = 103
        Me.txtShohinTanka.Tag = "9"
        Me.txtShohinTanka.Value = ""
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
        Me.txtShohinTankaFix.Location = New System.Drawing.Point(623, 251)
        Me.txtShohinTankaFix.Name = "txtShohinTankaFix"
        Me.txtShohinTankaFix.Size = New System.Drawing.Size(70, 19)
        Me.txtShohinTankaFix.TabIndex = 104
        Me.txtShohinTankaFix.Value = ""
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(16, 310)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(740, 1)
        Me.Panel8.TabIndex = 100
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx13.GuideText = Nothing
        Me.LabelEx13.Location = New System.Drawing.Point(250, 254)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx13.TabIndex = 101
        Me.LabelEx13.Text = "列目"
        Me.LabelEx13.Value = "列目"
        '
        'lblShohinTanka
        '
        Me.lblShohinTanka.AutoSize = True
        Me.lblShohinTanka.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinTanka.GuideText = Nothing
        Me.lblShohinTanka.Location = New System.Drawing.Point(172, 254)
        Me.lblShohinTanka.Name = "lblShohinTanka"
        Me.lblShohinTanka.Size = New System.Drawing.Size(31, 12)
        Me.lblShohinTanka.TabIndex = 102
        Me.lblShohinTanka.Text = "単価:"
        Me.lblShohinTanka.Value = "単価:"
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
        Me.txtShohinJyuryo.Location = New System.Drawing.Point(221, 216)
        Me.txtShohinJyuryo.Name = "txtShohinJyuryo"
        Me.txtShohinJyuryo.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinJyuryo.TabIndex = 98
        Me.txtShohinJyuryo.Tag = "9"
        Me.txtShohinJyuryo.Value = ""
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
        Me.txtShohinJyuryoFix.Location = New System.Drawing.Point(623, 217)
        Me.txtShohinJyuryoFix.Name = "txtShohinJyuryoFix"
        Me.txtShohinJyuryoFix.Size = New System.Drawing.Size(58, 19)
        Me.txtShohinJyuryoFix.TabIndex = 99
        Me.txtShohinJyuryoFix.Value = ""
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(16, 241)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(740, 1)
        Me.Panel7.TabIndex = 95
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx11.GuideText = Nothing
        Me.LabelEx11.Location = New System.Drawing.Point(250, 219)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx11.TabIndex = 96
        Me.LabelEx11.Text = "列目"
        Me.LabelEx11.Value = "列目"
        '
        'lblShohinJyuryo
        '
        Me.lblShohinJyuryo.AutoSize = True
        Me.lblShohinJyuryo.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinJyuryo.GuideText = Nothing
        Me.lblShohinJyuryo.Location = New System.Drawing.Point(153, 219)
        Me.lblShohinJyuryo.Name = "lblShohinJyuryo"
        Me.lblShohinJyuryo.Size = New System.Drawing.Size(50, 12)
        Me.lblShohinJyuryo.TabIndex = 97
        Me.lblShohinJyuryo.Text = "重量（ｇ）:"
        Me.lblShohinJyuryo.Value = "重量（ｇ）:"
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
        Me.txtShohinSuryo.Location = New System.Drawing.Point(221, 181)
        Me.txtShohinSuryo.Name = "txtShohinSuryo"
        Me.txtShohinSuryo.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinSuryo.TabIndex = 93
        Me.txtShohinSuryo.Tag = "9"
        Me.txtShohinSuryo.Value = ""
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
        Me.txtShohinSuryoFix.Location = New System.Drawing.Point(623, 182)
        Me.txtShohinSuryoFix.Name = "txtShohinSuryoFix"
        Me.txtShohinSuryoFix.Size = New System.Drawing.Size(58, 19)
        Me.txtShohinSuryoFix.TabIndex = 94
        Me.txtShohinSuryoFix.Value = ""
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(16, 206)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(740, 1)
        Me.Panel6.TabIndex = 90
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx7.GuideText = Nothing
        Me.LabelEx7.Location = New System.Drawing.Point(250, 184)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx7.TabIndex = 91
        Me.LabelEx7.Text = "列目"
        Me.LabelEx7.Value = "列目"
        '
        'lblShohinSuryo
        '
        Me.lblShohinSuryo.AutoSize = True
        Me.lblShohinSuryo.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohinSuryo.GuideText = Nothing
        Me.lblShohinSuryo.Location = New System.Drawing.Point(172, 184)
        Me.lblShohinSuryo.Name = "lblShohinSuryo"
        Me.lblShohinSuryo.Size = New System.Drawing.Size(31, 12)
        Me.lblShohinSuryo.TabIndex = 92
        Me.lblShohinSuryo.Text = "個数:"
        Me.lblShohinSuryo.Value = "個数:"
        '
        'cmbSizeKbn
        '
        Me.cmbSizeKbn.BackColor = System.Drawing.Color.White
        Me.cmbSizeKbn.BgColor = System.Drawing.Color.White
        Me.cmbSizeKbn.CanCustomilze = True
        Me.cmbSizeKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSizeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbSizeKbn.FormattingEnabled = True
        Me.cmbSizeKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.cmbSizeKbn.GuideText = Nothing
        Me.cmbSizeKbn.IsRequired = False
        Me.cmbSizeKbn.KBN_NAME = "商品サイズ区分"
        Me.cmbSizeKbn.Location = New System.Drawing.Point(623, 146)
        Me.cmbSizeKbn.Name = "cmbSizeKbn"
        Me.cmbSizeKbn.Size = New System.Drawing.Size(70, 20)
        Me.cmbSizeKbn.TabIndex = 89
        Me.cmbSizeKbn.Value = ""
        '
        'txtShohinKnFix
        '
        Me.txtShohinKnFix.AllowSpace = False
        Me.txtShohinKnFix.BackColor = System.Drawing.Color.White
        Me.txtShohinKnFix.BgColor = System.Drawing.Color.White
        Me.txtShohinKnFix.CanCustomilze = True
        Me.txtShohinKnFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinKnFix.Format = Nothing
        Me.txtShohinKnFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtShohinKnFix.GuideText = Nothing
        Me.txtShohinKnFix.HighLightText = True
        Me.txtShohinKnFix.IsRequired = False
        Me.txtShohinKnFix.LinkLabelControl = Nothing
        Me.txtShohinKnFix.Location = New System.Drawing.Point(623, 92)
        Me.txtShohinKnFix.Multiline = True
        Me.txtShohinKnFix.Name = "txtShohinKnFix"
        Me.txtShohinKnFix.Size = New System.Drawing.Size(133, 38)
        Me.txtShohinKnFix.TabIndex = 88
        Me.txtShohinKnFix.Value = ""
        '
        'txtSizeKbn
        '
        Me.txtSizeKbn.AllowDrop = True
        Me.txtSizeKbn.AllowSpace = False
        Me.txtSizeKbn.BackColor = System.Drawing.Color.White
        Me.txtSizeKbn.BgColor = System.Drawing.Color.White
        Me.txtSizeKbn.CanCustomilze = True
        Me.txtSizeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSizeKbn.Format = Nothing
        Me.txtSizeKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtSizeKbn.GuideText = Nothing
        Me.txtSizeKbn.HighLightText = True
        Me.txtSizeKbn.IsRequired = False
        Me.txtSizeKbn.LinkLabelControl = Nothing
        Me.txtSizeKbn.Location = New System.Drawing.Point(221, 146)
        Me.txtSizeKbn.Name = "txtSizeKbn"
        Me.txtSizeKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtSizeKbn.TabIndex = 86
        Me.txtSizeKbn.Tag = "9"
        Me.txtSizeKbn.Value = ""
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(16, 171)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(740, 1)
        Me.Panel5.TabIndex = 83
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx10.GuideText = Nothing
        Me.LabelEx10.Location = New System.Drawing.Point(250, 149)
    End Sub

End Class
