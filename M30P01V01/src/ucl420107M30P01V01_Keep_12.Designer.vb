<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_12
    Inherits jp.pelrora.LabelPrintClient.M30P01V01.uclKeepGroupBoxBase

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
        Me.lblSyuka_iraisaki_tensho_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnSyuka_iraisaki_tensho_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblSyuka_kokyaku_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnSyuka_kokyaku_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblSyuka_kokyaku_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnSyuka_kokyaku_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblSyuka_kokyaku_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnSyuka_kokyaku_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblSyuka_kokyaku_key_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnSyuka_kokyaku_key_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblSyuka_kokyaku_tel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnSyuka_kokyaku_tel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnSyuka_keisho_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnSyuka_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblSyuka_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        CType(Me.lblSyuka_iraisaki_tensho_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSyuka_iraisaki_tensho_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyuka_kokyaku_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSyuka_kokyaku_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyuka_kokyaku_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSyuka_kokyaku_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyuka_kokyaku_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSyuka_kokyaku_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyuka_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSyuka_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyuka_kokyaku_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSyuka_kokyaku_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSyuka_keisho_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSyuka_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyuka_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'collapseBox
        '
        Me.collapseBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        '
        'lblSyuka_iraisaki_tensho_cd
        '
        Me.lblSyuka_iraisaki_tensho_cd.AutoSize = True
        Me.lblSyuka_iraisaki_tensho_cd.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyuka_iraisaki_tensho_cd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSyuka_iraisaki_tensho_cd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSyuka_iraisaki_tensho_cd.GuideText = Nothing
        Me.lblSyuka_iraisaki_tensho_cd.Location = New System.Drawing.Point(10, 51)
        Me.lblSyuka_iraisaki_tensho_cd.Name = "lblSyuka_iraisaki_tensho_cd"
        Me.lblSyuka_iraisaki_tensho_cd.Size = New System.Drawing.Size(77, 12)
        Me.lblSyuka_iraisaki_tensho_cd.TabIndex = 74
        Me.lblSyuka_iraisaki_tensho_cd.Text = "依頼先店所名"
        Me.lblSyuka_iraisaki_tensho_cd.Value = "依頼先店所名"
        '
        'btnSyuka_iraisaki_tensho_cd
        '
        Me.btnSyuka_iraisaki_tensho_cd.Assembly = ""
        Me.btnSyuka_iraisaki_tensho_cd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSyuka_iraisaki_tensho_cd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSyuka_iraisaki_tensho_cd.GuideText = Nothing
        Me.btnSyuka_iraisaki_tensho_cd.Location = New System.Drawing.Point(113, 47)
        Me.btnSyuka_iraisaki_tensho_cd.Method = ""
        Me.btnSyuka_iraisaki_tensho_cd.Name = "btnSyuka_iraisaki_tensho_cd"
        Me.btnSyuka_iraisaki_tensho_cd.Parameter = ""
        Me.btnSyuka_iraisaki_tensho_cd.Size = New System.Drawing.Size(122, 22)
        Me.btnSyuka_iraisaki_tensho_cd.TabIndex = 76
        Me.btnSyuka_iraisaki_tensho_cd.Tag = "syuka_iraisaki_tensho_cd"
        Me.btnSyuka_iraisaki_tensho_cd.Text = "■保持する"
        Me.btnSyuka_iraisaki_tensho_cd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSyuka_iraisaki_tensho_cd.ToggledOffText = "■保持する"
        Me.btnSyuka_iraisaki_tensho_cd.ToggledOnText = "□保持しない"
        Me.btnSyuka_iraisaki_tensho_cd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSyuka_iraisaki_tensho_cd.UseVisualStyleBackColor = True
        Me.btnSyuka_iraisaki_tensho_cd.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(848, 22)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 77
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'lblSyuka_kokyaku_zip
        '
        Me.lblSyuka_kokyaku_zip.AutoSize = True
        Me.lblSyuka_kokyaku_zip.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyuka_kokyaku_zip.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSyuka_kokyaku_zip.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSyuka_kokyaku_zip.GuideText = Nothing
        Me.lblSyuka_kokyaku_zip.Location = New System.Drawing.Point(10, 123)
        Me.lblSyuka_kokyaku_zip.Name = "lblSyuka_kokyaku_zip"
        Me.lblSyuka_kokyaku_zip.Size = New System.Drawing.Size(53, 12)
        Me.lblSyuka_kokyaku_zip.TabIndex = 78
        Me.lblSyuka_kokyaku_zip.Text = "郵便番号"
        Me.lblSyuka_kokyaku_zip.Value = "郵便番号"
        '
        'btnSyuka_kokyaku_zip
        '
        Me.btnSyuka_kokyaku_zip.Assembly = ""
        Me.btnSyuka_kokyaku_zip.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSyuka_kokyaku_zip.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSyuka_kokyaku_zip.GuideText = Nothing
        Me.btnSyuka_kokyaku_zip.Location = New System.Drawing.Point(113, 118)
        Me.btnSyuka_kokyaku_zip.Method = ""
        Me.btnSyuka_kokyaku_zip.Name = "btnSyuka_kokyaku_zip"
        Me.btnSyuka_kokyaku_zip.Parameter = ""
        Me.btnSyuka_kokyaku_zip.Size = New System.Drawing.Size(98, 22)
        Me.btnSyuka_kokyaku_zip.TabIndex = 79
        Me.btnSyuka_kokyaku_zip.Tag = "syuka_kokyaku_zip"
        Me.btnSyuka_kokyaku_zip.Text = "■保持する"
        Me.btnSyuka_kokyaku_zip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSyuka_kokyaku_zip.ToggledOffText = "■保持する"
        Me.btnSyuka_kokyaku_zip.ToggledOnText = "□保持しない"
        Me.btnSyuka_kokyaku_zip.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSyuka_kokyaku_zip.UseVisualStyleBackColor = True
        Me.btnSyuka_kokyaku_zip.Value = Nothing
        '
        'lblSyuka_kokyaku_adr
        '
        Me.lblSyuka_kokyaku_adr.AutoSize = True
        Me.lblSyuka_kokyaku_adr.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyuka_kokyaku_adr.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSyuka_kokyaku_adr.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSyuka_kokyaku_adr.GuideText = Nothing
        Me.lblSyuka_kokyaku_adr.Location = New System.Drawing.Point(10, 147)
        Me.lblSyuka_kokyaku_adr.Name = "lblSyuka_kokyaku_adr"
        Me.lblSyuka_kokyaku_adr.Size = New System.Drawing.Size(29, 12)
        Me.lblSyuka_kokyaku_adr.TabIndex = 82
        Me.lblSyuka_kokyaku_adr.Text = "住所"
        Me.lblSyuka_kokyaku_adr.Value = "住所"
        '
        'btnSyuka_kokyaku_adr
        '
        Me.btnSyuka_kokyaku_adr.Assembly = ""
        Me.btnSyuka_kokyaku_adr.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSyuka_kokyaku_adr.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSyuka_kokyaku_adr.GuideText = Nothing
        Me.btnSyuka_kokyaku_adr.Location = New System.Drawing.Point(113, 142)
        Me.btnSyuka_kokyaku_adr.Method = ""
        Me.btnSyuka_kokyaku_adr.Name = "btnSyuka_kokyaku_adr"
        Me.btnSyuka_kokyaku_adr.Parameter = ""
        Me.btnSyuka_kokyaku_adr.Size = New System.Drawing.Size(754, 22)
        Me.btnSyuka_kokyaku_adr.TabIndex = 83
        Me.btnSyuka_kokyaku_adr.Tag = "syuka_kokyaku_adr1"
        Me.btnSyuka_kokyaku_adr.Text = "■保持する"
        Me.btnSyuka_kokyaku_adr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSyuka_kokyaku_adr.ToggledOffText = "■保持する"
        Me.btnSyuka_kokyaku_adr.ToggledOnText = "□保持しない"
        Me.btnSyuka_kokyaku_adr.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSyuka_kokyaku_adr.UseVisualStyleBackColor = True
        Me.btnSyuka_kokyaku_adr.Value = Nothing
        '
        'lblSyuka_kokyaku_nm
        '
        Me.lblSyuka_kokyaku_nm.AutoSize = True
        Me.lblSyuka_kokyaku_nm.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyuka_kokyaku_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSyuka_kokyaku_nm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSyuka_kokyaku_nm.GuideText = Nothing
        Me.lblSyuka_kokyaku_nm.Location = New System.Drawing.Point(10, 171)
        Me.lblSyuka_kokyaku_nm.Name = "lblSyuka_kokyaku_nm"
        Me.lblSyuka_kokyaku_nm.Size = New System.Drawing.Size(53, 12)
        Me.lblSyuka_kokyaku_nm.TabIndex = 84
        Me.lblSyuka_kokyaku_nm.Text = "集荷先名"
        Me.lblSyuka_kokyaku_nm.Value = "集荷先名"
        '
        'btnSyuka_kokyaku_nm
        '
        Me.btnSyuka_kokyaku_nm.Assembly = ""
        Me.btnSyuka_kokyaku_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSyuka_kokyaku_nm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSyuka_kokyaku_nm.GuideText = Nothing
        Me.btnSyuka_kokyaku_nm.Location = New System.Drawing.Point(113, 166)
        Me.btnSyuka_kokyaku_nm.Method = ""
        Me.btnSyuka_kokyaku_nm.Name = "btnSyuka_kokyaku_nm"
        Me.btnSyuka_kokyaku_nm.Parameter = ""
        Me.btnSyuka_kokyaku_nm.Size = New System.Drawing.Size(633, 22)
        Me.btnSyuka_kokyaku_nm.TabIndex = 85
        Me.btnSyuka_kokyaku_nm.Tag = "syuka_kokyaku1_nm"
        Me.btnSyuka_kokyaku_nm.Text = "■保持する"
        Me.btnSyuka_kokyaku_nm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSyuka_kokyaku_nm.ToggledOffText = "■保持する"
        Me.btnSyuka_kokyaku_nm.ToggledOnText = "□保持しない"
        Me.btnSyuka_kokyaku_nm.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSyuka_kokyaku_nm.UseVisualStyleBackColor = True
        Me.btnSyuka_kokyaku_nm.Value = Nothing
        '
        'lblSyuka_kokyaku_key_cd
        '
        Me.lblSyuka_kokyaku_key_cd.AutoSize = True
        Me.lblSyuka_kokyaku_key_cd.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyuka_kokyaku_key_cd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSyuka_kokyaku_key_cd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSyuka_kokyaku_key_cd.GuideText = Nothing
        Me.lblSyuka_kokyaku_key_cd.Location = New System.Drawing.Point(10, 75)
        Me.lblSyuka_kokyaku_key_cd.Name = "lblSyuka_kokyaku_key_cd"
        Me.lblSyuka_kokyaku_key_cd.Size = New System.Drawing.Size(68, 12)
        Me.lblSyuka_kokyaku_key_cd.TabIndex = 86
        Me.lblSyuka_kokyaku_key_cd.Text = "集荷先コード"
        Me.lblSyuka_kokyaku_key_cd.Value = "集荷先コード"
        '
        'btnSyuka_kokyaku_key_cd
        '
        Me.btnSyuka_kokyaku_key_cd.Assembly = ""
        Me.btnSyuka_kokyaku_key_cd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSyuka_kokyaku_key_cd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSyuka_kokyaku_key_cd.GuideText = Nothing
        Me.btnSyuka_kokyaku_key_cd.Location = New System.Drawing.Point(113, 70)
        Me.btnSyuka_kokyaku_key_cd.Method = ""
        Me.btnSyuka_kokyaku_key_cd.Name = "btnSyuka_kokyaku_key_cd"
        Me.btnSyuka_kokyaku_key_cd.Parameter = ""
        Me.btnSyuka_kokyaku_key_cd.Size = New System.Drawing.Size(139, 22)
        Me.btnSyuka_kokyaku_key_cd.TabIndex = 87
        Me.btnSyuka_kokyaku_key_cd.Tag = "syuka_kokyaku_key_cd"
        Me.btnSyuka_kokyaku_key_cd.Text = "■保持する"
        Me.btnSyuka_kokyaku_key_cd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSyuka_kokyaku_key_cd.ToggledOffText = "■保持する"
        Me.btnSyuka_kokyaku_key_cd.ToggledOnText = "□保持しない"
        Me.btnSyuka_kokyaku_key_cd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSyuka_kokyaku_key_cd.UseVisualStyleBackColor = True
        Me.btnSyuka_kokyaku_key_cd.Value = Nothing
        '
        'lblSyuka_kokyaku_tel
        '
        Me.lblSyuka_kokyaku_tel.AutoSize = True
        Me.lblSyuka_kokyaku_tel.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyuka_kokyaku_tel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSyuka_kokyaku_tel.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSyuka_kokyaku_tel.GuideText = Nothing
        Me.lblSyuka_kokyaku_tel.Location = New System.Drawing.Point(10, 99)
        Me.lblSyuka_kokyaku_tel.Name = "lblSyuka_kokyaku_tel"
        Me.lblSyuka_kokyaku_tel.Size = New System.Drawing.Size(53, 12)
        Me.lblSyuka_kokyaku_tel.TabIndex = 88
        Me.lblSyuka_kokyaku_tel.Text = "電話番号"
        Me.lblSyuka_kokyaku_tel.Value = "電話番号"
        '
        'btnSyuka_kokyaku_tel
        '
        Me.btnSyuka_kokyaku_tel.Assembly = ""
        Me.btnSyuka_kokyaku_tel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSyuka_kokyaku_tel.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSyuka_kokyaku_tel.GuideText = Nothing
        Me.btnSyuka_kokyaku_tel.Location = New System.Drawing.Point(113, 94)
        Me.btnSyuka_kokyaku_tel.Method = ""
        Me.btnSyuka_kokyaku_tel.Name = "btnSyuka_kokyaku_tel"
        Me.btnSyuka_kokyaku_tel.Parameter = ""
        Me.btnSyuka_kokyaku_tel.Size = New System.Drawing.Size(139, 22)
        Me.btnSyuka_kokyaku_tel.TabIndex = 89
        Me.btnSyuka_kokyaku_tel.Tag = "syuka_kokyaku_tel"
        Me.btnSyuka_kokyaku_tel.Text = "■保持する"
        Me.btnSyuka_kokyaku_tel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSyuka_kokyaku_tel.ToggledOffText = "■保持する"
        Me.btnSyuka_kokyaku_tel.ToggledOnText = "□保持しない"
        Me.btnSyuka_kokyaku_tel.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSyuka_kokyaku_tel.UseVisualStyleBackColor = True
        Me.btnSyuka_kokyaku_tel.Value = Nothing
        '
        'btnSyuka_keisho_kbn
        '
        Me.btnSyuka_keisho_kbn.Assembly = ""
        Me.btnSyuka_keisho_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSyuka_keisho_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSyuka_keisho_kbn.GuideText = Nothing
        Me.btnSyuka_keisho_kbn.Location = New System.Drawing.Point(752, 166)
        Me.btnSyuka_keisho_kbn.Method = ""
        Me.btnSyuka_keisho_kbn.Name = "btnSyuka_keisho_kbn"
        Me.btnSyuka_keisho_kbn.Parameter = ""
        Me.btnSyuka_keisho_kbn.Size = New System.Drawing.Size(115, 22)
        Me.btnSyuka_keisho_kbn.TabIndex = 89
        Me.btnSyuka_keisho_kbn.Tag = "syuka_keisho_kbn"
        Me.btnSyuka_keisho_kbn.Text = "■保持する"
        Me.btnSyuka_keisho_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSyuka_keisho_kbn.ToggledOffText = "■保持する"
        Me.btnSyuka_keisho_kbn.ToggledOnText = "□保持しない"
        Me.btnSyuka_keisho_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSyuka_keisho_kbn.UseVisualStyleBackColor = True
        Me.btnSyuka_keisho_kbn.Value = Nothing
        '
        'btnSyuka_ymd
        '
        Me.btnSyuka_ymd.Assembly = ""
        Me.btnSyuka_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSyuka_ymd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSyuka_ymd.GuideText = Nothing
        Me.btnSyuka_ymd.Location = New System.Drawing.Point(113, 22)
        Me.btnSyuka_ymd.Method = ""
        Me.btnSyuka_ymd.Name = "btnSyuka_ymd"
        Me.btnSyuka_ymd.Parameter = ""
        Me.btnSyuka_ymd.Size = New System.Drawing.Size(147, 22)
        Me.btnSyuka_ymd.TabIndex = 91
        Me.btnSyuka_ymd.Tag = "syuka_ymd"
        Me.btnSyuka_ymd.Text = "■保持する"
        Me.btnSyuka_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSyuka_ymd.ToggledOffText = "■保持する"
        Me.btnSyuka_ymd.ToggledOnText = "□保持しない"
        Me.btnSyuka_ymd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSyuka_ymd.UseVisualStyleBackColor = True
        Me.btnSyuka_ymd.Value = Nothing
        '
        'lblSyuka_ymd
        '
        Me.lblSyuka_ymd.AutoSize = True
        Me.lblSyuka_ymd.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyuka_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSyuka_ymd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSyuka_ymd.GuideText = Nothing
        Me.lblSyuka_ymd.Location = New System.Drawing.Point(10, 27)
        Me.lblSyuka_ymd.Name = "lblSyuka_ymd"
        Me.lblSyuka_ymd.Size = New System.Drawing.Size(65, 12)
        Me.lblSyuka_ymd.TabIndex = 90
        Me.lblSyuka_ymd.Text = "集荷希望日"
        Me.lblSyuka_ymd.Value = "集荷希望日"
        '
        'ucl420107M30P01V01_Keep_12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "集荷先（R-PS連携）"
        Me.Controls.Add(Me.btnSyuka_ymd)
        Me.Controls.Add(Me.lblSyuka_ymd)
        Me.Controls.Add(Me.btnSyuka_keisho_kbn)
        Me.Controls.Add(Me.btnSyuka_kokyaku_tel)
        Me.Controls.Add(Me.lblSyuka_kokyaku_tel)
        Me.Controls.Add(Me.btnSyuka_kokyaku_key_cd)
        Me.Controls.Add(Me.lblSyuka_kokyaku_key_cd)
        Me.Controls.Add(Me.btnSyuka_kokyaku_nm)
        Me.Controls.Add(Me.lblSyuka_kokyaku_nm)
        Me.Controls.Add(Me.btnSyuka_kokyaku_adr)
        Me.Controls.Add(Me.lblSyuka_kokyaku_adr)
        Me.Controls.Add(Me.btnSyuka_kokyaku_zip)
        Me.Controls.Add(Me.lblSyuka_kokyaku_zip)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnSyuka_iraisaki_tensho_cd)
        Me.Controls.Add(Me.lblSyuka_iraisaki_tensho_cd)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_12"
        Me.Size = New System.Drawing.Size(992, 195)
        Me.Controls.SetChildIndex(Me.lblSyuka_iraisaki_tensho_cd, 0)
        Me.Controls.SetChildIndex(Me.btnSyuka_iraisaki_tensho_cd, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.lblSyuka_kokyaku_zip, 0)
        Me.Controls.SetChildIndex(Me.btnSyuka_kokyaku_zip, 0)
        Me.Controls.SetChildIndex(Me.lblSyuka_kokyaku_adr, 0)
        Me.Controls.SetChildIndex(Me.btnSyuka_kokyaku_adr, 0)
        Me.Controls.SetChildIndex(Me.lblSyuka_kokyaku_nm, 0)
        Me.Controls.SetChildIndex(Me.btnSyuka_kokyaku_nm, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.lblSyuka_kokyaku_key_cd, 0)
        Me.Controls.SetChildIndex(Me.btnSyuka_kokyaku_key_cd, 0)
        Me.Controls.SetChildIndex(Me.lblSyuka_kokyaku_tel, 0)
        Me.Controls.SetChildIndex(Me.btnSyuka_kokyaku_tel, 0)
        Me.Controls.SetChildIndex(Me.btnSyuka_keisho_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblSyuka_ymd, 0)
        Me.Controls.SetChildIndex(Me.btnSyuka_ymd, 0)
        CType(Me.lblSyuka_iraisaki_tensho_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSyuka_iraisaki_tensho_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyuka_kokyaku_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSyuka_kokyaku_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyuka_kokyaku_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSyuka_kokyaku_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyuka_kokyaku_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSyuka_kokyaku_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyuka_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSyuka_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyuka_kokyaku_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSyuka_kokyaku_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSyuka_keisho_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSyuka_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyuka_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSyuka_iraisaki_tensho_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnSyuka_iraisaki_tensho_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblSyuka_kokyaku_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnSyuka_kokyaku_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblSyuka_kokyaku_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnSyuka_kokyaku_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblSyuka_kokyaku_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnSyuka_kokyaku_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblSyuka_kokyaku_key_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnSyuka_kokyaku_key_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblSyuka_kokyaku_tel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnSyuka_kokyaku_tel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnSyuka_keisho_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnSyuka_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblSyuka_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx

End Class
