<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_14
    Inherits uclKeepGroupBoxBase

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
        Me.lblTodoke_group_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnTodoke_group_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        CType(Me.lblTodoke_group_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_group_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTodoke_group_cd
        '
        Me.lblTodoke_group_cd.AutoSize = True
        Me.lblTodoke_group_cd.BackColor = System.Drawing.SystemColors.Control
        Me.lblTodoke_group_cd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTodoke_group_cd.Group = CType(0, Short)
        Me.lblTodoke_group_cd.GuideText = Nothing
        Me.lblTodoke_group_cd.Location = New System.Drawing.Point(10, 26)
        Me.lblTodoke_group_cd.Name = "lblTodoke_group_cd"
        Me.lblTodoke_group_cd.Size = New System.Drawing.Size(114, 12)
        Me.lblTodoke_group_cd.TabIndex = 74
        Me.lblTodoke_group_cd.Text = "お届け先グループコード"
        Me.lblTodoke_group_cd.Value = "お届け先グループコード"
        '
        'btnTodoke_group_cd
        '
        Me.btnTodoke_group_cd.Assembly = ""
        Me.btnTodoke_group_cd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTodoke_group_cd.Group = CType(0, Short)
        Me.btnTodoke_group_cd.GuideText = Nothing
        Me.btnTodoke_group_cd.Location = New System.Drawing.Point(130, 22)
        Me.btnTodoke_group_cd.Method = ""
        Me.btnTodoke_group_cd.Name = "btnTodoke_group_cd"
        Me.btnTodoke_group_cd.Parameter = ""
        Me.btnTodoke_group_cd.Size = New System.Drawing.Size(257, 22)
        Me.btnTodoke_group_cd.TabIndex = 76
        Me.btnTodoke_group_cd.Tag = "todoke_group_cd"
        Me.btnTodoke_group_cd.Text = "■保持する"
        Me.btnTodoke_group_cd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_group_cd.ToggledOffText = "■保持する"
        Me.btnTodoke_group_cd.ToggledOnText = "□保持しない"
        Me.btnTodoke_group_cd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Normal
        Me.btnTodoke_group_cd.UseVisualStyleBackColor = True
        Me.btnTodoke_group_cd.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = CType(0, Short)
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(848, 22)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 77
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Normal
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "お届け先グループ"
        Me.Controls.Add(Me.lblTodoke_group_cd)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnTodoke_group_cd)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_14"
        Me.Size = New System.Drawing.Size(995, 48)
        Me.Controls.SetChildIndex(Me.btnTodoke_group_cd, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_group_cd, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        CType(Me.lblTodoke_group_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_group_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTodoke_group_cd As Z01I01V01.Controls.LabelEx
    Friend WithEvents btnTodoke_group_cd As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As Z01I01V01.Controls.ToggleButton
End Class
