<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_07_02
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
        Me.lblHorei_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblSize_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblOver_25kg_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblNote = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblWaremono_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblBinrui_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblShitadumi_ng_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblNamamono_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblSakasama_ng_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblYuso_kosu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnWaremono_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnBinrui_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnShitadumi_ng_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnnamamono_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnSakasama_ng_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnSize_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnOver_25kg_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnHorei_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnYuso_kosu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblHikikaekin_syuyaku_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnHikikaekin_syuyaku_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.BtnOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.LblOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        CType(Me.lblHorei_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSize_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOver_25kg_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWaremono_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBinrui_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShitadumi_ng_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNamamono_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakasama_ng_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblYuso_kosu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnWaremono_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBinrui_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShitadumi_ng_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnnamamono_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSakasama_ng_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSize_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOver_25kg_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHorei_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnYuso_kosu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHikikaekin_syuyaku_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHikikaekin_syuyaku_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'collapseBox
        '
        Me.collapseBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        '
        'lblHorei_sbt
        '
        Me.lblHorei_sbt.AutoSize = True
        Me.lblHorei_sbt.BackColor = System.Drawing.SystemColors.Control
        Me.lblHorei_sbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.lblHorei_sbt.GuideText = Nothing
        Me.lblHorei_sbt.Location = New System.Drawing.Point(10, 164)
        Me.lblHorei_sbt.Name = "lblHorei_sbt"
        Me.lblHorei_sbt.Size = New System.Drawing.Size(29, 12)
        Me.lblHorei_sbt.TabIndex = 84
        Me.lblHorei_sbt.Tag = "horei_sbt"
        Me.lblHorei_sbt.Text = "保冷"
        Me.lblHorei_sbt.Value = "保冷"
        '
        'lblSize_kbn
        '
        Me.lblSize_kbn.AutoSize = True
        Me.lblSize_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblSize_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.lblSize_kbn.GuideText = Nothing
        Me.lblSize_kbn.Location = New System.Drawing.Point(10, 140)
        Me.lblSize_kbn.Name = "lblSize_kbn"
        Me.lblSize_kbn.Size = New System.Drawing.Size(34, 12)
        Me.lblSize_kbn.TabIndex = 86
        Me.lblSize_kbn.Tag = "size_kbn"
        Me.lblSize_kbn.Text = "サイズ"
        Me.lblSize_kbn.Value = "サイズ"
        '
        'lblOver_25kg_kbn
        '
        Me.lblOver_25kg_kbn.AutoSize = True
        Me.lblOver_25kg_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblOver_25kg_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.lblOver_25kg_kbn.GuideText = Nothing
        Me.lblOver_25kg_kbn.Location = New System.Drawing.Point(208, 118)
        Me.lblOver_25kg_kbn.Name = "lblOver_25kg_kbn"
        Me.lblOver_25kg_kbn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblOver_25kg_kbn.Size = New System.Drawing.Size(65, 12)
        Me.lblOver_25kg_kbn.TabIndex = 88
        Me.lblOver_25kg_kbn.Tag = "over_25kg_kbn"
        Me.lblOver_25kg_kbn.Text = "25kg超荷物"
        Me.lblOver_25kg_kbn.Value = "25kg超荷物"
        Me.lblOver_25kg_kbn.Visible = False
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.BackColor = System.Drawing.SystemColors.Control
        Me.lblNote.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.lblNote.GuideText = Nothing
        Me.lblNote.Location = New System.Drawing.Point(7, 31)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(83, 12)
        Me.lblNote.TabIndex = 86
        Me.lblNote.Tag = ""
        Me.lblNote.Text = "お取扱いの注意"
        Me.lblNote.Value = "お取扱いの注意"
        '
        'lblWaremono_kbn
        '
        Me.lblWaremono_kbn.AutoSize = True
        Me.lblWaremono_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblWaremono_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.lblWaremono_kbn.GuideText = Nothing
        Me.lblWaremono_kbn.Location = New System.Drawing.Point(47, 51)
        Me.lblWaremono_kbn.Name = "lblWaremono_kbn"
        Me.lblWaremono_kbn.Size = New System.Drawing.Size(53, 12)
        Me.lblWaremono_kbn.TabIndex = 86
        Me.lblWaremono_kbn.Tag = "waremono_kbn"
        Me.lblWaremono_kbn.Text = "こわれもの"
        Me.lblWaremono_kbn.Value = "こわれもの"
        '
        'lblBinrui_kbn
        '
        Me.lblBinrui_kbn.AutoSize = True
        Me.lblBinrui_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblBinrui_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.lblBinrui_kbn.GuideText = Nothing
        Me.lblBinrui_kbn.Location = New System.Drawing.Point(47, 78)
        Me.lblBinrui_kbn.Name = "lblBinrui_kbn"
        Me.lblBinrui_kbn.Size = New System.Drawing.Size(34, 12)
        Me.lblBinrui_kbn.TabIndex = 86
        Me.lblBinrui_kbn.Tag = "binrui_kbn"
        Me.lblBinrui_kbn.Text = "ビン類"
        Me.lblBinrui_kbn.Value = "ビン類"
        '
        'lblShitadumi_ng_kbn
        '
        Me.lblShitadumi_ng_kbn.AutoSize = True
        Me.lblShitadumi_ng_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblShitadumi_ng_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.lblShitadumi_ng_kbn.GuideText = Nothing
        Me.lblShitadumi_ng_kbn.Location = New System.Drawing.Point(47, 105)
        Me.lblShitadumi_ng_kbn.Name = "lblShitadumi_ng_kbn"
        Me.lblShitadumi_ng_kbn.Size = New System.Drawing.Size(64, 12)
        Me.lblShitadumi_ng_kbn.TabIndex = 86
        Me.lblShitadumi_ng_kbn.Tag = "shitadumi_ng_kbn"
        Me.lblShitadumi_ng_kbn.Text = "下積み厳禁"
        Me.lblShitadumi_ng_kbn.Value = "下積み厳禁"
        '
        'lblNamamono_kbn
        '
        Me.lblNamamono_kbn.AutoSize = True
        Me.lblNamamono_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblNamamono_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.lblNamamono_kbn.GuideText = Nothing
        Me.lblNamamono_kbn.Location = New System.Drawing.Point(215, 53)
        Me.lblNamamono_kbn.Name = "lblNamamono_kbn"
        Me.lblNamamono_kbn.Size = New System.Drawing.Size(43, 12)
        Me.lblNamamono_kbn.TabIndex = 86
        Me.lblNamamono_kbn.Tag = ""
        Me.lblNamamono_kbn.Text = "なまもの"
        Me.lblNamamono_kbn.Value = "なまもの"
        '
        'lblSakasama_ng_kbn
        '
        Me.lblSakasama_ng_kbn.AutoSize = True
        Me.lblSakasama_ng_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblSakasama_ng_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.lblSakasama_ng_kbn.GuideText = Nothing
        Me.lblSakasama_ng_kbn.Location = New System.Drawing.Point(208, 78)
        Me.lblSakasama_ng_kbn.Name = "lblSakasama_ng_kbn"
        Me.lblSakasama_ng_kbn.Size = New System.Drawing.Size(58, 12)
        Me.lblSakasama_ng_kbn.TabIndex = 86
        Me.lblSakasama_ng_kbn.Tag = "sakasama_ng_kbn"
        Me.lblSakasama_ng_kbn.Text = "逆さま厳禁"
        Me.lblSakasama_ng_kbn.Value = "逆さま厳禁"
        '
        'lblYuso_kosu
        '
        Me.lblYuso_kosu.AutoSize = True
        Me.lblYuso_kosu.BackColor = System.Drawing.SystemColors.Control
        Me.lblYuso_kosu.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.lblYuso_kosu.GuideText = Nothing
        Me.lblYuso_kosu.Location = New System.Drawing.Point(10, 187)
        Me.lblYuso_kosu.Name = "lblYuso_kosu"
        Me.lblYuso_kosu.Size = New System.Drawing.Size(65, 12)
        Me.lblYuso_kosu.TabIndex = 90
        Me.lblYuso_kosu.Tag = "yuso_kosu"
        Me.lblYuso_kosu.Text = "複数個口数"
        Me.lblYuso_kosu.Value = "複数個口数"
        '
        'btnWaremono_kbn
        '
        Me.btnWaremono_kbn.Assembly = ""
        Me.btnWaremono_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnWaremono_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.btnWaremono_kbn.GuideText = Nothing
        Me.btnWaremono_kbn.Location = New System.Drawing.Point(109, 46)
        Me.btnWaremono_kbn.Method = ""
        Me.btnWaremono_kbn.Name = "btnWaremono_kbn"
        Me.btnWaremono_kbn.Parameter = ""
        Me.btnWaremono_kbn.Size = New System.Drawing.Size(86, 22)
        Me.btnWaremono_kbn.TabIndex = 91
        Me.btnWaremono_kbn.Tag = "waremono_kbn"
        Me.btnWaremono_kbn.Text = "■保持する"
        Me.btnWaremono_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnWaremono_kbn.ToggledOffText = "■保持する"
        Me.btnWaremono_kbn.ToggledOnText = "□保持しない"
        Me.btnWaremono_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnWaremono_kbn.UseVisualStyleBackColor = True
        Me.btnWaremono_kbn.Value = Nothing
        '
        'btnBinrui_kbn
        '
        Me.btnBinrui_kbn.Assembly = ""
        Me.btnBinrui_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnBinrui_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.btnBinrui_kbn.GuideText = Nothing
        Me.btnBinrui_kbn.Location = New System.Drawing.Point(109, 73)
        Me.btnBinrui_kbn.Method = ""
        Me.btnBinrui_kbn.Name = "btnBinrui_kbn"
        Me.btnBinrui_kbn.Parameter = ""
        Me.btnBinrui_kbn.Size = New System.Drawing.Size(86, 22)
        Me.btnBinrui_kbn.TabIndex = 92
        Me.btnBinrui_kbn.Tag = "binrui_kbn"
        Me.btnBinrui_kbn.Text = "■保持する"
        Me.btnBinrui_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBinrui_kbn.ToggledOffText = "■保持する"
        Me.btnBinrui_kbn.ToggledOnText = "□保持しない"
        Me.btnBinrui_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnBinrui_kbn.UseVisualStyleBackColor = True
        Me.btnBinrui_kbn.Value = Nothing
        '
        'btnShitadumi_ng_kbn
        '
        Me.btnShitadumi_ng_kbn.Assembly = ""
        Me.btnShitadumi_ng_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShitadumi_ng_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.btnShitadumi_ng_kbn.GuideText = Nothing
        Me.btnShitadumi_ng_kbn.Location = New System.Drawing.Point(109, 100)
        Me.btnShitadumi_ng_kbn.Method = ""
        Me.btnShitadumi_ng_kbn.Name = "btnShitadumi_ng_kbn"
        Me.btnShitadumi_ng_kbn.Parameter = ""
        Me.btnShitadumi_ng_kbn.Size = New System.Drawing.Size(86, 22)
        Me.btnShitadumi_ng_kbn.TabIndex = 93
        Me.btnShitadumi_ng_kbn.Tag = "shitadumi_ng_kbn"
        Me.btnShitadumi_ng_kbn.Text = "■保持する"
        Me.btnShitadumi_ng_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShitadumi_ng_kbn.ToggledOffText = "■保持する"
        Me.btnShitadumi_ng_kbn.ToggledOnText = "□保持しない"
        Me.btnShitadumi_ng_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnShitadumi_ng_kbn.UseVisualStyleBackColor = True
        Me.btnShitadumi_ng_kbn.Value = Nothing
        '
        'btnnamamono_kbn
        '
        Me.btnnamamono_kbn.Assembly = ""
        Me.btnnamamono_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnnamamono_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.btnnamamono_kbn.GuideText = Nothing
        Me.btnnamamono_kbn.Location = New System.Drawing.Point(265, 46)
        Me.btnnamamono_kbn.Method = ""
        Me.btnnamamono_kbn.Name = "btnnamamono_kbn"
        Me.btnnamamono_kbn.Parameter = ""
        Me.btnnamamono_kbn.Size = New System.Drawing.Size(90, 22)
        Me.btnnamamono_kbn.TabIndex = 94
        Me.btnnamamono_kbn.Tag = "namamono_kbn"
        Me.btnnamamono_kbn.Text = "■保持する"
        Me.btnnamamono_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnnamamono_kbn.ToggledOffText = "■保持する"
        Me.btnnamamono_kbn.ToggledOnText = "□保持しない"
        Me.btnnamamono_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnnamamono_kbn.UseVisualStyleBackColor = True
        Me.btnnamamono_kbn.Value = Nothing
        '
        'btnSakasama_ng_kbn
        '
        Me.btnSakasama_ng_kbn.Assembly = ""
        Me.btnSakasama_ng_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSakasama_ng_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.btnSakasama_ng_kbn.GuideText = Nothing
        Me.btnSakasama_ng_kbn.Location = New System.Drawing.Point(265, 73)
        Me.btnSakasama_ng_kbn.Method = ""
        Me.btnSakasama_ng_kbn.Name = "btnSakasama_ng_kbn"
        Me.btnSakasama_ng_kbn.Parameter = ""
        Me.btnSakasama_ng_kbn.Size = New System.Drawing.Size(90, 22)
        Me.btnSakasama_ng_kbn.TabIndex = 95
        Me.btnSakasama_ng_kbn.Tag = "sakasama_ng_kbn"
        Me.btnSakasama_ng_kbn.Text = "■保持する"
        Me.btnSakasama_ng_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSakasama_ng_kbn.ToggledOffText = "■保持する"
        Me.btnSakasama_ng_kbn.ToggledOnText = "□保持しない"
        Me.btnSakasama_ng_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSakasama_ng_kbn.UseVisualStyleBackColor = True
        Me.btnSakasama_ng_kbn.Value = Nothing
        '
        'btnSize_kbn
        '
        Me.btnSize_kbn.Assembly = ""
        Me.btnSize_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSize_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.btnSize_kbn.GuideText = Nothing
        Me.btnSize_kbn.Location = New System.Drawing.Point(71, 135)
        Me.btnSize_kbn.Method = ""
        Me.btnSize_kbn.Name = "btnSize_kbn"
        Me.btnSize_kbn.Parameter = ""
        Me.btnSize_kbn.Size = New System.Drawing.Size(104, 22)
        Me.btnSize_kbn.TabIndex = 96
        Me.btnSize_kbn.Tag = "size_kbn"
        Me.btnSize_kbn.Text = "■保持する"
        Me.btnSize_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSize_kbn.ToggledOffText = "■保持する"
        Me.btnSize_kbn.ToggledOnText = "□保持しない"
        Me.btnSize_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSize_kbn.UseVisualStyleBackColor = True
        Me.btnSize_kbn.Value = Nothing
        '
        'btnOver_25kg_kbn
        '
        Me.btnOver_25kg_kbn.Assembly = ""
        Me.btnOver_25kg_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnOver_25kg_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.btnOver_25kg_kbn.GuideText = Nothing
        Me.btnOver_25kg_kbn.Location = New System.Drawing.Point(272, 112)
        Me.btnOver_25kg_kbn.Method = ""
        Me.btnOver_25kg_kbn.Name = "btnOver_25kg_kbn"
        Me.btnOver_25kg_kbn.Parameter = ""
        Me.btnOver_25kg_kbn.Size = New System.Drawing.Size(83, 22)
        Me.btnOver_25kg_kbn.TabIndex = 97
        Me.btnOver_25kg_kbn.Tag = "over_25kg_kbn"
        Me.btnOver_25kg_kbn.Text = "■保持する"
        Me.btnOver_25kg_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOver_25kg_kbn.ToggledOffText = "■保持する"
        Me.btnOver_25kg_kbn.ToggledOnText = "□保持しない"
        Me.btnOver_25kg_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnOver_25kg_kbn.UseVisualStyleBackColor = True
        Me.btnOver_25kg_kbn.Value = Nothing
        Me.btnOver_25kg_kbn.Visible = False
        '
        'btnHorei_sbt
        '
        Me.btnHorei_sbt.Assembly = ""
        Me.btnHorei_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnHorei_sbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.btnHorei_sbt.GuideText = Nothing
        Me.btnHorei_sbt.Location = New System.Drawing.Point(71, 159)
        Me.btnHorei_sbt.Method = ""
        Me.btnHorei_sbt.Name = "btnHorei_sbt"
        Me.btnHorei_sbt.Parameter = ""
        Me.btnHorei_sbt.Size = New System.Drawing.Size(177, 22)
        Me.btnHorei_sbt.TabIndex = 98
        Me.btnHorei_sbt.Tag = "horei_sbt"
        Me.btnHorei_sbt.Text = "■保持する"
        Me.btnHorei_sbt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHorei_sbt.ToggledOffText = "■保持する"
        Me.btnHorei_sbt.ToggledOnText = "□保持しない"
        Me.btnHorei_sbt.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnHorei_sbt.UseVisualStyleBackColor = True
        Me.btnHorei_sbt.Value = Nothing
        '
        'btnYuso_kosu
        '
        Me.btnYuso_kosu.Assembly = ""
        Me.btnYuso_kosu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnYuso_kosu.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.btnYuso_kosu.GuideText = Nothing
        Me.btnYuso_kosu.Location = New System.Drawing.Point(78, 182)
        Me.btnYuso_kosu.Method = ""
        Me.btnYuso_kosu.Name = "btnYuso_kosu"
        Me.btnYuso_kosu.Parameter = ""
        Me.btnYuso_kosu.Size = New System.Drawing.Size(104, 22)
        Me.btnYuso_kosu.TabIndex = 100
        Me.btnYuso_kosu.Tag = "yuso_kosu"
        Me.btnYuso_kosu.Text = "■保持する"
        Me.btnYuso_kosu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnYuso_kosu.ToggledOffText = "■保持する"
        Me.btnYuso_kosu.ToggledOnText = "□保持しない"
        Me.btnYuso_kosu.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnYuso_kosu.UseVisualStyleBackColor = True
        Me.btnYuso_kosu.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(227, 23)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 101
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'lblHikikaekin_syuyaku_kbn
        '
        Me.lblHikikaekin_syuyaku_kbn.AutoSize = True
        Me.lblHikikaekin_syuyaku_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblHikikaekin_syuyaku_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.lblHikikaekin_syuyaku_kbn.GuideText = Nothing
        Me.lblHikikaekin_syuyaku_kbn.Location = New System.Drawing.Point(185, 187)
        Me.lblHikikaekin_syuyaku_kbn.Name = "lblHikikaekin_syuyaku_kbn"
        Me.lblHikikaekin_syuyaku_kbn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHikikaekin_syuyaku_kbn.Size = New System.Drawing.Size(65, 12)
        Me.lblHikikaekin_syuyaku_kbn.TabIndex = 88
        Me.lblHikikaekin_syuyaku_kbn.Tag = "hikikaekin_syuyaku_kbn"
        Me.lblHikikaekin_syuyaku_kbn.Text = "引換金集約"
        Me.lblHikikaekin_syuyaku_kbn.Value = "引換金集約"
        '
        'btnHikikaekin_syuyaku_kbn
        '
        Me.btnHikikaekin_syuyaku_kbn.Assembly = ""
        Me.btnHikikaekin_syuyaku_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnHikikaekin_syuyaku_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.btnHikikaekin_syuyaku_kbn.GuideText = Nothing
        Me.btnHikikaekin_syuyaku_kbn.Location = New System.Drawing.Point(251, 182)
        Me.btnHikikaekin_syuyaku_kbn.Method = ""
        Me.btnHikikaekin_syuyaku_kbn.Name = "btnHikikaekin_syuyaku_kbn"
        Me.btnHikikaekin_syuyaku_kbn.Parameter = ""
        Me.btnHikikaekin_syuyaku_kbn.Size = New System.Drawing.Size(104, 22)
        Me.btnHikikaekin_syuyaku_kbn.TabIndex = 97
        Me.btnHikikaekin_syuyaku_kbn.Tag = "hikikaekin_syuyaku_kbn"
        Me.btnHikikaekin_syuyaku_kbn.Text = "■保持する"
        Me.btnHikikaekin_syuyaku_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHikikaekin_syuyaku_kbn.ToggledOffText = "■保持する"
        Me.btnHikikaekin_syuyaku_kbn.ToggledOnText = "□保持しない"
        Me.btnHikikaekin_syuyaku_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnHikikaekin_syuyaku_kbn.UseVisualStyleBackColor = True
        Me.btnHikikaekin_syuyaku_kbn.Value = Nothing
        '
        'BtnOrderYmd
        '
        Me.BtnOrderYmd.Assembly = ""
        Me.BtnOrderYmd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.BtnOrderYmd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.BtnOrderYmd.GuideText = Nothing
        Me.BtnOrderYmd.Location = New System.Drawing.Point(240, 135)
        Me.BtnOrderYmd.Method = ""
        Me.BtnOrderYmd.Name = "BtnOrderYmd"
        Me.BtnOrderYmd.Parameter = ""
        Me.BtnOrderYmd.Size = New System.Drawing.Size(79, 22)
        Me.BtnOrderYmd.TabIndex = 97
        Me.BtnOrderYmd.Tag = "field_yobi07"
        Me.BtnOrderYmd.Text = "■保持する"
        Me.BtnOrderYmd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnOrderYmd.ToggledOffText = "■保持する"
        Me.BtnOrderYmd.ToggledOnText = "□保持しない"
        Me.BtnOrderYmd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.BtnOrderYmd.UseVisualStyleBackColor = True
        Me.BtnOrderYmd.Value = Nothing
        '
        'LblOrderYmd
        '
        Me.LblOrderYmd.AutoSize = True
        Me.LblOrderYmd.BackColor = System.Drawing.SystemColors.Control
        Me.LblOrderYmd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LblOrderYmd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Keep
        Me.LblOrderYmd.GuideText = Nothing
        Me.LblOrderYmd.Location = New System.Drawing.Point(197, 140)
        Me.LblOrderYmd.Name = "LblOrderYmd"
        Me.LblOrderYmd.Size = New System.Drawing.Size(41, 12)
        Me.LblOrderYmd.TabIndex = 103
        Me.LblOrderYmd.Text = "注文日"
        Me.LblOrderYmd.Value = "注文日"
        '
        'ucl420107M30P01V01_Keep_07_02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "商品情報"
        Me.Controls.Add(Me.BtnOrderYmd)
        Me.Controls.Add(Me.LblOrderYmd)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnYuso_kosu)
        Me.Controls.Add(Me.btnHorei_sbt)
        Me.Controls.Add(Me.btnHikikaekin_syuyaku_kbn)
        Me.Controls.Add(Me.btnOver_25kg_kbn)
        Me.Controls.Add(Me.btnSize_kbn)
        Me.Controls.Add(Me.btnSakasama_ng_kbn)
        Me.Controls.Add(Me.btnnamamono_kbn)
        Me.Controls.Add(Me.btnShitadumi_ng_kbn)
        Me.Controls.Add(Me.btnBinrui_kbn)
        Me.Controls.Add(Me.btnWaremono_kbn)
        Me.Controls.Add(Me.lblYuso_kosu)
        Me.Controls.Add(Me.lblHikikaekin_syuyaku_kbn)
        Me.Controls.Add(Me.lblOver_25kg_kbn)
        Me.Controls.Add(Me.lblSakasama_ng_kbn)
        Me.Controls.Add(Me.lblNamamono_kbn)
        Me.Controls.Add(Me.lblShitadumi_ng_kbn)
        Me.Controls.Add(Me.lblBinrui_kbn)
        Me.Controls.Add(Me.lblWaremono_kbn)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.lblSize_kbn)
        Me.Controls.Add(Me.lblHorei_sbt)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_07_02"
        Me.Size = New System.Drawing.Size(358, 207)
        Me.Tag = "grp_shohin"
        Me.Controls.SetChildIndex(Me.lblHorei_sbt, 0)
        Me.Controls.SetChildIndex(Me.lblSize_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblNote, 0)
        Me.Controls.SetChildIndex(Me.lblWaremono_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblBinrui_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblShitadumi_ng_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblNamamono_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblSakasama_ng_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblOver_25kg_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblHikikaekin_syuyaku_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblYuso_kosu, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnWaremono_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnBinrui_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnShitadumi_ng_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnnamamono_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnSakasama_ng_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnSize_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnOver_25kg_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnHikikaekin_syuyaku_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnHorei_sbt, 0)
        Me.Controls.SetChildIndex(Me.btnYuso_kosu, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.LblOrderYmd, 0)
        Me.Controls.SetChildIndex(Me.BtnOrderYmd, 0)
        CType(Me.lblHorei_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSize_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOver_25kg_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWaremono_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBinrui_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShitadumi_ng_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNamamono_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakasama_ng_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblYuso_kosu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnWaremono_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBinrui_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShitadumi_ng_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnnamamono_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSakasama_ng_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSize_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOver_25kg_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHorei_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnYuso_kosu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHikikaekin_syuyaku_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHikikaekin_syuyaku_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblHorei_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSize_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblOver_25kg_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblNote As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblWaremono_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblBinrui_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShitadumi_ng_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblNamamono_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSakasama_ng_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblYuso_kosu As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnWaremono_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnBinrui_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnShitadumi_ng_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnnamamono_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnSakasama_ng_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnSize_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnOver_25kg_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnHorei_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnYuso_kosu As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblHikikaekin_syuyaku_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnHikikaekin_syuyaku_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents BtnOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents LblOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx

End Class
