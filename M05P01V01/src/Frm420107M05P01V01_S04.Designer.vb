<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M05P01V01_S04
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm420107M05P01V01_S04))
        Me.lblKokyaku = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnOk = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.frgPreviewList = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        CType(Me.lblKokyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frgPreviewList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblKokyaku
        '
        Me.lblKokyaku.AutoSize = True
        Me.lblKokyaku.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.lblKokyaku.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblKokyaku.GuideText = Nothing
        Me.lblKokyaku.Location = New System.Drawing.Point(12, 9)
        Me.lblKokyaku.Name = "lblKokyaku"
        Me.lblKokyaku.Size = New System.Drawing.Size(126, 18)
        Me.lblKokyaku.TabIndex = 5
        Me.lblKokyaku.Text = "データプレビュー"
        Me.lblKokyaku.Value = "データプレビュー"
        '
        'btnOk
        '
        Me.btnOk.Assembly = ""
        Me.btnOk.CanCustomilze = True
        Me.btnOk.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnOk.GuideText = Nothing
        Me.btnOk.Location = New System.Drawing.Point(352, 462)
        Me.btnOk.Method = ""
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Parameter = ""
        Me.btnOk.Size = New System.Drawing.Size(75, 28)
        Me.btnOk.TabIndex = 2
        Me.btnOk.TabStop = False
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        Me.btnOk.Value = Nothing
        '
        'frgPreviewList
        '
        Me.frgPreviewList.AllCheckBox = Nothing
        Me.frgPreviewList.AllowEditing = False
        Me.frgPreviewList.AutoGenerateColumns = False
        Me.frgPreviewList.ColumnInfo = resources.GetString("frgPreviewList.ColumnInfo")
        Me.frgPreviewList.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.frgPreviewList.GuideText = Nothing
        Me.frgPreviewList.Location = New System.Drawing.Point(13, 58)
        Me.frgPreviewList.Name = "frgPreviewList"
        Me.frgPreviewList.Rows.Count = 0
        Me.frgPreviewList.Rows.DefaultSize = 18
        Me.frgPreviewList.Rows.Fixed = 0
        Me.frgPreviewList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgPreviewList.ScrollOptions = CType(1, C1.Win.C1FlexGrid.ScrollFlags)
        Me.frgPreviewList.Size = New System.Drawing.Size(414, 385)
        Me.frgPreviewList.StyleInfo = resources.GetString("frgPreviewList.StyleInfo")
        Me.frgPreviewList.TabIndex = 6
        Me.frgPreviewList.Value = Nothing
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(7, 36)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(418, 12)
        Me.LabelEx1.TabIndex = 7
        Me.LabelEx1.Text = "※マッピング項目がコード値の場合、プレビューではコードの変換はせずに表示しています。"
        Me.LabelEx1.Value = "※マッピング項目がコード値の場合、プレビューではコードの変換はせずに表示しています。"
        '
        'Frm420107M05P01V01_S04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 503)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.frgPreviewList)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblKokyaku)
        Me.MaximizeBox = False
        Me.Name = "Frm420107M05P01V01_S04"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "プレビュー"
        CType(Me.lblKokyaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frgPreviewList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblKokyaku As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnOk As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents frgPreviewList As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents LabelEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
End Class
