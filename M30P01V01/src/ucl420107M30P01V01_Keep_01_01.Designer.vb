<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_01_01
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
        Me.lblHaisoyoteidd_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblSyukka_kigen_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTochaku_kigen_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblJyuchu_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblOkyakusama_kanri_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTsuiseki_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblDaihyo_tsuiseki_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnHaisoyoteidd_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnSyukka_kigen_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnTochaku_kigen_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnOkyakusama_kanri_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnJyuchu_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnTsuiseki_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnDaihyo_tsuiseki_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        CType(Me.lblHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyukka_kigen_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTochaku_kigen_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJyuchu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOkyakusama_kanri_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTsuiseki_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDaihyo_tsuiseki_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSyukka_kigen_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTochaku_kigen_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOkyakusama_kanri_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnJyuchu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTsuiseki_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDaihyo_tsuiseki_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHaisoyoteidd_ymd
        '
        Me.lblHaisoyoteidd_ymd.AutoSize = True
        Me.lblHaisoyoteidd_ymd.BackColor = System.Drawing.SystemColors.Control
        Me.lblHaisoyoteidd_ymd.Group = Nothing
        Me.lblHaisoyoteidd_ymd.GuideText = Nothing
        Me.lblHaisoyoteidd_ymd.Location = New System.Drawing.Point(224, 27)
        Me.lblHaisoyoteidd_ymd.Name = "lblHaisoyoteidd_ymd"
        Me.lblHaisoyoteidd_ymd.Size = New System.Drawing.Size(77, 12)
        Me.lblHaisoyoteidd_ymd.TabIndex = 74
        Me.lblHaisoyoteidd_ymd.Tag = "haisoyoteidd_ymd"
        Me.lblHaisoyoteidd_ymd.Text = "発送予定日時"
        Me.lblHaisoyoteidd_ymd.Value = "発送予定日時"
        '
        'lblSyukka_kigen_ymd
        '
        Me.lblSyukka_kigen_ymd.AutoSize = True
        Me.lblSyukka_kigen_ymd.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyukka_kigen_ymd.Group = Nothing
        Me.lblSyukka_kigen_ymd.GuideText = Nothing
        Me.lblSyukka_kigen_ymd.Location = New System.Drawing.Point(442, 27)
        Me.lblSyukka_kigen_ymd.Name = "lblSyukka_kigen_ymd"
        Me.lblSyukka_kigen_ymd.Size = New System.Drawing.Size(65, 12)
        Me.lblSyukka_kigen_ymd.TabIndex = 74
        Me.lblSyukka_kigen_ymd.Tag = "syukka_kigen_ymd"
        Me.lblSyukka_kigen_ymd.Text = "出荷期限日"
        Me.lblSyukka_kigen_ymd.Value = "出荷期限日"
        '
        'lblTochaku_kigen_ymd
        '
        Me.lblTochaku_kigen_ymd.AutoSize = True
        Me.lblTochaku_kigen_ymd.BackColor = System.Drawing.SystemColors.Control
        Me.lblTochaku_kigen_ymd.Group = Nothing
        Me.lblTochaku_kigen_ymd.GuideText = Nothing
        Me.lblTochaku_kigen_ymd.Location = New System.Drawing.Point(672, 27)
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
        Me.lblJyuchu_no.BackColor = System.Drawing.SystemColors.Control
        Me.lblJyuchu_no.Group = Nothing
        Me.lblJyuchu_no.GuideText = Nothing
        Me.lblJyuchu_no.Location = New System.Drawing.Point(248, 50)
        Me.lblJyuchu_no.Name = "lblJyuchu_no"
        Me.lblJyuchu_no.Size = New System.Drawing.Size(53, 12)
        Me.lblJyuchu_no.TabIndex = 81
        Me.lblJyuchu_no.Tag = "jyuchu_no"
        Me.lblJyuchu_no.Text = "受注番号"
        Me.lblJyuchu_no.Value = "受注番号"
        '
        'lblOkyakusama_kanri_no
        '
        Me.lblOkyakusama_kanri_no.AutoSize = True
        Me.lblOkyakusama_kanri_no.BackColor = System.Drawing.SystemColors.Control
        Me.lblOkyakusama_kanri_no.Group = Nothing
        Me.lblOkyakusama_kanri_no.GuideText = Nothing
        Me.lblOkyakusama_kanri_no.Location = New System.Drawing.Point(11, 51)
        Me.lblOkyakusama_kanri_no.Name = "lblOkyakusama_kanri_no"
        Me.lblOkyakusama_kanri_no.Size = New System.Drawing.Size(99, 12)
        Me.lblOkyakusama_kanri_no.TabIndex = 81
        Me.lblOkyakusama_kanri_no.Tag = "okyakusama_kanri_no"
        Me.lblOkyakusama_kanri_no.Text = "お客様側管理番号"
        Me.lblOkyakusama_kanri_no.Value = "お客様側管理番号"
        '
        'lblTsuiseki_no
        '
        Me.lblTsuiseki_no.AutoSize = True
        Me.lblTsuiseki_no.BackColor = System.Drawing.SystemColors.Control
        Me.lblTsuiseki_no.Group = Nothing
        Me.lblTsuiseki_no.GuideText = Nothing
        Me.lblTsuiseki_no.Location = New System.Drawing.Point(414, 50)
        Me.lblTsuiseki_no.Name = "lblTsuiseki_no"
        Me.lblTsuiseki_no.Size = New System.Drawing.Size(93, 12)
        Me.lblTsuiseki_no.TabIndex = 81
        Me.lblTsuiseki_no.Tag = "tsuiseki_no"
        Me.lblTsuiseki_no.Text = "お問い合わせ番号"
        Me.lblTsuiseki_no.Value = "お問い合わせ番号"
        Me.lblTsuiseki_no.Visible = False
        '
        'lblDaihyo_tsuiseki_no
        '
        Me.lblDaihyo_tsuiseki_no.AutoSize = True
        Me.lblDaihyo_tsuiseki_no.BackColor = System.Drawing.SystemColors.Control
        Me.lblDaihyo_tsuiseki_no.Group = Nothing
        Me.lblDaihyo_tsuiseki_no.GuideText = Nothing
        Me.lblDaihyo_tsuiseki_no.Location = New System.Drawing.Point(620, 51)
        Me.lblDaihyo_tsuiseki_no.Name = "lblDaihyo_tsuiseki_no"
        Me.lblDaihyo_tsuiseki_no.Size = New System.Drawing.Size(117, 12)
        Me.lblDaihyo_tsuiseki_no.TabIndex = 81
        Me.lblDaihyo_tsuiseki_no.Tag = "daihyo_tsuiseki_no"
        Me.lblDaihyo_tsuiseki_no.Text = "代表お問い合わせ番号"
        Me.lblDaihyo_tsuiseki_no.Value = "代表お問い合わせ番号"
        Me.lblDaihyo_tsuiseki_no.Visible = False
        '
        'btnHaisoyoteidd_ymd
        '
        Me.btnHaisoyoteidd_ymd.Assembly = ""
        Me.btnHaisoyoteidd_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnHaisoyoteidd_ymd.Group = Nothing
        Me.btnHaisoyoteidd_ymd.GuideText = Nothing
        Me.btnHaisoyoteidd_ymd.Location = New System.Drawing.Point(307, 22)
        Me.btnHaisoyoteidd_ymd.Method = ""
        Me.btnHaisoyoteidd_ymd.Name = "btnHaisoyoteidd_ymd"
        Me.btnHaisoyoteidd_ymd.Parameter = ""
        Me.btnHaisoyoteidd_ymd.Size = New System.Drawing.Size(104, 22)
        Me.btnHaisoyoteidd_ymd.TabIndex = 83
        Me.btnHaisoyoteidd_ymd.Tag = "haisoyoteidd_ymd"
        Me.btnHaisoyoteidd_ymd.Text = "■保持する"
        Me.btnHaisoyoteidd_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHaisoyoteidd_ymd.ToggledOffText = "■保持する"
        Me.btnHaisoyoteidd_ymd.ToggledOnText = "□保持しない"
        Me.btnHaisoyoteidd_ymd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnHaisoyoteidd_ymd.UseVisualStyleBackColor = True
        Me.btnHaisoyoteidd_ymd.Value = Nothing
        '
        'btnSyukka_kigen_ymd
        '
        Me.btnSyukka_kigen_ymd.Assembly = ""
        Me.btnSyukka_kigen_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSyukka_kigen_ymd.Group = Nothing
        Me.btnSyukka_kigen_ymd.GuideText = Nothing
        Me.btnSyukka_kigen_ymd.Location = New System.Drawing.Point(513, 22)
        Me.btnSyukka_kigen_ymd.Method = ""
        Me.btnSyukka_kigen_ymd.Name = "btnSyukka_kigen_ymd"
        Me.btnSyukka_kigen_ymd.Parameter = ""
        Me.btnSyukka_kigen_ymd.Size = New System.Drawing.Size(104, 22)
        Me.btnSyukka_kigen_ymd.TabIndex = 84
        Me.btnSyukka_kigen_ymd.Tag = "syukka_kigen_ymd"
        Me.btnSyukka_kigen_ymd.Text = "■保持する"
        Me.btnSyukka_kigen_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSyukka_kigen_ymd.ToggledOffText = "■保持する"
        Me.btnSyukka_kigen_ymd.ToggledOnText = "□保持しない"
        Me.btnSyukka_kigen_ymd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSyukka_kigen_ymd.UseVisualStyleBackColor = True
        Me.btnSyukka_kigen_ymd.Value = Nothing
        '
        'btnTochaku_kigen_ymd
        '
        Me.btnTochaku_kigen_ymd.Assembly = ""
        Me.btnTochaku_kigen_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTochaku_kigen_ymd.Group = Nothing
        Me.btnTochaku_kigen_ymd.GuideText = Nothing
        Me.btnTochaku_kigen_ymd.Location = New System.Drawing.Point(743, 22)
        Me.btnTochaku_kigen_ymd.Method = ""
        Me.btnTochaku_kigen_ymd.Name = "btnTochaku_kigen_ymd"
        Me.btnTochaku_kigen_ymd.Parameter = ""
        Me.btnTochaku_kigen_ymd.Size = New System.Drawing.Size(104, 22)
        Me.btnTochaku_kigen_ymd.TabIndex = 85
        Me.btnTochaku_kigen_ymd.Tag = "tochaku_kigen_ymd"
        Me.btnTochaku_kigen_ymd.Text = "■保持する"
        Me.btnTochaku_kigen_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTochaku_kigen_ymd.ToggledOffText = "■保持する"
        Me.btnTochaku_kigen_ymd.ToggledOnText = "□保持しない"
        Me.btnTochaku_kigen_ymd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnTochaku_kigen_ymd.UseVisualStyleBackColor = True
        Me.btnTochaku_kigen_ymd.Value = Nothing
        '
        'btnOkyakusama_kanri_no
        '
        Me.btnOkyakusama_kanri_no.Assembly = ""
        Me.btnOkyakusama_kanri_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnOkyakusama_kanri_no.Group = Nothing
        Me.btnOkyakusama_kanri_no.GuideText = Nothing
        Me.btnOkyakusama_kanri_no.Location = New System.Drawing.Point(114, 46)
        Me.btnOkyakusama_kanri_no.Method = ""
        Me.btnOkyakusama_kanri_no.Name = "btnOkyakusama_kanri_no"
        Me.btnOkyakusama_kanri_no.Parameter = ""
        Me.btnOkyakusama_kanri_no.Size = New System.Drawing.Size(104, 22)
        Me.btnOkyakusama_kanri_no.TabIndex = 86
        Me.btnOkyakusama_kanri_no.Tag = "okyakusama_kanri_no"
        Me.btnOkyakusama_kanri_no.Text = "■保持する"
        Me.btnOkyakusama_kanri_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOkyakusama_kanri_no.ToggledOffText = "■保持する"
        Me.btnOkyakusama_kanri_no.ToggledOnText = "□保持しない"
        Me.btnOkyakusama_kanri_no.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnOkyakusama_kanri_no.UseVisualStyleBackColor = True
        Me.btnOkyakusama_kanri_no.Value = Nothing
        '
        'btnJyuchu_no
        '
        Me.btnJyuchu_no.Assembly = ""
        Me.btnJyuchu_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnJyuchu_no.Group = Nothing
        Me.btnJyuchu_no.GuideText = Nothing
        Me.btnJyuchu_no.Location = New System.Drawing.Point(307, 46)
        Me.btnJyuchu_no.Method = ""
        Me.btnJyuchu_no.Name = "btnJyuchu_no"
        Me.btnJyuchu_no.Parameter = ""
        Me.btnJyuchu_no.Size = New System.Drawing.Size(104, 22)
        Me.btnJyuchu_no.TabIndex = 87
        Me.btnJyuchu_no.Tag = "jyuchu_no"
        Me.btnJyuchu_no.Text = "■保持する"
        Me.btnJyuchu_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJyuchu_no.ToggledOffText = "■保持する"
        Me.btnJyuchu_no.ToggledOnText = "□保持しない"
        Me.btnJyuchu_no.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnJyuchu_no.UseVisualStyleBackColor = True
        Me.btnJyuchu_no.Value = Nothing
        '
        'btnTsuiseki_no
        '
        Me.btnTsuiseki_no.Assembly = ""
        Me.btnTsuiseki_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTsuiseki_no.Group = Nothing
        Me.btnTsuiseki_no.GuideText = Nothing
        Me.btnTsuiseki_no.Location = New System.Drawing.Point(513, 45)
        Me.btnTsuiseki_no.Method = ""
        Me.btnTsuiseki_no.Name = "btnTsuiseki_no"
        Me.btnTsuiseki_no.Parameter = ""
        Me.btnTsuiseki_no.Size = New System.Drawing.Size(104, 22)
        Me.btnTsuiseki_no.TabIndex = 88
        Me.btnTsuiseki_no.Tag = "tsuiseki_no"
        Me.btnTsuiseki_no.Text = "■保持する"
        Me.btnTsuiseki_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTsuiseki_no.ToggledOffText = "■保持する"
        Me.btnTsuiseki_no.ToggledOnText = "□保持しない"
        Me.btnTsuiseki_no.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnTsuiseki_no.UseVisualStyleBackColor = True
        Me.btnTsuiseki_no.Value = Nothing
        Me.btnTsuiseki_no.Visible = False
        '
        'btnDaihyo_tsuiseki_no
        '
        Me.btnDaihyo_tsuiseki_no.Assembly = ""
        Me.btnDaihyo_tsuiseki_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnDaihyo_tsuiseki_no.Group = Nothing
        Me.btnDaihyo_tsuiseki_no.GuideText = Nothing
        Me.btnDaihyo_tsuiseki_no.Location = New System.Drawing.Point(743, 45)
        Me.btnDaihyo_tsuiseki_no.Method = ""
        Me.btnDaihyo_tsuiseki_no.Name = "btnDaihyo_tsuiseki_no"
        Me.btnDaihyo_tsuiseki_no.Parameter = ""
        Me.btnDaihyo_tsuiseki_no.Size = New System.Drawing.Size(104, 22)
        Me.btnDaihyo_tsuiseki_no.TabIndex = 89
        Me.btnDaihyo_tsuiseki_no.Tag = "daihyo_tsuiseki_no"
        Me.btnDaihyo_tsuiseki_no.Text = "■保持する"
        Me.btnDaihyo_tsuiseki_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDaihyo_tsuiseki_no.ToggledOffText = "■保持する"
        Me.btnDaihyo_tsuiseki_no.ToggledOnText = "□保持しない"
        Me.btnDaihyo_tsuiseki_no.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnDaihyo_tsuiseki_no.UseVisualStyleBackColor = True
        Me.btnDaihyo_tsuiseki_no.Value = Nothing
        Me.btnDaihyo_tsuiseki_no.Visible = False
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = Nothing
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(848, 22)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 99
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_01_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.Caption = "管理情報"
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnDaihyo_tsuiseki_no)
        Me.Controls.Add(Me.btnTsuiseki_no)
        Me.Controls.Add(Me.btnJyuchu_no)
        Me.Controls.Add(Me.btnOkyakusama_kanri_no)
        Me.Controls.Add(Me.btnTochaku_kigen_ymd)
        Me.Controls.Add(Me.btnSyukka_kigen_ymd)
        Me.Controls.Add(Me.btnHaisoyoteidd_ymd)
        Me.Controls.Add(Me.lblDaihyo_tsuiseki_no)
        Me.Controls.Add(Me.lblTsuiseki_no)
        Me.Controls.Add(Me.lblOkyakusama_kanri_no)
        Me.Controls.Add(Me.lblJyuchu_no)
        Me.Controls.Add(Me.lblHaisoyoteidd_ymd)
        Me.Controls.Add(Me.lblSyukka_kigen_ymd)
        Me.Controls.Add(Me.lblTochaku_kigen_ymd)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_01_01"
        Me.Size = New System.Drawing.Size(992, 73)
        Me.Tag = "grp_kanri"
        Me.Controls.SetChildIndex(Me.lblTochaku_kigen_ymd, 0)
        Me.Controls.SetChildIndex(Me.lblSyukka_kigen_ymd, 0)
        Me.Controls.SetChildIndex(Me.lblHaisoyoteidd_ymd, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.lblJyuchu_no, 0)
        Me.Controls.SetChildIndex(Me.lblOkyakusama_kanri_no, 0)
        Me.Controls.SetChildIndex(Me.lblTsuiseki_no, 0)
        Me.Controls.SetChildIndex(Me.lblDaihyo_tsuiseki_no, 0)
        Me.Controls.SetChildIndex(Me.btnHaisoyoteidd_ymd, 0)
        Me.Controls.SetChildIndex(Me.btnSyukka_kigen_ymd, 0)
        Me.Controls.SetChildIndex(Me.btnTochaku_kigen_ymd, 0)
        Me.Controls.SetChildIndex(Me.btnOkyakusama_kanri_no, 0)
        Me.Controls.SetChildIndex(Me.btnJyuchu_no, 0)
        Me.Controls.SetChildIndex(Me.btnTsuiseki_no, 0)
        Me.Controls.SetChildIndex(Me.btnDaihyo_tsuiseki_no, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        CType(Me.lblHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyukka_kigen_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTochaku_kigen_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJyuchu_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOkyakusama_kanri_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTsuiseki_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDaihyo_tsuiseki_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSyukka_kigen_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTochaku_kigen_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOkyakusama_kanri_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnJyuchu_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTsuiseki_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDaihyo_tsuiseki_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblHaisoyoteidd_ymd As LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSyukka_kigen_ymd As LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTochaku_kigen_ymd As LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblJyuchu_no As LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblOkyakusama_kanri_no As LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTsuiseki_no As LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblDaihyo_tsuiseki_no As LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnHaisoyoteidd_ymd As LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnSyukka_kigen_ymd As LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTochaku_kigen_ymd As LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnOkyakusama_kanri_no As LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnJyuchu_no As LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTsuiseki_no As LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnDaihyo_tsuiseki_no As LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As LabelPrintClient.Z01I01V01.Controls.ToggleButton
End Class
