<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_11_01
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
        Me.lblSaki_com_member_id = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnSaki_com_member_id = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.lblSyuka_kibou_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnSyuka_kibou_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.lblSyuka_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnSyuka_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        CType(Me.lblSaki_com_member_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSaki_com_member_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyuka_kibou_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSyuka_kibou_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSyuka_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSyuka_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSaki_com_member_id
        '
        Me.lblSaki_com_member_id.AutoSize = True
        Me.lblSaki_com_member_id.BackColor = System.Drawing.SystemColors.Control
        Me.lblSaki_com_member_id.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSaki_com_member_id.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSaki_com_member_id.GuideText = Nothing
        Me.lblSaki_com_member_id.Location = New System.Drawing.Point(11, 28)
        Me.lblSaki_com_member_id.Name = "lblSaki_com_member_id"
        Me.lblSaki_com_member_id.Size = New System.Drawing.Size(117, 12)
        Me.lblSaki_com_member_id.TabIndex = 74
        Me.lblSaki_com_member_id.Text = "出荷先会員／ユーザー"
        Me.lblSaki_com_member_id.Value = "出荷先会員／ユーザー"
        '
        'btnSaki_com_member_id
        '
        Me.btnSaki_com_member_id.Assembly = ""
        Me.btnSaki_com_member_id.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSaki_com_member_id.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSaki_com_member_id.GuideText = Nothing
        Me.btnSaki_com_member_id.Location = New System.Drawing.Point(133, 23)
        Me.btnSaki_com_member_id.Method = ""
        Me.btnSaki_com_member_id.Name = "btnSaki_com_member_id"
        Me.btnSaki_com_member_id.Parameter = ""
        Me.btnSaki_com_member_id.Size = New System.Drawing.Size(609, 22)
        Me.btnSaki_com_member_id.TabIndex = 76
        Me.btnSaki_com_member_id.Tag = "saki_com_member_id"
        Me.btnSaki_com_member_id.Text = "■保持する"
        Me.btnSaki_com_member_id.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaki_com_member_id.ToggledOffText = "■保持する"
        Me.btnSaki_com_member_id.ToggledOnText = "□保持しない"
        Me.btnSaki_com_member_id.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSaki_com_member_id.UseVisualStyleBackColor = True
        Me.btnSaki_com_member_id.Value = Nothing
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
        Me.btnKeepAll.TabIndex = 77
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'lblSyuka_kibou_kbn
        '
        Me.lblSyuka_kibou_kbn.AutoSize = True
        Me.lblSyuka_kibou_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyuka_kibou_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSyuka_kibou_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSyuka_kibou_kbn.GuideText = Nothing
        Me.lblSyuka_kibou_kbn.Location = New System.Drawing.Point(11, 55)
        Me.lblSyuka_kibou_kbn.Name = "lblSyuka_kibou_kbn"
        Me.lblSyuka_kibou_kbn.Size = New System.Drawing.Size(72, 12)
        Me.lblSyuka_kibou_kbn.TabIndex = 74
        Me.lblSyuka_kibou_kbn.Text = "集荷依頼する"
        Me.lblSyuka_kibou_kbn.Value = "集荷依頼する"
        Me.lblSyuka_kibou_kbn.Visible = False
        '
        'btnSyuka_kibou_kbn
        '
        Me.btnSyuka_kibou_kbn.Assembly = ""
        Me.btnSyuka_kibou_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSyuka_kibou_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSyuka_kibou_kbn.GuideText = Nothing
        Me.btnSyuka_kibou_kbn.Location = New System.Drawing.Point(92, 50)
        Me.btnSyuka_kibou_kbn.Method = ""
        Me.btnSyuka_kibou_kbn.Name = "btnSyuka_kibou_kbn"
        Me.btnSyuka_kibou_kbn.Parameter = ""
        Me.btnSyuka_kibou_kbn.Size = New System.Drawing.Size(77, 22)
        Me.btnSyuka_kibou_kbn.TabIndex = 76
        Me.btnSyuka_kibou_kbn.Tag = "syuka_kibou_kbn"
        Me.btnSyuka_kibou_kbn.Text = "■保持する"
        Me.btnSyuka_kibou_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSyuka_kibou_kbn.ToggledOffText = "■保持する"
        Me.btnSyuka_kibou_kbn.ToggledOnText = "□保持しない"
        Me.btnSyuka_kibou_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSyuka_kibou_kbn.UseVisualStyleBackColor = True
        Me.btnSyuka_kibou_kbn.Value = Nothing
        Me.btnSyuka_kibou_kbn.Visible = False
        '
        'lblSyuka_ymd
        '
        Me.lblSyuka_ymd.AutoSize = True
        Me.lblSyuka_ymd.BackColor = System.Drawing.SystemColors.Control
        Me.lblSyuka_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSyuka_ymd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSyuka_ymd.GuideText = Nothing
        Me.lblSyuka_ymd.Location = New System.Drawing.Point(182, 55)
        Me.lblSyuka_ymd.Name = "lblSyuka_ymd"
        Me.lblSyuka_ymd.Size = New System.Drawing.Size(65, 12)
        Me.lblSyuka_ymd.TabIndex = 74
        Me.lblSyuka_ymd.Text = "集荷希望日"
        Me.lblSyuka_ymd.Value = "集荷希望日"
        Me.lblSyuka_ymd.Visible = False
        '
        'btnSyuka_ymd
        '
        Me.btnSyuka_ymd.Assembly = ""
        Me.btnSyuka_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSyuka_ymd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSyuka_ymd.GuideText = Nothing
        Me.btnSyuka_ymd.Location = New System.Drawing.Point(255, 50)
        Me.btnSyuka_ymd.Method = ""
        Me.btnSyuka_ymd.Name = "btnSyuka_ymd"
        Me.btnSyuka_ymd.Parameter = ""
        Me.btnSyuka_ymd.Size = New System.Drawing.Size(147, 22)
        Me.btnSyuka_ymd.TabIndex = 76
        Me.btnSyuka_ymd.Tag = "syuka_ymd"
        Me.btnSyuka_ymd.Text = "■保持する"
        Me.btnSyuka_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSyuka_ymd.ToggledOffText = "■保持する"
        Me.btnSyuka_ymd.ToggledOnText = "□保持しない"
        Me.btnSyuka_ymd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSyuka_ymd.UseVisualStyleBackColor = True
        Me.btnSyuka_ymd.Value = Nothing
        Me.btnSyuka_ymd.Visible = False
        '
        'ucl420107M30P01V01_Keep_11_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "出荷先発行指示連携"
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnSyuka_ymd)
        Me.Controls.Add(Me.btnSyuka_kibou_kbn)
        Me.Controls.Add(Me.btnSaki_com_member_id)
        Me.Controls.Add(Me.lblSyuka_ymd)
        Me.Controls.Add(Me.lblSyuka_kibou_kbn)
        Me.Controls.Add(Me.lblSaki_com_member_id)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_11_01"
        Me.Size = New System.Drawing.Size(992, 82)
        Me.Controls.SetChildIndex(Me.lblSaki_com_member_id, 0)
        Me.Controls.SetChildIndex(Me.lblSyuka_kibou_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblSyuka_ymd, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnSaki_com_member_id, 0)
        Me.Controls.SetChildIndex(Me.btnSyuka_kibou_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnSyuka_ymd, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        CType(Me.lblSaki_com_member_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSaki_com_member_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyuka_kibou_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSyuka_kibou_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSyuka_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSyuka_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSaki_com_member_id As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnSaki_com_member_id As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblSyuka_kibou_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnSyuka_kibou_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblSyuka_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnSyuka_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton

End Class
