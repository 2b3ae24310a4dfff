<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M05P01V01_S01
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtNewFilterName = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblKokyaku = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnOk = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.btnCancel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.cmbFilterName = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        CType(Me.txtNewFilterName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKokyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNewFilterName
        '
        Me.txtNewFilterName.AllowSpace = False
        Me.txtNewFilterName.BackColor = System.Drawing.Color.Yellow
        Me.txtNewFilterName.BgColor = System.Drawing.Color.Yellow
        Me.txtNewFilterName.CanCustomilze = True
        Me.txtNewFilterName.FocusColor = System.Drawing.Color.LightBlue
        Me.txtNewFilterName.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.txtNewFilterName.Format = Nothing
        Me.txtNewFilterName.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.txtNewFilterName.GuideText = Nothing
        Me.txtNewFilterName.HighLightText = True
        Me.txtNewFilterName.IsRequired = True
        Me.txtNewFilterName.LinkLabelControl = Nothing
        Me.txtNewFilterName.Location = New System.Drawing.Point(38, 88)
        Me.txtNewFilterName.MaxLength = 100
        Me.txtNewFilterName.Name = "txtNewFilterName"
        Me.txtNewFilterName.Size = New System.Drawing.Size(356, 21)
        Me.txtNewFilterName.TabIndex = 1
        Me.txtNewFilterName.Value = ""
        '
        'lblKokyaku
        '
        Me.lblKokyaku.AutoSize = True
        Me.lblKokyaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.lblKokyaku.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group0
        Me.lblKokyaku.GuideText = Nothing
        Me.lblKokyaku.Location = New System.Drawing.Point(35, 68)
        Me.lblKokyaku.Name = "lblKokyaku"
        Me.lblKokyaku.Size = New System.Drawing.Size(87, 14)
        Me.lblKokyaku.TabIndex = 5
        Me.lblKokyaku.Text = "新規フィルタ名"
        Me.lblKokyaku.Value = "新規フィルタ名"
        '
        'btnOk
        '
        Me.btnOk.Assembly = ""
        Me.btnOk.CanCustomilze = True
        Me.btnOk.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group0
        Me.btnOk.GuideText = Nothing
        Me.btnOk.Location = New System.Drawing.Point(230, 123)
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
        'btnCancel
        '
        Me.btnCancel.Assembly = ""
        Me.btnCancel.CanCustomilze = True
        Me.btnCancel.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group0
        Me.btnCancel.GuideText = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(319, 123)
        Me.btnCancel.Method = ""
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Parameter = ""
        Me.btnCancel.Size = New System.Drawing.Size(75, 28)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Value = Nothing
        '
        'cmbFilterName
        '
        Me.cmbFilterName.BackColor = System.Drawing.Color.Yellow
        Me.cmbFilterName.BgColor = System.Drawing.Color.Yellow
        Me.cmbFilterName.CanCustomilze = True
        Me.cmbFilterName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFilterName.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbFilterName.FormattingEnabled = True
        Me.cmbFilterName.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group0
        Me.cmbFilterName.GuideText = Nothing
        Me.cmbFilterName.IsRequired = True
        Me.cmbFilterName.KBN_NAME = Nothing
        Me.cmbFilterName.Location = New System.Drawing.Point(38, 31)
        Me.cmbFilterName.Name = "cmbFilterName"
        Me.cmbFilterName.Size = New System.Drawing.Size(356, 20)
        Me.cmbFilterName.TabIndex = 6
        Me.cmbFilterName.Value = ""
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.LabelEx1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group0
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(35, 12)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(104, 14)
        Me.LabelEx1.TabIndex = 7
        Me.LabelEx1.Text = "コピー元フィルタ名"
        Me.LabelEx1.Value = "コピー元フィルタ名"
        '
        'Frm420107M05P01V01_S01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 163)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.cmbFilterName)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblKokyaku)
        Me.Controls.Add(Me.txtNewFilterName)
        Me.MaximizeBox = False
        Me.Name = "Frm420107M05P01V01_S01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "複写作成"
        CType(Me.txtNewFilterName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKokyaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNewFilterName As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblKokyaku As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnOk As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnCancel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents cmbFilterName As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents LabelEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
End Class
