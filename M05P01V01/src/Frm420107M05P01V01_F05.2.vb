' Holds the constructor and start-up steps of a settings entry form. The constructor keeps the
' caller's mode, filter name, hashtable data and format type, and loads two code lists (keys "80"
' and "79") into shared tables. Initialize then registers the input controls in m_Controls,
' detaches the third tab page, fills every drop-down, and sets default option choices.
' InitializeForm runs the grid setup and only then the data binding, so the grids already exist
' when data reaches them.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Helpers
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Ipsecurity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Util
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Connection
Imports System

''' <summary>
''' 品種個別設定登録フォームパーシャルクラス(５)
''' </summary>
''' <remarks></remarks>
Partial Public Class Frm420107M05P01V01_F05
    Inherits BaseSubForm

#Region "メンバー変数定義"
    ''' <summary>種類区分マスタの全レコードのコーレクション(補償区分)</summary>
    ''' <remarks></remarks>
    Private Shared m_CvsHojoKbnMst As DataTable = Nothing
    ''' <summary>種類区分マスタの全レコードのコーレクション(証明書)</summary>
    ''' <remarks></remarks>
    Private Shared m_CvsPrintKbnMst As DataTable = Nothing
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>    
    Public Sub New(ByVal argFormMode As String, ByVal argFilterNm As String, ByVal argHtData As System.Collections.Hashtable _
                   , ByVal argFormatSbt As String)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' 初期処理
        If Not SystemContext.Initialize() Then
            ' If system start-up fails, the constructor returns right after InitializeComponent,
            ' leaving the mode, filter, data, format type and both code lists unset.
            Exit Sub
        End If

        ' These fields belong to other parts of this partial class. They keep the caller's
        ' arguments for the later setup and binding steps.
        _mode = argFormMode
        _filterNm = argFilterNm
        htData = argHtData
        _FormatSbt = argFormatSbt
        '種類区分マスタ検索
        m_CvsHojoKbnMst = T070SigStgMst.GetCodeList("80")        '補償区分一覧の取得
        ' Both code-list tables are Shared, so every instance of this form reads the same tables,
        ' and each new instance reloads them for all.
        m_CvsPrintKbnMst = T070SigStgMst.GetCodeList("79")       '証明書区分一覧の取得
    End Sub
#End Region

#Region "初期処理"
    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub Initialize()
        ' The base setup runs first, and only then are this form's title and controls configured.
        MyBase.Initialize()

        'フォームの設定
        Me.Text = FORM_NM

        '----------------------------------------------------------------------
        'コントロールのリストへの追加
        '----------------------------------------------------------------------
        '１品種１明細
        m_Controls.Add(optType1n)
        m_Controls.Add(frgGrid_1n)
        m_Controls.Add(txtCntLimit_1)
        m_Controls.Add(txtWeightLimit_1)
        m_Controls.Add(cboDestYubinSbt_1)
        m_Controls.Add(cboDestHoreiSbt_1)
        m_Controls.Add(cboDestMotoChakuSbt_1)
        m_Controls.Add(cboDestSecSbt_1)
        m_Controls.Add(txtDestComprintNo_1)
        '１品種１明細
        m_Controls.Add(txtCntLimit_2)
        m_Controls.Add(txtWeightLimit_2)
        m_Controls.Add(cboDestYubinSbt_2)
        m_Controls.Add(cboDestHoreiSbt_2)
        m_Controls.Add(cboDestMotoChakuSbt_2)
        m_Controls.Add(cboDestSecSbt_2)
        m_Controls.Add(txtDestComprintNo_2)
        '１品種１明細
        m_Controls.Add(txtCntLimit_3)
        m_Controls.Add(txtWeightLimit_3)
        m_Controls.Add(cboDestYubinSbt_3)
        m_Controls.Add(cboDestHoreiSbt_3)
        m_Controls.Add(cboDestMotoChakuSbt_3)
        m_Controls.Add(cboDestSecSbt_3)
        m_Controls.Add(txtDestComprintNo_3)
        '１品種複数明細
        m_Controls.Add(optType11)
        m_Controls.Add(frgDestYubinSbt)
        m_Controls.Add(frgDestHoreiSbt)
        m_Controls.Add(frgDestMotoChakuSbt)
        m_Controls.Add(frgDestSecSbt)
        m_Controls.Add(frgDestComprintNo)
        '条件反映項目タグ
        m_Controls.Add(frgUserChange)
        m_Controls.Add(frgTimeChange)
        m_Controls.Add(frgSizeChange)
        m_Controls.Add(frgKeishoChange)
        '上書き項目
        m_Controls.Add(cboTodokesakiUpdKbn)
        m_Controls.Add(cboGoirainushiUpdKbn)
        m_Controls.Add(cboSyukasakiUpdKbn)
        m_Controls.Add(cboSyohinMst)
        '取込項目条件フィルター
        m_Controls.Add(optJokenUnused)
        m_Controls.Add(optJokenUsed)
        m_Controls.Add(txtCndCntLimit_1)
        m_Controls.Add(txtCndWeightLimit_1)
        m_Controls.Add(optImpExceptionSbt_D_1)
        m_Controls.Add(optImpExceptionSbt_U_1)
        m_Controls.Add(txtErrFileFullPath_1)
        m_Controls.Add(txtCndCntLimit_2)
        m_Controls.Add(txtCndWeightLimit_2)
        m_Controls.Add(optImpExceptionSbt_D_2)
        m_Controls.Add(optImpExceptionSbt_U_2)
        m_Controls.Add(txtErrFileFullPath_2)
        m_Controls.Add(txtCndCntLimit_3)
        m_Controls.Add(txtCndWeightLimit_3)
        m_Controls.Add(optImpExceptionSbt_D_3)
        m_Controls.Add(optImpExceptionSbt_U_3)
        m_Controls.Add(txtErrFileFullPath_3)

        ' Removing TabPage3 from tabMain takes that page off the tab strip. The page object itself
        ' is not disposed here.
        Me.tabMain.Controls.Remove(TabPage3)

        'DropDownListの設定（アイテムの設定）
        Me.cboDestYubinSbt_1.SetItems(True)
        Me.cboDestHoreiSbt_1.SetItems(True)
        Me.cboDestMotoChakuSbt_1.SetItems(True)
        Me.cboDestSecSbt_1.SetItems(True)
        Me.cboDestYubinSbt_2.SetItems(True)
        Me.cboDestHoreiSbt_2.SetItems(True)
        Me.cboDestMotoChakuSbt_2.SetItems(True)
        Me.cboDestSecSbt_2.SetItems(True)
        Me.cboDestYubinSbt_3.SetItems(True)
        Me.cboDestHoreiSbt_3.SetItems(True)
        Me.cboDestMotoChakuSbt_3.SetItems(True)
        Me.cboDestSecSbt_3.SetItems(True)
        Me.cboTodokesakiUpdKbn.SetItems(True)
        Me.cboGoirainushiUpdKbn.SetItems(True)
        Me.cboSyukasakiUpdKbn.SetItems(True)
        Me.cboSyohinMst.SetItems(True)
        'DropDownの設定（アイテムの設定）
        Dim cvsPrintType As DataTable = T070PrtLblCnfMst.SelectPrintNoDropDownItems()
        ' A new row is inserted at index 0, so each print-type drop-down starts with an empty
        ' choice before the rows returned by the query.
        cvsPrintType.Rows.InsertAt(cvsPrintType.NewRow, 0)

        Me.txtDestComprintNo_1.DisplayMember = "report_type_nm"
        Me.txtDestComprintNo_1.ValueMember = "comprint_no"
        ' Each combo gets its own Copy of the table. If the same DataTable were bound to several
        ' combos in one binding context, they would share a position, and choosing an item in one
        ' would change the others.
        Me.txtDestComprintNo_1.DataSource = cvsPrintType.Copy

        Me.txtDestComprintNo_2.DisplayMember = "report_type_nm"
        Me.txtDestComprintNo_2.ValueMember = "comprint_no"
        Me.txtDestComprintNo_2.DataSource = cvsPrintType.Copy

        Me.txtDestComprintNo_3.DisplayMember = "report_type_nm"
        Me.txtDestComprintNo_3.ValueMember = "comprint_no"
        Me.txtDestComprintNo_3.DataSource = cvsPrintType.Copy

        '初期値の設定
        Me.optType1n.Checked = True
        ' The defaults select the first layout type, the unused condition filter, and the first
        ' import-exception choice in each of the three condition rows, so every option group
        ' starts with one item checked.
        Me.optJokenUnused.Checked = True
        Me.optImpExceptionSbt_D_1.Checked = True
        Me.optImpExceptionSbt_D_2.Checked = True
        Me.optImpExceptionSbt_D_3.Checked = True


        '削除ボタンの制御
        Me.btnDelete.Visible = False
    End Sub
#End Region

#Region "フォーム初期化"
    ''' <summary>
    ''' フォーム初期化
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitializeForm()
        ' The base form setup runs first. InitializeGrid must come before BindFormData so that the
        ' grid layout is in place before the bound data is loaded into it.
        MyBase.InitializeForm()

        'グリッドの初期設定(item_setting削除）
        Me.InitializeGrid()

        'データバインド処理
        Me.BindFormData()
    End Sub


#End Region


End Class
