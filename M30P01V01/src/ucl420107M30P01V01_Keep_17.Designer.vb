<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_17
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
        Me.btnSetshohin_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        CType(Me.btnSetshohin_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSetshohin_cd
        '
        Me.btnSetshohin_cd.Assembly = ""
        Me.btnSetshohin_cd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSetshohin_cd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Custom1
        Me.btnSetshohin_cd.GuideText = Nothing
        Me.btnSetshohin_cd.Location = New System.Drawing.Point(12, 20)
        Me.btnSetshohin_cd.Method = ""
        Me.btnSetshohin_cd.Name = "btnSetshohin_cd"
        Me.btnSetshohin_cd.Parameter = ""
        Me.btnSetshohin_cd.Size = New System.Drawing.Size(577, 172)
        Me.btnSetshohin_cd.TabIndex = 77
        Me.btnSetshohin_cd.Tag = "shohin_nm"
        Me.btnSetshohin_cd.Text = "■保持する"
        Me.btnSetshohin_cd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetshohin_cd.ToggledOffText = "■保持する"
        Me.btnSetshohin_cd.ToggledOnText = "□保持しない"
        Me.btnSetshohin_cd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnSetshohin_cd.UseVisualStyleBackColor = True
        Me.btnSetshohin_cd.Value = Nothing
        '
        'ucl420107M30P01V01_Keep_17
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "明細"
        Me.Controls.Add(Me.btnSetshohin_cd)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_17"
        Me.Size = New System.Drawing.Size(610, 207)
        Me.Tag = "grp_body"
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnSetshohin_cd, 0)
        CType(Me.btnSetshohin_cd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSetshohin_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
End Class
