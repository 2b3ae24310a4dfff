Imports Priralor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_05_02
    Inherits uclKeepGroupBoxBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblGoirai_riyo_doitsu_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblGoirai_kokyaku_key_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblgoirai_mail2_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblgoirai_mail1_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblGoirai_kokyaku_tel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblGoirai_kokyaku_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblGoirai_kokyaku_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblGoirai_todokehagaki_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblGoirai_todokemail_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblGoirai_kokyaku_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnGoirai_kokyaku_key_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnGoirai_kokyaku_tel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnGoirai_kokyaku_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnGoirai_kokyaku_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnGoirai_mail2_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnGoirai_kokyaku_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnGoirai_mail1_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnGoirai_todokehagaki_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnGoirai_todokemail_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnGoirai_riyo_doitsu_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnGoirai_keisho_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnGoirai_syuka_doitsu_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblGoirai_syuka_doitsu_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        CType(Me.lblGoirai_riyo_doitsu_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoirai_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblgoirai_mail2_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblgoirai_mail1_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoirai_kokyaku_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoirai_kokyaku_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoirai_kokyaku_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoirai_todokehagaki_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoirai_todokemail_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoirai_kokyaku_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGoirai_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGoirai_kokyaku_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGoirai_kokyaku_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGoirai_kokyaku_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGoirai_mail2_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGoirai_kokyaku_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGoirai_mail1_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGoirai_todokehagaki_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGoirai_todokemail_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGoirai_riyo_doitsu_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGoirai_keisho_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGoirai_syuka_doitsu_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoirai_syuka_doitsu_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblGoirai_riyo_doitsu_kbn
        '
        Me.lblGoirai_riyo_doitsu_kbn.AutoSize = True
        Me.lblGoirai_riyo_doitsu_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblGoirai_riyo_doitsu_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblGoirai_riyo_doitsu_kbn.GuideText = Nothing
        Me.lblGoirai_riyo_doitsu_kbn.Location = New System.Drawing.Point(175, 50)
        Me.lblGoirai_riyo_doitsu_kbn.Name = "lblGoirai_riyo_doitsu_kbn"
        Me.lblGoirai_riyo_doitsu_kbn.Size = New System.Drawing.Size(73, 12)
        Me.lblGoirai_riyo_doitsu_kbn.TabIndex = 82
        Me.lblGoirai_riyo_doitsu_kbn.Tag = "goirai_riyo_doitsu_kbn"
        Me.lblGoirai_riyo_doitsu_kbn.Text = "利用者と同一"
        Me.lblGoirai_riyo_doitsu_kbn.Value = "利用者と同一"
        Me.lblGoirai_riyo_doitsu_kbn.Visible = False
        '
        'lblGoirai_kokyaku_key_cd
        '
        Me.lblGoirai_kokyaku_key_cd.AutoSize = True
        Me.lblGoirai_kokyaku_key_cd.BackColor = System.Drawing.SystemColors.Control
        Me.lblGoirai_kokyaku_key_cd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblGoirai_kokyaku_key_cd.GuideText = Nothing
        Me.lblGoirai_kokyaku_key_cd.Location = New System.Drawing.Point(11, 50)
        Me.lblGoirai_kokyaku_key_cd.Name = "lblGoirai_kokyaku_key_cd"
        Me.lblGoirai_kokyaku_key_cd.Size = New System.Drawing.Size(77, 12)
        Me.lblGoirai_kokyaku_key_cd.TabIndex = 80
        Me.lblGoirai_kokyaku_key_cd.Tag = "goirai_kokyaku_key_cd"
        Me.lblGoirai_kokyaku_key_cd.Text = "ご依頼主コード"
        Me.lblGoirai_kokyaku_key_cd.Value = "ご依頼主コード"
        '
        'lblgoirai_mail2_adr
        '
        Me.lblgoirai_mail2_adr.AutoSize = True
        Me.lblgoirai_mail2_adr.BackColor = System.Drawing.SystemColors.Control
        Me.lblgoirai_mail2_adr.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblgoirai_mail2_adr.GuideText = Nothing
        Me.lblgoirai_mail2_adr.Location = New System.Drawing.Point(11, 248)
        Me.lblgoirai_mail2_adr.Name = "lblgoirai_mail2_adr"
        Me.lblgoirai_mail2_adr.Size = New System.Drawing.Size(77, 12)
        Me.lblgoirai_mail2_adr.TabIndex = 104
        Me.lblgoirai_mail2_adr.Tag = "goirai_mail2_adr"
        Me.lblgoirai_mail2_adr.Text = "メールアドレス２"
        Me.lblgoirai_mail2_adr.Value = "メールアドレス２"
        Me.lblgoirai_mail2_adr.Visible = False
        '
        'lblgoirai_mail1_adr
        '
        Me.lblgoirai_mail1_adr.AutoSize = True
        Me.lblgoirai_mail1_adr.BackColor = System.Drawing.SystemColors.Control
        Me.lblgoirai_mail1_adr.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblgoirai_mail1_adr.GuideText = Nothing
        Me.lblgoirai_mail1_adr.Location = New System.Drawing.Point(11, 224)
        Me.lblgoirai_mail1_adr.Name = "lblgoirai_mail1_adr"
        Me.lblgoirai_mail1_adr.Size = New System.Drawing.Size(69, 12)
        Me.lblgoirai_mail1_adr.TabIndex = 107
        Me.lblgoirai_mail1_adr.Tag = "goirai_mail1_adr"
        Me.lblgoirai_mail1_adr.Text = "メールアドレス"
        Me.lblgoirai_mail1_adr.Value = "メールアドレス"
        '
        'lblGoirai_kokyaku_tel
        '
        Me.lblGoirai_kokyaku_tel.AutoSize = True
        Me.lblGoirai_kokyaku_tel.BackColor = System.Drawing.SystemColors.Control
        Me.lblGoirai_kokyaku_tel.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblGoirai_kokyaku_tel.GuideText = Nothing
        Me.lblGoirai_kokyaku_tel.Location = New System.Drawing.Point(11, 70)
        Me.lblGoirai_kokyaku_tel.Name = "lblGoirai_kokyaku_tel"
        Me.lblGoirai_kokyaku_tel.Size = New System.Drawing.Size(53, 12)
        Me.lblGoirai_kokyaku_tel.TabIndex = 84
        Me.lblGoirai_kokyaku_tel.Tag = "goirai_kokyaku_tel"
        Me.lblGoirai_kokyaku_tel.Text = "電話番号"
        Me.lblGoirai_kokyaku_tel.Value = "電話番号"
        '
        'lblGoirai_kokyaku_nm
        '
        Me.lblGoirai_kokyaku_nm.AutoSize = True
        Me.lblGoirai_kokyaku_nm.BackColor = System.Drawing.SystemColors.Control
        Me.lblGoirai_kokyaku_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblGoirai_kokyaku_nm.GuideText = Nothing
        Me.lblGoirai_kokyaku_nm.Location = New System.Drawing.Point(11, 181)
        Me.lblGoirai_kokyaku_nm.Name = "lblGoirai_kokyaku_nm"
        Me.lblGoirai_kokyaku_nm.Size = New System.Drawing.Size(62, 12)
        Me.lblGoirai_kokyaku_nm.TabIndex = 103
        Me.lblGoirai_kokyaku_nm.Tag = "goirai_kokyaku1_nm"
        Me.lblGoirai_kokyaku_nm.Text = "ご依頼主名"
        Me.lblGoirai_kokyaku_nm.Value = "ご依頼主名"
        '
        'lblGoirai_kokyaku_adr
        '
        Me.lblGoirai_kokyaku_adr.AutoSize = True
        Me.lblGoirai_kokyaku_adr.BackColor = System.Drawing.SystemColors.Control
        Me.lblGoirai_kokyaku_adr.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblGoirai_kokyaku_adr.GuideText = Nothing
        Me.lblGoirai_kokyaku_adr.Location = New System.Drawing.Point(11, 112)
        Me.lblGoirai_kokyaku_adr.Name = "lblGoirai_kokyaku_adr"
        Me.lblGoirai_kokyaku_adr.Size = New System.Drawing.Size(29, 12)
        Me.lblGoirai_kokyaku_adr.TabIndex = 99
        Me.lblGoirai_kokyaku_adr.Tag = "goirai_kokyaku_adr1"
        Me.lblGoirai_kokyaku_adr.Text = "住所"
        Me.lblGoirai_kokyaku_adr.Value = "住所"
        '
        'lblGoirai_todokehagaki_kbn
        '
        Me.lblGoirai_todokehagaki_kbn.AutoSize = True
        Me.lblGoirai_todokehagaki_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblGoirai_todokehagaki_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblGoirai_todokehagaki_kbn.GuideText = Nothing
        Me.lblGoirai_todokehagaki_kbn.Location = New System.Drawing.Point(249, 274)
        Me.lblGoirai_todokehagaki_kbn.Name = "lblGoirai_todokehagaki_kbn"
        Me.lblGoirai_todokehagaki_kbn.Size = New System.Drawing.Size(90, 12)
        Me.lblGoirai_todokehagaki_kbn.TabIndex = 101
        Me.lblGoirai_todokehagaki_kbn.Tag = "goirai_todokehagaki_kbn"
        Me.lblGoirai_todokehagaki_kbn.Text = "お届け通知はがき"
        Me.lblGoirai_todokehagaki_kbn.Value = "お届け通知はがき"
        Me.lblGoirai_todokehagaki_kbn.Visible = False
        '
        'lblGoirai_todokemail_kbn
        '
        Me.lblGoirai_todokemail_kbn.AutoSize = True
        Me.lblGoirai_todokemail_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblGoirai_todokemail_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblGoirai_todokemail_kbn.GuideText = Nothing
        Me.lblGoirai_todokemail_kbn.Location = New System.Drawing.Point(11, 274)
        Me.lblGoirai_todokemail_kbn.Name = "lblGoirai_todokemail_kbn"
        Me.lblGoirai_todokemail_kbn.Size = New System.Drawing.Size(89, 12)
        Me.lblGoirai_todokemail_kbn.TabIndex = 102
        Me.lblGoirai_todokemail_kbn.Tag = "goirai_todokemail_kbn"
        Me.lblGoirai_todokemail_kbn.Text = "お届け完了メール"
        Me.lblGoirai_todokemail_kbn.Value = "お届け完了メール"
        '
        'lblGoirai_kokyaku_zip
        '
        Me.lblGoirai_kokyaku_zip.AutoSize = True
        Me.lblGoirai_kokyaku_zip.BackColor = System.Drawing.SystemColors.Control
        Me.lblGoirai_kokyaku_zip.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblGoirai_kokyaku_zip.GuideText = Nothing
        Me.lblGoirai_kokyaku_zip.Location = New System.Drawing.Point(11, 93)
        Me.lblGoirai_kokyaku_zip.Name = "lblGoirai_kokyaku_zip"
        Me.lblGoirai_kokyaku_zip.Size = New System.Drawing.Size(53, 12)
        Me.lblGoirai_kokyaku_zip.TabIndex = 100
        Me.lblGoirai_kokyaku_zip.Tag = "goirai_kokyaku_zip"
        Me.lblGoirai_kokyaku_zip.Text = "郵便番号"
        Me.lblGoirai_kokyaku_zip.Value = "郵便番号"
        '
        'btnGoirai_kokyaku_key_cd
        '
        Me.btnGoirai_kokyaku_key_cd.Assembly = ""
        Me.btnGoirai_kokyaku_key_cd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnGoirai_kokyaku_key_cd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoirai_kokyaku_key_cd.GuideText = Nothing
        Me.btnGoirai_kokyaku_key_cd.Location = New System.Drawing.Point(92, 44)
        Me.btnGoirai_kokyaku_key_cd.Method = ""
        Me.btnGoirai_kokyaku_key_cd.Name = "btnGoirai_kokyaku_key_cd"
        Me.btnGoirai_kokyaku_key_cd.Parameter = ""
        Me.btnGoirai_kokyaku_key_cd.Size = New System.Drawing.Size(84, 22)
        Me.btnGoirai_kokyaku_key_cd.TabIndex = 98
        Me.btnGoirai_kokyaku_key_cd.Tag = "goirai_kokyaku_key_cd"
        Me.btnGoirai_kokyaku_key_cd.Text = "■保持する"
        Me.btnGoirai_kokyaku_key_cd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoirai_kokyaku_key_cd.ToggledOffText = "■保持する"
        Me.btnGoirai_kokyaku_key_cd.ToggledOnText = "□保持しない"
        Me.btnGoirai_kokyaku_key_cd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnGoirai_kokyaku_key_cd.UseVisualStyleBackColor = True
        Me.btnGoirai_kokyaku_key_cd.Value = Nothing
        '
        'btnGoirai_kokyaku_tel
        '
        Me.btnGoirai_kokyaku_tel.Assembly = ""
        Me.btnGoirai_kokyaku_tel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnGoirai_kokyaku_tel.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoirai_kokyaku_tel.GuideText = Nothing
        Me.btnGoirai_kokyaku_tel.Location = New System.Drawing.Point(92, 67)
        Me.btnGoirai_kokyaku_tel.Method = ""
        Me.btnGoirai_kokyaku_tel.Name = "btnGoirai_kokyaku_tel"
        Me.btnGoirai_kokyaku_tel.Parameter = ""
        Me.btnGoirai_kokyaku_tel.Size = New System.Drawing.Size(104, 22)
        Me.btnGoirai_kokyaku_tel.TabIndex = 144
        Me.btnGoirai_kokyaku_tel.Tag = "goirai_kokyaku_tel"
        Me.btnGoirai_kokyaku_tel.Text = "■保持する"
        Me.btnGoirai_kokyaku_tel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoirai_kokyaku_tel.ToggledOffText = "■保持する"
        Me.btnGoirai_kokyaku_tel.ToggledOnText = "□保持しない"
        Me.btnGoirai_kokyaku_tel.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnGoirai_kokyaku_tel.UseVisualStyleBackColor = True
        Me.btnGoirai_kokyaku_tel.Value = Nothing
        '
        'btnGoirai_kokyaku_zip
        '
        Me.btnGoirai_kokyaku_zip.Assembly = ""
        Me.btnGoirai_kokyaku_zip.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnGoirai_kokyaku_zip.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoirai_kokyaku_zip.GuideText = Nothing
        Me.btnGoirai_kokyaku_zip.Location = New System.Drawing.Point(92, 90)
        Me.btnGoirai_kokyaku_zip.Method = ""
        Me.btnGoirai_kokyaku_zip.Name = "btnGoirai_kokyaku_zip"
        Me.btnGoirai_kokyaku_zip.Parameter = ""
        Me.btnGoirai_kokyaku_zip.Size = New System.Drawing.Size(99, 22)
        Me.btnGoirai_kokyaku_zip.TabIndex = 146
        Me.btnGoirai_kokyaku_zip.Tag = "goirai_kokyaku_zip"
        Me.btnGoirai_kokyaku_zip.Text = "■保持する"
        Me.btnGoirai_kokyaku_zip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoirai_kokyaku_zip.ToggledOffText = "■保持する"
        Me.btnGoirai_kokyaku_zip.ToggledOnText = "□保持しない"
        Me.btnGoirai_kokyaku_zip.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnGoirai_kokyaku_zip.UseVisualStyleBackColor = True
        Me.btnGoirai_kokyaku_zip.Value = Nothing
        '
        'btnGoirai_kokyaku_nm
        '
        Me.btnGoirai_kokyaku_nm.Assembly = ""
        Me.btnGoirai_kokyaku_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnGoirai_kokyaku_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoirai_kokyaku_nm.GuideText = Nothing
        Me.btnGoirai_kokyaku_nm.Location = New System.Drawing.Point(92, 176)
        Me.btnGoirai_kokyaku_nm.Method = ""
        Me.btnGoirai_kokyaku_nm.Name = "btnGoirai_kokyaku_nm"
        Me.btnGoirai_kokyaku_nm.Parameter = ""
        Me.btnGoirai_kokyaku_nm.Size = New System.Drawing.Size(261, 41)
        Me.btnGoirai_kokyaku_nm.TabIndex = 149
        Me.btnGoirai_kokyaku_nm.Tag = "goirai_kokyaku1_nm"
        Me.btnGoirai_kokyaku_nm.Text = "■保持する"
        Me.btnGoirai_kokyaku_nm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoirai_kokyaku_nm.ToggledOffText = "■保持する"
        Me.btnGoirai_kokyaku_nm.ToggledOnText = "□保持しない"
        Me.btnGoirai_kokyaku_nm.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnGoirai_kokyaku_nm.UseVisualStyleBackColor = True
        Me.btnGoirai_kokyaku_nm.Value = Nothing
        '
        'btnGoirai_mail2_adr
        '
        Me.btnGoirai_mail2_adr.Assembly = ""
        Me.btnGoirai_mail2_adr.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnGoirai_mail2_adr.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoirai_mail2_adr.GuideText = Nothing
        Me.btnGoirai_mail2_adr.Location = New System.Drawing.Point(92, 245)
        Me.btnGoirai_mail2_adr.Method = ""
        Me.btnGoirai_mail2_adr.Name = "btnGoirai_mail2_adr"
        Me.btnGoirai_mail2_adr.Parameter = ""
        Me.btnGoirai_mail2_adr.Size = New System.Drawing.Size(261, 22)
        Me.btnGoirai_mail2_adr.TabIndex = 150
        Me.btnGoirai_mail2_adr.Tag = "goirai_mail2_adr"
        Me.btnGoirai_mail2_adr.Text = "■保持する"
        Me.btnGoirai_mail2_adr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoirai_mail2_adr.ToggledOffText = "■保持する"
        Me.btnGoirai_mail2_adr.ToggledOnText = "□保持しない"
        Me.btnGoirai_mail2_adr.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnGoirai_mail2_adr.UseVisualStyleBackColor = True
        Me.btnGoirai_mail2_adr.Value = Nothing
        Me.btnGoirai_mail2_adr.Visible = False
        '
        'btnGoirai_kokyaku_adr
        '
        Me.btnGoirai_kokyaku_adr.Assembly = ""
        Me.btnGoirai_kokyaku_adr.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnGoirai_kokyaku_adr.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoirai_kokyaku_adr.GuideText = Nothing
        Me.btnGoirai_kokyaku_adr.Location = New System.Drawing.Point(92, 112)
        Me.btnGoirai_kokyaku_adr.Method = ""
        Me.btnGoirai_kokyaku_adr.Name = "btnGoirai_kokyaku_adr"
        Me.btnGoirai_kokyaku_adr.Parameter = ""
        Me.btnGoirai_kokyaku_adr.Size = New System.Drawing.Size(261, 60)
        Me.btnGoirai_kokyaku_adr.TabIndex = 148
        Me.btnGoirai_kokyaku_adr.Tag = "goirai_kokyaku_adr1"
        Me.btnGoirai_kokyaku_adr.Text = "■保持する"
        Me.btnGoirai_kokyaku_adr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoirai_kokyaku_adr.ToggledOffText = "■保持する"
        Me.btnGoirai_kokyaku_adr.ToggledOnText = "□保持しない"
        Me.btnGoirai_kokyaku_adr.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnGoirai_kokyaku_adr.UseVisualStyleBackColor = True
        Me.btnGoirai_kokyaku_adr.Value = Nothing
        '
        'btnGoirai_mail1_adr
        '
        Me.btnGoirai_mail1_adr.Assembly = ""
        Me.btnGoirai_mail1_adr.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnGoirai_mail1_adr.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoirai_mail1_adr.GuideText = Nothing
        Me.btnGoirai_mail1_adr.Location = New System.Drawing.Point(92, 221)
        Me.btnGoirai_mail1_adr.Method = ""
        Me.btnGoirai_mail1_adr.Name = "btnGoirai_mail1_adr"
        Me.btnGoirai_mail1_adr.Parameter = ""
        Me.btnGoirai_mail1_adr.Size = New System.Drawing.Size(261, 22)
        Me.btnGoirai_mail1_adr.TabIndex = 147
        Me.btnGoirai_mail1_adr.Tag = "goirai_mail1_adr"
        Me.btnGoirai_mail1_adr.Text = "■保持する"
        Me.btnGoirai_mail1_adr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoirai_mail1_adr.ToggledOffText = "■保持する"
        Me.btnGoirai_mail1_adr.ToggledOnText = "□保持しない"
        Me.btnGoirai_mail1_adr.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnGoirai_mail1_adr.UseVisualStyleBackColor = True
        Me.btnGoirai_mail1_adr.Value = Nothing
        '
        'btnGoirai_todokehagaki_kbn
        '
        Me.btnGoirai_todokehagaki_kbn.Assembly = ""
        Me.btnGoirai_todokehagaki_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnGoirai_todokehagaki_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoirai_todokehagaki_kbn.GuideText = Nothing
        Me.btnGoirai_todokehagaki_kbn.Location = New System.Drawing.Point(352, 269)
        Me.btnGoirai_todokehagaki_kbn.Method = ""
        Me.btnGoirai_todokehagaki_kbn.Name = "btnGoirai_todokehagaki_kbn"
        Me.btnGoirai_todokehagaki_kbn.Parameter = ""
        Me.btnGoirai_todokehagaki_kbn.Size = New System.Drawing.Size(127, 22)
        Me.btnGoirai_todokehagaki_kbn.TabIndex = 151
        Me.btnGoirai_todokehagaki_kbn.Tag = "goirai_todokehagaki_kbn"
        Me.btnGoirai_todokehagaki_kbn.Text = "■保持する"
        Me.btnGoirai_todokehagaki_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoirai_todokehagaki_kbn.ToggledOffText = "■保持する"
        Me.btnGoirai_todokehagaki_kbn.ToggledOnText = "□保持しない"
        Me.btnGoirai_todokehagaki_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnGoirai_todokehagaki_kbn.UseVisualStyleBackColor = True
        Me.btnGoirai_todokehagaki_kbn.Value = Nothing
        Me.btnGoirai_todokehagaki_kbn.Visible = False
        '
        'btnGoirai_todokemail_kbn
        '
        Me.btnGoirai_todokemail_kbn.Assembly = ""
        Me.btnGoirai_todokemail_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnGoirai_todokemail_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoirai_todokemail_kbn.GuideText = Nothing
        Me.btnGoirai_todokemail_kbn.Location = New System.Drawing.Point(108, 269)
        Me.btnGoirai_todokemail_kbn.Method = ""
        Me.btnGoirai_todokemail_kbn.Name = "btnGoirai_todokemail_kbn"
        Me.btnGoirai_todokemail_kbn.Parameter = ""
        Me.btnGoirai_todokemail_kbn.Size = New System.Drawing.Size(127, 22)
        Me.btnGoirai_todokemail_kbn.TabIndex = 152
        Me.btnGoirai_todokemail_kbn.Tag = "goirai_todokemail_kbn"
        Me.btnGoirai_todokemail_kbn.Text = "■保持する"
        Me.btnGoirai_todokemail_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoirai_todokemail_kbn.ToggledOffText = "■保持する"
        Me.btnGoirai_todokemail_kbn.ToggledOnText = "□保持しない"
        Me.btnGoirai_todokemail_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnGoirai_todokemail_kbn.UseVisualStyleBackColor = True
        Me.btnGoirai_todokemail_kbn.Value = Nothing
        '
        'btnGoirai_riyo_doitsu_kbn
        '
        Me.btnGoirai_riyo_doitsu_kbn.Assembly = ""
        Me.btnGoirai_riyo_doitsu_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnGoirai_riyo_doitsu_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoirai_riyo_doitsu_kbn.GuideText = Nothing
        Me.btnGoirai_riyo_doitsu_kbn.Location = New System.Drawing.Point(245, 44)
        Me.btnGoirai_riyo_doitsu_kbn.Method = ""
        Me.btnGoirai_riyo_doitsu_kbn.Name = "btnGoirai_riyo_doitsu_kbn"
        Me.btnGoirai_riyo_doitsu_kbn.Parameter = ""
        Me.btnGoirai_riyo_doitsu_kbn.Size = New System.Drawing.Size(79, 22)
        Me.btnGoirai_riyo_doitsu_kbn.TabIndex = 153
        Me.btnGoirai_riyo_doitsu_kbn.Tag = "goirai_riyo_doitsu_kbn"
        Me.btnGoirai_riyo_doitsu_kbn.Text = "■保持する"
        Me.btnGoirai_riyo_doitsu_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoirai_riyo_doitsu_kbn.ToggledOffText = "■保持する"
        Me.btnGoirai_riyo_doitsu_kbn.ToggledOnText = "□保持しない"
        Me.btnGoirai_riyo_doitsu_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnGoirai_riyo_doitsu_kbn.UseVisualStyleBackColor = True
        Me.btnGoirai_riyo_doitsu_kbn.Value = Nothing
        Me.btnGoirai_riyo_doitsu_kbn.Visible = False
        '
        'btnGoirai_keisho_kbn
        '
        Me.btnGoirai_keisho_kbn.Assembly = ""
        Me.btnGoirai_keisho_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnGoirai_keisho_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoirai_keisho_kbn.GuideText = Nothing
        Me.btnGoirai_keisho_kbn.Location = New System.Drawing.Point(363, 196)
        Me.btnGoirai_keisho_kbn.Method = ""
        Me.btnGoirai_keisho_kbn.Name = "btnGoirai_keisho_kbn"
        Me.btnGoirai_keisho_kbn.Parameter = ""
        Me.btnGoirai_keisho_kbn.Size = New System.Drawing.Size(81, 22)
        Me.btnGoirai_keisho_kbn.TabIndex = 119
        Me.btnGoirai_keisho_kbn.Tag = "goirai_keisho_kbn"
        Me.btnGoirai_keisho_kbn.Text = "■保持する"
        Me.btnGoirai_keisho_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoirai_keisho_kbn.ToggledOffText = "■保持する"
        Me.btnGoirai_keisho_kbn.ToggledOnText = "□保持しない"
        Me.btnGoirai_keisho_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnGoirai_keisho_kbn.UseVisualStyleBackColor = True
        Me.btnGoirai_keisho_kbn.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(349, 22)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 123
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'btnGoirai_syuka_doitsu_kbn
        '
        Me.btnGoirai_syuka_doitsu_kbn.Assembly = ""
        Me.btnGoirai_syuka_doitsu_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnGoirai_syuka_doitsu_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnGoirai_syuka_doitsu_kbn.GuideText = Nothing
        Me.btnGoirai_syuka_doitsu_kbn.Location = New System.Drawing.Point(398, 44)
        Me.btnGoirai_syuka_doitsu_kbn.Method = ""
        Me.btnGoirai_syuka_doitsu_kbn.Name = "btnGoirai_syuka_doitsu_kbn"
        Me.btnGoirai_syuka_doitsu_kbn.Parameter = ""
        Me.btnGoirai_syuka_doitsu_kbn.Size = New System.Drawing.Size(79, 22)
        Me.btnGoirai_syuka_doitsu_kbn.TabIndex = 156
        Me.btnGoirai_syuka_doitsu_kbn.Tag = "goirai_syuka_doitsu_kbn"
        Me.btnGoirai_syuka_doitsu_kbn.Text = "■保持する"
        Me.btnGoirai_syuka_doitsu_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoirai_syuka_doitsu_kbn.ToggledOffText = "■保持する"
        Me.btnGoirai_syuka_doitsu_kbn.ToggledOnText = "□保持しない"
        Me.btnGoirai_syuka_doitsu_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnGoirai_syuka_doitsu_kbn.UseVisualStyleBackColor = True
        Me.btnGoirai_syuka_doitsu_kbn.Value = Nothing
        '
        'lblGoirai_syuka_doitsu_kbn
        '
        Me.lblGoirai_syuka_doitsu_kbn.AutoSize = True
        Me.lblGoirai_syuka_doitsu_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblGoirai_syuka_doitsu_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblGoirai_syuka_doitsu_kbn.GuideText = Nothing
        Me.lblGoirai_syuka_doitsu_kbn.Location = New System.Drawing.Point(324, 50)
        Me.lblGoirai_syuka_doitsu_kbn.Name = "lblGoirai_syuka_doitsu_kbn"
        Me.lblGoirai_syuka_doitsu_kbn.Size = New System.Drawing.Size(73, 12)
        Me.lblGoirai_syuka_doitsu_kbn.TabIndex = 155
        Me.lblGoirai_syuka_doitsu_kbn.Tag = "goirai_syuka_doitsu_kbn"
        Me.lblGoirai_syuka_doitsu_kbn.Text = "集荷先と同一"
        Me.lblGoirai_syuka_doitsu_kbn.Value = "集荷先と同一"
        '
        'ucl420107M30P01V01_Keep_05_02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "ご依頼主"
        Me.Controls.Add(Me.btnGoirai_syuka_doitsu_kbn)
        Me.Controls.Add(Me.lblGoirai_syuka_doitsu_kbn)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnGoirai_riyo_doitsu_kbn)
        Me.Controls.Add(Me.btnGoirai_todokehagaki_kbn)
        Me.Controls.Add(Me.btnGoirai_todokemail_kbn)
        Me.Controls.Add(Me.btnGoirai_kokyaku_nm)
        Me.Controls.Add(Me.btnGoirai_mail2_adr)
        Me.Controls.Add(Me.btnGoirai_kokyaku_adr)
        Me.Controls.Add(Me.btnGoirai_mail1_adr)
        Me.Controls.Add(Me.btnGoirai_kokyaku_zip)
        Me.Controls.Add(Me.btnGoirai_kokyaku_tel)
        Me.Controls.Add(Me.btnGoirai_keisho_kbn)
        Me.Controls.Add(Me.btnGoirai_kokyaku_key_cd)
        Me.Controls.Add(Me.lblGoirai_riyo_doitsu_kbn)
        Me.Controls.Add(Me.lblGoirai_kokyaku_key_cd)
        Me.Controls.Add(Me.lblgoirai_mail2_adr)
        Me.Controls.Add(Me.lblgoirai_mail1_adr)
        Me.Controls.Add(Me.lblGoirai_kokyaku_tel)
        Me.Controls.Add(Me.lblGoirai_kokyaku_nm)
        Me.Controls.Add(Me.lblGoirai_kokyaku_adr)
        Me.Controls.Add(Me.lblGoirai_todokehagaki_kbn)
        Me.Controls.Add(Me.lblGoirai_todokemail_kbn)
        Me.Controls.Add(Me.lblGoirai_kokyaku_zip)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_05_02"
        Me.Parallel_ID = 1
        Me.Size = New System.Drawing.Size(483, 297)
        Me.Tag = "grp_goirai"
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.lblGoirai_kokyaku_zip, 0)
        Me.Controls.SetChildIndex(Me.lblGoirai_todokemail_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblGoirai_todokehagaki_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblGoirai_kokyaku_adr, 0)
        Me.Controls.SetChildIndex(Me.lblGoirai_kokyaku_nm, 0)
        Me.Controls.SetChildIndex(Me.lblGoirai_kokyaku_tel, 0)
        Me.Controls.SetChildIndex(Me.lblgoirai_mail1_adr, 0)
        Me.Controls.SetChildIndex(Me.lblgoirai_mail2_adr, 0)
        Me.Controls.SetChildIndex(Me.lblGoirai_kokyaku_key_cd, 0)
        Me.Controls.SetChildIndex(Me.lblGoirai_riyo_doitsu_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnGoirai_kokyaku_key_cd, 0)
        Me.Controls.SetChildIndex(Me.btnGoirai_keisho_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnGoirai_kokyaku_tel, 0)
        Me.Controls.SetChildIndex(Me.btnGoirai_kokyaku_zip, 0)
        Me.Controls.SetChildIndex(Me.btnGoirai_mail1_adr, 0)
        Me.Controls.SetChildIndex(Me.btnGoirai_kokyaku_adr, 0)
        Me.Controls.SetChildIndex(Me.btnGoirai_mail2_adr, 0)
        Me.Controls.SetChildIndex(Me.btnGoirai_kokyaku_nm, 0)
        Me.Controls.SetChildIndex(Me.btnGoirai_todokemail_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnGoirai_todokehagaki_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnGoirai_riyo_doitsu_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.lblGoirai_syuka_doitsu_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnGoirai_syuka_doitsu_kbn, 0)
        CType(Me.lblGoirai_riyo_doitsu_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoirai_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblgoirai_mail2_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblgoirai_mail1_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoirai_kokyaku_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoirai_kokyaku_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoirai_kokyaku_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoirai_todokehagaki_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoirai_todokemail_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoirai_kokyaku_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGoirai_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGoirai_kokyaku_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGoirai_kokyaku_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGoirai_kokyaku_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGoirai_mail2_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGoirai_kokyaku_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGoirai_mail1_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGoirai_todokehagaki_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGoirai_todokemail_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGoirai_riyo_doitsu_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGoirai_keisho_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGoirai_syuka_doitsu_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoirai_syuka_doitsu_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblGoirai_riyo_doitsu_kbn As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblGoirai_kokyaku_key_cd As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblgoirai_mail2_adr As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblgoirai_mail1_adr As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblGoirai_kokyaku_tel As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblGoirai_kokyaku_nm As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblGoirai_kokyaku_adr As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblGoirai_todokehagaki_kbn As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblGoirai_todokemail_kbn As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblGoirai_kokyaku_zip As Z01I01V01.Controls.LabelEx
    Friend WithEvents btnGoirai_kokyaku_key_cd As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnGoirai_kokyaku_tel As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnGoirai_kokyaku_zip As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnGoirai_kokyaku_nm As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnGoirai_mail2_adr As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnGoirai_kokyaku_adr As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnGoirai_mail1_adr As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnGoirai_todokehagaki_kbn As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnGoirai_todokemail_kbn As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnGoirai_riyo_doitsu_kbn As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnGoirai_keisho_kbn As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnGoirai_syuka_doitsu_kbn As Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblGoirai_syuka_doitsu_kbn As Z01I01V01.Controls.LabelEx

End Class
