<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_15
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
        Me.lblSetshohin_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnSetshohin_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblSetshohin_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnSetshohin_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        CType(Me.lblSetshohin_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSetshohin_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSetshohin_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSetshohin_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSetshohin_cd
        '
        Me.lblSetshohin_cd.AutoSize = True
        Me.lblSetshohin_cd.BackColor = System.Drawing.SystemColors.Control
        Me.lblSetshohin_cd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSetshohin_cd.Group = CType(0, Short)
        Me.lblSetshohin_cd.GuideText = Nothing
        Me.lblSetshohin_cd.Location = New System.Drawing.Point(10, 26)
        Me.lblSetshohin_cd.Name = "lblSetshohin_cd"
        Me.lblSetshohin_cd.Size = New System.Drawing.Size(81, 12)
        Me.lblSetshohin_cd.TabIndex = 74
        Me.lblSetshohin_cd.Text = "セット商品コード"
        Me.lblSetshohin_cd.Value = "セット商品コード"
        '
        'btnSetshohin_cd
        '
        Me.btnSetshohin_cd.Assembly = ""
        Me.btnSetshohin_cd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSetshohin_cd.Group = CType(0, Short)
        Me.btnSetshohin_cd.GuideText = Nothing
        Me.btnSetshohin_cd.Location = New System.Drawing.Point(97, 21)
        Me.btnSetshohin_cd.Method = ""
        Me.btnSetshohin_cd.Name = "btnSetshohin_cd"
        Me.btnSetshohin_cd.Parameter = ""
        Me.btnSetshohin_cd.Size = New System.Drawing.Size(154, 22)
        Me.btnSetshohin_cd.TabIndex = 76
        Me.btnSetshohin_cd.Tag = "setshohin_cd"
        Me.btnSetshohin_cd.Text = "■保持する"
        Me.btnSetshohin_cd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetshohin_cd.ToggledOffText = "■保持する"
        Me.btnSetshohin_cd.ToggledOnText = "□保持しない"
        Me.btnSetshohin_cd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Normal
        Me.btnSetshohin_cd.UseVisualStyleBackColor = True
        Me.btnSetshohin_cd.Value = Nothing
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
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Normal
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'lblSetshohin_kbn
        '
        Me.lblSetshohin_kbn.AutoSize = True
        Me.lblSetshohin_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblSetshohin_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSetshohin_kbn.Group = CType(0, Short)
        Me.lblSetshohin_kbn.GuideText = Nothing
        Me.lblSetshohin_kbn.Location = New System.Drawing.Point(618, 26)
        Me.lblSetshohin_kbn.Name = "lblSetshohin_kbn"
        Me.lblSetshohin_kbn.Size = New System.Drawing.Size(142, 12)
        Me.lblSetshohin_kbn.TabIndex = 78
        Me.lblSetshohin_kbn.Tag = "setshohin_kbn"
        Me.lblSetshohin_kbn.Text = "セット商品名ラベル印字区分"
        Me.lblSetshohin_kbn.Value = "セット商品名ラベル印字区分"
        Me.lblSetshohin_kbn.Visible = False
        '
        'btnSetshohin_kbn
        '
        Me.btnSetshohin_kbn.Assembly = ""
        Me.btnSetshohin_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSetshohin_kbn.Group = CType(0, Short)
        Me.btnSetshohin_kbn.GuideText = Nothing
        Me.btnSetshohin_kbn.Location = New System.Drawing.Point(766, 22)
        Me.btnSetshohin_kbn.Method = ""
        Me.btnSetshohin_kbn.Name = "btnSetshohin_kbn"
        Me.btnSetshohin_kbn.Parameter = ""
        Me.btnSetshohin_kbn.Size = New System.Drawing.Size(79, 22)
        Me.btnSetshohin_kbn.TabIndex = 79
        Me.btnSetshohin_kbn.Tag = "setshohin_kbn"
        Me.btnSetshohin_kbn.Text = "■保持する"
        Me.btnSetshohin_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetshohin_kbn.ToggledOffText = "■保持する"
        Me.btnSetshohin_kbn.ToggledOnText = "□保持しない"
        Me.btnSetshohin_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Normal
        Me.btnSetshohin_kbn.UseVisualStyleBackColor = True
        Me.btnSetshohin_kbn.Value = Nothing
        Me.btnSetshohin_kbn.Visible = False
        '
        'ucl420107M30P01V01_Keep_15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "セット商品情報"
        Me.Controls.Add(Me.lblSetshohin_cd)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnSetshohin_cd)
        Me.Controls.Add(Me.lblSetshohin_kbn)
        Me.Controls.Add(Me.btnSetshohin_kbn)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_15"
        Me.Size = New System.Drawing.Size(995, 52)
        Me.Controls.SetChildIndex(Me.btnSetshohin_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblSetshohin_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnSetshohin_cd, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.lblSetshohin_cd, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        CType(Me.lblSetshohin_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSetshohin_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSetshohin_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSetshohin_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSetshohin_cd As Z01I01V01.Controls.LabelEx
    Friend WithEvents btnSetshohin_cd As Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblSetshohin_kbn As Z01I01V01.Controls.LabelEx
    Friend WithEvents btnSetshohin_kbn As Z01I01V01.Controls.ToggleButton
End Class
