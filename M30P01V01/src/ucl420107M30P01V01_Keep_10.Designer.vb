<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_10
    Inherits jp.pelrora.LabelPrintClient.M30P01V01.uclKeepGroupBoxBase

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMoto_commember_id = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnMoto_commember_id = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        CType(Me.lblMoto_commember_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMoto_commember_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMoto_commember_id
        '
        Me.lblMoto_commember_id.AutoSize = True
        Me.lblMoto_commember_id.BackColor = System.Drawing.SystemColors.Control
        Me.lblMoto_commember_id.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblMoto_commember_id.Group = CType(0, Short)
        Me.lblMoto_commember_id.GuideText = Nothing
        Me.lblMoto_commember_id.Location = New System.Drawing.Point(11, 28)
        Me.lblMoto_commember_id.Name = "lblMoto_commember_id"
        Me.lblMoto_commember_id.Size = New System.Drawing.Size(117, 12)
        Me.lblMoto_commember_id.TabIndex = 74
        Me.lblMoto_commember_id.Text = "出荷元会員／ユーザー"
        Me.lblMoto_commember_id.Value = "出荷元会員／ユーザー"
        '
        'btnMoto_commember_id
        '
        Me.btnMoto_commember_id.Assembly = ""
        Me.btnMoto_commember_id.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnMoto_commember_id.Group = CType(0, Short)
        Me.btnMoto_commember_id.GuideText = Nothing
        Me.btnMoto_commember_id.Location = New System.Drawing.Point(133, 23)
        Me.btnMoto_commember_id.Method = ""
        Me.btnMoto_commember_id.Name = "btnMoto_commember_id"
        Me.btnMoto_commember_id.Parameter = ""
        Me.btnMoto_commember_id.Size = New System.Drawing.Size(609, 22)
        Me.btnMoto_commember_id.TabIndex = 76
        Me.btnMoto_commember_id.Tag = "moto_commember_id"
        Me.btnMoto_commember_id.Text = "■保持する"
        Me.btnMoto_commember_id.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMoto_commember_id.ToggledOffText = "■保持する"
        Me.btnMoto_commember_id.ToggledOnText = "□保持しない"
        Me.btnMoto_commember_id.ToggleState = CType(0, Short)
        Me.btnMoto_commember_id.UseVisualStyleBackColor = True
        Me.btnMoto_commember_id.Value = Nothing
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
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = CType(0, Short)
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "出荷元会員情報"
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnMoto_commember_id)
        Me.Controls.Add(Me.lblMoto_commember_id)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_10"
        Me.Size = New System.Drawing.Size(992, 56)
        Me.Controls.SetChildIndex(Me.lblMoto_commember_id, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnMoto_commember_id, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        CType(Me.lblMoto_commember_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMoto_commember_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMoto_commember_id As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnMoto_commember_id As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
End Class
