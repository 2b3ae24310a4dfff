<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M05P01V01_S02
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
        Me.btnCancel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.btnOk = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.rdoComplexEdit = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoSimpleEdit = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.cmbFilterType = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Assembly = ""
        Me.btnCancel.CanCustomilze = True
        Me.btnCancel.Group = Nothing
        Me.btnCancel.GuideText = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(168, 104)
        Me.btnCancel.Method = ""
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Parameter = ""
        Me.btnCancel.Size = New System.Drawing.Size(75, 28)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Value = Nothing
        '
        'btnOk
        '
        Me.btnOk.Assembly = ""
        Me.btnOk.CanCustomilze = True
        Me.btnOk.Group = Nothing
        Me.btnOk.GuideText = Nothing
        Me.btnOk.Location = New System.Drawing.Point(87, 104)
        Me.btnOk.Method = ""
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Parameter = ""
        Me.btnOk.Size = New System.Drawing.Size(75, 28)
        Me.btnOk.TabIndex = 3
        Me.btnOk.TabStop = False
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        Me.btnOk.Value = Nothing
        '
        'rdoComplexEdit
        '
        Me.rdoComplexEdit.AutoSize = True
        Me.rdoComplexEdit.CanCustomilze = True
        Me.rdoComplexEdit.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.rdoComplexEdit.Group = Nothing
        Me.rdoComplexEdit.GuideText = Nothing
        Me.rdoComplexEdit.Location = New System.Drawing.Point(98, 73)
        Me.rdoComplexEdit.Name = "rdoComplexEdit"
        Me.rdoComplexEdit.Size = New System.Drawing.Size(81, 18)
        Me.rdoComplexEdit.TabIndex = 2
        Me.rdoComplexEdit.TabStop = True
        Me.rdoComplexEdit.Text = "詳細編集"
        Me.rdoComplexEdit.UseVisualStyleBackColor = True
        Me.rdoComplexEdit.Value = False
        '
        'rdoSimpleEdit
        '
        Me.rdoSimpleEdit.AutoSize = True
        Me.rdoSimpleEdit.CanCustomilze = True
        Me.rdoSimpleEdit.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.rdoSimpleEdit.Group = Nothing
        Me.rdoSimpleEdit.GuideText = Nothing
        Me.rdoSimpleEdit.Location = New System.Drawing.Point(98, 49)
        Me.rdoSimpleEdit.Name = "rdoSimpleEdit"
        Me.rdoSimpleEdit.Size = New System.Drawing.Size(145, 18)
        Me.rdoSimpleEdit.TabIndex = 1
        Me.rdoSimpleEdit.TabStop = True
        Me.rdoSimpleEdit.Text = "簡易編集(取込設定)"
        Me.rdoSimpleEdit.UseVisualStyleBackColor = True
        Me.rdoSimpleEdit.Value = False
        '
        'cmbFilterType
        '
        Me.cmbFilterType.BackColor = System.Drawing.Color.White
        Me.cmbFilterType.BgColor = System.Drawing.Color.White
        Me.cmbFilterType.CanCustomilze = True
        Me.cmbFilterType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFilterType.FocusColor = System.Drawing.Color.Yellow
        Me.cmbFilterType.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFilterType.FormattingEnabled = True
        Me.cmbFilterType.Group = Nothing
        Me.cmbFilterType.GuideText = Nothing
        Me.cmbFilterType.IsRequired = False
        Me.cmbFilterType.KBN_NAME = "フィルタ種別"
        Me.cmbFilterType.Location = New System.Drawing.Point(121, 15)
        Me.cmbFilterType.Name = "cmbFilterType"
        Me.cmbFilterType.Size = New System.Drawing.Size(121, 21)
        Me.cmbFilterType.TabIndex = 5
        Me.cmbFilterType.Value = ""
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx1.Group = Nothing
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(31, 19)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx1.TabIndex = 6
        Me.LabelEx1.Text = "フィルタの種類"
        Me.LabelEx1.Value = "フィルタの種類"
        '
        'Frm420107M05P01V01_S02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(266, 141)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.cmbFilterType)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.rdoComplexEdit)
        Me.Controls.Add(Me.rdoSimpleEdit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Frm420107M05P01V01_S02"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "編集モード選択"
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rdoSimpleEdit As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoComplexEdit As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents btnCancel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnOk As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents cmbFilterType As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents LabelEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
End Class
