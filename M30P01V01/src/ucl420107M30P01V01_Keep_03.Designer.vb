<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_03
    Inherits jp.pelrora.LabelPrintClient.M30P01V01.uclKeepGroupBoxBase

    'UserControl は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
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
        Me.lblDaibiki_shinadai_kingaku = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblDaibiki_shinashohizei_kingaku = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnDaibiki_shinadai_kingaku = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnDaibiki_shinashohizei_kingaku = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        CType(Me.lblDaibiki_shinadai_kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDaibiki_shinashohizei_kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDaibiki_shinadai_kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDaibiki_shinashohizei_kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDaibiki_shinadai_kingaku
        '
        Me.lblDaibiki_shinadai_kingaku.AutoSize = True
        Me.lblDaibiki_shinadai_kingaku.BackColor = System.Drawing.SystemColors.Control
        Me.lblDaibiki_shinadai_kingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblDaibiki_shinadai_kingaku.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblDaibiki_shinadai_kingaku.GuideText = Nothing
        Me.lblDaibiki_shinadai_kingaku.Location = New System.Drawing.Point(10, 27)
        Me.lblDaibiki_shinadai_kingaku.Name = "lblDaibiki_shinadai_kingaku"
        Me.lblDaibiki_shinadai_kingaku.Size = New System.Drawing.Size(77, 12)
        Me.lblDaibiki_shinadai_kingaku.TabIndex = 59
        Me.lblDaibiki_shinadai_kingaku.Text = "代金引換金額"
        Me.lblDaibiki_shinadai_kingaku.Value = "代金引換金額"
        '
        'lblDaibiki_shinashohizei_kingaku
        '
        Me.lblDaibiki_shinashohizei_kingaku.AutoSize = True
        Me.lblDaibiki_shinashohizei_kingaku.BackColor = System.Drawing.SystemColors.Control
        Me.lblDaibiki_shinashohizei_kingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblDaibiki_shinashohizei_kingaku.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblDaibiki_shinashohizei_kingaku.GuideText = Nothing
        Me.lblDaibiki_shinashohizei_kingaku.Location = New System.Drawing.Point(202, 27)
        Me.lblDaibiki_shinashohizei_kingaku.Name = "lblDaibiki_shinashohizei_kingaku"
        Me.lblDaibiki_shinashohizei_kingaku.Size = New System.Drawing.Size(113, 12)
        Me.lblDaibiki_shinashohizei_kingaku.TabIndex = 60
        Me.lblDaibiki_shinashohizei_kingaku.Text = "代金引換消費税金額"
        Me.lblDaibiki_shinashohizei_kingaku.Value = "代金引換消費税金額"
        '
        'btnDaibiki_shinadai_kingaku
        '
        Me.btnDaibiki_shinadai_kingaku.Assembly = ""
        Me.btnDaibiki_shinadai_kingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnDaibiki_shinadai_kingaku.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnDaibiki_shinadai_kingaku.GuideText = Nothing
        Me.btnDaibiki_shinadai_kingaku.Location = New System.Drawing.Point(93, 22)
        Me.btnDaibiki_shinadai_kingaku.Method = ""
        Me.btnDaibiki_shinadai_kingaku.Name = "btnDaibiki_shinadai_kingaku"
        Me.btnDaibiki_shinadai_kingaku.Parameter = ""
        Me.btnDaibiki_shinadai_kingaku.Size = New System.Drawing.Size(103, 22)
        Me.btnDaibiki_shinadai_kingaku.TabIndex = 83
        Me.btnDaibiki_shinadai_kingaku.Tag = "daibiki_shinadai_kingaku"
        Me.btnDaibiki_shinadai_kingaku.Text = "■保持する"
        Me.btnDaibiki_shinadai_kingaku.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDaibiki_shinadai_kingaku.ToggledOffText = "■保持する"
        Me.btnDaibiki_shinadai_kingaku.ToggledOnText = "□保持しない"
        Me.btnDaibiki_shinadai_kingaku.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnDaibiki_shinadai_kingaku.UseVisualStyleBackColor = True
        Me.btnDaibiki_shinadai_kingaku.Value = Nothing
        '
        'btnDaibiki_shinashohizei_kingaku
        '
        Me.btnDaibiki_shinashohizei_kingaku.Assembly = ""
        Me.btnDaibiki_shinashohizei_kingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnDaibiki_shinashohizei_kingaku.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnDaibiki_shinashohizei_kingaku.GuideText = Nothing
        Me.btnDaibiki_shinashohizei_kingaku.Location = New System.Drawing.Point(321, 22)
        Me.btnDaibiki_shinashohizei_kingaku.Method = ""
        Me.btnDaibiki_shinashohizei_kingaku.Name = "btnDaibiki_shinashohizei_kingaku"
        Me.btnDaibiki_shinashohizei_kingaku.Parameter = ""
        Me.btnDaibiki_shinashohizei_kingaku.Size = New System.Drawing.Size(107, 22)
        Me.btnDaibiki_shinashohizei_kingaku.TabIndex = 83
        Me.btnDaibiki_shinashohizei_kingaku.Tag = "daibiki_shinashohizei_kingaku"
        Me.btnDaibiki_shinashohizei_kingaku.Text = "■保持する"
        Me.btnDaibiki_shinashohizei_kingaku.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDaibiki_shinashohizei_kingaku.ToggledOffText = "■保持する"
        Me.btnDaibiki_shinashohizei_kingaku.ToggledOnText = "□保持しない"
        Me.btnDaibiki_shinashohizei_kingaku.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnDaibiki_shinashohizei_kingaku.UseVisualStyleBackColor = True
        Me.btnDaibiki_shinashohizei_kingaku.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(848, 22)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 84
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.ToggledOff
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "代引情報"
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.lblDaibiki_shinadai_kingaku)
        Me.Controls.Add(Me.btnDaibiki_shinadai_kingaku)
        Me.Controls.Add(Me.btnDaibiki_shinashohizei_kingaku)
        Me.Controls.Add(Me.lblDaibiki_shinashohizei_kingaku)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_03"
        Me.Size = New System.Drawing.Size(992, 47)
        Me.Controls.SetChildIndex(Me.lblDaibiki_shinashohizei_kingaku, 0)
        Me.Controls.SetChildIndex(Me.btnDaibiki_shinashohizei_kingaku, 0)
        Me.Controls.SetChildIndex(Me.btnDaibiki_shinadai_kingaku, 0)
        Me.Controls.SetChildIndex(Me.lblDaibiki_shinadai_kingaku, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        CType(Me.lblDaibiki_shinadai_kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDaibiki_shinashohizei_kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDaibiki_shinadai_kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDaibiki_shinashohizei_kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDaibiki_shinadai_kingaku As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblDaibiki_shinashohizei_kingaku As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnDaibiki_shinadai_kingaku As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnDaibiki_shinashohizei_kingaku As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton

End Class
