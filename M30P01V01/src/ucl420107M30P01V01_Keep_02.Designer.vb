<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_02
    Inherits uclKeepPanelBase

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
        Me.lblMotochaku_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblKakitome_security_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblPrint_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnMotochaku_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnKakitome_security_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnPrint_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnSongaiyosyo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.lblSongaiyosyo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lbl_Jyuryo_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnJyuryo_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        CType(Me.lblMotochaku_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakitome_security_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrint_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMotochaku_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKakitome_security_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_Jyuryo_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnJyuryo_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMotochaku_sbt
        '
        Me.lblMotochaku_sbt.AutoSize = True
        Me.lblMotochaku_sbt.BackColor = System.Drawing.SystemColors.Control
        Me.lblMotochaku_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblMotochaku_sbt.Group = Nothing
        Me.lblMotochaku_sbt.GuideText = Nothing
        Me.lblMotochaku_sbt.Location = New System.Drawing.Point(10, 9)
        Me.lblMotochaku_sbt.Name = "lblMotochaku_sbt"
        Me.lblMotochaku_sbt.Size = New System.Drawing.Size(89, 12)
        Me.lblMotochaku_sbt.TabIndex = 78
        Me.lblMotochaku_sbt.Text = "元／着払／代引"
        Me.lblMotochaku_sbt.Value = "元／着払／代引"
        '
        'lblKakitome_security_sbt
        '
        Me.lblKakitome_security_sbt.AutoSize = True
        Me.lblKakitome_security_sbt.BackColor = System.Drawing.SystemColors.Control
        Me.lblKakitome_security_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKakitome_security_sbt.Group = Nothing
        Me.lblKakitome_security_sbt.GuideText = Nothing
        Me.lblKakitome_security_sbt.Location = New System.Drawing.Point(217, 9)
        Me.lblKakitome_security_sbt.Name = "lblKakitome_security_sbt"
        Me.lblKakitome_security_sbt.Size = New System.Drawing.Size(56, 12)
        Me.lblKakitome_security_sbt.TabIndex = 79
        Me.lblKakitome_security_sbt.Text = "セキュリティ"
        Me.lblKakitome_security_sbt.Value = "セキュリティ"
        '
        'lblPrint_no
        '
        Me.lblPrint_no.AutoSize = True
        Me.lblPrint_no.BackColor = System.Drawing.SystemColors.Control
        Me.lblPrint_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblPrint_no.Group = Nothing
        Me.lblPrint_no.GuideText = Nothing
        Me.lblPrint_no.Location = New System.Drawing.Point(674, 9)
        Me.lblPrint_no.Name = "lblPrint_no"
        Me.lblPrint_no.Size = New System.Drawing.Size(61, 12)
        Me.lblPrint_no.TabIndex = 80
        Me.lblPrint_no.Text = "送り状種別"
        Me.lblPrint_no.Value = "送り状種別"
        '
        'btnMotochaku_sbt
        '
        Me.btnMotochaku_sbt.Assembly = ""
        Me.btnMotochaku_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnMotochaku_sbt.Group = Nothing
        Me.btnMotochaku_sbt.GuideText = Nothing
        Me.btnMotochaku_sbt.Location = New System.Drawing.Point(105, 6)
        Me.btnMotochaku_sbt.Method = ""
        Me.btnMotochaku_sbt.Name = "btnMotochaku_sbt"
        Me.btnMotochaku_sbt.Parameter = ""
        Me.btnMotochaku_sbt.Size = New System.Drawing.Size(99, 22)
        Me.btnMotochaku_sbt.TabIndex = 81
        Me.btnMotochaku_sbt.Tag = "Motochaku_sbt"
        Me.btnMotochaku_sbt.Text = "■保持する"
        Me.btnMotochaku_sbt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMotochaku_sbt.ToggledOffText = "■保持する"
        Me.btnMotochaku_sbt.ToggledOnText = "□保持しない"
        Me.btnMotochaku_sbt.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnMotochaku_sbt.UseVisualStyleBackColor = True
        Me.btnMotochaku_sbt.Value = Nothing
        '
        'btnKakitome_security_sbt
        '
        Me.btnKakitome_security_sbt.Assembly = ""
        Me.btnKakitome_security_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKakitome_security_sbt.Group = Nothing
        Me.btnKakitome_security_sbt.GuideText = Nothing
        Me.btnKakitome_security_sbt.Location = New System.Drawing.Point(280, 6)
        Me.btnKakitome_security_sbt.Method = ""
        Me.btnKakitome_security_sbt.Name = "btnKakitome_security_sbt"
        Me.btnKakitome_security_sbt.Parameter = ""
        Me.btnKakitome_security_sbt.Size = New System.Drawing.Size(99, 22)
        Me.btnKakitome_security_sbt.TabIndex = 82
        Me.btnKakitome_security_sbt.Tag = "Kakitome_security_sbt"
        Me.btnKakitome_security_sbt.Text = "■保持する"
        Me.btnKakitome_security_sbt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKakitome_security_sbt.ToggledOffText = "■保持する"
        Me.btnKakitome_security_sbt.ToggledOnText = "□保持しない"
        Me.btnKakitome_security_sbt.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnKakitome_security_sbt.UseVisualStyleBackColor = True
        Me.btnKakitome_security_sbt.Value = Nothing
        '
        'btnPrint_no
        '
        Me.btnPrint_no.Assembly = ""
        Me.btnPrint_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnPrint_no.Group = Nothing
        Me.btnPrint_no.GuideText = Nothing
        Me.btnPrint_no.Location = New System.Drawing.Point(743, 6)
        Me.btnPrint_no.Method = ""
        Me.btnPrint_no.Name = "btnPrint_no"
        Me.btnPrint_no.Parameter = ""
        Me.btnPrint_no.Size = New System.Drawing.Size(99, 22)
        Me.btnPrint_no.TabIndex = 84
        Me.btnPrint_no.Tag = "Print_no"
        Me.btnPrint_no.Text = "■保持する"
        Me.btnPrint_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint_no.ToggledOffText = "■保持する"
        Me.btnPrint_no.ToggledOnText = "□保持しない"
        Me.btnPrint_no.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnPrint_no.UseVisualStyleBackColor = True
        Me.btnPrint_no.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = Nothing
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(848, 6)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 86
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'btnSongaiyosyo_amn
        '
        Me.btnSongaiyosyo_amn.Assembly = ""
        Me.btnSongaiyosyo_amn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSongaiyosyo_amn.Group = Nothing
        Me.btnSongaiyosyo_amn.GuideText = Nothing
        Me.btnSongaiyosyo_amn.Location = New System.Drawing.Point(462, 6)
        Me.btnSongaiyosyo_amn.Method = ""
        Me.btnSongaiyosyo_amn.Name = "btnSongaiyosyo_amn"
        Me.btnSongaiyosyo_amn.Parameter = ""
        Me.btnSongaiyosyo_amn.Size = New System.Drawing.Size(79, 22)
        Me.btnSongaiyosyo_amn.TabIndex = 83
        Me.btnSongaiyosyo_amn.Tag = "songaiyosyo_amn"
        Me.btnSongaiyosyo_amn.Text = "■保持する"
        Me.btnSongaiyosyo_amn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSongaiyosyo_amn.ToggledOffText = "■保持する"
        Me.btnSongaiyosyo_amn.ToggledOnText = "□保持しない"
        Me.btnSongaiyosyo_amn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnSongaiyosyo_amn.UseVisualStyleBackColor = True
        Me.btnSongaiyosyo_amn.Value = Nothing
        '
        'lblSongaiyosyo_amn
        '
        Me.lblSongaiyosyo_amn.AutoSize = True
        Me.lblSongaiyosyo_amn.BackColor = System.Drawing.SystemColors.Control
        Me.lblSongaiyosyo_amn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSongaiyosyo_amn.Group = Nothing
        Me.lblSongaiyosyo_amn.GuideText = Nothing
        Me.lblSongaiyosyo_amn.Location = New System.Drawing.Point(391, 9)
        Me.lblSongaiyosyo_amn.Name = "lblSongaiyosyo_amn"
        Me.lblSongaiyosyo_amn.Size = New System.Drawing.Size(65, 12)
        Me.lblSongaiyosyo_amn.TabIndex = 98
        Me.lblSongaiyosyo_amn.Text = "損害要償額"
        Me.lblSongaiyosyo_amn.Value = "損害要償額"
        '
        'lbl_Jyuryo_kbn
        '
        Me.lbl_Jyuryo_kbn.AutoSize = True
        Me.lbl_Jyuryo_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_Jyuryo_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Jyuryo_kbn.Group = Nothing
        Me.lbl_Jyuryo_kbn.GuideText = Nothing
        Me.lbl_Jyuryo_kbn.Location = New System.Drawing.Point(549, 9)
        Me.lbl_Jyuryo_kbn.Name = "lbl_Jyuryo_kbn"
        Me.lbl_Jyuryo_kbn.Size = New System.Drawing.Size(29, 12)
        Me.lbl_Jyuryo_kbn.TabIndex = 85
        Me.lbl_Jyuryo_kbn.Tag = "Lbl_Jyuryo_kbn"
        Me.lbl_Jyuryo_kbn.Text = "重量"
        Me.lbl_Jyuryo_kbn.Value = "重量"
        '
        'btnJyuryo_sbt
        '
        Me.btnJyuryo_sbt.Assembly = ""
        Me.btnJyuryo_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnJyuryo_sbt.Group = Nothing
        Me.btnJyuryo_sbt.GuideText = Nothing
        Me.btnJyuryo_sbt.Location = New System.Drawing.Point(581, 6)
        Me.btnJyuryo_sbt.Method = ""
        Me.btnJyuryo_sbt.Name = "btnJyuryo_sbt"
        Me.btnJyuryo_sbt.Parameter = ""
        Me.btnJyuryo_sbt.Size = New System.Drawing.Size(79, 22)
        Me.btnJyuryo_sbt.TabIndex = 85
        Me.btnJyuryo_sbt.Tag = "field_yobi05"
        Me.btnJyuryo_sbt.Text = "■保持する"
        Me.btnJyuryo_sbt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJyuryo_sbt.ToggledOffText = "■保持する"
        Me.btnJyuryo_sbt.ToggledOnText = "□保持しない"
        Me.btnJyuryo_sbt.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnJyuryo_sbt.UseVisualStyleBackColor = True
        Me.btnJyuryo_sbt.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnJyuryo_sbt)
        Me.Controls.Add(Me.lbl_Jyuryo_kbn)
        Me.Controls.Add(Me.btnSongaiyosyo_amn)
        Me.Controls.Add(Me.lblSongaiyosyo_amn)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnPrint_no)
        Me.Controls.Add(Me.btnKakitome_security_sbt)
        Me.Controls.Add(Me.btnMotochaku_sbt)
        Me.Controls.Add(Me.lblPrint_no)
        Me.Controls.Add(Me.lblKakitome_security_sbt)
        Me.Controls.Add(Me.lblMotochaku_sbt)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_02"
        Me.Size = New System.Drawing.Size(992, 35)
        CType(Me.lblMotochaku_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakitome_security_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrint_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMotochaku_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKakitome_security_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_Jyuryo_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnJyuryo_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMotochaku_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblKakitome_security_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblPrint_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnMotochaku_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKakitome_security_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnPrint_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Private WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnSongaiyosyo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblSongaiyosyo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lbl_Jyuryo_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnJyuryo_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
End Class
