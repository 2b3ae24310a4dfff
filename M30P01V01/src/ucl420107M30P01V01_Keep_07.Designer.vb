<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_07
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblShohin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblJyuchu_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTyuuijikou = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblSize_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblHorei_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblOver_25kg_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblNimotsu_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnShohin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnSize_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnJyuchu_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnHorei_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnTyuuijikou = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnOver_25kg_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnNimotsu_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.LblOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.BtnOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        CType(Me.lblShohin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJyuchu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTyuuijikou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSize_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHorei_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOver_25kg_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNimotsu_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShohin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSize_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnJyuchu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHorei_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTyuuijikou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOver_25kg_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNimotsu_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'collapseBox
        '
        Me.collapseBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        '
        'lblShohin_nm
        '
        Me.lblShohin_nm.AutoSize = True
        Me.lblShohin_nm.BackColor = System.Drawing.SystemColors.Control
        Me.lblShohin_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblShohin_nm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShohin_nm.GuideText = Nothing
        Me.lblShohin_nm.Location = New System.Drawing.Point(10, 26)
        Me.lblShohin_nm.Name = "lblShohin_nm"
        Me.lblShohin_nm.Size = New System.Drawing.Size(29, 12)
        Me.lblShohin_nm.TabIndex = 78
        Me.lblShohin_nm.Text = "品名"
        Me.lblShohin_nm.Value = "品名"
        '
        'lblJyuchu_no
        '
        Me.lblJyuchu_no.AutoSize = True
        Me.lblJyuchu_no.BackColor = System.Drawing.SystemColors.Control
        Me.lblJyuchu_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblJyuchu_no.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblJyuchu_no.GuideText = Nothing
        Me.lblJyuchu_no.Location = New System.Drawing.Point(251, 27)
        Me.lblJyuchu_no.Name = "lblJyuchu_no"
        Me.lblJyuchu_no.Size = New System.Drawing.Size(53, 12)
        Me.lblJyuchu_no.TabIndex = 79
        Me.lblJyuchu_no.Text = "受注番号"
        Me.lblJyuchu_no.Value = "受注番号"
        '
        'lblTyuuijikou
        '
        Me.lblTyuuijikou.AutoSize = True
        Me.lblTyuuijikou.BackColor = System.Drawing.SystemColors.Control
        Me.lblTyuuijikou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTyuuijikou.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTyuuijikou.GuideText = Nothing
        Me.lblTyuuijikou.Location = New System.Drawing.Point(476, 27)
        Me.lblTyuuijikou.Name = "lblTyuuijikou"
        Me.lblTyuuijikou.Size = New System.Drawing.Size(83, 12)
        Me.lblTyuuijikou.TabIndex = 80
        Me.lblTyuuijikou.Text = "お取扱いの注意"
        Me.lblTyuuijikou.Value = "お取扱いの注意"
        '
        'lblSize_kbn
        '
        Me.lblSize_kbn.AutoSize = True
        Me.lblSize_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblSize_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSize_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSize_kbn.GuideText = Nothing
        Me.lblSize_kbn.Location = New System.Drawing.Point(10, 47)
        Me.lblSize_kbn.Name = "lblSize_kbn"
        Me.lblSize_kbn.Size = New System.Drawing.Size(34, 12)
        Me.lblSize_kbn.TabIndex = 81
        Me.lblSize_kbn.Text = "サイズ"
        Me.lblSize_kbn.Value = "サイズ"
        '
        'lblHorei_sbt
        '
        Me.lblHorei_sbt.AutoSize = True
        Me.lblHorei_sbt.BackColor = System.Drawing.SystemColors.Control
        Me.lblHorei_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblHorei_sbt.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblHorei_sbt.GuideText = Nothing
        Me.lblHorei_sbt.Location = New System.Drawing.Point(251, 47)
        Me.lblHorei_sbt.Name = "lblHorei_sbt"
        Me.lblHorei_sbt.Size = New System.Drawing.Size(29, 12)
        Me.lblHorei_sbt.TabIndex = 82
        Me.lblHorei_sbt.Text = "保冷"
        Me.lblHorei_sbt.Value = "保冷"
        '
        'lblOver_25kg_kbn
        '
        Me.lblOver_25kg_kbn.AutoSize = True
        Me.lblOver_25kg_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblOver_25kg_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblOver_25kg_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblOver_25kg_kbn.GuideText = Nothing
        Me.lblOver_25kg_kbn.Location = New System.Drawing.Point(694, 47)
        Me.lblOver_25kg_kbn.Name = "lblOver_25kg_kbn"
        Me.lblOver_25kg_kbn.Size = New System.Drawing.Size(65, 12)
        Me.lblOver_25kg_kbn.TabIndex = 83
        Me.lblOver_25kg_kbn.Text = "25kg超荷物"
        Me.lblOver_25kg_kbn.Value = "25kg超荷物"
        Me.lblOver_25kg_kbn.Visible = False
        '
        'lblNimotsu_amn
        '
        Me.lblNimotsu_amn.AutoSize = True
        Me.lblNimotsu_amn.BackColor = System.Drawing.SystemColors.Control
        Me.lblNimotsu_amn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblNimotsu_amn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblNimotsu_amn.GuideText = Nothing
        Me.lblNimotsu_amn.Location = New System.Drawing.Point(843, 47)
        Me.lblNimotsu_amn.Name = "lblNimotsu_amn"
        Me.lblNimotsu_amn.Size = New System.Drawing.Size(53, 12)
        Me.lblNimotsu_amn.TabIndex = 84
        Me.lblNimotsu_amn.Text = "荷物価格"
        Me.lblNimotsu_amn.Value = "荷物価格"
        Me.lblNimotsu_amn.Visible = False
        '
        'btnShohin_nm
        '
        Me.btnShohin_nm.Assembly = ""
        Me.btnShohin_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShohin_nm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnShohin_nm.GuideText = Nothing
        Me.btnShohin_nm.Location = New System.Drawing.Point(69, 22)
        Me.btnShohin_nm.Method = ""
        Me.btnShohin_nm.Name = "btnShohin_nm"
        Me.btnShohin_nm.Parameter = ""
        Me.btnShohin_nm.Size = New System.Drawing.Size(140, 22)
        Me.btnShohin_nm.TabIndex = 97
        Me.btnShohin_nm.Tag = "shohin_nm"
        Me.btnShohin_nm.Text = "■保持する"
        Me.btnShohin_nm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShohin_nm.ToggledOffText = "■保持する"
        Me.btnShohin_nm.ToggledOnText = "□保持しない"
        Me.btnShohin_nm.ToggleState = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnShohin_nm.UseVisualStyleBackColor = True
        Me.btnShohin_nm.Value = Nothing
        '
        'btnSize_kbn
        '
        Me.btnSize_kbn.Assembly = ""
        Me.btnSize_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSize_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSize_kbn.GuideText = Nothing
        Me.btnSize_kbn.Location = New System.Drawing.Point(69, 43)
        Me.btnSize_kbn.Method = ""
        Me.btnSize_kbn.Name = "btnSize_kbn"
        Me.btnSize_kbn.Parameter = ""
        Me.btnSize_kbn.Size = New System.Drawing.Size(115, 22)
        Me.btnSize_kbn.TabIndex = 97
        Me.btnSize_kbn.Tag = "size_kbn"
        Me.btnSize_kbn.Text = "■保持する"
        Me.btnSize_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSize_kbn.ToggledOffText = "■保持する"
        Me.btnSize_kbn.ToggledOnText = "□保持しない"
        Me.btnSize_kbn.ToggleState = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSize_kbn.UseVisualStyleBackColor = True
        Me.btnSize_kbn.Value = Nothing
        '
        'btnJyuchu_no
        '
        Me.btnJyuchu_no.Assembly = ""
        Me.btnJyuchu_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnJyuchu_no.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnJyuchu_no.GuideText = Nothing
        Me.btnJyuchu_no.Location = New System.Drawing.Point(311, 22)
        Me.btnJyuchu_no.Method = ""
        Me.btnJyuchu_no.Name = "btnJyuchu_no"
        Me.btnJyuchu_no.Parameter = ""
        Me.btnJyuchu_no.Size = New System.Drawing.Size(133, 22)
        Me.btnJyuchu_no.TabIndex = 97
        Me.btnJyuchu_no.Tag = "jyuchu_no"
        Me.btnJyuchu_no.Text = "■保持する"
        Me.btnJyuchu_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJyuchu_no.ToggledOffText = "■保持する"
        Me.btnJyuchu_no.ToggledOnText = "□保持しない"
        Me.btnJyuchu_no.ToggleState = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnJyuchu_no.UseVisualStyleBackColor = True
        Me.btnJyuchu_no.Value = Nothing
        '
        'btnHorei_sbt
        '
        Me.btnHorei_sbt.Assembly = ""
        Me.btnHorei_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnHorei_sbt.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnHorei_sbt.GuideText = Nothing
        Me.btnHorei_sbt.Location = New System.Drawing.Point(311, 43)
        Me.btnHorei_sbt.Method = ""
        Me.btnHorei_sbt.Name = "btnHorei_sbt"
        Me.btnHorei_sbt.Parameter = ""
        Me.btnHorei_sbt.Size = New System.Drawing.Size(133, 22)
        Me.btnHorei_sbt.TabIndex = 97
        Me.btnHorei_sbt.Tag = "horei_sbt"
        Me.btnHorei_sbt.Text = "■保持する"
        Me.btnHorei_sbt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHorei_sbt.ToggledOffText = "■保持する"
        Me.btnHorei_sbt.ToggledOnText = "□保持しない"
        Me.btnHorei_sbt.ToggleState = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnHorei_sbt.UseVisualStyleBackColor = True
        Me.btnHorei_sbt.Value = Nothing
        '
        'btnTyuuijikou
        '
        Me.btnTyuuijikou.Assembly = ""
        Me.btnTyuuijikou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTyuuijikou.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTyuuijikou.GuideText = Nothing
        Me.btnTyuuijikou.Location = New System.Drawing.Point(562, 22)
        Me.btnTyuuijikou.Method = ""
        Me.btnTyuuijikou.Name = "btnTyuuijikou"
        Me.btnTyuuijikou.Parameter = ""
        Me.btnTyuuijikou.Size = New System.Drawing.Size(129, 22)
        Me.btnTyuuijikou.TabIndex = 97
        Me.btnTyuuijikou.Tag = "waremono_kbn"
        Me.btnTyuuijikou.Text = "■保持する"
        Me.btnTyuuijikou.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTyuuijikou.ToggledOffText = "■保持する"
        Me.btnTyuuijikou.ToggledOnText = "□保持しない"
        Me.btnTyuuijikou.ToggleState = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnTyuuijikou.UseVisualStyleBackColor = True
        Me.btnTyuuijikou.Value = Nothing
        '
        'btnOver_25kg_kbn
        '
        Me.btnOver_25kg_kbn.Assembly = ""
        Me.btnOver_25kg_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnOver_25kg_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnOver_25kg_kbn.GuideText = Nothing
        Me.btnOver_25kg_kbn.Location = New System.Drawing.Point(759, 43)
        Me.btnOver_25kg_kbn.Method = ""
        Me.btnOver_25kg_kbn.Name = "btnOver_25kg_kbn"
        Me.btnOver_25kg_kbn.Parameter = ""
        Me.btnOver_25kg_kbn.Size = New System.Drawing.Size(80, 22)
        Me.btnOver_25kg_kbn.TabIndex = 97
        Me.btnOver_25kg_kbn.Tag = "over_25kg_kbn"
        Me.btnOver_25kg_kbn.Text = "■保持する"
        Me.btnOver_25kg_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOver_25kg_kbn.ToggledOffText = "■保持する"
        Me.btnOver_25kg_kbn.ToggledOnText = "□保持しない"
        Me.btnOver_25kg_kbn.ToggleState = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnOver_25kg_kbn.UseVisualStyleBackColor = True
        Me.btnOver_25kg_kbn.Value = Nothing
        Me.btnOver_25kg_kbn.Visible = False
        '
        'btnNimotsu_amn
        '
        Me.btnNimotsu_amn.Assembly = ""
        Me.btnNimotsu_amn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnNimotsu_amn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnNimotsu_amn.GuideText = Nothing
        Me.btnNimotsu_amn.Location = New System.Drawing.Point(897, 43)
        Me.btnNimotsu_amn.Method = ""
        Me.btnNimotsu_amn.Name = "btnNimotsu_amn"
        Me.btnNimotsu_amn.Parameter = ""
        Me.btnNimotsu_amn.Size = New System.Drawing.Size(80, 22)
        Me.btnNimotsu_amn.TabIndex = 97
        Me.btnNimotsu_amn.Tag = "nimotsu_amn"
        Me.btnNimotsu_amn.Text = "■保持する"
        Me.btnNimotsu_amn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNimotsu_amn.ToggledOffText = "■保持する"
        Me.btnNimotsu_amn.ToggledOnText = "□保持しない"
        Me.btnNimotsu_amn.ToggleState = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnNimotsu_amn.UseVisualStyleBackColor = True
        Me.btnNimotsu_amn.Value = Nothing
        Me.btnNimotsu_amn.Visible = False
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(848, 22)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 98
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'LblOrderYmd
        '
        Me.LblOrderYmd.AutoSize = True
        Me.LblOrderYmd.BackColor = System.Drawing.SystemColors.Control
        Me.LblOrderYmd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LblOrderYmd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LblOrderYmd.GuideText = Nothing
        Me.LblOrderYmd.Location = New System.Drawing.Point(476, 47)
        Me.LblOrderYmd.Name = "LblOrderYmd"
        Me.LblOrderYmd.Size = New System.Drawing.Size(41, 12)
        Me.LblOrderYmd.TabIndex = 99
        Me.LblOrderYmd.Text = "注文日"
        Me.LblOrderYmd.Value = "注文日"
        '
        'BtnOrderYmd
        '
        Me.BtnOrderYmd.Assembly = ""
        Me.BtnOrderYmd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.BtnOrderYmd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.BtnOrderYmd.GuideText = Nothing
        Me.BtnOrderYmd.Location = New System.Drawing.Point(562, 43)
        Me.BtnOrderYmd.Method = ""
        Me.BtnOrderYmd.Name = "BtnOrderYmd"
        Me.BtnOrderYmd.Parameter = ""
        Me.BtnOrderYmd.Size = New System.Drawing.Size(129, 22)
        Me.BtnOrderYmd.TabIndex = 97
        Me.BtnOrderYmd.Tag = "field_yobi07"
        Me.BtnOrderYmd.Text = "■保持する"
        Me.BtnOrderYmd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnOrderYmd.ToggledOffText = "■保持する"
        Me.BtnOrderYmd.ToggledOnText = "□保持しない"
        Me.BtnOrderYmd.ToggleState = Global.jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.BtnOrderYmd.UseVisualStyleBackColor = True
        Me.BtnOrderYmd.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_07
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "商品情報"
        Me.Controls.Add(Me.BtnOrderYmd)
        Me.Controls.Add(Me.LblOrderYmd)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.lblNimotsu_amn)
        Me.Controls.Add(Me.lblOver_25kg_kbn)
        Me.Controls.Add(Me.lblHorei_sbt)
        Me.Controls.Add(Me.btnSize_kbn)
        Me.Controls.Add(Me.btnHorei_sbt)
        Me.Controls.Add(Me.btnNimotsu_amn)
        Me.Controls.Add(Me.btnOver_25kg_kbn)
        Me.Controls.Add(Me.btnTyuuijikou)
        Me.Controls.Add(Me.btnJyuchu_no)
        Me.Controls.Add(Me.btnShohin_nm)
        Me.Controls.Add(Me.lblSize_kbn)
        Me.Controls.Add(Me.lblTyuuijikou)
        Me.Controls.Add(Me.lblJyuchu_no)
        Me.Controls.Add(Me.lblShohin_nm)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_07"
        Me.Size = New System.Drawing.Size(992, 67)
        Me.Controls.SetChildIndex(Me.lblShohin_nm, 0)
        Me.Controls.SetChildIndex(Me.lblJyuchu_no, 0)
        Me.Controls.SetChildIndex(Me.lblTyuuijikou, 0)
        Me.Controls.SetChildIndex(Me.lblSize_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnShohin_nm, 0)
        Me.Controls.SetChildIndex(Me.btnJyuchu_no, 0)
        Me.Controls.SetChildIndex(Me.btnTyuuijikou, 0)
        Me.Controls.SetChildIndex(Me.btnOver_25kg_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnNimotsu_amn, 0)
        Me.Controls.SetChildIndex(Me.btnHorei_sbt, 0)
        Me.Controls.SetChildIndex(Me.btnSize_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblHorei_sbt, 0)
        Me.Controls.SetChildIndex(Me.lblOver_25kg_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblNimotsu_amn, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.LblOrderYmd, 0)
        Me.Controls.SetChildIndex(Me.BtnOrderYmd, 0)
        CType(Me.lblShohin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJyuchu_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTyuuijikou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSize_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHorei_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOver_25kg_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNimotsu_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShohin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSize_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnJyuchu_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHorei_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTyuuijikou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOver_25kg_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNimotsu_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblShohin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblJyuchu_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTyuuijikou As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSize_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblHorei_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblOver_25kg_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblNimotsu_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnShohin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnSize_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnJyuchu_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnHorei_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTyuuijikou As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnOver_25kg_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnNimotsu_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents LblOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents BtnOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton

End Class
