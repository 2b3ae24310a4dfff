<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_01_01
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_01_01))
        Me.btnHaisoyoteidd_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rdoHaisoyoteitime_kbn2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoHaisoyoteitime_kbn1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.lblHaisoyoteidd_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.txtHaisoyoteidd_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
        Me.btnSyukka_kigen_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.txtSyukka_kigen_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
        Me.lblSyukka_kigen_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.btnTochaku_kigen_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.txtTochaku_kigen_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
        Me.lblTochaku_kigen_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblJyuchu_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.txtJyuchu_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.txtOkyakusama_kanri_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.lblOkyakusama_kanri_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.txtTsuiseki_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.lblTsuiseki_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.txtDaihyo_tsuiseki_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.lblDaihyo_tsuiseki_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        CType(Me.btnHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.lblHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSyukka_kigen_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyukka_kigen_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyukka_kigen_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTochaku_kigen_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTochaku_kigen_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTochaku_kigen_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJyuchu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyuchu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkyakusama_kanri_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOkyakusama_kanri_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsuiseki_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTsuiseki_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyo_tsuiseki_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDaihyo_tsuiseki_no, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnHaisoyoteidd_ymd
        '
        Me.btnHaisoyoteidd_ymd.Assembly = ""
        Me.btnHaisoyoteidd_ymd.CanCustomilze = True
        Me.btnHaisoyoteidd_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHaisoyoteidd_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.btnHaisoyoteidd_ymd.GuideText = Nothing
        Me.btnHaisoyoteidd_ymd.Location = New System.Drawing.Point(388, 22)
        Me.btnHaisoyoteidd_ymd.Method = ""
        Me.btnHaisoyoteidd_ymd.Name = "btnHaisoyoteidd_ymd"
        Me.btnHaisoyoteidd_ymd.Parameter = ""
        Me.btnHaisoyoteidd_ymd.Size = New System.Drawing.Size(23, 23)
        Me.btnHaisoyoteidd_ymd.TabIndex = 4
        Me.btnHaisoyoteidd_ymd.TabStop = False
        Me.btnHaisoyoteidd_ymd.Text = "▼"
        Me.btnHaisoyoteidd_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHaisoyoteidd_ymd.UseVisualStyleBackColor = True
        Me.btnHaisoyoteidd_ymd.Value = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rdoHaisoyoteitime_kbn2)
        Me.Panel1.Controls.Add(Me.rdoHaisoyoteitime_kbn1)
        Me.Panel1.Location = New System.Drawing.Point(417, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(140, 20)
        Me.Panel1.TabIndex = 5
        '
        'rdoHaisoyoteitime_kbn2
        '
        Me.rdoHaisoyoteitime_kbn2.AutoSize = True
        Me.rdoHaisoyoteitime_kbn2.CanCustomilze = True
        Me.rdoHaisoyoteitime_kbn2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.rdoHaisoyoteitime_kbn2.GuideText = Nothing
        Me.rdoHaisoyoteitime_kbn2.Location = New System.Drawing.Point(78, 2)
        Me.rdoHaisoyoteitime_kbn2.Name = "rdoHaisoyoteitime_kbn2"
        Me.rdoHaisoyoteitime_kbn2.Size = New System.Drawing.Size(47, 16)
        Me.rdoHaisoyoteitime_kbn2.TabIndex = 3
        Me.rdoHaisoyoteitime_kbn2.Text = "午後"
        Me.rdoHaisoyoteitime_kbn2.UseVisualStyleBackColor = True
        Me.rdoHaisoyoteitime_kbn2.Value = False
        '
        'rdoHaisoyoteitime_kbn1
        '
        Me.rdoHaisoyoteitime_kbn1.AutoSize = True
        Me.rdoHaisoyoteitime_kbn1.CanCustomilze = True
        Me.rdoHaisoyoteitime_kbn1.Checked = True
        Me.rdoHaisoyoteitime_kbn1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.rdoHaisoyoteitime_kbn1.GuideText = Nothing
        Me.rdoHaisoyoteitime_kbn1.Location = New System.Drawing.Point(11, 2)
        Me.rdoHaisoyoteitime_kbn1.Name = "rdoHaisoyoteitime_kbn1"
        Me.rdoHaisoyoteitime_kbn1.Size = New System.Drawing.Size(47, 16)
        Me.rdoHaisoyoteitime_kbn1.TabIndex = 2
        Me.rdoHaisoyoteitime_kbn1.TabStop = True
        Me.rdoHaisoyoteitime_kbn1.Tag = "default"
        Me.rdoHaisoyoteitime_kbn1.Text = "午前"
        Me.rdoHaisoyoteitime_kbn1.UseVisualStyleBackColor = True
        Me.rdoHaisoyoteitime_kbn1.Value = True
        '
        'lblHaisoyoteidd_ymd
        '
        Me.lblHaisoyoteidd_ymd.AutoSize = True
        Me.lblHaisoyoteidd_ymd.BackColor = System.Drawing.Color.LightGray
        Me.lblHaisoyoteidd_ymd.CommandControls = CType(resources.GetObject("lblHaisoyoteidd_ymd.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblHaisoyoteidd_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.lblHaisoyoteidd_ymd.GuideText = Nothing
        Me.lblHaisoyoteidd_ymd.IsTemplateEnable = False
        Me.lblHaisoyoteidd_ymd.Location = New System.Drawing.Point(224, 25)
        Me.lblHaisoyoteidd_ymd.Name = "lblHaisoyoteidd_ymd"
        Me.lblHaisoyoteidd_ymd.Size = New System.Drawing.Size(77, 12)
        Me.lblHaisoyoteidd_ymd.TabIndex = 74
        Me.lblHaisoyoteidd_ymd.Tag = "haisoyoteidd_ymd"
        Me.lblHaisoyoteidd_ymd.Text = "発送予定日時"
        Me.lblHaisoyoteidd_ymd.Value = "発送予定日時"
        '
        'txtHaisoyoteidd_ymd
        '
        Me.txtHaisoyoteidd_ymd.BackColor = System.Drawing.Color.White
        Me.txtHaisoyoteidd_ymd.BgColor = System.Drawing.Color.White
        Me.txtHaisoyoteidd_ymd.CanCustomilze = True
        Me.txtHaisoyoteidd_ymd.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.YYYYMMDD
        Me.txtHaisoyoteidd_ymd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaisoyoteidd_ymd.Format = Nothing
        Me.txtHaisoyoteidd_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.txtHaisoyoteidd_ymd.GuideText = Nothing
        Me.txtHaisoyoteidd_ymd.HighLightText = True
        Me.txtHaisoyoteidd_ymd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHaisoyoteidd_ymd.IsRequired = False
        Me.txtHaisoyoteidd_ymd.LinkLabelControl = Nothing
        Me.txtHaisoyoteidd_ymd.Location = New System.Drawing.Point(313, 23)
        Me.txtHaisoyoteidd_ymd.MaxLength = 8
        Me.txtHaisoyoteidd_ymd.Name = "txtHaisoyoteidd_ymd"
        Me.txtHaisoyoteidd_ymd.Size = New System.Drawing.Size(71, 19)
        Me.txtHaisoyoteidd_ymd.TabIndex = 3
        Me.txtHaisoyoteidd_ymd.Value = ""
        '
        'btnSyukka_kigen_ymd
        '
        Me.btnSyukka_kigen_ymd.Assembly = ""
        Me.btnSyukka_kigen_ymd.CanCustomilze = True
        Me.btnSyukka_kigen_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSyukka_kigen_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.btnSyukka_kigen_ymd.GuideText = Nothing
        Me.btnSyukka_kigen_ymd.Location = New System.Drawing.Point(719, 22)
        Me.btnSyukka_kigen_ymd.Method = ""
        Me.btnSyukka_kigen_ymd.Name = "btnSyukka_kigen_ymd"
        Me.btnSyukka_kigen_ymd.Parameter = ""
        Me.btnSyukka_kigen_ymd.Size = New System.Drawing.Size(23, 23)
        Me.btnSyukka_kigen_ymd.TabIndex = 7
        Me.btnSyukka_kigen_ymd.TabStop = False
        Me.btnSyukka_kigen_ymd.Text = "▼"
        Me.btnSyukka_kigen_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSyukka_kigen_ymd.UseVisualStyleBackColor = True
        Me.btnSyukka_kigen_ymd.Value = Nothing
        '
        'txtSyukka_kigen_ymd
        '
        Me.txtSyukka_kigen_ymd.BackColor = System.Drawing.Color.White
        Me.txtSyukka_kigen_ymd.BgColor = System.Drawing.Color.White
        Me.txtSyukka_kigen_ymd.CanCustomilze = True
        Me.txtSyukka_kigen_ymd.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.YYYYMMDD
        Me.txtSyukka_kigen_ymd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukka_kigen_ymd.Format = Nothing
        Me.txtSyukka_kigen_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.txtSyukka_kigen_ymd.GuideText = Nothing
        Me.txtSyukka_kigen_ymd.HighLightText = True
        Me.txtSyukka_kigen_ymd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyukka_kigen_ymd.IsRequired = False
        Me.txtSyukka_kigen_ymd.LinkLabelControl = Nothing
        Me.txtSyukka_kigen_ymd.Location = New System.Drawing.Point(642, 23)
        Me.txtSyukka_kigen_ymd.MaxLength = 8
        Me.txtSyukka_kigen_ymd.Name = "txtSyukka_kigen_ymd"
        Me.txtSyukka_kigen_ymd.Size = New System.Drawing.Size(71, 19)
        Me.txtSyukka_kigen_ymd.TabIndex = 6
        Me.txtSyukka_kigen_ymd.Value = ""
        '
        'lblSyukka_kigen_ymd
        '
        Me.lblSyukka_kigen_ymd.AutoSize = True
        Me.lblSyukka_kigen_ymd.BackColor = System.Drawing.Color.LightGray
        Me.lblSyukka_kigen_ymd.CommandControls = CType(resources.GetObject("lblSyukka_kigen_ymd.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblSyukka_kigen_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.lblSyukka_kigen_ymd.GuideText = Nothing
        Me.lblSyukka_kigen_ymd.IsTemplateEnable = False
        Me.lblSyukka_kigen_ymd.Location = New System.Drawing.Point(571, 25)
        Me.lblSyukka_kigen_ymd.Name = "lblSyukka_kigen_ymd"
        Me.lblSyukka_kigen_ymd.Size = New System.Drawing.Size(65, 12)
        Me.lblSyukka_kigen_ymd.TabIndex = 74
        Me.lblSyukka_kigen_ymd.Tag = "syukka_kigen_ymd"
        Me.lblSyukka_kigen_ymd.Text = "出荷期限日"
        Me.lblSyukka_kigen_ymd.Value = "出荷期限日"
        '
        'btnTochaku_kigen_ymd
        '
        Me.btnTochaku_kigen_ymd.Assembly = ""
        Me.btnTochaku_kigen_ymd.CanCustomilze = True
        Me.btnTochaku_kigen_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTochaku_kigen_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.btnTochaku_kigen_ymd.GuideText = Nothing
        Me.btnTochaku_kigen_ymd.Location = New System.Drawing.Point(910, 22)
        Me.btnTochaku_kigen_ymd.Method = ""
        Me.btnTochaku_kigen_ymd.Name = "btnTochaku_kigen_ymd"
        Me.btnTochaku_kigen_ymd.Parameter = ""
        Me.btnTochaku_kigen_ymd.Size = New System.Drawing.Size(23, 23)
        Me.btnTochaku_kigen_ymd.TabIndex = 9
        Me.btnTochaku_kigen_ymd.TabStop = False
        Me.btnTochaku_kigen_ymd.Text = "▼"
        Me.btnTochaku_kigen_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTochaku_kigen_ymd.UseVisualStyleBackColor = True
        Me.btnTochaku_kigen_ymd.Value = Nothing
        '
        'txtTochaku_kigen_ymd
        '
        Me.txtTochaku_kigen_ymd.BackColor = System.Drawing.Color.White
        Me.txtTochaku_kigen_ymd.BgColor = System.Drawing.Color.White
        Me.txtTochaku_kigen_ymd.CanCustomilze = True
        Me.txtTochaku_kigen_ymd.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.YYYYMMDD
        Me.txtTochaku_kigen_ymd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTochaku_kigen_ymd.Format = Nothing
        Me.txtTochaku_kigen_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.txtTochaku_kigen_ymd.GuideText = Nothing
        Me.txtTochaku_kigen_ymd.HighLightText = True
        Me.txtTochaku_kigen_ymd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTochaku_kigen_ymd.IsRequired = False
        Me.txtTochaku_kigen_ymd.LinkLabelControl = Nothing
        Me.txtTochaku_kigen_ymd.Location = New System.Drawing.Point(833, 23)
        Me.txtTochaku_kigen_ymd.MaxLength = 8
        Me.txtTochaku_kigen_ymd.Name = "txtTochaku_kigen_ymd"
        Me.txtTochaku_kigen_ymd.Size = New System.Drawing.Size(71, 19)
        Me.txtTochaku_kigen_ymd.TabIndex = 8
        Me.txtTochaku_kigen_ymd.Value = ""
        '
        'lblTochaku_kigen_ymd
        '
        Me.lblTochaku_kigen_ymd.AutoSize = True
        Me.lblTochaku_kigen_ymd.BackColor = System.Drawing.Color.LightGray
        Me.lblTochaku_kigen_ymd.CommandControls = CType(resources.GetObject("lblTochaku_kigen_ymd.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTochaku_kigen_ymd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.lblTochaku_kigen_ymd.GuideText = Nothing
        Me.lblTochaku_kigen_ymd.IsTemplateEnable = False
        Me.lblTochaku_kigen_ymd.Location = New System.Drawing.Point(762, 25)
        Me.lblTochaku_kigen_ymd.Name = "lblTochaku_kigen_ymd"
        Me.lblTochaku_kigen_ymd.Size = New System.Drawing.Size(65, 12)
        Me.lblTochaku_kigen_ymd.TabIndex = 74
        Me.lblTochaku_kigen_ymd.Tag = "tochaku_kigen_ymd"
        Me.lblTochaku_kigen_ymd.Text = "到着期限日"
        Me.lblTochaku_kigen_ymd.Value = "到着期限日"
        '
        'lblJyuchu_no
        '
        Me.lblJyuchu_no.AutoSize = True
        Me.lblJyuchu_no.BackColor = System.Drawing.Color.LightGray
        Me.lblJyuchu_no.CommandControls = CType(resources.GetObject("lblJyuchu_no.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblJyuchu_no.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.lblJyuchu_no.GuideText = Nothing
        Me.lblJyuchu_no.IsTemplateEnable = False
        Me.lblJyuchu_no.Location = New System.Drawing.Point(248, 48)
        Me.lblJyuchu_no.Name = "lblJyuchu_no"
        Me.lblJyuchu_no.Size = New System.Drawing.Size(53, 12)
        Me.lblJyuchu_no.TabIndex = 81
        Me.lblJyuchu_no.Tag = "jyuchu_no"
        Me.lblJyuchu_no.Text = "受注番号"
        Me.lblJyuchu_no.Value = "受注番号"
        '
        'txtJyuchu_no
        '
        Me.txtJyuchu_no.AllowSpace = False
        Me.txtJyuchu_no.BackColor = System.Drawing.Color.White
        Me.txtJyuchu_no.BgColor = System.Drawing.Color.White
        Me.txtJyuchu_no.CanCustomilze = True
        Me.txtJyuchu_no.FocusColor = System.Drawing.Color.LightBlue
        Me.txtJyuchu_no.Format = Nothing
        Me.txtJyuchu_no.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.txtJyuchu_no.GuideText = Nothing
        Me.txtJyuchu_no.HighLightText = True
        Me.txtJyuchu_no.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJyuchu_no.IsRequired = False
        Me.txtJyuchu_no.LinkLabelControl = Nothing
        Me.txtJyuchu_no.Location = New System.Drawing.Point(313, 45)
        Me.txtJyuchu_no.MaxLength = 10
        Me.txtJyuchu_no.Name = "txtJyuchu_no"
        Me.txtJyuchu_no.Size = New System.Drawing.Size(116, 19)
        Me.txtJyuchu_no.TabIndex = 11
        Me.txtJyuchu_no.Value = ""
        '
        'txtOkyakusama_kanri_no
        '
        Me.txtOkyakusama_kanri_no.AllowSpace = False
        Me.txtOkyakusama_kanri_no.BackColor = System.Drawing.Color.White
        Me.txtOkyakusama_kanri_no.BgColor = System.Drawing.Color.White
        Me.txtOkyakusama_kanri_no.CanCustomilze = True
        Me.txtOkyakusama_kanri_no.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOkyakusama_kanri_no.Format = Nothing
        Me.txtOkyakusama_kanri_no.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.txtOkyakusama_kanri_no.GuideText = Nothing
        Me.txtOkyakusama_kanri_no.HighLightText = True
        Me.txtOkyakusama_kanri_no.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOkyakusama_kanri_no.IsRequired = False
        Me.txtOkyakusama_kanri_no.LinkLabelControl = Nothing
        Me.txtOkyakusama_kanri_no.Location = New System.Drawing.Point(114, 45)
        Me.txtOkyakusama_kanri_no.MaxLength = 15
        Me.txtOkyakusama_kanri_no.Name = "txtOkyakusama_kanri_no"
        Me.txtOkyakusama_kanri_no.Size = New System.Drawing.Size(116, 19)
        Me.txtOkyakusama_kanri_no.TabIndex = 10
        Me.txtOkyakusama_kanri_no.Value = ""
        '
        'lblOkyakusama_kanri_no
        '
        Me.lblOkyakusama_kanri_no.AutoSize = True
        Me.lblOkyakusama_kanri_no.BackColor = System.Drawing.Color.LightGray
        Me.lblOkyakusama_kanri_no.CommandControls = CType(resources.GetObject("lblOkyakusama_kanri_no.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblOkyakusama_kanri_no.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.lblOkyakusama_kanri_no.GuideText = Nothing
        Me.lblOkyakusama_kanri_no.IsTemplateEnable = False
        Me.lblOkyakusama_kanri_no.Location = New System.Drawing.Point(11, 49)
        Me.lblOkyakusama_kanri_no.Name = "lblOkyakusama_kanri_no"
        Me.lblOkyakusama_kanri_no.Size = New System.Drawing.Size(99, 12)
        Me.lblOkyakusama_kanri_no.TabIndex = 81
        Me.lblOkyakusama_kanri_no.Tag = "okyakusama_kanri_no"
        Me.lblOkyakusama_kanri_no.Text = "お客様側管理番号"
        Me.lblOkyakusama_kanri_no.Value = "お客様側管理番号"
        '
        'txtTsuiseki_no
        '
        Me.txtTsuiseki_no.AllowSpace = False
        Me.txtTsuiseki_no.BackColor = System.Drawing.Color.White
        Me.txtTsuiseki_no.BgColor = System.Drawing.Color.White
        Me.txtTsuiseki_no.CanCustomilze = True
        Me.txtTsuiseki_no.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTsuiseki_no.Format = Nothing
        Me.txtTsuiseki_no.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.txtTsuiseki_no.GuideText = Nothing
        Me.txtTsuiseki_no.HighLightText = True
        Me.txtTsuiseki_no.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTsuiseki_no.IsRequired = False
        Me.txtTsuiseki_no.LinkLabelControl = Nothing
        Me.txtTsuiseki_no.Location = New System.Drawing.Point(546, 44)
        Me.txtTsuiseki_no.MaxLength = 20
        Me.txtTsuiseki_no.Name = "txtTsuiseki_no"
        Me.txtTsuiseki_no.Size = New System.Drawing.Size(116, 19)
        Me.txtTsuiseki_no.TabIndex = 12
        Me.txtTsuiseki_no.Value = ""
        Me.txtTsuiseki_no.Visible = False
        '
        'lblTsuiseki_no
        '
        Me.lblTsuiseki_no.AutoSize = True
        Me.lblTsuiseki_no.BackColor = System.Drawing.Color.LightGray
        Me.lblTsuiseki_no.CommandControls = CType(resources.GetObject("lblTsuiseki_no.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTsuiseki_no.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.lblTsuiseki_no.GuideText = Nothing
        Me.lblTsuiseki_no.IsTemplateEnable = False
        Me.lblTsuiseki_no.Location = New System.Drawing.Point(443, 48)
        Me.lblTsuiseki_no.Name = "lblTsuiseki_no"
        Me.lblTsuiseki_no.Size = New System.Drawing.Size(93, 12)
        Me.lblTsuiseki_no.TabIndex = 81
        Me.lblTsuiseki_no.Tag = "tsuiseki_no"
        Me.lblTsuiseki_no.Text = "お問い合わせ番号"
        Me.lblTsuiseki_no.Value = "お問い合わせ番号"
        Me.lblTsuiseki_no.Visible = False
        '
        'txtDaihyo_tsuiseki_no
        '
        Me.txtDaihyo_tsuiseki_no.AllowSpace = False
        Me.txtDaihyo_tsuiseki_no.BackColor = System.Drawing.Color.White
        Me.txtDaihyo_tsuiseki_no.BgColor = System.Drawing.Color.White
        Me.txtDaihyo_tsuiseki_no.CanCustomilze = True
        Me.txtDaihyo_tsuiseki_no.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaihyo_tsuiseki_no.Format = Nothing
        Me.txtDaihyo_tsuiseki_no.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.txtDaihyo_tsuiseki_no.GuideText = Nothing
        Me.txtDaihyo_tsuiseki_no.HighLightText = True
        Me.txtDaihyo_tsuiseki_no.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDaihyo_tsuiseki_no.IsRequired = False
        Me.txtDaihyo_tsuiseki_no.LinkLabelControl = Nothing
        Me.txtDaihyo_tsuiseki_no.Location = New System.Drawing.Point(797, 45)
        Me.txtDaihyo_tsuiseki_no.MaxLength = 20
        Me.txtDaihyo_tsuiseki_no.Name = "txtDaihyo_tsuiseki_no"
        Me.txtDaihyo_tsuiseki_no.Size = New System.Drawing.Size(116, 19)
        Me.txtDaihyo_tsuiseki_no.TabIndex = 13
        Me.txtDaihyo_tsuiseki_no.Value = ""
        Me.txtDaihyo_tsuiseki_no.Visible = False
        '
        'lblDaihyo_tsuiseki_no
        '
        Me.lblDaihyo_tsuiseki_no.AutoSize = True
        Me.lblDaihyo_tsuiseki_no.BackColor = System.Drawing.Color.LightGray
        Me.lblDaihyo_tsuiseki_no.CommandControls = CType(resources.GetObject("lblDaihyo_tsuiseki_no.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblDaihyo_tsuiseki_no.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Empty
        Me.lblDaihyo_tsuiseki_no.GuideText = Nothing
        Me.lblDaihyo_tsuiseki_no.IsTemplateEnable = False
        Me.lblDaihyo_tsuiseki_no.Location = New System.Drawing.Point(674, 49)
        Me.lblDaihyo_tsuiseki_no.Name = "lblDaihyo_tsuiseki_no"
        Me.lblDaihyo_tsuiseki_no.Size = New System.Drawing.Size(117, 12)
        Me.lblDaihyo_tsuiseki_no.TabIndex = 81
        Me.lblDaihyo_tsuiseki_no.Tag = "daihyo_tsuiseki_no"
        Me.lblDaihyo_tsuiseki_no.Text = "代表お問い合わせ番号"
        Me.lblDaihyo_tsuiseki_no.Value = "代表お問い合わせ番号"
        Me.lblDaihyo_tsuiseki_no.Visible = False
        '
        'ucl420107M30P01V01_Value_01_01
        '
        Me.Caption = "管理情報"
        Me.Controls.Add(Me.lblDaihyo_tsuiseki_no)
        Me.Controls.Add(Me.txtDaihyo_tsuiseki_no)
        Me.Controls.Add(Me.lblTsuiseki_no)
        Me.Controls.Add(Me.txtTsuiseki_no)
        Me.Controls.Add(Me.lblOkyakusama_kanri_no)
        Me.Controls.Add(Me.txtOkyakusama_kanri_no)
        Me.Controls.Add(Me.lblJyuchu_no)
        Me.Controls.Add(Me.txtJyuchu_no)
        Me.Controls.Add(Me.lblHaisoyoteidd_ymd)
        Me.Controls.Add(Me.lblSyukka_kigen_ymd)
        Me.Controls.Add(Me.lblTochaku_kigen_ymd)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtHaisoyoteidd_ymd)
        Me.Controls.Add(Me.txtSyukka_kigen_ymd)
        Me.Controls.Add(Me.txtTochaku_kigen_ymd)
        Me.Controls.Add(Me.btnHaisoyoteidd_ymd)
        Me.Controls.Add(Me.btnSyukka_kigen_ymd)
        Me.Controls.Add(Me.btnTochaku_kigen_ymd)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_01_01"
        Me.Size = New System.Drawing.Size(992, 73)
        Me.Tag = "grp_kanri"
        Me.Controls.SetChildIndex(Me.btnTochaku_kigen_ymd, 0)
        Me.Controls.SetChildIndex(Me.btnSyukka_kigen_ymd, 0)
        Me.Controls.SetChildIndex(Me.btnHaisoyoteidd_ymd, 0)
        Me.Controls.SetChildIndex(Me.txtTochaku_kigen_ymd, 0)
        Me.Controls.SetChildIndex(Me.txtSyukka_kigen_ymd, 0)
        Me.Controls.SetChildIndex(Me.txtHaisoyoteidd_ymd, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.lblTochaku_kigen_ymd, 0)
        Me.Controls.SetChildIndex(Me.lblSyukka_kigen_ymd, 0)
        Me.Controls.SetChildIndex(Me.lblHaisoyoteidd_ymd, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.txtJyuchu_no, 0)
        Me.Controls.SetChildIndex(Me.lblJyuchu_no, 0)
        Me.Controls.SetChildIndex(Me.txtOkyakusama_kanri_no, 0)
        Me.Controls.SetChildIndex(Me.lblOkyakusama_kanri_no, 0)
        Me.Controls.SetChildIndex(Me.txtTsuiseki_no, 0)
        Me.Controls.SetChildIndex(Me.lblTsuiseki_no, 0)
        Me.Controls.SetChildIndex(Me.txtDaihyo_tsuiseki_no, 0)
        Me.Controls.SetChildIndex(Me.lblDaihyo_tsuiseki_no, 0)
        CType(Me.btnHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.lblHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSyukka_kigen_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyukka_kigen_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyukka_kigen_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTochaku_kigen_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTochaku_kigen_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTochaku_kigen_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJyuchu_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyuchu_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkyakusama_kanri_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOkyakusama_kanri_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsuiseki_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTsuiseki_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyo_tsuiseki_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDaihyo_tsuiseki_no, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnHaisoyoteidd_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoHaisoyoteitime_kbn2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoHaisoyoteitime_kbn1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents lblHaisoyoteidd_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtHaisoyoteidd_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
    Friend WithEvents btnSyukka_kigen_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents txtSyukka_kigen_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
    Friend WithEvents lblSyukka_kigen_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents btnTochaku_kigen_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents txtTochaku_kigen_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
    Friend WithEvents lblTochaku_kigen_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblJyuchu_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtJyuchu_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtOkyakusama_kanri_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblOkyakusama_kanri_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtTsuiseki_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblTsuiseki_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtDaihyo_tsuiseki_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblDaihyo_tsuiseki_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx

End Class
