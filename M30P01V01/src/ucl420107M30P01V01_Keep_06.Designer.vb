<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_06
    Inherits uclKeepGroupBoxBase

    'Control はフォームをオーバーライドしてコンポーネント一覧をクリーンアップします。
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
        Me.lblKiji1_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblKiji2_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnKiji1_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKiji2_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        CType(Me.lblKiji1_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKiji2_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKiji1_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKiji2_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblKiji1_nm
        '
        Me.lblKiji1_nm.AutoSize = True
        Me.lblKiji1_nm.BackColor = System.Drawing.SystemColors.Control
        Me.lblKiji1_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKiji1_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Key0
        Me.lblKiji1_nm.GuideText = Nothing
        Me.lblKiji1_nm.Location = New System.Drawing.Point(10, 27)
        Me.lblKiji1_nm.Name = "lblKiji1_nm"
        Me.lblKiji1_nm.Size = New System.Drawing.Size(49, 12)
        Me.lblKiji1_nm.TabIndex = 39
        Me.lblKiji1_nm.Text = "記事名１"
        Me.lblKiji1_nm.Value = "記事名１"
        '
        'lblKiji2_nm
        '
        Me.lblKiji2_nm.AutoSize = True
        Me.lblKiji2_nm.BackColor = System.Drawing.SystemColors.Control
        Me.lblKiji2_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKiji2_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Key0
        Me.lblKiji2_nm.GuideText = Nothing
        Me.lblKiji2_nm.Location = New System.Drawing.Point(509, 27)
        Me.lblKiji2_nm.Name = "lblKiji2_nm"
        Me.lblKiji2_nm.Size = New System.Drawing.Size(49, 12)
        Me.lblKiji2_nm.TabIndex = 40
        Me.lblKiji2_nm.Text = "記事名２"
        Me.lblKiji2_nm.Value = "記事名２"
        '
        'btnKiji1_nm
        '
        Me.btnKiji1_nm.Assembly = ""
        Me.btnKiji1_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKiji1_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Key0
        Me.btnKiji1_nm.GuideText = Nothing
        Me.btnKiji1_nm.Location = New System.Drawing.Point(92, 22)
        Me.btnKiji1_nm.Method = ""
        Me.btnKiji1_nm.Name = "btnKiji1_nm"
        Me.btnKiji1_nm.Parameter = ""
        Me.btnKiji1_nm.Size = New System.Drawing.Size(170, 22)
        Me.btnKiji1_nm.TabIndex = 97
        Me.btnKiji1_nm.Tag = "kiji1_nm"
        Me.btnKiji1_nm.Text = "■保持する"
        Me.btnKiji1_nm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKiji1_nm.ToggledOffText = "■保持する"
        Me.btnKiji1_nm.ToggledOnText = "□保持しない"
        Me.btnKiji1_nm.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Key0
        Me.btnKiji1_nm.UseVisualStyleBackColor = True
        Me.btnKiji1_nm.Value = Nothing
        '
        'btnKiji2_nm
        '
        Me.btnKiji2_nm.Assembly = ""
        Me.btnKiji2_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKiji2_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Key0
        Me.btnKiji2_nm.GuideText = Nothing
        Me.btnKiji2_nm.Location = New System.Drawing.Point(612, 22)
        Me.btnKiji2_nm.Method = ""
        Me.btnKiji2_nm.Name = "btnKiji2_nm"
        Me.btnKiji2_nm.Parameter = ""
        Me.btnKiji2_nm.Size = New System.Drawing.Size(170, 22)
        Me.btnKiji2_nm.TabIndex = 97
        Me.btnKiji2_nm.Tag = "kiji2_nm"
        Me.btnKiji2_nm.Text = "■保持する"
        Me.btnKiji2_nm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKiji2_nm.ToggledOffText = "■保持する"
        Me.btnKiji2_nm.ToggledOnText = "□保持しない"
        Me.btnKiji2_nm.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Key0
        Me.btnKiji2_nm.UseVisualStyleBackColor = True
        Me.btnKiji2_nm.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Key0
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKeepAll.Location = New System.Drawing.Point(848, 22)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 98
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Key0
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_06
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "記事"
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.lblKiji2_nm)
        Me.Controls.Add(Me.lblKiji1_nm)
        Me.Controls.Add(Me.btnKiji1_nm)
        Me.Controls.Add(Me.btnKiji2_nm)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_06"
        Me.Size = New System.Drawing.Size(992, 46)
        Me.Controls.SetChildIndex(Me.btnKiji2_nm, 0)
        Me.Controls.SetChildIndex(Me.btnKiji1_nm, 0)
        Me.Controls.SetChildIndex(Me.lblKiji1_nm, 0)
        Me.Controls.SetChildIndex(Me.lblKiji2_nm, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        CType(Me.lblKiji1_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKiji2_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKiji1_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKiji2_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblKiji1_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblKiji2_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnKiji1_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKiji2_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
End Class
