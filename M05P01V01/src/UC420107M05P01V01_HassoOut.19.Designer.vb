Partial Class UC420107M05P01V01_HassoOut
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    '''<remarks>
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'LabelEx6
        '
        Me.LabelEx6.Group = Nothing
        Me.LabelEx6.GuideText = Nothing
        Me.LabelEx6.Location = New System.Drawing.Point(332, 749)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx6.TabIndex = 329
        Me.LabelEx6.Text = "列目"
        Me.LabelEx6.Value = "列目"
        '
        'LabelEx70
        '
        Me.LabelEx70.AutoSize = True
        Me.LabelEx70.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx70.Group = Nothing
        Me.LabelEx70.GuideText = Nothing
        Me.LabelEx70.Location = New System.Drawing.Point(332, 781)
        Me.LabelEx70.Name = "LabelEx70"
        Me.LabelEx70.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx70.TabIndex = 328
        Me.LabelEx70.Text = "列目"
        Me.LabelEx70.Value = "列目"
        '
        'drpPrintNo
        '
        Me.drpPrintNo.BackColor = System.Drawing.Color.White
        Me.drpPrintNo.BgColor = System.Drawing.Color.White
        Me.drpPrintNo.CanCustomilze = True
        Me.drpPrintNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpPrintNo.DropDownWidth = 295
        Me.drpPrintNo.FocusColor = System.Drawing.Color.LightBlue
        Me.drpPrintNo.FormattingEnabled = True
        Me.drpPrintNo.Group = Nothing
        Me.drpPrintNo.GuideText = Nothing
        Me.drpPrintNo.IsRequired = False
        Me.drpPrintNo.KBN_NAME = "送り状種別"
        Me.drpPrintNo.Location = New System.Drawing.Point(608, 714)
        Me.drpPrintNo.Name = "drpPrintNo"
        Me.drpPrintNo.Size = New System.Drawing.Size(152, 20)
        Me.drpPrintNo.TabIndex = 320
        Me.drpPrintNo.Value = ""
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
        Me.txtPrintNo.Location = New System.Drawing.Point(303, 714)
        Me.txtPrintNo.MaxLength = 4
        Me.txtPrintNo.Name = "txtPrintNo"
        Me.txtPrintNo.Size = New System.Drawing.Size(29, 19)
        Me.txtPrintNo.TabIndex = 319
        Me.txtPrintNo.Tag = "9"
        Me.txtPrintNo.Value = ""
        '
        'lblPrintNo
        '
        Me.lblPrintNo.AutoSize = True
        Me.lblPrintNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPrintNo.Group = Nothing
        Me.lblPrintNo.GuideText = Nothing
        Me.lblPrintNo.Location = New System.Drawing.Point(215, 716)
        Me.lblPrintNo.Name = "lblPrintNo"
        Me.lblPrintNo.Size = New System.Drawing.Size(84, 13)
        Me.lblPrintNo.TabIndex = 318
        Me.lblPrintNo.Text = "送り状種別:"
        Me.lblPrintNo.Value = "送り状種別:"
        '
        'LabelEx63
        '
        Me.LabelEx63.AutoSize = True
        Me.LabelEx63.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx63.Group = Nothing
        Me.LabelEx63.GuideText = Nothing
        Me.LabelEx63.Location = New System.Drawing.Point(332, 717)
        Me.LabelEx63.Name = "LabelEx63"
        Me.LabelEx63.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx63.TabIndex = 317
        Me.LabelEx63.Text = "列目"
        Me.LabelEx63.Value = "列目"
        '
        'txtTochakuKigenYmdFix
        '
        Me.txtTochakuKigenYmdFix.BackColor = System.Drawing.Color.White
        Me.txtTochakuKigenYmdFix.BgColor = System.Drawing.Color.White
        Me.txtTochakuKigenYmdFix.CanCustomilze = True
        Me.txtTochakuKigenYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.txtTochakuKigenYmdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTochakuKigenYmdFix.Format = Nothing
        Me.txtTochakuKigenYmdFix.Group = Nothing
        Me.txtTochakuKigenYmdFix.GuideText = Nothing
        Me.txtTochakuKigenYmdFix.HighLightText = True
        Me.txtTochakuKigenYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTochakuKigenYmdFix.IsRequired = False
        Me.txtTochakuKigenYmdFix.LinkLabelControl = Nothing
        Me.txtTochakuKigenYmdFix.Location = New System.Drawing.Point(608, 553)
        Me.txtTochakuKigenYmdFix.MaxLength = 8
        Me.txtTochakuKigenYmdFix.Name = "txtTochakuKigenYmdFix"
        Me.txtTochakuKigenYmdFix.Size = New System.Drawing.Size(70, 19)
        Me.txtTochakuKigenYmdFix.TabIndex = 312
        Me.txtTochakuKigenYmdFix.Value = ""
        '
        'drpHoreiSbt
        '
        Me.drpHoreiSbt.BackColor = System.Drawing.Color.White
        Me.drpHoreiSbt.BgColor = System.Drawing.Color.White
        Me.drpHoreiSbt.CanCustomilze = True
        Me.drpHoreiSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpHoreiSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.drpHoreiSbt.FormattingEnabled = True
        Me.drpHoreiSbt.Group = Nothing
        Me.drpHoreiSbt.GuideText = Nothing
        Me.drpHoreiSbt.IsRequired = False
        Me.drpHoreiSbt.KBN_NAME = "保冷種別"
        Me.drpHoreiSbt.Location = New System.Drawing.Point(608, 617)
        Me.drpHoreiSbt.Name = "drpHoreiSbt"
        Me.drpHoreiSbt.Size = New System.Drawing.Size(75, 20)
        Me.drpHoreiSbt.TabIndex = 307
        Me.drpHoreiSbt.Value = ""
        '
        'drpKakitomeSecuritySbt
        '
        Me.drpKakitomeSecuritySbt.BackColor = System.Drawing.Color.White
        Me.drpKakitomeSecuritySbt.BgColor = System.Drawing.Color.White
        Me.drpKakitomeSecuritySbt.CanCustomilze = True
        Me.drpKakitomeSecuritySbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpKakitomeSecuritySbt.FocusColor = System.Drawing.Color.LightBlue
        Me.drpKakitomeSecuritySbt.FormattingEnabled = True
        Me.drpKakitomeSecuritySbt.Group = Nothing
        Me.drpKakitomeSecuritySbt.GuideText = Nothing
        Me.drpKakitomeSecuritySbt.IsRequired = False
        Me.drpKakitomeSecuritySbt.KBN_NAME = "書留／セキュリティ／特定記録種別"
        Me.drpKakitomeSecuritySbt.Location = New System.Drawing.Point(608, 681)
        Me.drpKakitomeSecuritySbt.Name = "drpKakitomeSecuritySbt"
        Me.drpKakitomeSecuritySbt.Size = New System.Drawing.Size(120, 20)
        Me.drpKakitomeSecuritySbt.TabIndex = 309
        Me.drpKakitomeSecuritySbt.Value = ""
        '
        'drpMotochakuSbt
        '
        Me.drpMotochakuSbt.BackColor = System.Drawing.Color.White
        Me.drpMotochakuSbt.BgColor = System.Drawing.Color.White
        Me.drpMotochakuSbt.CanCustomilze = True
        Me.drpMotochakuSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpMotochakuSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.drpMotochakuSbt.FormattingEnabled = True
        Me.drpMotochakuSbt.Group = Nothing
        Me.drpMotochakuSbt.GuideText = Nothing
        Me.drpMotochakuSbt.IsRequired = False
        Me.drpMotochakuSbt.KBN_NAME = "元／着払い種別"
        Me.drpMotochakuSbt.Location = New System.Drawing.Point(608, 649)
        Me.drpMotochakuSbt.Name = "drpMotochakuSbt"
        Me.drpMotochakuSbt.Size = New System.Drawing.Size(120, 20)
        Me.drpMotochakuSbt.TabIndex = 311
        Me.drpMotochakuSbt.Value = ""
        '
        'drpYubinSbt
        '
        Me.drpYubinSbt.BackColor = System.Drawing.Color.White
        Me.drpYubinSbt.BgColor = System.Drawing.Color.White
        Me.drpYubinSbt.CanCustomilze = True
        Me.drpYubinSbt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpYubinSbt.DropDownWidth = 120
        Me.drpYubinSbt.FocusColor = System.Drawing.Color.LightBlue
        Me.drpYubinSbt.FormattingEnabled = True
        Me.drpYubinSbt.Group = Nothing
        Me.drpYubinSbt.GuideText = Nothing
        Me.drpYubinSbt.IsRequired = False
        Me.drpYubinSbt.KBN_NAME = "郵便種別"
        Me.drpYubinSbt.Location = New System.Drawing.Point(608, 585)
        Me.drpYubinSbt.Name = "drpYubinSbt"
        Me.drpYubinSbt.Size = New System.Drawing.Size(120, 20)
        Me.drpYubinSbt.TabIndex = 310
        Me.drpYubinSbt.Value = ""
        '
        'btnTochakuKigenYmd
        '
        Me.btnTochakuKigenYmd.Assembly = ""
        Me.btnTochakuKigenYmd.CanCustomilze = True
        Me.btnTochakuKigenYmd.Group = Nothing
        Me.btnTochakuKigenYmd.GuideText = Nothing
        Me.btnTochakuKigenYmd.Location = New System.Drawing.Point(681, 553)
        Me.btnTochakuKigenYmd.Method = ""
        Me.btnTochakuKigenYmd.Name = "btnTochakuKigenYmd"
        Me.btnTochakuKigenYmd.Parameter = ""
        Me.btnTochakuKigenYmd.Size = New System.Drawing.Size(29, 19)
        Me.btnTochakuKigenYmd.TabIndex = 306
        Me.btnTochakuKigenYmd.TabStop = False
        Me.btnTochakuKigenYmd.Text = "▼"
        Me.btnTochakuKigenYmd.UseVisualStyleBackColor = True
        Me.btnTochakuKigenYmd.Value = Nothing
        '
        'txtTochakuKigenYmd
        '
        Me.txtTochakuKigenYmd.AllowDrop = True
        Me.txtTochakuKigenYmd.AllowSpace = False
        Me.txtTochakuKigenYmd.BackColor = System.Drawing.Color.White
        Me.txtTochakuKigenYmd.BgColor = System.Drawing.Color.White
        Me.txtTochakuKigenYmd.CanCustomilze = True
        Me.txtTochakuKigenYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTochakuKigenYmd.Format = Nothing
        Me.txtTochakuKigenYmd.Group = Nothing
        Me.txtTochakuKigenYmd.GuideText = Nothing
        Me.txtTochakuKigenYmd.HighLightText = True
        Me.txtTochakuKigenYmd.IsRequired = False
        Me.txtTochakuKigenYmd.LinkLabelControl = Nothing
        Me.txtTochakuKigenYmd.Location = New System.Drawing.Point(303, 553)
        Me.txtTochakuKigenYmd.MaxLength = 4
        Me.txtTochakuKigenYmd.Name = "txtTochakuKigenYmd"
        Me.txtTochakuKigenYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtTochakuKigenYmd.TabIndex = 302
        Me.txtTochakuKigenYmd.Tag = "9"
        Me.txtTochakuKigenYmd.Value = ""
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
        Me.txtHoreiSbt.Location = New System.Drawing.Point(303, 617)
        Me.txtHoreiSbt.MaxLength = 4
        Me.txtHoreiSbt.Name = "txtHoreiSbt"
        Me.txtHoreiSbt.Size = New System.Drawing.Size(29, 19)
        Me.txtHoreiSbt.TabIndex = 300
        Me.txtHoreiSbt.Tag = "9"
        Me.txtHoreiSbt.Value = ""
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
        Me.txtKakitomeSecuritySbt.Group = Nothing
        Me.txtKakitomeSecuritySbt.GuideText = Nothing
        Me.txtKakitomeSecuritySbt.HighLightText = True
        Me.txtKakitomeSecuritySbt.IsRequired = False
        Me.txtKakitomeSecuritySbt.LinkLabelControl = Nothing
        Me.txtKakitomeSecuritySbt.Location = New System.Drawing.Point(303, 681)
        Me.txtKakitomeSecuritySbt.MaxLength = 4
        Me.txtKakitomeSecuritySbt.Name = "txtKakitomeSecuritySbt"
        Me.txtKakitomeSecuritySbt.Size = New System.Drawing.Size(29, 19)
        Me.txtKakitomeSecuritySbt.TabIndex = 305
        Me.txtKakitomeSecuritySbt.Tag = "9"
        Me.txtKakitomeSecuritySbt.Value = ""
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
        Me.txtMotochakuSbt.Location = New System.Drawing.Point(303, 649)
        Me.txtMotochakuSbt.MaxLength = 4
        Me.txtMotochakuSbt.Name = "txtMotochakuSbt"
        Me.txtMotochakuSbt.Size = New System.Drawing.Size(29, 19)
        Me.txtMotochakuSbt.TabIndex = 304
        Me.txtMotochakuSbt.Tag = "9"
        Me.txtMotochakuSbt.Value = ""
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
        Me.txtYubinSbt.IsRequired = False
        Me.txtYubinSbt.LinkLabelControl = Nothing
        Me.txtYubinSbt.Location = New System.Drawing.Point(303, 585)
        Me.txtYubinSbt.MaxLength = 4
        Me.txtYubinSbt.Name = "txtYubinSbt"
        Me.txtYubinSbt.Size = New System.Drawing.Size(29, 19)
        Me.txtYubinSbt.TabIndex = 303
        Me.txtYubinSbt.Tag = "9"
        Me.txtYubinSbt.Value = ""
        '
        'lblTochakuKigenYmd
        '
        Me.lblTochakuKigenYmd.AutoSize = True
        Me.lblTochakuKigenYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTochakuKigenYmd.Group = Nothing
        Me.lblTochakuKigenYmd.GuideText = Nothing
        Me.lblTochakuKigenYmd.Location = New System.Drawing.Point(215, 555)
        Me.lblTochakuKigenYmd.Name = "lblTochakuKigenYmd"
        Me.lblTochakuKigenYmd.Size = New System.Drawing.Size(84, 13)
        Me.lblTochakuKigenYmd.TabIndex = 298
        Me.lblTochakuKigenYmd.Text = "到着期限日:"
        Me.lblTochakuKigenYmd.Value = "到着期限日:"
        '
        'lblKakitomeSecuritySbt
        '
        Me.lblKakitomeSecuritySbt.AutoSize = True
        Me.lblKakitomeSecuritySbt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakitomeSecuritySbt.Group = Nothing
        Me.lblKakitomeSecuritySbt.GuideText = Nothing
        Me.lblKakitomeSecuritySbt.Location = New System.Drawing.Point(131, 683)
        Me.lblKakitomeSecuritySbt.Name = "lblKakitomeSecuritySbt"
        Me.lblKakitomeSecuritySbt.Size = New System.Drawing.Size(168, 13)
        Me.lblKakitomeSecuritySbt.TabIndex = 295
        Me.lblKakitomeSecuritySbt.Text = "書留／セキュリティ種別:"
        Me.lblKakitomeSecuritySbt.Value = "書留／セキュリティ種別:"
        '
        'lblHoreiSbt
        '
        Me.lblHoreiSbt.AutoSize = True
        Me.lblHoreiSbt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoreiSbt.Group = Nothing
        Me.lblHoreiSbt.GuideText = Nothing
        Me.lblHoreiSbt.Location = New System.Drawing.Point(229, 619)
        Me.lblHoreiSbt.Name = "lblHoreiSbt"
        Me.lblHoreiSbt.Size = New System.Drawing.Size(70, 13)
        Me.lblHoreiSbt.TabIndex = 294
        Me.lblHoreiSbt.Text = "保冷種別:"
        Me.lblHoreiSbt.Value = "保冷種別:"
        '
        'lblMotochakuSbt
        '
        Me.lblMotochakuSbt.AutoSize = True
        Me.lblMotochakuSbt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMotochakuSbt.Group = Nothing
        Me.lblMotochakuSbt.GuideText = Nothing
        Me.lblMotochakuSbt.Location = New System.Drawing.Point(187, 651)
        Me.lblMotochakuSbt.Name = "lblMotochakuSbt"
        Me.lblMotochakuSbt.Size = New System.Drawing.Size(112, 13)
        Me.lblMotochakuSbt.TabIndex = 297
        Me.lblMotochakuSbt.Text = "元／着払／代引:"
        Me.lblMotochakuSbt.Value = "元／着払／代引:"
        '
        'lblYubinSbt
        '
        Me.lblYubinSbt.AutoSize = True
        Me.lblYubinSbt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinSbt.Group = Nothing
        Me.lblYubinSbt.GuideText = Nothing
        Me.lblYubinSbt.Location = New System.Drawing.Point(229, 587)
        Me.lblYubinSbt.Name = "lblYubinSbt"
        Me.lblYubinSbt.Size = New System.Drawing.Size(70, 13)
        Me.lblYubinSbt.TabIndex = 296
        Me.lblYubinSbt.Text = "郵便種別:"
        Me.lblYubinSbt.Value = "郵便種別:"
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx51.Group = Nothing
        Me.LabelEx51.GuideText = Nothing
        Me.LabelEx51.Location = New System.Drawing.Point(332, 556)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx51.TabIndex = 289
        Me.LabelEx51.Text = "列目"
        Me.LabelEx51.Value = "列目"
        '
        'LabelEx62
        '
        Me.LabelEx62.AutoSize = True
        Me.LabelEx62.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx62.Group = Nothing
        Me.LabelEx62.GuideText = Nothing
        Me.LabelEx62.Location = New System.Drawing.Point(332, 684)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx62.TabIndex = 288
        Me.LabelEx62.Text = "列目"
        Me.LabelEx62.Value = "列目"
        '
        'LabelEx56
        '
        Me.LabelEx56.AutoSize = True
        Me.LabelEx56.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx56.Group = Nothing
        Me.LabelEx56.GuideText = Nothing
        Me.LabelEx56.Location = New System.Drawing.Point(332, 620)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx56.TabIndex = 293
        Me.LabelEx56.Text = "列目"
        Me.LabelEx56.Value = "列目"
        '
        'LabelEx58
        '
        Me.LabelEx58.AutoSize = True
        Me.LabelEx58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx58.Group = Nothing
        Me.LabelEx58.GuideText = Nothing
        Me.LabelEx58.Location = New System.Drawing.Point(332, 652)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx58.TabIndex = 292
        Me.LabelEx58.Text = "列目"
        Me.LabelEx58.Value = "列目"
        '
        'LabelEx54
        '
        Me.LabelEx54.AutoSize = True
        Me.LabelEx54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx54.Group = Nothing
        Me.LabelEx54.GuideText = Nothing
        Me.LabelEx54.Location = New System.Drawing.Point(332, 588)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx54.TabIndex = 291
        Me.LabelEx54.Text = "列目"
        Me.LabelEx54.Value = "列目"
        '
        'txtSyukkaKigenYmdFix
        '
        Me.txtSyukkaKigenYmdFix.BackColor = System.Drawing.Color.White
        Me.txtSyukkaKigenYmdFix.BgColor = System.Drawing.Color.White
        Me.txtSyukkaKigenYmdFix.CanCustomilze = True
        Me.txtSyukkaKigenYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.txtSyukkaKigenYmdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukkaKigenYmdFix.Format = Nothing
        Me.txtSyukkaKigenYmdFix.Group = Nothing
        Me.txtSyukkaKigenYmdFix.GuideText = Nothing
        Me.txtSyukkaKigenYmdFix.HighLightText = True
        Me.txtSyukkaKigenYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyukkaKigenYmdFix.IsRequired = False
        Me.txtSyukkaKigenYmdFix.LinkLabelControl = Nothing
        Me.txtSyukkaKigenYmdFix.Location = New System.Drawing.Point(608, 523)
        Me.txtSyukkaKigenYmdFix.MaxLength = 8
        Me.txtSyukkaKigenYmdFix.Name = "txtSyukkaKigenYmdFix"
        Me.txtSyukkaKigenYmdFix.Size = New System.Drawing.Size(70, 19)
        Me.txtSyukkaKigenYmdFix.TabIndex = 282
        Me.txtSyukkaKigenYmdFix.Value = ""
        '
        'txtHassouYmdFix
        '
        Me.txtHassouYmdFix.BackColor = System.Drawing.Color.White
        Me.txtHassouYmdFix.BgColor = System.Drawing.Color.White
        Me.txtHassouYmdFix.CanCustomilze = True
        Me.txtHassouYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.txtHassouYmdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHassouYmdFix.Format = Nothing
        Me.txtHassouYmdFix.Group = Nothing
        Me.txtHassouYmdFix.GuideText = Nothing
        Me.txtHassouYmdFix.HighLightText = True
        Me.txtHassouYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHassouYmdFix.IsRequired = False
        Me.txtHassouYmdFix.LinkLabelControl = Nothing
        Me.txtHassouYmdFix.Location = New System.Drawing.Point(608, 491)
        Me.txtHassouYmdFix.MaxLength = 8
        Me.txtHassouYmdFix.Name = "txtHassouYmdFix"
        Me.txtHassouYmdFix.Size = New System.Drawing.Size(70, 19)
        Me.txtHassouYmdFix.TabIndex = 281
        Me.txtHassouYmdFix.Value = ""
        '
        'txtHaisoyoteiddYmdFix
        '
        Me.txtHaisoyoteiddYmdFix.BackColor = System.Drawing.Color.White
        Me.txtHaisoyoteiddYmdFix.BgColor = System.Drawing.Color.White
        Me.txtHaisoyoteiddYmdFix.CanCustomilze = True
        Me.txtHaisoyoteiddYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.txtHaisoyoteiddYmdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaisoyoteiddYmdFix.Format = Nothing
        Me.txtHaisoyoteiddYmdFix.Group = Nothing
        Me.txtHaisoyoteiddYmdFix.GuideText = Nothing
        Me.txtHaisoyoteiddYmdFix.HighLightText = True
        Me.txtHaisoyoteiddYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHaisoyoteiddYmdFix.IsRequired = False
        Me.txtHaisoyoteiddYmdFix.LinkLabelControl = Nothing
        Me.txtHaisoyoteiddYmdFix.Location = New System.Drawing.Point(608, 428)
        Me.txtHaisoyoteiddYmdFix.MaxLength = 8
        Me.txtHaisoyoteiddYmdFix.Name = "txtHaisoyoteiddYmdFix"
        Me.txtHaisoyoteiddYmdFix.Size = New System.Drawing.Size(70, 19)
        Me.txtHaisoyoteiddYmdFix.TabIndex = 280
        Me.txtHaisoyoteiddYmdFix.Value = ""
        '
        'txtUketsukeYmdFix
        '
        Me.txtUketsukeYmdFix.BackColor = System.Drawing.Color.White
        Me.txtUketsukeYmdFix.BgColor = System.Drawing.Color.White
        Me.txtUketsukeYmdFix.CanCustomilze = True
        Me.txtUketsukeYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.txtUketsukeYmdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtUketsukeYmdFix.Format = Nothing
        Me.txtUketsukeYmdFix.Group = Nothing
        Me.txtUketsukeYmdFix.GuideText = Nothing
        Me.txtUketsukeYmdFix.HighLightText = True
        Me.txtUketsukeYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUketsukeYmdFix.IsRequired = False
        Me.txtUketsukeYmdFix.LinkLabelControl = Nothing
        Me.txtUketsukeYmdFix.Location = New System.Drawing.Point(608, 395)
        Me.txtUketsukeYmdFix.MaxLength = 8
        Me.txtUketsukeYmdFix.Name = "txtUketsukeYmdFix"
        Me.txtUketsukeYmdFix.Size = New System.Drawing.Size(70, 19)
        Me.txtUketsukeYmdFix.TabIndex = 279
        Me.txtUketsukeYmdFix.Value = ""
        '
        'drpHaisoyoteitimeKbn
        '
        Me.drpHaisoyoteitimeKbn.BackColor = System.Drawing.Color.White
        Me.drpHaisoyoteitimeKbn.BgColor = System.Drawing.Color.White
        Me.drpHaisoyoteitimeKbn.CanCustomilze = True
        Me.drpHaisoyoteitimeKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpHaisoyoteitimeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpHaisoyoteitimeKbn.FormattingEnabled = True
        Me.drpHaisoyoteitimeKbn.Group = Nothing
        Me.drpHaisoyoteitimeKbn.GuideText = Nothing
        Me.drpHaisoyoteitimeKbn.IsRequired = False
        Me.drpHaisoyoteitimeKbn.KBN_NAME = "発送予定時間区分"
        Me.drpHaisoyoteitimeKbn.Location = New System.Drawing.Point(608, 459)
        Me.drpHaisoyoteitimeKbn.Name = "drpHaisoyoteitimeKbn"
        Me.drpHaisoyoteitimeKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpHaisoyoteitimeKbn.TabIndex = 278
        Me.drpHaisoyoteitimeKbn.Value = ""
        '
        'btntxtHassouYmd
        '
        Me.btntxtHassouYmd.Assembly = ""
        Me.btntxtHassouYmd.CanCustomilze = True
        Me.btntxtHassouYmd.Group = Nothing
        Me.btntxtHassouYmd.GuideText = Nothing
        Me.btntxtHassouYmd.Location = New System.Drawing.Point(681, 491)
        Me.btntxtHassouYmd.Method = ""
        Me.btntxtHassouYmd.Name = "btntxtHassouYmd"
        Me.btntxtHassouYmd.Parameter = ""
        Me.btntxtHassouYmd.Size = New System.Drawing.Size(29, 19)
        Me.btntxtHassouYmd.TabIndex = 275
        Me.btntxtHassouYmd.TabStop = False
        Me.btntxtHassouYmd.Text = "▼"
        Me.btntxtHassouYmd.UseVisualStyleBackColor = True
        Me.btntxtHassouYmd.Value = Nothing
        '
        'btnHaisoyoteiddYmdFix
        '
        Me.btnHaisoyoteiddYmdFix.Assembly = ""
        Me.btnHaisoyoteiddYmdFix.CanCustomilze = True
        Me.btnHaisoyoteiddYmdFix.Group = Nothing
        Me.btnHaisoyoteiddYmdFix.GuideText = Nothing
        Me.btnHaisoyoteiddYmdFix.Location = New System.Drawing.Point(681, 427)
        Me.btnHaisoyoteiddYmdFix.Method = ""
        Me.btnHaisoyoteiddYmdFix.Name = "btnHaisoyoteiddYmdFix"
        Me.btnHaisoyoteiddYmdFix.Parameter = ""
        Me.btnHaisoyoteiddYmdFix.Size = New System.Drawing.Size(29, 19)
        Me.btnHaisoyoteiddYmdFix.TabIndex = 274
        Me.btnHaisoyoteiddYmdFix.TabStop = False
        Me.btnHaisoyoteiddYmdFix.Text = "▼"
        Me.btnHaisoyoteiddYmdFix.UseVisualStyleBackColor = True
        Me.btnHaisoyoteiddYmdFix.Value = Nothing
        '
        'btnSyukkaKigenYmd
        '
        Me.btnSyukkaKigenYmd.Assembly = ""
        Me.btnSyukkaKigenYmd.CanCustomilze = True
        Me.btnSyukkaKigenYmd.Group = Nothing
        Me.btnSyukkaKigenYmd.GuideText = Nothing
        Me.btnSyukkaKigenYmd.Location = New System.Drawing.Point(681, 523)
        Me.btnSyukkaKigenYmd.Method = ""
        Me.btnSyukkaKigenYmd.Name = "btnSyukkaKigenYmd"
        Me.btnSyukkaKigenYmd.Parameter = ""
        Me.btnSyukkaKigenYmd.Size = New System.Drawing.Size(29, 19)
        Me.btnSyukkaKigenYmd.TabIndex = 277
        Me.btnSyukkaKigenYmd.TabStop = False
        Me.btnSyukkaKigenYmd.Text = "▼"
        Me.btnSyukkaKigenYmd.UseVisualStyleBackColor = True
        Me.btnSyukkaKigenYmd.Value = Nothing
        '
        'btnUketsukeYmd
        '
        Me.btnUketsukeYmd.Assembly = ""
        Me.btnUketsukeYmd.CanCustomilze = True
        Me.btnUketsukeYmd.Group = Nothing
        Me.btnUketsukeYmd.GuideText = Nothing
        Me.btnUketsukeYmd.Location = New System.Drawing.Point(681, 395)
        Me.btnUketsukeYmd.Method = ""
        Me.btnUketsukeYmd.Name = "btnUketsukeYmd"
        Me.btnUketsukeYmd.Parameter = ""
        Me.btnUketsukeYmd.Size = New System.Drawing.Size(29, 19)
        Me.btnUketsukeYmd.TabIndex = 276
        Me.btnUketsukeYmd.TabStop = False
        Me.btnUketsukeYmd.Text = "▼"
        Me.btnUketsukeYmd.UseVisualStyleBackColor = True
        Me.btnUketsukeYmd.Value = Nothing
        '
        'txtSyoriNoFix
        '
        Me.txtSyoriNoFix.AllowSpace = False
        Me.txtSyoriNoFix.BackColor = System.Drawing.Color.White
        Me.txtSyoriNoFix.BgColor = System.Drawing.Color.White
        Me.txtSyoriNoFix.CanCustomilze = True
        Me.txtSyoriNoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyoriNoFix.Format = Nothing
        Me.txtSyoriNoFix.Group = Nothing
        Me.txtSyoriNoFix.GuideText = Nothing
        Me.txtSyoriNoFix.HighLightText = True
        Me.txtSyoriNoFix.IsRequired = False
        Me.txtSyoriNoFix.LinkLabelControl = Nothing

    End Sub
End Class
