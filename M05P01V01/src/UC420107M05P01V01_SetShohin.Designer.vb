<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC420107M05P01V01_SetShohin
    Inherits UC420107M05P01V01_Base

    'UserControl は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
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
        Me.txtShohinSuryo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinSuryoFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LabelEx9 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblShohinSuryo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtyuso_kosu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtyuso_kosuFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LabelEx6 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblyuso_kosu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtShohinCd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinCdFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LabelEx10 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblShohinCd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtEntrySeq = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtEntrySeqFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelEx8 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblEntrySeq = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtSetshohinCd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtSetshohinCdFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx33 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblSetshohinCd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx4 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx5 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel1.SuspendLayout()
        CType(Me.txtShohinSuryo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinSuryoFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinSuryo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtyuso_kosu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtyuso_kosuFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblyuso_kosu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinCdFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntrySeq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntrySeqFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEntrySeq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetshohinCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetshohinCdFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSetshohinCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelEx5)
        Me.Panel1.Controls.Add(Me.LabelEx4)
        Me.Panel1.Controls.Add(Me.LabelEx3)
        Me.Panel1.Controls.Add(Me.LabelEx2)
        Me.Panel1.Controls.Add(Me.LabelEx1)
        Me.Panel1.Controls.Add(Me.txtShohinSuryo)
        Me.Panel1.Controls.Add(Me.txtShohinSuryoFix)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.LabelEx9)
        Me.Panel1.Controls.Add(Me.lblShohinSuryo)
        Me.Panel1.Controls.Add(Me.txtyuso_kosu)
        Me.Panel1.Controls.Add(Me.txtyuso_kosuFix)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.LabelEx6)
        Me.Panel1.Controls.Add(Me.lblyuso_kosu)
        Me.Panel1.Controls.Add(Me.txtShohinCd)
        Me.Panel1.Controls.Add(Me.txtShohinCdFix)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.LabelEx10)
        Me.Panel1.Controls.Add(Me.lblShohinCd)
        Me.Panel1.Controls.Add(Me.txtEntrySeq)
        Me.Panel1.Controls.Add(Me.txtEntrySeqFix)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.LabelEx8)
        Me.Panel1.Controls.Add(Me.lblEntrySeq)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.txtSetshohinCd)
        Me.Panel1.Controls.Add(Me.txtSetshohinCdFix)
        Me.Panel1.Controls.Add(Me.LabelEx33)
        Me.Panel1.Controls.Add(Me.lblSetshohinCd)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(797, 397)
        Me.Panel1.TabIndex = 71
        '
        'txtShohinSuryo
        '
        Me.txtShohinSuryo.AllowDrop = True
        Me.txtShohinSuryo.AllowSpace = False
        Me.txtShohinSuryo.BackColor = System.Drawing.Color.White
        Me.txtShohinSuryo.BgColor = System.Drawing.Color.White
        Me.txtShohinSuryo.CanCustomilze = True
        Me.txtShohinSuryo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinSuryo.Format = Nothing
        Me.txtShohinSuryo.Group = Nothing
        Me.txtShohinSuryo.GuideText = Nothing
        Me.txtShohinSuryo.HighLightText = True
        Me.txtShohinSuryo.IsRequired = False
        Me.txtShohinSuryo.LinkLabelControl = Nothing
        Me.txtShohinSuryo.Location = New System.Drawing.Point(221, 136)
        Me.txtShohinSuryo.MaxLength = 4
        Me.txtShohinSuryo.Name = "txtShohinSuryo"
        Me.txtShohinSuryo.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinSuryo.TabIndex = 96
        Me.txtShohinSuryo.Tag = "9"
        Me.txtShohinSuryo.Value = ""
        '
        'txtShohinSuryoFix
        '
        Me.txtShohinSuryoFix.AllowSpace = False
        Me.txtShohinSuryoFix.BackColor = System.Drawing.Color.White
        Me.txtShohinSuryoFix.BgColor = System.Drawing.Color.White
        Me.txtShohinSuryoFix.CanCustomilze = True
        Me.txtShohinSuryoFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinSuryoFix.Format = Nothing
        Me.txtShohinSuryoFix.Group = Nothing
        Me.txtShohinSuryoFix.GuideText = Nothing
        Me.txtShohinSuryoFix.HighLightText = True
        Me.txtShohinSuryoFix.IsRequired = False
        Me.txtShohinSuryoFix.LinkLabelControl = Nothing
        Me.txtShohinSuryoFix.Location = New System.Drawing.Point(623, 137)
        Me.txtShohinSuryoFix.MaxLength = 100
        Me.txtShohinSuryoFix.Name = "txtShohinSuryoFix"
        Me.txtShohinSuryoFix.Size = New System.Drawing.Size(133, 19)
        Me.txtShohinSuryoFix.TabIndex = 97
        Me.txtShohinSuryoFix.Value = ""
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(17, 161)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(740, 1)
        Me.Panel7.TabIndex = 93
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.Group = Nothing
        Me.LabelEx9.GuideText = Nothing
        Me.LabelEx9.Location = New System.Drawing.Point(250, 139)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx9.TabIndex = 94
        Me.LabelEx9.Text = "列目"
        Me.LabelEx9.Value = "列目"
        '
        'lblShohinSuryo
        '
        Me.lblShohinSuryo.AutoSize = True
        Me.lblShohinSuryo.Group = Nothing
        Me.lblShohinSuryo.GuideText = Nothing
        Me.lblShohinSuryo.Location = New System.Drawing.Point(139, 139)
        Me.lblShohinSuryo.Name = "lblShohinSuryo"
        Me.lblShohinSuryo.Size = New System.Drawing.Size(31, 12)
        Me.lblShohinSuryo.TabIndex = 95
        Me.lblShohinSuryo.Text = "個数:"
        Me.lblShohinSuryo.Value = "個数:"
        '
        'txtyuso_kosu
        '
        Me.txtyuso_kosu.AllowDrop = True
        Me.txtyuso_kosu.AllowSpace = False
        Me.txtyuso_kosu.BackColor = System.Drawing.Color.White
        Me.txtyuso_kosu.BgColor = System.Drawing.Color.White
        Me.txtyuso_kosu.CanCustomilze = True
        Me.txtyuso_kosu.FocusColor = System.Drawing.Color.LightBlue
        Me.txtyuso_kosu.Format = Nothing
        Me.txtyuso_kosu.Group = Nothing
        Me.txtyuso_kosu.GuideText = Nothing
        Me.txtyuso_kosu.HighLightText = True
        Me.txtyuso_kosu.IsRequired = False
        Me.txtyuso_kosu.LinkLabelControl = Nothing
        Me.txtyuso_kosu.Location = New System.Drawing.Point(221, 38)
        Me.txtyuso_kosu.MaxLength = 4
        Me.txtyuso_kosu.Name = "txtyuso_kosu"
        Me.txtyuso_kosu.Size = New System.Drawing.Size(23, 19)
        Me.txtyuso_kosu.TabIndex = 91
        Me.txtyuso_kosu.Tag = "9"
        Me.txtyuso_kosu.Value = ""
        '
        'txtyuso_kosuFix
        '
        Me.txtyuso_kosuFix.AllowSpace = False
        Me.txtyuso_kosuFix.BackColor = System.Drawing.Color.White
        Me.txtyuso_kosuFix.BgColor = System.Drawing.Color.White
        Me.txtyuso_kosuFix.CanCustomilze = True
        Me.txtyuso_kosuFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtyuso_kosuFix.Format = Nothing
        Me.txtyuso_kosuFix.Group = Nothing
        Me.txtyuso_kosuFix.GuideText = Nothing
        Me.txtyuso_kosuFix.HighLightText = True
        Me.txtyuso_kosuFix.IsRequired = False
        Me.txtyuso_kosuFix.LinkLabelControl = Nothing
        Me.txtyuso_kosuFix.Location = New System.Drawing.Point(623, 39)
        Me.txtyuso_kosuFix.MaxLength = 100
        Me.txtyuso_kosuFix.Name = "txtyuso_kosuFix"
        Me.txtyuso_kosuFix.Size = New System.Drawing.Size(133, 19)
        Me.txtyuso_kosuFix.TabIndex = 92
        Me.txtyuso_kosuFix.Value = ""
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(17, 63)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(740, 1)
        Me.Panel6.TabIndex = 88
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.Group = Nothing
        Me.LabelEx6.GuideText = Nothing
        Me.LabelEx6.Location = New System.Drawing.Point(250, 41)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx6.TabIndex = 89
        Me.LabelEx6.Text = "列目"
        Me.LabelEx6.Value = "列目"
        '
        'lblyuso_kosu
        '
        Me.lblyuso_kosu.AutoSize = True
        Me.lblyuso_kosu.Group = Nothing
        Me.lblyuso_kosu.GuideText = Nothing
        Me.lblyuso_kosu.Location = New System.Drawing.Point(103, 41)
        Me.lblyuso_kosu.Name = "lblyuso_kosu"
        Me.lblyuso_kosu.Size = New System.Drawing.Size(67, 12)
        Me.lblyuso_kosu.TabIndex = 90
        Me.lblyuso_kosu.Text = "複数個口数:"
        Me.lblyuso_kosu.Value = "複数個口数:"
        '
        'txtShohinCd
        '
        Me.txtShohinCd.AllowDrop = True
        Me.txtShohinCd.AllowSpace = False
        Me.txtShohinCd.BackColor = System.Drawing.Color.White
        Me.txtShohinCd.BgColor = System.Drawing.Color.White
        Me.txtShohinCd.CanCustomilze = True
        Me.txtShohinCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinCd.Format = Nothing
        Me.txtShohinCd.Group = Nothing
        Me.txtShohinCd.GuideText = Nothing
        Me.txtShohinCd.HighLightText = True
        Me.txtShohinCd.IsRequired = False
        Me.txtShohinCd.LinkLabelControl = Nothing
        Me.txtShohinCd.Location = New System.Drawing.Point(221, 102)
        Me.txtShohinCd.MaxLength = 4
        Me.txtShohinCd.Name = "txtShohinCd"
        Me.txtShohinCd.Size = New System.Drawing.Size(23, 19)
        Me.txtShohinCd.TabIndex = 86
        Me.txtShohinCd.Tag = "9"
        Me.txtShohinCd.Value = ""
        '
        'txtShohinCdFix
        '
        Me.txtShohinCdFix.AllowSpace = False
        Me.txtShohinCdFix.BackColor = System.Drawing.Color.White
        Me.txtShohinCdFix.BgColor = System.Drawing.Color.White
        Me.txtShohinCdFix.CanCustomilze = True
        Me.txtShohinCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohinCdFix.Format = Nothing
        Me.txtShohinCdFix.Group = Nothing
        Me.txtShohinCdFix.GuideText = Nothing
        Me.txtShohinCdFix.HighLightText = True
        Me.txtShohinCdFix.IsRequired = False
        Me.txtShohinCdFix.LinkLabelControl = Nothing
        Me.txtShohinCdFix.Location = New System.Drawing.Point(623, 103)
        Me.txtShohinCdFix.MaxLength = 100
        Me.txtShohinCdFix.Name = "txtShohinCdFix"
        Me.txtShohinCdFix.Size = New System.Drawing.Size(133, 19)
        Me.txtShohinCdFix.TabIndex = 87
        Me.txtShohinCdFix.Value = ""
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(17, 129)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(740, 1)
        Me.Panel5.TabIndex = 83
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.Group = Nothing
        Me.LabelEx10.GuideText = Nothing
        Me.LabelEx10.Location = New System.Drawing.Point(250, 105)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx10.TabIndex = 84
        Me.LabelEx10.Text = "列目"
        Me.LabelEx10.Value = "列目"
        '
        'lblShohinCd
        '
        Me.lblShohinCd.AutoSize = True
        Me.lblShohinCd.Group = Nothing
        Me.lblShohinCd.GuideText = Nothing
        Me.lblShohinCd.Location = New System.Drawing.Point(116, 105)
        Me.lblShohinCd.Name = "lblShohinCd"
        Me.lblShohinCd.Size = New System.Drawing.Size(55, 12)
        Me.lblShohinCd.TabIndex = 85
        Me.lblShohinCd.Text = "商品番号:"
        Me.lblShohinCd.Value = "商品番号:"
        '
        'txtEntrySeq
        '
        Me.txtEntrySeq.AllowDrop = True
        Me.txtEntrySeq.AllowSpace = False
        Me.txtEntrySeq.BackColor = System.Drawing.Color.White
        Me.txtEntrySeq.BgColor = System.Drawing.Color.White
        Me.txtEntrySeq.CanCustomilze = True
        Me.txtEntrySeq.FocusColor = System.Drawing.Color.LightBlue
        Me.txtEntrySeq.Format = Nothing
        Me.txtEntrySeq.Group = Nothing
        Me.txtEntrySeq.GuideText = Nothing
        Me.txtEntrySeq.HighLightText = True
        Me.txtEntrySeq.IsRequired = False
        Me.txtEntrySeq.LinkLabelControl = Nothing
        Me.txtEntrySeq.Location = New System.Drawing.Point(221, 69)
        Me.txtEntrySeq.MaxLength = 4
        Me.txtEntrySeq.Name = "txtEntrySeq"
        Me.txtEntrySeq.Size = New System.Drawing.Size(23, 19)
        Me.txtEntrySeq.TabIndex = 81
        Me.txtEntrySeq.Tag = "9"
        Me.txtEntrySeq.Value = ""
        '
        'txtEntrySeqFix
        '
        Me.txtEntrySeqFix.AllowSpace = False
        Me.txtEntrySeqFix.BackColor = System.Drawing.Color.White
        Me.txtEntrySeqFix.BgColor = System.Drawing.Color.White
        Me.txtEntrySeqFix.CanCustomilze = True
        Me.txtEntrySeqFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtEntrySeqFix.Format = Nothing
        Me.txtEntrySeqFix.Group = Nothing
        Me.txtEntrySeqFix.GuideText = Nothing
        Me.txtEntrySeqFix.HighLightText = True
        Me.txtEntrySeqFix.IsRequired = False
        Me.txtEntrySeqFix.LinkLabelControl = Nothing
        Me.txtEntrySeqFix.Location = New System.Drawing.Point(623, 70)
        Me.txtEntrySeqFix.MaxLength = 100
        Me.txtEntrySeqFix.Name = "txtEntrySeqFix"
        Me.txtEntrySeqFix.Size = New System.Drawing.Size(56, 19)
        Me.txtEntrySeqFix.TabIndex = 82
        Me.txtEntrySeqFix.Value = ""
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(16, 94)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(740, 1)
        Me.Panel4.TabIndex = 78
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Group = Nothing
        Me.LabelEx8.GuideText = Nothing
        Me.LabelEx8.Location = New System.Drawing.Point(250, 72)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx8.TabIndex = 79
        Me.LabelEx8.Text = "列目"
        Me.LabelEx8.Value = "列目"
        '
        'lblEntrySeq
        '
        Me.lblEntrySeq.AutoSize = True
        Me.lblEntrySeq.Group = Nothing
        Me.lblEntrySeq.GuideText = Nothing
        Me.lblEntrySeq.Location = New System.Drawing.Point(115, 72)
        Me.lblEntrySeq.Name = "lblEntrySeq"
        Me.lblEntrySeq.Size = New System.Drawing.Size(55, 12)
        Me.lblEntrySeq.TabIndex = 80
        Me.lblEntrySeq.Text = "登録連番:"
        Me.lblEntrySeq.Value = "登録連番:"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(17, 30)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(740, 1)
        Me.Panel3.TabIndex = 73
        '
        'txtSetshohinCd
        '
        Me.txtSetshohinCd.AllowDrop = True
        Me.txtSetshohinCd.AllowSpace = False
        Me.txtSetshohinCd.BackColor = System.Drawing.Color.White
        Me.txtSetshohinCd.BgColor = System.Drawing.Color.White
        Me.txtSetshohinCd.CanCustomilze = True
        Me.txtSetshohinCd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSetshohinCd.Format = Nothing
        Me.txtSetshohinCd.Group = Nothing
        Me.txtSetshohinCd.GuideText = Nothing
        Me.txtSetshohinCd.HighLightText = True
        Me.txtSetshohinCd.IsRequired = False
        Me.txtSetshohinCd.LinkLabelControl = Nothing
        Me.txtSetshohinCd.Location = New System.Drawing.Point(221, 7)
        Me.txtSetshohinCd.MaxLength = 4
        Me.txtSetshohinCd.Name = "txtSetshohinCd"
        Me.txtSetshohinCd.Size = New System.Drawing.Size(23, 19)
        Me.txtSetshohinCd.TabIndex = 71
        Me.txtSetshohinCd.Tag = "9"
        Me.txtSetshohinCd.Value = ""
        '
        'txtSetshohinCdFix
        '
        Me.txtSetshohinCdFix.AllowSpace = False
        Me.txtSetshohinCdFix.BackColor = System.Drawing.Color.White
        Me.txtSetshohinCdFix.BgColor = System.Drawing.Color.White
        Me.txtSetshohinCdFix.CanCustomilze = True
        Me.txtSetshohinCdFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSetshohinCdFix.Format = Nothing
        Me.txtSetshohinCdFix.Group = Nothing
        Me.txtSetshohinCdFix.GuideText = Nothing
        Me.txtSetshohinCdFix.HighLightText = True
        Me.txtSetshohinCdFix.IsRequired = False
        Me.txtSetshohinCdFix.LinkLabelControl = Nothing
        Me.txtSetshohinCdFix.Location = New System.Drawing.Point(623, 8)
        Me.txtSetshohinCdFix.MaxLength = 100
        Me.txtSetshohinCdFix.Name = "txtSetshohinCdFix"
        Me.txtSetshohinCdFix.Size = New System.Drawing.Size(93, 19)
        Me.txtSetshohinCdFix.TabIndex = 72
        Me.txtSetshohinCdFix.Value = ""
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
        'lblSetshohinCd
        '
        Me.lblSetshohinCd.AutoSize = True
        Me.lblSetshohinCd.Group = Nothing
        Me.lblSetshohinCd.GuideText = Nothing
        Me.lblSetshohinCd.Location = New System.Drawing.Point(87, 11)
        Me.lblSetshohinCd.Name = "lblSetshohinCd"
        Me.lblSetshohinCd.Size = New System.Drawing.Size(83, 12)
        Me.lblSetshohinCd.TabIndex = 70
        Me.lblSetshohinCd.Text = "セット商品コード:"
        Me.lblSetshohinCd.Value = "セット商品コード:"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx1.Group = Nothing
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(23, 10)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx1.TabIndex = 1577
        Me.LabelEx1.Text = "1"
        Me.LabelEx1.Value = "1"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx2.Group = Nothing
        Me.LabelEx2.GuideText = Nothing
        Me.LabelEx2.Location = New System.Drawing.Point(23, 39)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx2.TabIndex = 1578
        Me.LabelEx2.Text = "2"
        Me.LabelEx2.Value = "2"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx3.Group = Nothing
        Me.LabelEx3.GuideText = Nothing
        Me.LabelEx3.Location = New System.Drawing.Point(23, 72)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx3.TabIndex = 1579
        Me.LabelEx3.Text = "3"
        Me.LabelEx3.Value = "3"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx4.Group = Nothing
        Me.LabelEx4.GuideText = Nothing
        Me.LabelEx4.Location = New System.Drawing.Point(23, 104)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx4.TabIndex = 1580
        Me.LabelEx4.Text = "4"
        Me.LabelEx4.Value = "4"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx5.Group = Nothing
        Me.LabelEx5.GuideText = Nothing
        Me.LabelEx5.Location = New System.Drawing.Point(23, 139)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx5.TabIndex = 1581
        Me.LabelEx5.Text = "5"
        Me.LabelEx5.Value = "5"
        '
        'UC420107M05P01V01_SetShohin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UC420107M05P01V01_SetShohin"
        Me.Size = New System.Drawing.Size(797, 400)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtShohinSuryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinSuryoFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinSuryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtyuso_kosu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtyuso_kosuFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblyuso_kosu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinCdFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohinCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntrySeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntrySeqFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEntrySeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetshohinCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetshohinCdFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSetshohinCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtShohinSuryo As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinSuryoFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx9 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShohinSuryo As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtyuso_kosu As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtyuso_kosuFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx6 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblyuso_kosu As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtShohinCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtShohinCdFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx10 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShohinCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtEntrySeq As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtEntrySeqFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx8 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblEntrySeq As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtSetshohinCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSetshohinCdFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx33 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSetshohinCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx5 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx4 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
End Class
