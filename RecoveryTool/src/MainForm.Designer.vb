<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container
        Me.LblVer = New System.Windows.Forms.Label
        Me.LblNM = New System.Windows.Forms.Label
        Me.LblDate = New System.Windows.Forms.Label
        Me.TxtLog = New System.Windows.Forms.TextBox
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnClose = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LblChui = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LblChui2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblVer
        '
        Me.LblVer.AutoSize = True
        Me.LblVer.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblVer.ForeColor = System.Drawing.Color.White
        Me.LblVer.Location = New System.Drawing.Point(8, 8)
        Me.LblVer.Name = "LblVer"
        Me.LblVer.Size = New System.Drawing.Size(106, 21)
        Me.LblVer.TabIndex = 0
        Me.LblVer.Text = "VerXX.XX"
        '
        'LblNM
        '
        Me.LblNM.AutoSize = True
        Me.LblNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblNM.ForeColor = System.Drawing.Color.White
        Me.LblNM.Location = New System.Drawing.Point(208, 8)
        Me.LblNM.Name = "LblNM"
        Me.LblNM.Size = New System.Drawing.Size(298, 21)
        Me.LblNM.TabIndex = 0
        Me.LblNM.Text = "ゆうプリRリカバリーツール"
        '
        'LblDate
        '
        Me.LblDate.AutoSize = True
        Me.LblDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblDate.ForeColor = System.Drawing.Color.White
        Me.LblDate.Location = New System.Drawing.Point(528, 11)
        Me.LblDate.Name = "LblDate"
        Me.LblDate.Size = New System.Drawing.Size(179, 16)
        Me.LblDate.TabIndex = 0
        Me.LblDate.Text = "9999/12/31 23:59:59"
        '
        'TxtLog
        '
        Me.TxtLog.BackColor = System.Drawing.Color.White
        Me.TxtLog.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtLog.Location = New System.Drawing.Point(32, 144)
        Me.TxtLog.Multiline = True
        Me.TxtLog.Name = "TxtLog"
        Me.TxtLog.ReadOnly = True
        Me.TxtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtLog.Size = New System.Drawing.Size(648, 328)
        Me.TxtLog.TabIndex = 1
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnOK.Location = New System.Drawing.Point(584, 480)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(96, 40)
        Me.BtnOK.TabIndex = 3
        Me.BtnOK.Text = "実行"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnClose.Location = New System.Drawing.Point(32, 480)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(96, 40)
        Me.BtnClose.TabIndex = 2
        Me.BtnClose.Text = "キャンセル"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Red
        Me.Panel1.Controls.Add(Me.LblNM)
        Me.Panel1.Controls.Add(Me.LblDate)
        Me.Panel1.Controls.Add(Me.LblVer)
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(736, 40)
        Me.Panel1.TabIndex = 3
        '
        'LblChui
        '
        Me.LblChui.AutoSize = True
        Me.LblChui.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblChui.Location = New System.Drawing.Point(32, 56)
        Me.LblChui.Name = "LblChui"
        Me.LblChui.Size = New System.Drawing.Size(505, 21)
        Me.LblChui.TabIndex = 4
        Me.LblChui.Text = "※ゆうプリRを終了してから実行してください。"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'LblChui2
        '
        Me.LblChui2.AutoSize = True
        Me.LblChui2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblChui2.Location = New System.Drawing.Point(32, 85)
        Me.LblChui2.Name = "LblChui2"
        Me.LblChui2.Size = New System.Drawing.Size(585, 21)
        Me.LblChui2.TabIndex = 4
        Me.LblChui2.Text = "　ご利用の環境によって時間がかかる場合があります。"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(447, 21)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "　終了するまでしばらくお待ちください。"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(711, 531)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblChui2)
        Me.Controls.Add(Me.LblChui)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.TxtLog)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ゆうプリRリカバリーツール"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblVer As System.Windows.Forms.Label
    Friend WithEvents LblNM As System.Windows.Forms.Label
    Friend WithEvents LblDate As System.Windows.Forms.Label
    Friend WithEvents TxtLog As System.Windows.Forms.TextBox
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblChui As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LblChui2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
