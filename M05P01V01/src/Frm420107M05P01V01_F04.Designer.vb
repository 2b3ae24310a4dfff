<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M05P01V01_F04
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm420107M05P01V01_F04))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LabelEx7 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.frgGrid = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
        Me.btnPrevious = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnNext = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnClose = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnCancel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.grpFormatKbn_2 = New System.Windows.Forms.GroupBox
        Me.frgDBList = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.grpFormatKbn_1 = New System.Windows.Forms.GroupBox
        Me.optHdKbn_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.optHdKbn_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.chkCheckRepeat = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkCheckNotNull = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkHeaderBreak = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.cboTrimKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.cboFormatKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.LabelEx6 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx5 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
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
        Me.cboColumnSeqNo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.txtItemFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.chkColumnSeqNo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.chkItemFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrevious, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNext, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFormatKbn_2.SuspendLayout()
        CType(Me.frgDBList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.grpFormatKbn_1.SuspendLayout()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(633, 185)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 106)
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.LabelEx7.Group = Nothing
        Me.LabelEx7.GuideText = Nothing
        Me.LabelEx7.Location = New System.Drawing.Point(12, 12)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(122, 31)
        Me.LabelEx7.TabIndex = 4
        Me.LabelEx7.Text = "取込補助"
        Me.LabelEx7.Value = "取込補助"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Group = Nothing
        Me.LabelEx2.GuideText = Nothing
        Me.LabelEx2.Location = New System.Drawing.Point(640, 159)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(75, 12)
        Me.LabelEx2.TabIndex = 7
        Me.LabelEx2.Text = "設定の適用先"
        Me.LabelEx2.Value = "設定の適用先"
        '
        'frgGrid
        '
        Me.frgGrid.AllCheckBox = Nothing
        Me.frgGrid.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgGrid.AllowEditing = False
        Me.frgGrid.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgGrid.ColumnInfo = "1,1,0,0,0,90,Columns:"
        Me.frgGrid.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.frgGrid.Group = Nothing
        Me.frgGrid.GuideText = Nothing
        Me.frgGrid.Location = New System.Drawing.Point(12, 514)
        Me.frgGrid.Name = "frgGrid"
        Me.frgGrid.Rows.Count = 1
        Me.frgGrid.Rows.DefaultSize = 18
        Me.frgGrid.Size = New System.Drawing.Size(992, 111)
        Me.frgGrid.StyleInfo = resources.GetString("frgGrid.StyleInfo")
        Me.frgGrid.TabIndex = 3
        Me.frgGrid.Value = Nothing
        '
        'btnPrevious
        '
        Me.btnPrevious.Assembly = ""
        Me.btnPrevious.CanCustomilze = True
        Me.btnPrevious.Group = Nothing
        Me.btnPrevious.GuideText = Nothing
        Me.btnPrevious.Location = New System.Drawing.Point(764, 646)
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
        Me.btnNext.Location = New System.Drawing.Point(843, 646)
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
        Me.btnClose.Location = New System.Drawing.Point(924, 646)
        Me.btnClose.Method = ""
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Parameter = ""
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "終了"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Value = Nothing
        '
        'btnCancel
        '
        Me.btnCancel.Assembly = ""
        Me.btnCancel.CanCustomilze = True
        Me.btnCancel.Group = Nothing
        Me.btnCancel.GuideText = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(30, 646)
        Me.btnCancel.Method = ""
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Parameter = ""
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Value = Nothing
        '
        'grpFormatKbn_2
        '
        Me.grpFormatKbn_2.Controls.Add(Me.frgDBList)
        Me.grpFormatKbn_2.Location = New System.Drawing.Point(755, 12)
        Me.grpFormatKbn_2.Name = "grpFormatKbn_2"
        Me.grpFormatKbn_2.Size = New System.Drawing.Size(249, 485)
        Me.grpFormatKbn_2.TabIndex = 2
        Me.grpFormatKbn_2.TabStop = False
        Me.grpFormatKbn_2.Text = "取込先項目名選択"
        '
        'frgDBList
        '
        Me.frgDBList.AllCheckBox = Nothing
        Me.frgDBList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgDBList.AutoGenerateColumns = False
        Me.frgDBList.ColumnInfo = resources.GetString("frgDBList.ColumnInfo")
        Me.frgDBList.Group = Nothing
        Me.frgDBList.GuideText = Nothing
        Me.frgDBList.Location = New System.Drawing.Point(9, 18)
        Me.frgDBList.Name = "frgDBList"
        Me.frgDBList.Rows.Count = 0
        Me.frgDBList.Rows.DefaultSize = 18
        Me.frgDBList.Rows.Fixed = 0
        Me.frgDBList.Size = New System.Drawing.Size(235, 461)
        Me.frgDBList.StyleInfo = resources.GetString("frgDBList.StyleInfo")
        Me.frgDBList.TabIndex = 2
        Me.frgDBList.Value = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.grpFormatKbn_1)
        Me.GroupBox2.Controls.Add(Me.chkCheckRepeat)
        Me.GroupBox2.Controls.Add(Me.chkCheckNotNull)
        Me.GroupBox2.Controls.Add(Me.chkHeaderBreak)
        Me.GroupBox2.Controls.Add(Me.cboTrimKbn)
        Me.GroupBox2.Controls.Add(Me.cboFormatKbn)
        Me.GroupBox2.Controls.Add(Me.LabelEx6)
        Me.GroupBox2.Controls.Add(Me.LabelEx5)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 373)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(601, 126)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "明細行設定項目"
        '
        'grpFormatKbn_1
        '
        Me.grpFormatKbn_1.Controls.Add(Me.optHdKbn_2)
        Me.grpFormatKbn_1.Controls.Add(Me.optHdKbn_1)
        Me.grpFormatKbn_1.Location = New System.Drawing.Point(238, 61)
        Me.grpFormatKbn_1.Name = "grpFormatKbn_1"
        Me.grpFormatKbn_1.Size = New System.Drawing.Size(234, 57)
        Me.grpFormatKbn_1.TabIndex = 6
        Me.grpFormatKbn_1.TabStop = False
        Me.grpFormatKbn_1.Text = "取込先項目名選択"
        '
        'optHdKbn_2
        '
        Me.optHdKbn_2.AutoSize = True
        Me.optHdKbn_2.CanCustomilze = True
        Me.optHdKbn_2.Group = Nothing
        Me.optHdKbn_2.GuideText = Nothing
        Me.optHdKbn_2.Location = New System.Drawing.Point(115, 24)
        Me.optHdKbn_2.Name = "optHdKbn_2"
        Me.optHdKbn_2.Size = New System.Drawing.Size(47, 16)
        Me.optHdKbn_2.TabIndex = 0
        Me.optHdKbn_2.TabStop = True
        Me.optHdKbn_2.Text = "明細"
        Me.optHdKbn_2.UseVisualStyleBackColor = True
        Me.optHdKbn_2.Value = False
        '
        'optHdKbn_1
        '
        Me.optHdKbn_1.AutoSize = True
        Me.optHdKbn_1.CanCustomilze = True
        Me.optHdKbn_1.Group = Nothing
        Me.optHdKbn_1.GuideText = Nothing
        Me.optHdKbn_1.Location = New System.Drawing.Point(35, 24)
        Me.optHdKbn_1.Name = "optHdKbn_1"
        Me.optHdKbn_1.Size = New System.Drawing.Size(49, 16)
        Me.optHdKbn_1.TabIndex = 0
        Me.optHdKbn_1.TabStop = True
        Me.optHdKbn_1.Text = "へッダ"
        Me.optHdKbn_1.UseVisualStyleBackColor = True
        Me.optHdKbn_1.Value = False
        '
        'chkCheckRepeat
        '
        Me.chkCheckRepeat.AutoSize = True
        Me.chkCheckRepeat.CanCustomilze = True
        Me.chkCheckRepeat.Group = Nothing
        Me.chkCheckRepeat.GuideText = Nothing
        Me.chkCheckRepeat.Location = New System.Drawing.Point(18, 98)
        Me.chkCheckRepeat.Name = "chkCheckRepeat"
        Me.chkCheckRepeat.Size = New System.Drawing.Size(98, 16)
        Me.chkCheckRepeat.TabIndex = 5
        Me.chkCheckRepeat.Text = "重複チェックする"
        Me.chkCheckRepeat.UseVisualStyleBackColor = True
        Me.chkCheckRepeat.Value = False
        '
        'chkCheckNotNull
        '
        Me.chkCheckNotNull.AutoSize = True
        Me.chkCheckNotNull.CanCustomilze = True
        Me.chkCheckNotNull.Group = Nothing
        Me.chkCheckNotNull.GuideText = Nothing
        Me.chkCheckNotNull.Location = New System.Drawing.Point(18, 76)
        Me.chkCheckNotNull.Name = "chkCheckNotNull"
        Me.chkCheckNotNull.Size = New System.Drawing.Size(98, 16)
        Me.chkCheckNotNull.TabIndex = 4
        Me.chkCheckNotNull.Text = "必須チェックする"
        Me.chkCheckNotNull.UseVisualStyleBackColor = True
        Me.chkCheckNotNull.Value = False
        '
        'chkHeaderBreak
        '
        Me.chkHeaderBreak.AutoSize = True
        Me.chkHeaderBreak.CanCustomilze = True
        Me.chkHeaderBreak.Group = Nothing
        Me.chkHeaderBreak.GuideText = Nothing
        Me.chkHeaderBreak.Location = New System.Drawing.Point(257, 23)
        Me.chkHeaderBreak.Name = "chkHeaderBreak"
        Me.chkHeaderBreak.Size = New System.Drawing.Size(111, 16)
        Me.chkHeaderBreak.TabIndex = 3
        Me.chkHeaderBreak.Text = "ブレイク項目にする"
        Me.chkHeaderBreak.UseVisualStyleBackColor = True
        Me.chkHeaderBreak.Value = False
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
        Me.GroupBox1.Controls.Add(Me.cboColumnSeqNo)
        Me.GroupBox1.Controls.Add(Me.txtItemFix)
        Me.GroupBox1.Controls.Add(Me.chkColumnSeqNo)
        Me.GroupBox1.Controls.Add(Me.chkItemFix)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(602, 307)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "取込データの編集"
        '
        'txtSetValue
        '
        Me.txtSetValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetValue.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSetValue.Location = New System.Drawing.Point(6, 183)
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
        Me.PictureBox1.Location = New System.Drawing.Point(238, 125)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'LabelEx3
        '
        Me.LabelEx3.Group = Nothing
        Me.LabelEx3.GuideText = Nothing
        Me.LabelEx3.Location = New System.Drawing.Point(405, 150)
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
        Me.LabelEx8.Location = New System.Drawing.Point(19, 157)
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
        Me.btnDel.Location = New System.Drawing.Point(519, 118)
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
        Me.btnAdd.Location = New System.Drawing.Point(438, 118)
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
        Me.txtSplitFrom.Location = New System.Drawing.Point(242, 89)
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
        Me.txtSplitTo.Location = New System.Drawing.Point(418, 89)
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
        Me.LabelEx4.Location = New System.Drawing.Point(524, 92)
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
        Me.lblSplitLen.Location = New System.Drawing.Point(346, 92)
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
        Me.lblSplitSrt.Location = New System.Drawing.Point(177, 92)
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
        Me.LabelEx1.Location = New System.Drawing.Point(36, 92)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(108, 12)
        Me.LabelEx1.TabIndex = 3
        Me.LabelEx1.Text = "取込データを切り出す"
        Me.LabelEx1.Value = "取込データを切り出す"
        '
        'cboColumnSeqNo
        '
        Me.cboColumnSeqNo.BackColor = System.Drawing.Color.White
        Me.cboColumnSeqNo.BgColor = System.Drawing.Color.White
        Me.cboColumnSeqNo.CanCustomilze = True
        Me.cboColumnSeqNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColumnSeqNo.FocusColor = System.Drawing.Color.LightBlue
        Me.cboColumnSeqNo.FormattingEnabled = True
        Me.cboColumnSeqNo.Group = Nothing
        Me.cboColumnSeqNo.GuideText = Nothing
        Me.cboColumnSeqNo.IsRequired = False
        Me.cboColumnSeqNo.KBN_NAME = Nothing
        Me.cboColumnSeqNo.Location = New System.Drawing.Point(170, 56)
        Me.cboColumnSeqNo.Name = "cboColumnSeqNo"
        Me.cboColumnSeqNo.Size = New System.Drawing.Size(197, 20)
        Me.cboColumnSeqNo.TabIndex = 3
        Me.cboColumnSeqNo.Value = ""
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
        Me.txtItemFix.Location = New System.Drawing.Point(170, 26)
        Me.txtItemFix.Name = "txtItemFix"
        Me.txtItemFix.Size = New System.Drawing.Size(419, 19)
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
        Me.chkColumnSeqNo.Size = New System.Drawing.Size(118, 16)
        Me.chkColumnSeqNo.TabIndex = 2
        Me.chkColumnSeqNo.Text = "取込データから選択"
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
        'Frm420107M05P01V01_F04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 689)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LabelEx7)
        Me.Controls.Add(Me.LabelEx2)
        Me.Controls.Add(Me.frgGrid)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.grpFormatKbn_2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "Frm420107M05P01V01_F04"
        Me.Text = "Form3"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrevious, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNext, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFormatKbn_2.ResumeLayout(False)
        CType(Me.frgDBList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpFormatKbn_1.ResumeLayout(False)
        Me.grpFormatKbn_1.PerformLayout()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents grpFormatKbn_2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnAdd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents txtSplitFrom As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSplitTo As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx4 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSplitLen As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSplitSrt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents cboColumnSeqNo As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents txtItemFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents chkColumnSeqNo As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkItemFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents grpFormatKbn_1 As System.Windows.Forms.GroupBox
    Friend WithEvents optHdKbn_2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents optHdKbn_1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents chkCheckRepeat As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkCheckNotNull As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents chkHeaderBreak As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents cboTrimKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents cboFormatKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents LabelEx6 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx5 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents frgDBList As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents frgGrid As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents LabelEx7 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnCancel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnClose As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnNext As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnPrevious As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents LabelEx2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Private WithEvents LabelEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelEx8 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtSetValue As System.Windows.Forms.TextBox
End Class
