<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_02_01
    Inherits jp.pelrora.LabelPrintClient.M30P01V01.uclKeepPanelBase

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
        Me.lblYubin_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblDaibiki_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblPrint_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnYubin_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnDaibiki_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnPrint_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblKakitome_security_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnKakitome_security_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnSongaiyosyo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblSongaiyosyo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        CType(Me.lblYubin_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDaibiki_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrint_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnYubin_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDaibiki_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakitome_security_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKakitome_security_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblYubin_sbt
        '
        Me.lblYubin_sbt.AutoSize = True
        Me.lblYubin_sbt.BackColor = System.Drawing.SystemColors.Control
        Me.lblYubin_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblYubin_sbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.none
        Me.lblYubin_sbt.GuideText = Nothing
        Me.lblYubin_sbt.Location = New System.Drawing.Point(10, 9)
        Me.lblYubin_sbt.Name = "lblYubin_sbt"
        Me.lblYubin_sbt.Size = New System.Drawing.Size(53, 12)
        Me.lblYubin_sbt.TabIndex = 78
        Me.lblYubin_sbt.Text = "郵便種別"
        Me.lblYubin_sbt.Value = "郵便種別"
        '
        'lblDaibiki_sbt
        '
        Me.lblDaibiki_sbt.AutoSize = True
        Me.lblDaibiki_sbt.BackColor = System.Drawing.SystemColors.Control
        Me.lblDaibiki_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblDaibiki_sbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.none
        Me.lblDaibiki_sbt.GuideText = Nothing
        Me.lblDaibiki_sbt.Location = New System.Drawing.Point(10, 35)
        Me.lblDaibiki_sbt.Name = "lblDaibiki_sbt"
        Me.lblDaibiki_sbt.Size = New System.Drawing.Size(29, 12)
        Me.lblDaibiki_sbt.TabIndex = 79
        Me.lblDaibiki_sbt.Text = "代引"
        Me.lblDaibiki_sbt.Value = "代引"
        '
        'lblPrint_no
        '
        Me.lblPrint_no.AutoSize = True
        Me.lblPrint_no.BackColor = System.Drawing.SystemColors.Control
        Me.lblPrint_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblPrint_no.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.none
        Me.lblPrint_no.GuideText = Nothing
        Me.lblPrint_no.Location = New System.Drawing.Point(492, 9)
        Me.lblPrint_no.Name = "lblPrint_no"
        Me.lblPrint_no.Size = New System.Drawing.Size(61, 12)
        Me.lblPrint_no.TabIndex = 80
        Me.lblPrint_no.Text = "送り状種別"
        Me.lblPrint_no.Value = "送り状種別"
        '
        'btnYubin_sbt
        '
        Me.btnYubin_sbt.Assembly = ""
        Me.btnYubin_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnYubin_sbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.none
        Me.btnYubin_sbt.GuideText = Nothing
        Me.btnYubin_sbt.Location = New System.Drawing.Point(82, 6)
        Me.btnYubin_sbt.Method = ""
        Me.btnYubin_sbt.Name = "btnYubin_sbt"
        Me.btnYubin_sbt.Parameter = ""
        Me.btnYubin_sbt.Size = New System.Drawing.Size(345, 22)
        Me.btnYubin_sbt.TabIndex = 81
        Me.btnYubin_sbt.Tag = "yubin_sbt"
        Me.btnYubin_sbt.Text = "■保持する"
        Me.btnYubin_sbt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnYubin_sbt.ToggledOffText = "■保持する"
        Me.btnYubin_sbt.ToggledOnText = "□保持しない"
        Me.btnYubin_sbt.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.toggledOff
        Me.btnYubin_sbt.UseVisualStyleBackColor = True
        Me.btnYubin_sbt.Value = Nothing
        '
        'btnDaibiki_sbt
        '
        Me.btnDaibiki_sbt.Assembly = ""
        Me.btnDaibiki_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnDaibiki_sbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.none
        Me.btnDaibiki_sbt.GuideText = Nothing
        Me.btnDaibiki_sbt.Location = New System.Drawing.Point(82, 30)
        Me.btnDaibiki_sbt.Method = ""
        Me.btnDaibiki_sbt.Name = "btnDaibiki_sbt"
        Me.btnDaibiki_sbt.Parameter = ""
        Me.btnDaibiki_sbt.Size = New System.Drawing.Size(99, 22)
        Me.btnDaibiki_sbt.TabIndex = 82
        Me.btnDaibiki_sbt.Tag = "daibiki_sbt"
        Me.btnDaibiki_sbt.Text = "■保持する"
        Me.btnDaibiki_sbt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDaibiki_sbt.ToggledOffText = "■保持する"
        Me.btnDaibiki_sbt.ToggledOnText = "□保持しない"
        Me.btnDaibiki_sbt.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.toggledOff
        Me.btnDaibiki_sbt.UseVisualStyleBackColor = True
        Me.btnDaibiki_sbt.Value = Nothing
        '
        'btnPrint_no
        '
        Me.btnPrint_no.Assembly = ""
        Me.btnPrint_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnPrint_no.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.none
        Me.btnPrint_no.GuideText = Nothing
        Me.btnPrint_no.Location = New System.Drawing.Point(567, 6)
        Me.btnPrint_no.Method = ""
        Me.btnPrint_no.Name = "btnPrint_no"
        Me.btnPrint_no.Parameter = ""
        Me.btnPrint_no.Size = New System.Drawing.Size(99, 22)
        Me.btnPrint_no.TabIndex = 82
        Me.btnPrint_no.Tag = "Print_no"
        Me.btnPrint_no.Text = "■保持する"
        Me.btnPrint_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint_no.ToggledOffText = "■保持する"
        Me.btnPrint_no.ToggledOnText = "□保持しない"
        Me.btnPrint_no.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.toggledOff
        Me.btnPrint_no.UseVisualStyleBackColor = True
        Me.btnPrint_no.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.none
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(848, 6)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 83
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.toggledOff
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'lblKakitome_security_sbt
        '
        Me.lblKakitome_security_sbt.AutoSize = True
        Me.lblKakitome_security_sbt.BackColor = System.Drawing.SystemColors.Control
        Me.lblKakitome_security_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKakitome_security_sbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.none
        Me.lblKakitome_security_sbt.GuideText = Nothing
        Me.lblKakitome_security_sbt.Location = New System.Drawing.Point(209, 35)
        Me.lblKakitome_security_sbt.Name = "lblKakitome_security_sbt"
        Me.lblKakitome_security_sbt.Size = New System.Drawing.Size(89, 12)
        Me.lblKakitome_security_sbt.TabIndex = 79
        Me.lblKakitome_security_sbt.Text = "書留／特定記録"
        Me.lblKakitome_security_sbt.Value = "書留／特定記録"
        '
        'btnKakitome_security_sbt
        '
        Me.btnKakitome_security_sbt.Assembly = ""
        Me.btnKakitome_security_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKakitome_security_sbt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.none
        Me.btnKakitome_security_sbt.GuideText = Nothing
        Me.btnKakitome_security_sbt.Location = New System.Drawing.Point(313, 30)
        Me.btnKakitome_security_sbt.Method = ""
        Me.btnKakitome_security_sbt.Name = "btnKakitome_security_sbt"
        Me.btnKakitome_security_sbt.Parameter = ""
        Me.btnKakitome_security_sbt.Size = New System.Drawing.Size(114, 22)
        Me.btnKakitome_security_sbt.TabIndex = 82
        Me.btnKakitome_security_sbt.Tag = "Kakitome_security_sbt"
        Me.btnKakitome_security_sbt.Text = "■保持する"
        Me.btnKakitome_security_sbt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKakitome_security_sbt.ToggledOffText = "■保持する"
        Me.btnKakitome_security_sbt.ToggledOnText = "□保持しない"
        Me.btnKakitome_security_sbt.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.toggledOff
        Me.btnKakitome_security_sbt.UseVisualStyleBackColor = True
        Me.btnKakitome_security_sbt.Value = Nothing
        '
        'btnSongaiyosyo_amn
        '
        Me.btnSongaiyosyo_amn.Assembly = ""
        Me.btnSongaiyosyo_amn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSongaiyosyo_amn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.none
        Me.btnSongaiyosyo_amn.GuideText = Nothing
        Me.btnSongaiyosyo_amn.Location = New System.Drawing.Point(567, 30)
        Me.btnSongaiyosyo_amn.Method = ""
        Me.btnSongaiyosyo_amn.Name = "btnSongaiyosyo_amn"
        Me.btnSongaiyosyo_amn.Parameter = ""
        Me.btnSongaiyosyo_amn.Size = New System.Drawing.Size(79, 22)
        Me.btnSongaiyosyo_amn.TabIndex = 99
        Me.btnSongaiyosyo_amn.Tag = "songaiyosyo_amn"
        Me.btnSongaiyosyo_amn.Text = "■保持する"
        Me.btnSongaiyosyo_amn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSongaiyosyo_amn.ToggledOffText = "■保持する"
        Me.btnSongaiyosyo_amn.ToggledOnText = "□保持しない"
        Me.btnSongaiyosyo_amn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.toggledOff
        Me.btnSongaiyosyo_amn.UseVisualStyleBackColor = True
        Me.btnSongaiyosyo_amn.Value = Nothing
        '
        'lblSongaiyosyo_amn
        '
        Me.lblSongaiyosyo_amn.AutoSize = True
        Me.lblSongaiyosyo_amn.BackColor = System.Drawing.SystemColors.Control
        Me.lblSongaiyosyo_amn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSongaiyosyo_amn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.none
        Me.lblSongaiyosyo_amn.GuideText = Nothing
        Me.lblSongaiyosyo_amn.Location = New System.Drawing.Point(488, 35)
        Me.lblSongaiyosyo_amn.Name = "lblSongaiyosyo_amn"
        Me.lblSongaiyosyo_amn.Size = New System.Drawing.Size(65, 12)
        Me.lblSongaiyosyo_amn.TabIndex = 98
        Me.lblSongaiyosyo_amn.Text = "損害要償額"
        Me.lblSongaiyosyo_amn.Value = "損害要償額"
        '
        'ucl420107M30P01V01_Keep_02_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnSongaiyosyo_amn)
        Me.Controls.Add(Me.lblSongaiyosyo_amn)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnPrint_no)
        Me.Controls.Add(Me.btnKakitome_security_sbt)
        Me.Controls.Add(Me.btnDaibiki_sbt)
        Me.Controls.Add(Me.btnYubin_sbt)
        Me.Controls.Add(Me.lblPrint_no)
        Me.Controls.Add(Me.lblKakitome_security_sbt)
        Me.Controls.Add(Me.lblDaibiki_sbt)
        Me.Controls.Add(Me.lblYubin_sbt)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_02_01"
        Me.Size = New System.Drawing.Size(992, 55)
        CType(Me.lblYubin_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDaibiki_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrint_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnYubin_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDaibiki_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakitome_security_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKakitome_security_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblYubin_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblDaibiki_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblPrint_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnYubin_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnDaibiki_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnPrint_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblKakitome_security_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnKakitome_security_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnSongaiyosyo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblSongaiyosyo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx

End Class
