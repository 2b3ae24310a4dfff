<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_11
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblSaki_com_member_id As Z01I01V01.Controls.LabelEx
    Friend WithEvents btnSaki_com_member_id As Z01I01V01.Controls.ToggleButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSaki_com_member_id = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnSaki_com_member_id = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        CType(Me.lblSaki_com_member_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSaki_com_member_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSaki_com_member_id
        '
        Me.lblSaki_com_member_id.AutoSize = True
        Me.lblSaki_com_member_id.BackColor = System.Drawing.SystemColors.Control
        Me.lblSaki_com_member_id.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSaki_com_member_id.Group = Nothing
        Me.lblSaki_com_member_id.GuideText = Nothing
        Me.lblSaki_com_member_id.Location = New System.Drawing.Point(11, 28)
        Me.lblSaki_com_member_id.Name = "lblSaki_com_member_id"
        Me.lblSaki_com_member_id.Size = New System.Drawing.Size(117, 12)
        Me.lblSaki_com_member_id.TabIndex = 74
        Me.lblSaki_com_member_id.Text = "出荷先会員／ユーザー"
        Me.lblSaki_com_member_id.Value = "出荷先会員／ユーザー"
        '
        'btnSaki_com_member_id
        '
        Me.btnSaki_com_member_id.Assembly = ""
        Me.btnSaki_com_member_id.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSaki_com_member_id.Group = Nothing
        Me.btnSaki_com_member_id.GuideText = Nothing
        Me.btnSaki_com_member_id.Location = New System.Drawing.Point(133, 23)
        Me.btnSaki_com_member_id.Method = ""
        Me.btnSaki_com_member_id.Name = "btnSaki_com_member_id"
        Me.btnSaki_com_member_id.Parameter = ""
        Me.btnSaki_com_member_id.Size = New System.Drawing.Size(609, 22)
        Me.btnSaki_com_member_id.TabIndex = 76
        Me.btnSaki_com_member_id.Tag = "saki_com_member_id"
        Me.btnSaki_com_member_id.Text = "■保持する"
        Me.btnSaki_com_member_id.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaki_com_member_id.ToggledOffText = "■保持する"
        Me.btnSaki_com_member_id.ToggledOnText = "□保持しない"
        Me.btnSaki_com_member_id.ToggleState = Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnSaki_com_member_id.UseVisualStyleBackColor = True
        Me.btnSaki_com_member_id.Value = Nothing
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
        Me.btnKeepAll.TabIndex = 77
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "出荷先発行指示連携"
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnSaki_com_member_id)
        Me.Controls.Add(Me.lblSaki_com_member_id)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_11"
        Me.Size = New System.Drawing.Size(992, 56)
        Me.Controls.SetChildIndex(Me.lblSaki_com_member_id, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnSaki_com_member_id, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        CType(Me.lblSaki_com_member_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSaki_com_member_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnKeepAll As Z01I01V01.Controls.ToggleButton

End Class
