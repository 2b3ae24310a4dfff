<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.Label_dsp = New System.Windows.Forms.Label
        Me.Label_yprmdb_file_id = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Location = New System.Drawing.Point(368, 5)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(65, 23)
        Me.Button_Cancel.TabIndex = 2
        Me.Button_Cancel.Text = "キャンセル"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Label_dsp
        '
        Me.Label_dsp.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_dsp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_dsp.Location = New System.Drawing.Point(45, 1)
        Me.Label_dsp.Name = "Label_dsp"
        Me.Label_dsp.Size = New System.Drawing.Size(176, 26)
        Me.Label_dsp.TabIndex = 1
        Me.Label_dsp.Text = "処理中．．．"
        '
        'Label_yprmdb_file_id
        '
        Me.Label_yprmdb_file_id.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_yprmdb_file_id.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_yprmdb_file_id.Location = New System.Drawing.Point(3, 32)
        Me.Label_yprmdb_file_id.Name = "Label_yprmdb_file_id"
        Me.Label_yprmdb_file_id.Size = New System.Drawing.Size(430, 26)
        Me.Label_yprmdb_file_id.TabIndex = 3
        Me.Label_yprmdb_file_id.Text = "labelprint.accdb"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(440, 60)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label_yprmdb_file_id)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Label_dsp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Label_dsp As System.Windows.Forms.Label
    Friend WithEvents Label_yprmdb_file_id As System.Windows.Forms.Label
End Class
