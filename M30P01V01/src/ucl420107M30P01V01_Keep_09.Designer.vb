<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_09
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
        Me.lblWari_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnWari_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        CType(Me.lblWari_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnWari_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblWari_kbn
        '
        Me.lblWari_kbn.AutoSize = True
        Me.lblWari_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblWari_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblWari_kbn.Group = CType(0, Short)
        Me.lblWari_kbn.GuideText = Nothing
        Me.lblWari_kbn.Location = New System.Drawing.Point(121, 27)
        Me.lblWari_kbn.Name = "lblWari_kbn"
        Me.lblWari_kbn.Size = New System.Drawing.Size(29, 12)
        Me.lblWari_kbn.TabIndex = 75
        Me.lblWari_kbn.Text = "割引"
        Me.lblWari_kbn.Value = "割引"
        '
        'btnWari_kbn
        '
        Me.btnWari_kbn.Assembly = ""
        Me.btnWari_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnWari_kbn.Group = CType(0, Short)
        Me.btnWari_kbn.GuideText = Nothing
        Me.btnWari_kbn.Location = New System.Drawing.Point(160, 22)
        Me.btnWari_kbn.Method = ""
        Me.btnWari_kbn.Name = "btnWari_kbn"
        Me.btnWari_kbn.Parameter = ""
        Me.btnWari_kbn.Size = New System.Drawing.Size(140, 22)
        Me.btnWari_kbn.TabIndex = 99
        Me.btnWari_kbn.Tag = "yupack_doitsuwari_kbn"
        Me.btnWari_kbn.Text = "■保持する"
        Me.btnWari_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnWari_kbn.ToggledOffText = "■保持する"
        Me.btnWari_kbn.ToggledOnText = "□保持しない"
        Me.btnWari_kbn.ToggleState = CType(0, Short)
        Me.btnWari_kbn.UseVisualStyleBackColor = True
        Me.btnWari_kbn.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = CType(0, Short)
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(332, 22)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 100
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = CType(0, Short)
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_09
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "料金／運賃情報"
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnWari_kbn)
        Me.Controls.Add(Me.lblWari_kbn)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_09"
        Me.Size = New System.Drawing.Size(480, 67)
        Me.Controls.SetChildIndex(Me.lblWari_kbn, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnWari_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        CType(Me.lblWari_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnWari_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblWari_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnWari_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
End Class
