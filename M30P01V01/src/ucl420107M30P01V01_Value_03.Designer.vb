<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_03
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    'ucl420107M30P01V01_Value_03はコンポーネントのリストをクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_03))
        Me.txtDaibiki_shinadai_kingaku = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.txtDaibiki_shinashohizei_kingaku = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.lblDaibiki_shinadai_kingaku = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblDaibiki_shinashohizei_kingaku = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.LblDaibikiMsg = New System.Windows.Forms.Label
        CType(Me.txtDaibiki_shinadai_kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaibiki_shinashohizei_kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDaibiki_shinadai_kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDaibiki_shinashohizei_kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDaibiki_shinadai_kingaku
        '
        Me.txtDaibiki_shinadai_kingaku.AllowMinus = False
        Me.txtDaibiki_shinadai_kingaku.BackColor = System.Drawing.Color.White
        Me.txtDaibiki_shinadai_kingaku.BgColor = System.Drawing.Color.White
        Me.txtDaibiki_shinadai_kingaku.CanCustomilze = True
        Me.txtDaibiki_shinadai_kingaku.DecMaxValue = CType(9999999, Long)
        Me.txtDaibiki_shinadai_kingaku.DecMinValue = CType(0, Long)
        Me.txtDaibiki_shinadai_kingaku.DecPlaces = 0
        Me.txtDaibiki_shinadai_kingaku.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaibiki_shinadai_kingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.txtDaibiki_shinadai_kingaku.Format = "#,##0"
        Me.txtDaibiki_shinadai_kingaku.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtDaibiki_shinadai_kingaku.GuideText = Nothing
        Me.txtDaibiki_shinadai_kingaku.HighLightText = True
        Me.txtDaibiki_shinadai_kingaku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDaibiki_shinadai_kingaku.IsRequired = False
        Me.txtDaibiki_shinadai_kingaku.LinkLabelControl = Nothing
        Me.txtDaibiki_shinadai_kingaku.Location = New System.Drawing.Point(93, 20)
        Me.txtDaibiki_shinadai_kingaku.MaxLength = 7
        Me.txtDaibiki_shinadai_kingaku.Name = "txtDaibiki_shinadai_kingaku"
        Me.txtDaibiki_shinadai_kingaku.Sign = False
        Me.txtDaibiki_shinadai_kingaku.Size = New System.Drawing.Size(60, 19)
        Me.txtDaibiki_shinadai_kingaku.TabIndex = 1
        Me.txtDaibiki_shinadai_kingaku.Tag = "9"
        Me.txtDaibiki_shinadai_kingaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDaibiki_shinadai_kingaku.Value = ""
        '
        'txtDaibiki_shinashohizei_kingaku
        '
        Me.txtDaibiki_shinashohizei_kingaku.AllowMinus = False
        Me.txtDaibiki_shinashohizei_kingaku.BackColor = System.Drawing.Color.White
        Me.txtDaibiki_shinashohizei_kingaku.BgColor = System.Drawing.Color.White
        Me.txtDaibiki_shinashohizei_kingaku.CanCustomilze = True
        Me.txtDaibiki_shinashohizei_kingaku.DecMaxValue = CType(9999999, Long)
        Me.txtDaibiki_shinashohizei_kingaku.DecMinValue = CType(0, Long)
        Me.txtDaibiki_shinashohizei_kingaku.DecPlaces = 0
        Me.txtDaibiki_shinashohizei_kingaku.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDaibiki_shinashohizei_kingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.txtDaibiki_shinashohizei_kingaku.Format = "#,##0"
        Me.txtDaibiki_shinashohizei_kingaku.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtDaibiki_shinashohizei_kingaku.GuideText = Nothing
        Me.txtDaibiki_shinashohizei_kingaku.HighLightText = True
        Me.txtDaibiki_shinashohizei_kingaku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDaibiki_shinashohizei_kingaku.IsRequired = False
        Me.txtDaibiki_shinashohizei_kingaku.LinkLabelControl = Nothing
        Me.txtDaibiki_shinashohizei_kingaku.Location = New System.Drawing.Point(281, 20)
        Me.txtDaibiki_shinashohizei_kingaku.MaxLength = 7
        Me.txtDaibiki_shinashohizei_kingaku.Name = "txtDaibiki_shinashohizei_kingaku"
        Me.txtDaibiki_shinashohizei_kingaku.Sign = False
        Me.txtDaibiki_shinashohizei_kingaku.Size = New System.Drawing.Size(60, 19)
        Me.txtDaibiki_shinashohizei_kingaku.TabIndex = 2
        Me.txtDaibiki_shinashohizei_kingaku.Tag = "9"
        Me.txtDaibiki_shinashohizei_kingaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDaibiki_shinashohizei_kingaku.Value = ""
        '
        'lblDaibiki_shinadai_kingaku
        '
        Me.lblDaibiki_shinadai_kingaku.AutoSize = True
        Me.lblDaibiki_shinadai_kingaku.BackColor = System.Drawing.Color.LightGray
        Me.lblDaibiki_shinadai_kingaku.CommandControls = CType(resources.GetObject("lblDaibiki_shinadai_kingaku.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblDaibiki_shinadai_kingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblDaibiki_shinadai_kingaku.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblDaibiki_shinadai_kingaku.GuideText = Nothing
        Me.lblDaibiki_shinadai_kingaku.IsTemplateEnable = False
        Me.lblDaibiki_shinadai_kingaku.Location = New System.Drawing.Point(10, 23)
        Me.lblDaibiki_shinadai_kingaku.Name = "lblDaibiki_shinadai_kingaku"
        Me.lblDaibiki_shinadai_kingaku.Size = New System.Drawing.Size(77, 12)
        Me.lblDaibiki_shinadai_kingaku.TabIndex = 59
        Me.lblDaibiki_shinadai_kingaku.Tag = "daibiki_shinadai_kingaku"
        Me.lblDaibiki_shinadai_kingaku.Text = "代金引換金額"
        Me.lblDaibiki_shinadai_kingaku.Value = "代金引換金額"
        '
        'lblDaibiki_shinashohizei_kingaku
        '
        Me.lblDaibiki_shinashohizei_kingaku.AutoSize = True
        Me.lblDaibiki_shinashohizei_kingaku.BackColor = System.Drawing.Color.LightGray
        Me.lblDaibiki_shinashohizei_kingaku.CommandControls = CType(resources.GetObject("lblDaibiki_shinashohizei_kingaku.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblDaibiki_shinashohizei_kingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblDaibiki_shinashohizei_kingaku.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblDaibiki_shinashohizei_kingaku.GuideText = Nothing
        Me.lblDaibiki_shinashohizei_kingaku.IsTemplateEnable = False
        Me.lblDaibiki_shinashohizei_kingaku.Location = New System.Drawing.Point(162, 23)
        Me.lblDaibiki_shinashohizei_kingaku.Name = "lblDaibiki_shinashohizei_kingaku"
        Me.lblDaibiki_shinashohizei_kingaku.Size = New System.Drawing.Size(113, 12)
        Me.lblDaibiki_shinashohizei_kingaku.TabIndex = 60
        Me.lblDaibiki_shinashohizei_kingaku.Tag = "daibiki_shinashohizei_kingaku"
        Me.lblDaibiki_shinashohizei_kingaku.Text = "代金引換消費税金額"
        Me.lblDaibiki_shinashohizei_kingaku.Value = "代金引換消費税金額"
        '
        'LblDaibikiMsg
        '
        Me.LblDaibikiMsg.AutoSize = True
        Me.LblDaibikiMsg.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblDaibikiMsg.Location = New System.Drawing.Point(6, 39)
        Me.LblDaibikiMsg.Name = "LblDaibikiMsg"
        Me.LblDaibikiMsg.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.LblDaibikiMsg.Size = New System.Drawing.Size(460, 15)
        Me.LblDaibikiMsg.TabIndex = 61
        Me.LblDaibikiMsg.Text = "※消費税金額は代引関連設定マスタで設定した税率で算出。　異なる場合は、適宜修正願います。"
        '
        'ucl420107M30P01V01_Value_03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "代引情報"
        Me.Controls.Add(Me.LblDaibikiMsg)
        Me.Controls.Add(Me.lblDaibiki_shinadai_kingaku)
        Me.Controls.Add(Me.lblDaibiki_shinashohizei_kingaku)
        Me.Controls.Add(Me.txtDaibiki_shinadai_kingaku)
        Me.Controls.Add(Me.txtDaibiki_shinashohizei_kingaku)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_03"
        Me.Size = New System.Drawing.Size(992, 60)
        Me.Tag = "grp_daibiki"
        Me.Controls.SetChildIndex(Me.txtDaibiki_shinashohizei_kingaku, 0)
        Me.Controls.SetChildIndex(Me.txtDaibiki_shinadai_kingaku, 0)
        Me.Controls.SetChildIndex(Me.lblDaibiki_shinashohizei_kingaku, 0)
        Me.Controls.SetChildIndex(Me.lblDaibiki_shinadai_kingaku, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.LblDaibikiMsg, 0)
        CType(Me.txtDaibiki_shinadai_kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaibiki_shinashohizei_kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDaibiki_shinadai_kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDaibiki_shinashohizei_kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDaibiki_shinadai_kingaku As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
    Friend WithEvents txtDaibiki_shinashohizei_kingaku As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
    Friend WithEvents lblDaibiki_shinadai_kingaku As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblDaibiki_shinashohizei_kingaku As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents LblDaibikiMsg As System.Windows.Forms.Label

End Class
