Partial Class Frm420107M05P01V01_F05
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm420107M05P01V01_F05))
        Me.tabMain = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TabControlEx()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnDeleteType11 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.btnDeleteType1n = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.pnlType11 = New System.Windows.Forms.Panel()
        Me.grpDestYubinSbt = New System.Windows.Forms.GroupBox()
        Me.frgDestYubinSbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.grpDestHoreiSbt = New System.Windows.Forms.GroupBox()
        Me.frgDestHoreiSbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.grpDestMotoChakuSbt = New System.Windows.Forms.GroupBox()
        Me.frgDestMotoChakuSbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.grpDestComprintNo = New System.Windows.Forms.GroupBox()
        Me.frgDestComprintNo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.grpDestSecSbt = New System.Windows.Forms.GroupBox()
        Me.frgDestSecSbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.pnlType1n = New System.Windows.Forms.Panel()
        Me.btnClearType1n = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.LabelEx2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.cboDestYubinSbt_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.frgGrid_1n = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.cboDestYubinSbt_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.LabelEx3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.cboDestYubinSbt_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.LabelEx12 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblWeightUnit_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx9 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx4 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx15 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblWeightUnit_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx5 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblWeightUnit_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx6 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx7 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.cboDestSecSbt_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.LabelEx10 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.cboDestSecSbt_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.LabelEx11 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtDestComprintNo_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtDestComprintNo_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtDestComprintNo_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.cboDestSecSbt_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtCntLimit_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtCntLimit_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtCntLimit_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtWeightLimit_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.cboDestMotoChakuSbt_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtWeightLimit_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.cboDestMotoChakuSbt_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtWeightLimit_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.cboDestMotoChakuSbt_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.cboDestHoreiSbt_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.cboDestHoreiSbt_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.cboDestHoreiSbt_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.optType11 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.optType1n = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnDeleteKeishoChange = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.frgKeishoChange = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.cboSyohinMst = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.lblShohinUpdKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.cboSyukasakiUpdKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.cboGoirainushiUpdKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.cboTodokesakiUpdKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.lblSyukasakiUpdKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblGoirainushiUpdKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTodokesakiUpdKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btnDeleteTimeChange = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.frgTimeChange = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.btnDeleteSizeChange = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.frgSizeChange = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btnDeleteUserChange = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.frgUserChange = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.gpbTorikomiJoken = New System.Windows.Forms.GroupBox()
        Me.lblCndWeightUnit_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblCndWeightUnit_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblCndWeightUnit_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtCndWeightLimit_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber()
        Me.txtCndWeightLimit_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber()
        Me.txtCndWeightLimit_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber()
        Me.btnErrFileFullPath_3 = New System.Windows.Forms.Button()
        Me.btnErrFileFullPath_2 = New System.Windows.Forms.Button()
        Me.btnErrFileFullPath_1 = New System.Windows.Forms.Button()
        Me.txtErrFileFullPath_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtErrFileFullPath_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtErrFileFullPath_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx25 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx23 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx17 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.ImpExceptionSbt_3 = New System.Windows.Forms.Panel()
        Me.optImpExceptionSbt_U_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.optImpExceptionSbt_D_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.LabelEx24 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.ImpExceptionSbt_2 = New System.Windows.Forms.Panel()
        Me.optImpExceptionSbt_U_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.optImpExceptionSbt_D_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.LabelEx22 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.ImpExceptionSbt_1 = New System.Windows.Forms.Panel()
        Me.optImpExceptionSbt_U_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.optImpExceptionSbt_D_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.txtCndCntLimit_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtCndCntLimit_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtCndCntLimit_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.optJokenUsed = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.optJokenUnused = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.btnClose = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.btnOK = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.btnDelete = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.cdlFilterPath = New System.Windows.Forms.OpenFileDialog()
        Me.tabMain.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.btnDeleteType11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDeleteType1n, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlType11.SuspendLayout()
        Me.grpDestYubinSbt.SuspendLayout()
        CType(Me.frgDestYubinSbt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDestHoreiSbt.SuspendLayout()
        CType(Me.frgDestHoreiSbt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDestMotoChakuSbt.SuspendLayout()
        CType(Me.frgDestMotoChakuSbt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDestComprintNo.SuspendLayout()
        CType(Me.frgDestComprintNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDestSecSbt.SuspendLayout()
        CType(Me.frgDestSecSbt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlType1n.SuspendLayout()
        CType(Me.btnClearType1n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frgGrid_1n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWeightUnit_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWeightUnit_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWeightUnit_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCntLimit_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCntLimit_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCntLimit_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeightLimit_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeightLimit_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeightLimit_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.btnDeleteKeishoChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frgKeishoChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.lblShohinUpdKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.lblSyukasakiUpdKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGoirainushiUpdKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTodokesakiUpdKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.btnDeleteTimeChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frgTimeChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.btnDeleteSizeChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frgSizeChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.btnDeleteUserChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frgUserChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.gpbTorikomiJoken.SuspendLayout()
        CType(Me.lblCndWeightUnit_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCndWeightUnit_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCndWeightUnit_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCndWeightLimit_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCndWeightLimit_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCndWeightLimit_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtErrFileFullPath_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtErrFileFullPath_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtErrFileFullPath_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImpExceptionSbt_3.SuspendLayout()
        CType(Me.LabelEx24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImpExceptionSbt_2.SuspendLayout()
        CType(Me.LabelEx22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImpExceptionSbt_1.SuspendLayout()
        CType(Me.txtCndCntLimit_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCndCntLimit_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCndCntLimit_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.TabPage1)
        Me.tabMain.Controls.Add(Me.TabPage2)
        Me.tabMain.Controls.Add(Me.TabPage3)
        Me.tabMain.Group = Nothing
        Me.tabMain.GuideText = Nothing
        Me.tabMain.Location = New System.Drawing.Point(0, -1)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(1017, 633)
        Me.tabMain.TabIndex = 0
        Me.tabMain.Value = ""
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.btnDeleteType11)
        Me.TabPage1.Controls.Add(Me.btnDeleteType1n)
        Me.TabPage1.Controls.Add(Me.pnlType11)
        Me.TabPage1.Controls.Add(Me.pnlType1n)
        Me.TabPage1.Controls.Add(Me.optType11)
        Me.TabPage1.Controls.Add(Me.optType1n)
        Me.TabPage1.Controls.Add(Me.ShapeContainer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1009, 607)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "配送種類変換"
        '
        'btnDeleteType11
        '
        Me.btnDeleteType11.Assembly = ""
        Me.btnDeleteType11.CanCustomilze = True
        Me.btnDeleteType11.Group = Nothing
        Me.btnDeleteType11.GuideText = Nothing
        Me.btnDeleteType11.Location = New System.Drawing.Point(824, 297)
        Me.btnDeleteType11.Method = ""
        Me.btnDeleteType11.Name = "btnDeleteType11"
        Me.btnDeleteType11.Parameter = ""
        Me.btnDeleteType11.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteType11.TabIndex = 9
        Me.btnDeleteType11.Text = "削除"
        Me.btnDeleteType11.UseVisualStyleBackColor = True
        Me.btnDeleteType11.Value = Nothing
        '
        'btnDeleteType1n
        '
        Me.btnDeleteType1n.Assembly = ""
        Me.btnDeleteType1n.CanCustomilze = True
        Me.btnDeleteType1n.Group = Nothing
        Me.btnDeleteType1n.GuideText = Nothing
        Me.btnDeleteType1n.Location = New System.Drawing.Point(824, 14)
        Me.btnDeleteType1n.Method = ""
        Me.btnDeleteType1n.Name = "btnDeleteType1n"
        Me.btnDeleteType1n.Parameter = ""
        Me.btnDeleteType1n.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteType1n.TabIndex = 2
        Me.btnDeleteType1n.Text = "削除"
        Me.btnDeleteType1n.UseVisualStyleBackColor = True
        Me.btnDeleteType1n.Value = Nothing
        '
        'pnlType11
        '
        Me.pnlType11.Controls.Add(Me.grpDestYubinSbt)
        Me.pnlType11.Controls.Add(Me.grpDestHoreiSbt)
        Me.pnlType11.Controls.Add(Me.grpDestMotoChakuSbt)
        Me.pnlType11.Controls.Add(Me.grpDestComprintNo)
        Me.pnlType11.Controls.Add(Me.grpDestSecSbt)
        Me.pnlType11.Location = New System.Drawing.Point(8, 321)
        Me.pnlType11.Name = "pnlType11"
        Me.pnlType11.Size = New System.Drawing.Size(992, 277)
        Me.pnlType11.TabIndex = 10
        '
        'grpDestYubinSbt
        '
        Me.grpDestYubinSbt.Controls.Add(Me.frgDestYubinSbt)
        Me.grpDestYubinSbt.Location = New System.Drawing.Point(26, 13)
        Me.grpDestYubinSbt.Name = "grpDestYubinSbt"
        Me.grpDestYubinSbt.Size = New System.Drawing.Size(293, 100)
        Me.grpDestYubinSbt.TabIndex = 7
        Me.grpDestYubinSbt.TabStop = False
        Me.grpDestYubinSbt.Text = "郵便種別"
        '
        'frgDestYubinSbt
        '
        Me.frgDestYubinSbt.AllCheckBox = Nothing
        Me.frgDestYubinSbt.AllowAddNew = True
        Me.frgDestYubinSbt.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgDestYubinSbt.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgDestYubinSbt.AutoGenerateColumns = False
        Me.frgDestYubinSbt.ColumnInfo = resources.GetString("frgDestYubinSbt.ColumnInfo")
        Me.frgDestYubinSbt.Group = Nothing
        Me.frgDestYubinSbt.GuideText = Nothing
        Me.frgDestYubinSbt.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgDestYubinSbt.Location = New System.Drawing.Point(5, 28)
        Me.frgDestYubinSbt.Name = "frgDestYubinSbt"
        Me.frgDestYubinSbt.Rows.Count = 1
        Me.frgDestYubinSbt.Rows.DefaultSize = 18
        Me.frgDestYubinSbt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgDestYubinSbt.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgDestYubinSbt.Size = New System.Drawing.Size(283, 58)
        Me.frgDestYubinSbt.StyleInfo = resources.GetString("frgDestYubinSbt.StyleInfo")
        Me.frgDestYubinSbt.TabIndex = 0
        Me.frgDestYubinSbt.Value = Nothing
        '
        'grpDestHoreiSbt
        '
        Me.grpDestHoreiSbt.Controls.Add(Me.frgDestHoreiSbt)
        Me.grpDestHoreiSbt.Location = New System.Drawing.Point(338, 13)
        Me.grpDestHoreiSbt.Name = "grpDestHoreiSbt"
        Me.grpDestHoreiSbt.Size = New System.Drawing.Size(293, 100)
        Me.grpDestHoreiSbt.TabIndex = 7
        Me.grpDestHoreiSbt.TabStop = False
        Me.grpDestHoreiSbt.Text = "保冷種別"
        '
        'frgDestHoreiSbt
        '
        Me.frgDestHoreiSbt.AllCheckBox = Nothing
        Me.frgDestHoreiSbt.AllowAddNew = True
        Me.frgDestHoreiSbt.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgDestHoreiSbt.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgDestHoreiSbt.AutoGenerateColumns = False
        Me.frgDestHoreiSbt.ColumnInfo = resources.GetString("frgDestHoreiSbt.ColumnInfo")
        Me.frgDestHoreiSbt.Group = Nothing
        Me.frgDestHoreiSbt.GuideText = Nothing
        Me.frgDestHoreiSbt.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgDestHoreiSbt.Location = New System.Drawing.Point(5, 28)
        Me.frgDestHoreiSbt.Name = "frgDestHoreiSbt"
        Me.frgDestHoreiSbt.Rows.Count = 1
        Me.frgDestHoreiSbt.Rows.DefaultSize = 18
        Me.frgDestHoreiSbt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgDestHoreiSbt.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgDestHoreiSbt.Size = New System.Drawing.Size(283, 58)
        Me.frgDestHoreiSbt.StyleInfo = resources.GetString("frgDestHoreiSbt.StyleInfo")
        Me.frgDestHoreiSbt.TabIndex = 1
        Me.frgDestHoreiSbt.Value = Nothing
        '
        'grpDestMotoChakuSbt
        '
        Me.grpDestMotoChakuSbt.Controls.Add(Me.frgDestMotoChakuSbt)
        Me.grpDestMotoChakuSbt.Location = New System.Drawing.Point(655, 13)
        Me.grpDestMotoChakuSbt.Name = "grpDestMotoChakuSbt"
        Me.grpDestMotoChakuSbt.Size = New System.Drawing.Size(293, 100)
        Me.grpDestMotoChakuSbt.TabIndex = 7
        Me.grpDestMotoChakuSbt.TabStop = False
        Me.grpDestMotoChakuSbt.Text = "元/着払/代引"
        '
        'frgDestMotoChakuSbt
        '
        Me.frgDestMotoChakuSbt.AllCheckBox = Nothing
        Me.frgDestMotoChakuSbt.AllowAddNew = True
        Me.frgDestMotoChakuSbt.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgDestMotoChakuSbt.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgDestMotoChakuSbt.AutoGenerateColumns = False
        Me.frgDestMotoChakuSbt.ColumnInfo = resources.GetString("frgDestMotoChakuSbt.ColumnInfo")
        Me.frgDestMotoChakuSbt.Group = Nothing
        Me.frgDestMotoChakuSbt.GuideText = Nothing
        Me.frgDestMotoChakuSbt.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgDestMotoChakuSbt.Location = New System.Drawing.Point(5, 28)
        Me.frgDestMotoChakuSbt.Name = "frgDestMotoChakuSbt"
        Me.frgDestMotoChakuSbt.Rows.Count = 1
        Me.frgDestMotoChakuSbt.Rows.DefaultSize = 18
        Me.frgDestMotoChakuSbt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgDestMotoChakuSbt.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgDestMotoChakuSbt.Size = New System.Drawing.Size(283, 58)
        Me.frgDestMotoChakuSbt.StyleInfo = resources.GetString("frgDestMotoChakuSbt.StyleInfo")
        Me.frgDestMotoChakuSbt.TabIndex = 2
        Me.frgDestMotoChakuSbt.Value = Nothing
        '
        'grpDestComprintNo
        '
        Me.grpDestComprintNo.Controls.Add(Me.frgDestComprintNo)
        Me.grpDestComprintNo.Location = New System.Drawing.Point(343, 140)
        Me.grpDestComprintNo.Name = "grpDestComprintNo"
        Me.grpDestComprintNo.Size = New System.Drawing.Size(293, 100)
        Me.grpDestComprintNo.TabIndex = 7
        Me.grpDestComprintNo.TabStop = False
        Me.grpDestComprintNo.Text = "送状種別"
        '
        'frgDestComprintNo
        '
        Me.frgDestComprintNo.AllCheckBox = Nothing
        Me.frgDestComprintNo.AllowAddNew = True
        Me.frgDestComprintNo.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgDestComprintNo.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgDestComprintNo.AutoGenerateColumns = False
        Me.frgDestComprintNo.ColumnInfo = resources.GetString("frgDestComprintNo.ColumnInfo")
        Me.frgDestComprintNo.Group = Nothing
        Me.frgDestComprintNo.GuideText = Nothing
        Me.frgDestComprintNo.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgDestComprintNo.Location = New System.Drawing.Point(5, 29)
        Me.frgDestComprintNo.Name = "frgDestComprintNo"
        Me.frgDestComprintNo.Rows.Count = 1
        Me.frgDestComprintNo.Rows.DefaultSize = 18
        Me.frgDestComprintNo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgDestComprintNo.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgDestComprintNo.Size = New System.Drawing.Size(283, 59)
        Me.frgDestComprintNo.StyleInfo = resources.GetString("frgDestComprintNo.StyleInfo")
        Me.frgDestComprintNo.TabIndex = 5
        Me.frgDestComprintNo.Value = Nothing
        '
        'grpDestSecSbt
        '
        Me.grpDestSecSbt.Controls.Add(Me.frgDestSecSbt)
        Me.grpDestSecSbt.Location = New System.Drawing.Point(26, 140)
        Me.grpDestSecSbt.Name = "grpDestSecSbt"
        Me.grpDestSecSbt.Size = New System.Drawing.Size(293, 100)
        Me.grpDestSecSbt.TabIndex = 7
        Me.grpDestSecSbt.TabStop = False
        Me.grpDestSecSbt.Text = "書留/セキュリティ"
        '
        'frgDestSecSbt
        '
        Me.frgDestSecSbt.AllCheckBox = Nothing
        Me.frgDestSecSbt.AllowAddNew = True
        Me.frgDestSecSbt.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgDestSecSbt.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgDestSecSbt.AutoGenerateColumns = False
        Me.frgDestSecSbt.ColumnInfo = resources.GetString("frgDestSecSbt.ColumnInfo")
        Me.frgDestSecSbt.Group = Nothing
        Me.frgDestSecSbt.GuideText = Nothing
        Me.frgDestSecSbt.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgDestSecSbt.Location = New System.Drawing.Point(5, 29)
        Me.frgDestSecSbt.Name = "frgDestSecSbt"
        Me.frgDestSecSbt.Rows.Count = 1
        Me.frgDestSecSbt.Rows.DefaultSize = 18
        Me.frgDestSecSbt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgDestSecSbt.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgDestSecSbt.Size = New System.Drawing.Size(283, 59)
        Me.frgDestSecSbt.StyleInfo = resources.GetString("frgDestSecSbt.StyleInfo")
        Me.frgDestSecSbt.TabIndex = 4
        Me.frgDestSecSbt.Value = Nothing
        '
        'pnlType1n
        '
        Me.pnlType1n.Controls.Add(Me.frgGrid_1n)
        Me.pnlType1n.Controls.Add(Me.btnClearType1n)
        Me.pnlType1n.Controls.Add(Me.LabelEx2)
        Me.pnlType1n.Controls.Add(Me.cboDestYubinSbt_1)
        Me.pnlType1n.Controls.Add(Me.cboDestYubinSbt_2)
        Me.pnlType1n.Controls.Add(Me.LabelEx3)
        Me.pnlType1n.Controls.Add(Me.cboDestYubinSbt_3)
        Me.pnlType1n.Controls.Add(Me.LabelEx12)
        Me.pnlType1n.Controls.Add(Me.lblWeightUnit_1)
        Me.pnlType1n.Controls.Add(Me.LabelEx9)
        Me.pnlType1n.Controls.Add(Me.LabelEx4)
        Me.pnlType1n.Controls.Add(Me.LabelEx15)
        Me.pnlType1n.Controls.Add(Me.lblWeightUnit_2)
        Me.pnlType1n.Controls.Add(Me.LabelEx5)
        Me.pnlType1n.Controls.Add(Me.lblWeightUnit_3)
        Me.pnlType1n.Controls.Add(Me.LabelEx6)
        Me.pnlType1n.Controls.Add(Me.LabelEx7)
        Me.pnlType1n.Controls.Add(Me.cboDestSecSbt_3)
        Me.pnlType1n.Controls.Add(Me.LabelEx10)
        Me.pnlType1n.Controls.Add(Me.cboDestSecSbt_2)
        Me.pnlType1n.Controls.Add(Me.LabelEx11)
        Me.pnlType1n.Controls.Add(Me.txtDestComprintNo_2)
        Me.pnlType1n.Controls.Add(Me.txtDestComprintNo_3)
        Me.pnlType1n.Controls.Add(Me.txtDestComprintNo_1)
        Me.pnlType1n.Controls.Add(Me.cboDestSecSbt_1)
        Me.pnlType1n.Controls.Add(Me.txtCntLimit_1)
        Me.pnlType1n.Controls.Add(Me.txtCntLimit_2)
        Me.pnlType1n.Controls.Add(Me.txtCntLimit_3)
        Me.pnlType1n.Controls.Add(Me.txtWeightLimit_1)
        Me.pnlType1n.Controls.Add(Me.cboDestMotoChakuSbt_3)
        Me.pnlType1n.Controls.Add(Me.txtWeightLimit_2)
        Me.pnlType1n.Controls.Add(Me.cboDestMotoChakuSbt_2)
        Me.pnlType1n.Controls.Add(Me.txtWeightLimit_3)
        Me.pnlType1n.Controls.Add(Me.cboDestMotoChakuSbt_1)
        Me.pnlType1n.Controls.Add(Me.cboDestHoreiSbt_3)
        Me.pnlType1n.Controls.Add(Me.cboDestHoreiSbt_2)
        Me.pnlType1n.Controls.Add(Me.cboDestHoreiSbt_1)
        Me.pnlType1n.Location = New System.Drawing.Point(8, 36)
        Me.pnlType1n.Name = "pnlType1n"
        Me.pnlType1n.Size = New System.Drawing.Size(992, 240)
        Me.pnlType1n.TabIndex = 3
        '
        'btnClearType1n
        '
        Me.btnClearType1n.Assembly = ""
        Me.btnClearType1n.CanCustomilze = True
        Me.btnClearType1n.Group = Nothing
        Me.btnClearType1n.GuideText = Nothing
        Me.btnClearType1n.Location = New System.Drawing.Point(816, 96)
        Me.btnClearType1n.Method = ""
        Me.btnClearType1n.Name = "btnClearType1n"
        Me.btnClearType1n.Parameter = ""
        Me.btnClearType1n.Size = New System.Drawing.Size(75, 23)
        Me.btnClearType1n.TabIndex = 3
        Me.btnClearType1n.Text = "クリア"
        Me.btnClearType1n.UseVisualStyleBackColor = True
        Me.btnClearType1n.Value = Nothing
        Me.btnClearType1n.Visible = False
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Group = Nothing
        Me.LabelEx2.GuideText = Nothing
        Me.LabelEx2.Location = New System.Drawing.Point(21, 101)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(243, 12)
        Me.LabelEx2.TabIndex = 0
        Me.LabelEx2.Text = "上記設定が適用されなかった場合に設定する条件"
        Me.LabelEx2.Value = "上記設定が適用されなかった場合に設定する条件"
        Me.LabelEx2.Visible = False
        '
        'cboDestYubinSbt_1
        '
        Me.cboDestYubinSbt_1.BackColor = System.Drawing.Color.White
        Me.cboDestYubinSbt_1.BgColor = System.Drawing.Color.White
        Me.cboDestYubinSbt_1.CanCustomilze = True
        Me.cboDestYubinSbt_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestYubinSbt_1.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDestYubinSbt_1.FormattingEnabled = True
        Me.cboDestYubinSbt_1.Group = Nothing
        Me.cboDestYubinSbt_1.GuideText = Nothing
        Me.cboDestYubinSbt_1.IsRequired = False
        Me.cboDestYubinSbt_1.KBN_NAME = "郵便種別"
        Me.cboDestYubinSbt_1.Location = New System.Drawing.Point(228, 146)
        Me.cboDestYubinSbt_1.Name = "cboDestYubinSbt_1"
        Me.cboDestYubinSbt_1.Size = New System.Drawing.Size(124, 20)
        Me.cboDestYubinSbt_1.TabIndex = 5
        Me.cboDestYubinSbt_1.Value = ""
        Me.cboDestYubinSbt_1.Visible = False
        '
        'frgGrid_1n
        '
        Me.frgGrid_1n.AllCheckBox = Nothing
        Me.frgGrid_1n.AllowAddNew = True
        Me.frgGrid_1n.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgGrid_1n.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgGrid_1n.AutoGenerateColumns = False
        Me.frgGrid_1n.ColumnInfo = resources.GetString("frgGrid_1n.ColumnInfo")
        Me.frgGrid_1n.Group = Nothing
        Me.frgGrid_1n.GuideText = Nothing
        Me.frgGrid_1n.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgGrid_1n.Location = New System.Drawing.Point(100, 8)
        Me.frgGrid_1n.Name = "frgGrid_1n"
        Me.frgGrid_1n.Rows.Count = 1
        Me.frgGrid_1n.Rows.DefaultSize = 18
        Me.frgGrid_1n.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgGrid_1n.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgGrid_1n.Size = New System.Drawing.Size(791, 229)
        Me.frgGrid_1n.StyleInfo = resources.GetString("frgGrid_1n.StyleInfo")
        Me.frgGrid_1n.TabIndex = 2
        Me.frgGrid_1n.Value = Nothing
        '
        'cboDestYubinSbt_2
        '
        Me.cboDestYubinSbt_2.BackColor = System.Drawing.Color.White
        Me.cboDestYubinSbt_2.BgColor = System.Drawing.Color.White
        Me.cboDestYubinSbt_2.CanCustomilze = True
        Me.cboDestYubinSbt_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestYubinSbt_2.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDestYubinSbt_2.FormattingEnabled = True
        Me.cboDestYubinSbt_2.Group = Nothing
        Me.cboDestYubinSbt_2.GuideText = Nothing
        Me.cboDestYubinSbt_2.IsRequired = False
        Me.cboDestYubinSbt_2.KBN_NAME = "郵便種別"
        Me.cboDestYubinSbt_2.Location = New System.Drawing.Point(228, 171)
        Me.cboDestYubinSbt_2.Name = "cboDestYubinSbt_2"
        Me.cboDestYubinSbt_2.Size = New System.Drawing.Size(124, 20)
        Me.cboDestYubinSbt_2.TabIndex = 14
        Me.cboDestYubinSbt_2.Value = ""
        Me.cboDestYubinSbt_2.Visible = False
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Group = Nothing
        Me.LabelEx3.GuideText = Nothing
        Me.LabelEx3.Location = New System.Drawing.Point(36, 128)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx3.TabIndex = 2
        Me.LabelEx3.Text = "個数"
        Me.LabelEx3.Value = "個数"
        Me.LabelEx3.Visible = False
        '
        'cboDestYubinSbt_3
        '
        Me.cboDestYubinSbt_3.BackColor = System.Drawing.Color.White
        Me.cboDestYubinSbt_3.BgColor = System.Drawing.Color.White
        Me.cboDestYubinSbt_3.CanCustomilze = True
        Me.cboDestYubinSbt_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestYubinSbt_3.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDestYubinSbt_3.FormattingEnabled = True
        Me.cboDestYubinSbt_3.Group = Nothing
        Me.cboDestYubinSbt_3.GuideText = Nothing
        Me.cboDestYubinSbt_3.IsRequired = False
        Me.cboDestYubinSbt_3.KBN_NAME = "郵便種別"
        Me.cboDestYubinSbt_3.Location = New System.Drawing.Point(228, 196)
        Me.cboDestYubinSbt_3.Name = "cboDestYubinSbt_3"
        Me.cboDestYubinSbt_3.Size = New System.Drawing.Size(124, 20)
        Me.cboDestYubinSbt_3.TabIndex = 23
        Me.cboDestYubinSbt_3.Value = ""
        Me.cboDestYubinSbt_3.Visible = False
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.Group = Nothing
        Me.LabelEx12.GuideText = Nothing
        Me.LabelEx12.Location = New System.Drawing.Point(83, 149)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(55, 12)
        Me.LabelEx12.TabIndex = 2
        Me.LabelEx12.Text = "個までかつ"
        Me.LabelEx12.Value = "個までかつ"
        Me.LabelEx12.Visible = False
        '
        'lblWeightUnit_1
        '
        Me.lblWeightUnit_1.AutoSize = True
        Me.lblWeightUnit_1.Group = Nothing
        Me.lblWeightUnit_1.GuideText = Nothing
        Me.lblWeightUnit_1.Location = New System.Drawing.Point(199, 149)
        Me.lblWeightUnit_1.Name = "lblWeightUnit_1"
        Me.lblWeightUnit_1.Size = New System.Drawing.Size(21, 12)
        Me.lblWeightUnit_1.TabIndex = 2
        Me.lblWeightUnit_1.Text = "Ｋｇ"
        Me.lblWeightUnit_1.Value = "Ｋｇ"
        Me.lblWeightUnit_1.Visible = False
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.Group = Nothing
        Me.LabelEx9.GuideText = Nothing
        Me.LabelEx9.Location = New System.Drawing.Point(83, 174)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(55, 12)
        Me.LabelEx9.TabIndex = 2
        Me.LabelEx9.Text = "個までかつ"
        Me.LabelEx9.Value = "個までかつ"
        Me.LabelEx9.Visible = False
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Group = Nothing
        Me.LabelEx4.GuideText = Nothing
        Me.LabelEx4.Location = New System.Drawing.Point(149, 128)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx4.TabIndex = 2
        Me.LabelEx4.Text = "重量"
        Me.LabelEx4.Value = "重量"
        Me.LabelEx4.Visible = False
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.Group = Nothing
        Me.LabelEx15.GuideText = Nothing
        Me.LabelEx15.Location = New System.Drawing.Point(83, 199)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(55, 12)
        Me.LabelEx15.TabIndex = 2
        Me.LabelEx15.Text = "個までかつ"
        Me.LabelEx15.Value = "個までかつ"
        Me.LabelEx15.Visible = False
        '
        'lblWeightUnit_2
        '
        Me.lblWeightUnit_2.AutoSize = True
        Me.lblWeightUnit_2.Group = Nothing
        Me.lblWeightUnit_2.GuideText = Nothing
        Me.lblWeightUnit_2.Location = New System.Drawing.Point(199, 174)
        Me.lblWeightUnit_2.Name = "lblWeightUnit_2"
        Me.lblWeightUnit_2.Size = New System.Drawing.Size(21, 12)
        Me.lblWeightUnit_2.TabIndex = 2
        Me.lblWeightUnit_2.Text = "Ｋｇ"
        Me.lblWeightUnit_2.Value = "Ｋｇ"
        Me.lblWeightUnit_2.Visible = False
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Group = Nothing
        Me.LabelEx5.GuideText = Nothing
        Me.LabelEx5.Location = New System.Drawing.Point(226, 128)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(53, 12)
        Me.LabelEx5.TabIndex = 2
        Me.LabelEx5.Text = "郵便種別"
        Me.LabelEx5.Value = "郵便種別"
        Me.LabelEx5.Visible = False
        '
        'lblWeightUnit_3
        '
        Me.lblWeightUnit_3.AutoSize = True
        Me.lblWeightUnit_3.Group = Nothing
        Me.lblWeightUnit_3.GuideText = Nothing
        Me.lblWeightUnit_3.Location = New System.Drawing.Point(199, 199)
        Me.lblWeightUnit_3.Name = "lblWeightUnit_3"
        Me.lblWeightUnit_3.Size = New System.Drawing.Size(21, 12)
        Me.lblWeightUnit_3.TabIndex = 2
        Me.lblWeightUnit_3.Text = "Ｋｇ"
        Me.lblWeightUnit_3.Value = "Ｋｇ"
        Me.lblWeightUnit_3.Visible = False
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.Group = Nothing
        Me.LabelEx6.GuideText = Nothing
        Me.LabelEx6.Location = New System.Drawing.Point(372, 128)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(53, 12)
        Me.LabelEx6.TabIndex = 2
        Me.LabelEx6.Text = "保冷種別"
        Me.LabelEx6.Value = "保冷種別"
        Me.LabelEx6.Visible = False
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.Group = Nothing
        Me.LabelEx7.GuideText = Nothing
        Me.LabelEx7.Location = New System.Drawing.Point(465, 128)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(77, 12)
        Me.LabelEx7.TabIndex = 2
        Me.LabelEx7.Text = "元/着払/代引"
        Me.LabelEx7.Value = "元/着払/代引"
        Me.LabelEx7.Visible = False
        '
        'cboDestSecSbt_3
        '
        Me.cboDestSecSbt_3.BackColor = System.Drawing.Color.White
        Me.cboDestSecSbt_3.BgColor = System.Drawing.Color.White
        Me.cboDestSecSbt_3.CanCustomilze = True
        Me.cboDestSecSbt_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestSecSbt_3.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDestSecSbt_3.FormattingEnabled = True
        Me.cboDestSecSbt_3.Group = Nothing
        Me.cboDestSecSbt_3.GuideText = Nothing
        Me.cboDestSecSbt_3.IsRequired = False
        Me.cboDestSecSbt_3.KBN_NAME = "書留／セキュリティ／特定記録種別"
        Me.cboDestSecSbt_3.Location = New System.Drawing.Point(572, 195)
        Me.cboDestSecSbt_3.Name = "cboDestSecSbt_3"
        Me.cboDestSecSbt_3.Size = New System.Drawing.Size(91, 20)
        Me.cboDestSecSbt_3.TabIndex = 27
        Me.cboDestSecSbt_3.Value = ""
        Me.cboDestSecSbt_3.Visible = False
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.Group = Nothing
        Me.LabelEx10.GuideText = Nothing
        Me.LabelEx10.Location = New System.Drawing.Point(570, 128)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(86, 12)
        Me.LabelEx10.TabIndex = 2
        Me.LabelEx10.Text = "書留/セキュリティ"
        Me.LabelEx10.Value = "書留/セキュリティ"
        Me.LabelEx10.Visible = False
        '
        'cboDestSecSbt_2
        '
        Me.cboDestSecSbt_2.BackColor = System.Drawing.Color.White
        Me.cboDestSecSbt_2.BgColor = System.Drawing.Color.White
        Me.cboDestSecSbt_2.CanCustomilze = True
        Me.cboDestSecSbt_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestSecSbt_2.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDestSecSbt_2.FormattingEnabled = True
        Me.cboDestSecSbt_2.Group = Nothing
        Me.cboDestSecSbt_2.GuideText = Nothing
        Me.cboDestSecSbt_2.IsRequired = False
        Me.cboDestSecSbt_2.KBN_NAME = "書留／セキュリティ／特定記録種別"
        Me.cboDestSecSbt_2.Location = New System.Drawing.Point(572, 170)
        Me.cboDestSecSbt_2.Name = "cboDestSecSbt_2"
        Me.cboDestSecSbt_2.Size = New System.Drawing.Size(91, 20)
        Me.cboDestSecSbt_2.TabIndex = 18
        Me.cboDestSecSbt_2.Value = ""
        Me.cboDestSecSbt_2.Visible = False
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.Group = Nothing
        Me.LabelEx11.GuideText = Nothing
        Me.LabelEx11.Location = New System.Drawing.Point(683, 128)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(61, 12)
        Me.LabelEx11.TabIndex = 2
        Me.LabelEx11.Text = "送り状種別"
        Me.LabelEx11.Value = "送り状種別"
        Me.LabelEx11.Visible = False
        '
        'txtDestComprintNo_2
        '
        Me.txtDestComprintNo_2.BackColor = System.Drawing.Color.White
        Me.txtDestComprintNo_2.BgColor = System.Drawing.Color.White
        Me.txtDestComprintNo_2.CanCustomilze = True
        Me.txtDestComprintNo_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtDestComprintNo_2.DropDownWidth = 295
        Me.txtDestComprintNo_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDestComprintNo_2.FormattingEnabled = True
        Me.txtDestComprintNo_2.Group = Nothing
        Me.txtDestComprintNo_2.GuideText = Nothing
        Me.txtDestComprintNo_2.IsRequired = False
        Me.txtDestComprintNo_2.KBN_NAME = "書留／セキュリティ／特定記録種別"
        Me.txtDestComprintNo_2.Location = New System.Drawing.Point(684, 170)
        Me.txtDestComprintNo_2.Name = "txtDestComprintNo_2"
        Me.txtDestComprintNo_2.Size = New System.Drawing.Size(152, 20)
        Me.txtDestComprintNo_2.TabIndex = 19
        Me.txtDestComprintNo_2.Value = ""
        Me.txtDestComprintNo_2.Visible = False
        '
        'txtDestComprintNo_3
        '
        Me.txtDestComprintNo_3.BackColor = System.Drawing.Color.White
        Me.txtDestComprintNo_3.BgColor = System.Drawing.Color.White
        Me.txtDestComprintNo_3.CanCustomilze = True
        Me.txtDestComprintNo_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtDestComprintNo_3.DropDownWidth = 295
        Me.txtDestComprintNo_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDestComprintNo_3.FormattingEnabled = True
        Me.txtDestComprintNo_3.Group = Nothing
        Me.txtDestComprintNo_3.GuideText = Nothing
        Me.txtDestComprintNo_3.IsRequired = False
        Me.txtDestComprintNo_3.KBN_NAME = "書留／セキュリティ／特定記録種別"
        Me.txtDestComprintNo_3.Location = New System.Drawing.Point(684, 195)
        Me.txtDestComprintNo_3.Name = "txtDestComprintNo_3"
        Me.txtDestComprintNo_3.Size = New System.Drawing.Size(152, 20)
        Me.txtDestComprintNo_3.TabIndex = 28
        Me.txtDestComprintNo_3.Value = ""
        Me.txtDestComprintNo_3.Visible = False
        '
        'txtDestComprintNo_1
        '
        Me.txtDestComprintNo_1.BackColor = System.Drawing.Color.White
        Me.txtDestComprintNo_1.BgColor = System.Drawing.Color.White
        Me.txtDestComprintNo_1.CanCustomilze = True
        Me.txtDestComprintNo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtDestComprintNo_1.DropDownWidth = 295
        Me.txtDestComprintNo_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtDestComprintNo_1.FormattingEnabled = True
        Me.txtDestComprintNo_1.Group = Nothing
        Me.txtDestComprintNo_1.GuideText = Nothing
        Me.txtDestComprintNo_1.IsRequired = False
        Me.txtDestComprintNo_1.KBN_NAME = "書留／セキュリティ／特定記録種別"
        Me.txtDestComprintNo_1.Location = New System.Drawing.Point(684, 145)
        Me.txtDestComprintNo_1.Name = "txtDestComprintNo_1"
        Me.txtDestComprintNo_1.Size = New System.Drawing.Size(152, 20)
        Me.txtDestComprintNo_1.TabIndex = 10
        Me.txtDestComprintNo_1.Value = ""
        Me.txtDestComprintNo_1.Visible = False
        '
        'cboDestSecSbt_1
        '
        Me.cboDestSecSbt_1.BackColor = System.Drawing.Color.White
        Me.cboDestSecSbt_1.BgColor = System.Drawing.Color.White
        Me.cboDestSecSbt_1.CanCustomilze = True
        Me.cboDestSecSbt_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestSecSbt_1.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDestSecSbt_1.FormattingEnabled = True
        Me.cboDestSecSbt_1.Group = Nothing
        Me.cboDestSecSbt_1.GuideText = Nothing
        Me.cboDestSecSbt_1.IsRequired = False
        Me.cboDestSecSbt_1.KBN_NAME = "書留／セキュリティ／特定記録種別"
        Me.cboDestSecSbt_1.Location = New System.Drawing.Point(572, 145)
        Me.cboDestSecSbt_1.Name = "cboDestSecSbt_1"
        Me.cboDestSecSbt_1.Size = New System.Drawing.Size(91, 20)
        Me.cboDestSecSbt_1.TabIndex = 9
        Me.cboDestSecSbt_1.Value = ""
        Me.cboDestSecSbt_1.Visible = False
        '
        'txtCntLimit_1
        '
        Me.txtCntLimit_1.AllowSpace = False
        Me.txtCntLimit_1.BackColor = System.Drawing.Color.White
        Me.txtCntLimit_1.BgColor = System.Drawing.Color.White
        Me.txtCntLimit_1.CanCustomilze = True
        Me.txtCntLimit_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCntLimit_1.Format = Nothing
        Me.txtCntLimit_1.Group = Nothing
        Me.txtCntLimit_1.GuideText = Nothing
        Me.txtCntLimit_1.HighLightText = True
        Me.txtCntLimit_1.IsRequired = False
        Me.txtCntLimit_1.LinkLabelControl = Nothing
        Me.txtCntLimit_1.Location = New System.Drawing.Point(38, 146)
        Me.txtCntLimit_1.MaxLength = 3
        Me.txtCntLimit_1.Name = "txtCntLimit_1"
        Me.txtCntLimit_1.Size = New System.Drawing.Size(43, 19)
        Me.txtCntLimit_1.TabIndex = 3
        Me.txtCntLimit_1.Tag = "9"
        Me.txtCntLimit_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCntLimit_1.Value = ""
        Me.txtCntLimit_1.Visible = False
        '
        'txtCntLimit_2
        '
        Me.txtCntLimit_2.AllowSpace = False
        Me.txtCntLimit_2.BackColor = System.Drawing.Color.White
        Me.txtCntLimit_2.BgColor = System.Drawing.Color.White
        Me.txtCntLimit_2.CanCustomilze = True
        Me.txtCntLimit_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCntLimit_2.Format = Nothing
        Me.txtCntLimit_2.Group = Nothing
        Me.txtCntLimit_2.GuideText = Nothing
        Me.txtCntLimit_2.HighLightText = True
        Me.txtCntLimit_2.IsRequired = False
        Me.txtCntLimit_2.LinkLabelControl = Nothing
        Me.txtCntLimit_2.Location = New System.Drawing.Point(38, 171)
        Me.txtCntLimit_2.MaxLength = 3
        Me.txtCntLimit_2.Name = "txtCntLimit_2"
        Me.txtCntLimit_2.Size = New System.Drawing.Size(43, 19)
        Me.txtCntLimit_2.TabIndex = 12
        Me.txtCntLimit_2.Tag = "9"
        Me.txtCntLimit_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCntLimit_2.Value = ""
        Me.txtCntLimit_2.Visible = False
        '
        'txtCntLimit_3
        '
        Me.txtCntLimit_3.AllowSpace = False
        Me.txtCntLimit_3.BackColor = System.Drawing.Color.White
        Me.txtCntLimit_3.BgColor = System.Drawing.Color.White
        Me.txtCntLimit_3.CanCustomilze = True
        Me.txtCntLimit_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCntLimit_3.Format = Nothing
        Me.txtCntLimit_3.Group = Nothing
        Me.txtCntLimit_3.GuideText = Nothing
        Me.txtCntLimit_3.HighLightText = True
        Me.txtCntLimit_3.IsRequired = False
        Me.txtCntLimit_3.LinkLabelControl = Nothing
        Me.txtCntLimit_3.Location = New System.Drawing.Point(38, 196)
        Me.txtCntLimit_3.MaxLength = 3
        Me.txtCntLimit_3.Name = "txtCntLimit_3"
        Me.txtCntLimit_3.Size = New System.Drawing.Size(43, 19)
        Me.txtCntLimit_3.TabIndex = 21
        Me.txtCntLimit_3.Tag = "9"
        Me.txtCntLimit_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCntLimit_3.Value = ""
        Me.txtCntLimit_3.Visible = False
        '
        'txtWeightLimit_1
        '
        Me.txtWeightLimit_1.AllowSpace = False
        Me.txtWeightLimit_1.BackColor = System.Drawing.Color.White
        Me.txtWeightLimit_1.BgColor = System.Drawing.Color.White
        Me.txtWeightLimit_1.CanCustomilze = True
        Me.txtWeightLimit_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtWeightLimit_1.Format = Nothing
        Me.txtWeightLimit_1.Group = Nothing
        Me.txtWeightLimit_1.GuideText = Nothing
        Me.txtWeightLimit_1.HighLightText = True
        Me.txtWeightLimit_1.IsRequired = False
        Me.txtWeightLimit_1.LinkLabelControl = Nothing
        Me.txtWeightLimit_1.Location = New System.Drawing.Point(151, 146)
        Me.txtWeightLimit_1.MaxLength = 3
        Me.txtWeightLimit_1.Name = "txtWeightLimit_1"
        Me.txtWeightLimit_1.Size = New System.Drawing.Size(42, 19)
        Me.txtWeightLimit_1.TabIndex = 4
        Me.txtWeightLimit_1.Tag = "9"
        Me.txtWeightLimit_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtWeightLimit_1.Value = ""
        Me.txtWeightLimit_1.Visible = False
        '
        'cboDestMotoChakuSbt_3
        '
        Me.cboDestMotoChakuSbt_3.BackColor = System.Drawing.Color.White
        Me.cboDestMotoChakuSbt_3.BgColor = System.Drawing.Color.White
        Me.cboDestMotoChakuSbt_3.CanCustomilze = True
        Me.cboDestMotoChakuSbt_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestMotoChakuSbt_3.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDestMotoChakuSbt_3.FormattingEnabled = True
        Me.cboDestMotoChakuSbt_3.Group = Nothing
        Me.cboDestMotoChakuSbt_3.GuideText = Nothing
        Me.cboDestMotoChakuSbt_3.IsRequired = False
        Me.cboDestMotoChakuSbt_3.KBN_NAME = "元／着払い種別"
        Me.cboDestMotoChakuSbt_3.Location = New System.Drawing.Point(466, 195)
        Me.cboDestMotoChakuSbt_3.Name = "cboDestMotoChakuSbt_3"
        Me.cboDestMotoChakuSbt_3.Size = New System.Drawing.Size(91, 20)
        Me.cboDestMotoChakuSbt_3.TabIndex = 25
        Me.cboDestMotoChakuSbt_3.Value = ""
        Me.cboDestMotoChakuSbt_3.Visible = False
        '
        'txtWeightLimit_2
        '
        Me.txtWeightLimit_2.AllowSpace = False
        Me.txtWeightLimit_2.BackColor = System.Drawing.Color.White
        Me.txtWeightLimit_2.BgColor = System.Drawing.Color.White
        Me.txtWeightLimit_2.CanCustomilze = True
        Me.txtWeightLimit_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtWeightLimit_2.Format = Nothing
        Me.txtWeightLimit_2.Group = Nothing
        Me.txtWeightLimit_2.GuideText = Nothing
        Me.txtWeightLimit_2.HighLightText = True
        Me.txtWeightLimit_2.IsRequired = False
        Me.txtWeightLimit_2.LinkLabelControl = Nothing
        Me.txtWeightLimit_2.Location = New System.Drawing.Point(151, 171)
        Me.txtWeightLimit_2.MaxLength = 3
        Me.txtWeightLimit_2.Name = "txtWeightLimit_2"
        Me.txtWeightLimit_2.Size = New System.Drawing.Size(42, 19)
        Me.txtWeightLimit_2.TabIndex = 13
        Me.txtWeightLimit_2.Tag = "9"
        Me.txtWeightLimit_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtWeightLimit_2.Value = ""
        Me.txtWeightLimit_2.Visible = False
        '
        'cboDestMotoChakuSbt_2
        '
        Me.cboDestMotoChakuSbt_2.BackColor = System.Drawing.Color.White
        Me.cboDestMotoChakuSbt_2.BgColor = System.Drawing.Color.White
        Me.cboDestMotoChakuSbt_2.CanCustomilze = True
        Me.cboDestMotoChakuSbt_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestMotoChakuSbt_2.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDestMotoChakuSbt_2.FormattingEnabled = True
        Me.cboDestMotoChakuSbt_2.Group = Nothing
        Me.cboDestMotoChakuSbt_2.GuideText = Nothing
        Me.cboDestMotoChakuSbt_2.IsRequired = False
        Me.cboDestMotoChakuSbt_2.KBN_NAME = "元／着払い種別"
        Me.cboDestMotoChakuSbt_2.Location = New System.Drawing.Point(466, 170)
        Me.cboDestMotoChakuSbt_2.Name = "cboDestMotoChakuSbt_2"
        Me.cboDestMotoChakuSbt_2.Size = New System.Drawing.Size(91, 20)
        Me.cboDestMotoChakuSbt_2.TabIndex = 16
        Me.cboDestMotoChakuSbt_2.Value = ""
        Me.cboDestMotoChakuSbt_2.Visible = False
        '
        'txtWeightLimit_3
        '
        Me.txtWeightLimit_3.AllowSpace = False
        Me.txtWeightLimit_3.BackColor = System.Drawing.Color.White
        Me.txtWeightLimit_3.BgColor = System.Drawing.Color.White
        Me.txtWeightLimit_3.CanCustomilze = True
        Me.txtWeightLimit_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtWeightLimit_3.Format = Nothing
        Me.txtWeightLimit_3.Group = Nothing
        Me.txtWeightLimit_3.GuideText = Nothing
        Me.txtWeightLimit_3.HighLightText = True
        Me.txtWeightLimit_3.IsRequired = False
        Me.txtWeightLimit_3.LinkLabelControl = Nothing
        Me.txtWeightLimit_3.Location = New System.Drawing.Point(151, 196)
        Me.txtWeightLimit_3.MaxLength = 3
        Me.txtWeightLimit_3.Name = "txtWeightLimit_3"
        Me.txtWeightLimit_3.Size = New System.Drawing.Size(42, 19)
        Me.txtWeightLimit_3.TabIndex = 22
        Me.txtWeightLimit_3.Tag = "9"
        Me.txtWeightLimit_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtWeightLimit_3.Value = ""
        Me.txtWeightLimit_3.Visible = False
        '
        'cboDestMotoChakuSbt_1
        '
        Me.cboDestMotoChakuSbt_1.BackColor = System.Drawing.Color.White
        Me.cboDestMotoChakuSbt_1.BgColor = System.Drawing.Color.White
        Me.cboDestMotoChakuSbt_1.CanCustomilze = True
        Me.cboDestMotoChakuSbt_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestMotoChakuSbt_1.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDestMotoChakuSbt_1.FormattingEnabled = True
        Me.cboDestMotoChakuSbt_1.Group = Nothing
        Me.cboDestMotoChakuSbt_1.GuideText = Nothing
        Me.cboDestMotoChakuSbt_1.IsRequired = False
        Me.cboDestMotoChakuSbt_1.KBN_NAME = "元／着払い種別"
        Me.cboDestMotoChakuSbt_1.Location = New System.Drawing.Point(466, 145)
        Me.cboDestMotoChakuSbt_1.Name = "cboDestMotoChakuSbt_1"
        Me.cboDestMotoChakuSbt_1.Size = New System.Drawing.Size(91, 20)
        Me.cboDestMotoChakuSbt_1.TabIndex = 7
        Me.cboDestMotoChakuSbt_1.Value = ""
        Me.cboDestMotoChakuSbt_1.Visible = False
        '
        'cboDestHoreiSbt_3
        '
        Me.cboDestHoreiSbt_3.BackColor = System.Drawing.Color.White
        Me.cboDestHoreiSbt_3.BgColor = System.Drawing.Color.White
        Me.cboDestHoreiSbt_3.CanCustomilze = True
        Me.cboDestHoreiSbt_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestHoreiSbt_3.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDestHoreiSbt_3.FormattingEnabled = True
        Me.cboDestHoreiSbt_3.Group = Nothing
        Me.cboDestHoreiSbt_3.GuideText = Nothing
        Me.cboDestHoreiSbt_3.IsRequired = False
        Me.cboDestHoreiSbt_3.KBN_NAME = "保冷種別"
        Me.cboDestHoreiSbt_3.Location = New System.Drawing.Point(374, 195)
        Me.cboDestHoreiSbt_3.Name = "cboDestHoreiSbt_3"
        Me.cboDestHoreiSbt_3.Size = New System.Drawing.Size(71, 20)
        Me.cboDestHoreiSbt_3.TabIndex = 24
        Me.cboDestHoreiSbt_3.Value = ""
        Me.cboDestHoreiSbt_3.Visible = False
        '
        'cboDestHoreiSbt_2
        '
        Me.cboDestHoreiSbt_2.BackColor = System.Drawing.Color.White
        Me.cboDestHoreiSbt_2.BgColor = System.Drawing.Color.White
        Me.cboDestHoreiSbt_2.CanCustomilze = True
        Me.cboDestHoreiSbt_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestHoreiSbt_2.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDestHoreiSbt_2.FormattingEnabled = True
        Me.cboDestHoreiSbt_2.Group = Nothing
        Me.cboDestHoreiSbt_2.GuideText = Nothing
        Me.cboDestHoreiSbt_2.IsRequired = False
        Me.cboDestHoreiSbt_2.KBN_NAME = "保冷種別"
        Me.cboDestHoreiSbt_2.Location = New System.Drawing.Point(374, 170)
        Me.cboDestHoreiSbt_2.Name = "cboDestHoreiSbt_2"
        Me.cboDestHoreiSbt_2.Size = New System.Drawing.Size(71, 20)
        Me.cboDestHoreiSbt_2.TabIndex = 15
        Me.cboDestHoreiSbt_2.Value = ""
        Me.cboDestHoreiSbt_2.Visible = False
        '
        'cboDestHoreiSbt_1
        '
        Me.cboDestHoreiSbt_1.BackColor = System.Drawing.Color.White
        Me.cboDestHoreiSbt_1.BgColor = System.Drawing.Color.White
        Me.cboDestHoreiSbt_1.CanCustomilze = True
        Me.cboDestHoreiSbt_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestHoreiSbt_1.FocusColor = System.Drawing.Color.LightBlue
        Me.cboDestHoreiSbt_1.FormattingEnabled = True
        Me.cboDestHoreiSbt_1.Group = Nothing
        Me.cboDestHoreiSbt_1.GuideText = Nothing
        Me.cboDestHoreiSbt_1.IsRequired = False
        Me.cboDestHoreiSbt_1.KBN_NAME = "保冷種別"
        Me.cboDestHoreiSbt_1.Location = New System.Drawing.Point(374, 145)
        Me.cboDestHoreiSbt_1.Name = "cboDestHoreiSbt_1"
        Me.cboDestHoreiSbt_1.Size = New System.Drawing.Size(71, 20)
        Me.cboDestHoreiSbt_1.TabIndex = 6
        Me.cboDestHoreiSbt_1.Value = ""
        Me.cboDestHoreiSbt_1.Visible = False
        '
        'optType11
        '
        Me.optType11.AutoSize = True
        Me.optType11.CanCustomilze = True
        Me.optType11.Group = Nothing
        Me.optType11.GuideText = Nothing
        Me.optType11.Location = New System.Drawing.Point(34, 304)
        Me.optType11.Name = "optType11"
        Me.optType11.Size = New System.Drawing.Size(209, 16)
        Me.optType11.TabIndex = 8
        Me.optType11.TabStop = True
        Me.optType11.Text = "ファイル取込項目：設定項目＝1:1変換"
        Me.optType11.UseVisualStyleBackColor = True
        Me.optType11.Value = False
        '
        'optType1n
        '
        Me.optType1n.AutoSize = True
        Me.optType1n.CanCustomilze = True
        Me.optType1n.Group = Nothing
        Me.optType1n.GuideText = Nothing
        Me.optType1n.Location = New System.Drawing.Point(34, 21)
        Me.optType1n.Name = "optType1n"
        Me.optType1n.Size = New System.Drawing.Size(209, 16)
        Me.optType1n.TabIndex = 1
        Me.optType1n.TabStop = True
        Me.optType1n.Text = "ファイル取込項目：設定項目＝1:n変換"
        Me.optType1n.UseVisualStyleBackColor = True
        Me.optType1n.Value = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1003, 601)
        Me.ShapeContainer1.TabIndex = 6
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.LineShape1.BorderColor = System.Drawing.Color.Black
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 31
        Me.LineShape1.X2 = 971
        Me.LineShape1.Y1 = 287
        Me.LineShape1.Y2 = 287
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1009, 607)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "コード変換・マスタ登録"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnDeleteKeishoChange)
        Me.GroupBox1.Controls.Add(Me.frgKeishoChange)
        Me.GroupBox1.Location = New System.Drawing.Point(520, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(453, 173)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "敬称区分の変換"
        '
        'btnDeleteKeishoChange
        '
        Me.btnDeleteKeishoChange.Assembly = ""
        Me.btnDeleteKeishoChange.CanCustomilze = True
        Me.btnDeleteKeishoChange.Group = Nothing
        Me.btnDeleteKeishoChange.GuideText = Nothing
        Me.btnDeleteKeishoChange.Location = New System.Drawing.Point(372, 10)
        Me.btnDeleteKeishoChange.Method = ""
        Me.btnDeleteKeishoChange.Name = "btnDeleteKeishoChange"
        Me.btnDeleteKeishoChange.Parameter = ""
        Me.btnDeleteKeishoChange.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteKeishoChange.TabIndex = 6
        Me.btnDeleteKeishoChange.Text = "削除"
        Me.btnDeleteKeishoChange.UseVisualStyleBackColor = True
        Me.btnDeleteKeishoChange.Value = Nothing
        '
        'frgKeishoChange
        '
        Me.frgKeishoChange.AllCheckBox = Nothing
        Me.frgKeishoChange.AllowAddNew = True
        Me.frgKeishoChange.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgKeishoChange.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgKeishoChange.AutoGenerateColumns = False
        Me.frgKeishoChange.ColumnInfo = resources.GetString("frgKeishoChange.ColumnInfo")
        Me.frgKeishoChange.Group = Nothing
        Me.frgKeishoChange.GuideText = Nothing
        Me.frgKeishoChange.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgKeishoChange.Location = New System.Drawing.Point(6, 38)
        Me.frgKeishoChange.Name = "frgKeishoChange"
        Me.frgKeishoChange.Rows.Count = 1
        Me.frgKeishoChange.Rows.DefaultSize = 18
        Me.frgKeishoChange.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgKeishoChange.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgKeishoChange.Size = New System.Drawing.Size(441, 112)
        Me.frgKeishoChange.StyleInfo = resources.GetString("frgKeishoChange.StyleInfo")
        Me.frgKeishoChange.TabIndex = 7
        Me.frgKeishoChange.Value = Nothing
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.cboSyohinMst)
        Me.GroupBox10.Controls.Add(Me.lblShohinUpdKbn)
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Location = New System.Drawing.Point(36, 402)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(937, 195)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "マスタ参照・更新の設定"
        '
        'cboSyohinMst
        '
        Me.cboSyohinMst.BackColor = System.Drawing.Color.White
        Me.cboSyohinMst.BgColor = System.Drawing.Color.White
        Me.cboSyohinMst.CanCustomilze = True
        Me.cboSyohinMst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSyohinMst.FocusColor = System.Drawing.Color.LightBlue
        Me.cboSyohinMst.FormattingEnabled = True
        Me.cboSyohinMst.Group = Nothing
        Me.cboSyohinMst.GuideText = Nothing
        Me.cboSyohinMst.IsRequired = False
        Me.cboSyohinMst.KBN_NAME = "マスタ参照・更新設定区分"
        Me.cboSyohinMst.Location = New System.Drawing.Point(158, 161)
        Me.cboSyohinMst.Name = "cboSyohinMst"
        Me.cboSyohinMst.Size = New System.Drawing.Size(338, 20)
        Me.cboSyohinMst.TabIndex = 11
        Me.cboSyohinMst.Value = ""
        '
        'lblShohinUpdKbn
        '
        Me.lblShohinUpdKbn.AutoSize = True
        Me.lblShohinUpdKbn.Group = Nothing
        Me.lblShohinUpdKbn.GuideText = Nothing
        Me.lblShohinUpdKbn.Location = New System.Drawing.Point(68, 164)
        Me.lblShohinUpdKbn.Name = "lblShohinUpdKbn"
        Me.lblShohinUpdKbn.Size = New System.Drawing.Size(55, 12)
        Me.lblShohinUpdKbn.TabIndex = 0
        Me.lblShohinUpdKbn.Text = "商品マスタ"
        Me.lblShohinUpdKbn.Value = "商品マスタ"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.cboSyukasakiUpdKbn)
        Me.GroupBox11.Controls.Add(Me.cboGoirainushiUpdKbn)
        Me.GroupBox11.Controls.Add(Me.cboTodokesakiUpdKbn)
        Me.GroupBox11.Controls.Add(Me.lblSyukasakiUpdKbn)
        Me.GroupBox11.Controls.Add(Me.lblGoirainushiUpdKbn)
        Me.GroupBox11.Controls.Add(Me.lblTodokesakiUpdKbn)
        Me.GroupBox11.Location = New System.Drawing.Point(28, 28)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(508, 118)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "  顧客マスタ   "
        '
        'cboSyukasakiUpdKbn
        '
        Me.cboSyukasakiUpdKbn.BackColor = System.Drawing.Color.White
        Me.cboSyukasakiUpdKbn.BgColor = System.Drawing.Color.White
        Me.cboSyukasakiUpdKbn.CanCustomilze = True
        Me.cboSyukasakiUpdKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSyukasakiUpdKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cboSyukasakiUpdKbn.FormattingEnabled = True
        Me.cboSyukasakiUpdKbn.Group = Nothing
        Me.cboSyukasakiUpdKbn.GuideText = Nothing
        Me.cboSyukasakiUpdKbn.IsRequired = False
        Me.cboSyukasakiUpdKbn.KBN_NAME = "マスタ参照・更新設定区分"
        Me.cboSyukasakiUpdKbn.Location = New System.Drawing.Point(130, 90)
        Me.cboSyukasakiUpdKbn.Name = "cboSyukasakiUpdKbn"
        Me.cboSyukasakiUpdKbn.Size = New System.Drawing.Size(338, 20)
        Me.cboSyukasakiUpdKbn.TabIndex = 10
        Me.cboSyukasakiUpdKbn.Value = ""
        '
        'cboGoirainushiUpdKbn
        '
        Me.cboGoirainushiUpdKbn.BackColor = System.Drawing.Color.White
        Me.cboGoirainushiUpdKbn.BgColor = System.Drawing.Color.White
        Me.cboGoirainushiUpdKbn.CanCustomilze = True
        Me.cboGoirainushiUpdKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGoirainushiUpdKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cboGoirainushiUpdKbn.FormattingEnabled = True
        Me.cboGoirainushiUpdKbn.Group = Nothing
        Me.cboGoirainushiUpdKbn.GuideText = Nothing
        Me.cboGoirainushiUpdKbn.IsRequired = False
        Me.cboGoirainushiUpdKbn.KBN_NAME = "マスタ参照・更新設定区分"
        Me.cboGoirainushiUpdKbn.Location = New System.Drawing.Point(130, 54)
        Me.cboGoirainushiUpdKbn.Name = "cboGoirainushiUpdKbn"
        Me.cboGoirainushiUpdKbn.Size = New System.Drawing.Size(338, 20)
        Me.cboGoirainushiUpdKbn.TabIndex = 9
        Me.cboGoirainushiUpdKbn.Value = ""
        '
        'cboTodokesakiUpdKbn
        '
        Me.cboTodokesakiUpdKbn.BackColor = System.Drawing.Color.White
        Me.cboTodokesakiUpdKbn.BgColor = System.Drawing.Color.White
        Me.cboTodokesakiUpdKbn.CanCustomilze = True
        Me.cboTodokesakiUpdKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTodokesakiUpdKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cboTodokesakiUpdKbn.FormattingEnabled = True
        Me.cboTodokesakiUpdKbn.Group = Nothing
        Me.cboTodokesakiUpdKbn.GuideText = Nothing
        Me.cboTodokesakiUpdKbn.IsRequired = False
        Me.cboTodokesakiUpdKbn.KBN_NAME = "マスタ参照・更新設定区分"
        Me.cboTodokesakiUpdKbn.Location = New System.Drawing.Point(130, 18)
        Me.cboTodokesakiUpdKbn.Name = "cboTodokesakiUpdKbn"
        Me.cboTodokesakiUpdKbn.Size = New System.Drawing.Size(338, 20)
        Me.cboTodokesakiUpdKbn.TabIndex = 8
        Me.cboTodokesakiUpdKbn.Value = ""
        '
        'lblSyukasakiUpdKbn
        '
        Me.lblSyukasakiUpdKbn.AutoSize = True
        Me.lblSyukasakiUpdKbn.Group = Nothing
        Me.lblSyukasakiUpdKbn.GuideText = Nothing
        Me.lblSyukasakiUpdKbn.Location = New System.Drawing.Point(40, 94)
        Me.lblSyukasakiUpdKbn.Name = "lblSyukasakiUpdKbn"
        Me.lblSyukasakiUpdKbn.Size = New System.Drawing.Size(41, 12)
        Me.lblSyukasakiUpdKbn.TabIndex = 0
        Me.lblSyukasakiUpdKbn.Text = "集荷先"
        Me.lblSyukasakiUpdKbn.Value = "集荷先"
        '
        'lblGoirainushiUpdKbn
        '
        Me.lblGoirainushiUpdKbn.AutoSize = True
        Me.lblGoirainushiUpdKbn.Group = Nothing
        Me.lblGoirainushiUpdKbn.GuideText = Nothing
        Me.lblGoirainushiUpdKbn.Location = New System.Drawing.Point(40, 58)
        Me.lblGoirainushiUpdKbn.Name = "lblGoirainushiUpdKbn"
        Me.lblGoirainushiUpdKbn.Size = New System.Drawing.Size(50, 12)
        Me.lblGoirainushiUpdKbn.TabIndex = 0
        Me.lblGoirainushiUpdKbn.Text = "ご依頼主"
        Me.lblGoirainushiUpdKbn.Value = "ご依頼主"
        '
        'lblTodokesakiUpdKbn
        '
        Me.lblTodokesakiUpdKbn.AutoSize = True
        Me.lblTodokesakiUpdKbn.Group = Nothing
        Me.lblTodokesakiUpdKbn.GuideText = Nothing
        Me.lblTodokesakiUpdKbn.Location = New System.Drawing.Point(40, 22)
        Me.lblTodokesakiUpdKbn.Name = "lblTodokesakiUpdKbn"
        Me.lblTodokesakiUpdKbn.Size = New System.Drawing.Size(39, 12)
        Me.lblTodokesakiUpdKbn.TabIndex = 0
        Me.lblTodokesakiUpdKbn.Text = "届け先"
        Me.lblTodokesakiUpdKbn.Value = "届け先"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.btnDeleteTimeChange)
        Me.GroupBox8.Controls.Add(Me.frgTimeChange)
        Me.GroupBox8.Location = New System.Drawing.Point(36, 22)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(453, 173)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "配達時間帯の変換"
        '
        'btnDeleteTimeChange
        '
        Me.btnDeleteTimeChange.Assembly = ""
        Me.btnDeleteTimeChange.CanCustomilze = True
        Me.btnDeleteTimeChange.Group = Nothing
        Me.btnDeleteTimeChange.GuideText = Nothing
        Me.btnDeleteTimeChange.Location = New System.Drawing.Point(372, 10)
        Me.btnDeleteTimeChange.Method = ""
        Me.btnDeleteTimeChange.Name = "btnDeleteTimeChange"
        Me.btnDeleteTimeChange.Parameter = ""
        Me.btnDeleteTimeChange.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteTimeChange.TabIndex = 2
        Me.btnDeleteTimeChange.Text = "削除"
        Me.btnDeleteTimeChange.UseVisualStyleBackColor = True
        Me.btnDeleteTimeChange.Value = Nothing
        '
        'frgTimeChange
        '
        Me.frgTimeChange.AllCheckBox = Nothing
        Me.frgTimeChange.AllowAddNew = True
        Me.frgTimeChange.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgTimeChange.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgTimeChange.AutoGenerateColumns = False
        Me.frgTimeChange.ColumnInfo = resources.GetString("frgTimeChange.ColumnInfo")
        Me.frgTimeChange.Group = Nothing
        Me.frgTimeChange.GuideText = Nothing
        Me.frgTimeChange.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgTimeChange.Location = New System.Drawing.Point(6, 38)
        Me.frgTimeChange.Name = "frgTimeChange"
        Me.frgTimeChange.Rows.Count = 1
        Me.frgTimeChange.Rows.DefaultSize = 18
        Me.frgTimeChange.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgTimeChange.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgTimeChange.Size = New System.Drawing.Size(441, 112)
        Me.frgTimeChange.StyleInfo = resources.GetString("frgTimeChange.StyleInfo")
        Me.frgTimeChange.TabIndex = 3
        Me.frgTimeChange.Value = Nothing
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.btnDeleteSizeChange)
        Me.GroupBox9.Controls.Add(Me.frgSizeChange)
        Me.GroupBox9.Location = New System.Drawing.Point(36, 212)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(453, 173)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "サイズ／厚さの変換"
        '
        'btnDeleteSizeChange
        '
        Me.btnDeleteSizeChange.Assembly = ""
        Me.btnDeleteSizeChange.CanCustomilze = True
        Me.btnDeleteSizeChange.Group = Nothing
        Me.btnDeleteSizeChange.GuideText = Nothing
        Me.btnDeleteSizeChange.Location = New System.Drawing.Point(372, 10)
        Me.btnDeleteSizeChange.Method = ""
        Me.btnDeleteSizeChange.Name = "btnDeleteSizeChange"
        Me.btnDeleteSizeChange.Parameter = ""
        Me.btnDeleteSizeChange.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteSizeChange.TabIndex = 4
        Me.btnDeleteSizeChange.Text = "削除"
        Me.btnDeleteSizeChange.UseVisualStyleBackColor = True
        Me.btnDeleteSizeChange.Value = Nothing
        '
        'frgSizeChange
        '
        Me.frgSizeChange.AllCheckBox = Nothing
        Me.frgSizeChange.AllowAddNew = True
        Me.frgSizeChange.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgSizeChange.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgSizeChange.AutoGenerateColumns = False
        Me.frgSizeChange.ColumnInfo = resources.GetString("frgSizeChange.ColumnInfo")
        Me.frgSizeChange.Group = Nothing
        Me.frgSizeChange.GuideText = Nothing
        Me.frgSizeChange.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgSizeChange.Location = New System.Drawing.Point(6, 38)
        Me.frgSizeChange.Name = "frgSizeChange"
        Me.frgSizeChange.Rows.Count = 1
        Me.frgSizeChange.Rows.DefaultSize = 18
        Me.frgSizeChange.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgSizeChange.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgSizeChange.Size = New System.Drawing.Size(441, 112)
        Me.frgSizeChange.StyleInfo = resources.GetString("frgSizeChange.StyleInfo")
        Me.frgSizeChange.TabIndex = 5
        Me.frgSizeChange.Value = Nothing
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnDeleteUserChange)
        Me.GroupBox7.Controls.Add(Me.frgUserChange)
        Me.GroupBox7.Location = New System.Drawing.Point(520, 212)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(453, 173)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "ユーザーの変換"
        Me.GroupBox7.Visible = False
        '
        'btnDeleteUserChange
        '
        Me.btnDeleteUserChange.Assembly = ""
        Me.btnDeleteUserChange.CanCustomilze = True
        Me.btnDeleteUserChange.Group = Nothing
        Me.btnDeleteUserChange.GuideText = Nothing
        Me.btnDeleteUserChange.Location = New System.Drawing.Point(372, 10)
        Me.btnDeleteUserChange.Method = ""
        Me.btnDeleteUserChange.Name = "btnDeleteUserChange"
        Me.btnDeleteUserChange.Parameter = ""
        Me.btnDeleteUserChange.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteUserChange.TabIndex = 0
        Me.btnDeleteUserChange.Text = "削除"
        Me.btnDeleteUserChange.UseVisualStyleBackColor = True
        Me.btnDeleteUserChange.Value = Nothing
        '
        'frgUserChange
        '
        Me.frgUserChange.AllCheckBox = Nothing
        Me.frgUserChange.AllowAddNew = True
        Me.frgUserChange.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgUserChange.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgUserChange.AutoGenerateColumns = False
        Me.frgUserChange.ColumnInfo = resources.GetString("frgUserChange.ColumnInfo")
        Me.frgUserChange.Group = Nothing
        Me.frgUserChange.GuideText = Nothing
        Me.frgUserChange.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgUserChange.Location = New System.Drawing.Point(6, 38)
        Me.frgUserChange.Name = "frgUserChange"
        Me.frgUserChange.Rows.Count = 1
        Me.frgUserChange.Rows.DefaultSize = 18
        Me.frgUserChange.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgUserChange.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgUserChange.Size = New System.Drawing.Size(441, 112)
        Me.frgUserChange.StyleInfo = resources.GetString("frgUserChange.StyleInfo")
        Me.frgUserChange.TabIndex = 1
        Me.frgUserChange.Value = Nothing
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.gpbTorikomiJoken)
        Me.TabPage3.Controls.Add(Me.optJokenUsed)
        Me.TabPage3.Controls.Add(Me.optJokenUnused)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1009, 607)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "取込条件"
        '
        'gpbTorikomiJoken
        '
        Me.gpbTorikomiJoken.Controls.Add(Me.lblCndWeightUnit_2)
        Me.gpbTorikomiJoken.Controls.Add(Me.lblCndWeightUnit_3)
        Me.gpbTorikomiJoken.Controls.Add(Me.lblCndWeightUnit_1)
        Me.gpbTorikomiJoken.Controls.Add(Me.txtCndWeightLimit_3)
        Me.gpbTorikomiJoken.Controls.Add(Me.txtCndWeightLimit_2)
        Me.gpbTorikomiJoken.Controls.Add(Me.txtCndWeightLimit_1)
        Me.gpbTorikomiJoken.Controls.Add(Me.btnErrFileFullPath_3)
        Me.gpbTorikomiJoken.Controls.Add(Me.btnErrFileFullPath_2)
        Me.gpbTorikomiJoken.Controls.Add(Me.btnErrFileFullPath_1)
        Me.gpbTorikomiJoken.Controls.Add(Me.txtErrFileFullPath_3)
        Me.gpbTorikomiJoken.Controls.Add(Me.txtErrFileFullPath_2)
        Me.gpbTorikomiJoken.Controls.Add(Me.txtErrFileFullPath_1)
        Me.gpbTorikomiJoken.Controls.Add(Me.LabelEx25)
        Me.gpbTorikomiJoken.Controls.Add(Me.LabelEx23)
        Me.gpbTorikomiJoken.Controls.Add(Me.LabelEx17)
        Me.gpbTorikomiJoken.Controls.Add(Me.ImpExceptionSbt_3)
        Me.gpbTorikomiJoken.Controls.Add(Me.LabelEx24)
        Me.gpbTorikomiJoken.Controls.Add(Me.ImpExceptionSbt_2)
        Me.gpbTorikomiJoken.Controls.Add(Me.LabelEx22)
        Me.gpbTorikomiJoken.Controls.Add(Me.ImpExceptionSbt_1)
        Me.gpbTorikomiJoken.Controls.Add(Me.txtCndCntLimit_3)
        Me.gpbTorikomiJoken.Controls.Add(Me.LabelEx1)
        Me.gpbTorikomiJoken.Controls.Add(Me.txtCndCntLimit_2)
        Me.gpbTorikomiJoken.Controls.Add(Me.txtCndCntLimit_1)
        Me.gpbTorikomiJoken.Controls.Add(Me.Label3)
        Me.gpbTorikomiJoken.Controls.Add(Me.Label2)
        Me.gpbTorikomiJoken.Controls.Add(Me.Label1)
        Me.gpbTorikomiJoken.Location = New System.Drawing.Point(71, 150)
        Me.gpbTorikomiJoken.Name = "gpbTorikomiJoken"
        Me.gpbTorikomiJoken.Size = New System.Drawing.Size(901, 291)
        Me.gpbTorikomiJoken.TabIndex = 1
        Me.gpbTorikomiJoken.TabStop = False
        Me.gpbTorikomiJoken.Text = "取込条件"
        '
        'lblCndWeightUnit_2
        '
        Me.lblCndWeightUnit_2.AutoSize = True
        Me.lblCndWeightUnit_2.Group = Nothing
        Me.lblCndWeightUnit_2.GuideText = Nothing
        Me.lblCndWeightUnit_2.Location = New System.Drawing.Point(199, 130)
        Me.lblCndWeightUnit_2.Name = "lblCndWeightUnit_2"
        Me.lblCndWeightUnit_2.Size = New System.Drawing.Size(21, 12)
        Me.lblCndWeightUnit_2.TabIndex = 21
        Me.lblCndWeightUnit_2.Text = "Ｋｇ"
        Me.lblCndWeightUnit_2.Value = "Ｋｇ"
        '
        'lblCndWeightUnit_3
        '
        Me.lblCndWeightUnit_3.AutoSize = True
        Me.lblCndWeightUnit_3.Group = Nothing
        Me.lblCndWeightUnit_3.GuideText = Nothing
        Me.lblCndWeightUnit_3.Location = New System.Drawing.Point(199, 162)
        Me.lblCndWeightUnit_3.Name = "lblCndWeightUnit_3"
        Me.lblCndWeightUnit_3.Size = New System.Drawing.Size(21, 12)
        Me.lblCndWeightUnit_3.TabIndex = 21
        Me.lblCndWeightUnit_3.Text = "Ｋｇ"
        Me.lblCndWeightUnit_3.Value = "Ｋｇ"
        '
        'lblCndWeightUnit_1
        '
        Me.lblCndWeightUnit_1.AutoSize = True
        Me.lblCndWeightUnit_1.Group = Nothing
        Me.lblCndWeightUnit_1.GuideText = Nothing
        Me.lblCndWeightUnit_1.Location = New System.Drawing.Point(199, 99)
        Me.lblCndWeightUnit_1.Name = "lblCndWeightUnit_1"
        Me.lblCndWeightUnit_1.Size = New System.Drawing.Size(21, 12)
        Me.lblCndWeightUnit_1.TabIndex = 21
        Me.lblCndWeightUnit_1.Text = "Ｋｇ"
        Me.lblCndWeightUnit_1.Value = "Ｋｇ"
        '
        'txtCndWeightLimit_3
        '
        Me.txtCndWeightLimit_3.AllowMinus = False
        Me.txtCndWeightLimit_3.BackColor = System.Drawing.Color.White
        Me.txtCndWeightLimit_3.BgColor = System.Drawing.Color.White
        Me.txtCndWeightLimit_3.CanCustomilze = True
        Me.txtCndWeightLimit_3.DecMaxValue = CType(999999999999999999, Long)
        Me.txtCndWeightLimit_3.DecMinValue = CType(-999999999999999999, Long)
        Me.txtCndWeightLimit_3.DecPlaces = 3
        Me.txtCndWeightLimit_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCndWeightLimit_3.ForeColor = System.Drawing.Color.Black
        Me.txtCndWeightLimit_3.Format = Nothing
        Me.txtCndWeightLimit_3.Group = Nothing
        Me.txtCndWeightLimit_3.GuideText = Nothing
        Me.txtCndWeightLimit_3.HighLightText = True
        Me.txtCndWeightLimit_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCndWeightLimit_3.IsRequired = False
        Me.txtCndWeightLimit_3.LinkLabelControl = Nothing
        Me.txtCndWeightLimit_3.Location = New System.Drawing.Point(140, 158)
        Me.txtCndWeightLimit_3.Name = "txtCndWeightLimit_3"
        Me.txtCndWeightLimit_3.Sign = False
        Me.txtCndWeightLimit_3.Size = New System.Drawing.Size(51, 19)
        Me.txtCndWeightLimit_3.TabIndex = 16
        Me.txtCndWeightLimit_3.Value = ""
        '
        'txtCndWeightLimit_2
        '
        Me.txtCndWeightLimit_2.AllowMinus = False
        Me.txtCndWeightLimit_2.BackColor = System.Drawing.Color.White
        Me.txtCndWeightLimit_2.BgColor = System.Drawing.Color.White
        Me.txtCndWeightLimit_2.CanCustomilze = True
        Me.txtCndWeightLimit_2.DecMaxValue = CType(999999999999999999, Long)
        Me.txtCndWeightLimit_2.DecMinValue = CType(-999999999999999999, Long)
        Me.txtCndWeightLimit_2.DecPlaces = 3
        Me.txtCndWeightLimit_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCndWeightLimit_2.ForeColor = System.Drawing.Color.Black
        Me.txtCndWeightLimit_2.Format = Nothing
        Me.txtCndWeightLimit_2.Group = Nothing
        Me.txtCndWeightLimit_2.GuideText = Nothing
        Me.txtCndWeightLimit_2.HighLightText = True
        Me.txtCndWeightLimit_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCndWeightLimit_2.IsRequired = False
        Me.txtCndWeightLimit_2.LinkLabelControl = Nothing
        Me.txtCndWeightLimit_2.Location = New System.Drawing.Point(140, 127)
        Me.txtCndWeightLimit_2.Name = "txtCndWeightLimit_2"
        Me.txtCndWeightLimit_2.Sign = False
        Me.txtCndWeightLimit_2.Size = New System.Drawing.Size(51, 19)
        Me.txtCndWeightLimit_2.TabIndex = 10
        Me.txtCndWeightLimit_2.Value = ""
        '
        'txtCndWeightLimit_1
        '
        Me.txtCndWeightLimit_1.AllowMinus = False
        Me.txtCndWeightLimit_1.BackColor = System.Drawing.Color.White
        Me.txtCndWeightLimit_1.BgColor = System.Drawing.Color.White
        Me.txtCndWeightLimit_1.CanCustomilze = True
        Me.txtCndWeightLimit_1.DecMaxValue = CType(999999999999999999, Long)
        Me.txtCndWeightLimit_1.DecMinValue = CType(-999999999999999999, Long)
        Me.txtCndWeightLimit_1.DecPlaces = 3
        Me.txtCndWeightLimit_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCndWeightLimit_1.ForeColor = System.Drawing.Color.Black
        Me.txtCndWeightLimit_1.Format = Nothing
        Me.txtCndWeightLimit_1.Group = Nothing
        Me.txtCndWeightLimit_1.GuideText = Nothing
        Me.txtCndWeightLimit_1.HighLightText = True
        Me.txtCndWeightLimit_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCndWeightLimit_1.IsRequired = False
        Me.txtCndWeightLimit_1.LinkLabelControl = Nothing
        Me.txtCndWeightLimit_1.Location = New System.Drawing.Point(140, 96)
        Me.txtCndWeightLimit_1.Name = "txtCndWeightLimit_1"
        Me.txtCndWeightLimit_1.Sign = False
        Me.txtCndWeightLimit_1.Size = New System.Drawing.Size(51, 19)
        Me.txtCndWeightLimit_1.TabIndex = 2
        Me.txtCndWeightLimit_1.Value = ""
        '
        'btnErrFileFullPath_3
        '
        Me.btnErrFileFullPath_3.Location = New System.Drawing.Point(818, 156)
        Me.btnErrFileFullPath_3.Name = "btnErrFileFullPath_3"
        Me.btnErrFileFullPath_3.Size = New System.Drawing.Size(43, 23)
        Me.btnErrFileFullPath_3.TabIndex = 20
        Me.btnErrFileFullPath_3.Text = "参照"
        Me.btnErrFileFullPath_3.UseVisualStyleBackColor = True
        '
        'btnErrFileFullPath_2
        '
        Me.btnErrFileFullPath_2.Location = New System.Drawing.Point(818, 125)
        Me.btnErrFileFullPath_2.Name = "btnErrFileFullPath_2"
        Me.btnErrFileFullPath_2.Size = New System.Drawing.Size(43, 23)
        Me.btnErrFileFullPath_2.TabIndex = 14
        Me.btnErrFileFullPath_2.Text = "参照"
        Me.btnErrFileFullPath_2.UseVisualStyleBackColor = True
        '
        'btnErrFileFullPath_1
        '
        Me.btnErrFileFullPath_1.Location = New System.Drawing.Point(818, 94)
        Me.btnErrFileFullPath_1.Name = "btnErrFileFullPath_1"
        Me.btnErrFileFullPath_1.Size = New System.Drawing.Size(43, 23)
        Me.btnErrFileFullPath_1.TabIndex = 8
        Me.btnErrFileFullPath_1.Text = "参照"
        Me.btnErrFileFullPath_1.UseVisualStyleBackColor = True
        '
        'txtErrFileFullPath_3
        '
        Me.txtErrFileFullPath_3.AllowSpace = False
        Me.txtErrFileFullPath_3.BackColor = System.Drawing.Color.White
        Me.txtErrFileFullPath_3.BgColor = System.Drawing.Color.White
        Me.txtErrFileFullPath_3.CanCustomilze = True
        Me.txtErrFileFullPath_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtErrFileFullPath_3.Format = Nothing
        Me.txtErrFileFullPath_3.Group = Nothing
        Me.txtErrFileFullPath_3.GuideText = Nothing
        Me.txtErrFileFullPath_3.HighLightText = True
        Me.txtErrFileFullPath_3.IsRequired = False
        Me.txtErrFileFullPath_3.LinkLabelControl = Nothing
        Me.txtErrFileFullPath_3.Location = New System.Drawing.Point(560, 158)
        Me.txtErrFileFullPath_3.Name = "txtErrFileFullPath_3"
        Me.txtErrFileFullPath_3.Size = New System.Drawing.Size(251, 19)
        Me.txtErrFileFullPath_3.TabIndex = 19
        Me.txtErrFileFullPath_3.Value = ""
        '
        'txtErrFileFullPath_2
        '
        Me.txtErrFileFullPath_2.AllowSpace = False
        Me.txtErrFileFullPath_2.BackColor = System.Drawing.Color.White
        Me.txtErrFileFullPath_2.BgColor = System.Drawing.Color.White
        Me.txtErrFileFullPath_2.CanCustomilze = True
        Me.txtErrFileFullPath_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtErrFileFullPath_2.Format = Nothing
        Me.txtErrFileFullPath_2.Group = Nothing
        Me.txtErrFileFullPath_2.GuideText = Nothing
        Me.txtErrFileFullPath_2.HighLightText = True
        Me.txtErrFileFullPath_2.IsRequired = False
        Me.txtErrFileFullPath_2.LinkLabelControl = Nothing
        Me.txtErrFileFullPath_2.Location = New System.Drawing.Point(560, 127)
        Me.txtErrFileFullPath_2.Name = "txtErrFileFullPath_2"
        Me.txtErrFileFullPath_2.Size = New System.Drawing.Size(251, 19)
        Me.txtErrFileFullPath_2.TabIndex = 13
        Me.txtErrFileFullPath_2.Value = ""
        '
        'txtErrFileFullPath_1
        '
        Me.txtErrFileFullPath_1.AllowSpace = False
        Me.txtErrFileFullPath_1.BackColor = System.Drawing.Color.White
        Me.txtErrFileFullPath_1.BgColor = System.Drawing.Color.White
        Me.txtErrFileFullPath_1.CanCustomilze = True
        Me.txtErrFileFullPath_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtErrFileFullPath_1.Format = Nothing
        Me.txtErrFileFullPath_1.Group = Nothing
        Me.txtErrFileFullPath_1.GuideText = Nothing
        Me.txtErrFileFullPath_1.HighLightText = True
        Me.txtErrFileFullPath_1.IsRequired = False
        Me.txtErrFileFullPath_1.LinkLabelControl = Nothing
        Me.txtErrFileFullPath_1.Location = New System.Drawing.Point(560, 96)
        Me.txtErrFileFullPath_1.Name = "txtErrFileFullPath_1"
        Me.txtErrFileFullPath_1.Size = New System.Drawing.Size(251, 19)
        Me.txtErrFileFullPath_1.TabIndex = 7
        Me.txtErrFileFullPath_1.Value = ""
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.Group = Nothing
        Me.LabelEx25.GuideText = Nothing
        Me.LabelEx25.Location = New System.Drawing.Point(472, 161)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(82, 12)
        Me.LabelEx25.TabIndex = 6
        Me.LabelEx25.Text = "出力ファイルパス"
        Me.LabelEx25.Value = "出力ファイルパス"
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.Group = Nothing
        Me.LabelEx23.GuideText = Nothing
        Me.LabelEx23.Location = New System.Drawing.Point(472, 130)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(82, 12)
        Me.LabelEx23.TabIndex = 6
        Me.LabelEx23.Text = "出力ファイルパス"
        Me.LabelEx23.Value = "出力ファイルパス"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.Group = Nothing
        Me.LabelEx17.GuideText = Nothing
        Me.LabelEx17.Location = New System.Drawing.Point(472, 99)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(82, 12)
        Me.LabelEx17.TabIndex = 6
        Me.LabelEx17.Text = "出力ファイルパス"
        Me.LabelEx17.Value = "出力ファイルパス"
        '
        'ImpExceptionSbt_3
        '
        Me.ImpExceptionSbt_3.Controls.Add(Me.optImpExceptionSbt_U_3)
        Me.ImpExceptionSbt_3.Controls.Add(Me.optImpExceptionSbt_D_3)
        Me.ImpExceptionSbt_3.Location = New System.Drawing.Point(238, 155)
        Me.ImpExceptionSbt_3.Name = "ImpExceptionSbt_3"
        Me.ImpExceptionSbt_3.Size = New System.Drawing.Size(213, 25)
        Me.ImpExceptionSbt_3.TabIndex = 17
        '
        'optImpExceptionSbt_U_3
        '
        Me.optImpExceptionSbt_U_3.AutoSize = True
        Me.optImpExceptionSbt_U_3.CanCustomilze = True
        Me.optImpExceptionSbt_U_3.Group = Nothing
        Me.optImpExceptionSbt_U_3.GuideText = Nothing
        Me.optImpExceptionSbt_U_3.Location = New System.Drawing.Point(102, 5)
        Me.optImpExceptionSbt_U_3.Name = "optImpExceptionSbt_U_3"
        Me.optImpExceptionSbt_U_3.Size = New System.Drawing.Size(113, 16)
        Me.optImpExceptionSbt_U_3.TabIndex = 18
        Me.optImpExceptionSbt_U_3.TabStop = True
        Me.optImpExceptionSbt_U_3.Text = "ファイルに出力する "
        Me.optImpExceptionSbt_U_3.UseVisualStyleBackColor = True
        Me.optImpExceptionSbt_U_3.Value = False
        '
        'optImpExceptionSbt_D_3
        '
        Me.optImpExceptionSbt_D_3.AutoSize = True
        Me.optImpExceptionSbt_D_3.CanCustomilze = True
        Me.optImpExceptionSbt_D_3.Group = Nothing
        Me.optImpExceptionSbt_D_3.GuideText = Nothing
        Me.optImpExceptionSbt_D_3.Location = New System.Drawing.Point(4, 5)
        Me.optImpExceptionSbt_D_3.Name = "optImpExceptionSbt_D_3"
        Me.optImpExceptionSbt_D_3.Size = New System.Drawing.Size(66, 16)
        Me.optImpExceptionSbt_D_3.TabIndex = 17
        Me.optImpExceptionSbt_D_3.TabStop = True
        Me.optImpExceptionSbt_D_3.Text = "破棄する"
        Me.optImpExceptionSbt_D_3.UseVisualStyleBackColor = True
        Me.optImpExceptionSbt_D_3.Value = False
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.Group = Nothing
        Me.LabelEx24.GuideText = Nothing
        Me.LabelEx24.Location = New System.Drawing.Point(79, 161)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(55, 12)
        Me.LabelEx24.TabIndex = 2
        Me.LabelEx24.Text = "個までかつ"
        Me.LabelEx24.Value = "個までかつ"
        '
        'ImpExceptionSbt_2
        '
        Me.ImpExceptionSbt_2.Controls.Add(Me.optImpExceptionSbt_U_2)
        Me.ImpExceptionSbt_2.Controls.Add(Me.optImpExceptionSbt_D_2)
        Me.ImpExceptionSbt_2.Location = New System.Drawing.Point(238, 124)
        Me.ImpExceptionSbt_2.Name = "ImpExceptionSbt_2"
        Me.ImpExceptionSbt_2.Size = New System.Drawing.Size(213, 25)
        Me.ImpExceptionSbt_2.TabIndex = 11
        '
        'optImpExceptionSbt_U_2
        '
        Me.optImpExceptionSbt_U_2.AutoSize = True
        Me.optImpExceptionSbt_U_2.CanCustomilze = True
        Me.optImpExceptionSbt_U_2.Group = Nothing
        Me.optImpExceptionSbt_U_2.GuideText = Nothing
        Me.optImpExceptionSbt_U_2.Location = New System.Drawing.Point(102, 5)
        Me.optImpExceptionSbt_U_2.Name = "optImpExceptionSbt_U_2"
        Me.optImpExceptionSbt_U_2.Size = New System.Drawing.Size(113, 16)
        Me.optImpExceptionSbt_U_2.TabIndex = 12
        Me.optImpExceptionSbt_U_2.TabStop = True
        Me.optImpExceptionSbt_U_2.Text = "ファイルに出力する "
        Me.optImpExceptionSbt_U_2.UseVisualStyleBackColor = True
        Me.optImpExceptionSbt_U_2.Value = False
        '
        'optImpExceptionSbt_D_2
        '
        Me.optImpExceptionSbt_D_2.AutoSize = True
        Me.optImpExceptionSbt_D_2.CanCustomilze = True
        Me.optImpExceptionSbt_D_2.Group = Nothing
        Me.optImpExceptionSbt_D_2.GuideText = Nothing
        Me.optImpExceptionSbt_D_2.Location = New System.Drawing.Point(4, 5)
        Me.optImpExceptionSbt_D_2.Name = "optImpExceptionSbt_D_2"
        Me.optImpExceptionSbt_D_2.Size = New System.Drawing.Size(66, 16)
        Me.optImpExceptionSbt_D_2.TabIndex = 11
        Me.optImpExceptionSbt_D_2.TabStop = True
        Me.optImpExceptionSbt_D_2.Text = "破棄する"
        Me.optImpExceptionSbt_D_2.UseVisualStyleBackColor = True
        Me.optImpExceptionSbt_D_2.Value = False
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.Group = Nothing
        Me.LabelEx22.GuideText = Nothing
        Me.LabelEx22.Location = New System.Drawing.Point(79, 130)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(55, 12)
        Me.LabelEx22.TabIndex = 2
        Me.LabelEx22.Text = "個までかつ"
        Me.LabelEx22.Value = "個までかつ"
        '
        'ImpExceptionSbt_1
        '
        Me.ImpExceptionSbt_1.Controls.Add(Me.optImpExceptionSbt_U_1)
        Me.ImpExceptionSbt_1.Controls.Add(Me.optImpExceptionSbt_D_1)
        Me.ImpExceptionSbt_1.Location = New System.Drawing.Point(238, 93)
        Me.ImpExceptionSbt_1.Name = "ImpExceptionSbt_1"
        Me.ImpExceptionSbt_1.Size = New System.Drawing.Size(213, 25)
        Me.ImpExceptionSbt_1.TabIndex = 5
        '
        'optImpExceptionSbt_U_1
        '
        Me.optImpExceptionSbt_U_1.AutoSize = True
        Me.optImpExceptionSbt_U_1.CanCustomilze = True
        Me.optImpExceptionSbt_U_1.Group = Nothing
        Me.optImpExceptionSbt_U_1.GuideText = Nothing
        Me.optImpExceptionSbt_U_1.Location = New System.Drawing.Point(102, 5)
        Me.optImpExceptionSbt_U_1.Name = "optImpExceptionSbt_U_1"
        Me.optImpExceptionSbt_U_1.Size = New System.Drawing.Size(113, 16)
        Me.optImpExceptionSbt_U_1.TabIndex = 4
        Me.optImpExceptionSbt_U_1.TabStop = True
        Me.optImpExceptionSbt_U_1.Text = "ファイルに出力する "
        Me.optImpExceptionSbt_U_1.UseVisualStyleBackColor = True
        Me.optImpExceptionSbt_U_1.Value = False
        '
        'optImpExceptionSbt_D_1
        '
        Me.optImpExceptionSbt_D_1.AutoSize = True
        Me.optImpExceptionSbt_D_1.CanCustomilze = True
        Me.optImpExceptionSbt_D_1.Group = Nothing
        Me.optImpExceptionSbt_D_1.GuideText = Nothing
        Me.optImpExceptionSbt_D_1.Location = New System.Drawing.Point(4, 5)
        Me.optImpExceptionSbt_D_1.Name = "optImpExceptionSbt_D_1"
        Me.optImpExceptionSbt_D_1.Size = New System.Drawing.Size(66, 16)
        Me.optImpExceptionSbt_D_1.TabIndex = 3
        Me.optImpExceptionSbt_D_1.TabStop = True
        Me.optImpExceptionSbt_D_1.Text = "破棄する"
        Me.optImpExceptionSbt_D_1.UseVisualStyleBackColor = True
        Me.optImpExceptionSbt_D_1.Value = False
        '
        'txtCndCntLimit_3
        '
        Me.txtCndCntLimit_3.AllowSpace = False
        Me.txtCndCntLimit_3.BackColor = System.Drawing.Color.White
        Me.txtCndCntLimit_3.BgColor = System.Drawing.Color.White
        Me.txtCndCntLimit_3.CanCustomilze = True
        Me.txtCndCntLimit_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCndCntLimit_3.Format = Nothing
        Me.txtCndCntLimit_3.Group = Nothing
        Me.txtCndCntLimit_3.GuideText = Nothing
        Me.txtCndCntLimit_3.HighLightText = True
        Me.txtCndCntLimit_3.IsRequired = False
        Me.txtCndCntLimit_3.LinkLabelControl = Nothing
        Me.txtCndCntLimit_3.Location = New System.Drawing.Point(35, 158)
        Me.txtCndCntLimit_3.MaxLength = 3
        Me.txtCndCntLimit_3.Name = "txtCndCntLimit_3"
        Me.txtCndCntLimit_3.Size = New System.Drawing.Size(38, 19)
        Me.txtCndCntLimit_3.TabIndex = 15
        Me.txtCndCntLimit_3.Tag = "9"
        Me.txtCndCntLimit_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCndCntLimit_3.Value = ""
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Group = Nothing
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(79, 99)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(55, 12)
        Me.LabelEx1.TabIndex = 2
        Me.LabelEx1.Text = "個までかつ"
        Me.LabelEx1.Value = "個までかつ"
        '
        'txtCndCntLimit_2
        '
        Me.txtCndCntLimit_2.AllowSpace = False
        Me.txtCndCntLimit_2.BackColor = System.Drawing.Color.White
        Me.txtCndCntLimit_2.BgColor = System.Drawing.Color.White
        Me.txtCndCntLimit_2.CanCustomilze = True
        Me.txtCndCntLimit_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCndCntLimit_2.Format = Nothing
        Me.txtCndCntLimit_2.Group = Nothing
        Me.txtCndCntLimit_2.GuideText = Nothing
        Me.txtCndCntLimit_2.HighLightText = True
        Me.txtCndCntLimit_2.IsRequired = False
        Me.txtCndCntLimit_2.LinkLabelControl = Nothing
        Me.txtCndCntLimit_2.Location = New System.Drawing.Point(35, 127)
        Me.txtCndCntLimit_2.MaxLength = 3
        Me.txtCndCntLimit_2.Name = "txtCndCntLimit_2"
        Me.txtCndCntLimit_2.Size = New System.Drawing.Size(38, 19)
        Me.txtCndCntLimit_2.TabIndex = 9
        Me.txtCndCntLimit_2.Tag = "9"
        Me.txtCndCntLimit_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCndCntLimit_2.Value = ""
        '
        'txtCndCntLimit_1
        '
        Me.txtCndCntLimit_1.AllowSpace = False
        Me.txtCndCntLimit_1.BackColor = System.Drawing.Color.White
        Me.txtCndCntLimit_1.BgColor = System.Drawing.Color.White
        Me.txtCndCntLimit_1.CanCustomilze = True
        Me.txtCndCntLimit_1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCndCntLimit_1.Format = Nothing
        Me.txtCndCntLimit_1.Group = Nothing
        Me.txtCndCntLimit_1.GuideText = Nothing
        Me.txtCndCntLimit_1.HighLightText = True
        Me.txtCndCntLimit_1.IsRequired = False
        Me.txtCndCntLimit_1.LinkLabelControl = Nothing
        Me.txtCndCntLimit_1.Location = New System.Drawing.Point(35, 96)
        Me.txtCndCntLimit_1.MaxLength = 3
        Me.txtCndCntLimit_1.Name = "txtCndCntLimit_1"
        Me.txtCndCntLimit_1.Size = New System.Drawing.Size(38, 19)
        Me.txtCndCntLimit_1.TabIndex = 1
        Me.txtCndCntLimit_1.Tag = "9"
        Me.txtCndCntLimit_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCndCntLimit_1.Value = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(145, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "重量"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(40, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "個数"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(427, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "下記の条件と一致する場合データは取り込まれずに、破棄またはファイル出力を行います。 "
        '
        'optJokenUsed
        '
        Me.optJokenUsed.AutoSize = True
        Me.optJokenUsed.CanCustomilze = True
        Me.optJokenUsed.Checked = True
        Me.optJokenUsed.Group = Nothing
        Me.optJokenUsed.GuideText = Nothing
        Me.optJokenUsed.Location = New System.Drawing.Point(35, 113)
        Me.optJokenUsed.Name = "optJokenUsed"
        Me.optJokenUsed.Size = New System.Drawing.Size(123, 16)
        Me.optJokenUsed.TabIndex = 0
        Me.optJokenUsed.TabStop = True
        Me.optJokenUsed.Text = "取込条件を使用する"
        Me.optJokenUsed.UseVisualStyleBackColor = True
        Me.optJokenUsed.Value = True
        '
        'optJokenUnused
        '
        Me.optJokenUnused.AutoSize = True
        Me.optJokenUnused.CanCustomilze = True
        Me.optJokenUnused.Group = Nothing
        Me.optJokenUnused.GuideText = Nothing
        Me.optJokenUnused.Location = New System.Drawing.Point(35, 30)
        Me.optJokenUnused.Name = "optJokenUnused"
        Me.optJokenUnused.Size = New System.Drawing.Size(133, 16)
        Me.optJokenUnused.TabIndex = 0
        Me.optJokenUnused.Text = "取込条件を使用しない"
        Me.optJokenUnused.UseVisualStyleBackColor = True
        Me.optJokenUnused.Value = False
        '
        'btnClose
        '
        Me.btnClose.Assembly = ""
        Me.btnClose.CanCustomilze = True
        Me.btnClose.Group = Nothing
        Me.btnClose.GuideText = Nothing
        Me.btnClose.Location = New System.Drawing.Point(38, 654)
        Me.btnClose.Method = ""
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Parameter = ""
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 100
        Me.btnClose.Text = "戻る"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Value = Nothing
        '
        'btnOK
        '
        Me.btnOK.Assembly = ""
        Me.btnOK.CanCustomilze = True
        Me.btnOK.Group = Nothing
        Me.btnOK.GuideText = Nothing
        Me.btnOK.Location = New System.Drawing.Point(904, 654)
        Me.btnOK.Method = ""
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Parameter = ""
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 102
        Me.btnOK.Text = "適用"
        Me.btnOK.UseVisualStyleBackColor = True
        Me.btnOK.Value = Nothing
        '
        'btnDelete
        '
        Me.btnDelete.Assembly = ""
        Me.btnDelete.CanCustomilze = True
        Me.btnDelete.Group = Nothing
        Me.btnDelete.GuideText = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(815, 654)
        Me.btnDelete.Method = ""
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Parameter = ""
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 101
        Me.btnDelete.Text = "クリア"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Value = Nothing
        '
        'Frm420107M05P01V01_F05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 689)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.tabMain)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Frm420107M05P01V01_F05"
        Me.Text = "Form2"
        Me.tabMain.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.btnDeleteType11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDeleteType1n, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlType11.ResumeLayout(False)
        Me.grpDestYubinSbt.ResumeLayout(False)
        CType(Me.frgDestYubinSbt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDestHoreiSbt.ResumeLayout(False)
        CType(Me.frgDestHoreiSbt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDestMotoChakuSbt.ResumeLayout(False)
        CType(Me.frgDestMotoChakuSbt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDestComprintNo.ResumeLayout(False)
        CType(Me.frgDestComprintNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDestSecSbt.ResumeLayout(False)
        CType(Me.frgDestSecSbt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlType1n.ResumeLayout(False)
        Me.pnlType1n.PerformLayout()
        CType(Me.btnClearType1n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frgGrid_1n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeightUnit_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeightUnit_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeightUnit_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCntLimit_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCntLimit_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCntLimit_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeightLimit_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeightLimit_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeightLimit_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.btnDeleteKeishoChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frgKeishoChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.lblShohinUpdKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.lblSyukasakiUpdKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGoirainushiUpdKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTodokesakiUpdKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.btnDeleteTimeChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frgTimeChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.btnDeleteSizeChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frgSizeChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.btnDeleteUserChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frgUserChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.gpbTorikomiJoken.ResumeLayout(False)
        Me.gpbTorikomiJoken.PerformLayout()
        CType(Me.lblCndWeightUnit_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCndWeightUnit_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCndWeightUnit_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCndWeightLimit_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCndWeightLimit_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCndWeightLimit_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtErrFileFullPath_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtErrFileFullPath_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtErrFileFullPath_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImpExceptionSbt_3.ResumeLayout(False)
        Me.ImpExceptionSbt_3.PerformLayout()
        CType(Me.LabelEx24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImpExceptionSbt_2.ResumeLayout(False)
        Me.ImpExceptionSbt_2.PerformLayout()
        CType(Me.LabelEx22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImpExceptionSbt_1.ResumeLayout(False)
        Me.ImpExceptionSbt_1.PerformLayout()
        CType(Me.txtCndCntLimit_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCndCntLimit_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCndCntLimit_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
