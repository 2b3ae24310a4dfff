<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_16
    Inherits uclKeepGroupBoxBase

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblFree_biko01 = New Z01I01V01.Controls.LabelEx()
        Me.btnKeepAll = New Z01I01V01.Controls.ToggleButton()
        Me.lblFree_biko02 = New Z01I01V01.Controls.LabelEx()
        Me.btnFree_biko02 = New Z01I01V01.Controls.ToggleButton()
        Me.lblFree_biko03 = New Z01I01V01.Controls.LabelEx()
        Me.lblFree_biko04 = New Z01I01V01.Controls.LabelEx()
        Me.btnFree_biko04 = New Z01I01V01.Controls.ToggleButton()
        Me.lblFree_biko05 = New Z01I01V01.Controls.LabelEx()
        Me.lblFree_biko06 = New Z01I01V01.Controls.LabelEx()
        Me.btnFree_biko06 = New Z01I01V01.Controls.ToggleButton()
        Me.lblFree_biko07 = New Z01I01V01.Controls.LabelEx()
        Me.lblFree_biko08 = New Z01I01V01.Controls.LabelEx()
        Me.btnFree_biko08 = New Z01I01V01.Controls.ToggleButton()
        Me.lblFree_biko09 = New Z01I01V01.Controls.LabelEx()
        Me.lblFree_biko10 = New Z01I01V01.Controls.LabelEx()
        Me.btnFree_biko10 = New Z01I01V01.Controls.ToggleButton()
        Me.btnFree_biko09 = New Z01I01V01.Controls.ToggleButton()
        Me.btnFree_biko07 = New Z01I01V01.Controls.ToggleButton()
        Me.btnFree_biko05 = New Z01I01V01.Controls.ToggleButton()
        Me.btnFree_biko03 = New Z01I01V01.Controls.ToggleButton()
        Me.btnFree_biko01 = New Z01I01V01.Controls.ToggleButton()
        CType(Me.lblFree_biko01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFree_biko02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFree_biko04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFree_biko06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFree_biko08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFree_biko10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFree_biko09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFree_biko07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFree_biko05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFree_biko03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFree_biko01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFree_biko01
        '
        Me.lblFree_biko01.AutoSize = True
        Me.lblFree_biko01.BackColor = System.Drawing.SystemColors.Control
        Me.lblFree_biko01.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblFree_biko01.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblFree_biko01.GuideText = Nothing
        Me.lblFree_biko01.Location = New System.Drawing.Point(10, 27)
        Me.lblFree_biko01.Name = "lblFree_biko01"
        Me.lblFree_biko01.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko01.TabIndex = 74
        Me.lblFree_biko01.Text = "フリー項目０１"
        Me.lblFree_biko01.Value = "フリー項目０１"
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(847, 22)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 77
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'lblFree_biko02
        '
        Me.lblFree_biko02.AutoSize = True
        Me.lblFree_biko02.BackColor = System.Drawing.SystemColors.Control
        Me.lblFree_biko02.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblFree_biko02.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblFree_biko02.GuideText = Nothing
        Me.lblFree_biko02.Location = New System.Drawing.Point(437, 27)
        Me.lblFree_biko02.Name = "lblFree_biko02"
        Me.lblFree_biko02.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko02.TabIndex = 78
        Me.lblFree_biko02.Tag = ""
        Me.lblFree_biko02.Text = "フリー項目０２"
        Me.lblFree_biko02.Value = "フリー項目０２"
        '
        'btnFree_biko02
        '
        Me.btnFree_biko02.Assembly = ""
        Me.btnFree_biko02.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnFree_biko02.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnFree_biko02.GuideText = Nothing
        Me.btnFree_biko02.Location = New System.Drawing.Point(513, 22)
        Me.btnFree_biko02.Method = ""
        Me.btnFree_biko02.Name = "btnFree_biko02"
        Me.btnFree_biko02.Parameter = ""
        Me.btnFree_biko02.Size = New System.Drawing.Size(306, 22)
        Me.btnFree_biko02.TabIndex = 79
        Me.btnFree_biko02.Tag = "free_biko02"
        Me.btnFree_biko02.Text = "■保持する"
        Me.btnFree_biko02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFree_biko02.ToggledOffText = "■保持する"
        Me.btnFree_biko02.ToggledOnText = "□保持しない"
        Me.btnFree_biko02.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnFree_biko02.UseVisualStyleBackColor = True
        Me.btnFree_biko02.Value = Nothing
        '
        'lblFree_biko03
        '
        Me.lblFree_biko03.AutoSize = True
        Me.lblFree_biko03.BackColor = System.Drawing.SystemColors.Control
        Me.lblFree_biko03.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblFree_biko03.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblFree_biko03.GuideText = Nothing
        Me.lblFree_biko03.Location = New System.Drawing.Point(10, 55)
        Me.lblFree_biko03.Name = "lblFree_biko03"
        Me.lblFree_biko03.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko03.TabIndex = 80
        Me.lblFree_biko03.Text = "フリー項目０３"
        Me.lblFree_biko03.Value = "フリー項目０３"
        '
        'lblFree_biko04
        '
        Me.lblFree_biko04.AutoSize = True
        Me.lblFree_biko04.BackColor = System.Drawing.SystemColors.Control
        Me.lblFree_biko04.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblFree_biko04.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblFree_biko04.GuideText = Nothing
        Me.lblFree_biko04.Location = New System.Drawing.Point(437, 55)
        Me.lblFree_biko04.Name = "lblFree_biko04"
        Me.lblFree_biko04.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko04.TabIndex = 82
        Me.lblFree_biko04.Text = "フリー項目０４"
        Me.lblFree_biko04.Value = "フリー項目０４"
        '
        'btnFree_biko04
        '
        Me.btnFree_biko04.Assembly = ""
        Me.btnFree_biko04.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnFree_biko04.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnFree_biko04.GuideText = Nothing
        Me.btnFree_biko04.Location = New System.Drawing.Point(513, 50)
        Me.btnFree_biko04.Method = ""
        Me.btnFree_biko04.Name = "btnFree_biko04"
        Me.btnFree_biko04.Parameter = ""
        Me.btnFree_biko04.Size = New System.Drawing.Size(306, 22)
        Me.btnFree_biko04.TabIndex = 83
        Me.btnFree_biko04.Tag = "free_biko04"
        Me.btnFree_biko04.Text = "■保持する"
        Me.btnFree_biko04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFree_biko04.ToggledOffText = "■保持する"
        Me.btnFree_biko04.ToggledOnText = "□保持しない"
        Me.btnFree_biko04.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnFree_biko04.UseVisualStyleBackColor = True
        Me.btnFree_biko04.Value = Nothing
        '
        'lblFree_biko05
        '
        Me.lblFree_biko05.AutoSize = True
        Me.lblFree_biko05.BackColor = System.Drawing.SystemColors.Control
        Me.lblFree_biko05.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblFree_biko05.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblFree_biko05.GuideText = Nothing
        Me.lblFree_biko05.Location = New System.Drawing.Point(10, 83)
        Me.lblFree_biko05.Name = "lblFree_biko05"
        Me.lblFree_biko05.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko05.TabIndex = 84
        Me.lblFree_biko05.Text = "フリー項目０５"
        Me.lblFree_biko05.Value = "フリー項目０５"
        '
        'lblFree_biko06
        '
        Me.lblFree_biko06.AutoSize = True
        Me.lblFree_biko06.BackColor = System.Drawing.SystemColors.Control
        Me.lblFree_biko06.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblFree_biko06.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblFree_biko06.GuideText = Nothing
        Me.lblFree_biko06.Location = New System.Drawing.Point(437, 83)
        Me.lblFree_biko06.Name = "lblFree_biko06"
        Me.lblFree_biko06.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko06.TabIndex = 86
        Me.lblFree_biko06.Text = "フリー項目０６"
        Me.lblFree_biko06.Value = "フリー項目０６"
        '
        'btnFree_biko06
        '
        Me.btnFree_biko06.Assembly = ""
        Me.btnFree_biko06.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnFree_biko06.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnFree_biko06.GuideText = Nothing
        Me.btnFree_biko06.Location = New System.Drawing.Point(513, 78)
        Me.btnFree_biko06.Method = ""
        Me.btnFree_biko06.Name = "btnFree_biko06"
        Me.btnFree_biko06.Parameter = ""
        Me.btnFree_biko06.Size = New System.Drawing.Size(306, 22)
        Me.btnFree_biko06.TabIndex = 87
        Me.btnFree_biko06.Tag = "free_biko06"
        Me.btnFree_biko06.Text = "■保持する"
        Me.btnFree_biko06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFree_biko06.ToggledOffText = "■保持する"
        Me.btnFree_biko06.ToggledOnText = "□保持しない"
        Me.btnFree_biko06.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnFree_biko06.UseVisualStyleBackColor = True
        Me.btnFree_biko06.Value = Nothing
        '
        'lblFree_biko07
        '
        Me.lblFree_biko07.AutoSize = True
        Me.lblFree_biko07.BackColor = System.Drawing.SystemColors.Control
        Me.lblFree_biko07.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblFree_biko07.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblFree_biko07.GuideText = Nothing
        Me.lblFree_biko07.Location = New System.Drawing.Point(10, 111)
        Me.lblFree_biko07.Name = "lblFree_biko07"
        Me.lblFree_biko07.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko07.TabIndex = 88
        Me.lblFree_biko07.Tag = ""
        Me.lblFree_biko07.Text = "フリー項目０７"
        Me.lblFree_biko07.Value = "フリー項目０７"
        '
        'lblFree_biko08
        '
        Me.lblFree_biko08.AutoSize = True
        Me.lblFree_biko08.BackColor = System.Drawing.SystemColors.Control
        Me.lblFree_biko08.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblFree_biko08.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblFree_biko08.GuideText = Nothing
        Me.lblFree_biko08.Location = New System.Drawing.Point(437, 111)
        Me.lblFree_biko08.Name = "lblFree_biko08"
        Me.lblFree_biko08.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko08.TabIndex = 90
        Me.lblFree_biko08.Tag = ""
        Me.lblFree_biko08.Text = "フリー項目０８"
        Me.lblFree_biko08.Value = "フリー項目０８"
        '
        'btnFree_biko08
        '
        Me.btnFree_biko08.Assembly = ""
        Me.btnFree_biko08.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnFree_biko08.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnFree_biko08.GuideText = Nothing
        Me.btnFree_biko08.Location = New System.Drawing.Point(513, 106)
        Me.btnFree_biko08.Method = ""
        Me.btnFree_biko08.Name = "btnFree_biko08"
        Me.btnFree_biko08.Parameter = ""
        Me.btnFree_biko08.Size = New System.Drawing.Size(306, 22)
        Me.btnFree_biko08.TabIndex = 91
        Me.btnFree_biko08.Tag = "free_biko08"
        Me.btnFree_biko08.Text = "■保持する"
        Me.btnFree_biko08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFree_biko08.ToggledOffText = "■保持する"
        Me.btnFree_biko08.ToggledOnText = "□保持しない"
        Me.btnFree_biko08.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnFree_biko08.UseVisualStyleBackColor = True
        Me.btnFree_biko08.Value = Nothing
        '
        'lblFree_biko09
        '
        Me.lblFree_biko09.AutoSize = True
        Me.lblFree_biko09.BackColor = System.Drawing.SystemColors.Control
        Me.lblFree_biko09.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblFree_biko09.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblFree_biko09.GuideText = Nothing
        Me.lblFree_biko09.Location = New System.Drawing.Point(10, 139)
        Me.lblFree_biko09.Name = "lblFree_biko09"
        Me.lblFree_biko09.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko09.TabIndex = 92
        Me.lblFree_biko09.Text = "フリー項目０９"
        Me.lblFree_biko09.Value = "フリー項目０９"
        '
        'lblFree_biko10
        '
        Me.lblFree_biko10.AutoSize = True
        Me.lblFree_biko10.BackColor = System.Drawing.SystemColors.Control
        Me.lblFree_biko10.Group = Z01I01V01.Controls.GroupKey.None
        Me.lblFree_biko10.GuideText = Nothing
        Me.lblFree_biko10.Location = New System.Drawing.Point(437, 139)
        Me.lblFree_biko10.Name = "lblFree_biko10"
        Me.lblFree_biko10.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko10.TabIndex = 94
        Me.lblFree_biko10.Text = "フリー項目１０"
        Me.lblFree_biko10.Value = "フリー項目１０"
        '
        'btnFree_biko10
        '
        Me.btnFree_biko10.Assembly = ""
        Me.btnFree_biko10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnFree_biko10.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnFree_biko10.GuideText = Nothing
        Me.btnFree_biko10.Location = New System.Drawing.Point(513, 134)
        Me.btnFree_biko10.Method = ""
        Me.btnFree_biko10.Name = "btnFree_biko10"
        Me.btnFree_biko10.Parameter = ""
        Me.btnFree_biko10.Size = New System.Drawing.Size(306, 22)
        Me.btnFree_biko10.TabIndex = 95
        Me.btnFree_biko10.Tag = "free_biko10"
        Me.btnFree_biko10.Text = "■保持する"
        Me.btnFree_biko10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFree_biko10.ToggledOffText = "■保持する"
        Me.btnFree_biko10.ToggledOnText = "□保持しない"
        Me.btnFree_biko10.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnFree_biko10.UseVisualStyleBackColor = True
        Me.btnFree_biko10.Value = Nothing
        '
        'btnFree_biko09
        '
        Me.btnFree_biko09.Assembly = ""
        Me.btnFree_biko09.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnFree_biko09.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnFree_biko09.GuideText = Nothing
        Me.btnFree_biko09.Location = New System.Drawing.Point(86, 134)
        Me.btnFree_biko09.Method = ""
        Me.btnFree_biko09.Name = "btnFree_biko09"
        Me.btnFree_biko09.Parameter = ""
        Me.btnFree_biko09.Size = New System.Drawing.Size(306, 22)
        Me.btnFree_biko09.TabIndex = 100
        Me.btnFree_biko09.Tag = "free_biko09"
        Me.btnFree_biko09.Text = "■保持する"
        Me.btnFree_biko09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFree_biko09.ToggledOffText = "■保持する"
        Me.btnFree_biko09.ToggledOnText = "□保持しない"
        Me.btnFree_biko09.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnFree_biko09.UseVisualStyleBackColor = True
        Me.btnFree_biko09.Value = Nothing
        '
        'btnFree_biko07
        '
        Me.btnFree_biko07.Assembly = ""
        Me.btnFree_biko07.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnFree_biko07.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnFree_biko07.GuideText = Nothing
        Me.btnFree_biko07.Location = New System.Drawing.Point(86, 106)
        Me.btnFree_biko07.Method = ""
        Me.btnFree_biko07.Name = "btnFree_biko07"
        Me.btnFree_biko07.Parameter = ""
        Me.btnFree_biko07.Size = New System.Drawing.Size(306, 22)
        Me.btnFree_biko07.TabIndex = 99
        Me.btnFree_biko07.Tag = "free_biko07"
        Me.btnFree_biko07.Text = "■保持する"
        Me.btnFree_biko07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFree_biko07.ToggledOffText = "■保持する"
        Me.btnFree_biko07.ToggledOnText = "□保持しない"
        Me.btnFree_biko07.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnFree_biko07.UseVisualStyleBackColor = True
        Me.btnFree_biko07.Value = Nothing
        '
        'btnFree_biko05
        '
        Me.btnFree_biko05.Assembly = ""
        Me.btnFree_biko05.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnFree_biko05.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnFree_biko05.GuideText = Nothing
        Me.btnFree_biko05.Location = New System.Drawing.Point(86, 78)
        Me.btnFree_biko05.Method = ""
        Me.btnFree_biko05.Name = "btnFree_biko05"
        Me.btnFree_biko05.Parameter = ""
        Me.btnFree_biko05.Size = New System.Drawing.Size(306, 22)
        Me.btnFree_biko05.TabIndex = 98
        Me.btnFree_biko05.Tag = "free_biko05"
        Me.btnFree_biko05.Text = "■保持する"
        Me.btnFree_biko05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFree_biko05.ToggledOffText = "■保持する"
        Me.btnFree_biko05.ToggledOnText = "□保持しない"
        Me.btnFree_biko05.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnFree_biko05.UseVisualStyleBackColor = True
        Me.btnFree_biko05.Value = Nothing
        '
        'btnFree_biko03
        '
        Me.btnFree_biko03.Assembly = ""
        Me.btnFree_biko03.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnFree_biko03.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnFree_biko03.GuideText = Nothing
        Me.btnFree_biko03.Location = New System.Drawing.Point(86, 50)
        Me.btnFree_biko03.Method = ""
        Me.btnFree_biko03.Name = "btnFree_biko03"
        Me.btnFree_biko03.Parameter = ""
        Me.btnFree_biko03.Size = New System.Drawing.Size(306, 22)
        Me.btnFree_biko03.TabIndex = 97
        Me.btnFree_biko03.Tag = "free_biko03"
        Me.btnFree_biko03.Text = "■保持する"
        Me.btnFree_biko03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFree_biko03.ToggledOffText = "■保持する"
        Me.btnFree_biko03.ToggledOnText = "□保持しない"
        Me.btnFree_biko03.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnFree_biko03.UseVisualStyleBackColor = True
        Me.btnFree_biko03.Value = Nothing
        '
        'btnFree_biko01
        '
        Me.btnFree_biko01.Assembly = ""
        Me.btnFree_biko01.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnFree_biko01.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnFree_biko01.GuideText = Nothing
        Me.btnFree_biko01.Location = New System.Drawing.Point(86, 22)
        Me.btnFree_biko01.Method = ""
        Me.btnFree_biko01.Name = "btnFree_biko01"
        Me.btnFree_biko01.Parameter = ""
        Me.btnFree_biko01.Size = New System.Drawing.Size(306, 22)
        Me.btnFree_biko01.TabIndex = 96
        Me.btnFree_biko01.Tag = "free_biko01"
        Me.btnFree_biko01.Text = "■保持する"
        Me.btnFree_biko01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFree_biko01.ToggledOffText = "■保持する"
        Me.btnFree_biko01.ToggledOnText = "□保持しない"
        Me.btnFree_biko01.ToggleState = Z01I01V01.Controls.ToggleState.Off
        Me.btnFree_biko01.UseVisualStyleBackColor = True
        Me.btnFree_biko01.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "フリー項目"
        Me.Controls.Add(Me.btnFree_biko09)
        Me.Controls.Add(Me.btnFree_biko07)
        Me.Controls.Add(Me.btnFree_biko05)
        Me.Controls.Add(Me.btnFree_biko03)
        Me.Controls.Add(Me.btnFree_biko01)
        Me.Controls.Add(Me.lblFree_biko09)
        Me.Controls.Add(Me.lblFree_biko10)
        Me.Controls.Add(Me.btnFree_biko10)
        Me.Controls.Add(Me.lblFree_biko07)
        Me.Controls.Add(Me.lblFree_biko08)
        Me.Controls.Add(Me.btnFree_biko08)
        Me.Controls.Add(Me.lblFree_biko05)
        Me.Controls.Add(Me.lblFree_biko06)
        Me.Controls.Add(Me.btnFree_biko06)
        Me.Controls.Add(Me.lblFree_biko03)
        Me.Controls.Add(Me.lblFree_biko04)
        Me.Controls.Add(Me.btnFree_biko04)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.lblFree_biko01)
        Me.Controls.Add(Me.lblFree_biko02)
        Me.Controls.Add(Me.btnFree_biko02)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_16"
        Me.Size = New System.Drawing.Size(1018, 161)
        Me.Controls.SetChildIndex(Me.btnFree_biko02, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko02, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko01, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnFree_biko04, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko04, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko03, 0)
        Me.Controls.SetChildIndex(Me.btnFree_biko06, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko06, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko05, 0)
        Me.Controls.SetChildIndex(Me.btnFree_biko08, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko08, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko07, 0)
        Me.Controls.SetChildIndex(Me.btnFree_biko10, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko10, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko09, 0)
        Me.Controls.SetChildIndex(Me.btnFree_biko01, 0)
        Me.Controls.SetChildIndex(Me.btnFree_biko03, 0)
        Me.Controls.SetChildIndex(Me.btnFree_biko05, 0)
        Me.Controls.SetChildIndex(Me.btnFree_biko07, 0)
        Me.Controls.SetChildIndex(Me.btnFree_biko09, 0)
        CType(Me.lblFree_biko01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFree_biko02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFree_biko04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFree_biko06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFree_biko08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFree_biko10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFree_biko09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFree_biko07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFree_biko05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFree_biko03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFree_biko01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFree_biko01 As Z01I01V01.Controls.LabelEx
    Friend WithEvents btnKeepAll As Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblFree_biko02 As Z01I01V01.Controls.LabelEx
    Friend WithEvents btnFree_biko02 As Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblFree_biko03 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblFree_biko04 As Z01I01V01.Controls.LabelEx
    Friend WithEvents btnFree_biko04 As Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblFree_biko05 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblFree_biko06 As Z01I01V01.Controls.LabelEx
    Friend WithEvents btnFree_biko06 As Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblFree_biko07 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblFree_biko08 As Z01I01V01.Controls.LabelEx
    Friend WithEvents btnFree_biko08 As Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblFree_biko09 As Z01I01V01.Controls.LabelEx
    Friend WithEvents lblFree_biko10 As Z01I01V01.Controls.LabelEx
    Friend WithEvents btnFree_biko10 As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnFree_biko09 As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnFree_biko07 As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnFree_biko05 As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnFree_biko03 As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnFree_biko01 As Z01I01V01.Controls.ToggleButton
End Class
