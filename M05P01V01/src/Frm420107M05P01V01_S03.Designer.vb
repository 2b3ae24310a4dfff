<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M05P01V01_S03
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
        Me.txtCnt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.lblKokyaku = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnOk = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnCancel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        CType(Me.txtCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKokyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCnt
        '
        Me.txtCnt.AllowSpace = False
        Me.txtCnt.BackColor = System.Drawing.Color.Yellow
        Me.txtCnt.BgColor = System.Drawing.Color.Yellow
        Me.txtCnt.CanCustomilze = True
        Me.txtCnt.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCnt.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.txtCnt.Format = Nothing
        Me.txtCnt.Group = CType(1, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtCnt.GuideText = Nothing
        Me.txtCnt.HighLightText = True
        Me.txtCnt.IsRequired = True
        Me.txtCnt.LinkLabelControl = Nothing
        Me.txtCnt.Location = New System.Drawing.Point(84, 54)
        Me.txtCnt.MaxLength = 100
        Me.txtCnt.Name = "txtCnt"
        Me.txtCnt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCnt.Size = New System.Drawing.Size(64, 21)
        Me.txtCnt.TabIndex = 1
        Me.txtCnt.Tag = "9"
        Me.txtCnt.Value = ""
        '
        'lblKokyaku
        '
        Me.lblKokyaku.AutoSize = True
        Me.lblKokyaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.lblKokyaku.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblKokyaku.GuideText = Nothing
        Me.lblKokyaku.Location = New System.Drawing.Point(44, 19)
        Me.lblKokyaku.Name = "lblKokyaku"
        Me.lblKokyaku.Size = New System.Drawing.Size(219, 14)
        Me.lblKokyaku.TabIndex = 5
        Me.lblKokyaku.Text = "取込データの項目数を入力してください"
        Me.lblKokyaku.Value = "取込データの項目数を入力してください"
        '
        'btnOk
        '
        Me.btnOk.Assembly = ""
        Me.btnOk.CanCustomilze = True
        Me.btnOk.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnOk.GuideText = Nothing
        Me.btnOk.Location = New System.Drawing.Point(109, 90)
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
        Me.btnCancel.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnCancel.GuideText = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(190, 90)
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
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.LabelEx1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(199, 57)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(21, 14)
        Me.LabelEx1.TabIndex = 6
        Me.LabelEx1.Text = "個"
        Me.LabelEx1.Value = "個"
        '
        'Frm420107M05P01V01_S03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(311, 130)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblKokyaku)
        Me.Controls.Add(Me.txtCnt)
        Me.MaximizeBox = False
        Me.Name = "Frm420107M05P01V01_S03"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "補助情報"
        CType(Me.txtCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKokyaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCnt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblKokyaku As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnOk As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnCancel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents LabelEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
End Class
