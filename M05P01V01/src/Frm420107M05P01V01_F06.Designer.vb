<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M05P01V01_F06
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm420107M05P01V01_F06))
        Me.txtOutputPos = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.txtOutputPosLen = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.lblOutPutPosLen = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblOutputPos = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx7 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtSetValue = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelEx3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx8 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnDel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnAdd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.txtSplitFrom = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.txtSplitTo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.LabelEx4 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblSplitLen = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblSplitSrt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.txtItemFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.chkColumnSeqNo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkItemFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.grpFormatKbn_2 = New System.Windows.Forms.GroupBox
        Me.frgDBList = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
        Me.btnCancel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnPrevious = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnNext = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnClose = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cboTrimKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.cboFormatKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.LabelEx6 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx5 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        CType(Me.txtOutputPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOutputPosLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOutPutPosLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOutputPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSplitFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSplitTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSplitLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSplitSrt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemFix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFormatKbn_2.SuspendLayout()
        CType(Me.frgDBList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrevious, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNext, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtOutputPos
        '
        Me.txtOutputPos.AllowSpace = False
        Me.txtOutputPos.BackColor = System.Drawing.Color.White
        Me.txtOutputPos.BgColor = System.Drawing.Color.White
        Me.txtOutputPos.CanCustomilze = True
        Me.txtOutputPos.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOutputPos.Format = Nothing
        Me.txtOutputPos.Group = Nothing
        Me.txtOutputPos.GuideText = Nothing
        Me.txtOutputPos.HighLightText = True
        Me.txtOutputPos.IsRequired = False
        Me.txtOutputPos.LinkLabelControl = Nothing
        Me.txtOutputPos.Location = New System.Drawing.Point(28, 54)
        Me.txtOutputPos.Name = "txtOutputPos"
        Me.txtOutputPos.Size = New System.Drawing.Size(97, 19)
        Me.txtOutputPos.TabIndex = 1
        Me.txtOutputPos.Tag = "9"
        Me.txtOutputPos.Value = ""
        '
        'txtOutputPosLen
        '
        Me.txtOutputPosLen.AllowSpace = False
        Me.txtOutputPosLen.BackColor = System.Drawing.Color.White
        Me.txtOutputPosLen.BgColor = System.Drawing.Color.White
        Me.txtOutputPosLen.CanCustomilze = True
        Me.txtOutputPosLen.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOutputPosLen.Format = Nothing
        Me.txtOutputPosLen.Group = Nothing
        Me.txtOutputPosLen.GuideText = Nothing
        Me.txtOutputPosLen.HighLightText = True
        Me.txtOutputPosLen.IsRequired = False
        Me.txtOutputPosLen.LinkLabelControl = Nothing
        Me.txtOutputPosLen.Location = New System.Drawing.Point(228, 54)
        Me.txtOutputPosLen.Name = "txtOutputPosLen"
        Me.txtOutputPosLen.Size = New System.Drawing.Size(100, 19)
        Me.txtOutputPosLen.TabIndex = 2
        Me.txtOutputPosLen.Tag = "9"
        Me.txtOutputPosLen.Value = ""
        '
        'lblOutPutPosLen
        '
        Me.lblOutPutPosLen.AutoSize = True
        Me.lblOutPutPosLen.Group = Nothing
        Me.lblOutPutPosLen.GuideText = Nothing
        Me.lblOutPutPosLen.Location = New System.Drawing.Point(334, 57)
        Me.lblOutPutPosLen.Name = "lblOutPutPosLen"
        Me.lblOutPutPosLen.Size = New System.Drawing.Size(32, 12)
        Me.lblOutPutPosLen.TabIndex = 6
        Me.lblOutPutPosLen.Text = "バイト"
        Me.lblOutPutPosLen.Value = "バイト"
        '
        'lblOutputPos
        '
        Me.lblOutputPos.AutoSize = True
        Me.lblOutputPos.Group = Nothing
        Me.lblOutputPos.GuideText = Nothing
        Me.lblOutputPos.Location = New System.Drawing.Point(132, 57)
        Me.lblOutputPos.Name = "lblOutputPos"
        Me.lblOutputPos.Size = New System.Drawing.Size(87, 12)
        Me.lblOutputPos.TabIndex = 7
        Me.lblOutputPos.Text = "番目の出力項目"
        Me.lblOutputPos.Value = "番目の出力項目"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.LabelEx7.Group = Nothing
        Me.LabelEx7.GuideText = Nothing
        Me.LabelEx7.Location = New System.Drawing.Point(22, 9)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(122, 31)
        Me.LabelEx7.TabIndex = 10
        Me.LabelEx7.Text = "出力補助"
        Me.LabelEx7.Value = "出力補助"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtSetValue)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.LabelEx3)
        Me.GroupBox1.Controls.Add(Me.LabelEx8)
        Me.GroupBox1.Controls.Add(Me.btnDel)
        Me.GroupBox1.Controls.Add(Me.btnAdd)
        Me.GroupBox1.Controls.Add(Me.txtSplitFrom)
        Me.GroupBox1.Controls.Add(Me.txtSplitTo)
        Me.GroupBox1.Controls.Add(Me.LabelEx4)
        Me.GroupBox1.Controls.Add(Me.lblSplitLen)
        Me.GroupBox1.Controls.Add(Me.lblSplitSrt)
        Me.GroupBox1.Controls.Add(Me.LabelEx1)
        Me.GroupBox1.Controls.Add(Me.txtItemFix)
        Me.GroupBox1.Controls.Add(Me.chkColumnSeqNo)
        Me.GroupBox1.Controls.Add(Me.chkItemFix)
        Me.GroupBox1.Controls.Add(Me.grpFormatKbn_2)
        Me.GroupBox1.Location = New System.Drawing.Point(28, 90)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(602, 471)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "出力データの編集"
        '
        'txtSetValue
        '
        Me.txtSetValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetValue.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSetValue.Location = New System.Drawing.Point(6, 343)
        Me.txtSetValue.Multiline = True
        Me.txtSetValue.Name = "txtSetValue"
        Me.txtSetValue.ReadOnly = True
        Me.txtSetValue.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSetValue.Size = New System.Drawing.Size(588, 118)
        Me.txtSetValue.TabIndex = 8
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(238, 285)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'LabelEx3
        '
        Me.LabelEx3.Group = Nothing
        Me.LabelEx3.GuideText = Nothing
        Me.LabelEx3.Location = New System.Drawing.Point(405, 310)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(177, 25)
        Me.LabelEx3.TabIndex = 7
        Me.LabelEx3.Text = "※複数項目を追加すると結合されたセット値になります"
        Me.LabelEx3.Value = "※複数項目を追加すると結合されたセット値になります"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Group = Nothing
        Me.LabelEx8.GuideText = Nothing
        Me.LabelEx8.Location = New System.Drawing.Point(19, 317)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(167, 12)
        Me.LabelEx8.TabIndex = 7
        Me.LabelEx8.Text = "↓セットする値（下記順序で結合）"
        Me.LabelEx8.Value = "↓セットする値（下記順序で結合）"
        '
        'btnDel
        '
        Me.btnDel.Assembly = ""
        Me.btnDel.CanCustomilze = True
        Me.btnDel.Group = Nothing
        Me.btnDel.GuideText = Nothing
        Me.btnDel.Location = New System.Drawing.Point(519, 278)
        Me.btnDel.Method = ""
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Parameter = ""
        Me.btnDel.Size = New System.Drawing.Size(75, 23)
        Me.btnDel.TabIndex = 7
        Me.btnDel.Text = "削除"
        Me.btnDel.UseVisualStyleBackColor = True
        Me.btnDel.Value = Nothing
        '
        'btnAdd
        '
        Me.btnAdd.Assembly = ""
        Me.btnAdd.CanCustomilze = True
        Me.btnAdd.Group = Nothing
        Me.btnAdd.GuideText = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(438, 278)
        Me.btnAdd.Method = ""
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Parameter = ""
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Text = "追加"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Value = Nothing
        '
        'txtSplitFrom
        '
        Me.txtSplitFrom.AllowSpace = False
        Me.txtSplitFrom.BackColor = System.Drawing.Color.White
        Me.txtSplitFrom.BgColor = System.Drawing.Color.White
        Me.txtSplitFrom.CanCustomilze = True
        Me.txtSplitFrom.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSplitFrom.Format = Nothing
        Me.txtSplitFrom.Group = Nothing
        Me.txtSplitFrom.GuideText = Nothing
        Me.txtSplitFrom.HighLightText = True
        Me.txtSplitFrom.IsRequired = False
        Me.txtSplitFrom.LinkLabelControl = Nothing
        Me.txtSplitFrom.Location = New System.Drawing.Point(242, 249)
        Me.txtSplitFrom.Name = "txtSplitFrom"
        Me.txtSplitFrom.Size = New System.Drawing.Size(97, 19)
        Me.txtSplitFrom.TabIndex = 4
        Me.txtSplitFrom.Tag = "9"
        Me.txtSplitFrom.Value = ""
        '
        'txtSplitTo
        '
        Me.txtSplitTo.AllowSpace = False
        Me.txtSplitTo.BackColor = System.Drawing.Color.White
        Me.txtSplitTo.BgColor = System.Drawing.Color.White
        Me.txtSplitTo.CanCustomilze = True
        Me.txtSplitTo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSplitTo.Format = Nothing
        Me.txtSplitTo.Group = Nothing
        Me.txtSplitTo.GuideText = Nothing
        Me.txtSplitTo.HighLightText = True
        Me.txtSplitTo.IsRequired = False
        Me.txtSplitTo.LinkLabelControl = Nothing
        Me.txtSplitTo.Location = New System.Drawing.Point(418, 249)
        Me.txtSplitTo.Name = "txtSplitTo"
        Me.txtSplitTo.Size = New System.Drawing.Size(100, 19)
        Me.txtSplitTo.TabIndex = 5
        Me.txtSplitTo.Tag = "9"
        Me.txtSplitTo.Value = ""
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Group = Nothing
        Me.LabelEx4.GuideText = Nothing
        Me.LabelEx4.Location = New System.Drawing.Point(524, 252)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(32, 12)
        Me.LabelEx4.TabIndex = 3
        Me.LabelEx4.Text = "バイト"
        Me.LabelEx4.Value = "バイト"
        '
        'lblSplitLen
        '
        Me.lblSplitLen.AutoSize = True
        Me.lblSplitLen.Group = Nothing
        Me.lblSplitLen.GuideText = Nothing
        Me.lblSplitLen.Location = New System.Drawing.Point(346, 252)
        Me.lblSplitLen.Name = "lblSplitLen"
        Me.lblSplitLen.Size = New System.Drawing.Size(62, 12)
        Me.lblSplitLen.TabIndex = 3
        Me.lblSplitLen.Text = "バイト目から"
        Me.lblSplitLen.Value = "バイト目から"
        '
        'lblSplitSrt
        '
        Me.lblSplitSrt.AutoSize = True
        Me.lblSplitSrt.Group = Nothing
        Me.lblSplitSrt.GuideText = Nothing
        Me.lblSplitSrt.Location = New System.Drawing.Point(177, 252)
        Me.lblSplitSrt.Name = "lblSplitSrt"
        Me.lblSplitSrt.Size = New System.Drawing.Size(53, 12)
        Me.lblSplitSrt.TabIndex = 3
        Me.lblSplitSrt.Text = "開始位置"
        Me.lblSplitSrt.Value = "開始位置"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Group = Nothing
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(37, 252)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(133, 12)
        Me.LabelEx1.TabIndex = 3
        Me.LabelEx1.Text = "出力対象データを分割する"
        Me.LabelEx1.Value = "出力対象データを分割する"
        '
        'txtItemFix
        '
        Me.txtItemFix.AllowSpace = False
        Me.txtItemFix.BackColor = System.Drawing.Color.White
        Me.txtItemFix.BgColor = System.Drawing.Color.White
        Me.txtItemFix.CanCustomilze = True
        Me.txtItemFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtItemFix.Format = Nothing
        Me.txtItemFix.Group = Nothing
        Me.txtItemFix.GuideText = Nothing
        Me.txtItemFix.HighLightText = True
        Me.txtItemFix.IsRequired = False
        Me.txtItemFix.LinkLabelControl = Nothing
        Me.txtItemFix.Location = New System.Drawing.Point(178, 26)
        Me.txtItemFix.Name = "txtItemFix"
        Me.txtItemFix.Size = New System.Drawing.Size(293, 19)
        Me.txtItemFix.TabIndex = 1
        Me.txtItemFix.Value = ""
        '
        'chkColumnSeqNo
        '
        Me.chkColumnSeqNo.AutoSize = True
        Me.chkColumnSeqNo.CanCustomilze = True
        Me.chkColumnSeqNo.Group = Nothing
        Me.chkColumnSeqNo.GuideText = Nothing
        Me.chkColumnSeqNo.Location = New System.Drawing.Point(18, 58)
        Me.chkColumnSeqNo.Name = "chkColumnSeqNo"
        Me.chkColumnSeqNo.Size = New System.Drawing.Size(152, 16)
        Me.chkColumnSeqNo.TabIndex = 2
        Me.chkColumnSeqNo.Text = "出力対象テーブルから選択"
        Me.chkColumnSeqNo.UseVisualStyleBackColor = True
        Me.chkColumnSeqNo.Value = False
        '
        'chkItemFix
        '
        Me.chkItemFix.AutoSize = True
        Me.chkItemFix.CanCustomilze = True
        Me.chkItemFix.Group = Nothing
        Me.chkItemFix.GuideText = Nothing
        Me.chkItemFix.Location = New System.Drawing.Point(18, 28)
        Me.chkItemFix.Name = "chkItemFix"
        Me.chkItemFix.Size = New System.Drawing.Size(60, 16)
        Me.chkItemFix.TabIndex = 0
        Me.chkItemFix.Text = "固定値"
        Me.chkItemFix.UseVisualStyleBackColor = True
        Me.chkItemFix.Value = False
        '
        'grpFormatKbn_2
        '
        Me.grpFormatKbn_2.Controls.Add(Me.frgDBList)
        Me.grpFormatKbn_2.Location = New System.Drawing.Point(177, 52)
        Me.grpFormatKbn_2.Name = "grpFormatKbn_2"
        Me.grpFormatKbn_2.Size = New System.Drawing.Size(332, 191)
        Me.grpFormatKbn_2.TabIndex = 3
        Me.grpFormatKbn_2.TabStop = False
        '
        'frgDBList
        '
        Me.frgDBList.AllCheckBox = Nothing
        Me.frgDBList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgDBList.AutoGenerateColumns = False
        Me.frgDBList.ColumnInfo = resources.GetString("frgDBList.ColumnInfo")
        Me.frgDBList.Group = Nothing
        Me.frgDBList.GuideText = Nothing
        Me.frgDBList.Location = New System.Drawing.Point(6, 13)
        Me.frgDBList.Name = "frgDBList"
        Me.frgDBList.Rows.Count = 0
        Me.frgDBList.Rows.DefaultSize = 18
        Me.frgDBList.Rows.Fixed = 0
        Me.frgDBList.Size = New System.Drawing.Size(321, 172)
        Me.frgDBList.StyleInfo = resources.GetString("frgDBList.StyleInfo")
        Me.frgDBList.TabIndex = 2
        Me.frgDBList.Value = Nothing
        '
        'btnCancel
        '
        Me.btnCancel.Assembly = ""
        Me.btnCancel.CanCustomilze = True
        Me.btnCancel.Group = Nothing
        Me.btnCancel.GuideText = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(22, 652)
        Me.btnCancel.Method = ""
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Parameter = ""
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Value = Nothing
        '
        'btnPrevious
        '
        Me.btnPrevious.Assembly = ""
        Me.btnPrevious.CanCustomilze = True
        Me.btnPrevious.Group = Nothing
        Me.btnPrevious.GuideText = Nothing
        Me.btnPrevious.Location = New System.Drawing.Point(410, 652)
        Me.btnPrevious.Method = ""
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Parameter = ""
        Me.btnPrevious.Size = New System.Drawing.Size(75, 23)
        Me.btnPrevious.TabIndex = 6
        Me.btnPrevious.Text = "前へ"
        Me.btnPrevious.UseVisualStyleBackColor = True
        Me.btnPrevious.Value = Nothing
        '
        'btnNext
        '
        Me.btnNext.Assembly = ""
        Me.btnNext.CanCustomilze = True
        Me.btnNext.Group = Nothing
        Me.btnNext.GuideText = Nothing
        Me.btnNext.Location = New System.Drawing.Point(489, 652)
        Me.btnNext.Method = ""
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Parameter = ""
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 7
        Me.btnNext.Text = "次へ"
        Me.btnNext.UseVisualStyleBackColor = True
        Me.btnNext.Value = Nothing
        '
        'btnClose
        '
        Me.btnClose.Assembly = ""
        Me.btnClose.CanCustomilze = True
        Me.btnClose.Group = Nothing
        Me.btnClose.GuideText = Nothing
        Me.btnClose.Location = New System.Drawing.Point(570, 652)
        Me.btnClose.Method = ""
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Parameter = ""
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "終了"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Value = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboTrimKbn)
        Me.GroupBox2.Controls.Add(Me.cboFormatKbn)
        Me.GroupBox2.Controls.Add(Me.LabelEx6)
        Me.GroupBox2.Controls.Add(Me.LabelEx5)
        Me.GroupBox2.Location = New System.Drawing.Point(28, 569)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(253, 77)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "明細行設定項目"
        '
        'cboTrimKbn
        '
        Me.cboTrimKbn.BackColor = System.Drawing.Color.White
        Me.cboTrimKbn.BgColor = System.Drawing.Color.White
        Me.cboTrimKbn.CanCustomilze = True
        Me.cboTrimKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTrimKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cboTrimKbn.FormattingEnabled = True
        Me.cboTrimKbn.Group = Nothing
        Me.cboTrimKbn.GuideText = Nothing
        Me.cboTrimKbn.IsRequired = False
        Me.cboTrimKbn.KBN_NAME = Nothing
        Me.cboTrimKbn.Location = New System.Drawing.Point(86, 46)
        Me.cboTrimKbn.Name = "cboTrimKbn"
        Me.cboTrimKbn.Size = New System.Drawing.Size(137, 20)
        Me.cboTrimKbn.TabIndex = 2
        Me.cboTrimKbn.Value = ""
        '
        'cboFormatKbn
        '
        Me.cboFormatKbn.BackColor = System.Drawing.Color.White
        Me.cboFormatKbn.BgColor = System.Drawing.Color.White
        Me.cboFormatKbn.CanCustomilze = True
        Me.cboFormatKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFormatKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cboFormatKbn.FormattingEnabled = True
        Me.cboFormatKbn.Group = Nothing
        Me.cboFormatKbn.GuideText = Nothing
        Me.cboFormatKbn.IsRequired = False
        Me.cboFormatKbn.KBN_NAME = Nothing
        Me.cboFormatKbn.Location = New System.Drawing.Point(86, 21)
        Me.cboFormatKbn.Name = "cboFormatKbn"
        Me.cboFormatKbn.Size = New System.Drawing.Size(137, 20)
        Me.cboFormatKbn.TabIndex = 1
        Me.cboFormatKbn.Value = ""
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.Group = Nothing
        Me.LabelEx6.GuideText = Nothing
        Me.LabelEx6.Location = New System.Drawing.Point(16, 50)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(56, 12)
        Me.LabelEx6.TabIndex = 0
        Me.LabelEx6.Text = "空白を除く"
        Me.LabelEx6.Value = "空白を除く"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Group = Nothing
        Me.LabelEx5.GuideText = Nothing
        Me.LabelEx5.Location = New System.Drawing.Point(16, 25)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(53, 12)
        Me.LabelEx5.TabIndex = 0
        Me.LabelEx5.Text = "書式設定"
        Me.LabelEx5.Value = "書式設定"
        '
        'Frm420107M05P01V01_F06
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 689)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LabelEx7)
        Me.Controls.Add(Me.txtOutputPos)
        Me.Controls.Add(Me.txtOutputPosLen)
        Me.Controls.Add(Me.lblOutPutPosLen)
        Me.Controls.Add(Me.lblOutputPos)
        Me.Name = "Frm420107M05P01V01_F06"
        Me.Text = "Frm420107M05P01V01_F07"
        CType(Me.txtOutputPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOutputPosLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOutPutPosLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOutputPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSplitFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSplitTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSplitLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSplitSrt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemFix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFormatKbn_2.ResumeLayout(False)
        CType(Me.frgDBList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrevious, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNext, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtOutputPos As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtOutputPosLen As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblOutPutPosLen As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblOutputPos As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx7 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSetValue As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelEx3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx8 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnDel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnAdd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents txtSplitFrom As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSplitTo As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx4 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSplitLen As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSplitSrt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Private WithEvents LabelEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtItemFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents chkColumnSeqNo As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkItemFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents grpFormatKbn_2 As System.Windows.Forms.GroupBox
    Friend WithEvents frgDBList As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents btnCancel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnPrevious As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnNext As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnClose As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cboTrimKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents cboFormatKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents LabelEx6 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx5 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
End Class
