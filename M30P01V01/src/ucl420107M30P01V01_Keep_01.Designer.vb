<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_01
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblHaisoyoteidd_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnHaisoyoteidd_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.SuspendLayout()
        '
        'lblHaisoyoteidd_ymd
        '
        Me.lblHaisoyoteidd_ymd.AutoSize = True
        Me.lblHaisoyoteidd_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblHaisoyoteidd_ymd.Location = New System.Drawing.Point(10, 8)
        Me.lblHaisoyoteidd_ymd.Name = "lblHaisoyoteidd_ymd"
        Me.lblHaisoyoteidd_ymd.TabIndex = 1
        Me.lblHaisoyoteidd_ymd.Text = "発送予定日時"
        Me.lblHaisoyoteidd_ymd.Value = "発送予定日時"
        '
        'btnHaisoyoteidd_ymd
        '
        Me.btnHaisoyoteidd_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnHaisoyoteidd_ymd.Location = New System.Drawing.Point(210, 4)
        Me.btnHaisoyoteidd_ymd.Name = "btnHaisoyoteidd_ymd"
        Me.btnHaisoyoteidd_ymd.Size = New System.Drawing.Size(104, 22)
        Me.btnHaisoyoteidd_ymd.TabIndex = 2
        Me.btnHaisoyoteidd_ymd.Tag = "haisoyoteidd_ymd"
        Me.btnHaisoyoteidd_ymd.Text = "■保持する"
        Me.btnHaisoyoteidd_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHaisoyoteidd_ymd.ToggledOffText = "■保持する"
        Me.btnHaisoyoteidd_ymd.ToggledOnText = "□保持しない"
        Me.btnHaisoyoteidd_ymd.UseVisualStyleBackColor = True
        '
        'ucl420107M30P01V01_Keep_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblHaisoyoteidd_ymd)
        Me.Controls.Add(Me.btnHaisoyoteidd_ymd)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_01"
        Me.Size = New System.Drawing.Size(992, 33)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHaisoyoteidd_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnHaisoyoteidd_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
End Class
