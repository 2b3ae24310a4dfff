<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_09
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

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

    'メモ: この手順は Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_09))
        Me.btn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rdoYupack_fukusuwari_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoYupack_doitsuwari_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoWari_kbn0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.lblWari_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        CType(Me.btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.lblWari_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn
        '
        Me.btn.Assembly = ""
        Me.btn.CanCustomilze = True
        Me.btn.Group = CType(0, Short)
        Me.btn.GuideText = Nothing
        Me.btn.Location = New System.Drawing.Point(15, 20)
        Me.btn.Method = ""
        Me.btn.Name = "btn"
        Me.btn.Parameter = ""
        Me.btn.Size = New System.Drawing.Size(100, 23)
        Me.btn.TabIndex = 1
        Me.btn.TabStop = False
        Me.btn.Text = "料金／運賃計算"
        Me.btn.UseVisualStyleBackColor = True
        Me.btn.Value = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rdoYupack_fukusuwari_kbn)
        Me.Panel1.Controls.Add(Me.rdoYupack_doitsuwari_kbn)
        Me.Panel1.Controls.Add(Me.rdoWari_kbn0)
        Me.Panel1.Location = New System.Drawing.Point(159, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(289, 20)
        Me.Panel1.TabIndex = 2
        '
        'rdoYupack_fukusuwari_kbn
        '
        Me.rdoYupack_fukusuwari_kbn.AutoSize = True
        Me.rdoYupack_fukusuwari_kbn.CanCustomilze = True
        Me.rdoYupack_fukusuwari_kbn.Group = CType(0, Short)
        Me.rdoYupack_fukusuwari_kbn.GuideText = Nothing
        Me.rdoYupack_fukusuwari_kbn.Location = New System.Drawing.Point(179, 2)
        Me.rdoYupack_fukusuwari_kbn.Name = "rdoYupack_fukusuwari_kbn"
        Me.rdoYupack_fukusuwari_kbn.Size = New System.Drawing.Size(95, 16)
        Me.rdoYupack_fukusuwari_kbn.TabIndex = 3
        Me.rdoYupack_fukusuwari_kbn.Text = "複数個口割引"
        Me.rdoYupack_fukusuwari_kbn.UseVisualStyleBackColor = True
        Me.rdoYupack_fukusuwari_kbn.Value = False
        '
        'rdoYupack_doitsuwari_kbn
        '
        Me.rdoYupack_doitsuwari_kbn.AutoSize = True
        Me.rdoYupack_doitsuwari_kbn.CanCustomilze = True
        Me.rdoYupack_doitsuwari_kbn.Group = CType(0, Short)
        Me.rdoYupack_doitsuwari_kbn.GuideText = Nothing
        Me.rdoYupack_doitsuwari_kbn.Location = New System.Drawing.Point(71, 2)
        Me.rdoYupack_doitsuwari_kbn.Name = "rdoYupack_doitsuwari_kbn"
        Me.rdoYupack_doitsuwari_kbn.Size = New System.Drawing.Size(102, 16)
        Me.rdoYupack_doitsuwari_kbn.TabIndex = 2
        Me.rdoYupack_doitsuwari_kbn.Text = "同一あて先割引"
        Me.rdoYupack_doitsuwari_kbn.UseVisualStyleBackColor = True
        Me.rdoYupack_doitsuwari_kbn.Value = False
        '
        'rdoWari_kbn0
        '
        Me.rdoWari_kbn0.AutoSize = True
        Me.rdoWari_kbn0.CanCustomilze = True
        Me.rdoWari_kbn0.Checked = True
        Me.rdoWari_kbn0.Group = CType(0, Short)
        Me.rdoWari_kbn0.GuideText = Nothing
        Me.rdoWari_kbn0.Location = New System.Drawing.Point(11, 2)
        Me.rdoWari_kbn0.Name = "rdoWari_kbn0"
        Me.rdoWari_kbn0.Size = New System.Drawing.Size(42, 16)
        Me.rdoWari_kbn0.TabIndex = 1
        Me.rdoWari_kbn0.TabStop = True
        Me.rdoWari_kbn0.Tag = "default"
        Me.rdoWari_kbn0.Text = "なし"
        Me.rdoWari_kbn0.UseVisualStyleBackColor = True
        Me.rdoWari_kbn0.Value = True
        '
        'lblWari_kbn
        '
        Me.lblWari_kbn.AutoSize = True
        Me.lblWari_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblWari_kbn.CommandControls = CType(resources.GetObject("lblWari_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblWari_kbn.Group = CType(0, Short)
        Me.lblWari_kbn.GuideText = Nothing
        Me.lblWari_kbn.IsTemplateEnable = False
        Me.lblWari_kbn.Location = New System.Drawing.Point(121, 24)
        Me.lblWari_kbn.Name = "lblWari_kbn"
        Me.lblWari_kbn.Size = New System.Drawing.Size(29, 12)
        Me.lblWari_kbn.TabIndex = 75
        Me.lblWari_kbn.Tag = "yupack_doitsuwari_kbn"
        Me.lblWari_kbn.Text = "割引"
        Me.lblWari_kbn.Value = "割引"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(405, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 12)
        Me.Label7.TabIndex = 92
        Me.Label7.Text = "0"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(264, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 12)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(92, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 12)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 12)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "※割引金額は、運賃より差し引かれています。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "料金／運賃"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(365, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "合計"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(185, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 12)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "特殊取扱料金"
        '
        'ucl420107M30P01V01_Value_09
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "料金／運賃情報"
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btn)
        Me.Controls.Add(Me.lblWari_kbn)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_09"
        Me.Size = New System.Drawing.Size(480, 85)
        Me.Tag = "grp_unchin"
        Me.Controls.SetChildIndex(Me.lblWari_kbn, 0)
        Me.Controls.SetChildIndex(Me.btn, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        CType(Me.btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.lblWari_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoYupack_fukusuwari_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoYupack_doitsuwari_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoWari_kbn0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents lblWari_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
