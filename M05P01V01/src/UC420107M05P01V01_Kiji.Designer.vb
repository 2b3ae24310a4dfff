<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC420107M05P01V01_Kiji
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelEx3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.cmbBunruiKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtBunruiKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelEx8 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblBunruiKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtKijiNm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtKijiNmFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelEx6 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblKijiNm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtKijiCd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtKijiCdFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LabelEx33 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblKijiCd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel1.SuspendLayout()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBunruiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBunruiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijiNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijiNmFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKijiNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijiCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijiCdFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKijiCd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelEx3)
        Me.Panel1.Controls.Add(Me.LabelEx2)
        Me.Panel1.Controls.Add(Me.LabelEx1)
        Me.Panel1.Controls.Add(Me.cmbBunruiKbn)
        Me.Panel1.Controls.Add(Me.txtBunruiKbn)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.LabelEx8)
        Me.Panel1.Controls.Add(Me.lblBunruiKbn)
        Me.Panel1.Controls.Add(Me.txtKijiNm)
        Me.Panel1.Controls.Add(Me.txtKijiNmFix)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.LabelEx6)
        Me.Panel1.Controls.Add(Me.lblKijiNm)
        Me.Panel1.Controls.Add(Me.txtKijiCd)
        Me.Panel1.Controls.Add(Me.txtKijiCdFix)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Controls.Add(Me.LabelEx33)
        Me.Panel1.Controls.Add(Me.lblKijiCd)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(797, 400)
        Me.Panel1.TabIndex = 71
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx3.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx3.GuideText = Nothing
        Me.LabelEx3.Location = New System.Drawing.Point(22, 95)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx3.TabIndex = 1579
        Me.LabelEx3.Text = " 3"
        Me.LabelEx3.Value = " 3"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx2.GuideText = Nothing
        Me.LabelEx2.Location = New System.Drawing.Point(22, 48)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx2.TabIndex = 1578
        Me.LabelEx2.Text = " 2"
        Me.LabelEx2.Value = " 2"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(22, 10)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx1.TabIndex = 1577
        Me.LabelEx1.Text = " 1"
        Me.LabelEx1.Value = " 1"
        '
        'cmbBunruiKbn
        '
        Me.cmbBunruiKbn.BackColor = System.Drawing.Color.White
        Me.cmbBunruiKbn.BgColor = System.Drawing.Color.White
        Me.cmbBunruiKbn.CanCustomilze = True
        Me.cmbBunruiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBunruiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbBunruiKbn.FormattingEnabled = True
        Me.cmbBunruiKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.cmbBunruiKbn.GuideText = Nothing
        Me.cmbBunruiKbn.IsRequired = False
        Me.cmbBunruiKbn.KBN_NAME = "記事分類区分"
        Me.cmbBunruiKbn.Location = New System.Drawing.Point(623, 92)
        Me.cmbBunruiKbn.Name = "cmbBunruiKbn"
        Me.cmbBunruiKbn.Size = New System.Drawing.Size(75, 20)
        Me.cmbBunruiKbn.TabIndex = 82
        Me.cmbBunruiKbn.Value = ""
        '
        'txtBunruiKbn
        '
        Me.txtBunruiKbn.AllowDrop = True
        Me.txtBunruiKbn.AllowSpace = False
        Me.txtBunruiKbn.BackColor = System.Drawing.Color.White
        Me.txtBunruiKbn.BgColor = System.Drawing.Color.White
        Me.txtBunruiKbn.CanCustomilze = True
        Me.txtBunruiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtBunruiKbn.Format = Nothing
        Me.txtBunruiKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtBunruiKbn.GuideText = Nothing
        Me.txtBunruiKbn.HighLightText = True
        Me.txtBunruiKbn.IsRequired = False
        Me.txtBunruiKbn.LinkLabelControl = Nothing
        Me.txtBunruiKbn.Location = New System.Drawing.Point(221, 93)
        Me.txtBunruiKbn.MaxLength = 4
        Me.txtBunruiKbn.Name = "txtBunruiKbn"
        Me.txtBunruiKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtBunruiKbn.TabIndex = 81
        Me.txtBunruiKbn.Tag = "9"
        Me.txtBunruiKbn.Value = ""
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
        Me.LabelEx8.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx8.GuideText = Nothing
        Me.LabelEx8.Location = New System.Drawing.Point(250, 96)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx8.TabIndex = 79
        Me.LabelEx8.Text = "列目"
        Me.LabelEx8.Value = "列目"
        '
        'lblBunruiKbn
        '
        Me.lblBunruiKbn.AutoSize = True
        Me.lblBunruiKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblBunruiKbn.GuideText = Nothing
        Me.lblBunruiKbn.Location = New System.Drawing.Point(88, 95)
        Me.lblBunruiKbn.Name = "lblBunruiKbn"
        Me.lblBunruiKbn.Size = New System.Drawing.Size(79, 12)
        Me.lblBunruiKbn.TabIndex = 80
        Me.lblBunruiKbn.Tag = "bunrui_kbn"
        Me.lblBunruiKbn.Text = "記事分類区分:"
        Me.lblBunruiKbn.Value = "記事分類区分:"
        '
        'txtKijiNm
        '
        Me.txtKijiNm.AllowDrop = True
        Me.txtKijiNm.AllowSpace = False
        Me.txtKijiNm.BackColor = System.Drawing.Color.White
        Me.txtKijiNm.BgColor = System.Drawing.Color.White
        Me.txtKijiNm.CanCustomilze = True
        Me.txtKijiNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKijiNm.Format = Nothing
        Me.txtKijiNm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKijiNm.GuideText = Nothing
        Me.txtKijiNm.HighLightText = True
        Me.txtKijiNm.IsRequired = False
        Me.txtKijiNm.LinkLabelControl = Nothing
        Me.txtKijiNm.Location = New System.Drawing.Point(221, 42)
        Me.txtKijiNm.MaxLength = 4
        Me.txtKijiNm.Name = "txtKijiNm"
        Me.txtKijiNm.Size = New System.Drawing.Size(23, 19)
        Me.txtKijiNm.TabIndex = 76
        Me.txtKijiNm.Tag = "9"
        Me.txtKijiNm.Value = ""
        '
        'txtKijiNmFix
        '
        Me.txtKijiNmFix.AllowSpace = False
        Me.txtKijiNmFix.BackColor = System.Drawing.Color.White
        Me.txtKijiNmFix.BgColor = System.Drawing.Color.White
        Me.txtKijiNmFix.CanCustomilze = True
        Me.txtKijiNmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKijiNmFix.Format = Nothing
        Me.txtKijiNmFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKijiNmFix.GuideText = Nothing
        Me.txtKijiNmFix.HighLightText = True
        Me.txtKijiNmFix.IsRequired = False
        Me.txtKijiNmFix.LinkLabelControl = Nothing
        Me.txtKijiNmFix.Location = New System.Drawing.Point(623, 43)
        Me.txtKijiNmFix.MaxLength = 100
        Me.txtKijiNmFix.Multiline = True
        Me.txtKijiNmFix.Name = "txtKijiNmFix"
        Me.txtKijiNmFix.Size = New System.Drawing.Size(133, 38)
        Me.txtKijiNmFix.TabIndex = 77
        Me.txtKijiNmFix.Value = ""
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
        Me.LabelEx6.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx6.GuideText = Nothing
        Me.LabelEx6.Location = New System.Drawing.Point(250, 45)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx6.TabIndex = 74
        Me.LabelEx6.Text = "列目"
        Me.LabelEx6.Value = "列目"
        '
        'lblKijiNm
        '
        Me.lblKijiNm.AutoSize = True
        Me.lblKijiNm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKijiNm.GuideText = Nothing
        Me.lblKijiNm.Location = New System.Drawing.Point(124, 46)
        Me.lblKijiNm.Name = "lblKijiNm"
        Me.lblKijiNm.Size = New System.Drawing.Size(43, 12)
        Me.lblKijiNm.TabIndex = 75
        Me.lblKijiNm.Tag = "kiji_nm"
        Me.lblKijiNm.Text = "記事名:"
        Me.lblKijiNm.Value = "記事名:"
        '
        'txtKijiCd
        '
        Me.txtKijiCd.AllowDrop = True
        Me.txtKijiCd.AllowSpace = False
        Me.txtKijiCd.BackColor = System.Drawing.Color.White
        Me.txtKijiCd.BgColor = System.Drawing.Color.White
        Me.txtKijiCd.CanCustomilze = True
        Me.txtKijiCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKijiCd.Format = Nothing
        Me.txtKijiCd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKijiCd.GuideText = Nothing
        Me.txtKijiCd.HighLightText = True
        Me.txtKijiCd.IsRequired = False
        Me.txtKijiCd.LinkLabelControl = Nothing
        Me.txtKijiCd.Location = New System.Drawing.Point(221, 7)
        Me.txtKijiCd.MaxLength = 4
        Me.txtKijiCd.Name = "txtKijiCd"
        Me.txtKijiCd.Size = New System.Drawing.Size(23, 19)
        Me.txtKijiCd.TabIndex = 71
        Me.txtKijiCd.Tag = "9"
        Me.txtKijiCd.Value = ""
        '
        'txtKijiCdFix
        '
        Me.txtKijiCdFix.AllowSpace = False
        Me.txtKijiCdFix.BackColor = System.Drawing.Color.White
        Me.txtKijiCdFix.BgColor = System.Drawing.Color.White
        Me.txtKijiCdFix.CanCustomilze = True
        Me.txtKijiCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKijiCdFix.Format = Nothing
        Me.txtKijiCdFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKijiCdFix.GuideText = Nothing
        Me.txtKijiCdFix.HighLightText = True
        Me.txtKijiCdFix.IsRequired = False
        Me.txtKijiCdFix.LinkLabelControl = Nothing
        Me.txtKijiCdFix.Location = New System.Drawing.Point(623, 8)
        Me.txtKijiCdFix.MaxLength = 100
        Me.txtKijiCdFix.Name = "txtKijiCdFix"
        Me.txtKijiCdFix.Size = New System.Drawing.Size(93, 19)
        Me.txtKijiCdFix.TabIndex = 72
        Me.txtKijiCdFix.Value = ""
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
        Me.LabelEx33.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx33.GuideText = Nothing
        Me.LabelEx33.Location = New System.Drawing.Point(250, 10)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx33.TabIndex = 69
        Me.LabelEx33.Text = "列目"
        Me.LabelEx33.Value = "列目"
        '
        'lblKijiCd
        '
        Me.lblKijiCd.AutoSize = True
        Me.lblKijiCd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKijiCd.GuideText = Nothing
        Me.lblKijiCd.Location = New System.Drawing.Point(109, 11)
        Me.lblKijiCd.Name = "lblKijiCd"
        Me.lblKijiCd.Size = New System.Drawing.Size(58, 12)
        Me.lblKijiCd.TabIndex = 70
        Me.lblKijiCd.Tag = "kiji_cd"
        Me.lblKijiCd.Text = "記事コード:"
        Me.lblKijiCd.Value = "記事コード:"
        '
        'UC420107M05P01V01_Kiji
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UC420107M05P01V01_Kiji"
        Me.Size = New System.Drawing.Size(797, 400)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBunruiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBunruiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijiNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijiNmFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKijiNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijiCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijiCdFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKijiCd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbBunruiKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents txtBunruiKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx8 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblBunruiKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtKijiNm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtKijiNmFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx6 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblKijiNm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtKijiCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtKijiCdFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx33 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblKijiCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx

End Class
