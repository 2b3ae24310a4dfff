Partial Class UC420107M05P01V01_Shohin
    Inherits UC420107M05P01V01_Base

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx52 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx51 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx48 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx47 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx46 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx45 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx44 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx42 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx40 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx39 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx38 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx36 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx35 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx34 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx32 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx31 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx30 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx29 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx28 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx27 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx25 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx23 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx21 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx19 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx18 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx15 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx5 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx4 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx3 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx1 As Z01I01V01.Controls.LabelEx
    Friend WithEvents TxtTaxRateKbn As Z01I01V01.Controls.EditText
    Friend WithEvents LblTaxRateKbn As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx37 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinBiko10Fix As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinBiko10 As Z01I01V01.Controls.EditText
    Friend WithEvents lblShohinBiko10 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx2 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinBiko09Fix As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinBiko09 As Z01I01V01.Controls.EditText
    Friend WithEvents lblShohinBiko09 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx68 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinBiko08Fix As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinBiko08 As Z01I01V01.Controls.EditText
    Friend WithEvents lblShohinBiko08 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx60 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinBiko07Fix As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinBiko07 As Z01I01V01.Controls.EditText
    Friend WithEvents lblShohinBiko07 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx62 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinBiko06Fix As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinBiko06 As Z01I01V01.Controls.EditText
    Friend WithEvents lblShohinBiko06 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx64 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinBiko05Fix As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinBiko05 As Z01I01V01.Controls.EditText
    Friend WithEvents lblShohinBiko05 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx66 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinBiko04Fix As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinBiko04 As Z01I01V01.Controls.EditText
    Friend WithEvents lblShohinBiko04 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx53 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinBiko03Fix As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinBiko03 As Z01I01V01.Controls.EditText
    Friend WithEvents lblShohinBiko03 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx57 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinBiko02Fix As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinBiko02 As Z01I01V01.Controls.EditText
    Friend WithEvents lblShohinBiko02 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx43 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinBiko01Fix As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinBiko01 As Z01I01V01.Controls.EditText
    Friend WithEvents lblShohinBiko01 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx50 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtSakiLoginUserIdFix As Z01I01V01.Controls.EditText
    Friend WithEvents txtSakiLoginUserId As Z01I01V01.Controls.EditText
    Friend WithEvents txtSakiComMemberIdFix As Z01I01V01.Controls.EditText
    Friend WithEvents lblSakiLoginUserId As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx49 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtSakiComMemberId As Z01I01V01.Controls.EditText
    Friend WithEvents lblSakiComMemberId As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx41 As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtTransYusoKosu As Z01I01V01.Controls.EditText
    Friend WithEvents txtTransYusoKosuFix As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx12 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTransYusoKosu As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtTransShohinSuryo As Z01I01V01.Controls.EditText
    Friend WithEvents txtTransShohinSuryoFix As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx17 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTransShohinSuryo As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShitadumiNgKbn As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx20 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShitadumiNgKbn As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtSakasamaNgKbn As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx22 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSakasamaNgKbn As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtBinruiKbn As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx24 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblBinruiKbn As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtNamamonoKbn As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx26 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblNamamonoKbn As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtWaremonoKbn As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx16 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblWaremonoKbn As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtKakitomeSecuritySbt As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx14 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblKakitomeSecuritySbt As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtHoreiSbt As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx9 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblHoreiSbt As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinTanka As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinTankaFix As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx13 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShohinTanka As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinJyuryo As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinJyuryoFix As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx11 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShohinJyuryo As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinSuryo As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinSuryoFix As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx7 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShohinSuryo As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinKnFix As Z01I01V01.Controls.EditText
    Friend WithEvents txtSizeKbn As Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx10 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSizeKbn As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinKn As Z01I01V01.Controls.EditText
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx8 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShohinKn As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinNm As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinNmFix As Z01I01V01.Controls.EditText
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx6 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShohinNm As Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinCd As Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinCdFix As Z01I01V01.Controls.EditText
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx33 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShohinCd As Z01I01V01.Controls.LabelEx

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx10.TabIndex = 84
        Me.LabelEx10.Text = "列目"
        Me.LabelEx10.Value = "列目"
        '
        'lblSizeKbn
        '
        Me.lblSizeKbn.AutoSize = True
        Me.lblSizeKbn.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblSizeKbn.GuideText = Nothing
        Me.lblSizeKbn.Location = New System.Drawing.Point(86, 149)
        Me.lblSizeKbn.Name = "lblSizeKbn"
        Me.lblSizeKbn.Size = New System.Drawing.Size(116, 12)
        Me.lblSizeKbn.TabIndex = 85
        Me.lblSizeKbn.Text = "商品サイズ／厚さ区分:"
        Me.lblSizeKbn.Value = "商品サイズ／厚さ区分:"
        '
        'txtShohinKn
        '
        Me.txtShohinKn.AllowDrop = True
        Me.txtShohinKn.AllowSpace = False
        Me.txtShohinKn.BackColor = System.Drawing.Color.White
        Me.txtShohinKn.BgColor = System.Drawing.Color.White
        Me.txtShohinKn.CanCustomilze = True
        Me.txtShohinKn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinKn.Format = Nothing
        Me.txtShohinKn.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinKn.GuideText = Nothing
        Me.txtShohinKn.HighLightText = True
        Me.txtShohinKn.IsRequired = False
        Me.txtShohinKn.LinkLabelControl = Nothing
        Me.txtShohinKn.Location = New System.Drawing.Point(221, 91)
        Me.txtShohinKn.Name = "txtShohinKn"
        Me.txtShohinKn.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinKn.TabIndex = 81
        Me.txtShohinKn.Tag = "9"
        Me.txtShohinKn.Value = ""
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(16, 138)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(740, 1)
        Me.Panel4.TabIndex = 78
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx8.GuideText = Nothing
        Me.LabelEx8.Location = New System.Drawing.Point(250, 94)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx8.TabIndex = 79
        Me.LabelEx8.Text = "列目"
        Me.LabelEx8.Value = "列目"
        '
        'lblShohinKn
        '
        Me.lblShohinKn.AutoSize = True
        Me.lblShohinKn.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblShohinKn.GuideText = Nothing
        Me.lblShohinKn.Location = New System.Drawing.Point(129, 94)
        Me.lblShohinKn.Name = "lblShohinKn"
        Me.lblShohinKn.Size = New System.Drawing.Size(74, 12)
        Me.lblShohinKn.TabIndex = 80
        Me.lblShohinKn.Text = "商品カナ名称:"
        Me.lblShohinKn.Value = "商品カナ名称:"
        '
        'txtShohinNm
        '
        Me.txtShohinNm.AllowDrop = True
        Me.txtShohinNm.AllowSpace = False
        Me.txtShohinNm.BackColor = System.Drawing.Color.White
        Me.txtShohinNm.BgColor = System.Drawing.Color.White
        Me.txtShohinNm.CanCustomilze = True
        Me.txtShohinNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinNm.Format = Nothing
        Me.txtShohinNm.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinNm.GuideText = Nothing
        Me.txtShohinNm.HighLightText = True
        Me.txtShohinNm.IsRequired = False
        Me.txtShohinNm.LinkLabelControl = Nothing
        Me.txtShohinNm.Location = New System.Drawing.Point(221, 40)
        Me.txtShohinNm.Name = "txtShohinNm"
        Me.txtShohinNm.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinNm.TabIndex = 76
        Me.txtShohinNm.Tag = "9"
        Me.txtShohinNm.Value = ""
        '
        'txtShohinNmFix
        '
        Me.txtShohinNmFix.AllowSpace = False
        Me.txtShohinNmFix.BackColor = System.Drawing.Color.White
        Me.txtShohinNmFix.BgColor = System.Drawing.Color.White
        Me.txtShohinNmFix.CanCustomilze = True
        Me.txtShohinNmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinNmFix.Format = Nothing
        Me.txtShohinNmFix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinNmFix.GuideText = Nothing
        Me.txtShohinNmFix.HighLightText = True
        Me.txtShohinNmFix.IsRequired = False
        Me.txtShohinNmFix.LinkLabelControl = Nothing
        Me.txtShohinNmFix.Location = New System.Drawing.Point(623, 40)
        Me.txtShohinNmFix.Multiline = True
        Me.txtShohinNmFix.Name = "txtShohinNmFix"
        Me.txtShohinNmFix.Size = New System.Drawing.Size(133, 38)
        Me.txtShohinNmFix.TabIndex = 77
        Me.txtShohinNmFix.Value = ""
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(16, 85)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(740, 1)
        Me.Panel3.TabIndex = 73
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx6.GuideText = Nothing
        Me.LabelEx6.Location = New System.Drawing.Point(250, 43)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx6.TabIndex = 74
        Me.LabelEx6.Text = "列目"
        Me.LabelEx6.Value = "列目"
        '
        'lblShohinNm
        '
        Me.lblShohinNm.AutoSize = True
        Me.lblShohinNm.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblShohinNm.GuideText = Nothing
        Me.lblShohinNm.Location = New System.Drawing.Point(148, 43)
        Me.lblShohinNm.Name = "lblShohinNm"
        Me.lblShohinNm.Size = New System.Drawing.Size(55, 12)
        Me.lblShohinNm.TabIndex = 75
        Me.lblShohinNm.Text = "商品名称:"
        Me.lblShohinNm.Value = "商品名称:"
        '
        'txtShohinCd
        '
        Me.txtShohinCd.AllowDrop = True
        Me.txtShohinCd.AllowSpace = False
        Me.txtShohinCd.BackColor = System.Drawing.Color.White
        Me.txtShohinCd.BgColor = System.Drawing.Color.White
        Me.txtShohinCd.CanCustomilze = True
        Me.txtShohinCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinCd.Format = Nothing
        Me.txtShohinCd.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinCd.GuideText = Nothing
        Me.txtShohinCd.HighLightText = True
        Me.txtShohinCd.IsRequired = False
        Me.txtShohinCd.LinkLabelControl = Nothing
        Me.txtShohinCd.Location = New System.Drawing.Point(221, 7)
        Me.txtShohinCd.Name = "txtShohinCd"
        Me.txtShohinCd.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinCd.TabIndex = 71
        Me.txtShohinCd.Tag = "9"
        Me.txtShohinCd.Value = ""
        '
        'txtShohinCdFix
        '
        Me.txtShohinCdFix.AllowSpace = False
        Me.txtShohinCdFix.BackColor = System.Drawing.Color.White
        Me.txtShohinCdFix.BgColor = System.Drawing.Color.White
        Me.txtShohinCdFix.CanCustomilze = True
        Me.txtShohinCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinCdFix.Format = Nothing
        Me.txtShohinCdFix.Group = Z01I01V01.Controls.GroupKey.None
        Me.txtShohinCdFix.GuideText = Nothing
        Me.txtShohinCdFix.HighLightText = True
        Me.txtShohinCdFix.IsRequired = False
        Me.txtShohinCdFix.LinkLabelControl = Nothing
        Me.txtShohinCdFix.Location = New System.Drawing.Point(623, 8)
        Me.txtShohinCdFix.Name = "txtShohinCdFix"
        Me.txtShohinCdFix.Size = New System.Drawing.Size(93, 19)
        Me.txtShohinCdFix.TabIndex = 72
        Me.txtShohinCdFix.Value = ""
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(16, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(740, 1)
        Me.Panel11.TabIndex = 68
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.Group = Z01I01V01.Controls.GroupKey.None
        Me.LabelEx33.GuideText = Nothing
        Me.LabelEx33.Location = New System.Drawing.Point(250, 10)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx33.TabIndex = 69
        Me.LabelEx33.Text = "列目"
        Me.LabelEx33.Value = "列目"
        '
        'lblShohinCd
        '
        Me.lblShohinCd.AutoSize = True
        Me.lblShohinCd.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblShohinCd.GuideText = Nothing
        Me.lblShohinCd.Location = New System.Drawing.Point(148, 10)
        Me.lblShohinCd.Name = "lblShohinCd"
        Me.lblShohinCd.Size = New System.Drawing.Size(55, 12)
        Me.lblShohinCd.TabIndex = 70
        Me.lblShohinCd.Text = "商品番号:"
        Me.lblShohinCd.Value = "商品番号:"
        '
        'UC420107M05P01V01_Shohin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UC420107M05P01V01_Shohin"
        Me.Size = New System.Drawing.Size(797, 400)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.LabelEx52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTaxRateKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblTaxRateKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko10Fix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinBiko10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko09Fix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinBiko09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko08Fix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinBiko08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko07Fix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinBiko07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko06Fix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinBiko06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko05Fix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinBiko05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko04Fix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinBiko04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko03Fix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinBiko03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko02Fix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinBiko02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko01Fix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinBiko01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinBiko01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSakiLoginUserIdFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSakiLoginUserId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSakiComMemberIdFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakiLoginUserId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSakiComMemberId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakiComMemberId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransYusoKosu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransYusoKosuFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTransYusoKosu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransShohinSuryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransShohinSuryoFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTransShohinSuryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShitadumiNgKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShitadumiNgKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSakasamaNgKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakasamaNgKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBinruiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBinruiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNamamonoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNamamonoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWaremonoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWaremonoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakitomeSecuritySbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakitomeSecuritySbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoreiSbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoreiSbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinTanka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinTankaFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinTanka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinJyuryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinJyuryoFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinJyuryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinSuryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinSuryoFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinSuryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinKnFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSizeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSizeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinKn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinKn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinNmFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinCdFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinCd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
