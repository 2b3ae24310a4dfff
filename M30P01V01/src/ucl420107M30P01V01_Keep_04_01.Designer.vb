<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_04_01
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnTodoke_kokyaku_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnTodoke_kokyaku_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnTodoke_kokyaku_tel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnTodoke_keisho_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnTodoke_kyokudome_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnTodoke_kyokudome_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnTodoke_kokyaku_key_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnTodoke_kokyaku_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblTodoke_kyokudome_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTodoke_kyokudome_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTodoke_kokyaku_tel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTodoke_kokyaku_key_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTodoke_kokyaku_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTodoke_kokyaku_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTodoke_kokyaku_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnTodoke_mail1_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblTodoke_mail1_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kokyaku_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kokyaku_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kokyaku_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_keisho_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kyokudome_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kyokudome_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kokyaku_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kyokudome_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kyokudome_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_mail1_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_mail1_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(359, 26)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 1
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'btnTodoke_kokyaku_nm
        '
        Me.btnTodoke_kokyaku_nm.Assembly = ""
        Me.btnTodoke_kokyaku_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_kokyaku_nm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_kokyaku_nm.GuideText = Nothing
        Me.btnTodoke_kokyaku_nm.Location = New System.Drawing.Point(92, 159)
        Me.btnTodoke_kokyaku_nm.Method = ""
        Me.btnTodoke_kokyaku_nm.Name = "btnTodoke_kokyaku_nm"
        Me.btnTodoke_kokyaku_nm.Parameter = ""
        Me.btnTodoke_kokyaku_nm.Size = New System.Drawing.Size(261, 41)
        Me.btnTodoke_kokyaku_nm.TabIndex = 6
        Me.btnTodoke_kokyaku_nm.Tag = "todoke_kokyaku1_nm"
        Me.btnTodoke_kokyaku_nm.Text = "■保持する"
        Me.btnTodoke_kokyaku_nm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kokyaku_nm.ToggledOffText = "■保持する"
        Me.btnTodoke_kokyaku_nm.ToggledOnText = "□保持しない"
        Me.btnTodoke_kokyaku_nm.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnTodoke_kokyaku_nm.UseVisualStyleBackColor = True
        Me.btnTodoke_kokyaku_nm.Value = Nothing
        '
        'btnTodoke_kokyaku_adr
        '
        Me.btnTodoke_kokyaku_adr.Assembly = ""
        Me.btnTodoke_kokyaku_adr.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_kokyaku_adr.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_kokyaku_adr.GuideText = Nothing
        Me.btnTodoke_kokyaku_adr.Location = New System.Drawing.Point(92, 95)
        Me.btnTodoke_kokyaku_adr.Method = ""
        Me.btnTodoke_kokyaku_adr.Name = "btnTodoke_kokyaku_adr"
        Me.btnTodoke_kokyaku_adr.Parameter = ""
        Me.btnTodoke_kokyaku_adr.Size = New System.Drawing.Size(261, 60)
        Me.btnTodoke_kokyaku_adr.TabIndex = 5
        Me.btnTodoke_kokyaku_adr.Tag = "todoke_kokyaku_adr1"
        Me.btnTodoke_kokyaku_adr.Text = "■保持する"
        Me.btnTodoke_kokyaku_adr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kokyaku_adr.ToggledOffText = "■保持する"
        Me.btnTodoke_kokyaku_adr.ToggledOnText = "□保持しない"
        Me.btnTodoke_kokyaku_adr.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnTodoke_kokyaku_adr.UseVisualStyleBackColor = True
        Me.btnTodoke_kokyaku_adr.Value = Nothing
        '
        'btnTodoke_kokyaku_tel
        '
        Me.btnTodoke_kokyaku_tel.Assembly = ""
        Me.btnTodoke_kokyaku_tel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_kokyaku_tel.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_kokyaku_tel.GuideText = Nothing
        Me.btnTodoke_kokyaku_tel.Location = New System.Drawing.Point(92, 50)
        Me.btnTodoke_kokyaku_tel.Method = ""
        Me.btnTodoke_kokyaku_tel.Name = "btnTodoke_kokyaku_tel"
        Me.btnTodoke_kokyaku_tel.Parameter = ""
        Me.btnTodoke_kokyaku_tel.Size = New System.Drawing.Size(136, 22)
        Me.btnTodoke_kokyaku_tel.TabIndex = 3
        Me.btnTodoke_kokyaku_tel.Tag = "todoke_kokyaku_tel"
        Me.btnTodoke_kokyaku_tel.Text = "■保持する"
        Me.btnTodoke_kokyaku_tel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kokyaku_tel.ToggledOffText = "■保持する"
        Me.btnTodoke_kokyaku_tel.ToggledOnText = "□保持しない"
        Me.btnTodoke_kokyaku_tel.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnTodoke_kokyaku_tel.UseVisualStyleBackColor = True
        Me.btnTodoke_kokyaku_tel.Value = Nothing
        '
        'btnTodoke_keisho_kbn
        '
        Me.btnTodoke_keisho_kbn.Assembly = ""
        Me.btnTodoke_keisho_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_keisho_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_keisho_kbn.GuideText = Nothing
        Me.btnTodoke_keisho_kbn.Location = New System.Drawing.Point(363, 179)
        Me.btnTodoke_keisho_kbn.Method = ""
        Me.btnTodoke_keisho_kbn.Name = "btnTodoke_keisho_kbn"
        Me.btnTodoke_keisho_kbn.Parameter = ""
        Me.btnTodoke_keisho_kbn.Size = New System.Drawing.Size(81, 22)
        Me.btnTodoke_keisho_kbn.TabIndex = 7
        Me.btnTodoke_keisho_kbn.Tag = "todoke_keisho_kbn"
        Me.btnTodoke_keisho_kbn.Text = "■保持する"
        Me.btnTodoke_keisho_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_keisho_kbn.ToggledOffText = "■保持する"
        Me.btnTodoke_keisho_kbn.ToggledOnText = "□保持しない"
        Me.btnTodoke_keisho_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnTodoke_keisho_kbn.UseVisualStyleBackColor = True
        Me.btnTodoke_keisho_kbn.Value = Nothing
        '
        'btnTodoke_kyokudome_zip
        '
        Me.btnTodoke_kyokudome_zip.Assembly = ""
        Me.btnTodoke_kyokudome_zip.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_kyokudome_zip.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_kyokudome_zip.GuideText = Nothing
        Me.btnTodoke_kyokudome_zip.Location = New System.Drawing.Point(184, 231)
        Me.btnTodoke_kyokudome_zip.Method = ""
        Me.btnTodoke_kyokudome_zip.Name = "btnTodoke_kyokudome_zip"
        Me.btnTodoke_kyokudome_zip.Parameter = ""
        Me.btnTodoke_kyokudome_zip.Size = New System.Drawing.Size(83, 22)
        Me.btnTodoke_kyokudome_zip.TabIndex = 10
        Me.btnTodoke_kyokudome_zip.Tag = "todoke_kyokudome_zip"
        Me.btnTodoke_kyokudome_zip.Text = "■保持する"
        Me.btnTodoke_kyokudome_zip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kyokudome_zip.ToggledOffText = "■保持する"
        Me.btnTodoke_kyokudome_zip.ToggledOnText = "□保持しない"
        Me.btnTodoke_kyokudome_zip.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnTodoke_kyokudome_zip.UseVisualStyleBackColor = True
        Me.btnTodoke_kyokudome_zip.Value = Nothing
        '
        'btnTodoke_kyokudome_kbn
        '
        Me.btnTodoke_kyokudome_kbn.Assembly = ""
        Me.btnTodoke_kyokudome_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_kyokudome_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_kyokudome_kbn.GuideText = Nothing
        Me.btnTodoke_kyokudome_kbn.Location = New System.Drawing.Point(92, 231)
        Me.btnTodoke_kyokudome_kbn.Method = ""
        Me.btnTodoke_kyokudome_kbn.Name = "btnTodoke_kyokudome_kbn"
        Me.btnTodoke_kyokudome_kbn.Parameter = ""
        Me.btnTodoke_kyokudome_kbn.Size = New System.Drawing.Size(86, 22)
        Me.btnTodoke_kyokudome_kbn.TabIndex = 9
        Me.btnTodoke_kyokudome_kbn.Tag = "todoke_kyokudome_kbn"
        Me.btnTodoke_kyokudome_kbn.Text = "■保持する"
        Me.btnTodoke_kyokudome_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kyokudome_kbn.ToggledOffText = "■保持する"
        Me.btnTodoke_kyokudome_kbn.ToggledOnText = "□保持しない"
        Me.btnTodoke_kyokudome_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnTodoke_kyokudome_kbn.UseVisualStyleBackColor = True
        Me.btnTodoke_kyokudome_kbn.Value = Nothing
        '
        'btnTodoke_kokyaku_key_cd
        '
        Me.btnTodoke_kokyaku_key_cd.Assembly = ""
        Me.btnTodoke_kokyaku_key_cd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_kokyaku_key_cd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_kokyaku_key_cd.GuideText = Nothing
        Me.btnTodoke_kokyaku_key_cd.Location = New System.Drawing.Point(92, 26)
        Me.btnTodoke_kokyaku_key_cd.Method = ""
        Me.btnTodoke_kokyaku_key_cd.Name = "btnTodoke_kokyaku_key_cd"
        Me.btnTodoke_kokyaku_key_cd.Parameter = ""
        Me.btnTodoke_kokyaku_key_cd.Size = New System.Drawing.Size(166, 22)
        Me.btnTodoke_kokyaku_key_cd.TabIndex = 2
        Me.btnTodoke_kokyaku_key_cd.Tag = "todoke_kokyaku_key_cd"
        Me.btnTodoke_kokyaku_key_cd.Text = "■保持する"
        Me.btnTodoke_kokyaku_key_cd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kokyaku_key_cd.ToggledOffText = "■保持する"
        Me.btnTodoke_kokyaku_key_cd.ToggledOnText = "□保持しない"
        Me.btnTodoke_kokyaku_key_cd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnTodoke_kokyaku_key_cd.UseVisualStyleBackColor = True
        Me.btnTodoke_kokyaku_key_cd.Value = Nothing
        '
        'btnTodoke_kokyaku_zip
        '
        Me.btnTodoke_kokyaku_zip.Assembly = ""
        Me.btnTodoke_kokyaku_zip.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_kokyaku_zip.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_kokyaku_zip.GuideText = Nothing
        Me.btnTodoke_kokyaku_zip.Location = New System.Drawing.Point(92, 72)
        Me.btnTodoke_kokyaku_zip.Method = ""
        Me.btnTodoke_kokyaku_zip.Name = "btnTodoke_kokyaku_zip"
        Me.btnTodoke_kokyaku_zip.Parameter = ""
        Me.btnTodoke_kokyaku_zip.Size = New System.Drawing.Size(99, 22)
        Me.btnTodoke_kokyaku_zip.TabIndex = 4
        Me.btnTodoke_kokyaku_zip.Tag = "todoke_kokyaku_zip"
        Me.btnTodoke_kokyaku_zip.Text = "■保持する"
        Me.btnTodoke_kokyaku_zip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kokyaku_zip.ToggledOffText = "■保持する"
        Me.btnTodoke_kokyaku_zip.ToggledOnText = "□保持しない"
        Me.btnTodoke_kokyaku_zip.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnTodoke_kokyaku_zip.UseVisualStyleBackColor = True
        Me.btnTodoke_kokyaku_zip.Value = Nothing
        '
        'lblTodoke_kyokudome_kbn
        '
        Me.lblTodoke_kyokudome_kbn.AutoSize = True
        Me.lblTodoke_kyokudome_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_kyokudome_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_kyokudome_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_kyokudome_kbn.GuideText = Nothing
        Me.lblTodoke_kyokudome_kbn.Location = New System.Drawing.Point(11, 235)
        Me.lblTodoke_kyokudome_kbn.Name = "lblTodoke_kyokudome_kbn"
        Me.lblTodoke_kyokudome_kbn.Size = New System.Drawing.Size(39, 12)
        Me.lblTodoke_kyokudome_kbn.TabIndex = 109
        Me.lblTodoke_kyokudome_kbn.Text = "局留め"
        Me.lblTodoke_kyokudome_kbn.Value = "局留め"
        '
        'lblTodoke_kyokudome_zip
        '
        Me.lblTodoke_kyokudome_zip.AutoSize = True
        Me.lblTodoke_kyokudome_zip.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_kyokudome_zip.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_kyokudome_zip.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_kyokudome_zip.GuideText = Nothing
        Me.lblTodoke_kyokudome_zip.Location = New System.Drawing.Point(284, 235)
        Me.lblTodoke_kyokudome_zip.Name = "lblTodoke_kyokudome_zip"
        Me.lblTodoke_kyokudome_zip.Size = New System.Drawing.Size(41, 12)
        Me.lblTodoke_kyokudome_zip.TabIndex = 106
        Me.lblTodoke_kyokudome_zip.Text = "郵便局"
        Me.lblTodoke_kyokudome_zip.Value = "郵便局"
        Me.lblTodoke_kyokudome_zip.Visible = False
        '
        'lblTodoke_kokyaku_tel
        '
        Me.lblTodoke_kokyaku_tel.AutoSize = True
        Me.lblTodoke_kokyaku_tel.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_kokyaku_tel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_kokyaku_tel.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_kokyaku_tel.GuideText = Nothing
        Me.lblTodoke_kokyaku_tel.Location = New System.Drawing.Point(11, 53)
        Me.lblTodoke_kokyaku_tel.Name = "lblTodoke_kokyaku_tel"
        Me.lblTodoke_kokyaku_tel.Size = New System.Drawing.Size(53, 12)
        Me.lblTodoke_kokyaku_tel.TabIndex = 103
        Me.lblTodoke_kokyaku_tel.Text = "電話番号"
        Me.lblTodoke_kokyaku_tel.Value = "電話番号"
        '
        'lblTodoke_kokyaku_key_cd
        '
        Me.lblTodoke_kokyaku_key_cd.AutoSize = True
        Me.lblTodoke_kokyaku_key_cd.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_kokyaku_key_cd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_kokyaku_key_cd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_kokyaku_key_cd.GuideText = Nothing
        Me.lblTodoke_kokyaku_key_cd.Location = New System.Drawing.Point(11, 31)
        Me.lblTodoke_kokyaku_key_cd.Name = "lblTodoke_kokyaku_key_cd"
        Me.lblTodoke_kokyaku_key_cd.Size = New System.Drawing.Size(76, 12)
        Me.lblTodoke_kokyaku_key_cd.TabIndex = 102
        Me.lblTodoke_kokyaku_key_cd.Text = "お届け先コード"
        Me.lblTodoke_kokyaku_key_cd.Value = "お届け先コード"
        '
        'lblTodoke_kokyaku_nm
        '
        Me.lblTodoke_kokyaku_nm.AutoSize = True
        Me.lblTodoke_kokyaku_nm.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_kokyaku_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_kokyaku_nm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_kokyaku_nm.GuideText = Nothing
        Me.lblTodoke_kokyaku_nm.Location = New System.Drawing.Point(11, 164)
        Me.lblTodoke_kokyaku_nm.Name = "lblTodoke_kokyaku_nm"
        Me.lblTodoke_kokyaku_nm.Size = New System.Drawing.Size(61, 12)
        Me.lblTodoke_kokyaku_nm.TabIndex = 101
        Me.lblTodoke_kokyaku_nm.Text = "お届け先名"
        Me.lblTodoke_kokyaku_nm.Value = "お届け先名"
        '
        'lblTodoke_kokyaku_adr
        '
        Me.lblTodoke_kokyaku_adr.AutoSize = True
        Me.lblTodoke_kokyaku_adr.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_kokyaku_adr.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_kokyaku_adr.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_kokyaku_adr.GuideText = Nothing
        Me.lblTodoke_kokyaku_adr.Location = New System.Drawing.Point(11, 95)
        Me.lblTodoke_kokyaku_adr.Name = "lblTodoke_kokyaku_adr"
        Me.lblTodoke_kokyaku_adr.Size = New System.Drawing.Size(29, 12)
        Me.lblTodoke_kokyaku_adr.TabIndex = 100
        Me.lblTodoke_kokyaku_adr.Text = "住所"
        Me.lblTodoke_kokyaku_adr.Value = "住所"
        '
        'lblTodoke_kokyaku_zip
        '
        Me.lblTodoke_kokyaku_zip.AutoSize = True
        Me.lblTodoke_kokyaku_zip.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_kokyaku_zip.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_kokyaku_zip.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_kokyaku_zip.GuideText = Nothing
        Me.lblTodoke_kokyaku_zip.Location = New System.Drawing.Point(11, 76)
        Me.lblTodoke_kokyaku_zip.Name = "lblTodoke_kokyaku_zip"
        Me.lblTodoke_kokyaku_zip.Size = New System.Drawing.Size(53, 12)
        Me.lblTodoke_kokyaku_zip.TabIndex = 99
        Me.lblTodoke_kokyaku_zip.Text = "郵便番号"
        Me.lblTodoke_kokyaku_zip.Value = "郵便番号"
        '
        'btnTodoke_mail1_adr
        '
        Me.btnTodoke_mail1_adr.Assembly = ""
        Me.btnTodoke_mail1_adr.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_mail1_adr.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_mail1_adr.GuideText = Nothing
        Me.btnTodoke_mail1_adr.Location = New System.Drawing.Point(92, 206)
        Me.btnTodoke_mail1_adr.Method = ""
        Me.btnTodoke_mail1_adr.Name = "btnTodoke_mail1_adr"
        Me.btnTodoke_mail1_adr.Parameter = ""
        Me.btnTodoke_mail1_adr.Size = New System.Drawing.Size(261, 22)
        Me.btnTodoke_mail1_adr.TabIndex = 8
        Me.btnTodoke_mail1_adr.Tag = "todoke_mail1_adr"
        Me.btnTodoke_mail1_adr.Text = "■保持する"
        Me.btnTodoke_mail1_adr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_mail1_adr.ToggledOffText = "■保持する"
        Me.btnTodoke_mail1_adr.ToggledOnText = "□保持しない"
        Me.btnTodoke_mail1_adr.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnTodoke_mail1_adr.UseVisualStyleBackColor = True
        Me.btnTodoke_mail1_adr.Value = Nothing
        '
        'lblTodoke_mail1_adr
        '
        Me.lblTodoke_mail1_adr.AutoSize = True
        Me.lblTodoke_mail1_adr.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_mail1_adr.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_mail1_adr.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_mail1_adr.GuideText = Nothing
        Me.lblTodoke_mail1_adr.Location = New System.Drawing.Point(11, 209)
        Me.lblTodoke_mail1_adr.Name = "lblTodoke_mail1_adr"
        Me.lblTodoke_mail1_adr.Size = New System.Drawing.Size(69, 12)
        Me.lblTodoke_mail1_adr.TabIndex = 125
        Me.lblTodoke_mail1_adr.Text = "メールアドレス"
        Me.lblTodoke_mail1_adr.Value = "メールアドレス"
        '
        'ucl420107M30P01V01_Keep_04_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "お届け先"
        Me.Controls.Add(Me.btnTodoke_mail1_adr)
        Me.Controls.Add(Me.lblTodoke_mail1_adr)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnTodoke_kokyaku_nm)
        Me.Controls.Add(Me.btnTodoke_kokyaku_adr)
        Me.Controls.Add(Me.btnTodoke_kokyaku_tel)
        Me.Controls.Add(Me.btnTodoke_keisho_kbn)
        Me.Controls.Add(Me.btnTodoke_kyokudome_zip)
        Me.Controls.Add(Me.btnTodoke_kyokudome_kbn)
        Me.Controls.Add(Me.btnTodoke_kokyaku_key_cd)
        Me.Controls.Add(Me.btnTodoke_kokyaku_zip)
        Me.Controls.Add(Me.lblTodoke_kyokudome_kbn)
        Me.Controls.Add(Me.lblTodoke_kyokudome_zip)
        Me.Controls.Add(Me.lblTodoke_kokyaku_tel)
        Me.Controls.Add(Me.lblTodoke_kokyaku_key_cd)
        Me.Controls.Add(Me.lblTodoke_kokyaku_nm)
        Me.Controls.Add(Me.lblTodoke_kokyaku_adr)
        Me.Controls.Add(Me.lblTodoke_kokyaku_zip)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_04_01"
        Me.Parallel_ID = 1
        Me.Size = New System.Drawing.Size(493, 277)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_zip, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_adr, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_nm, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_key_cd, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_tel, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kyokudome_zip, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kyokudome_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kokyaku_zip, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kokyaku_key_cd, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kyokudome_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kyokudome_zip, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_keisho_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kokyaku_tel, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kokyaku_adr, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kokyaku_nm, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_mail1_adr, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_mail1_adr, 0)
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kokyaku_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kokyaku_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kokyaku_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_keisho_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kyokudome_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kyokudome_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kokyaku_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kyokudome_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kyokudome_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_mail1_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_mail1_adr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kokyaku_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kokyaku_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kokyaku_tel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_keisho_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kyokudome_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kyokudome_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kokyaku_key_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kokyaku_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblTodoke_kyokudome_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kyokudome_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kokyaku_tel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kokyaku_key_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kokyaku_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kokyaku_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kokyaku_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnTodoke_mail1_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblTodoke_mail1_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx

End Class
