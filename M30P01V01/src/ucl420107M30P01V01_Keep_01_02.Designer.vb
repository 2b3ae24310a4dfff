<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_01_02
    Inherits uclKeepGroupBoxBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.lblHaisoyoteidd_ymd = New Z01I01V01.Controls.LabelEx
        Me.lblJyuchu_no = New Z01I01V01.Controls.LabelEx
        Me.lblOkyakusama_kanri_no = New Z01I01V01.Controls.LabelEx
        Me.lblTsuiseki_no = New Z01I01V01.Controls.LabelEx
        Me.btnHaisoyoteidd_ymd = New Z01I01V01.Controls.ToggleButton
        Me.btnOkyakusama_kanri_no = New Z01I01V01.Controls.ToggleButton
        Me.btnJyuchu_no = New Z01I01V01.Controls.ToggleButton
        Me.btnTsuiseki_no = New Z01I01V01.Controls.ToggleButton
        Me.btnKeepAll = New Z01I01V01.Controls.ToggleButton
        CType(Me.lblHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJyuchu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOkyakusama_kanri_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTsuiseki_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOkyakusama_kanri_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnJyuchu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTsuiseki_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHaisoyoteidd_ymd
        '
        Me.lblHaisoyoteidd_ymd.AutoSize = True
        Me.lblHaisoyoteidd_ymd.BackColor = System.Drawing.SystemColors.Control
        Me.lblHaisoyoteidd_ymd.Group = Z01I01V01.Controls.GroupKey.Group01
        Me.lblHaisoyoteidd_ymd.GuideText = Nothing
        Me.lblHaisoyoteidd_ymd.Location = New System.Drawing.Point(282, 27)
        Me.lblHaisoyoteidd_ymd.Name = "lblHaisoyoteidd_ymd"
        Me.lblHaisoyoteidd_ymd.Size = New System.Drawing.Size(77, 12)
        Me.lblHaisoyoteidd_ymd.TabIndex = 74
        Me.lblHaisoyoteidd_ymd.Tag = "haisoyoteidd_ymd"
        Me.lblHaisoyoteidd_ymd.Text = "発送予定日時"
        Me.lblHaisoyoteidd_ymd.Value = "発送予定日時"
        '
        'lblJyuchu_no
        '
        Me.lblJyuchu_no.AutoSize = True
        Me.lblJyuchu_no.BackColor = System.Drawing.SystemColors.Control
        Me.lblJyuchu_no.Group = Z01I01V01.Controls.GroupKey.Group01
        Me.lblJyuchu_no.GuideText = Nothing
        Me.lblJyuchu_no.Location = New System.Drawing.Point(306, 50)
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
        Me.lblOkyakusama_kanri_no.Group = Z01I01V01.Controls.GroupKey.Group01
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
        Me.lblTsuiseki_no.Group = Z01I01V01.Controls.GroupKey.Group01
        Me.lblTsuiseki_no.GuideText = Nothing
        Me.lblTsuiseki_no.Location = New System.Drawing.Point(603, 50)
        Me.lblTsuiseki_no.Name = "lblTsuiseki_no"
        Me.lblTsuiseki_no.Size = New System.Drawing.Size(93, 12)
        Me.lblTsuiseki_no.TabIndex = 81
        Me.lblTsuiseki_no.Tag = "tsuiseki_no"
        Me.lblTsuiseki_no.Text = "お問い合わせ番号"
        Me.lblTsuiseki_no.Value = "お問い合わせ番号"
        Me.lblTsuiseki_no.Visible = False
        '
        'btnHaisoyoteidd_ymd
        '
        Me.btnHaisoyoteidd_ymd.Assembly = ""
        Me.btnHaisoyoteidd_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnHaisoyoteidd_ymd.Group = Z01I01V01.Controls.GroupKey.Group01
        Me.btnHaisoyoteidd_ymd.GuideText = Nothing
        Me.btnHaisoyoteidd_ymd.Location = New System.Drawing.Point(365, 22)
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
        Me.btnHaisoyoteidd_ymd.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnHaisoyoteidd_ymd.UseVisualStyleBackColor = True
        Me.btnHaisoyoteidd_ymd.Value = Nothing
        '
        'btnOkyakusama_kanri_no
        '
        Me.btnOkyakusama_kanri_no.Assembly = ""
        Me.btnOkyakusama_kanri_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnOkyakusama_kanri_no.Group = Z01I01V01.Controls.GroupKey.Group01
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
        Me.btnOkyakusama_kanri_no.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnOkyakusama_kanri_no.UseVisualStyleBackColor = True
        Me.btnOkyakusama_kanri_no.Value = Nothing
        '
        'btnJyuchu_no
        '
        Me.btnJyuchu_no.Assembly = ""
        Me.btnJyuchu_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnJyuchu_no.Group = Z01I01V01.Controls.GroupKey.Group01
        Me.btnJyuchu_no.GuideText = Nothing
        Me.btnJyuchu_no.Location = New System.Drawing.Point(365, 46)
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
        Me.btnJyuchu_no.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnJyuchu_no.UseVisualStyleBackColor = True
        Me.btnJyuchu_no.Value = Nothing
        '
        'btnTsuiseki_no
        '
        Me.btnTsuiseki_no.Assembly = ""
        Me.btnTsuiseki_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTsuiseki_no.Group = Z01I01V01.Controls.GroupKey.Group01
        Me.btnTsuiseki_no.GuideText = Nothing
        Me.btnTsuiseki_no.Location = New System.Drawing.Point(702, 45)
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
        Me.btnTsuiseki_no.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnTsuiseki_no.UseVisualStyleBackColor = True
        Me.btnTsuiseki_no.Value = Nothing
        Me.btnTsuiseki_no.Visible = False
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = Z01I01V01.Controls.GroupKey.Group01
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
        Me.btnKeepAll.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_01_02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.Caption = "管理情報"
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnTsuiseki_no)
        Me.Controls.Add(Me.btnJyuchu_no)
        Me.Controls.Add(Me.btnOkyakusama_kanri_no)
        Me.Controls.Add(Me.btnHaisoyoteidd_ymd)
        Me.Controls.Add(Me.lblTsuiseki_no)
        Me.Controls.Add(Me.lblOkyakusama_kanri_no)
        Me.Controls.Add(Me.lblJyuchu_no)
        Me.Controls.Add(Me.lblHaisoyoteidd_ymd)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_01_02"
        Me.Size = New System.Drawing.Size(992, 73)
        Me.Tag = "grp_kanri"
        Me.Controls.SetChildIndex(Me.lblHaisoyoteidd_ymd, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.lblJyuchu_no, 0)
        Me.Controls.SetChildIndex(Me.lblOkyakusama_kanri_no, 0)
        Me.Controls.SetChildIndex(Me.lblTsuiseki_no, 0)
        Me.Controls.SetChildIndex(Me.btnHaisoyoteidd_ymd, 0)
        Me.Controls.SetChildIndex(Me.btnOkyakusama_kanri_no, 0)
        Me.Controls.SetChildIndex(Me.btnJyuchu_no, 0)
        Me.Controls.SetChildIndex(Me.btnTsuiseki_no, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        CType(Me.lblHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJyuchu_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOkyakusama_kanri_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTsuiseki_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOkyakusama_kanri_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnJyuchu_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTsuiseki_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHaisoyoteidd_ymd As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblJyuchu_no As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblOkyakusama_kanri_no As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTsuiseki_no As Z01I01V01.Controls.LabelEx
    Friend WithEvents btnHaisoyoteidd_ymd As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnOkyakusama_kanri_no As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnJyuchu_no As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTsuiseki_no As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As Z01I01V01.Controls.ToggleButton
End Class
