<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUSB
    Inherits Z01I01V01.BaseControl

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
        Me.btnConcel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnOK = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.cmbUSB = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.lblUsbTitle = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        CType(Me.btnConcel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUsbTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnConcel
        '
        Me.btnConcel.Assembly = ""
        Me.btnConcel.CanCustomilze = True
        Me.btnConcel.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnConcel.GuideText = Nothing
        Me.btnConcel.Location = New System.Drawing.Point(202, 87)
        Me.btnConcel.Method = ""
        Me.btnConcel.Name = "btnConcel"
        Me.btnConcel.Parameter = ""
        Me.btnConcel.Size = New System.Drawing.Size(78, 24)
        Me.btnConcel.TabIndex = 5
        Me.btnConcel.Text = "キャンセル"
        Me.btnConcel.UseVisualStyleBackColor = True
        Me.btnConcel.Value = Nothing
        '
        'btnOK
        '
        Me.btnOK.Assembly = ""
        Me.btnOK.CanCustomilze = True
        Me.btnOK.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnOK.GuideText = Nothing
        Me.btnOK.Location = New System.Drawing.Point(106, 87)
        Me.btnOK.Method = ""
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Parameter = ""
        Me.btnOK.Size = New System.Drawing.Size(81, 24)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        Me.btnOK.Value = Nothing
        '
        'cmbUSB
        '
        Me.cmbUSB.BackColor = System.Drawing.Color.White
        Me.cmbUSB.BgColor = System.Drawing.Color.White
        Me.cmbUSB.CanCustomilze = True
        Me.cmbUSB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUSB.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbUSB.FormattingEnabled = True
        Me.cmbUSB.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.cmbUSB.GuideText = Nothing
        Me.cmbUSB.IsRequired = False
        Me.cmbUSB.KBN_NAME = Nothing
        Me.cmbUSB.Location = New System.Drawing.Point(31, 47)
        Me.cmbUSB.Name = "cmbUSB"
        Me.cmbUSB.Size = New System.Drawing.Size(156, 20)
        Me.cmbUSB.TabIndex = 1
        Me.cmbUSB.Value = ""
        '
        'lblUsbTitle
        '
        Me.lblUsbTitle.AutoSize = True
        Me.lblUsbTitle.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblUsbTitle.GuideText = Nothing
        Me.lblUsbTitle.Location = New System.Drawing.Point(29, 20)
        Me.lblUsbTitle.Name = "lblUsbTitle"
        Me.lblUsbTitle.Size = New System.Drawing.Size(158, 12)
        Me.lblUsbTitle.TabIndex = 0
        Me.lblUsbTitle.Text = "媒体のドライブを選択してください"
        Me.lblUsbTitle.Value = "媒体のドライブを選択してください"
        '
        'FrmUSB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 130)
        Me.Controls.Add(Me.btnConcel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cmbUSB)
        Me.Controls.Add(Me.lblUsbTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FrmUSB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "媒体データ取込"
        CType(Me.btnConcel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUsbTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblUsbTitle As Z01I01V01.Controls.LabelEx
    Friend WithEvents cmbUSB As Z01I01V01.Controls.DropDown
    Friend WithEvents btnOK As Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnConcel As Z01I01V01.Controls.FunctionButton
End Class
