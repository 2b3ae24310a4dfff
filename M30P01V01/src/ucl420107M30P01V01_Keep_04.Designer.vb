<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_04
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTodoke_kokyaku_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTodoke_kokyaku_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTodoke_mail1_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTodoke_kokyaku_tel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTodoke_keisho_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTodoke_haitatsumail_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTodoke_saihaitatsumail_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTodoke_kyokudome_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTodoke_kyokudome_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTodoke_kokyaku_key_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTodoke_kokyaku_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.lblTodoke_kyokudome_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblTodoke_saihaitatsumail_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblTodoke_haitatsumail_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblTodoke_kyokudome_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblTodoke_mail1_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblTodoke_kokyaku_tel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblTodoke_kokyaku_key_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblTodoke_kokyaku_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblTodoke_kokyaku_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblTodoke_kokyaku_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblTodoke_kyokudomemail_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnTodoke_kyokudomemail_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kokyaku_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kokyaku_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_mail1_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kokyaku_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_keisho_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_haitatsumail_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_saihaitatsumail_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kyokudome_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kyokudome_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kokyaku_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kyokudome_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_saihaitatsumail_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_haitatsumail_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kyokudome_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_mail1_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kyokudomemail_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kyokudomemail_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(355, 26)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 124
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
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
        Me.btnTodoke_kokyaku_nm.TabIndex = 115
        Me.btnTodoke_kokyaku_nm.Tag = "todoke_kokyaku1_nm"
        Me.btnTodoke_kokyaku_nm.Text = "■保持する"
        Me.btnTodoke_kokyaku_nm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kokyaku_nm.ToggledOffText = "■保持する"
        Me.btnTodoke_kokyaku_nm.ToggledOnText = "□保持しない"
        Me.btnTodoke_kokyaku_nm.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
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
        Me.btnTodoke_kokyaku_adr.TabIndex = 116
        Me.btnTodoke_kokyaku_adr.Tag = "todoke_kokyaku_adr1"
        Me.btnTodoke_kokyaku_adr.Text = "■保持する"
        Me.btnTodoke_kokyaku_adr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kokyaku_adr.ToggledOffText = "■保持する"
        Me.btnTodoke_kokyaku_adr.ToggledOnText = "□保持しない"
        Me.btnTodoke_kokyaku_adr.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnTodoke_kokyaku_adr.UseVisualStyleBackColor = True
        Me.btnTodoke_kokyaku_adr.Value = Nothing
        '
        'btnTodoke_mail1_adr
        '
        Me.btnTodoke_mail1_adr.Assembly = ""
        Me.btnTodoke_mail1_adr.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_mail1_adr.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_mail1_adr.GuideText = Nothing
        Me.btnTodoke_mail1_adr.Location = New System.Drawing.Point(92, 204)
        Me.btnTodoke_mail1_adr.Method = ""
        Me.btnTodoke_mail1_adr.Name = "btnTodoke_mail1_adr"
        Me.btnTodoke_mail1_adr.Parameter = ""
        Me.btnTodoke_mail1_adr.Size = New System.Drawing.Size(261, 22)
        Me.btnTodoke_mail1_adr.TabIndex = 112
        Me.btnTodoke_mail1_adr.Tag = "todoke_mail1_adr"
        Me.btnTodoke_mail1_adr.Text = "■保持する"
        Me.btnTodoke_mail1_adr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_mail1_adr.ToggledOffText = "■保持する"
        Me.btnTodoke_mail1_adr.ToggledOnText = "□保持しない"
        Me.btnTodoke_mail1_adr.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnTodoke_mail1_adr.UseVisualStyleBackColor = True
        Me.btnTodoke_mail1_adr.Value = Nothing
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
        Me.btnTodoke_kokyaku_tel.TabIndex = 113
        Me.btnTodoke_kokyaku_tel.Tag = "todoke_kokyaku_tel"
        Me.btnTodoke_kokyaku_tel.Text = "■保持する"
        Me.btnTodoke_kokyaku_tel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kokyaku_tel.ToggledOffText = "■保持する"
        Me.btnTodoke_kokyaku_tel.ToggledOnText = "□保持しない"
        Me.btnTodoke_kokyaku_tel.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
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
        Me.btnTodoke_keisho_kbn.TabIndex = 121
        Me.btnTodoke_keisho_kbn.Tag = "todoke_keisho_kbn"
        Me.btnTodoke_keisho_kbn.Text = "■保持する"
        Me.btnTodoke_keisho_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_keisho_kbn.ToggledOffText = "■保持する"
        Me.btnTodoke_keisho_kbn.ToggledOnText = "□保持しない"
        Me.btnTodoke_keisho_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnTodoke_keisho_kbn.UseVisualStyleBackColor = True
        Me.btnTodoke_keisho_kbn.Value = Nothing
        '
        'btnTodoke_haitatsumail_kbn
        '
        Me.btnTodoke_haitatsumail_kbn.Assembly = ""
        Me.btnTodoke_haitatsumail_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_haitatsumail_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_haitatsumail_kbn.GuideText = Nothing
        Me.btnTodoke_haitatsumail_kbn.Location = New System.Drawing.Point(106, 272)
        Me.btnTodoke_haitatsumail_kbn.Method = ""
        Me.btnTodoke_haitatsumail_kbn.Name = "btnTodoke_haitatsumail_kbn"
        Me.btnTodoke_haitatsumail_kbn.Parameter = ""
        Me.btnTodoke_haitatsumail_kbn.Size = New System.Drawing.Size(125, 22)
        Me.btnTodoke_haitatsumail_kbn.TabIndex = 123
        Me.btnTodoke_haitatsumail_kbn.Tag = "todoke_haitatsumail_kbn"
        Me.btnTodoke_haitatsumail_kbn.Text = "■保持する"
        Me.btnTodoke_haitatsumail_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_haitatsumail_kbn.ToggledOffText = "■保持する"
        Me.btnTodoke_haitatsumail_kbn.ToggledOnText = "□保持しない"
        Me.btnTodoke_haitatsumail_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnTodoke_haitatsumail_kbn.UseVisualStyleBackColor = True
        Me.btnTodoke_haitatsumail_kbn.Value = Nothing
        '
        'btnTodoke_saihaitatsumail_kbn
        '
        Me.btnTodoke_saihaitatsumail_kbn.Assembly = ""
        Me.btnTodoke_saihaitatsumail_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_saihaitatsumail_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_saihaitatsumail_kbn.GuideText = Nothing
        Me.btnTodoke_saihaitatsumail_kbn.Location = New System.Drawing.Point(330, 272)
        Me.btnTodoke_saihaitatsumail_kbn.Method = ""
        Me.btnTodoke_saihaitatsumail_kbn.Name = "btnTodoke_saihaitatsumail_kbn"
        Me.btnTodoke_saihaitatsumail_kbn.Parameter = ""
        Me.btnTodoke_saihaitatsumail_kbn.Size = New System.Drawing.Size(127, 22)
        Me.btnTodoke_saihaitatsumail_kbn.TabIndex = 118
        Me.btnTodoke_saihaitatsumail_kbn.Tag = "todoke_saihaitatsumail_kbn"
        Me.btnTodoke_saihaitatsumail_kbn.Text = "■保持する"
        Me.btnTodoke_saihaitatsumail_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_saihaitatsumail_kbn.ToggledOffText = "■保持する"
        Me.btnTodoke_saihaitatsumail_kbn.ToggledOnText = "□保持しない"
        Me.btnTodoke_saihaitatsumail_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnTodoke_saihaitatsumail_kbn.UseVisualStyleBackColor = True
        Me.btnTodoke_saihaitatsumail_kbn.Value = Nothing
        '
        'btnTodoke_kyokudome_zip
        '
        Me.btnTodoke_kyokudome_zip.Assembly = ""
        Me.btnTodoke_kyokudome_zip.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_kyokudome_zip.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_kyokudome_zip.GuideText = Nothing
        Me.btnTodoke_kyokudome_zip.Location = New System.Drawing.Point(195, 227)
        Me.btnTodoke_kyokudome_zip.Method = ""
        Me.btnTodoke_kyokudome_zip.Name = "btnTodoke_kyokudome_zip"
        Me.btnTodoke_kyokudome_zip.Parameter = ""
        Me.btnTodoke_kyokudome_zip.Size = New System.Drawing.Size(87, 22)
        Me.btnTodoke_kyokudome_zip.TabIndex = 119
        Me.btnTodoke_kyokudome_zip.Tag = "todoke_kyokudome_zip"
        Me.btnTodoke_kyokudome_zip.Text = "■保持する"
        Me.btnTodoke_kyokudome_zip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kyokudome_zip.ToggledOffText = "■保持する"
        Me.btnTodoke_kyokudome_zip.ToggledOnText = "□保持しない"
        Me.btnTodoke_kyokudome_zip.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnTodoke_kyokudome_zip.UseVisualStyleBackColor = True
        Me.btnTodoke_kyokudome_zip.Value = Nothing
        '
        'btnTodoke_kyokudome_kbn
        '
        Me.btnTodoke_kyokudome_kbn.Assembly = ""
        Me.btnTodoke_kyokudome_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_kyokudome_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_kyokudome_kbn.GuideText = Nothing
        Me.btnTodoke_kyokudome_kbn.Location = New System.Drawing.Point(92, 227)
        Me.btnTodoke_kyokudome_kbn.Method = ""
        Me.btnTodoke_kyokudome_kbn.Name = "btnTodoke_kyokudome_kbn"
        Me.btnTodoke_kyokudome_kbn.Parameter = ""
        Me.btnTodoke_kyokudome_kbn.Size = New System.Drawing.Size(86, 22)
        Me.btnTodoke_kyokudome_kbn.TabIndex = 120
        Me.btnTodoke_kyokudome_kbn.Tag = "todoke_kyokudome_kbn"
        Me.btnTodoke_kyokudome_kbn.Text = "■保持する"
        Me.btnTodoke_kyokudome_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kyokudome_kbn.ToggledOffText = "■保持する"
        Me.btnTodoke_kyokudome_kbn.ToggledOnText = "□保持しない"
        Me.btnTodoke_kyokudome_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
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
        Me.btnTodoke_kokyaku_key_cd.TabIndex = 110
        Me.btnTodoke_kokyaku_key_cd.Tag = "todoke_kokyaku_key_cd"
        Me.btnTodoke_kokyaku_key_cd.Text = "■保持する"
        Me.btnTodoke_kokyaku_key_cd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kokyaku_key_cd.ToggledOffText = "■保持する"
        Me.btnTodoke_kokyaku_key_cd.ToggledOnText = "□保持しない"
        Me.btnTodoke_kokyaku_key_cd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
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
        Me.btnTodoke_kokyaku_zip.TabIndex = 111
        Me.btnTodoke_kokyaku_zip.Tag = "todoke_kokyaku_zip"
        Me.btnTodoke_kokyaku_zip.Text = "■保持する"
        Me.btnTodoke_kokyaku_zip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kokyaku_zip.ToggledOffText = "■保持する"
        Me.btnTodoke_kokyaku_zip.ToggledOnText = "□保持しない"
        Me.btnTodoke_kokyaku_zip.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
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
        Me.lblTodoke_kyokudome_kbn.Location = New System.Drawing.Point(11, 231)
        Me.lblTodoke_kyokudome_kbn.Name = "lblTodoke_kyokudome_kbn"
        Me.lblTodoke_kyokudome_kbn.Size = New System.Drawing.Size(39, 12)
        Me.lblTodoke_kyokudome_kbn.TabIndex = 109
        Me.lblTodoke_kyokudome_kbn.Text = "局留め"
        Me.lblTodoke_kyokudome_kbn.Value = "局留め"
        '
        'lblTodoke_saihaitatsumail_kbn
        '
        Me.lblTodoke_saihaitatsumail_kbn.AutoSize = True
        Me.lblTodoke_saihaitatsumail_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_saihaitatsumail_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_saihaitatsumail_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_saihaitatsumail_kbn.GuideText = Nothing
        Me.lblTodoke_saihaitatsumail_kbn.Location = New System.Drawing.Point(238, 275)
        Me.lblTodoke_saihaitatsumail_kbn.Name = "lblTodoke_saihaitatsumail_kbn"
        Me.lblTodoke_saihaitatsumail_kbn.Size = New System.Drawing.Size(90, 12)
        Me.lblTodoke_saihaitatsumail_kbn.TabIndex = 108
        Me.lblTodoke_saihaitatsumail_kbn.Text = "ご不在連絡メール"
        Me.lblTodoke_saihaitatsumail_kbn.Value = "ご不在連絡メール"
        '
        'lblTodoke_haitatsumail_kbn
        '
        Me.lblTodoke_haitatsumail_kbn.AutoSize = True
        Me.lblTodoke_haitatsumail_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_haitatsumail_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_haitatsumail_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_haitatsumail_kbn.GuideText = Nothing
        Me.lblTodoke_haitatsumail_kbn.Location = New System.Drawing.Point(11, 278)
        Me.lblTodoke_haitatsumail_kbn.Name = "lblTodoke_haitatsumail_kbn"
        Me.lblTodoke_haitatsumail_kbn.Size = New System.Drawing.Size(89, 12)
        Me.lblTodoke_haitatsumail_kbn.TabIndex = 107
        Me.lblTodoke_haitatsumail_kbn.Text = "お届け予定メール"
        Me.lblTodoke_haitatsumail_kbn.Value = "お届け予定メール"
        '
        'lblTodoke_kyokudome_zip
        '
        Me.lblTodoke_kyokudome_zip.AutoSize = True
        Me.lblTodoke_kyokudome_zip.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_kyokudome_zip.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_kyokudome_zip.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_kyokudome_zip.GuideText = Nothing
        Me.lblTodoke_kyokudome_zip.Location = New System.Drawing.Point(288, 231)
        Me.lblTodoke_kyokudome_zip.Name = "lblTodoke_kyokudome_zip"
        Me.lblTodoke_kyokudome_zip.Size = New System.Drawing.Size(41, 12)
        Me.lblTodoke_kyokudome_zip.TabIndex = 106
        Me.lblTodoke_kyokudome_zip.Text = "郵便局"
        Me.lblTodoke_kyokudome_zip.Value = "郵便局"
        Me.lblTodoke_kyokudome_zip.Visible = False
        '
        'lblTodoke_mail1_adr
        '
        Me.lblTodoke_mail1_adr.AutoSize = True
        Me.lblTodoke_mail1_adr.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_mail1_adr.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_mail1_adr.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_mail1_adr.GuideText = Nothing
        Me.lblTodoke_mail1_adr.Location = New System.Drawing.Point(11, 207)
        Me.lblTodoke_mail1_adr.Name = "lblTodoke_mail1_adr"
        Me.lblTodoke_mail1_adr.Size = New System.Drawing.Size(69, 12)
        Me.lblTodoke_mail1_adr.TabIndex = 104
        Me.lblTodoke_mail1_adr.Text = "メールアドレス"
        Me.lblTodoke_mail1_adr.Value = "メールアドレス"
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
        'lblTodoke_kyokudomemail_kbn
        '
        Me.lblTodoke_kyokudomemail_kbn.AutoSize = True
        Me.lblTodoke_kyokudomemail_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_kyokudomemail_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_kyokudomemail_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTodoke_kyokudomemail_kbn.GuideText = Nothing
        Me.lblTodoke_kyokudomemail_kbn.Location = New System.Drawing.Point(11, 256)
        Me.lblTodoke_kyokudomemail_kbn.Name = "lblTodoke_kyokudomemail_kbn"
        Me.lblTodoke_kyokudomemail_kbn.Size = New System.Drawing.Size(91, 12)
        Me.lblTodoke_kyokudomemail_kbn.TabIndex = 107
        Me.lblTodoke_kyokudomemail_kbn.Text = "郵便局留めメール"
        Me.lblTodoke_kyokudomemail_kbn.Value = "郵便局留めメール"
        '
        'btnTodoke_kyokudomemail_kbn
        '
        Me.btnTodoke_kyokudomemail_kbn.Assembly = ""
        Me.btnTodoke_kyokudomemail_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_kyokudomemail_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTodoke_kyokudomemail_kbn.GuideText = Nothing
        Me.btnTodoke_kyokudomemail_kbn.Location = New System.Drawing.Point(106, 250)
        Me.btnTodoke_kyokudomemail_kbn.Method = ""
        Me.btnTodoke_kyokudomemail_kbn.Name = "btnTodoke_kyokudomemail_kbn"
        Me.btnTodoke_kyokudomemail_kbn.Parameter = ""
        Me.btnTodoke_kyokudomemail_kbn.Size = New System.Drawing.Size(125, 22)
        Me.btnTodoke_kyokudomemail_kbn.TabIndex = 123
        Me.btnTodoke_kyokudomemail_kbn.Tag = "todoke_kyokudomemail_kbn"
        Me.btnTodoke_kyokudomemail_kbn.Text = "■保持する"
        Me.btnTodoke_kyokudomemail_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kyokudomemail_kbn.ToggledOffText = "■保持する"
        Me.btnTodoke_kyokudomemail_kbn.ToggledOnText = "□保持しない"
        Me.btnTodoke_kyokudomemail_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnTodoke_kyokudomemail_kbn.UseVisualStyleBackColor = True
        Me.btnTodoke_kyokudomemail_kbn.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "お届け先"
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnTodoke_kokyaku_nm)
        Me.Controls.Add(Me.btnTodoke_kokyaku_adr)
        Me.Controls.Add(Me.btnTodoke_mail1_adr)
        Me.Controls.Add(Me.btnTodoke_kokyaku_tel)
        Me.Controls.Add(Me.btnTodoke_keisho_kbn)
        Me.Controls.Add(Me.btnTodoke_haitatsumail_kbn)
        Me.Controls.Add(Me.btnTodoke_kyokudomemail_kbn)
        Me.Controls.Add(Me.btnTodoke_saihaitatsumail_kbn)
        Me.Controls.Add(Me.btnTodoke_kyokudome_zip)
        Me.Controls.Add(Me.btnTodoke_kyokudome_kbn)
        Me.Controls.Add(Me.btnTodoke_kokyaku_key_cd)
        Me.Controls.Add(Me.btnTodoke_kokyaku_zip)
        Me.Controls.Add(Me.lblTodoke_kyokudome_kbn)
        Me.Controls.Add(Me.lblTodoke_saihaitatsumail_kbn)
        Me.Controls.Add(Me.lblTodoke_haitatsumail_kbn)
        Me.Controls.Add(Me.lblTodoke_kyokudomemail_kbn)
        Me.Controls.Add(Me.lblTodoke_kyokudome_zip)
        Me.Controls.Add(Me.lblTodoke_mail1_adr)
        Me.Controls.Add(Me.lblTodoke_kokyaku_tel)
        Me.Controls.Add(Me.lblTodoke_kokyaku_key_cd)
        Me.Controls.Add(Me.lblTodoke_kokyaku_nm)
        Me.Controls.Add(Me.lblTodoke_kokyaku_adr)
        Me.Controls.Add(Me.lblTodoke_kokyaku_zip)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_04"
        Me.Parallel_ID = 1
        Me.Size = New System.Drawing.Size(493, 297)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_zip, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_adr, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_nm, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_key_cd, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_tel, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_mail1_adr, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kyokudome_zip, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kyokudomemail_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_haitatsumail_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_saihaitatsumail_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kyokudome_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kokyaku_zip, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kokyaku_key_cd, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kyokudome_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kyokudome_zip, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_saihaitatsumail_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kyokudomemail_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_haitatsumail_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_keisho_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kokyaku_tel, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_mail1_adr, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kokyaku_adr, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kokyaku_nm, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kokyaku_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kokyaku_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_mail1_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kokyaku_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_keisho_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_haitatsumail_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_saihaitatsumail_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kyokudome_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kyokudome_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kokyaku_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kyokudome_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_saihaitatsumail_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_haitatsumail_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kyokudome_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_mail1_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kyokudomemail_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kyokudomemail_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kokyaku_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kokyaku_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_mail1_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kokyaku_tel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_keisho_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_haitatsumail_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_saihaitatsumail_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kyokudome_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kyokudome_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kokyaku_key_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTodoke_kokyaku_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblTodoke_kyokudome_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_saihaitatsumail_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_haitatsumail_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kyokudome_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_mail1_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kokyaku_tel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kokyaku_key_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kokyaku_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kokyaku_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kokyaku_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodoke_kyokudomemail_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnTodoke_kyokudomemail_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton

End Class
