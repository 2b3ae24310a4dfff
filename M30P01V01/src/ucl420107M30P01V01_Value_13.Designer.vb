<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_13
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    'アンインストールがコンポーネントの一覧をクリーンアップするために
    'Dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_13))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rdoKukoriyo_kbn1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoKukoriyo_kbn0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.lblKuko_delvrydaynumutlmapIds = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.cmbKuko_delvrydaynumutlmapIds = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.txtRiyobin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.lblRiyobin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblLeisure_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.cmbLeisure_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.lblPlay_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblPlay_hh = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.txtClub_honsu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.lblClub_honsu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblFukurosyuka_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblKukoriyo_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.btnFukurosyuka_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.txtFukurosyuka_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
        Me.txtPlay_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
        Me.btnPlay_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.cmbPlay_hh = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.Panel1.SuspendLayout()
        CType(Me.lblKuko_delvrydaynumutlmapIds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiyobin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiyobin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLeisure_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPlay_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPlay_hh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClub_honsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblClub_honsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFukurosyuka_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKukoriyo_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFukurosyuka_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukurosyuka_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlay_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPlay_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rdoKukoriyo_kbn1)
        Me.Panel1.Controls.Add(Me.rdoKukoriyo_kbn0)
        Me.Panel1.Location = New System.Drawing.Point(90, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(118, 20)
        Me.Panel1.TabIndex = 1
        '
        'rdoKukoriyo_kbn1
        '
        Me.rdoKukoriyo_kbn1.AutoSize = True
        Me.rdoKukoriyo_kbn1.CanCustomilze = True
        Me.rdoKukoriyo_kbn1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.rdoKukoriyo_kbn1.GuideText = Nothing
        Me.rdoKukoriyo_kbn1.Location = New System.Drawing.Point(71, 2)
        Me.rdoKukoriyo_kbn1.Name = "rdoKukoriyo_kbn1"
        Me.rdoKukoriyo_kbn1.Size = New System.Drawing.Size(41, 16)
        Me.rdoKukoriyo_kbn1.TabIndex = 2
        Me.rdoKukoriyo_kbn1.Text = "あり"
        Me.rdoKukoriyo_kbn1.UseVisualStyleBackColor = True
        Me.rdoKukoriyo_kbn1.Value = CType(False, Object)
        '
        'rdoKukoriyo_kbn0
        '
        Me.rdoKukoriyo_kbn0.AutoSize = True
        Me.rdoKukoriyo_kbn0.CanCustomilze = True
        Me.rdoKukoriyo_kbn0.Checked = True
        Me.rdoKukoriyo_kbn0.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.rdoKukoriyo_kbn0.GuideText = Nothing
        Me.rdoKukoriyo_kbn0.Location = New System.Drawing.Point(11, 2)
        Me.rdoKukoriyo_kbn0.Name = "rdoKukoriyo_kbn0"
        Me.rdoKukoriyo_kbn0.Size = New System.Drawing.Size(42, 16)
        Me.rdoKukoriyo_kbn0.TabIndex = 1
        Me.rdoKukoriyo_kbn0.TabStop = True
        Me.rdoKukoriyo_kbn0.Tag = "default"
        Me.rdoKukoriyo_kbn0.Text = "なし"
        Me.rdoKukoriyo_kbn0.UseVisualStyleBackColor = True
        Me.rdoKukoriyo_kbn0.Value = CType(True, Object)
        '
        'lblKuko_delvrydaynumutlmapIds
        '
        Me.lblKuko_delvrydaynumutlmapIds.AutoSize = True
        Me.lblKuko_delvrydaynumutlmapIds.BackColor = System.Drawing.Color.LightGray
        Me.lblKuko_delvrydaynumutlmapIds.CommandControls = CType(resources.GetObject("lblKuko_delvrydaynumutlmapIds.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblKuko_delvrydaynumutlmapIds.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.lblKuko_delvrydaynumutlmapIds.GuideText = Nothing
        Me.lblKuko_delvrydaynumutlmapIds.IsTemplateEnable = False
        Me.lblKuko_delvrydaynumutlmapIds.Location = New System.Drawing.Point(221, 26)
        Me.lblKuko_delvrydaynumutlmapIds.Name = "lblKuko_delvrydaynumutlmapIds"
        Me.lblKuko_delvrydaynumutlmapIds.Size = New System.Drawing.Size(92, 12)
        Me.lblKuko_delvrydaynumutlmapIds.TabIndex = 77
        Me.lblKuko_delvrydaynumutlmapIds.Tag = "kuko_delvrydaynumutlmapIds"
        Me.lblKuko_delvrydaynumutlmapIds.Text = "空港・カウンター名"
        Me.lblKuko_delvrydaynumutlmapIds.Value = "空港・カウンター名"
        '
        'cmbKuko_delvrydaynumutlmapIds
        '
        Me.cmbKuko_delvrydaynumutlmapIds.BackColor = System.Drawing.Color.White
        Me.cmbKuko_delvrydaynumutlmapIds.BgColor = System.Drawing.Color.White
        Me.cmbKuko_delvrydaynumutlmapIds.CanCustomilze = True
        Me.cmbKuko_delvrydaynumutlmapIds.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKuko_delvrydaynumutlmapIds.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbKuko_delvrydaynumutlmapIds.FormattingEnabled = True
        Me.cmbKuko_delvrydaynumutlmapIds.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.cmbKuko_delvrydaynumutlmapIds.GuideText = Nothing
        Me.cmbKuko_delvrydaynumutlmapIds.IsRequired = False
        Me.cmbKuko_delvrydaynumutlmapIds.KBN_NAME = "空港名"
        Me.cmbKuko_delvrydaynumutlmapIds.Location = New System.Drawing.Point(319, 22)
        Me.cmbKuko_delvrydaynumutlmapIds.Name = "cmbKuko_delvrydaynumutlmapIds"
        Me.cmbKuko_delvrydaynumutlmapIds.Size = New System.Drawing.Size(461, 20)
        Me.cmbKuko_delvrydaynumutlmapIds.TabIndex = 2
        Me.cmbKuko_delvrydaynumutlmapIds.Value = ""
        '
        'txtRiyobin_nm
        '
        Me.txtRiyobin_nm.AllowSpace = False
        Me.txtRiyobin_nm.BackColor = System.Drawing.Color.White
        Me.txtRiyobin_nm.BgColor = System.Drawing.Color.White
        Me.txtRiyobin_nm.CanCustomilze = True
        Me.txtRiyobin_nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtRiyobin_nm.Format = Nothing
        Me.txtRiyobin_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.txtRiyobin_nm.GuideText = Nothing
        Me.txtRiyobin_nm.HighLightText = True
        Me.txtRiyobin_nm.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiyobin_nm.IsRequired = False
        Me.txtRiyobin_nm.LinkLabelControl = Nothing
        Me.txtRiyobin_nm.Location = New System.Drawing.Point(843, 22)
        Me.txtRiyobin_nm.MaxLength = 20
        Me.txtRiyobin_nm.Name = "txtRiyobin_nm"
        Me.txtRiyobin_nm.Size = New System.Drawing.Size(133, 19)
        Me.txtRiyobin_nm.TabIndex = 4
        Me.txtRiyobin_nm.Value = ""
        '
        'lblRiyobin_nm
        '
        Me.lblRiyobin_nm.AutoSize = True
        Me.lblRiyobin_nm.BackColor = System.Drawing.Color.LightGray
        Me.lblRiyobin_nm.CommandControls = CType(resources.GetObject("lblRiyobin_nm.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblRiyobin_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.lblRiyobin_nm.GuideText = Nothing
        Me.lblRiyobin_nm.IsTemplateEnable = False
        Me.lblRiyobin_nm.Location = New System.Drawing.Point(786, 26)
        Me.lblRiyobin_nm.Name = "lblRiyobin_nm"
        Me.lblRiyobin_nm.Size = New System.Drawing.Size(53, 12)
        Me.lblRiyobin_nm.TabIndex = 80
        Me.lblRiyobin_nm.Tag = "riyobin_nm"
        Me.lblRiyobin_nm.Text = "利用便名"
        Me.lblRiyobin_nm.Value = "利用便名"
        '
        'lblLeisure_kbn
        '
        Me.lblLeisure_kbn.AutoSize = True
        Me.lblLeisure_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblLeisure_kbn.CommandControls = CType(resources.GetObject("lblLeisure_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblLeisure_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.lblLeisure_kbn.GuideText = Nothing
        Me.lblLeisure_kbn.IsTemplateEnable = False
        Me.lblLeisure_kbn.Location = New System.Drawing.Point(10, 51)
        Me.lblLeisure_kbn.Name = "lblLeisure_kbn"
        Me.lblLeisure_kbn.Size = New System.Drawing.Size(42, 12)
        Me.lblLeisure_kbn.TabIndex = 83
        Me.lblLeisure_kbn.Tag = "leisure_kbn"
        Me.lblLeisure_kbn.Text = "レジャー"
        Me.lblLeisure_kbn.Value = "レジャー"
        '
        'cmbLeisure_kbn
        '
        Me.cmbLeisure_kbn.BackColor = System.Drawing.Color.White
        Me.cmbLeisure_kbn.BgColor = System.Drawing.Color.White
        Me.cmbLeisure_kbn.CanCustomilze = True
        Me.cmbLeisure_kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLeisure_kbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbLeisure_kbn.FormattingEnabled = True
        Me.cmbLeisure_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.cmbLeisure_kbn.GuideText = Nothing
        Me.cmbLeisure_kbn.IsRequired = False
        Me.cmbLeisure_kbn.KBN_NAME = "レジャー区分"
        Me.cmbLeisure_kbn.Location = New System.Drawing.Point(90, 49)
        Me.cmbLeisure_kbn.Name = "cmbLeisure_kbn"
        Me.cmbLeisure_kbn.Size = New System.Drawing.Size(104, 20)
        Me.cmbLeisure_kbn.TabIndex = 5
        Me.cmbLeisure_kbn.Value = ""
        '
        'lblPlay_ymd
        '
        Me.lblPlay_ymd.AutoSize = True
        Me.lblPlay_ymd.BackColor = System.Drawing.Color.LightGray
        Me.lblPlay_ymd.CommandControls = CType(resources.GetObject("lblPlay_ymd.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblPlay_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.lblPlay_ymd.GuideText = Nothing
        Me.lblPlay_ymd.IsTemplateEnable = False
        Me.lblPlay_ymd.Location = New System.Drawing.Point(239, 51)
        Me.lblPlay_ymd.Name = "lblPlay_ymd"
        Me.lblPlay_ymd.Size = New System.Drawing.Size(75, 12)
        Me.lblPlay_ymd.TabIndex = 85
        Me.lblPlay_ymd.Tag = "play_ymd"
        Me.lblPlay_ymd.Text = "プレー・搭乗日"
        Me.lblPlay_ymd.Value = "プレー・搭乗日"
        '
        'lblPlay_hh
        '
        Me.lblPlay_hh.AutoSize = True
        Me.lblPlay_hh.BackColor = System.Drawing.Color.LightGray
        Me.lblPlay_hh.CommandControls = CType(resources.GetObject("lblPlay_hh.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblPlay_hh.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.lblPlay_hh.GuideText = Nothing
        Me.lblPlay_hh.IsTemplateEnable = False
        Me.lblPlay_hh.Location = New System.Drawing.Point(451, 51)
        Me.lblPlay_hh.Name = "lblPlay_hh"
        Me.lblPlay_hh.Size = New System.Drawing.Size(87, 12)
        Me.lblPlay_hh.TabIndex = 86
        Me.lblPlay_hh.Tag = "play_hh"
        Me.lblPlay_hh.Text = "プレー・搭乗時間"
        Me.lblPlay_hh.Value = "プレー・搭乗時間"
        '
        'txtClub_honsu
        '
        Me.txtClub_honsu.AllowSpace = False
        Me.txtClub_honsu.BackColor = System.Drawing.Color.White
        Me.txtClub_honsu.BgColor = System.Drawing.Color.White
        Me.txtClub_honsu.CanCustomilze = True
        Me.txtClub_honsu.FocusColor = System.Drawing.Color.LightBlue
        Me.txtClub_honsu.Format = Nothing
        Me.txtClub_honsu.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.txtClub_honsu.GuideText = Nothing
        Me.txtClub_honsu.HighLightText = True
        Me.txtClub_honsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtClub_honsu.IsRequired = False
        Me.txtClub_honsu.LinkLabelControl = Nothing
        Me.txtClub_honsu.Location = New System.Drawing.Point(663, 47)
        Me.txtClub_honsu.MaxLength = 4
        Me.txtClub_honsu.Name = "txtClub_honsu"
        Me.txtClub_honsu.Size = New System.Drawing.Size(48, 19)
        Me.txtClub_honsu.TabIndex = 9
        Me.txtClub_honsu.Value = ""
        '
        'lblClub_honsu
        '
        Me.lblClub_honsu.AutoSize = True
        Me.lblClub_honsu.BackColor = System.Drawing.Color.LightGray
        Me.lblClub_honsu.CommandControls = CType(resources.GetObject("lblClub_honsu.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblClub_honsu.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.lblClub_honsu.GuideText = Nothing
        Me.lblClub_honsu.IsTemplateEnable = False
        Me.lblClub_honsu.Location = New System.Drawing.Point(594, 51)
        Me.lblClub_honsu.Name = "lblClub_honsu"
        Me.lblClub_honsu.Size = New System.Drawing.Size(54, 12)
        Me.lblClub_honsu.TabIndex = 88
        Me.lblClub_honsu.Tag = "club_honsu"
        Me.lblClub_honsu.Text = "クラブ本数"
        Me.lblClub_honsu.Value = "クラブ本数"
        '
        'lblFukurosyuka_ymd
        '
        Me.lblFukurosyuka_ymd.AutoSize = True
        Me.lblFukurosyuka_ymd.BackColor = System.Drawing.Color.LightGray
        Me.lblFukurosyuka_ymd.CommandControls = CType(resources.GetObject("lblFukurosyuka_ymd.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblFukurosyuka_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.lblFukurosyuka_ymd.GuideText = Nothing
        Me.lblFukurosyuka_ymd.IsTemplateEnable = False
        Me.lblFukurosyuka_ymd.Location = New System.Drawing.Point(726, 51)
        Me.lblFukurosyuka_ymd.Name = "lblFukurosyuka_ymd"
        Me.lblFukurosyuka_ymd.Size = New System.Drawing.Size(65, 12)
        Me.lblFukurosyuka_ymd.TabIndex = 91
        Me.lblFukurosyuka_ymd.Tag = "fukurosyuka_ymd"
        Me.lblFukurosyuka_ymd.Text = "復路集荷日"
        Me.lblFukurosyuka_ymd.Value = "復路集荷日"
        '
        'lblKukoriyo_kbn
        '
        Me.lblKukoriyo_kbn.AutoSize = True
        Me.lblKukoriyo_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblKukoriyo_kbn.CommandControls = CType(resources.GetObject("lblKukoriyo_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblKukoriyo_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.lblKukoriyo_kbn.GuideText = Nothing
        Me.lblKukoriyo_kbn.IsTemplateEnable = False
        Me.lblKukoriyo_kbn.Location = New System.Drawing.Point(10, 26)
        Me.lblKukoriyo_kbn.Name = "lblKukoriyo_kbn"
        Me.lblKukoriyo_kbn.Size = New System.Drawing.Size(53, 12)
        Me.lblKukoriyo_kbn.TabIndex = 92
        Me.lblKukoriyo_kbn.Tag = "kukoriyo_kbn"
        Me.lblKukoriyo_kbn.Text = "空港利用"
        Me.lblKukoriyo_kbn.Value = "空港利用"
        '
        'btnFukurosyuka_ymd
        '
        Me.btnFukurosyuka_ymd.Assembly = ""
        Me.btnFukurosyuka_ymd.CanCustomilze = True
        Me.btnFukurosyuka_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.btnFukurosyuka_ymd.GuideText = Nothing
        Me.btnFukurosyuka_ymd.Location = New System.Drawing.Point(879, 45)
        Me.btnFukurosyuka_ymd.Method = ""
        Me.btnFukurosyuka_ymd.Name = "btnFukurosyuka_ymd"
        Me.btnFukurosyuka_ymd.Parameter = ""
        Me.btnFukurosyuka_ymd.Size = New System.Drawing.Size(23, 23)
        Me.btnFukurosyuka_ymd.TabIndex = 11
        Me.btnFukurosyuka_ymd.TabStop = False
        Me.btnFukurosyuka_ymd.Text = "▼"
        Me.btnFukurosyuka_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFukurosyuka_ymd.UseVisualStyleBackColor = True
        Me.btnFukurosyuka_ymd.Value = Nothing
        '
        'txtFukurosyuka_ymd
        '
        Me.txtFukurosyuka_ymd.BackColor = System.Drawing.Color.White
        Me.txtFukurosyuka_ymd.BgColor = System.Drawing.Color.White
        Me.txtFukurosyuka_ymd.CanCustomilze = True
        Me.txtFukurosyuka_ymd.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.txtFukurosyuka_ymd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFukurosyuka_ymd.Format = Nothing
        Me.txtFukurosyuka_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.txtFukurosyuka_ymd.GuideText = Nothing
        Me.txtFukurosyuka_ymd.HighLightText = True
        Me.txtFukurosyuka_ymd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFukurosyuka_ymd.IsRequired = False
        Me.txtFukurosyuka_ymd.LinkLabelControl = Nothing
        Me.txtFukurosyuka_ymd.Location = New System.Drawing.Point(802, 47)
        Me.txtFukurosyuka_ymd.MaxLength = 8
        Me.txtFukurosyuka_ymd.Name = "txtFukurosyuka_ymd"
        Me.txtFukurosyuka_ymd.Size = New System.Drawing.Size(71, 19)
        Me.txtFukurosyuka_ymd.TabIndex = 10
        Me.txtFukurosyuka_ymd.Value = ""
        '
        'txtPlay_ymd
        '
        Me.txtPlay_ymd.BackColor = System.Drawing.Color.White
        Me.txtPlay_ymd.BgColor = System.Drawing.Color.White
        Me.txtPlay_ymd.CanCustomilze = True
        Me.txtPlay_ymd.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.txtPlay_ymd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtPlay_ymd.Format = Nothing
        Me.txtPlay_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.txtPlay_ymd.GuideText = Nothing
        Me.txtPlay_ymd.HighLightText = True
        Me.txtPlay_ymd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPlay_ymd.IsRequired = False
        Me.txtPlay_ymd.LinkLabelControl = Nothing
        Me.txtPlay_ymd.Location = New System.Drawing.Point(319, 46)
        Me.txtPlay_ymd.MaxLength = 8
        Me.txtPlay_ymd.Name = "txtPlay_ymd"
        Me.txtPlay_ymd.Size = New System.Drawing.Size(71, 19)
        Me.txtPlay_ymd.TabIndex = 6
        Me.txtPlay_ymd.Value = ""
        '
        'btnPlay_ymd
        '
        Me.btnPlay_ymd.Assembly = ""
        Me.btnPlay_ymd.CanCustomilze = True
        Me.btnPlay_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.btnPlay_ymd.GuideText = Nothing
        Me.btnPlay_ymd.Location = New System.Drawing.Point(396, 44)
        Me.btnPlay_ymd.Method = ""
        Me.btnPlay_ymd.Name = "btnPlay_ymd"
        Me.btnPlay_ymd.Parameter = ""
        Me.btnPlay_ymd.Size = New System.Drawing.Size(23, 23)
        Me.btnPlay_ymd.TabIndex = 7
        Me.btnPlay_ymd.TabStop = False
        Me.btnPlay_ymd.Text = "▼"
        Me.btnPlay_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPlay_ymd.UseVisualStyleBackColor = True
        Me.btnPlay_ymd.Value = Nothing
        '
        'cmbPlay_hh
        '
        Me.cmbPlay_hh.BackColor = System.Drawing.Color.White
        Me.cmbPlay_hh.BgColor = System.Drawing.Color.White
        Me.cmbPlay_hh.CanCustomilze = True
        Me.cmbPlay_hh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPlay_hh.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbPlay_hh.FormattingEnabled = True
        Me.cmbPlay_hh.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Gruop0
        Me.cmbPlay_hh.GuideText = Nothing
        Me.cmbPlay_hh.IsRequired = False
        Me.cmbPlay_hh.KBN_NAME = ""
        Me.cmbPlay_hh.Location = New System.Drawing.Point(542, 48)
        Me.cmbPlay_hh.Name = "cmbPlay_hh"
        Me.cmbPlay_hh.Size = New System.Drawing.Size(45, 20)
        Me.cmbPlay_hh.TabIndex = 8
        Me.cmbPlay_hh.Value = ""
        '
        'ucl420107M30P01V01_Value_13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "空港・ゴルフ・スキー"
        Me.Controls.Add(Me.cmbPlay_hh)
        Me.Controls.Add(Me.btnPlay_ymd)
        Me.Controls.Add(Me.txtPlay_ymd)
        Me.Controls.Add(Me.txtFukurosyuka_ymd)
        Me.Controls.Add(Me.btnFukurosyuka_ymd)
        Me.Controls.Add(Me.lblKukoriyo_kbn)
        Me.Controls.Add(Me.lblFukurosyuka_ymd)
        Me.Controls.Add(Me.txtClub_honsu)
        Me.Controls.Add(Me.lblClub_honsu)
        Me.Controls.Add(Me.lblPlay_hh)
        Me.Controls.Add(Me.lblPlay_ymd)
        Me.Controls.Add(Me.lblLeisure_kbn)
        Me.Controls.Add(Me.cmbLeisure_kbn)
        Me.Controls.Add(Me.txtRiyobin_nm)
        Me.Controls.Add(Me.lblRiyobin_nm)
        Me.Controls.Add(Me.lblKuko_delvrydaynumutlmapIds)
        Me.Controls.Add(Me.cmbKuko_delvrydaynumutlmapIds)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_13"
        Me.Size = New System.Drawing.Size(995, 81)
        Me.Tag = "grp_leisure"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.cmbKuko_delvrydaynumutlmapIds, 0)
        Me.Controls.SetChildIndex(Me.lblKuko_delvrydaynumutlmapIds, 0)
        Me.Controls.SetChildIndex(Me.lblRiyobin_nm, 0)
        Me.Controls.SetChildIndex(Me.txtRiyobin_nm, 0)
        Me.Controls.SetChildIndex(Me.cmbLeisure_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblLeisure_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblPlay_ymd, 0)
        Me.Controls.SetChildIndex(Me.lblPlay_hh, 0)
        Me.Controls.SetChildIndex(Me.lblClub_honsu, 0)
        Me.Controls.SetChildIndex(Me.txtClub_honsu, 0)
        Me.Controls.SetChildIndex(Me.lblFukurosyuka_ymd, 0)
        Me.Controls.SetChildIndex(Me.lblKukoriyo_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnFukurosyuka_ymd, 0)
        Me.Controls.SetChildIndex(Me.txtFukurosyuka_ymd, 0)
        Me.Controls.SetChildIndex(Me.txtPlay_ymd, 0)
        Me.Controls.SetChildIndex(Me.btnPlay_ymd, 0)
        Me.Controls.SetChildIndex(Me.cmbPlay_hh, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.lblKuko_delvrydaynumutlmapIds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiyobin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiyobin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLeisure_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPlay_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPlay_hh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClub_honsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblClub_honsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFukurosyuka_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKukoriyo_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFukurosyuka_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukurosyuka_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPlay_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPlay_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoKukoriyo_kbn1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoKukoriyo_kbn0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents lblKuko_delvrydaynumutlmapIds As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents cmbKuko_delvrydaynumutlmapIds As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents txtRiyobin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblRiyobin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblLeisure_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents cmbLeisure_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents lblPlay_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblPlay_hh As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtClub_honsu As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblClub_honsu As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblFukurosyuka_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblKukoriyo_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents btnFukurosyuka_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents txtFukurosyuka_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
    Friend WithEvents txtPlay_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
    Friend WithEvents btnPlay_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents cmbPlay_hh As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown

End Class
