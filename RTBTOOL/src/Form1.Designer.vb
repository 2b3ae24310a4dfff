<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button_run = New System.Windows.Forms.Button
        Me.Button_end = New System.Windows.Forms.Button
        Me.Label_date = New System.Windows.Forms.Label
        Me.Label_yprmdb_fold_id = New System.Windows.Forms.Label
        Me.yprmdb_fold_id = New System.Windows.Forms.TextBox
        Me.Button_yprmdb_file_id = New System.Windows.Forms.Button
        Me.GroupBox_yprmdb = New System.Windows.Forms.GroupBox
        Me.GroupBox_mdbaccdb = New System.Windows.Forms.GroupBox
        Me.Label_mdbaccdb = New System.Windows.Forms.Label
        Me.Button_mdbaccdb = New System.Windows.Forms.Button
        Me.GroupBox_link = New System.Windows.Forms.GroupBox
        Me.Label_link = New System.Windows.Forms.Label
        Me.Button_link = New System.Windows.Forms.Button
        Me.GroupBox_compact = New System.Windows.Forms.GroupBox
        Me.RadioButton_rtb_compact = New System.Windows.Forms.RadioButton
        Me.RadioButton_rtb_tb = New System.Windows.Forms.RadioButton
        Me.RadioButton_rtb_rtb = New System.Windows.Forms.RadioButton
        Me.GroupBox_yprmdb.SuspendLayout()
        Me.GroupBox_mdbaccdb.SuspendLayout()
        Me.GroupBox_link.SuspendLayout()
        Me.GroupBox_compact.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_run
        '
        Me.Button_run.Location = New System.Drawing.Point(449, 11)
        Me.Button_run.Name = "Button_run"
        Me.Button_run.Size = New System.Drawing.Size(79, 23)
        Me.Button_run.TabIndex = 3
        Me.Button_run.Text = "最適化実行"
        Me.Button_run.UseVisualStyleBackColor = True
        '
        'Button_end
        '
        Me.Button_end.Location = New System.Drawing.Point(14, 184)
        Me.Button_end.Name = "Button_end"
        Me.Button_end.Size = New System.Drawing.Size(65, 23)
        Me.Button_end.TabIndex = 4
        Me.Button_end.Text = "戻る"
        Me.Button_end.UseVisualStyleBackColor = True
        '
        'Label_date
        '
        Me.Label_date.AutoSize = True
        Me.Label_date.Location = New System.Drawing.Point(448, 2)
        Me.Label_date.Name = "Label_date"
        Me.Label_date.Size = New System.Drawing.Size(29, 12)
        Me.Label_date.TabIndex = 8
        Me.Label_date.Text = "日付"
        Me.Label_date.Visible = False
        '
        'Label_yprmdb_fold_id
        '
        Me.Label_yprmdb_fold_id.AutoSize = True
        Me.Label_yprmdb_fold_id.Location = New System.Drawing.Point(7, 17)
        Me.Label_yprmdb_fold_id.Name = "Label_yprmdb_fold_id"
        Me.Label_yprmdb_fold_id.Size = New System.Drawing.Size(85, 12)
        Me.Label_yprmdb_fold_id.TabIndex = 5
        Me.Label_yprmdb_fold_id.Text = "ゆうプリR フォルダ"
        '
        'yprmdb_fold_id
        '
        Me.yprmdb_fold_id.Location = New System.Drawing.Point(100, 14)
        Me.yprmdb_fold_id.MaxLength = 256
        Me.yprmdb_fold_id.Name = "yprmdb_fold_id"
        Me.yprmdb_fold_id.Size = New System.Drawing.Size(358, 19)
        Me.yprmdb_fold_id.TabIndex = 0
        Me.yprmdb_fold_id.Text = "C:\ゆうプリR"
        '
        'Button_yprmdb_file_id
        '
        Me.Button_yprmdb_file_id.Location = New System.Drawing.Point(458, 13)
        Me.Button_yprmdb_file_id.Name = "Button_yprmdb_file_id"
        Me.Button_yprmdb_file_id.Size = New System.Drawing.Size(79, 23)
        Me.Button_yprmdb_file_id.TabIndex = 1
        Me.Button_yprmdb_file_id.Text = "参照"
        Me.Button_yprmdb_file_id.UseVisualStyleBackColor = True
        '
        'GroupBox_yprmdb
        '
        Me.GroupBox_yprmdb.Controls.Add(Me.GroupBox_mdbaccdb)
        Me.GroupBox_yprmdb.Controls.Add(Me.GroupBox_link)
        Me.GroupBox_yprmdb.Controls.Add(Me.GroupBox_compact)
        Me.GroupBox_yprmdb.Controls.Add(Me.Button_yprmdb_file_id)
        Me.GroupBox_yprmdb.Controls.Add(Me.yprmdb_fold_id)
        Me.GroupBox_yprmdb.Controls.Add(Me.Label_yprmdb_fold_id)
        Me.GroupBox_yprmdb.Location = New System.Drawing.Point(12, 17)
        Me.GroupBox_yprmdb.Name = "GroupBox_yprmdb"
        Me.GroupBox_yprmdb.Size = New System.Drawing.Size(561, 161)
        Me.GroupBox_yprmdb.TabIndex = 1
        Me.GroupBox_yprmdb.TabStop = False
        Me.GroupBox_yprmdb.Text = "指定"
        '
        'GroupBox_mdbaccdb
        '
        Me.GroupBox_mdbaccdb.Controls.Add(Me.Label_mdbaccdb)
        Me.GroupBox_mdbaccdb.Controls.Add(Me.Button_mdbaccdb)
        Me.GroupBox_mdbaccdb.Location = New System.Drawing.Point(9, 114)
        Me.GroupBox_mdbaccdb.Name = "GroupBox_mdbaccdb"
        Me.GroupBox_mdbaccdb.Size = New System.Drawing.Size(543, 40)
        Me.GroupBox_mdbaccdb.TabIndex = 12
        Me.GroupBox_mdbaccdb.TabStop = False
        Me.GroupBox_mdbaccdb.Text = "データベース形式変更[mdb→accdb]"
        '
        'Label_mdbaccdb
        '
        Me.Label_mdbaccdb.AutoSize = True
        Me.Label_mdbaccdb.Location = New System.Drawing.Point(32, 21)
        Me.Label_mdbaccdb.Name = "Label_mdbaccdb"
        Me.Label_mdbaccdb.Size = New System.Drawing.Size(337, 12)
        Me.Label_mdbaccdb.TabIndex = 9
        Me.Label_mdbaccdb.Text = "ゆうプリRフォルダに表示されているフォルダ名を確認後に実行してください"
        Me.Label_mdbaccdb.Visible = False
        '
        'Button_mdbaccdb
        '
        Me.Button_mdbaccdb.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_mdbaccdb.Location = New System.Drawing.Point(449, 11)
        Me.Button_mdbaccdb.Name = "Button_mdbaccdb"
        Me.Button_mdbaccdb.Size = New System.Drawing.Size(79, 23)
        Me.Button_mdbaccdb.TabIndex = 3
        Me.Button_mdbaccdb.Text = "実行"
        Me.Button_mdbaccdb.UseVisualStyleBackColor = True
        '
        'GroupBox_link
        '
        Me.GroupBox_link.Controls.Add(Me.Label_link)
        Me.GroupBox_link.Controls.Add(Me.Button_link)
        Me.GroupBox_link.Location = New System.Drawing.Point(9, 37)
        Me.GroupBox_link.Name = "GroupBox_link"
        Me.GroupBox_link.Size = New System.Drawing.Size(543, 37)
        Me.GroupBox_link.TabIndex = 11
        Me.GroupBox_link.TabStop = False
        Me.GroupBox_link.Text = "再リンク"
        '
        'Label_link
        '
        Me.Label_link.AutoSize = True
        Me.Label_link.Location = New System.Drawing.Point(32, 15)
        Me.Label_link.Name = "Label_link"
        Me.Label_link.Size = New System.Drawing.Size(337, 12)
        Me.Label_link.TabIndex = 10
        Me.Label_link.Text = "ゆうプリRフォルダに表示されているフォルダ名を確認後に実行してください"
        Me.Label_link.Visible = False
        '
        'Button_link
        '
        Me.Button_link.Location = New System.Drawing.Point(449, 9)
        Me.Button_link.Name = "Button_link"
        Me.Button_link.Size = New System.Drawing.Size(79, 23)
        Me.Button_link.TabIndex = 9
        Me.Button_link.Text = "再ﾘﾝｸ"
        Me.Button_link.UseVisualStyleBackColor = True
        '
        'GroupBox_compact
        '
        Me.GroupBox_compact.Controls.Add(Me.RadioButton_rtb_compact)
        Me.GroupBox_compact.Controls.Add(Me.RadioButton_rtb_tb)
        Me.GroupBox_compact.Controls.Add(Me.Button_run)
        Me.GroupBox_compact.Controls.Add(Me.RadioButton_rtb_rtb)
        Me.GroupBox_compact.Location = New System.Drawing.Point(9, 72)
        Me.GroupBox_compact.Name = "GroupBox_compact"
        Me.GroupBox_compact.Size = New System.Drawing.Size(543, 40)
        Me.GroupBox_compact.TabIndex = 10
        Me.GroupBox_compact.TabStop = False
        Me.GroupBox_compact.Text = "最適化"
        '
        'RadioButton_rtb_compact
        '
        Me.RadioButton_rtb_compact.AutoSize = True
        Me.RadioButton_rtb_compact.Location = New System.Drawing.Point(14, 14)
        Me.RadioButton_rtb_compact.Name = "RadioButton_rtb_compact"
        Me.RadioButton_rtb_compact.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton_rtb_compact.TabIndex = 8
        Me.RadioButton_rtb_compact.Text = "最適化"
        Me.RadioButton_rtb_compact.UseVisualStyleBackColor = True
        '
        'RadioButton_rtb_tb
        '
        Me.RadioButton_rtb_tb.AutoSize = True
        Me.RadioButton_rtb_tb.Location = New System.Drawing.Point(245, 14)
        Me.RadioButton_rtb_tb.Name = "RadioButton_rtb_tb"
        Me.RadioButton_rtb_tb.Size = New System.Drawing.Size(187, 16)
        Me.RadioButton_rtb_tb.TabIndex = 7
        Me.RadioButton_rtb_tb.Text = "最悪化[→access2010（環境要）]"
        Me.RadioButton_rtb_tb.UseVisualStyleBackColor = True
        '
        'RadioButton_rtb_rtb
        '
        Me.RadioButton_rtb_rtb.AutoSize = True
        Me.RadioButton_rtb_rtb.Checked = True
        Me.RadioButton_rtb_rtb.Location = New System.Drawing.Point(89, 14)
        Me.RadioButton_rtb_rtb.Name = "RadioButton_rtb_rtb"
        Me.RadioButton_rtb_rtb.Size = New System.Drawing.Size(141, 16)
        Me.RadioButton_rtb_rtb.TabIndex = 6
        Me.RadioButton_rtb_rtb.TabStop = True
        Me.RadioButton_rtb_rtb.Text = "最善化［→access2003]"
        Me.RadioButton_rtb_rtb.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(585, 212)
        Me.Controls.Add(Me.GroupBox_yprmdb)
        Me.Controls.Add(Me.Label_date)
        Me.Controls.Add(Me.Button_end)
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ゆうプリＲ［データベース最適化／再リンク／形式変更(mdb→accdb)］"
        Me.GroupBox_yprmdb.ResumeLayout(False)
        Me.GroupBox_yprmdb.PerformLayout()
        Me.GroupBox_mdbaccdb.ResumeLayout(False)
        Me.GroupBox_mdbaccdb.PerformLayout()
        Me.GroupBox_link.ResumeLayout(False)
        Me.GroupBox_link.PerformLayout()
        Me.GroupBox_compact.ResumeLayout(False)
        Me.GroupBox_compact.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_run As System.Windows.Forms.Button
    Friend WithEvents Button_end As System.Windows.Forms.Button
    Friend WithEvents Label_date As System.Windows.Forms.Label
    Friend WithEvents Label_yprmdb_fold_id As System.Windows.Forms.Label
    Friend WithEvents yprmdb_fold_id As System.Windows.Forms.TextBox
    Friend WithEvents Button_yprmdb_file_id As System.Windows.Forms.Button
    Friend WithEvents GroupBox_yprmdb As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_rtb_compact As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_rtb_tb As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_rtb_rtb As System.Windows.Forms.RadioButton
    Friend WithEvents Button_link As System.Windows.Forms.Button
    Friend WithEvents GroupBox_compact As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_link As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_mdbaccdb As System.Windows.Forms.GroupBox
    Friend WithEvents Button_mdbaccdb As System.Windows.Forms.Button
    Friend WithEvents Label_mdbaccdb As System.Windows.Forms.Label
    Friend WithEvents Label_link As System.Windows.Forms.Label

End Class
