<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC420107M05P01V01_Group
    Inherits LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtKokyakuLongCd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtKokyakuLongCdFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LabelEx10 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblKokyakuLongCd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtSortSeq = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtSortSeqFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelEx8 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblSortSeq = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtTodokeGroupNm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtTodokeGroupNmFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelEx6 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTodokeGroupNm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtTodokeGroupCd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtTodokeGroupCdFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LabelEx33 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTodokeGroupCd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel1.SuspendLayout()
        CType(Me.txtKokyakuLongCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKokyakuLongCdFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKokyakuLongCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSortSeq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSortSeqFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSortSeq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodokeGroupNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodokeGroupNmFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodokeGroupNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodokeGroupCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodokeGroupCdFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodokeGroupCd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtKokyakuLongCd)
        Me.Panel1.Controls.Add(Me.txtKokyakuLongCdFix)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.LabelEx10)
        Me.Panel1.Controls.Add(Me.lblKokyakuLongCd)
        Me.Panel1.Controls.Add(Me.txtSortSeq)
        Me.Panel1.Controls.Add(Me.txtSortSeqFix)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.LabelEx8)
        Me.Panel1.Controls.Add(Me.lblSortSeq)
        Me.Panel1.Controls.Add(Me.txtTodokeGroupNm)
        Me.Panel1.Controls.Add(Me.txtTodokeGroupNmFix)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.LabelEx6)
        Me.Panel1.Controls.Add(Me.lblTodokeGroupNm)
        Me.Panel1.Controls.Add(Me.txtTodokeGroupCd)
        Me.Panel1.Controls.Add(Me.txtTodokeGroupCdFix)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Controls.Add(Me.LabelEx33)
        Me.Panel1.Controls.Add(Me.lblTodokeGroupCd)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(797, 397)
        Me.Panel1.TabIndex = 64
        '
        'txtKokyakuLongCd
        '
        Me.txtKokyakuLongCd.AllowDrop = True
        Me.txtKokyakuLongCd.AllowSpace = False
        Me.txtKokyakuLongCd.BackColor = System.Drawing.Color.White
        Me.txtKokyakuLongCd.BgColor = System.Drawing.Color.White
        Me.txtKokyakuLongCd.FocusColor = System.Drawing.Color.Yellow
        Me.txtKokyakuLongCd.Format = Nothing
        Me.txtKokyakuLongCd.Group = Nothing
        Me.txtKokyakuLongCd.GuideText = Nothing
        Me.txtKokyakuLongCd.HighLightText = True
        Me.txtKokyakuLongCd.IsRequired = False
        Me.txtKokyakuLongCd.LinkLabelControl = Nothing
        Me.txtKokyakuLongCd.Location = New System.Drawing.Point(221, 126)
        Me.txtKokyakuLongCd.MaxLength = 4
        Me.txtKokyakuLongCd.Name = "txtKokyakuLongCd"
        Me.txtKokyakuLongCd.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuLongCd.TabIndex = 86
        Me.txtKokyakuLongCd.Tag = "9"
        Me.txtKokyakuLongCd.Value = ""
        '
        'txtKokyakuLongCdFix
        '
        Me.txtKokyakuLongCdFix.AllowSpace = False
        Me.txtKokyakuLongCdFix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuLongCdFix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuLongCdFix.FocusColor = System.Drawing.Color.Yellow
        Me.txtKokyakuLongCdFix.Format = Nothing
        Me.txtKokyakuLongCdFix.Group = Nothing
        Me.txtKokyakuLongCdFix.GuideText = Nothing
        Me.txtKokyakuLongCdFix.HighLightText = True
        Me.txtKokyakuLongCdFix.IsRequired = False
        Me.txtKokyakuLongCdFix.LinkLabelControl = Nothing
        Me.txtKokyakuLongCdFix.Location = New System.Drawing.Point(623, 127)
        Me.txtKokyakuLongCdFix.MaxLength = 100
        Me.txtKokyakuLongCdFix.Name = "txtKokyakuLongCdFix"
        Me.txtKokyakuLongCdFix.Size = New System.Drawing.Size(133, 19)
        Me.txtKokyakuLongCdFix.TabIndex = 87
        Me.txtKokyakuLongCdFix.Value = ""
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(16, 151)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(740, 1)
        Me.Panel5.TabIndex = 83
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.Group = Nothing
        Me.LabelEx10.GuideText = Nothing
        Me.LabelEx10.Location = New System.Drawing.Point(250, 129)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx10.TabIndex = 84
        Me.LabelEx10.Text = "列目"
        Me.LabelEx10.Value = "列目"
        '
        'lblKokyakuLongCd
        '
        Me.lblKokyakuLongCd.AutoSize = True
        Me.lblKokyakuLongCd.Group = Nothing
        Me.lblKokyakuLongCd.GuideText = Nothing
        Me.lblKokyakuLongCd.Location = New System.Drawing.Point(119, 129)
        Me.lblKokyakuLongCd.Name = "lblKokyakuLongCd"
        Me.lblKokyakuLongCd.Size = New System.Drawing.Size(85, 12)
        Me.lblKokyakuLongCd.TabIndex = 85
        Me.lblKokyakuLongCd.Text = "顧客ロングコード:"
        Me.lblKokyakuLongCd.Value = "顧客ロングコード:"
        '
        'txtSortSeq
        '
        Me.txtSortSeq.AllowDrop = True
        Me.txtSortSeq.AllowSpace = False
        Me.txtSortSeq.BackColor = System.Drawing.Color.White
        Me.txtSortSeq.BgColor = System.Drawing.Color.White
        Me.txtSortSeq.FocusColor = System.Drawing.Color.Yellow
        Me.txtSortSeq.Format = Nothing
        Me.txtSortSeq.Group = Nothing
        Me.txtSortSeq.GuideText = Nothing
        Me.txtSortSeq.HighLightText = True
        Me.txtSortSeq.IsRequired = False
        Me.txtSortSeq.LinkLabelControl = Nothing
        Me.txtSortSeq.Location = New System.Drawing.Point(221, 93)
        Me.txtSortSeq.MaxLength = 4
        Me.txtSortSeq.Name = "txtSortSeq"
        Me.txtSortSeq.Size = New System.Drawing.Size(23, 19)
        Me.txtSortSeq.TabIndex = 81
        Me.txtSortSeq.Tag = "9"
        Me.txtSortSeq.Value = ""
        '
        'txtSortSeqFix
        '
        Me.txtSortSeqFix.AllowSpace = False
        Me.txtSortSeqFix.BackColor = System.Drawing.Color.White
        Me.txtSortSeqFix.BgColor = System.Drawing.Color.White
        Me.txtSortSeqFix.FocusColor = System.Drawing.Color.Yellow
        Me.txtSortSeqFix.Format = Nothing
        Me.txtSortSeqFix.Group = Nothing
        Me.txtSortSeqFix.GuideText = Nothing
        Me.txtSortSeqFix.HighLightText = True
        Me.txtSortSeqFix.IsRequired = False
        Me.txtSortSeqFix.LinkLabelControl = Nothing
        Me.txtSortSeqFix.Location = New System.Drawing.Point(623, 94)
        Me.txtSortSeqFix.MaxLength = 100
        Me.txtSortSeqFix.Name = "txtSortSeqFix"
        Me.txtSortSeqFix.Size = New System.Drawing.Size(56, 19)
        Me.txtSortSeqFix.TabIndex = 82
        Me.txtSortSeqFix.Value = ""
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(16, 118)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(740, 1)
        Me.Panel4.TabIndex = 78
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Group = Nothing
        Me.LabelEx8.GuideText = Nothing
        Me.LabelEx8.Location = New System.Drawing.Point(250, 96)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx8.TabIndex = 79
        Me.LabelEx8.Text = "列目"
        Me.LabelEx8.Value = "列目"
        '
        'lblSortSeq
        '
        Me.lblSortSeq.AutoSize = True
        Me.lblSortSeq.Group = Nothing
        Me.lblSortSeq.GuideText = Nothing
        Me.lblSortSeq.Location = New System.Drawing.Point(149, 96)
        Me.lblSortSeq.Name = "lblSortSeq"
        Me.lblSortSeq.Size = New System.Drawing.Size(55, 12)
        Me.lblSortSeq.TabIndex = 80
        Me.lblSortSeq.Text = "登録連番:"
        Me.lblSortSeq.Value = "登録連番:"
        '
        'txtTodokeGroupNm
        '
        Me.txtTodokeGroupNm.AllowDrop = True
        Me.txtTodokeGroupNm.AllowSpace = False
        Me.txtTodokeGroupNm.BackColor = System.Drawing.Color.White
        Me.txtTodokeGroupNm.BgColor = System.Drawing.Color.White
        Me.txtTodokeGroupNm.FocusColor = System.Drawing.Color.Yellow
        Me.txtTodokeGroupNm.Format = Nothing
        Me.txtTodokeGroupNm.Group = Nothing
        Me.txtTodokeGroupNm.GuideText = Nothing
        Me.txtTodokeGroupNm.HighLightText = True
        Me.txtTodokeGroupNm.IsRequired = False
        Me.txtTodokeGroupNm.LinkLabelControl = Nothing
        Me.txtTodokeGroupNm.Location = New System.Drawing.Point(221, 42)
        Me.txtTodokeGroupNm.MaxLength = 4
        Me.txtTodokeGroupNm.Name = "txtTodokeGroupNm"
        Me.txtTodokeGroupNm.Size = New System.Drawing.Size(23, 19)
        Me.txtTodokeGroupNm.TabIndex = 76
        Me.txtTodokeGroupNm.Tag = "9"
        Me.txtTodokeGroupNm.Value = ""
        '
        'txtTodokeGroupNmFix
        '
        Me.txtTodokeGroupNmFix.AllowSpace = False
        Me.txtTodokeGroupNmFix.BackColor = System.Drawing.Color.White
        Me.txtTodokeGroupNmFix.BgColor = System.Drawing.Color.White
        Me.txtTodokeGroupNmFix.FocusColor = System.Drawing.Color.Yellow
        Me.txtTodokeGroupNmFix.Format = Nothing
        Me.txtTodokeGroupNmFix.Group = Nothing
        Me.txtTodokeGroupNmFix.GuideText = Nothing
        Me.txtTodokeGroupNmFix.HighLightText = True
        Me.txtTodokeGroupNmFix.IsRequired = False
        Me.txtTodokeGroupNmFix.LinkLabelControl = Nothing
        Me.txtTodokeGroupNmFix.Location = New System.Drawing.Point(623, 43)
        Me.txtTodokeGroupNmFix.MaxLength = 100
        Me.txtTodokeGroupNmFix.Multiline = True
        Me.txtTodokeGroupNmFix.Name = "txtTodokeGroupNmFix"
        Me.txtTodokeGroupNmFix.Size = New System.Drawing.Size(133, 38)
        Me.txtTodokeGroupNmFix.TabIndex = 77
        Me.txtTodokeGroupNmFix.Value = ""
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(16, 87)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(740, 1)
        Me.Panel3.TabIndex = 73
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.Group = Nothing
        Me.LabelEx6.GuideText = Nothing
        Me.LabelEx6.Location = New System.Drawing.Point(250, 45)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx6.TabIndex = 74
        Me.LabelEx6.Text = "列目"
        Me.LabelEx6.Value = "列目"
        '
        'lblTodokeGroupNm
        '
        Me.lblTodokeGroupNm.AutoSize = True
        Me.lblTodokeGroupNm.Group = Nothing
        Me.lblTodokeGroupNm.GuideText = Nothing
        Me.lblTodokeGroupNm.Location = New System.Drawing.Point(91, 46)
        Me.lblTodokeGroupNm.Name = "lblTodokeGroupNm"
        Me.lblTodokeGroupNm.Size = New System.Drawing.Size(113, 12)
        Me.lblTodokeGroupNm.TabIndex = 75
        Me.lblTodokeGroupNm.Text = "お届け先グループ名称:"
        Me.lblTodokeGroupNm.Value = "お届け先グループ名称:"
        '
        'txtTodokeGroupCd
        '
        Me.txtTodokeGroupCd.AllowDrop = True
        Me.txtTodokeGroupCd.AllowSpace = False
        Me.txtTodokeGroupCd.BackColor = System.Drawing.Color.White
        Me.txtTodokeGroupCd.BgColor = System.Drawing.Color.White
        Me.txtTodokeGroupCd.FocusColor = System.Drawing.Color.Yellow
        Me.txtTodokeGroupCd.Format = Nothing
        Me.txtTodokeGroupCd.Group = Nothing
        Me.txtTodokeGroupCd.GuideText = Nothing
        Me.txtTodokeGroupCd.HighLightText = True
        Me.txtTodokeGroupCd.IsRequired = False
        Me.txtTodokeGroupCd.LinkLabelControl = Nothing
        Me.txtTodokeGroupCd.Location = New System.Drawing.Point(221, 7)
        Me.txtTodokeGroupCd.MaxLength = 4
        Me.txtTodokeGroupCd.Name = "txtTodokeGroupCd"
        Me.txtTodokeGroupCd.Size = New System.Drawing.Size(23, 19)
        Me.txtTodokeGroupCd.TabIndex = 71
        Me.txtTodokeGroupCd.Tag = "9"
        Me.txtTodokeGroupCd.Value = ""
        '
        'txtTodokeGroupCdFix
        '
        Me.txtTodokeGroupCdFix.AllowSpace = False
        Me.txtTodokeGroupCdFix.BackColor = System.Drawing.Color.White
        Me.txtTodokeGroupCdFix.BgColor = System.Drawing.Color.White
        Me.txtTodokeGroupCdFix.FocusColor = System.Drawing.Color.Yellow
        Me.txtTodokeGroupCdFix.Format = Nothing
        Me.txtTodokeGroupCdFix.Group = Nothing
        Me.txtTodokeGroupCdFix.GuideText = Nothing
        Me.txtTodokeGroupCdFix.HighLightText = True
        Me.txtTodokeGroupCdFix.IsRequired = False
        Me.txtTodokeGroupCdFix.LinkLabelControl = Nothing
        Me.txtTodokeGroupCdFix.Location = New System.Drawing.Point(623, 8)
        Me.txtTodokeGroupCdFix.MaxLength = 100
        Me.txtTodokeGroupCdFix.Name = "txtTodokeGroupCdFix"
        Me.txtTodokeGroupCdFix.Size = New System.Drawing.Size(93, 19)
        Me.txtTodokeGroupCdFix.TabIndex = 72
        Me.txtTodokeGroupCdFix.Value = ""
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(16, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(740, 1)
        Me.Panel11.TabIndex = 68
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.Group = Nothing
        Me.LabelEx33.GuideText = Nothing
        Me.LabelEx33.Location = New System.Drawing.Point(250, 10)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx33.TabIndex = 69
        Me.LabelEx33.Text = "列目"
        Me.LabelEx33.Value = "列目"
        '
        'lblTodokeGroupCd
        '
        Me.lblTodokeGroupCd.AutoSize = True
        Me.lblTodokeGroupCd.Group = Nothing
        Me.lblTodokeGroupCd.GuideText = Nothing
        Me.lblTodokeGroupCd.Location = New System.Drawing.Point(88, 11)
        Me.lblTodokeGroupCd.Name = "lblTodokeGroupCd"
        Me.lblTodokeGroupCd.Size = New System.Drawing.Size(116, 12)
        Me.lblTodokeGroupCd.TabIndex = 70
        Me.lblTodokeGroupCd.Text = "お届け先グループコード:"
        Me.lblTodokeGroupCd.Value = "お届け先グループコード:"
        '
        'UC420107M05P01V01_Group
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UC420107M05P01V01_Group"
        Me.Size = New System.Drawing.Size(797, 400)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtKokyakuLongCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokyakuLongCdFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKokyakuLongCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSortSeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSortSeqFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSortSeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodokeGroupNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodokeGroupNmFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodokeGroupNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodokeGroupCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodokeGroupCdFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodokeGroupCd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtTodokeGroupCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtTodokeGroupCdFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx33 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodokeGroupCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtKokyakuLongCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtKokyakuLongCdFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx10 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblKokyakuLongCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtSortSeq As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSortSeqFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx8 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSortSeq As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtTodokeGroupNm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtTodokeGroupNmFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx6 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblTodokeGroupNm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx

End Class
