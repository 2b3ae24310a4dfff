Partial Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        '
        'lblMotoAdrBanchi
        '
        Me.lblMotoAdrBanchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMotoAdrBanchi.Group = Nothing
        Me.lblMotoAdrBanchi.GuideText = Nothing
        Me.lblMotoAdrBanchi.Location = New System.Drawing.Point(180, 173)
        Me.lblMotoAdrBanchi.Name = "lblMotoAdrBanchi"
        Me.lblMotoAdrBanchi.Size = New System.Drawing.Size(119, 13)
        Me.lblMotoAdrBanchi.TabIndex = 55
        Me.lblMotoAdrBanchi.Text = "出荷元住所-番地:"
        Me.lblMotoAdrBanchi.Value = "出荷元住所-番地:"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx2.Group = Nothing
        Me.LabelEx2.GuideText = Nothing
        Me.LabelEx2.Location = New System.Drawing.Point(332, 173)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx2.TabIndex = 54
        Me.LabelEx2.Text = "列目"
        Me.LabelEx2.Value = "列目"
        '
        'txtMotoTelFix
        '
        Me.txtMotoTelFix.AllowSpace = False
        Me.txtMotoTelFix.BackColor = System.Drawing.Color.White
        Me.txtMotoTelFix.BgColor = System.Drawing.Color.White
        Me.txtMotoTelFix.CanCustomilze = True
        Me.txtMotoTelFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoTelFix.Format = Nothing
        Me.txtMotoTelFix.Group = Nothing
        Me.txtMotoTelFix.GuideText = Nothing
        Me.txtMotoTelFix.HighLightText = True
        Me.txtMotoTelFix.IsRequired = False
        Me.txtMotoTelFix.LinkLabelControl = Nothing
        Me.txtMotoTelFix.Location = New System.Drawing.Point(608, 103)
        Me.txtMotoTelFix.Name = "txtMotoTelFix"
        Me.txtMotoTelFix.Size = New System.Drawing.Size(111, 19)
        Me.txtMotoTelFix.TabIndex = 41
        Me.txtMotoTelFix.Value = ""
        '
        'txtMotoLoginUserNmFix
        '
        Me.txtMotoLoginUserNmFix.AllowSpace = False
        Me.txtMotoLoginUserNmFix.BackColor = System.Drawing.Color.White
        Me.txtMotoLoginUserNmFix.BgColor = System.Drawing.Color.White
        Me.txtMotoLoginUserNmFix.CanCustomilze = True
        Me.txtMotoLoginUserNmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoLoginUserNmFix.Format = Nothing
        Me.txtMotoLoginUserNmFix.Group = Nothing
        Me.txtMotoLoginUserNmFix.GuideText = Nothing
        Me.txtMotoLoginUserNmFix.HighLightText = True
        Me.txtMotoLoginUserNmFix.IsRequired = False
        Me.txtMotoLoginUserNmFix.LinkLabelControl = Nothing
        Me.txtMotoLoginUserNmFix.Location = New System.Drawing.Point(608, 39)
        Me.txtMotoLoginUserNmFix.Name = "txtMotoLoginUserNmFix"
        Me.txtMotoLoginUserNmFix.Size = New System.Drawing.Size(138, 19)
        Me.txtMotoLoginUserNmFix.TabIndex = 38
        Me.txtMotoLoginUserNmFix.Value = ""
        '
        'txtMotoZipFix
        '
        Me.txtMotoZipFix.AllowSpace = False
        Me.txtMotoZipFix.BackColor = System.Drawing.Color.White
        Me.txtMotoZipFix.BgColor = System.Drawing.Color.White
        Me.txtMotoZipFix.CanCustomilze = True
        Me.txtMotoZipFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoZipFix.Format = Nothing
        Me.txtMotoZipFix.Group = Nothing
        Me.txtMotoZipFix.GuideText = Nothing
        Me.txtMotoZipFix.HighLightText = True
        Me.txtMotoZipFix.IsRequired = False
        Me.txtMotoZipFix.LinkLabelControl = Nothing
        Me.txtMotoZipFix.Location = New System.Drawing.Point(608, 71)
        Me.txtMotoZipFix.Name = "txtMotoZipFix"
        Me.txtMotoZipFix.Size = New System.Drawing.Size(75, 19)
        Me.txtMotoZipFix.TabIndex = 42
        Me.txtMotoZipFix.Value = ""
        '
        'txtMotoLoginGroupNmFix
        '
        Me.txtMotoLoginGroupNmFix.AllowSpace = False
        Me.txtMotoLoginGroupNmFix.BackColor = System.Drawing.Color.White
        Me.txtMotoLoginGroupNmFix.BgColor = System.Drawing.Color.White
        Me.txtMotoLoginGroupNmFix.CanCustomilze = True
        Me.txtMotoLoginGroupNmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoLoginGroupNmFix.Format = Nothing
        Me.txtMotoLoginGroupNmFix.Group = Nothing
        Me.txtMotoLoginGroupNmFix.GuideText = Nothing
        Me.txtMotoLoginGroupNmFix.HighLightText = True
        Me.txtMotoLoginGroupNmFix.IsRequired = False
        Me.txtMotoLoginGroupNmFix.LinkLabelControl = Nothing
        Me.txtMotoLoginGroupNmFix.Location = New System.Drawing.Point(608, 7)
        Me.txtMotoLoginGroupNmFix.Name = "txtMotoLoginGroupNmFix"
        Me.txtMotoLoginGroupNmFix.Size = New System.Drawing.Size(138, 19)
        Me.txtMotoLoginGroupNmFix.TabIndex = 34
        Me.txtMotoLoginGroupNmFix.Value = ""
        '
        'txtMotoTel_3
        '
        Me.txtMotoTel_3.AllowDrop = True
        Me.txtMotoTel_3.AllowSpace = False
        Me.txtMotoTel_3.BackColor = System.Drawing.Color.White
        Me.txtMotoTel_3.BgColor = System.Drawing.Color.White
        Me.txtMotoTel_3.CanCustomilze = True
        Me.txtMotoTel_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoTel_3.Format = Nothing
        Me.txtMotoTel_3.Group = Nothing
        Me.txtMotoTel_3.GuideText = Nothing
        Me.txtMotoTel_3.HighLightText = True
        Me.txtMotoTel_3.IsRequired = False
        Me.txtMotoTel_3.LinkLabelControl = Nothing
        Me.txtMotoTel_3.Location = New System.Drawing.Point(471, 103)
        Me.txtMotoTel_3.MaxLength = 4
        Me.txtMotoTel_3.Name = "txtMotoTel_3"
        Me.txtMotoTel_3.Size = New System.Drawing.Size(29, 19)
        Me.txtMotoTel_3.TabIndex = 36
        Me.txtMotoTel_3.Tag = "9"
        Me.txtMotoTel_3.Value = ""
        '
        'txtMotoTel_2
        '
        Me.txtMotoTel_2.AllowDrop = True
        Me.txtMotoTel_2.AllowSpace = False
        Me.txtMotoTel_2.BackColor = System.Drawing.Color.White
        Me.txtMotoTel_2.BgColor = System.Drawing.Color.White
        Me.txtMotoTel_2.CanCustomilze = True
        Me.txtMotoTel_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoTel_2.Format = Nothing
        Me.txtMotoTel_2.Group = Nothing
        Me.txtMotoTel_2.GuideText = Nothing
        Me.txtMotoTel_2.HighLightText = True
        Me.txtMotoTel_2.IsRequired = False
        Me.txtMotoTel_2.LinkLabelControl = Nothing
        Me.txtMotoTel_2.Location = New System.Drawing.Point(387, 103)
        Me.txtMotoTel_2.MaxLength = 4
        Me.txtMotoTel_2.Name = "txtMotoTel_2"
        Me.txtMotoTel_2.Size = New System.Drawing.Size(29, 19)
        Me.txtMotoTel_2.TabIndex = 35
        Me.txtMotoTel_2.Tag = "9"
        Me.txtMotoTel_2.Value = ""
        '
        'txtMotoTel_1
        '
        Me.txtMotoTel_1.AllowDrop = True
        Me.txtMotoTel_1.AllowSpace = False
        Me.txtMotoTel_1.BackColor = System.Drawing.Color.White
        Me.txtMotoTel_1.BgColor = System.Drawing.Color.White
        Me.txtMotoTel_1.CanCustomilze = True
        Me.txtMotoTel_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoTel_1.Format = Nothing
        Me.txtMotoTel_1.Group = Nothing
        Me.txtMotoTel_1.GuideText = Nothing
        Me.txtMotoTel_1.HighLightText = True
        Me.txtMotoTel_1.IsRequired = False
        Me.txtMotoTel_1.LinkLabelControl = Nothing
        Me.txtMotoTel_1.Location = New System.Drawing.Point(303, 103)
        Me.txtMotoTel_1.MaxLength = 4
        Me.txtMotoTel_1.Name = "txtMotoTel_1"
        Me.txtMotoTel_1.Size = New System.Drawing.Size(29, 19)
        Me.txtMotoTel_1.TabIndex = 49
        Me.txtMotoTel_1.Tag = "9"
        Me.txtMotoTel_1.Value = ""
        '
        'txtMotoLoginUserNm
        '
        Me.txtMotoLoginUserNm.AllowDrop = True
        Me.txtMotoLoginUserNm.AllowSpace = False
        Me.txtMotoLoginUserNm.BackColor = System.Drawing.Color.White
        Me.txtMotoLoginUserNm.BgColor = System.Drawing.Color.White
        Me.txtMotoLoginUserNm.CanCustomilze = True
        Me.txtMotoLoginUserNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoLoginUserNm.Format = Nothing
        Me.txtMotoLoginUserNm.Group = Nothing
        Me.txtMotoLoginUserNm.GuideText = Nothing
        Me.txtMotoLoginUserNm.HighLightText = True
        Me.txtMotoLoginUserNm.IsRequired = False
        Me.txtMotoLoginUserNm.LinkLabelControl = Nothing
        Me.txtMotoLoginUserNm.Location = New System.Drawing.Point(303, 39)
        Me.txtMotoLoginUserNm.MaxLength = 4
        Me.txtMotoLoginUserNm.Name = "txtMotoLoginUserNm"
        Me.txtMotoLoginUserNm.Size = New System.Drawing.Size(29, 19)
        Me.txtMotoLoginUserNm.TabIndex = 51
        Me.txtMotoLoginUserNm.Tag = "9"
        Me.txtMotoLoginUserNm.Value = ""
        '
        'lblMotoTel
        '
        Me.lblMotoTel.AutoSize = True
        Me.lblMotoTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMotoTel.Group = Nothing
        Me.lblMotoTel.GuideText = Nothing
        Me.lblMotoTel.Location = New System.Drawing.Point(187, 106)
        Me.lblMotoTel.Name = "lblMotoTel"
        Me.lblMotoTel.Size = New System.Drawing.Size(112, 13)
        Me.lblMotoTel.TabIndex = 32
        Me.lblMotoTel.Text = "出荷元電話番号:"
        Me.lblMotoTel.Value = "出荷元電話番号:"
        '
        'lblMotoLoginUserNm
        '
        Me.lblMotoLoginUserNm.AutoSize = True
        Me.lblMotoLoginUserNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMotoLoginUserNm.Group = Nothing
        Me.lblMotoLoginUserNm.GuideText = Nothing
        Me.lblMotoLoginUserNm.Location = New System.Drawing.Point(103, 41)
        Me.lblMotoLoginUserNm.Name = "lblMotoLoginUserNm"
        Me.lblMotoLoginUserNm.Size = New System.Drawing.Size(196, 13)
        Me.lblMotoLoginUserNm.TabIndex = 33
        Me.lblMotoLoginUserNm.Text = "出荷元ログインユーザー名称:"
        Me.lblMotoLoginUserNm.Value = "出荷元ログインユーザー名称:"
        '
        'txtMotoZip_1
        '
        Me.txtMotoZip_1.AllowDrop = True
        Me.txtMotoZip_1.AllowSpace = False
        Me.txtMotoZip_1.BackColor = System.Drawing.Color.White
        Me.txtMotoZip_1.BgColor = System.Drawing.Color.White
        Me.txtMotoZip_1.CanCustomilze = True
        Me.txtMotoZip_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoZip_1.Format = Nothing
        Me.txtMotoZip_1.Group = Nothing
        Me.txtMotoZip_1.GuideText = Nothing
        Me.txtMotoZip_1.HighLightText = True
        Me.txtMotoZip_1.IsRequired = False
        Me.txtMotoZip_1.LinkLabelControl = Nothing
        Me.txtMotoZip_1.Location = New System.Drawing.Point(303, 71)
        Me.txtMotoZip_1.MaxLength = 4
        Me.txtMotoZip_1.Name = "txtMotoZip_1"
        Me.txtMotoZip_1.Size = New System.Drawing.Size(29, 19)
        Me.txtMotoZip_1.TabIndex = 43
        Me.txtMotoZip_1.Tag = "9"
        Me.txtMotoZip_1.Value = ""
        '
        'lblMotoZip
        '
        Me.lblMotoZip.AutoSize = True
        Me.lblMotoZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMotoZip.Group = Nothing
        Me.lblMotoZip.GuideText = Nothing
        Me.lblMotoZip.Location = New System.Drawing.Point(187, 73)
        Me.lblMotoZip.Name = "lblMotoZip"
        Me.lblMotoZip.Size = New System.Drawing.Size(112, 13)
        Me.lblMotoZip.TabIndex = 29
        Me.lblMotoZip.Text = "出荷元郵便番号:"
        Me.lblMotoZip.Value = "出荷元郵便番号:"
        '
        'txtMotoLoginGroupNm
        '
        Me.txtMotoLoginGroupNm.AllowDrop = True
        Me.txtMotoLoginGroupNm.AllowSpace = False
        Me.txtMotoLoginGroupNm.BackColor = System.Drawing.Color.White
        Me.txtMotoLoginGroupNm.BgColor = System.Drawing.Color.White
        Me.txtMotoLoginGroupNm.CanCustomilze = True
        Me.txtMotoLoginGroupNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoLoginGroupNm.Format = Nothing
        Me.txtMotoLoginGroupNm.Group = Nothing
        Me.txtMotoLoginGroupNm.GuideText = Nothing
        Me.txtMotoLoginGroupNm.HighLightText = True
        Me.txtMotoLoginGroupNm.IsRequired = False
        Me.txtMotoLoginGroupNm.LinkLabelControl = Nothing
        Me.txtMotoLoginGroupNm.Location = New System.Drawing.Point(303, 7)
        Me.txtMotoLoginGroupNm.MaxLength = 4
        Me.txtMotoLoginGroupNm.Name = "txtMotoLoginGroupNm"
        Me.txtMotoLoginGroupNm.Size = New System.Drawing.Size(29, 19)
        Me.txtMotoLoginGroupNm.TabIndex = 46
        Me.txtMotoLoginGroupNm.Tag = "9"
        Me.txtMotoLoginGroupNm.Value = ""
        '
        'lblMotoLoginGroupNm
        '
        Me.lblMotoLoginGroupNm.AutoSize = True
        Me.lblMotoLoginGroupNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMotoLoginGroupNm.Group = Nothing
        Me.lblMotoLoginGroupNm.GuideText = Nothing
        Me.lblMotoLoginGroupNm.Location = New System.Drawing.Point(103, 10)
        Me.lblMotoLoginGroupNm.Name = "lblMotoLoginGroupNm"
        Me.lblMotoLoginGroupNm.Size = New System.Drawing.Size(196, 13)
        Me.lblMotoLoginGroupNm.TabIndex = 27
        Me.lblMotoLoginGroupNm.Text = "出荷元ログイングループ名称:"
        Me.lblMotoLoginGroupNm.Value = "出荷元ログイングループ名称:"
        '
        'txtMotoJis
        '
        Me.txtMotoJis.AllowDrop = True
        Me.txtMotoJis.AllowSpace = False
        Me.txtMotoJis.BackColor = System.Drawing.Color.White
        Me.txtMotoJis.BgColor = System.Drawing.Color.White
        Me.txtMotoJis.CanCustomilze = True
        Me.txtMotoJis.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoJis.Format = Nothing
        Me.txtMotoJis.Group = Nothing
        Me.txtMotoJis.GuideText = Nothing
        Me.txtMotoJis.HighLightText = True
        Me.txtMotoJis.IsRequired = False
        Me.txtMotoJis.LinkLabelControl = Nothing
        Me.txtMotoJis.Location = New System.Drawing.Point(303, 135)
        Me.txtMotoJis.MaxLength = 4
        Me.txtMotoJis.Name = "txtMotoJis"
        Me.txtMotoJis.Size = New System.Drawing.Size(29, 19)
        Me.txtMotoJis.TabIndex = 44
        Me.txtMotoJis.Tag = "9"
        Me.txtMotoJis.Value = ""
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx24.Group = Nothing
        Me.LabelEx24.GuideText = Nothing
        Me.LabelEx24.Location = New System.Drawing.Point(500, 106)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx24.TabIndex = 18
        Me.LabelEx24.Text = "列目"
        Me.LabelEx24.Value = "列目"
        '
        'lblMotoJis
        '
        Me.lblMotoJis.AutoSize = True
        Me.lblMotoJis.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMotoJis.Group = Nothing
        Me.lblMotoJis.GuideText = Nothing
        Me.lblMotoJis.Location = New System.Drawing.Point(159, 138)
        Me.lblMotoJis.Name = "lblMotoJis"
        Me.lblMotoJis.Size = New System.Drawing.Size(140, 13)
        Me.lblMotoJis.TabIndex = 28
        Me.lblMotoJis.Text = "出荷元住所-JIS１１:"
        Me.lblMotoJis.Value = "出荷元住所-JIS１１:"
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx23.Group = Nothing
        Me.LabelEx23.GuideText = Nothing
        Me.LabelEx23.Location = New System.Drawing.Point(416, 106)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx23.TabIndex = 19
        Me.LabelEx23.Text = "列目"
        Me.LabelEx23.Value = "列目"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx17.Group = Nothing
        Me.LabelEx17.GuideText = Nothing
        Me.LabelEx17.Location = New System.Drawing.Point(332, 106)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx17.TabIndex = 17
        Me.LabelEx17.Text = "列目"
        Me.LabelEx17.Value = "列目"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx16.Group = Nothing
        Me.LabelEx16.GuideText = Nothing
        Me.LabelEx16.Location = New System.Drawing.Point(332, 42)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx16.TabIndex = 15
        Me.LabelEx16.Text = "列目"
        Me.LabelEx16.Value = "列目"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx15.Group = Nothing
        Me.LabelEx15.GuideText = Nothing
        Me.LabelEx15.Location = New System.Drawing.Point(332, 74)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx15.TabIndex = 24
        Me.LabelEx15.Text = "列目"
        Me.LabelEx15.Value = "列目"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx14.Group = Nothing
        Me.LabelEx14.GuideText = Nothing
        Me.LabelEx14.Location = New System.Drawing.Point(332, 10)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx14.TabIndex = 21
        Me.LabelEx14.Text = "列目"
        Me.LabelEx14.Value = "列目"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx25.Group = Nothing
        Me.LabelEx25.GuideText = Nothing
        Me.LabelEx25.Location = New System.Drawing.Point(332, 138)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx25.TabIndex = 22
        Me.LabelEx25.Text = "列目"
        Me.LabelEx25.Value = "列目"
        '
        'txtMotoZip_2
        '
        Me.txtMotoZip_2.AllowDrop = True
        Me.txtMotoZip_2.AllowSpace = False
        Me.txtMotoZip_2.BackColor = System.Drawing.Color.White
        Me.txtMotoZip_2.BgColor = System.Drawing.Color.White
        Me.txtMotoZip_2.CanCustomilze = True
        Me.txtMotoZip_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtMotoZip_2.Format = Nothing
        Me.txtMotoZip_2.Group = Nothing
        Me.txtMotoZip_2.GuideText = Nothing
        Me.txtMotoZip_2.HighLightText = True
        Me.txtMotoZip_2.IsRequired = False
        Me.txtMotoZip_2.LinkLabelControl = Nothing
        Me.txtMotoZip_2.Location = New System.Drawing.Point(387, 71)
        Me.txtMotoZip_2.MaxLength = 4
        Me.txtMotoZip_2.Name = "txtMotoZip_2"
        Me.txtMotoZip_2.Size = New System.Drawing.Size(29, 19)
        Me.txtMotoZip_2.TabIndex = 44
        Me.txtMotoZip_2.Tag = "9"
        Me.txtMotoZip_2.Value = ""
        '
        'LabelEx73
        '
        Me.LabelEx73.AutoSize = True
        Me.LabelEx73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx73.Group = Nothing
        Me.LabelEx73.GuideText = Nothing
        Me.LabelEx73.Location = New System.Drawing.Point(416, 74)
        Me.LabelEx73.Name = "LabelEx73"
        Me.LabelEx73.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx73.TabIndex = 1461
        Me.LabelEx73.Text = "列目"
        Me.LabelEx73.Value = "列目"
        '
        'txtOkuriprintYmdFix
        '
        Me.txtOkuriprintYmdFix.BackColor = System.Drawing.Color.White
        Me.txtOkuriprintYmdFix.BgColor = System.Drawing.Color.White
        Me.txtOkuriprintYmdFix.CanCustomilze = True
        Me.txtOkuriprintYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.YearMonthDay
        Me.txtOkuriprintYmdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOkuriprintYmdFix.Format = Nothing
        Me.txtOkuriprintYmdFix.Group = Nothing
        Me.txtOkuriprintYmdFix.GuideText = Nothing
        Me.txtOkuriprintYmdFix.HighLightText = True
        Me.txtOkuriprintYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOkuriprintYmdFix.IsRequired = False
        Me.txtOkuriprintYmdFix.LinkLabelControl = Nothing
        Me.txtOkuriprintYmdFix.Location = New System.Drawing.Point(604, 5225)
        Me.txtOkuriprintYmdFix.MaxLength = 8
        Me.txtOkuriprintYmdFix.Name = "txtOkuriprintYmdFix"
        Me.txtOkuriprintYmdFix.Size = New System.Drawing.Size(70, 19)
        Me.txtOkuriprintYmdFix.TabIndex = 1468
        Me.txtOkuriprintYmdFix.Value = ""
        '
        'btnOkuriprintYmd
        '
        Me.btnOkuriprintYmd.Assembly = ""
        Me.btnOkuriprintYmd.CanCustomilze = True
        Me.btnOkuriprintYmd.Group = Nothing
        Me.btnOkuriprintYmd.GuideText = Nothing
        Me.btnOkuriprintYmd.Location = New System.Drawing.Point(677, 5224)
        Me.btnOkuriprintYmd.Method = ""
        Me.btnOkuriprintYmd.Name = "btnOkuriprintYmd"
        Me.btnOkuriprintYmd.Parameter = ""
        Me.btnOkuriprintYmd.Size = New System.Drawing.Size(26, 20)
        Me.btnOkuriprintYmd.TabIndex = 1467
        Me.btnOkuriprintYmd.TabStop = False
        Me.btnOkuriprintYmd.Text = "▼"
        Me.btnOkuriprintYmd.UseVisualStyleBackColor = True
        Me.btnOkuriprintYmd.Value = Nothing
        '
        'txtOkuriprintYmd
        '
        Me.txtOkuriprintYmd.AllowDrop = True
        Me.txtOkuriprintYmd.AllowSpace = False
        Me.txtOkuriprintYmd.BackColor = System.Drawing.Color.White
        Me.txtOkuriprintYmd.BgColor = System.Drawing.Color.White
        Me.txtOkuriprintYmd.CanCustomilze = True
        Me.txtOkuriprintYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOkuriprintYmd.Format = Nothing
        Me.txtOkuriprintYmd.Group = Nothing
        Me.txtOkuriprintYmd.GuideText = Nothing
        Me.txtOkuriprintYmd.HighLightText = True
        Me.txtOkuriprintYmd.IsRequired = False
        Me.txtOkuriprintYmd.LinkLabelControl = Nothing
        Me.txtOkuriprintYmd.Location = New System.Drawing.Point(303, 5225)
        Me.txtOkuriprintYmd.MaxLength = 4
        Me.txtOkuriprintYmd.Name = "txtOkuriprintYmd"
        Me.txtOkuriprintYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtOkuriprintYmd.TabIndex = 1466
        Me.txtOkuriprintYmd.Tag = "9"
        Me.txtOkuriprintYmd.Value = ""
        '
        'lblOkuriprintYmd
        '
        Me.lblOkuriprintYmd.AutoSize = True
        Me.lblOkuriprintYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkuriprintYmd.Group = Nothing
        Me.lblOkuriprintYmd.GuideText = Nothing
        Me.lblOkuriprintYmd.Location = New System.Drawing.Point(174, 5227)
        Me.lblOkuriprintYmd.Name = "lblOkuriprintYmd"
        Me.lblOkuriprintYmd.Size = New System.Drawing.Size(126, 13)
        Me.lblOkuriprintYmd.TabIndex = 1465
        Me.lblOkuriprintYmd.Text = "送り状発行年月日:"
        Me.lblOkuriprintYmd.Value = "送り状発行年月日:"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx3.Group = Nothing
        Me.LabelEx3.GuideText = Nothing
        Me.LabelEx3.Location = New System.Drawing.Point(332, 5228)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx3.TabIndex = 1464
        Me.LabelEx3.Text = "列目"
        Me.LabelEx3.Value = "列目"
        '
        'Panel296
        '
        Me.Panel296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel296.Location = New System.Drawing.Point(13, 5217)
        Me.Panel296.Name = "Panel296"
        Me.Panel296.Size = New System.Drawing.Size(750, 1)
        Me.Panel296.TabIndex = 1463
        '
        'txtTsuisekiNoYmdFix
        '
        Me.txtTsuisekiNoYmdFix.BackColor = System.Drawing.Color.White
        Me.txtTsuisekiNoYmdFix.BgColor = System.Drawing.Color.White
        Me.txtTsuisekiNoYmdFix.CanCustomilze = True
        Me.txtTsuisekiNoYmdFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.YearMonthDay
        Me.txtTsuisekiNoYmdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTsuisekiNoYmdFix.Format = Nothing
        Me.txtTsuisekiNoYmdFix.Group = Nothing
        Me.txtTsuisekiNoYmdFix.GuideText = Nothing
        Me.txtTsuisekiNoYmdFix.HighLightText = True
        Me.txtTsuisekiNoYmdFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTsuisekiNoYmdFix.IsRequired = False
        Me.txtTsuisekiNoYmdFix.LinkLabelControl = Nothing
        Me.txtTsuisekiNoYmdFix.Location = New System.Drawing.Point(604, 5258)
        Me.txtTsuisekiNoYmdFix.MaxLength = 8
        Me.txtTsuisekiNoYmdFix.Name = "txtTsuisekiNoYmdFix"
        Me.txtTsuisekiNoYmdFix.Size = New System.Drawing.Size(70, 19)
        Me.txtTsuisekiNoYmdFix.TabIndex = 1480
        Me.txtTsuisekiNoYmdFix.Value = ""
        '
        'btnTsuisekiNoYmd
        '
        Me.btnTsuisekiNoYmd.Assembly = ""
        Me.btnTsuisekiNoYmd.CanCustomilze = True
        Me.btnTsuisekiNoYmd.Group = Nothing
        Me.btnTsuisekiNoYmd.GuideText = Nothing
        Me.btnTsuisekiNoYmd.Location = New System.Drawing.Point(677, 5257)
        Me.btnTsuisekiNoYmd.Method = ""
        Me.btnTsuisekiNoYmd.Name = "btnTsuisekiNoYmd"
        Me.btnTsuisekiNoYmd.Parameter = ""
        Me.btnTsuisekiNoYmd.Size = New System.Drawing.Size(26, 20)
        Me.btnTsuisekiNoYmd.TabIndex = 1479
        Me.btnTsuisekiNoYmd.TabStop = False
        Me.btnTsuisekiNoYmd.Text = "▼"
        Me.btnTsuisekiNoYmd.UseVisualStyleBackColor = True
        Me.btnTsuisekiNoYmd.Value = Nothing
        '
        'txtTsuisekiNoYmd
        '
        Me.txtTsuisekiNoYmd.AllowDrop = True
        Me.txtTsuisekiNoYmd.AllowSpace = False
        Me.txtTsuisekiNoYmd.BackColor = System.Drawing.Color.White
        Me.txtTsuisekiNoYmd.BgColor = System.Drawing.Color.White
        Me.txtTsuisekiNoYmd.CanCustomilze = True
        Me.txtTsuisekiNoYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTsuisekiNoYmd.Format = Nothing
        Me.txtTsuisekiNoYmd.Group = Nothing
        Me.txtTsuisekiNoYmd.GuideText = Nothing
        Me.txtTsuisekiNoYmd.HighLightText = True
        Me.txtTsuisekiNoYmd.IsRequired = False
        Me.txtTsuisekiNoYmd.LinkLabelControl = Nothing
        Me.txtTsuisekiNoYmd.Location = New System.Drawing.Point(303, 5258)
        Me.txtTsuisekiNoYmd.MaxLength = 4
        Me.txtTsuisekiNoYmd.Name = "txtTsuisekiNoYmd"
        Me.txtTsuisekiNoYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtTsuisekiNoYmd.TabIndex = 1478
        Me.txtTsuisekiNoYmd.Tag = "9"
        Me.txtTsuisekiNoYmd.Value = ""
        '
        'lblTsuisekiNoYmd
        '
        Me.lblTsuisekiNoYmd.AutoSize = True
        Me.lblTsuisekiNoYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuisekiNoYmd.Group = Nothing
        Me.lblTsuisekiNoYmd.GuideText = Nothing
        Me.lblTsuisekiNoYmd.Location = New System.Drawing.Point(160, 5260)
        Me.lblTsuisekiNoYmd.Name = "lblTsuisekiNoYmd"
        Me.lblTsuisekiNoYmd.Size = New System.Drawing.Size(140, 13)
        Me.lblTsuisekiNoYmd.TabIndex = 1477
        Me.lblTsuisekiNoYmd.Text = "追跡番号付番年月日:"
        Me.lblTsuisekiNoYmd.Value = "追跡番号付番年月日:"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
    End Sub

End Class
