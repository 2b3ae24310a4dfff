<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_08_02
    Inherits uclKeepGroupBoxBase

    'UserControl は dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblHaitatsushitei_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnHaitatsushitei_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblHaitatsushitei_zon_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblHaitatsushitei_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnHaitatsushitei_zon_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnHaitatsushitei_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblAddService = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblShiteibasyo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnShiteibasyo_flg = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblShiteibasyo_Chime = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnShiteibasyo_Chime = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblShiteibasyo_Kibou2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnShiteibasyo_Kibou2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblShiteibasyo_Kibou1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnShiteibasyo_Kibou1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        CType(Me.lblHaitatsushitei_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHaitatsushitei_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaitatsushitei_zon_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHaitatsushitei_zon_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAddService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiteibasyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShiteibasyo_flg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiteibasyo_Chime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShiteibasyo_Chime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiteibasyo_Kibou2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShiteibasyo_Kibou2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShiteibasyo_Kibou1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'lblHaitatsushitei_sbt
        '
        Me.lblHaitatsushitei_sbt.AutoSize = True
        Me.lblHaitatsushitei_sbt.BackColor = System.Drawing.SystemColors.Control
        Me.lblHaitatsushitei_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblHaitatsushitei_sbt.Group = Nothing
        Me.lblHaitatsushitei_sbt.GuideText = Nothing
        Me.lblHaitatsushitei_sbt.Location = New System.Drawing.Point(10, 18)
        Me.lblHaitatsushitei_sbt.Name = "lblHaitatsushitei_sbt"
        Me.lblHaitatsushitei_sbt.Size = New System.Drawing.Size(29, 12)
        Me.lblHaitatsushitei_sbt.TabIndex = 58
        Me.lblHaitatsushitei_sbt.Text = "速達"
        Me.lblHaitatsushitei_sbt.Value = "速達"
        '
        'btnHaitatsushitei_sbt
        '
        Me.btnHaitatsushitei_sbt.Assembly = ""
        Me.btnHaitatsushitei_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnHaitatsushitei_sbt.Group = Nothing
        Me.btnHaitatsushitei_sbt.GuideText = Nothing
        Me.btnHaitatsushitei_sbt.Location = New System.Drawing.Point(82, 12)
        Me.btnHaitatsushitei_sbt.Method = ""
        Me.btnHaitatsushitei_sbt.Name = "btnHaitatsushitei_sbt"
        Me.btnHaitatsushitei_sbt.Parameter = ""
        Me.btnHaitatsushitei_sbt.Size = New System.Drawing.Size(92, 40)
        Me.btnHaitatsushitei_sbt.TabIndex = 1
        Me.btnHaitatsushitei_sbt.Tag = "haitatsushitei_sbt"
        Me.btnHaitatsushitei_sbt.Text = "■保持する"
        Me.btnHaitatsushitei_sbt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHaitatsushitei_sbt.ToggledOffText = "■保持する"
        Me.btnHaitatsushitei_sbt.ToggledOnText = "□保持しない"
        Me.btnHaitatsushitei_sbt.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnHaitatsushitei_sbt.UseVisualStyleBackColor = True
        Me.btnHaitatsushitei_sbt.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = Nothing
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(362, 12)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 5
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'lblHaitatsushitei_zon_kbn
        '
        Me.lblHaitatsushitei_zon_kbn.AutoSize = True
        Me.lblHaitatsushitei_zon_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblHaitatsushitei_zon_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblHaitatsushitei_zon_kbn.Group = Nothing
        Me.lblHaitatsushitei_zon_kbn.GuideText = Nothing
        Me.lblHaitatsushitei_zon_kbn.Location = New System.Drawing.Point(310, 56)
        Me.lblHaitatsushitei_zon_kbn.Name = "lblHaitatsushitei_zon_kbn"
        Me.lblHaitatsushitei_zon_kbn.Size = New System.Drawing.Size(65, 12)
        Me.lblHaitatsushitei_zon_kbn.TabIndex = 104
        Me.lblHaitatsushitei_zon_kbn.Text = "配達時間帯"
        Me.lblHaitatsushitei_zon_kbn.Value = "配達時間帯"
        '
        'lblHaitatsushitei_ymd
        '
        Me.lblHaitatsushitei_ymd.AutoSize = True
        Me.lblHaitatsushitei_ymd.BackColor = System.Drawing.SystemColors.Control
        Me.lblHaitatsushitei_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblHaitatsushitei_ymd.Group = Nothing
        Me.lblHaitatsushitei_ymd.GuideText = Nothing
        Me.lblHaitatsushitei_ymd.Location = New System.Drawing.Point(10, 56)
        Me.lblHaitatsushitei_ymd.Name = "lblHaitatsushitei_ymd"
        Me.lblHaitatsushitei_ymd.Size = New System.Drawing.Size(65, 12)
        Me.lblHaitatsushitei_ymd.TabIndex = 103
        Me.lblHaitatsushitei_ymd.Text = "配達希望日"
        Me.lblHaitatsushitei_ymd.Value = "配達希望日"
        '
        'btnHaitatsushitei_zon_kbn
        '
        Me.btnHaitatsushitei_zon_kbn.Assembly = ""
        Me.btnHaitatsushitei_zon_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnHaitatsushitei_zon_kbn.Group = Nothing
        Me.btnHaitatsushitei_zon_kbn.GuideText = Nothing
        Me.btnHaitatsushitei_zon_kbn.Location = New System.Drawing.Point(382, 52)
        Me.btnHaitatsushitei_zon_kbn.Method = ""
        Me.btnHaitatsushitei_zon_kbn.Name = "btnHaitatsushitei_zon_kbn"
        Me.btnHaitatsushitei_zon_kbn.Parameter = ""
        Me.btnHaitatsushitei_zon_kbn.Size = New System.Drawing.Size(95, 22)
        Me.btnHaitatsushitei_zon_kbn.TabIndex = 4
        Me.btnHaitatsushitei_zon_kbn.Tag = "haitatsushitei_zon_kbn"
        Me.btnHaitatsushitei_zon_kbn.Text = "■保持する"
        Me.btnHaitatsushitei_zon_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHaitatsushitei_zon_kbn.ToggledOffText = "■保持する"
        Me.btnHaitatsushitei_zon_kbn.ToggledOnText = "□保持しない"
        Me.btnHaitatsushitei_zon_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnHaitatsushitei_zon_kbn.UseVisualStyleBackColor = True
        Me.btnHaitatsushitei_zon_kbn.Value = Nothing
        '
        'btnHaitatsushitei_ymd
        '
        Me.btnHaitatsushitei_ymd.Assembly = ""
        Me.btnHaitatsushitei_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnHaitatsushitei_ymd.Group = Nothing
        Me.btnHaitatsushitei_ymd.GuideText = Nothing
        Me.btnHaitatsushitei_ymd.Location = New System.Drawing.Point(82, 52)
        Me.btnHaitatsushitei_ymd.Method = ""
        Me.btnHaitatsushitei_ymd.Name = "btnHaitatsushitei_ymd"
        Me.btnHaitatsushitei_ymd.Parameter = ""
        Me.btnHaitatsushitei_ymd.Size = New System.Drawing.Size(92, 22)
        Me.btnHaitatsushitei_ymd.TabIndex = 3
        Me.btnHaitatsushitei_ymd.Tag = "haitatsushitei_ymd"
        Me.btnHaitatsushitei_ymd.Text = "■保持する"
        Me.btnHaitatsushitei_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHaitatsushitei_ymd.ToggledOffText = "■保持する"
        Me.btnHaitatsushitei_ymd.ToggledOnText = "□保持しない"
        Me.btnHaitatsushitei_ymd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnHaitatsushitei_ymd.UseVisualStyleBackColor = True
        Me.btnHaitatsushitei_ymd.Value = Nothing
        '
        'lblAddService
        '
        Me.lblAddService.AutoSize = True
        Me.lblAddService.BackColor = System.Drawing.SystemColors.Control
        Me.lblAddService.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblAddService.Group = Nothing
        Me.lblAddService.GuideText = Nothing
        Me.lblAddService.Location = New System.Drawing.Point(10, 36)
        Me.lblAddService.Name = "lblAddService"
        Me.lblAddService.Size = New System.Drawing.Size(66, 12)
        Me.lblAddService.TabIndex = 106
        Me.lblAddService.Text = "付加サービス"
        Me.lblAddService.Value = "付加サービス"
        '
        'lblShiteibasyo
        '
        Me.lblShiteibasyo.AutoSize = True
        Me.lblShiteibasyo.BackColor = System.Drawing.SystemColors.Control
        Me.lblShiteibasyo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblShiteibasyo.Group = Nothing
        Me.lblShiteibasyo.GuideText = Nothing
        Me.lblShiteibasyo.Location = New System.Drawing.Point(2, 78)
        Me.lblShiteibasyo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShiteibasyo.Name = "lblShiteibasyo"
        Me.lblShiteibasyo.Size = New System.Drawing.Size(53, 12)
        Me.lblShiteibasyo.TabIndex = 128
        Me.lblShiteibasyo.Text = "指定場所"
        Me.lblShiteibasyo.Value = "指定場所"
        '
        'btnShiteibasyo_flg
        '
        Me.btnShiteibasyo_flg.Assembly = ""
        Me.btnShiteibasyo_flg.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShiteibasyo_flg.Group = Nothing
        Me.btnShiteibasyo_flg.GuideText = Nothing
        Me.btnShiteibasyo_flg.Location = New System.Drawing.Point(56, 75)
        Me.btnShiteibasyo_flg.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnShiteibasyo_flg.Method = ""
        Me.btnShiteibasyo_flg.Name = "btnShiteibasyo_flg"
        Me.btnShiteibasyo_flg.Parameter = ""
        Me.btnShiteibasyo_flg.Size = New System.Drawing.Size(80, 20)
        Me.btnShiteibasyo_flg.TabIndex = 127
        Me.btnShiteibasyo_flg.Tag = "cvs_hanbetsu_cd"
        Me.btnShiteibasyo_flg.Text = "■保持する"
        Me.btnShiteibasyo_flg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShiteibasyo_flg.ToggledOffText = "■保持する"
        Me.btnShiteibasyo_flg.ToggledOnText = "□保持しない"
        Me.btnShiteibasyo_flg.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnShiteibasyo_flg.UseVisualStyleBackColor = True
        Me.btnShiteibasyo_flg.Value = Nothing
        '
        'lblShiteibasyo_Chime
        '
        Me.lblShiteibasyo_Chime.AutoSize = True
        Me.lblShiteibasyo_Chime.BackColor = System.Drawing.SystemColors.Control
        Me.lblShiteibasyo_Chime.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblShiteibasyo_Chime.Group = Nothing
        Me.lblShiteibasyo_Chime.GuideText = Nothing
        Me.lblShiteibasyo_Chime.Location = New System.Drawing.Point(391, 78)
        Me.lblShiteibasyo_Chime.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShiteibasyo_Chime.Name = "lblShiteibasyo_Chime"
        Me.lblShiteibasyo_Chime.Size = New System.Drawing.Size(41, 12)
        Me.lblShiteibasyo_Chime.TabIndex = 126
        Me.lblShiteibasyo_Chime.Text = "チャイム"
        Me.lblShiteibasyo_Chime.Value = "チャイム"
        '
        'btnShiteibasyo_Chime
        '
        Me.btnShiteibasyo_Chime.Assembly = ""
        Me.btnShiteibasyo_Chime.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShiteibasyo_Chime.Group = Nothing
        Me.btnShiteibasyo_Chime.GuideText = Nothing
        Me.btnShiteibasyo_Chime.Location = New System.Drawing.Point(432, 75)
        Me.btnShiteibasyo_Chime.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnShiteibasyo_Chime.Method = ""
        Me.btnShiteibasyo_Chime.Name = "btnShiteibasyo_Chime"
        Me.btnShiteibasyo_Chime.Parameter = ""
        Me.btnShiteibasyo_Chime.Size = New System.Drawing.Size(80, 20)
        Me.btnShiteibasyo_Chime.TabIndex = 125
        Me.btnShiteibasyo_Chime.Tag = "cvs_tenpo_cd"
        Me.btnShiteibasyo_Chime.Text = "■保持する"
        Me.btnShiteibasyo_Chime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShiteibasyo_Chime.ToggledOffText = "■保持する"
        Me.btnShiteibasyo_Chime.ToggledOnText = "□保持しない"
        Me.btnShiteibasyo_Chime.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnShiteibasyo_Chime.UseVisualStyleBackColor = True
        Me.btnShiteibasyo_Chime.Value = Nothing
        '
        'lblShiteibasyo_Kibou2
        '
        Me.lblShiteibasyo_Kibou2.AutoSize = True
        Me.lblShiteibasyo_Kibou2.BackColor = System.Drawing.SystemColors.Control
        Me.lblShiteibasyo_Kibou2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblShiteibasyo_Kibou2.Group = Nothing
        Me.lblShiteibasyo_Kibou2.GuideText = Nothing
        Me.lblShiteibasyo_Kibou2.Location = New System.Drawing.Point(263, 78)
        Me.lblShiteibasyo_Kibou2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShiteibasyo_Kibou2.Name = "lblShiteibasyo_Kibou2"
        Me.lblShiteibasyo_Kibou2.Size = New System.Drawing.Size(47, 12)
        Me.lblShiteibasyo_Kibou2.TabIndex = 124
        Me.lblShiteibasyo_Kibou2.Text = "第2希望"
        Me.lblShiteibasyo_Kibou2.Value = "第2希望"
        '
        'btnShiteibasyo_Kibou2
        '
        Me.btnShiteibasyo_Kibou2.Assembly = ""
        Me.btnShiteibasyo_Kibou2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShiteibasyo_Kibou2.Group = Nothing
        Me.btnShiteibasyo_Kibou2.GuideText = Nothing
        Me.btnShiteibasyo_Kibou2.Location = New System.Drawing.Point(311, 75)
        Me.btnShiteibasyo_Kibou2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnShiteibasyo_Kibou2.Method = ""
        Me.btnShiteibasyo_Kibou2.Name = "btnShiteibasyo_Kibou2"
        Me.btnShiteibasyo_Kibou2.Parameter = ""
        Me.btnShiteibasyo_Kibou2.Size = New System.Drawing.Size(80, 20)
        Me.btnShiteibasyo_Kibou2.TabIndex = 123
        Me.btnShiteibasyo_Kibou2.Tag = "cvs_cvs_cd"
        Me.btnShiteibasyo_Kibou2.Text = "■保持する"
        Me.btnShiteibasyo_Kibou2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShiteibasyo_Kibou2.ToggledOffText = "■保持する"
        Me.btnShiteibasyo_Kibou2.ToggledOnText = "□保持しない"
        Me.btnShiteibasyo_Kibou2.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnShiteibasyo_Kibou2.UseVisualStyleBackColor = True
        Me.btnShiteibasyo_Kibou2.Value = Nothing
        '
        'lblShiteibasyo_Kibou1
        '
        Me.lblShiteibasyo_Kibou1.AutoSize = True
        Me.lblShiteibasyo_Kibou1.BackColor = System.Drawing.SystemColors.Control
        Me.lblShiteibasyo_Kibou1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblShiteibasyo_Kibou1.Group = Nothing
        Me.lblShiteibasyo_Kibou1.GuideText = Nothing
        Me.lblShiteibasyo_Kibou1.Location = New System.Drawing.Point(136, 78)
        Me.lblShiteibasyo_Kibou1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShiteibasyo_Kibou1.Name = "lblShiteibasyo_Kibou1"
        Me.lblShiteibasyo_Kibou1.Size = New System.Drawing.Size(47, 12)
        Me.lblShiteibasyo_Kibou1.TabIndex = 122
        Me.lblShiteibasyo_Kibou1.Text = "第1希望"
        Me.lblShiteibasyo_Kibou1.Value = "第1希望"
        '
        'btnShiteibasyo_Kibou1
        '
        Me.btnShiteibasyo_Kibou1.Assembly = ""
        Me.btnShiteibasyo_Kibou1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShiteibasyo_Kibou1.Group = Nothing
        Me.btnShiteibasyo_Kibou1.GuideText = Nothing
        Me.btnShiteibasyo_Kibou1.Location = New System.Drawing.Point(182, 75)
        Me.btnShiteibasyo_Kibou1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnShiteibasyo_Kibou1.Method = ""
        Me.btnShiteibasyo_Kibou1.Name = "btnShiteibasyo_Kibou1"
        Me.btnShiteibasyo_Kibou1.Parameter = ""
        Me.btnShiteibasyo_Kibou1.Size = New System.Drawing.Size(80, 20)
        Me.btnShiteibasyo_Kibou1.TabIndex = 129
        Me.btnShiteibasyo_Kibou1.Tag = "cvs_gyosya_cd"
        Me.btnShiteibasyo_Kibou1.Text = "■保持する"
        Me.btnShiteibasyo_Kibou1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShiteibasyo_Kibou1.ToggledOffText = "■保持する"
        Me.btnShiteibasyo_Kibou1.ToggledOnText = "□保持しない"
        Me.btnShiteibasyo_Kibou1.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnShiteibasyo_Kibou1.UseVisualStyleBackColor = True
        Me.btnShiteibasyo_Kibou1.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_08_02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "速達／配達指定"
        Me.Controls.Add(Me.btnShiteibasyo_Kibou1)
        Me.Controls.Add(Me.lblShiteibasyo)
        Me.Controls.Add(Me.btnShiteibasyo_flg)
        Me.Controls.Add(Me.lblShiteibasyo_Chime)
        Me.Controls.Add(Me.btnShiteibasyo_Chime)
        Me.Controls.Add(Me.lblShiteibasyo_Kibou2)
        Me.Controls.Add(Me.btnShiteibasyo_Kibou2)
        Me.Controls.Add(Me.lblShiteibasyo_Kibou1)
        Me.Controls.Add(Me.lblAddService)
        Me.Controls.Add(Me.lblHaitatsushitei_zon_kbn)
        Me.Controls.Add(Me.lblHaitatsushitei_ymd)
        Me.Controls.Add(Me.btnHaitatsushitei_zon_kbn)
        Me.Controls.Add(Me.btnHaitatsushitei_ymd)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.lblHaitatsushitei_sbt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnHaitatsushitei_sbt)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_08_02"
        Me.Size = New System.Drawing.Size(515, 100)
        Me.Controls.SetChildIndex(Me.btnHaitatsushitei_sbt, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.lblHaitatsushitei_sbt, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.btnHaitatsushitei_ymd, 0)
        Me.Controls.SetChildIndex(Me.btnHaitatsushitei_zon_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblHaitatsushitei_ymd, 0)
        Me.Controls.SetChildIndex(Me.lblHaitatsushitei_zon_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblAddService, 0)
        Me.Controls.SetChildIndex(Me.lblShiteibasyo_Kibou1, 0)
        Me.Controls.SetChildIndex(Me.btnShiteibasyo_Kibou2, 0)
        Me.Controls.SetChildIndex(Me.lblShiteibasyo_Kibou2, 0)
        Me.Controls.SetChildIndex(Me.btnShiteibasyo_Chime, 0)
        Me.Controls.SetChildIndex(Me.lblShiteibasyo_Chime, 0)
        Me.Controls.SetChildIndex(Me.btnShiteibasyo_flg, 0)
        Me.Controls.SetChildIndex(Me.lblShiteibasyo, 0)
        Me.Controls.SetChildIndex(Me.btnShiteibasyo_Kibou1, 0)
        CType(Me.lblHaitatsushitei_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHaitatsushitei_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaitatsushitei_zon_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHaitatsushitei_zon_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHaitatsushitei_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAddService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiteibasyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShiteibasyo_flg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiteibasyo_Chime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShiteibasyo_Chime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiteibasyo_Kibou2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShiteibasyo_Kibou2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShiteibasyo_Kibou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShiteibasyo_Kibou1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblHaitatsushitei_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnHaitatsushitei_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblHaitatsushitei_zon_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblHaitatsushitei_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnHaitatsushitei_zon_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnHaitatsushitei_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblAddService As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShiteibasyo As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnShiteibasyo_flg As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblShiteibasyo_Chime As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnShiteibasyo_Chime As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblShiteibasyo_Kibou2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnShiteibasyo_Kibou2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblShiteibasyo_Kibou1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnShiteibasyo_Kibou1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton

End Class
