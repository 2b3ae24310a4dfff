<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_08_02
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライトします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_08_02))
        Me.lblHaitatsushitei_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.LabelEx2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.chkHaitatsushitei_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.txtHaitatsushitei_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
        Me.lblHaitatsushitei_zon_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblHaitatsushitei_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.cmbHaitatsushitei_zon_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.btnHaitatsushitei_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.CmbAddService = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.lblAddService = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.cmbShiteibasyo_Chime = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.cmbShiteibasyo_Kibou2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.cmbShiteibasyo_Kibou1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.lblShiteibasyo_chime = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblShiteibasyo_Kibou2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblShiteibasyo_Kibou1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblShiteibasyo_Flg = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.chkShiteibasyo_Flg = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        CType(Me.lblHaitatsushitei_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaitatsushitei_zon_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAddService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiteibasyo_chime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiteibasyo_Kibou2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiteibasyo_Kibou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiteibasyo_Flg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHaitatsushitei_sbt
        '
        Me.lblHaitatsushitei_sbt.AutoSize = True
        Me.lblHaitatsushitei_sbt.BackColor = System.Drawing.Color.LightGray
        Me.lblHaitatsushitei_sbt.CommandControls = CType(resources.GetObject("lblHaitatsushitei_sbt.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblHaitatsushitei_sbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblHaitatsushitei_sbt.GuideText = Nothing
        Me.lblHaitatsushitei_sbt.IsTemplateEnable = False
        Me.lblHaitatsushitei_sbt.Location = New System.Drawing.Point(34, 23)
        Me.lblHaitatsushitei_sbt.Name = "lblHaitatsushitei_sbt"
        Me.lblHaitatsushitei_sbt.Size = New System.Drawing.Size(29, 12)
        Me.lblHaitatsushitei_sbt.TabIndex = 61
        Me.lblHaitatsushitei_sbt.Tag = "haitatsushitei_sbt"
        Me.lblHaitatsushitei_sbt.Text = "速達"
        Me.lblHaitatsushitei_sbt.Value = "速達"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx2.GuideText = Nothing
        Me.LabelEx2.Location = New System.Drawing.Point(360, 23)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(41, 12)
        Me.LabelEx2.TabIndex = 64
        Me.LabelEx2.Text = " / / 時"
        Me.LabelEx2.Value = " / / 時"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(280, 23)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(77, 12)
        Me.LabelEx1.TabIndex = 63
        Me.LabelEx1.Text = "送達可能日時"
        Me.LabelEx1.Value = "送達可能日時"
        '
        'chkHaitatsushitei_sbt
        '
        Me.chkHaitatsushitei_sbt.AutoSize = True
        Me.chkHaitatsushitei_sbt.CanCustomilze = True
        Me.chkHaitatsushitei_sbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.chkHaitatsushitei_sbt.GuideText = Nothing
        Me.chkHaitatsushitei_sbt.Location = New System.Drawing.Point(12, 23)
        Me.chkHaitatsushitei_sbt.Name = "chkHaitatsushitei_sbt"
        Me.chkHaitatsushitei_sbt.Size = New System.Drawing.Size(15, 14)
        Me.chkHaitatsushitei_sbt.TabIndex = 1
        Me.chkHaitatsushitei_sbt.UseVisualStyleBackColor = True
        Me.chkHaitatsushitei_sbt.Value = False
        '
        'txtHaitatsushitei_ymd
        '
        Me.txtHaitatsushitei_ymd.BackColor = System.Drawing.Color.White
        Me.txtHaitatsushitei_ymd.BgColor = System.Drawing.Color.White
        Me.txtHaitatsushitei_ymd.CanCustomilze = True
        Me.txtHaitatsushitei_ymd.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.DateFormat
        Me.txtHaitatsushitei_ymd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaitatsushitei_ymd.Format = Nothing
        Me.txtHaitatsushitei_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtHaitatsushitei_ymd.GuideText = Nothing
        Me.txtHaitatsushitei_ymd.HighLightText = True
        Me.txtHaitatsushitei_ymd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHaitatsushitei_ymd.IsRequired = False
        Me.txtHaitatsushitei_ymd.LinkLabelControl = Nothing
        Me.txtHaitatsushitei_ymd.Location = New System.Drawing.Point(90, 45)
        Me.txtHaitatsushitei_ymd.MaxLength = 8
        Me.txtHaitatsushitei_ymd.Name = "txtHaitatsushitei_ymd"
        Me.txtHaitatsushitei_ymd.Size = New System.Drawing.Size(71, 19)
        Me.txtHaitatsushitei_ymd.TabIndex = 3
        Me.txtHaitatsushitei_ymd.Value = ""
        '
        'lblHaitatsushitei_zon_kbn
        '
        Me.lblHaitatsushitei_zon_kbn.AutoSize = True
        Me.lblHaitatsushitei_zon_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblHaitatsushitei_zon_kbn.CommandControls = CType(resources.GetObject("lblHaitatsushitei_zon_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblHaitatsushitei_zon_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblHaitatsushitei_zon_kbn.GuideText = Nothing
        Me.lblHaitatsushitei_zon_kbn.IsTemplateEnable = False
        Me.lblHaitatsushitei_zon_kbn.Location = New System.Drawing.Point(280, 48)
        Me.lblHaitatsushitei_zon_kbn.Name = "lblHaitatsushitei_zon_kbn"
        Me.lblHaitatsushitei_zon_kbn.Size = New System.Drawing.Size(65, 12)
        Me.lblHaitatsushitei_zon_kbn.TabIndex = 75
        Me.lblHaitatsushitei_zon_kbn.Tag = "haitatsushitei_zon_kbn"
        Me.lblHaitatsushitei_zon_kbn.Text = "配達時間帯"
        Me.lblHaitatsushitei_zon_kbn.Value = "配達時間帯"
        '
        'lblHaitatsushitei_ymd
        '
        Me.lblHaitatsushitei_ymd.AutoSize = True
        Me.lblHaitatsushitei_ymd.BackColor = System.Drawing.Color.LightGray
        Me.lblHaitatsushitei_ymd.CommandControls = CType(resources.GetObject("lblHaitatsushitei_ymd.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblHaitatsushitei_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblHaitatsushitei_ymd.GuideText = Nothing
        Me.lblHaitatsushitei_ymd.IsTemplateEnable = False
        Me.lblHaitatsushitei_ymd.Location = New System.Drawing.Point(11, 48)
        Me.lblHaitatsushitei_ymd.Name = "lblHaitatsushitei_ymd"
        Me.lblHaitatsushitei_ymd.Size = New System.Drawing.Size(65, 12)
        Me.lblHaitatsushitei_ymd.TabIndex = 74
        Me.lblHaitatsushitei_ymd.Tag = "haitatsushitei_ymd"
        Me.lblHaitatsushitei_ymd.Text = "配達希望日"
        Me.lblHaitatsushitei_ymd.Value = "配達希望日"
        '
        'cmbHaitatsushitei_zon_kbn
        '
        Me.cmbHaitatsushitei_zon_kbn.BackColor = System.Drawing.Color.White
        Me.cmbHaitatsushitei_zon_kbn.BgColor = System.Drawing.Color.White
        Me.cmbHaitatsushitei_zon_kbn.CanCustomilze = True
        Me.cmbHaitatsushitei_zon_kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHaitatsushitei_zon_kbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbHaitatsushitei_zon_kbn.FormattingEnabled = True
        Me.cmbHaitatsushitei_zon_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.cmbHaitatsushitei_zon_kbn.GuideText = Nothing
        Me.cmbHaitatsushitei_zon_kbn.IsRequired = False
        Me.cmbHaitatsushitei_zon_kbn.KBN_NAME = "配達時間帯区分（郵便）"
        Me.cmbHaitatsushitei_zon_kbn.Location = New System.Drawing.Point(374, 44)
        Me.cmbHaitatsushitei_zon_kbn.Name = "cmbHaitatsushitei_zon_kbn"
        Me.cmbHaitatsushitei_zon_kbn.Size = New System.Drawing.Size(106, 20)
        Me.cmbHaitatsushitei_zon_kbn.TabIndex = 5
        Me.cmbHaitatsushitei_zon_kbn.Value = ""
        '
        'btnHaitatsushitei_ymd
        '
        Me.btnHaitatsushitei_ymd.Assembly = ""
        Me.btnHaitatsushitei_ymd.CanCustomilze = True
        Me.btnHaitatsushitei_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnHaitatsushitei_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnHaitatsushitei_ymd.GuideText = Nothing
        Me.btnHaitatsushitei_ymd.Location = New System.Drawing.Point(167, 44)
        Me.btnHaitatsushitei_ymd.Method = ""
        Me.btnHaitatsushitei_ymd.Name = "btnHaitatsushitei_ymd"
        Me.btnHaitatsushitei_ymd.Parameter = ""
        Me.btnHaitatsushitei_ymd.Size = New System.Drawing.Size(22, 22)
        Me.btnHaitatsushitei_ymd.TabIndex = 4
        Me.btnHaitatsushitei_ymd.TabStop = False
        Me.btnHaitatsushitei_ymd.Text = "▼"
        Me.btnHaitatsushitei_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHaitatsushitei_ymd.UseVisualStyleBackColor = True
        Me.btnHaitatsushitei_ymd.Value = Nothing
        '
        'CmbAddService
        '
        Me.CmbAddService.BackColor = System.Drawing.Color.White
        Me.CmbAddService.BgColor = System.Drawing.Color.White
        Me.CmbAddService.CanCustomilze = True
        Me.CmbAddService.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAddService.FocusColor = System.Drawing.Color.LightBlue
        Me.CmbAddService.FormattingEnabled = True
        Me.CmbAddService.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.CmbAddService.GuideText = Nothing
        Me.CmbAddService.IsRequired = False
        Me.CmbAddService.KBN_NAME = "速達・配達日指定種別"
        Me.CmbAddService.Location = New System.Drawing.Point(148, 20)
        Me.CmbAddService.Name = "CmbAddService"
        Me.CmbAddService.Size = New System.Drawing.Size(127, 20)
        Me.CmbAddService.TabIndex = 2
        Me.CmbAddService.Value = ""
        '
        'lblAddService
        '
        Me.lblAddService.AutoSize = True
        Me.lblAddService.BackColor = System.Drawing.Color.LightGray
        Me.lblAddService.CommandControls = CType(resources.GetObject("lblAddService.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblAddService.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblAddService.GuideText = Nothing
        Me.lblAddService.IsTemplateEnable = False
        Me.lblAddService.Location = New System.Drawing.Point(76, 23)
        Me.lblAddService.Name = "lblAddService"
        Me.lblAddService.Size = New System.Drawing.Size(66, 12)
        Me.lblAddService.TabIndex = 80
        Me.lblAddService.Tag = "haitatsushitei_sbt"
        Me.lblAddService.Text = "付加サービス"
        Me.lblAddService.Value = "付加サービス"
        '
        'cmbShiteibasyo_Chime
        '
        Me.cmbShiteibasyo_Chime.BackColor = System.Drawing.Color.White
        Me.cmbShiteibasyo_Chime.BgColor = System.Drawing.Color.White
        Me.cmbShiteibasyo_Chime.CanCustomilze = True
        Me.cmbShiteibasyo_Chime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShiteibasyo_Chime.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbShiteibasyo_Chime.FormattingEnabled = True
        Me.cmbShiteibasyo_Chime.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.cmbShiteibasyo_Chime.GuideText = Nothing
        Me.cmbShiteibasyo_Chime.IsRequired = False
        Me.cmbShiteibasyo_Chime.KBN_NAME = "配達時間帯区分（郵便）"
        Me.cmbShiteibasyo_Chime.Location = New System.Drawing.Point(427, 69)
        Me.cmbShiteibasyo_Chime.Name = "cmbShiteibasyo_Chime"
        Me.cmbShiteibasyo_Chime.Size = New System.Drawing.Size(53, 20)
        Me.cmbShiteibasyo_Chime.TabIndex = 111
        Me.cmbShiteibasyo_Chime.Value = ""
        '
        'cmbShiteibasyo_Kibou2
        '
        Me.cmbShiteibasyo_Kibou2.BackColor = System.Drawing.Color.White
        Me.cmbShiteibasyo_Kibou2.BgColor = System.Drawing.Color.White
        Me.cmbShiteibasyo_Kibou2.CanCustomilze = True
        Me.cmbShiteibasyo_Kibou2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShiteibasyo_Kibou2.DropDownWidth = 150
        Me.cmbShiteibasyo_Kibou2.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbShiteibasyo_Kibou2.FormattingEnabled = True
        Me.cmbShiteibasyo_Kibou2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.cmbShiteibasyo_Kibou2.GuideText = Nothing
        Me.cmbShiteibasyo_Kibou2.IsRequired = False
        Me.cmbShiteibasyo_Kibou2.KBN_NAME = "配達時間帯区分（郵便）"
        Me.cmbShiteibasyo_Kibou2.Location = New System.Drawing.Point(288, 69)
        Me.cmbShiteibasyo_Kibou2.Name = "cmbShiteibasyo_Kibou2"
        Me.cmbShiteibasyo_Kibou2.Size = New System.Drawing.Size(83, 20)
        Me.cmbShiteibasyo_Kibou2.TabIndex = 110
        Me.cmbShiteibasyo_Kibou2.Value = ""
        '
        'cmbShiteibasyo_Kibou1
        '
        Me.cmbShiteibasyo_Kibou1.BackColor = System.Drawing.Color.White
        Me.cmbShiteibasyo_Kibou1.BgColor = System.Drawing.Color.White
        Me.cmbShiteibasyo_Kibou1.CanCustomilze = True
        Me.cmbShiteibasyo_Kibou1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShiteibasyo_Kibou1.DropDownWidth = 150
        Me.cmbShiteibasyo_Kibou1.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbShiteibasyo_Kibou1.FormattingEnabled = True
        Me.cmbShiteibasyo_Kibou1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.cmbShiteibasyo_Kibou1.GuideText = Nothing
        Me.cmbShiteibasyo_Kibou1.IsRequired = False
        Me.cmbShiteibasyo_Kibou1.KBN_NAME = "配達時間帯区分（郵便）"
        Me.cmbShiteibasyo_Kibou1.Location = New System.Drawing.Point(143, 69)
        Me.cmbShiteibasyo_Kibou1.Name = "cmbShiteibasyo_Kibou1"
        Me.cmbShiteibasyo_Kibou1.Size = New System.Drawing.Size(83, 20)
        Me.cmbShiteibasyo_Kibou1.TabIndex = 109
        Me.cmbShiteibasyo_Kibou1.Value = ""
        '
        'lblShiteibasyo_chime
        '
        Me.lblShiteibasyo_chime.AutoSize = True
        Me.lblShiteibasyo_chime.BackColor = System.Drawing.Color.LightGray
        Me.lblShiteibasyo_chime.CommandControls = CType(resources.GetObject("lblShiteibasyo_chime.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblShiteibasyo_chime.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShiteibasyo_chime.GuideText = Nothing
        Me.lblShiteibasyo_chime.IsTemplateEnable = False
        Me.lblShiteibasyo_chime.Location = New System.Drawing.Point(380, 72)
        Me.lblShiteibasyo_chime.Name = "lblShiteibasyo_chime"
        Me.lblShiteibasyo_chime.Size = New System.Drawing.Size(41, 12)
        Me.lblShiteibasyo_chime.TabIndex = 108
        Me.lblShiteibasyo_chime.Tag = "cvs_tenpo_cd"
        Me.lblShiteibasyo_chime.Text = "チャイム"
        Me.lblShiteibasyo_chime.Value = "チャイム"
        '
        'lblShiteibasyo_Kibou2
        '
        Me.lblShiteibasyo_Kibou2.AutoSize = True
        Me.lblShiteibasyo_Kibou2.BackColor = System.Drawing.Color.LightGray
        Me.lblShiteibasyo_Kibou2.CommandControls = CType(resources.GetObject("lblShiteibasyo_Kibou2.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblShiteibasyo_Kibou2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShiteibasyo_Kibou2.GuideText = Nothing
        Me.lblShiteibasyo_Kibou2.IsTemplateEnable = False
        Me.lblShiteibasyo_Kibou2.Location = New System.Drawing.Point(235, 72)
        Me.lblShiteibasyo_Kibou2.Name = "lblShiteibasyo_Kibou2"
        Me.lblShiteibasyo_Kibou2.Size = New System.Drawing.Size(47, 12)
        Me.lblShiteibasyo_Kibou2.TabIndex = 107
        Me.lblShiteibasyo_Kibou2.Tag = "cvs_cvs_cd"
        Me.lblShiteibasyo_Kibou2.Text = "第2希望"
        Me.lblShiteibasyo_Kibou2.Value = "第2希望"
        '
        'lblShiteibasyo_Kibou1
        '
        Me.lblShiteibasyo_Kibou1.AutoSize = True
        Me.lblShiteibasyo_Kibou1.BackColor = System.Drawing.Color.LightGray
        Me.lblShiteibasyo_Kibou1.CommandControls = CType(resources.GetObject("lblShiteibasyo_Kibou1.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblShiteibasyo_Kibou1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShiteibasyo_Kibou1.GuideText = Nothing
        Me.lblShiteibasyo_Kibou1.IsTemplateEnable = False
        Me.lblShiteibasyo_Kibou1.Location = New System.Drawing.Point(90, 72)
        Me.lblShiteibasyo_Kibou1.Name = "lblShiteibasyo_Kibou1"
        Me.lblShiteibasyo_Kibou1.Size = New System.Drawing.Size(47, 12)
        Me.lblShiteibasyo_Kibou1.TabIndex = 106
        Me.lblShiteibasyo_Kibou1.Tag = "cvs_gyosya_cd"
        Me.lblShiteibasyo_Kibou1.Text = "第1希望"
        Me.lblShiteibasyo_Kibou1.Value = "第1希望"
        '
        'lblShiteibasyo_Flg
        '
        Me.lblShiteibasyo_Flg.AutoSize = True
        Me.lblShiteibasyo_Flg.BackColor = System.Drawing.Color.LightGray
        Me.lblShiteibasyo_Flg.CommandControls = CType(resources.GetObject("lblShiteibasyo_Flg.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblShiteibasyo_Flg.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShiteibasyo_Flg.GuideText = Nothing
        Me.lblShiteibasyo_Flg.IsTemplateEnable = False
        Me.lblShiteibasyo_Flg.Location = New System.Drawing.Point(26, 72)
        Me.lblShiteibasyo_Flg.Name = "lblShiteibasyo_Flg"
        Me.lblShiteibasyo_Flg.Size = New System.Drawing.Size(53, 12)
        Me.lblShiteibasyo_Flg.TabIndex = 105
        Me.lblShiteibasyo_Flg.Tag = "cvs_hanbetsu_cd"
        Me.lblShiteibasyo_Flg.Text = "指定場所"
        Me.lblShiteibasyo_Flg.Value = "指定場所"
        '
        'chkShiteibasyo_Flg
        '
        Me.chkShiteibasyo_Flg.AutoSize = True
        Me.chkShiteibasyo_Flg.CanCustomilze = True
        Me.chkShiteibasyo_Flg.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.chkShiteibasyo_Flg.GuideText = Nothing
        Me.chkShiteibasyo_Flg.Location = New System.Drawing.Point(12, 72)
        Me.chkShiteibasyo_Flg.Name = "chkShiteibasyo_Flg"
        Me.chkShiteibasyo_Flg.Size = New System.Drawing.Size(15, 14)
        Me.chkShiteibasyo_Flg.TabIndex = 104
        Me.chkShiteibasyo_Flg.UseVisualStyleBackColor = True
        Me.chkShiteibasyo_Flg.Value = False
        '
        'ucl420107M30P01V01_Value_08_02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "速達／配達指定"
        Me.Controls.Add(Me.cmbShiteibasyo_Chime)
        Me.Controls.Add(Me.cmbShiteibasyo_Kibou2)
        Me.Controls.Add(Me.cmbShiteibasyo_Kibou1)
        Me.Controls.Add(Me.lblShiteibasyo_chime)
        Me.Controls.Add(Me.lblShiteibasyo_Kibou2)
        Me.Controls.Add(Me.lblShiteibasyo_Kibou1)
        Me.Controls.Add(Me.lblShiteibasyo_Flg)
        Me.Controls.Add(Me.chkShiteibasyo_Flg)
        Me.Controls.Add(Me.lblAddService)
        Me.Controls.Add(Me.CmbAddService)
        Me.Controls.Add(Me.txtHaitatsushitei_ymd)
        Me.Controls.Add(Me.lblHaitatsushitei_zon_kbn)
        Me.Controls.Add(Me.lblHaitatsushitei_ymd)
        Me.Controls.Add(Me.cmbHaitatsushitei_zon_kbn)
        Me.Controls.Add(Me.btnHaitatsushitei_ymd)
        Me.Controls.Add(Me.chkHaitatsushitei_sbt)
        Me.Controls.Add(Me.LabelEx2)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.lblHaitatsushitei_sbt)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_08_02"
        Me.Size = New System.Drawing.Size(496, 94)
        Me.Tag = "grp_haitatsushitei"
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.lblHaitatsushitei_sbt, 0)
        Me.Controls.SetChildIndex(Me.LabelEx1, 0)
        Me.Controls.SetChildIndex(Me.LabelEx2, 0)
        Me.Controls.SetChildIndex(Me.chkHaitatsushitei_sbt, 0)
        Me.Controls.SetChildIndex(Me.btnHaitatsushitei_ymd, 0)
        Me.Controls.SetChildIndex(Me.cmbHaitatsushitei_zon_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblHaitatsushitei_ymd, 0)
        Me.Controls.SetChildIndex(Me.lblHaitatsushitei_zon_kbn, 0)
        Me.Controls.SetChildIndex(Me.txtHaitatsushitei_ymd, 0)
        Me.Controls.SetChildIndex(Me.CmbAddService, 0)
        Me.Controls.SetChildIndex(Me.lblAddService, 0)
        Me.Controls.SetChildIndex(Me.chkShiteibasyo_Flg, 0)
        Me.Controls.SetChildIndex(Me.lblShiteibasyo_Flg, 0)
        Me.Controls.SetChildIndex(Me.lblShiteibasyo_Kibou1, 0)
        Me.Controls.SetChildIndex(Me.lblShiteibasyo_Kibou2, 0)
        Me.Controls.SetChildIndex(Me.lblShiteibasyo_chime, 0)
        Me.Controls.SetChildIndex(Me.cmbShiteibasyo_Kibou1, 0)
        Me.Controls.SetChildIndex(Me.cmbShiteibasyo_Kibou2, 0)
        Me.Controls.SetChildIndex(Me.cmbShiteibasyo_Chime, 0)
        CType(Me.lblHaitatsushitei_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaitatsushitei_zon_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAddService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiteibasyo_chime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiteibasyo_Kibou2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiteibasyo_Kibou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiteibasyo_Flg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHaitatsushitei_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents LabelEx2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents chkHaitatsushitei_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents txtHaitatsushitei_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
    Friend WithEvents lblHaitatsushitei_zon_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblHaitatsushitei_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents cmbHaitatsushitei_zon_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents btnHaitatsushitei_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents CmbAddService As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents lblAddService As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents cmbShiteibasyo_Chime As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents cmbShiteibasyo_Kibou2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents cmbShiteibasyo_Kibou1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents lblShiteibasyo_chime As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblShiteibasyo_Kibou2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblShiteibasyo_Kibou1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblShiteibasyo_Flg As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents chkShiteibasyo_Flg As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx

End Class
