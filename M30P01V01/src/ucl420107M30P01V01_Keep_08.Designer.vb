<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_08
    Inherits uclKeepGroupBoxBase

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblHaitatsushitei_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblHaitatsushitei_zon_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblTomeoki_kikan = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnHaitatsushitei_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnHaitatsushitei_zon_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTomeoki_kikan = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.lblShiteibasyo_Chime = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnShiteibasyo_Chime = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.lblShiteibasyo_Kibou2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnShiteibasyo_Kibou2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.lblShiteibasyo_Kibou1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblShiteibasyo_Flg = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnShiteibasyo_flg = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnShiteibasyo_Kibou1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        CType(Me.lblHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaitatsushitei_zon_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTomeoki_kikan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHaitatsushitei_zon_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTomeoki_kikan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiteibasyo_Chime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShiteibasyo_Chime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiteibasyo_Kibou2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShiteibasyo_Kibou2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiteibasyo_Kibou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiteibasyo_Flg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShiteibasyo_flg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShiteibasyo_Kibou1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label2.Size = New System.Drawing.Size(3, 15)
        Me.Label2.TabIndex = 56
        '
        'lblHaitatsushitei_ymd
        '
        Me.lblHaitatsushitei_ymd.AutoSize = True
        Me.lblHaitatsushitei_ymd.BackColor = System.Drawing.SystemColors.Control
        Me.lblHaitatsushitei_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblHaitatsushitei_ymd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblHaitatsushitei_ymd.GuideText = Nothing
        Me.lblHaitatsushitei_ymd.Location = New System.Drawing.Point(2, 33)
        Me.lblHaitatsushitei_ymd.Name = "lblHaitatsushitei_ymd"
        Me.lblHaitatsushitei_ymd.Size = New System.Drawing.Size(65, 12)
        Me.lblHaitatsushitei_ymd.TabIndex = 58
        Me.lblHaitatsushitei_ymd.Text = "配達希望日"
        Me.lblHaitatsushitei_ymd.Value = "配達希望日"
        '
        'lblHaitatsushitei_zon_kbn
        '
        Me.lblHaitatsushitei_zon_kbn.AutoSize = True
        Me.lblHaitatsushitei_zon_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblHaitatsushitei_zon_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblHaitatsushitei_zon_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblHaitatsushitei_zon_kbn.GuideText = Nothing
        Me.lblHaitatsushitei_zon_kbn.Location = New System.Drawing.Point(316, 33)
        Me.lblHaitatsushitei_zon_kbn.Name = "lblHaitatsushitei_zon_kbn"
        Me.lblHaitatsushitei_zon_kbn.Size = New System.Drawing.Size(65, 12)
        Me.lblHaitatsushitei_zon_kbn.TabIndex = 59
        Me.lblHaitatsushitei_zon_kbn.Text = "配達時間帯"
        Me.lblHaitatsushitei_zon_kbn.Value = "配達時間帯"
        '
        'lblTomeoki_kikan
        '
        Me.lblTomeoki_kikan.AutoSize = True
        Me.lblTomeoki_kikan.BackColor = System.Drawing.SystemColors.Control
        Me.lblTomeoki_kikan.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTomeoki_kikan.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTomeoki_kikan.GuideText = Nothing
        Me.lblTomeoki_kikan.Location = New System.Drawing.Point(181, 16)
        Me.lblTomeoki_kikan.Name = "lblTomeoki_kikan"
        Me.lblTomeoki_kikan.Size = New System.Drawing.Size(77, 12)
        Me.lblTomeoki_kikan.TabIndex = 61
        Me.lblTomeoki_kikan.Text = "不在留置期間"
        Me.lblTomeoki_kikan.Value = "不在留置期間"
        '
        'btnHaitatsushitei_ymd
        '
        Me.btnHaitatsushitei_ymd.Assembly = ""
        Me.btnHaitatsushitei_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnHaitatsushitei_ymd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnHaitatsushitei_ymd.GuideText = Nothing
        Me.btnHaitatsushitei_ymd.Location = New System.Drawing.Point(68, 29)
        Me.btnHaitatsushitei_ymd.Method = ""
        Me.btnHaitatsushitei_ymd.Name = "btnHaitatsushitei_ymd"
        Me.btnHaitatsushitei_ymd.Parameter = ""
        Me.btnHaitatsushitei_ymd.Size = New System.Drawing.Size(92, 20)
        Me.btnHaitatsushitei_ymd.TabIndex = 97
        Me.btnHaitatsushitei_ymd.Tag = "haitatsushitei_ymd"
        Me.btnHaitatsushitei_ymd.Text = "■保持する"
        Me.btnHaitatsushitei_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHaitatsushitei_ymd.ToggledOffText = "■保持する"
        Me.btnHaitatsushitei_ymd.ToggledOnText = "□保持しない"
        Me.btnHaitatsushitei_ymd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Enable
        Me.btnHaitatsushitei_ymd.UseVisualStyleBackColor = True
        Me.btnHaitatsushitei_ymd.Value = Nothing
        '
        'btnHaitatsushitei_zon_kbn
        '
        Me.btnHaitatsushitei_zon_kbn.Assembly = ""
        Me.btnHaitatsushitei_zon_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnHaitatsushitei_zon_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnHaitatsushitei_zon_kbn.GuideText = Nothing
        Me.btnHaitatsushitei_zon_kbn.Location = New System.Drawing.Point(382, 29)
        Me.btnHaitatsushitei_zon_kbn.Method = ""
        Me.btnHaitatsushitei_zon_kbn.Name = "btnHaitatsushitei_zon_kbn"
        Me.btnHaitatsushitei_zon_kbn.Parameter = ""
        Me.btnHaitatsushitei_zon_kbn.Size = New System.Drawing.Size(95, 20)
        Me.btnHaitatsushitei_zon_kbn.TabIndex = 97
        Me.btnHaitatsushitei_zon_kbn.Tag = "haitatsushitei_zon_kbn"
        Me.btnHaitatsushitei_zon_kbn.Text = "■保持する"
        Me.btnHaitatsushitei_zon_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHaitatsushitei_zon_kbn.ToggledOffText = "■保持する"
        Me.btnHaitatsushitei_zon_kbn.ToggledOnText = "□保持しない"
        Me.btnHaitatsushitei_zon_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Enable
        Me.btnHaitatsushitei_zon_kbn.UseVisualStyleBackColor = True
        Me.btnHaitatsushitei_zon_kbn.Value = Nothing
        '
        'btnTomeoki_kikan
        '
        Me.btnTomeoki_kikan.Assembly = ""
        Me.btnTomeoki_kikan.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTomeoki_kikan.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTomeoki_kikan.GuideText = Nothing
        Me.btnTomeoki_kikan.Location = New System.Drawing.Point(265, 8)
        Me.btnTomeoki_kikan.Method = ""
        Me.btnTomeoki_kikan.Name = "btnTomeoki_kikan"
        Me.btnTomeoki_kikan.Parameter = ""
        Me.btnTomeoki_kikan.Size = New System.Drawing.Size(95, 20)
        Me.btnTomeoki_kikan.TabIndex = 97
        Me.btnTomeoki_kikan.Tag = "tomeoki_kikan"
        Me.btnTomeoki_kikan.Text = "■保持する"
        Me.btnTomeoki_kikan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTomeoki_kikan.ToggledOffText = "■保持する"
        Me.btnTomeoki_kikan.ToggledOnText = "□保持しない"
        Me.btnTomeoki_kikan.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Enable
        Me.btnTomeoki_kikan.UseVisualStyleBackColor = True
        Me.btnTomeoki_kikan.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(362, 8)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 20)
        Me.btnKeepAll.TabIndex = 98
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Enable
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'lblShiteibasyo_Chime
        '
        Me.lblShiteibasyo_Chime.AutoSize = True
        Me.lblShiteibasyo_Chime.BackColor = System.Drawing.SystemColors.Control
        Me.lblShiteibasyo_Chime.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblShiteibasyo_Chime.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShiteibasyo_Chime.GuideText = Nothing
        Me.lblShiteibasyo_Chime.Location = New System.Drawing.Point(389, 54)
        Me.lblShiteibasyo_Chime.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShiteibasyo_Chime.Name = "lblShiteibasyo_Chime"
        Me.lblShiteibasyo_Chime.Size = New System.Drawing.Size(41, 12)
        Me.lblShiteibasyo_Chime.TabIndex = 112
        Me.lblShiteibasyo_Chime.Text = "チャイム"
        Me.lblShiteibasyo_Chime.Value = "チャイム"
        '
        'btnShiteibasyo_Chime
        '
        Me.btnShiteibasyo_Chime.Assembly = ""
        Me.btnShiteibasyo_Chime.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShiteibasyo_Chime.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnShiteibasyo_Chime.GuideText = Nothing
        Me.btnShiteibasyo_Chime.Location = New System.Drawing.Point(430, 50)
        Me.btnShiteibasyo_Chime.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnShiteibasyo_Chime.Method = ""
        Me.btnShiteibasyo_Chime.Name = "btnShiteibasyo_Chime"
        Me.btnShiteibasyo_Chime.Parameter = ""
        Me.btnShiteibasyo_Chime.Size = New System.Drawing.Size(80, 20)
        Me.btnShiteibasyo_Chime.TabIndex = 111
        Me.btnShiteibasyo_Chime.Tag = "cvs_tenpo_cd"
        Me.btnShiteibasyo_Chime.Text = "■保持する"
        Me.btnShiteibasyo_Chime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShiteibasyo_Chime.ToggledOffText = "■保持する"
        Me.btnShiteibasyo_Chime.ToggledOnText = "□保持しない"
        Me.btnShiteibasyo_Chime.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Enable
        Me.btnShiteibasyo_Chime.UseVisualStyleBackColor = True
        Me.btnShiteibasyo_Chime.Value = Nothing
        '
        'lblShiteibasyo_Kibou2
        '
        Me.lblShiteibasyo_Kibou2.AutoSize = True
        Me.lblShiteibasyo_Kibou2.BackColor = System.Drawing.SystemColors.Control
        Me.lblShiteibasyo_Kibou2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblShiteibasyo_Kibou2.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShiteibasyo_Kibou2.GuideText = Nothing
        Me.lblShiteibasyo_Kibou2.Location = New System.Drawing.Point(261, 54)
        Me.lblShiteibasyo_Kibou2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShiteibasyo_Kibou2.Name = "lblShiteibasyo_Kibou2"
        Me.lblShiteibasyo_Kibou2.Size = New System.Drawing.Size(47, 12)
        Me.lblShiteibasyo_Kibou2.TabIndex = 110
        Me.lblShiteibasyo_Kibou2.Text = "第2希望"
        Me.lblShiteibasyo_Kibou2.Value = "第2希望"
        '
        'btnShiteibasyo_Kibou2
        '
        Me.btnShiteibasyo_Kibou2.Assembly = ""
        Me.btnShiteibasyo_Kibou2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShiteibasyo_Kibou2.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnShiteibasyo_Kibou2.GuideText = Nothing
        Me.btnShiteibasyo_Kibou2.Location = New System.Drawing.Point(309, 50)
        Me.btnShiteibasyo_Kibou2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnShiteibasyo_Kibou2.Method = ""
        Me.btnShiteibasyo_Kibou2.Name = "btnShiteibasyo_Kibou2"
        Me.btnShiteibasyo_Kibou2.Parameter = ""
        Me.btnShiteibasyo_Kibou2.Size = New System.Drawing.Size(80, 20)
        Me.btnShiteibasyo_Kibou2.TabIndex = 109
        Me.btnShiteibasyo_Kibou2.Tag = "cvs_cvs_cd"
        Me.btnShiteibasyo_Kibou2.Text = "■保持する"
        Me.btnShiteibasyo_Kibou2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShiteibasyo_Kibou2.ToggledOffText = "■保持する"
        Me.btnShiteibasyo_Kibou2.ToggledOnText = "□保持しない"
        Me.btnShiteibasyo_Kibou2.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Enable
        Me.btnShiteibasyo_Kibou2.UseVisualStyleBackColor = True
        Me.btnShiteibasyo_Kibou2.Value = Nothing
        '
        'lblShiteibasyo_Kibou1
        '
        Me.lblShiteibasyo_Kibou1.AutoSize = True
        Me.lblShiteibasyo_Kibou1.BackColor = System.Drawing.SystemColors.Control
        Me.lblShiteibasyo_Kibou1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblShiteibasyo_Kibou1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShiteibasyo_Kibou1.GuideText = Nothing
        Me.lblShiteibasyo_Kibou1.Location = New System.Drawing.Point(135, 54)
        Me.lblShiteibasyo_Kibou1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShiteibasyo_Kibou1.Name = "lblShiteibasyo_Kibou1"
        Me.lblShiteibasyo_Kibou1.Size = New System.Drawing.Size(47, 12)
        Me.lblShiteibasyo_Kibou1.TabIndex = 108
        Me.lblShiteibasyo_Kibou1.Text = "第1希望"
        Me.lblShiteibasyo_Kibou1.Value = "第1希望"
        '
        'lblShiteibasyo_Flg
        '
        Me.lblShiteibasyo_Flg.AutoSize = True
        Me.lblShiteibasyo_Flg.BackColor = System.Drawing.SystemColors.Control
        Me.lblShiteibasyo_Flg.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblShiteibasyo_Flg.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShiteibasyo_Flg.GuideText = Nothing
        Me.lblShiteibasyo_Flg.Location = New System.Drawing.Point(2, 54)
        Me.lblShiteibasyo_Flg.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShiteibasyo_Flg.Name = "lblShiteibasyo_Flg"
        Me.lblShiteibasyo_Flg.Size = New System.Drawing.Size(53, 12)
        Me.lblShiteibasyo_Flg.TabIndex = 114
        Me.lblShiteibasyo_Flg.Text = "指定場所"
        Me.lblShiteibasyo_Flg.Value = "指定場所"
        '
        'btnShiteibasyo_flg
        '
        Me.btnShiteibasyo_flg.Assembly = ""
        Me.btnShiteibasyo_flg.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShiteibasyo_flg.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnShiteibasyo_flg.GuideText = Nothing
        Me.btnShiteibasyo_flg.Location = New System.Drawing.Point(56, 50)
        Me.btnShiteibasyo_flg.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnShiteibasyo_flg.Method = ""
        Me.btnShiteibasyo_flg.Name = "btnShiteibasyo_flg"
        Me.btnShiteibasyo_flg.Parameter = ""
        Me.btnShiteibasyo_flg.Size = New System.Drawing.Size(80, 20)
        Me.btnShiteibasyo_flg.TabIndex = 113
        Me.btnShiteibasyo_flg.Tag = "cvs_hanbetsu_cd"
        Me.btnShiteibasyo_flg.Text = "■保持する"
        Me.btnShiteibasyo_flg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShiteibasyo_flg.ToggledOffText = "■保持する"
        Me.btnShiteibasyo_flg.ToggledOnText = "□保持しない"
        Me.btnShiteibasyo_flg.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Enable
        Me.btnShiteibasyo_flg.UseVisualStyleBackColor = True
        Me.btnShiteibasyo_flg.Value = Nothing
        '
        'btnShiteibasyo_Kibou1
        '
        Me.btnShiteibasyo_Kibou1.Assembly = ""
        Me.btnShiteibasyo_Kibou1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShiteibasyo_Kibou1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnShiteibasyo_Kibou1.GuideText = Nothing
        Me.btnShiteibasyo_Kibou1.Location = New System.Drawing.Point(181, 50)
        Me.btnShiteibasyo_Kibou1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnShiteibasyo_Kibou1.Method = ""
        Me.btnShiteibasyo_Kibou1.Name = "btnShiteibasyo_Kibou1"
        Me.btnShiteibasyo_Kibou1.Parameter = ""
        Me.btnShiteibasyo_Kibou1.Size = New System.Drawing.Size(80, 20)
        Me.btnShiteibasyo_Kibou1.TabIndex = 115
        Me.btnShiteibasyo_Kibou1.Tag = "cvs_gyosya_cd"
        Me.btnShiteibasyo_Kibou1.Text = "■保持する"
        Me.btnShiteibasyo_Kibou1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShiteibasyo_Kibou1.ToggledOffText = "■保持する"
        Me.btnShiteibasyo_Kibou1.ToggledOnText = "□保持しない"
        Me.btnShiteibasyo_Kibou1.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Enable
        Me.btnShiteibasyo_Kibou1.UseVisualStyleBackColor = True
        Me.btnShiteibasyo_Kibou1.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_08
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "配達指定"
        Me.Controls.Add(Me.btnShiteibasyo_Kibou1)
        Me.Controls.Add(Me.lblShiteibasyo_Flg)
        Me.Controls.Add(Me.btnShiteibasyo_flg)
        Me.Controls.Add(Me.lblShiteibasyo_Chime)
        Me.Controls.Add(Me.btnShiteibasyo_Chime)
        Me.Controls.Add(Me.lblShiteibasyo_Kibou2)
        Me.Controls.Add(Me.btnShiteibasyo_Kibou2)
        Me.Controls.Add(Me.lblShiteibasyo_Kibou1)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.lblTomeoki_kikan)
        Me.Controls.Add(Me.lblHaitatsushitei_zon_kbn)
        Me.Controls.Add(Me.lblHaitatsushitei_ymd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnTomeoki_kikan)
        Me.Controls.Add(Me.btnHaitatsushitei_zon_kbn)
        Me.Controls.Add(Me.btnHaitatsushitei_ymd)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_08"
        Me.Size = New System.Drawing.Size(513, 74)
        Me.Controls.SetChildIndex(Me.btnHaitatsushitei_ymd, 0)
        Me.Controls.SetChildIndex(Me.btnHaitatsushitei_zon_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnTomeoki_kikan, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.lblHaitatsushitei_ymd, 0)
        Me.Controls.SetChildIndex(Me.lblHaitatsushitei_zon_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblTomeoki_kikan, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.lblShiteibasyo_Kibou1, 0)
        Me.Controls.SetChildIndex(Me.btnShiteibasyo_Kibou2, 0)
        Me.Controls.SetChildIndex(Me.lblShiteibasyo_Kibou2, 0)
        Me.Controls.SetChildIndex(Me.btnShiteibasyo_Chime, 0)
        Me.Controls.SetChildIndex(Me.lblShiteibasyo_Chime, 0)
        Me.Controls.SetChildIndex(Me.btnShiteibasyo_flg, 0)
        Me.Controls.SetChildIndex(Me.lblShiteibasyo_Flg, 0)
        Me.Controls.SetChildIndex(Me.btnShiteibasyo_Kibou1, 0)
        CType(Me.lblHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaitatsushitei_zon_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTomeoki_kikan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHaitatsushitei_zon_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTomeoki_kikan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiteibasyo_Chime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShiteibasyo_Chime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiteibasyo_Kibou2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShiteibasyo_Kibou2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiteibasyo_Kibou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiteibasyo_Flg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShiteibasyo_flg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShiteibasyo_Kibou1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblHaitatsushitei_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblHaitatsushitei_zon_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTomeoki_kikan As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnHaitatsushitei_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnHaitatsushitei_zon_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTomeoki_kikan As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblShiteibasyo_Chime As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnShiteibasyo_Chime As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblShiteibasyo_Kibou2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnShiteibasyo_Kibou2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblShiteibasyo_Kibou1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShiteibasyo_Flg As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnShiteibasyo_flg As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnShiteibasyo_Kibou1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton

End Class
