<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_02_01
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.PanelEx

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_02_01))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rdoYubin_sbt9 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoYubin_sbt8 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoYubin_sbt7 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoYubin_sbt6 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoYubin_sbt5 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoYubin_sbt3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoYubin_sbt2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoYubin_sbt1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rdoDaibiki_sbt1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoDaibiki_sbt0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.lblYubin_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblDaibiki_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblPrint_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.cmbPrint_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.rdoKakitome_security_sbt3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoKakitome_security_sbt2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoKakitome_security_sbt1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoKakitome_security_sbt0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.lblKakitome_security_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblSongaiyosyo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.txtSongaiyosyo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.lblYubin_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDaibiki_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrint_no, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.lblKakitome_security_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rdoYubin_sbt9)
        Me.Panel1.Controls.Add(Me.rdoYubin_sbt8)
        Me.Panel1.Controls.Add(Me.rdoYubin_sbt7)
        Me.Panel1.Controls.Add(Me.rdoYubin_sbt6)
        Me.Panel1.Controls.Add(Me.rdoYubin_sbt5)
        Me.Panel1.Controls.Add(Me.rdoYubin_sbt3)
        Me.Panel1.Controls.Add(Me.rdoYubin_sbt2)
        Me.Panel1.Controls.Add(Me.rdoYubin_sbt1)
        Me.Panel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(78, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(907, 23)
        Me.Panel1.TabIndex = 1
        '
        'rdoYubin_sbt9
        '
        Me.rdoYubin_sbt9.AutoSize = True
        Me.rdoYubin_sbt9.CanCustomilze = True
        Me.rdoYubin_sbt9.Group = CType(0, Short)
        Me.rdoYubin_sbt9.GuideText = Nothing
        Me.rdoYubin_sbt9.Location = New System.Drawing.Point(692, 3)
        Me.rdoYubin_sbt9.Name = "rdoYubin_sbt9"
        Me.rdoYubin_sbt9.Size = New System.Drawing.Size(74, 16)
        Me.rdoYubin_sbt9.TabIndex = 9
        Me.rdoYubin_sbt9.Text = "ゆうパケット"
        Me.rdoYubin_sbt9.UseVisualStyleBackColor = True
        Me.rdoYubin_sbt9.Value = False
        '
        'rdoYubin_sbt8
        '
        Me.rdoYubin_sbt8.AutoSize = True
        Me.rdoYubin_sbt8.CanCustomilze = True
        Me.rdoYubin_sbt8.Group = CType(0, Short)
        Me.rdoYubin_sbt8.GuideText = Nothing
        Me.rdoYubin_sbt8.Location = New System.Drawing.Point(516, 3)
        Me.rdoYubin_sbt8.Name = "rdoYubin_sbt8"
        Me.rdoYubin_sbt8.Size = New System.Drawing.Size(167, 16)
        Me.rdoYubin_sbt8.TabIndex = 8
        Me.rdoYubin_sbt8.Text = "定形外配達時間帯指定郵便"
        Me.rdoYubin_sbt8.UseVisualStyleBackColor = True
        Me.rdoYubin_sbt8.Value = False
        '
        'rdoYubin_sbt7
        '
        Me.rdoYubin_sbt7.AutoSize = True
        Me.rdoYubin_sbt7.CanCustomilze = True
        Me.rdoYubin_sbt7.Group = CType(0, Short)
        Me.rdoYubin_sbt7.GuideText = Nothing
        Me.rdoYubin_sbt7.Location = New System.Drawing.Point(350, 3)
        Me.rdoYubin_sbt7.Name = "rdoYubin_sbt7"
        Me.rdoYubin_sbt7.Size = New System.Drawing.Size(155, 16)
        Me.rdoYubin_sbt7.TabIndex = 7
        Me.rdoYubin_sbt7.Text = "定形配達時間帯指定郵便"
        Me.rdoYubin_sbt7.UseVisualStyleBackColor = True
        Me.rdoYubin_sbt7.Value = False
        '
        'rdoYubin_sbt6
        '
        Me.rdoYubin_sbt6.AutoSize = True
        Me.rdoYubin_sbt6.CanCustomilze = True
        Me.rdoYubin_sbt6.Group = CType(0, Short)
        Me.rdoYubin_sbt6.GuideText = Nothing
        Me.rdoYubin_sbt6.Location = New System.Drawing.Point(243, 3)
        Me.rdoYubin_sbt6.Name = "rdoYubin_sbt6"
        Me.rdoYubin_sbt6.Size = New System.Drawing.Size(96, 16)
        Me.rdoYubin_sbt6.TabIndex = 6
        Me.rdoYubin_sbt6.Text = "宛名ラベルのみ"
        Me.rdoYubin_sbt6.UseVisualStyleBackColor = True
        Me.rdoYubin_sbt6.Value = False
        '
        'rdoYubin_sbt5
        '
        Me.rdoYubin_sbt5.AutoSize = True
        Me.rdoYubin_sbt5.CanCustomilze = True
        Me.rdoYubin_sbt5.Group = CType(0, Short)
        Me.rdoYubin_sbt5.GuideText = Nothing
        Me.rdoYubin_sbt5.Location = New System.Drawing.Point(808, 3)
        Me.rdoYubin_sbt5.Name = "rdoYubin_sbt5"
        Me.rdoYubin_sbt5.Size = New System.Drawing.Size(76, 16)
        Me.rdoYubin_sbt5.TabIndex = 5
        Me.rdoYubin_sbt5.Text = "ポスパケット"
        Me.rdoYubin_sbt5.UseVisualStyleBackColor = True
        Me.rdoYubin_sbt5.Value = False
        Me.rdoYubin_sbt5.Visible = False
        '
        'rdoYubin_sbt3
        '
        Me.rdoYubin_sbt3.AutoSize = True
        Me.rdoYubin_sbt3.CanCustomilze = True
        Me.rdoYubin_sbt3.Group = CType(0, Short)
        Me.rdoYubin_sbt3.GuideText = Nothing
        Me.rdoYubin_sbt3.Location = New System.Drawing.Point(78, 3)
        Me.rdoYubin_sbt3.Name = "rdoYubin_sbt3"
        Me.rdoYubin_sbt3.Size = New System.Drawing.Size(83, 16)
        Me.rdoYubin_sbt3.TabIndex = 2
        Me.rdoYubin_sbt3.Text = "定形外郵便"
        Me.rdoYubin_sbt3.UseVisualStyleBackColor = True
        Me.rdoYubin_sbt3.Value = False
        '
        'rdoYubin_sbt2
        '
        Me.rdoYubin_sbt2.AutoSize = True
        Me.rdoYubin_sbt2.CanCustomilze = True
        Me.rdoYubin_sbt2.Group = CType(0, Short)
        Me.rdoYubin_sbt2.GuideText = Nothing
        Me.rdoYubin_sbt2.Location = New System.Drawing.Point(4, 3)
        Me.rdoYubin_sbt2.Name = "rdoYubin_sbt2"
        Me.rdoYubin_sbt2.Size = New System.Drawing.Size(71, 16)
        Me.rdoYubin_sbt2.TabIndex = 1
        Me.rdoYubin_sbt2.Tag = "default"
        Me.rdoYubin_sbt2.Text = "定形郵便"
        Me.rdoYubin_sbt2.UseVisualStyleBackColor = True
        Me.rdoYubin_sbt2.Value = False
        '
        'rdoYubin_sbt1
        '
        Me.rdoYubin_sbt1.AutoSize = True
        Me.rdoYubin_sbt1.CanCustomilze = True
        Me.rdoYubin_sbt1.Group = CType(0, Short)
        Me.rdoYubin_sbt1.GuideText = Nothing
        Me.rdoYubin_sbt1.Location = New System.Drawing.Point(165, 3)
        Me.rdoYubin_sbt1.Name = "rdoYubin_sbt1"
        Me.rdoYubin_sbt1.Size = New System.Drawing.Size(68, 16)
        Me.rdoYubin_sbt1.TabIndex = 3
        Me.rdoYubin_sbt1.Text = "ゆうメール"
        Me.rdoYubin_sbt1.UseVisualStyleBackColor = True
        Me.rdoYubin_sbt1.Value = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.rdoDaibiki_sbt1)
        Me.Panel2.Controls.Add(Me.rdoDaibiki_sbt0)
        Me.Panel2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Panel2.Location = New System.Drawing.Point(78, 29)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(97, 23)
        Me.Panel2.TabIndex = 2
        '
        'rdoDaibiki_sbt1
        '
        Me.rdoDaibiki_sbt1.AutoSize = True
        Me.rdoDaibiki_sbt1.CanCustomilze = True
        Me.rdoDaibiki_sbt1.Group = CType(0, Short)
        Me.rdoDaibiki_sbt1.GuideText = Nothing
        Me.rdoDaibiki_sbt1.Location = New System.Drawing.Point(53, 3)
        Me.rdoDaibiki_sbt1.Name = "rdoDaibiki_sbt1"
        Me.rdoDaibiki_sbt1.Size = New System.Drawing.Size(41, 16)
        Me.rdoDaibiki_sbt1.TabIndex = 2
        Me.rdoDaibiki_sbt1.Text = "あり"
        Me.rdoDaibiki_sbt1.UseVisualStyleBackColor = True
        Me.rdoDaibiki_sbt1.Value = False
        '
        'rdoDaibiki_sbt0
        '
        Me.rdoDaibiki_sbt0.AutoSize = True
        Me.rdoDaibiki_sbt0.CanCustomilze = True
        Me.rdoDaibiki_sbt0.Checked = True
        Me.rdoDaibiki_sbt0.Group = CType(0, Short)
        Me.rdoDaibiki_sbt0.GuideText = Nothing
        Me.rdoDaibiki_sbt0.Location = New System.Drawing.Point(3, 3)
        Me.rdoDaibiki_sbt0.Name = "rdoDaibiki_sbt0"
        Me.rdoDaibiki_sbt0.Size = New System.Drawing.Size(42, 16)
        Me.rdoDaibiki_sbt0.TabIndex = 1
        Me.rdoDaibiki_sbt0.TabStop = True
        Me.rdoDaibiki_sbt0.Tag = "default"
        Me.rdoDaibiki_sbt0.Text = "なし"
        Me.rdoDaibiki_sbt0.UseVisualStyleBackColor = True
        Me.rdoDaibiki_sbt0.Value = True
        '
        'lblYubin_sbt
        '
        Me.lblYubin_sbt.AutoSize = True
        Me.lblYubin_sbt.BackColor = System.Drawing.Color.LightGray
        Me.lblYubin_sbt.CommandControls = CType(resources.GetObject("lblYubin_sbt.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblYubin_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblYubin_sbt.Group = CType(0, Short)
        Me.lblYubin_sbt.GuideText = Nothing
        Me.lblYubin_sbt.IsTemplateEnable = False
        Me.lblYubin_sbt.Location = New System.Drawing.Point(10, 9)
        Me.lblYubin_sbt.Name = "lblYubin_sbt"
        Me.lblYubin_sbt.Size = New System.Drawing.Size(53, 12)
        Me.lblYubin_sbt.TabIndex = 78
        Me.lblYubin_sbt.Tag = "yubin_sbt"
        Me.lblYubin_sbt.Text = "郵便種別"
        Me.lblYubin_sbt.Value = "郵便種別"
        '
        'lblDaibiki_sbt
        '
        Me.lblDaibiki_sbt.AutoSize = True
        Me.lblDaibiki_sbt.BackColor = System.Drawing.Color.LightGray
        Me.lblDaibiki_sbt.CommandControls = CType(resources.GetObject("lblDaibiki_sbt.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblDaibiki_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblDaibiki_sbt.Group = CType(0, Short)
        Me.lblDaibiki_sbt.GuideText = Nothing
        Me.lblDaibiki_sbt.IsTemplateEnable = False
        Me.lblDaibiki_sbt.Location = New System.Drawing.Point(10, 34)
        Me.lblDaibiki_sbt.Name = "lblDaibiki_sbt"
        Me.lblDaibiki_sbt.Size = New System.Drawing.Size(29, 12)
        Me.lblDaibiki_sbt.TabIndex = 79
        Me.lblDaibiki_sbt.Tag = "daibiki_sbt"
        Me.lblDaibiki_sbt.Text = "代引"
        Me.lblDaibiki_sbt.Value = "代引"
        '
        'lblPrint_no
        '
        Me.lblPrint_no.AutoSize = True
        Me.lblPrint_no.BackColor = System.Drawing.Color.LightGray
        Me.lblPrint_no.CommandControls = CType(resources.GetObject("lblPrint_no.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblPrint_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblPrint_no.Group = CType(0, Short)
        Me.lblPrint_no.GuideText = Nothing
        Me.lblPrint_no.IsTemplateEnable = False
        Me.lblPrint_no.Location = New System.Drawing.Point(712, 33)
        Me.lblPrint_no.Name = "lblPrint_no"
        Me.lblPrint_no.Size = New System.Drawing.Size(61, 12)
        Me.lblPrint_no.TabIndex = 80
        Me.lblPrint_no.Tag = "Print_no"
        Me.lblPrint_no.Text = "送り状種別"
        Me.lblPrint_no.Value = "送り状種別"
        '
        'cmbPrint_no
        '
        Me.cmbPrint_no.BackColor = System.Drawing.Color.White
        Me.cmbPrint_no.BgColor = System.Drawing.Color.White
        Me.cmbPrint_no.CanCustomilze = True
        Me.cmbPrint_no.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrint_no.DropDownWidth = 295
        Me.cmbPrint_no.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbPrint_no.FormattingEnabled = True
        Me.cmbPrint_no.Group = CType(0, Short)
        Me.cmbPrint_no.GuideText = Nothing
        Me.cmbPrint_no.IsRequired = False
        Me.cmbPrint_no.KBN_NAME = "送り状種別"
        Me.cmbPrint_no.Location = New System.Drawing.Point(785, 29)
        Me.cmbPrint_no.Name = "cmbPrint_no"
        Me.cmbPrint_no.Size = New System.Drawing.Size(200, 20)
        Me.cmbPrint_no.TabIndex = 5
        Me.cmbPrint_no.Value = ""
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.rdoKakitome_security_sbt3)
        Me.Panel3.Controls.Add(Me.rdoKakitome_security_sbt2)
        Me.Panel3.Controls.Add(Me.rdoKakitome_security_sbt1)
        Me.Panel3.Controls.Add(Me.rdoKakitome_security_sbt0)
        Me.Panel3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Panel3.Location = New System.Drawing.Point(279, 29)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(263, 23)
        Me.Panel3.TabIndex = 3
        '
        'rdoKakitome_security_sbt3
        '
        Me.rdoKakitome_security_sbt3.AutoSize = True
        Me.rdoKakitome_security_sbt3.CanCustomilze = True
        Me.rdoKakitome_security_sbt3.Group = CType(0, Short)
        Me.rdoKakitome_security_sbt3.GuideText = Nothing
        Me.rdoKakitome_security_sbt3.Location = New System.Drawing.Point(183, 3)
        Me.rdoKakitome_security_sbt3.Name = "rdoKakitome_security_sbt3"
        Me.rdoKakitome_security_sbt3.Size = New System.Drawing.Size(71, 16)
        Me.rdoKakitome_security_sbt3.TabIndex = 4
        Me.rdoKakitome_security_sbt3.Text = "特定記録"
        Me.rdoKakitome_security_sbt3.UseVisualStyleBackColor = True
        Me.rdoKakitome_security_sbt3.Value = False
        '
        'rdoKakitome_security_sbt2
        '
        Me.rdoKakitome_security_sbt2.AutoSize = True
        Me.rdoKakitome_security_sbt2.CanCustomilze = True
        Me.rdoKakitome_security_sbt2.Group = CType(0, Short)
        Me.rdoKakitome_security_sbt2.GuideText = Nothing
        Me.rdoKakitome_security_sbt2.Location = New System.Drawing.Point(53, 3)
        Me.rdoKakitome_security_sbt2.Name = "rdoKakitome_security_sbt2"
        Me.rdoKakitome_security_sbt2.Size = New System.Drawing.Size(47, 16)
        Me.rdoKakitome_security_sbt2.TabIndex = 2
        Me.rdoKakitome_security_sbt2.Text = "書留"
        Me.rdoKakitome_security_sbt2.UseVisualStyleBackColor = True
        Me.rdoKakitome_security_sbt2.Value = False
        '
        'rdoKakitome_security_sbt1
        '
        Me.rdoKakitome_security_sbt1.AutoSize = True
        Me.rdoKakitome_security_sbt1.CanCustomilze = True
        Me.rdoKakitome_security_sbt1.Group = CType(0, Short)
        Me.rdoKakitome_security_sbt1.GuideText = Nothing
        Me.rdoKakitome_security_sbt1.Location = New System.Drawing.Point(106, 3)
        Me.rdoKakitome_security_sbt1.Name = "rdoKakitome_security_sbt1"
        Me.rdoKakitome_security_sbt1.Size = New System.Drawing.Size(71, 16)
        Me.rdoKakitome_security_sbt1.TabIndex = 3
        Me.rdoKakitome_security_sbt1.Text = "簡易書留"
        Me.rdoKakitome_security_sbt1.UseVisualStyleBackColor = True
        Me.rdoKakitome_security_sbt1.Value = False
        '
        'rdoKakitome_security_sbt0
        '
        Me.rdoKakitome_security_sbt0.AutoSize = True
        Me.rdoKakitome_security_sbt0.CanCustomilze = True
        Me.rdoKakitome_security_sbt0.Checked = True
        Me.rdoKakitome_security_sbt0.Group = CType(0, Short)
        Me.rdoKakitome_security_sbt0.GuideText = Nothing
        Me.rdoKakitome_security_sbt0.Location = New System.Drawing.Point(3, 3)
        Me.rdoKakitome_security_sbt0.Name = "rdoKakitome_security_sbt0"
        Me.rdoKakitome_security_sbt0.Size = New System.Drawing.Size(42, 16)
        Me.rdoKakitome_security_sbt0.TabIndex = 1
        Me.rdoKakitome_security_sbt0.TabStop = True
        Me.rdoKakitome_security_sbt0.Tag = "default"
        Me.rdoKakitome_security_sbt0.Text = "なし"
        Me.rdoKakitome_security_sbt0.UseVisualStyleBackColor = True
        Me.rdoKakitome_security_sbt0.Value = True
        '
        'lblKakitome_security_sbt
        '
        Me.lblKakitome_security_sbt.AutoSize = True
        Me.lblKakitome_security_sbt.BackColor = System.Drawing.Color.LightGray
        Me.lblKakitome_security_sbt.CommandControls = CType(resources.GetObject("lblKakitome_security_sbt.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblKakitome_security_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKakitome_security_sbt.Group = CType(0, Short)
        Me.lblKakitome_security_sbt.GuideText = Nothing
        Me.lblKakitome_security_sbt.IsTemplateEnable = False
        Me.lblKakitome_security_sbt.Location = New System.Drawing.Point(184, 34)
        Me.lblKakitome_security_sbt.Name = "lblKakitome_security_sbt"
        Me.lblKakitome_security_sbt.Size = New System.Drawing.Size(89, 12)
        Me.lblKakitome_security_sbt.TabIndex = 79
        Me.lblKakitome_security_sbt.Tag = "kakitome_security_sbt"
        Me.lblKakitome_security_sbt.Text = "書留／特定記録"
        Me.lblKakitome_security_sbt.Value = "書留／特定記録"
        '
        'lblSongaiyosyo_amn
        '
        Me.lblSongaiyosyo_amn.AutoSize = True
        Me.lblSongaiyosyo_amn.BackColor = System.Drawing.Color.LightGray
        Me.lblSongaiyosyo_amn.CommandControls = CType(resources.GetObject("lblSongaiyosyo_amn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblSongaiyosyo_amn.Group = CType(0, Short)
        Me.lblSongaiyosyo_amn.GuideText = Nothing
        Me.lblSongaiyosyo_amn.IsTemplateEnable = False
        Me.lblSongaiyosyo_amn.Location = New System.Drawing.Point(552, 34)
        Me.lblSongaiyosyo_amn.Name = "lblSongaiyosyo_amn"
        Me.lblSongaiyosyo_amn.Size = New System.Drawing.Size(65, 12)
        Me.lblSongaiyosyo_amn.TabIndex = 86
        Me.lblSongaiyosyo_amn.Tag = "songaiyosyo_amn"
        Me.lblSongaiyosyo_amn.Text = "損害要償額"
        Me.lblSongaiyosyo_amn.Value = "損害要償額"
        '
        'txtSongaiyosyo_amn
        '
        Me.txtSongaiyosyo_amn.AllowMinus = False
        Me.txtSongaiyosyo_amn.BackColor = System.Drawing.Color.White
        Me.txtSongaiyosyo_amn.BgColor = System.Drawing.Color.White
        Me.txtSongaiyosyo_amn.CanCustomilze = True
        Me.txtSongaiyosyo_amn.DecMaxValue = CType(9999999, Long)
        Me.txtSongaiyosyo_amn.DecMinValue = CType(0, Long)
        Me.txtSongaiyosyo_amn.DecPlaces = 0
        Me.txtSongaiyosyo_amn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSongaiyosyo_amn.Format = "#,##0"
        Me.txtSongaiyosyo_amn.Group = CType(0, Short)
        Me.txtSongaiyosyo_amn.GuideText = Nothing
        Me.txtSongaiyosyo_amn.HighLightText = True
        Me.txtSongaiyosyo_amn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSongaiyosyo_amn.IsRequired = False
        Me.txtSongaiyosyo_amn.LinkLabelControl = Nothing
        Me.txtSongaiyosyo_amn.Location = New System.Drawing.Point(621, 31)
        Me.txtSongaiyosyo_amn.MaxLength = 7
        Me.txtSongaiyosyo_amn.Name = "txtSongaiyosyo_amn"
        Me.txtSongaiyosyo_amn.Sign = False
        Me.txtSongaiyosyo_amn.Size = New System.Drawing.Size(78, 19)
        Me.txtSongaiyosyo_amn.TabIndex = 4
        Me.txtSongaiyosyo_amn.Tag = "9"
        Me.txtSongaiyosyo_amn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSongaiyosyo_amn.Value = ""
        '
        'ucl420107M30P01V01_Value_02_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblSongaiyosyo_amn)
        Me.Controls.Add(Me.txtSongaiyosyo_amn)
        Me.Controls.Add(Me.cmbPrint_no)
        Me.Controls.Add(Me.lblPrint_no)
        Me.Controls.Add(Me.lblKakitome_security_sbt)
        Me.Controls.Add(Me.lblDaibiki_sbt)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.lblYubin_sbt)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_02_01"
        Me.Size = New System.Drawing.Size(992, 55)
        Me.Tag = "grp_yubin_sbt"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.lblYubin_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDaibiki_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrint_no, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.lblKakitome_security_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoYubin_sbt3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoYubin_sbt2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoYubin_sbt1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rdoDaibiki_sbt1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoDaibiki_sbt0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents lblYubin_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblDaibiki_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblPrint_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents cmbPrint_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents rdoYubin_sbt5 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoYubin_sbt6 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rdoKakitome_security_sbt1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoKakitome_security_sbt0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents lblKakitome_security_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents rdoKakitome_security_sbt2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoKakitome_security_sbt3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents lblSongaiyosyo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtSongaiyosyo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
    Friend WithEvents rdoYubin_sbt8 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoYubin_sbt7 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoYubin_sbt9 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
End Class
