<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_04_01
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_04_01))
        Me.lblTodoke_kyokudome_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblTodoke_kyokudome_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblTodoke_kokyaku_tel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblTodoke_kokyaku_key_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblTodoke_kokyaku_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblTodoke_kokyaku_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblTodoke_kokyaku_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.cmbTodoke_keisho_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.chkTodoke_kyokudome_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.txtTodoke_kokyaku_key_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.txtTodoke_kokyaku_tel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.lblTodoke_kyokudome = New System.Windows.Forms.Label
        Me.btnTodoke_kokyaku = New System.Windows.Forms.Button
        Me.txtTodoke_kyokudome_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.btnAdrToZip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnTodoke_kokyaku_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnZipToAdr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtTodoke_kokyaku_adr2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.txtTodoke_kokyaku_adr3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.txtTodoke_kokyaku_adr1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtTodoke_kokyaku2_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.txtTodoke_kokyaku1_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnSearch = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnRireki = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.txtTodoke_kokyaku_zip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.MaskedEditText
        Me.lblTodoke_mail1_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.txtTodoke_mail1_adr = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        CType(Me.lblTodoke_kyokudome_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kyokudome_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_kokyaku_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodoke_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodoke_kokyaku_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodoke_kyokudome_zip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAdrToZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_kokyaku_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnZipToAdr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.txtTodoke_kokyaku_adr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodoke_kokyaku_adr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodoke_kokyaku_adr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.txtTodoke_kokyaku2_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodoke_kokyaku1_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRireki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodoke_mail1_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodoke_mail1_adr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTodoke_kyokudome_zip
        '
        Me.lblTodoke_kyokudome_zip.AutoSize = True
        Me.lblTodoke_kyokudome_zip.BackColor = System.Drawing.Color.LightGray
        Me.lblTodoke_kyokudome_zip.CommandControls = CType(resources.GetObject("lblTodoke_kyokudome_zip.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTodoke_kyokudome_zip.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.lblTodoke_kyokudome_zip.GuideText = Nothing
        Me.lblTodoke_kyokudome_zip.IsTemplateEnable = False
        Me.lblTodoke_kyokudome_zip.Location = New System.Drawing.Point(245, 231)
        Me.lblTodoke_kyokudome_zip.Name = "lblTodoke_kyokudome_zip"
        Me.lblTodoke_kyokudome_zip.Size = New System.Drawing.Size(41, 12)
        Me.lblTodoke_kyokudome_zip.TabIndex = 135
        Me.lblTodoke_kyokudome_zip.Tag = "todoke_kyokudome_zip"
        Me.lblTodoke_kyokudome_zip.Text = "郵便局"
        Me.lblTodoke_kyokudome_zip.Value = "郵便局"
        Me.lblTodoke_kyokudome_zip.Visible = False
        '
        'lblTodoke_kyokudome_kbn
        '
        Me.lblTodoke_kyokudome_kbn.AutoSize = True
        Me.lblTodoke_kyokudome_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblTodoke_kyokudome_kbn.CommandControls = CType(resources.GetObject("lblTodoke_kyokudome_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTodoke_kyokudome_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.lblTodoke_kyokudome_kbn.GuideText = Nothing
        Me.lblTodoke_kyokudome_kbn.IsTemplateEnable = False
        Me.lblTodoke_kyokudome_kbn.Location = New System.Drawing.Point(11, 231)
        Me.lblTodoke_kyokudome_kbn.Name = "lblTodoke_kyokudome_kbn"
        Me.lblTodoke_kyokudome_kbn.Size = New System.Drawing.Size(39, 12)
        Me.lblTodoke_kyokudome_kbn.TabIndex = 133
        Me.lblTodoke_kyokudome_kbn.Tag = "todoke_kyokudome_kbn"
        Me.lblTodoke_kyokudome_kbn.Text = "局留め"
        Me.lblTodoke_kyokudome_kbn.Value = "局留め"
        '
        'lblTodoke_kokyaku_tel
        '
        Me.lblTodoke_kokyaku_tel.AutoSize = True
        Me.lblTodoke_kokyaku_tel.BackColor = System.Drawing.Color.LightGray
        Me.lblTodoke_kokyaku_tel.CommandControls = CType(resources.GetObject("lblTodoke_kokyaku_tel.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTodoke_kokyaku_tel.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.lblTodoke_kokyaku_tel.GuideText = Nothing
        Me.lblTodoke_kokyaku_tel.IsTemplateEnable = False
        Me.lblTodoke_kokyaku_tel.Location = New System.Drawing.Point(11, 53)
        Me.lblTodoke_kokyaku_tel.Name = "lblTodoke_kokyaku_tel"
        Me.lblTodoke_kokyaku_tel.Size = New System.Drawing.Size(53, 12)
        Me.lblTodoke_kokyaku_tel.TabIndex = 131
        Me.lblTodoke_kokyaku_tel.Tag = "todoke_kokyaku_tel"
        Me.lblTodoke_kokyaku_tel.Text = "電話番号"
        Me.lblTodoke_kokyaku_tel.Value = "電話番号"
        '
        'lblTodoke_kokyaku_key_cd
        '
        Me.lblTodoke_kokyaku_key_cd.AutoSize = True
        Me.lblTodoke_kokyaku_key_cd.BackColor = System.Drawing.Color.LightGray
        Me.lblTodoke_kokyaku_key_cd.CommandControls = CType(resources.GetObject("lblTodoke_kokyaku_key_cd.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTodoke_kokyaku_key_cd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.lblTodoke_kokyaku_key_cd.GuideText = Nothing
        Me.lblTodoke_kokyaku_key_cd.IsTemplateEnable = False
        Me.lblTodoke_kokyaku_key_cd.Location = New System.Drawing.Point(11, 29)
        Me.lblTodoke_kokyaku_key_cd.Name = "lblTodoke_kokyaku_key_cd"
        Me.lblTodoke_kokyaku_key_cd.Size = New System.Drawing.Size(76, 12)
        Me.lblTodoke_kokyaku_key_cd.TabIndex = 130
        Me.lblTodoke_kokyaku_key_cd.Tag = "todoke_kokyaku_key_cd"
        Me.lblTodoke_kokyaku_key_cd.Text = "お届け先コード"
        Me.lblTodoke_kokyaku_key_cd.Value = "お届け先コード"
        '
        'lblTodoke_kokyaku_nm
        '
        Me.lblTodoke_kokyaku_nm.AutoSize = True
        Me.lblTodoke_kokyaku_nm.BackColor = System.Drawing.Color.LightGray
        Me.lblTodoke_kokyaku_nm.CommandControls = CType(resources.GetObject("lblTodoke_kokyaku_nm.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTodoke_kokyaku_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.lblTodoke_kokyaku_nm.GuideText = Nothing
        Me.lblTodoke_kokyaku_nm.IsTemplateEnable = False
        Me.lblTodoke_kokyaku_nm.Location = New System.Drawing.Point(11, 164)
        Me.lblTodoke_kokyaku_nm.Name = "lblTodoke_kokyaku_nm"
        Me.lblTodoke_kokyaku_nm.Size = New System.Drawing.Size(61, 12)
        Me.lblTodoke_kokyaku_nm.TabIndex = 129
        Me.lblTodoke_kokyaku_nm.Tag = "todoke_kokyaku1_nm"
        Me.lblTodoke_kokyaku_nm.Text = "お届け先名"
        Me.lblTodoke_kokyaku_nm.Value = "お届け先名"
        '
        'lblTodoke_kokyaku_adr
        '
        Me.lblTodoke_kokyaku_adr.AutoSize = True
        Me.lblTodoke_kokyaku_adr.BackColor = System.Drawing.Color.LightGray
        Me.lblTodoke_kokyaku_adr.CommandControls = CType(resources.GetObject("lblTodoke_kokyaku_adr.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTodoke_kokyaku_adr.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.lblTodoke_kokyaku_adr.GuideText = Nothing
        Me.lblTodoke_kokyaku_adr.IsTemplateEnable = False
        Me.lblTodoke_kokyaku_adr.Location = New System.Drawing.Point(11, 95)
        Me.lblTodoke_kokyaku_adr.Name = "lblTodoke_kokyaku_adr"
        Me.lblTodoke_kokyaku_adr.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTodoke_kokyaku_adr.Size = New System.Drawing.Size(29, 12)
        Me.lblTodoke_kokyaku_adr.TabIndex = 128
        Me.lblTodoke_kokyaku_adr.Tag = "todoke_kokyaku_adr1"
        Me.lblTodoke_kokyaku_adr.Text = "住所"
        Me.lblTodoke_kokyaku_adr.Value = "住所"
        '
        'lblTodoke_kokyaku_zip
        '
        Me.lblTodoke_kokyaku_zip.AutoSize = True
        Me.lblTodoke_kokyaku_zip.BackColor = System.Drawing.Color.LightGray
        Me.lblTodoke_kokyaku_zip.CommandControls = CType(resources.GetObject("lblTodoke_kokyaku_zip.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTodoke_kokyaku_zip.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.lblTodoke_kokyaku_zip.GuideText = Nothing
        Me.lblTodoke_kokyaku_zip.IsTemplateEnable = False
        Me.lblTodoke_kokyaku_zip.Location = New System.Drawing.Point(11, 76)
        Me.lblTodoke_kokyaku_zip.Name = "lblTodoke_kokyaku_zip"
        Me.lblTodoke_kokyaku_zip.Size = New System.Drawing.Size(53, 12)
        Me.lblTodoke_kokyaku_zip.TabIndex = 127
        Me.lblTodoke_kokyaku_zip.Tag = "todoke_kokyaku_zip"
        Me.lblTodoke_kokyaku_zip.Text = "郵便番号"
        Me.lblTodoke_kokyaku_zip.Value = "郵便番号"
        '
        'cmbTodoke_keisho_kbn
        '
        Me.cmbTodoke_keisho_kbn.BackColor = System.Drawing.Color.White
        Me.cmbTodoke_keisho_kbn.BgColor = System.Drawing.Color.White
        Me.cmbTodoke_keisho_kbn.CanCustomilze = True
        Me.cmbTodoke_keisho_kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTodoke_keisho_kbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbTodoke_keisho_kbn.FormattingEnabled = True
        Me.cmbTodoke_keisho_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.cmbTodoke_keisho_kbn.GuideText = Nothing
        Me.cmbTodoke_keisho_kbn.IsRequired = False
        Me.cmbTodoke_keisho_kbn.KBN_NAME = "敬称区分"
        Me.cmbTodoke_keisho_kbn.Location = New System.Drawing.Point(363, 179)
        Me.cmbTodoke_keisho_kbn.Name = "cmbTodoke_keisho_kbn"
        Me.cmbTodoke_keisho_kbn.Size = New System.Drawing.Size(89, 20)
        Me.cmbTodoke_keisho_kbn.TabIndex = 14
        Me.cmbTodoke_keisho_kbn.Value = ""
        '
        'chkTodoke_kyokudome_kbn
        '
        Me.chkTodoke_kyokudome_kbn.AutoSize = True
        Me.chkTodoke_kyokudome_kbn.CanCustomilze = True
        Me.chkTodoke_kyokudome_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.chkTodoke_kyokudome_kbn.GuideText = Nothing
        Me.chkTodoke_kyokudome_kbn.Location = New System.Drawing.Point(58, 231)
        Me.chkTodoke_kyokudome_kbn.Name = "chkTodoke_kyokudome_kbn"
        Me.chkTodoke_kyokudome_kbn.Size = New System.Drawing.Size(15, 14)
        Me.chkTodoke_kyokudome_kbn.TabIndex = 16
        Me.chkTodoke_kyokudome_kbn.UseVisualStyleBackColor = True
        Me.chkTodoke_kyokudome_kbn.Value = False
        '
        'txtTodoke_kokyaku_key_cd
        '
        Me.txtTodoke_kokyaku_key_cd.AllowSpace = False
        Me.txtTodoke_kokyaku_key_cd.BackColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku_key_cd.BgColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku_key_cd.CanCustomilze = True
        Me.txtTodoke_kokyaku_key_cd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodoke_kokyaku_key_cd.Format = Nothing
        Me.txtTodoke_kokyaku_key_cd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.txtTodoke_kokyaku_key_cd.GuideText = Nothing
        Me.txtTodoke_kokyaku_key_cd.HighLightText = True
        Me.txtTodoke_kokyaku_key_cd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTodoke_kokyaku_key_cd.IsRequired = False
        Me.txtTodoke_kokyaku_key_cd.LinkLabelControl = Nothing
        Me.txtTodoke_kokyaku_key_cd.Location = New System.Drawing.Point(92, 26)
        Me.txtTodoke_kokyaku_key_cd.MaxLength = 15
        Me.txtTodoke_kokyaku_key_cd.Name = "txtTodoke_kokyaku_key_cd"
        Me.txtTodoke_kokyaku_key_cd.Size = New System.Drawing.Size(136, 19)
        Me.txtTodoke_kokyaku_key_cd.TabIndex = 1
        Me.txtTodoke_kokyaku_key_cd.Value = ""
        '
        'txtTodoke_kokyaku_tel
        '
        Me.txtTodoke_kokyaku_tel.AllowSpace = False
        Me.txtTodoke_kokyaku_tel.BackColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku_tel.BgColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku_tel.CanCustomilze = True
        Me.txtTodoke_kokyaku_tel.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodoke_kokyaku_tel.Format = Nothing
        Me.txtTodoke_kokyaku_tel.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.txtTodoke_kokyaku_tel.GuideText = Nothing
        Me.txtTodoke_kokyaku_tel.HighLightText = True
        Me.txtTodoke_kokyaku_tel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTodoke_kokyaku_tel.IsRequired = False
        Me.txtTodoke_kokyaku_tel.LinkLabelControl = Nothing
        Me.txtTodoke_kokyaku_tel.Location = New System.Drawing.Point(92, 50)
        Me.txtTodoke_kokyaku_tel.MaxLength = 20
        Me.txtTodoke_kokyaku_tel.Name = "txtTodoke_kokyaku_tel"
        Me.txtTodoke_kokyaku_tel.Size = New System.Drawing.Size(136, 19)
        Me.txtTodoke_kokyaku_tel.TabIndex = 3
        Me.txtTodoke_kokyaku_tel.Tag = "Tel"
        Me.txtTodoke_kokyaku_tel.Value = ""
        '
        'lblTodoke_kyokudome
        '
        Me.lblTodoke_kyokudome.Location = New System.Drawing.Point(357, 210)
        Me.lblTodoke_kyokudome.Name = "lblTodoke_kyokudome"
        Me.lblTodoke_kyokudome.Size = New System.Drawing.Size(133, 15)
        Me.lblTodoke_kyokudome.TabIndex = 122
        '
        'btnTodoke_kokyaku
        '
        Me.btnTodoke_kokyaku.Location = New System.Drawing.Point(232, 24)
        Me.btnTodoke_kokyaku.Name = "btnTodoke_kokyaku"
        Me.btnTodoke_kokyaku.Size = New System.Drawing.Size(102, 23)
        Me.btnTodoke_kokyaku.TabIndex = 2
        Me.btnTodoke_kokyaku.Text = "顧客データ参照"
        Me.btnTodoke_kokyaku.UseVisualStyleBackColor = True
        '
        'txtTodoke_kyokudome_zip
        '
        Me.txtTodoke_kyokudome_zip.AllowSpace = False
        Me.txtTodoke_kyokudome_zip.BackColor = System.Drawing.Color.White
        Me.txtTodoke_kyokudome_zip.BgColor = System.Drawing.Color.White
        Me.txtTodoke_kyokudome_zip.CanCustomilze = True
        Me.txtTodoke_kyokudome_zip.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodoke_kyokudome_zip.Format = Nothing
        Me.txtTodoke_kyokudome_zip.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.txtTodoke_kyokudome_zip.GuideText = Nothing
        Me.txtTodoke_kyokudome_zip.HighLightText = True
        Me.txtTodoke_kyokudome_zip.IsRequired = False
        Me.txtTodoke_kyokudome_zip.LinkLabelControl = Nothing
        Me.txtTodoke_kyokudome_zip.Location = New System.Drawing.Point(92, 228)
        Me.txtTodoke_kyokudome_zip.MaxLength = 60
        Me.txtTodoke_kyokudome_zip.Name = "txtTodoke_kyokudome_zip"
        Me.txtTodoke_kyokudome_zip.Size = New System.Drawing.Size(147, 19)
        Me.txtTodoke_kyokudome_zip.TabIndex = 17
        Me.txtTodoke_kyokudome_zip.Tag = ""
        Me.txtTodoke_kyokudome_zip.Value = ""
        '
        'btnAdrToZip
        '
        Me.btnAdrToZip.Assembly = ""
        Me.btnAdrToZip.CanCustomilze = True
        Me.btnAdrToZip.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.btnAdrToZip.GuideText = Nothing
        Me.btnAdrToZip.Location = New System.Drawing.Point(231, 71)
        Me.btnAdrToZip.Method = ""
        Me.btnAdrToZip.Name = "btnAdrToZip"
        Me.btnAdrToZip.Parameter = ""
        Me.btnAdrToZip.Size = New System.Drawing.Size(66, 23)
        Me.btnAdrToZip.TabIndex = 6
        Me.btnAdrToZip.Text = "住所→〒"
        Me.btnAdrToZip.UseVisualStyleBackColor = True
        Me.btnAdrToZip.Value = Nothing
        '
        'btnTodoke_kokyaku_adr
        '
        Me.btnTodoke_kokyaku_adr.Assembly = ""
        Me.btnTodoke_kokyaku_adr.CanCustomilze = True
        Me.btnTodoke_kokyaku_adr.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.btnTodoke_kokyaku_adr.GuideText = Nothing
        Me.btnTodoke_kokyaku_adr.Location = New System.Drawing.Point(299, 71)
        Me.btnTodoke_kokyaku_adr.Method = ""
        Me.btnTodoke_kokyaku_adr.Name = "btnTodoke_kokyaku_adr"
        Me.btnTodoke_kokyaku_adr.Parameter = ""
        Me.btnTodoke_kokyaku_adr.Size = New System.Drawing.Size(66, 23)
        Me.btnTodoke_kokyaku_adr.TabIndex = 7
        Me.btnTodoke_kokyaku_adr.Text = "住所選択"
        Me.btnTodoke_kokyaku_adr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_kokyaku_adr.UseVisualStyleBackColor = True
        Me.btnTodoke_kokyaku_adr.Value = Nothing
        '
        'btnZipToAdr
        '
        Me.btnZipToAdr.Assembly = ""
        Me.btnZipToAdr.CanCustomilze = True
        Me.btnZipToAdr.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.btnZipToAdr.GuideText = Nothing
        Me.btnZipToAdr.Location = New System.Drawing.Point(163, 71)
        Me.btnZipToAdr.Method = ""
        Me.btnZipToAdr.Name = "btnZipToAdr"
        Me.btnZipToAdr.Parameter = ""
        Me.btnZipToAdr.Size = New System.Drawing.Size(66, 23)
        Me.btnZipToAdr.TabIndex = 5
        Me.btnZipToAdr.Text = "〒→住所"
        Me.btnZipToAdr.UseVisualStyleBackColor = True
        Me.btnZipToAdr.Value = Nothing
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.txtTodoke_kokyaku_adr2)
        Me.Panel2.Controls.Add(Me.txtTodoke_kokyaku_adr3)
        Me.Panel2.Controls.Add(Me.txtTodoke_kokyaku_adr1)
        Me.Panel2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Panel2.Location = New System.Drawing.Point(92, 95)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(261, 57)
        Me.Panel2.TabIndex = 9
        '
        'txtTodoke_kokyaku_adr2
        '
        Me.txtTodoke_kokyaku_adr2.AllowSpace = False
        Me.txtTodoke_kokyaku_adr2.BackColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku_adr2.BgColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku_adr2.CanCustomilze = True
        Me.txtTodoke_kokyaku_adr2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodoke_kokyaku_adr2.Format = Nothing
        Me.txtTodoke_kokyaku_adr2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.txtTodoke_kokyaku_adr2.GuideText = Nothing
        Me.txtTodoke_kokyaku_adr2.HighLightText = True
        Me.txtTodoke_kokyaku_adr2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTodoke_kokyaku_adr2.IsRequired = False
        Me.txtTodoke_kokyaku_adr2.LinkLabelControl = Nothing
        Me.txtTodoke_kokyaku_adr2.Location = New System.Drawing.Point(-1, 17)
        Me.txtTodoke_kokyaku_adr2.MaxLength = 50
        Me.txtTodoke_kokyaku_adr2.Name = "txtTodoke_kokyaku_adr2"
        Me.txtTodoke_kokyaku_adr2.Size = New System.Drawing.Size(259, 19)
        Me.txtTodoke_kokyaku_adr2.TabIndex = 10
        Me.txtTodoke_kokyaku_adr2.Value = ""
        '
        'txtTodoke_kokyaku_adr3
        '
        Me.txtTodoke_kokyaku_adr3.AllowSpace = False
        Me.txtTodoke_kokyaku_adr3.BackColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku_adr3.BgColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku_adr3.CanCustomilze = True
        Me.txtTodoke_kokyaku_adr3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodoke_kokyaku_adr3.Format = Nothing
        Me.txtTodoke_kokyaku_adr3.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.txtTodoke_kokyaku_adr3.GuideText = Nothing
        Me.txtTodoke_kokyaku_adr3.HighLightText = True
        Me.txtTodoke_kokyaku_adr3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTodoke_kokyaku_adr3.IsRequired = False
        Me.txtTodoke_kokyaku_adr3.LinkLabelControl = Nothing
        Me.txtTodoke_kokyaku_adr3.Location = New System.Drawing.Point(-1, 35)
        Me.txtTodoke_kokyaku_adr3.MaxLength = 50
        Me.txtTodoke_kokyaku_adr3.Name = "txtTodoke_kokyaku_adr3"
        Me.txtTodoke_kokyaku_adr3.Size = New System.Drawing.Size(259, 19)
        Me.txtTodoke_kokyaku_adr3.TabIndex = 11
        Me.txtTodoke_kokyaku_adr3.Value = ""
        '
        'txtTodoke_kokyaku_adr1
        '
        Me.txtTodoke_kokyaku_adr1.AllowSpace = False
        Me.txtTodoke_kokyaku_adr1.BackColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku_adr1.BgColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku_adr1.CanCustomilze = True
        Me.txtTodoke_kokyaku_adr1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodoke_kokyaku_adr1.Format = Nothing
        Me.txtTodoke_kokyaku_adr1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.txtTodoke_kokyaku_adr1.GuideText = Nothing
        Me.txtTodoke_kokyaku_adr1.HighLightText = True
        Me.txtTodoke_kokyaku_adr1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTodoke_kokyaku_adr1.IsRequired = False
        Me.txtTodoke_kokyaku_adr1.LinkLabelControl = Nothing
        Me.txtTodoke_kokyaku_adr1.Location = New System.Drawing.Point(-1, -1)
        Me.txtTodoke_kokyaku_adr1.MaxLength = 50
        Me.txtTodoke_kokyaku_adr1.Name = "txtTodoke_kokyaku_adr1"
        Me.txtTodoke_kokyaku_adr1.Size = New System.Drawing.Size(259, 19)
        Me.txtTodoke_kokyaku_adr1.TabIndex = 9
        Me.txtTodoke_kokyaku_adr1.Value = ""
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.txtTodoke_kokyaku2_nm)
        Me.Panel4.Controls.Add(Me.txtTodoke_kokyaku1_nm)
        Me.Panel4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Panel4.Location = New System.Drawing.Point(92, 159)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(261, 39)
        Me.Panel4.TabIndex = 10
        '
        'txtTodoke_kokyaku2_nm
        '
        Me.txtTodoke_kokyaku2_nm.AllowSpace = False
        Me.txtTodoke_kokyaku2_nm.BackColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku2_nm.BgColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku2_nm.CanCustomilze = True
        Me.txtTodoke_kokyaku2_nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodoke_kokyaku2_nm.Format = Nothing
        Me.txtTodoke_kokyaku2_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.txtTodoke_kokyaku2_nm.GuideText = Nothing
        Me.txtTodoke_kokyaku2_nm.HighLightText = True
        Me.txtTodoke_kokyaku2_nm.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTodoke_kokyaku2_nm.IsRequired = False
        Me.txtTodoke_kokyaku2_nm.LinkLabelControl = Nothing
        Me.txtTodoke_kokyaku2_nm.Location = New System.Drawing.Point(-1, 17)
        Me.txtTodoke_kokyaku2_nm.MaxLength = 50
        Me.txtTodoke_kokyaku2_nm.Name = "txtTodoke_kokyaku2_nm"
        Me.txtTodoke_kokyaku2_nm.Size = New System.Drawing.Size(259, 19)
        Me.txtTodoke_kokyaku2_nm.TabIndex = 13
        Me.txtTodoke_kokyaku2_nm.Value = ""
        '
        'txtTodoke_kokyaku1_nm
        '
        Me.txtTodoke_kokyaku1_nm.AllowSpace = False
        Me.txtTodoke_kokyaku1_nm.BackColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku1_nm.BgColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku1_nm.CanCustomilze = True
        Me.txtTodoke_kokyaku1_nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodoke_kokyaku1_nm.Format = Nothing
        Me.txtTodoke_kokyaku1_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.txtTodoke_kokyaku1_nm.GuideText = Nothing
        Me.txtTodoke_kokyaku1_nm.HighLightText = True
        Me.txtTodoke_kokyaku1_nm.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTodoke_kokyaku1_nm.IsRequired = False
        Me.txtTodoke_kokyaku1_nm.LinkLabelControl = Nothing
        Me.txtTodoke_kokyaku1_nm.Location = New System.Drawing.Point(-1, -1)
        Me.txtTodoke_kokyaku1_nm.MaxLength = 50
        Me.txtTodoke_kokyaku1_nm.Name = "txtTodoke_kokyaku1_nm"
        Me.txtTodoke_kokyaku1_nm.Size = New System.Drawing.Size(259, 19)
        Me.txtTodoke_kokyaku1_nm.TabIndex = 12
        Me.txtTodoke_kokyaku1_nm.Value = ""
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(340, 231)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(44, 12)
        Me.LinkLabel1.TabIndex = 19
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "HP参照"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(384, 210)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 15)
        Me.Label1.TabIndex = 145
        '
        'btnSearch
        '
        Me.btnSearch.Assembly = ""
        Me.btnSearch.CanCustomilze = True
        Me.btnSearch.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.btnSearch.GuideText = Nothing
        Me.btnSearch.Location = New System.Drawing.Point(291, 226)
        Me.btnSearch.Method = ""
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Parameter = ""
        Me.btnSearch.Size = New System.Drawing.Size(43, 23)
        Me.btnSearch.TabIndex = 18
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = True
        Me.btnSearch.Value = Nothing
        '
        'btnRireki
        '
        Me.btnRireki.Assembly = ""
        Me.btnRireki.CanCustomilze = True
        Me.btnRireki.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.btnRireki.GuideText = Nothing
        Me.btnRireki.Location = New System.Drawing.Point(416, 71)
        Me.btnRireki.Method = ""
        Me.btnRireki.Name = "btnRireki"
        Me.btnRireki.Parameter = ""
        Me.btnRireki.Size = New System.Drawing.Size(66, 23)
        Me.btnRireki.TabIndex = 8
        Me.btnRireki.Text = "履歴検索"
        Me.btnRireki.UseVisualStyleBackColor = True
        Me.btnRireki.Value = Nothing
        '
        'txtTodoke_kokyaku_zip
        '
        Me.txtTodoke_kokyaku_zip.BackColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku_zip.BgColor = System.Drawing.Color.White
        Me.txtTodoke_kokyaku_zip.CanCustomilze = True
        Me.txtTodoke_kokyaku_zip.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodoke_kokyaku_zip.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.txtTodoke_kokyaku_zip.GuideText = Nothing
        Me.txtTodoke_kokyaku_zip.HighLightText = True
        Me.txtTodoke_kokyaku_zip.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTodoke_kokyaku_zip.IsRequired = False
        Me.txtTodoke_kokyaku_zip.Location = New System.Drawing.Point(92, 73)
        Me.txtTodoke_kokyaku_zip.Mask = "000-0000"
        Me.txtTodoke_kokyaku_zip.Name = "txtTodoke_kokyaku_zip"
        Me.txtTodoke_kokyaku_zip.Size = New System.Drawing.Size(68, 19)
        Me.txtTodoke_kokyaku_zip.TabIndex = 4
        Me.txtTodoke_kokyaku_zip.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.txtTodoke_kokyaku_zip.Value = "___-____"
        '
        'lblTodoke_mail1_adr
        '
        Me.lblTodoke_mail1_adr.AutoSize = True
        Me.lblTodoke_mail1_adr.BackColor = System.Drawing.Color.LightGray
        Me.lblTodoke_mail1_adr.CommandControls = CType(resources.GetObject("lblTodoke_mail1_adr.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTodoke_mail1_adr.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.lblTodoke_mail1_adr.GuideText = Nothing
        Me.lblTodoke_mail1_adr.IsTemplateEnable = False
        Me.lblTodoke_mail1_adr.Location = New System.Drawing.Point(11, 207)
        Me.lblTodoke_mail1_adr.Name = "lblTodoke_mail1_adr"
        Me.lblTodoke_mail1_adr.Size = New System.Drawing.Size(69, 12)
        Me.lblTodoke_mail1_adr.TabIndex = 148
        Me.lblTodoke_mail1_adr.Tag = "todoke_mail1_adr"
        Me.lblTodoke_mail1_adr.Text = "メールアドレス"
        Me.lblTodoke_mail1_adr.Value = "メールアドレス"
        '
        'txtTodoke_mail1_adr
        '
        Me.txtTodoke_mail1_adr.AllowSpace = False
        Me.txtTodoke_mail1_adr.BackColor = System.Drawing.Color.White
        Me.txtTodoke_mail1_adr.BgColor = System.Drawing.Color.White
        Me.txtTodoke_mail1_adr.CanCustomilze = True
        Me.txtTodoke_mail1_adr.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodoke_mail1_adr.Format = Nothing
        Me.txtTodoke_mail1_adr.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Manual
        Me.txtTodoke_mail1_adr.GuideText = Nothing
        Me.txtTodoke_mail1_adr.HighLightText = True
        Me.txtTodoke_mail1_adr.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTodoke_mail1_adr.IsRequired = False
        Me.txtTodoke_mail1_adr.LinkLabelControl = Nothing
        Me.txtTodoke_mail1_adr.Location = New System.Drawing.Point(92, 204)
        Me.txtTodoke_mail1_adr.MaxLength = 100
        Me.txtTodoke_mail1_adr.Name = "txtTodoke_mail1_adr"
        Me.txtTodoke_mail1_adr.Size = New System.Drawing.Size(261, 19)
        Me.txtTodoke_mail1_adr.TabIndex = 15
        Me.txtTodoke_mail1_adr.Tag = "Aa9S"
        Me.txtTodoke_mail1_adr.Value = ""
        '
        'ucl420107M30P01V01_Value_04_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "お届け先"
        Me.Controls.Add(Me.lblTodoke_mail1_adr)
        Me.Controls.Add(Me.txtTodoke_mail1_adr)
        Me.Controls.Add(Me.txtTodoke_kokyaku_zip)
        Me.Controls.Add(Me.btnRireki)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnAdrToZip)
        Me.Controls.Add(Me.btnTodoke_kokyaku_adr)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnZipToAdr)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.lblTodoke_kyokudome_kbn)
        Me.Controls.Add(Me.lblTodoke_kokyaku_tel)
        Me.Controls.Add(Me.lblTodoke_kokyaku_key_cd)
        Me.Controls.Add(Me.lblTodoke_kyokudome_zip)
        Me.Controls.Add(Me.lblTodoke_kokyaku_nm)
        Me.Controls.Add(Me.lblTodoke_kokyaku_adr)
        Me.Controls.Add(Me.lblTodoke_kokyaku_zip)
        Me.Controls.Add(Me.cmbTodoke_keisho_kbn)
        Me.Controls.Add(Me.chkTodoke_kyokudome_kbn)
        Me.Controls.Add(Me.txtTodoke_kokyaku_key_cd)
        Me.Controls.Add(Me.txtTodoke_kokyaku_tel)
        Me.Controls.Add(Me.btnTodoke_kokyaku)
        Me.Controls.Add(Me.lblTodoke_kyokudome)
        Me.Controls.Add(Me.txtTodoke_kyokudome_zip)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_04_01"
        Me.Parallel_ID = 1
        Me.Size = New System.Drawing.Size(493, 277)
        Me.Tag = "grp_todoke"
        Me.Controls.SetChildIndex(Me.txtTodoke_kyokudome_zip, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kyokudome, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kokyaku, 0)
        Me.Controls.SetChildIndex(Me.txtTodoke_kokyaku_tel, 0)
        Me.Controls.SetChildIndex(Me.txtTodoke_kokyaku_key_cd, 0)
        Me.Controls.SetChildIndex(Me.chkTodoke_kyokudome_kbn, 0)
        Me.Controls.SetChildIndex(Me.cmbTodoke_keisho_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_zip, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_adr, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_nm, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kyokudome_zip, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_key_cd, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kokyaku_tel, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_kyokudome_kbn, 0)
        Me.Controls.SetChildIndex(Me.Panel4, 0)
        Me.Controls.SetChildIndex(Me.btnZipToAdr, 0)
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_kokyaku_adr, 0)
        Me.Controls.SetChildIndex(Me.btnAdrToZip, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnSearch, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.LinkLabel1, 0)
        Me.Controls.SetChildIndex(Me.btnRireki, 0)
        Me.Controls.SetChildIndex(Me.txtTodoke_kokyaku_zip, 0)
        Me.Controls.SetChildIndex(Me.txtTodoke_mail1_adr, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_mail1_adr, 0)
        CType(Me.lblTodoke_kyokudome_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kyokudome_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_kokyaku_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodoke_kokyaku_key_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodoke_kokyaku_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodoke_kyokudome_zip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAdrToZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_kokyaku_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnZipToAdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.txtTodoke_kokyaku_adr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodoke_kokyaku_adr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodoke_kokyaku_adr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.txtTodoke_kokyaku2_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodoke_kokyaku1_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRireki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodoke_mail1_adr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodoke_mail1_adr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTodoke_kyokudome_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kyokudome_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kokyaku_tel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kokyaku_key_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kokyaku_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kokyaku_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kokyaku_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents cmbTodoke_keisho_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents chkTodoke_kyokudome_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents txtTodoke_kokyaku_key_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtTodoke_kokyaku_tel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblTodoke_kyokudome As System.Windows.Forms.Label
    Friend WithEvents btnTodoke_kokyaku As System.Windows.Forms.Button
    Friend WithEvents txtTodoke_kyokudome_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents btnAdrToZip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnTodoke_kokyaku_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnZipToAdr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtTodoke_kokyaku_adr2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtTodoke_kokyaku_adr3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtTodoke_kokyaku_adr1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtTodoke_kokyaku2_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtTodoke_kokyaku1_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSearch As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnRireki As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents txtTodoke_kokyaku_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.MaskedEditText
    Friend WithEvents lblTodoke_mail1_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtTodoke_mail1_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText

End Class
