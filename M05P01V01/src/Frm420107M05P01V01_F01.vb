' Lists import and output filter definitions on two tabs and lets the user add, edit, copy,
' delete, export and import them. Each action checks the selected tab (index 0 means input kind
' "1", otherwise output kind "2") and that tab's selected grid row. It then runs a dialog or
' database work and calls SearchData to rebind both grids. Delete, export and import work on the
' same six tables keyed by data name, and the table names the export writes are the ones the
' import looks for, so the two must stay in step. Deleting also rewrites an XML work file in the
' Configuration folder under the application's startup path.
Imports Priralor.Connection
Imports C1.Win.C1FlexGrid
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class Frm420107M05P01V01_F01
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseForm

#Region "定数"

    '画面ID
    Public Const FORM_ID As String = "420107M05P01V01"
    'プログラム名
    Public Const FORM_NM As String = "取込出力フィルタ一覧"

    '取込出力区分
    Public Const IOKBN_INPUT As String = "1"
    Public Const IOKBN_OUTPUT As String = "2"

#End Region

    ''' <summary>
    ''' Set to True in SearchData when mlt_add_mode_kbn is "1". Nothing in this class sets it back
    ''' to False, so once set it stays True for the life of the form.
    ''' </summary>
    Public m_Conveni As Boolean = False
    Private _selectRowData As DataRow = Nothing '画面選択行情報

#Region "初期処理"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        If Not Z01I01V01.Configuration.SystemContext.Initialize() Then Return
    End Sub

    ''' <summary>
    ''' Columns must be locked before SearchData binds data. With AutoGenerateColumns off, the grids
    ''' keep the columns set up in the designer.
    ''' </summary>
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        '処理名設定
        Me.ProgramName = FORM_NM
        '実行確認用メッセージのタイトルとなる画面名
        Me.Text = FORM_NM
        'Log機能で使用している
        Me.FormID = FORM_ID

        InitializeGrid()
        SearchData()

    End Sub

    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()
        '画面の初期化
        ClearControlsValue()
        '修正ボタンをディセイブルする
        SetButtonEnable("修正", False)
    End Sub

    ''' <summary>
    ''' The columns are looked up by name, so each grid must already define data_nm, filter_sbt_nm
    ''' and upd_ymd.
    ''' </summary>
    Private Sub InitializeGrid()
        frgGridInput.Cols("data_nm").AllowEditing = False
        frgGridInput.Cols("filter_sbt_nm").AllowEditing = False
        frgGridInput.Cols("upd_ymd").AllowEditing = False

        frgGridOutput.Cols("data_nm").AllowEditing = False
        frgGridOutput.Cols("filter_sbt_nm").AllowEditing = False
        frgGridOutput.Cols("upd_ymd").AllowEditing = False
    End Sub

#End Region

    ''' <summary>
    ''' Only the input grid is emptied here; the output grid keeps its rows.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ClearControlsValue(Z01I01V01.Controls.GroupKey.Group2)
        frgGridInput.DataSource = New DataTable()
    End Sub

    ''' <summary>
    ''' コントロール値取得
    ''' </summary>
    ''' <param name="control"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ControlComGetter(ByVal control As Z01I01V01.Controls.IControlEx) As String
        If control.GetType.Equals(GetType(Z01I01V01.Controls.EditText)) Then
            Return DirectCast(control, Z01I01V01.Controls.EditText).Text
        ElseIf control.GetType.Equals(GetType(Z01I01V01.Controls.EditNumber)) Then
            Return DirectCast(control, Z01I01V01.Controls.EditNumber).Text
        ElseIf control.GetType.Equals(GetType(Z01I01V01.Controls.EditDate)) Then
            Return DirectCast(control, Z01I01V01.Controls.EditDate).Text
        ElseIf control.GetType.Equals(GetType(Z01I01V01.Controls.DropDown)) Then
            If DirectCast(control, Z01I01V01.Controls.DropDown).SelectedValue Is Nothing Then
                Return ""
            End If
            Return DirectCast(control, Z01I01V01.Controls.DropDown).SelectedValue.ToString()
        ElseIf control.GetType.Equals(GetType(Z01I01V01.Controls.CheckBoxEx)) Then
            If DirectCast(control, Z01I01V01.Controls.CheckBoxEx).Checked Then
                Return "1"
            Else
                Return "0"
            End If
        Else
            Return ""
        End If
    End Function

    Private Sub Frm420107M28P01V01_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.A AndAlso (e.KeyData And Keys.Control) = Keys.Control Then
            Return
        End If
    End Sub

    Private Sub frgGrid_EnterCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles frgGridInput.EnterCell

    End Sub

    ''' <summary>
    ''' Rebuilds both grids from the database and resets each grid's selection with Select(-1, -1,
    ''' -1, -1). After any refresh, no row is selected until the user picks one.
    ''' </summary>
    Private Sub SearchData()
        Me.frgGridInput.AutoGenerateColumns = False
        Dim mstStgInpOupHer As DataTable = Z01I01V01.Entity.T070MstStgInpOupHer.GetMstStgInpOupHerData(IOKBN_INPUT)

        If Z01I01V01.Configuration.SystemContext.MemberDic.mlt_add_mode_kbn = "1" Then
            '無効時は楽天向け取込設定は一覧に出力しない
            m_Conveni = True
        End If

        ' Rows are only marked by Delete, so the loop index stays valid while it runs.
        ' AcceptChanges then removes the marked rows before binding.
        If mstStgInpOupHer.Rows.Count > 0 Then
            If m_Conveni = False Then
                ' The row whose format_sbt equals this literal is dropped only while m_Conveni is
                ' False.
                For i As Integer = 0 To mstStgInpOupHer.Rows.Count - 1
                    If mstStgInpOupHer.Rows(i)("format_sbt").ToString = "RAKUTEN_CONVENIENCE" Then mstStgInpOupHer.Rows(i).Delete()
                Next
                mstStgInpOupHer.AcceptChanges()
            End If

            'アクセス権限「一の一括明細固定長取込を可能をする」が"使用する(1)"でない場合、一の一括明細固定長削除
            If Z01I01V01.Configuration.SystemContext.MemberDic.FixLnkageUtlPbyFlg <> "1" Then
                ' A second pass with the same mark-then-AcceptChanges pattern, for "ITTAI_MT" rows
                ' when FixLnkageUtlPbyFlg is not "1".
                For i As Integer = 0 To mstStgInpOupHer.Rows.Count - 1
                    If mstStgInpOupHer.Rows(i)("format_sbt").ToString = "ITTAI_MT" Then mstStgInpOupHer.Rows(i).Delete()
                Next
                mstStgInpOupHer.AcceptChanges()
            End If
        End If
        Me.frgGridInput.DataSource = mstStgInpOupHer
        Me.frgGridInput.Select(-1, -1, -1, -1)
        '出力
        Me.frgGridOutput.AutoGenerateColumns = False
        ' The output list gets none of the input list's row filtering.
        Dim mstStgInpOupHer2 As DataTable = Z01I01V01.Entity.T070MstStgInpOupHer.GetMstStgInpOupHerData(IOKBN_OUTPUT)
        Me.frgGridOutput.DataSource = mstStgInpOupHer2
        Me.frgGridOutput.Select(-1, -1, -1, -1)
    End Sub

#Region "登録"
    ''' <summary>
    ''' Asks the S02 dialog for a screen kind and file name. The kind selects the edit form opened
    ''' in "new" mode: "1" opens F02 and "2" opens F03.
    ''' </summary>
    Public Sub Insert()

        Dim cdDispName As String = String.Empty  '画面識別名称
        Dim fileNm As String = String.Empty
        Dim selectioKbn As String = IOKBN_INPUT

        If Me.tabMain.SelectedIndex = 0 Then
            selectioKbn = IOKBN_INPUT
        Else
            selectioKbn = IOKBN_OUTPUT
        End If
        Dim subFrame As New Frm420107M05P01V01_S02(selectioKbn)

        ' Any result other than OK ends the command with no change and no refresh.
        If DialogResult.OK <> subFrame.showSubDialog(cdDispName, fileNm) Then
            Return
        End If
        ' The list stays hidden while the modal edit form is open. It is shown and refreshed
        ' afterwards, whichever form ran or if neither did.
        Me.Hide()
        Dim frm As Form
        '画面識別名称によりて
        If cdDispName = IOKBN_INPUT Then
            'コンビニエンス(1)の場合:COF1
            frm = New Frm420107M05P01V01_F02("new", fileNm, selectioKbn, "")
            frm.ShowDialog()
        ElseIf cdDispName = IOKBN_OUTPUT Then
            '明細取込を出力する(2)の場合:COF2
            frm = New Frm420107M05P01V01_F03("new", fileNm, selectioKbn, "")
            frm.ShowDialog()
        End If
        Me.Show()

        SearchData()
    End Sub
#End Region

#Region "修正"
    ''' <summary>
    ''' Reads data_nm, filter_sbt and data_ptn from the selected row. filter_sbt chooses F02 or F03
    ''' the same way Insert does, but in "modify" mode with the existing data name.
    ''' </summary>
    Public Sub Modify()

        Dim dataNm As String   '取込出力名
        Dim fileNm As String   '取込出力パターンコード
        Dim cdDispName As String   '画面識別名称
        Dim rowView As DataRowView
        Dim selectRow As Row = Nothing
        Dim selectioKbn As String = IOKBN_INPUT

        If Me.tabMain.SelectedIndex = 0 Then
            selectioKbn = IOKBN_INPUT
            selectRow = Me.frgGridInput.Rows(Me.frgGridInput.RowSel)
        Else
            selectioKbn = IOKBN_OUTPUT
            selectRow = Me.frgGridOutput.Rows(Me.frgGridOutput.RowSel)
        End If

        ' The grid row's DataSource is the bound DataRowView, which gives access to columns that
        ' the grid does not show.
        rowView = DirectCast(selectRow.DataSource, DataRowView)
        dataNm = DBHelper.GetString(rowView.Row("data_nm"))
        cdDispName = DBHelper.GetString(rowView.Row("filter_sbt"))
        fileNm = DBHelper.GetString(rowView.Row("data_ptn"))
        Me.Hide()
        Dim frm As Form
        '画面識別名称によりて
        If cdDispName = IOKBN_INPUT Then
            'コンビニエンス(1)の場合:COF1
            frm = New Frm420107M05P01V01_F02("modify", fileNm, selectioKbn, dataNm)
            frm.ShowDialog()
        ElseIf cdDispName = IOKBN_OUTPUT Then
            '明細取込を出力する(2)の場合:COF2
            frm = New Frm420107M05P01V01_F03("modify", fileNm, selectioKbn, dataNm)
            frm.ShowDialog()
        End If
        Me.Show()

        SearchData()
    End Sub
#End Region

#Region "復帰"
    Public Sub Fukki()

    End Sub
#End Region

#Region "削除"

    ''' <summary>
    ''' Returns early when the active tab's grid has no selected row, and again if the user answers
    ''' No. The default button is No.
    ''' </summary>
    Public Sub Delete()
        Dim selectRow As Row = Nothing
        Dim rowView As DataRowView
        Dim selectioKbn As String = IOKBN_INPUT
        If Me.tabMain.SelectedIndex = 0 Then
            selectioKbn = IOKBN_INPUT
            If Me.frgGridInput.RowSel < 0 Then Return
            selectRow = Me.frgGridInput.Rows(Me.frgGridInput.RowSel)
        Else
            selectioKbn = IOKBN_OUTPUT
            If Me.frgGridOutput.RowSel < 0 Then Return
            selectRow = Me.frgGridOutput.Rows(Me.frgGridOutput.RowSel)
        End If
        rowView = DirectCast(selectRow.DataSource, DataRowView)

        Dim dataNm As String = DBHelper.GetString(rowView.Row("data_nm"))

        Dim msg As String

        msg = MessageManger.GetMessage("I0742010008", dataNm)

        If MessageBox.Show(msg, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Return
        End If

        ' All six deletes are keyed by the same data name in one transaction, so a failure in any
        ' of them rolls back every table.
        Using access As DataAccess = DataAccess.GetInstance()
            Try
                access.BeginTransaction()
                '取込／出力フォーマット情報
                Z01I01V01.Entity.T070MstStgInpOupHer.DeleteData(access, dataNm)
                '取込／出力フォーマット明細情報
                Z01I01V01.Entity.T070MstStgInpOupBDw.DeleteData(access, dataNm)
                '取込／出力フォーマット付帯情報
                Z01I01V01.Entity.T070MstStgAuxInpOupBDw.DeleteData(access, dataNm)
                '配達区分情報
                Z01I01V01.Entity.T070MstConvrnDlvCla.DeleteData(access, dataNm)
                'コンビニ郵便番号情報
                Z01I01V01.Entity.T070MstConvrnCod.DeleteData(access, dataNm)
                '抽出条件項目情報
                Z01I01V01.Entity.T070MstCndCaptur.DeleteData(access, dataNm)

                access.Commit()

                ' The grids are refreshed only after commit. The work file is updated last, and
                ' SaveFormInfo returns quietly if the Configuration folder is missing.
                SearchData()

                'フォーム情報ワークファイルの削除
                SaveFormInfo(dataNm)
            Catch ex As Exception
                access.Rollback()
                Throw ex
            End Try
        End Using
    End Sub
#End Region

#Region "Grid行追加時のイベント"
    Private Sub frgGrid_SelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles frgGridInput.SelChange
        If Me.frgGridInput.RowSel >= 0 Then

            SetButtonEnable("修正", True)

        Else
            SetButtonEnable("修正", False)
        End If
    End Sub
    Private Sub frgGridOutput_SelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles frgGridOutput.SelChange
        If Me.frgGridOutput.RowSel >= 0 Then

            SetButtonEnable("修正", True)

        Else
            SetButtonEnable("修正", False)
        End If
    End Sub
#End Region

#Region "Tabページ切替え時のイベント"
    ''' <summary>
    ''' Keeps the 修正 button in step with the grid on the tab just shown, because each grid keeps its
    ''' own RowSel.
    ''' </summary>
    Private Sub tabMain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabMain.SelectedIndexChanged
        If Me.tabMain.SelectedIndex = 0 Then
            If Me.frgGridInput.RowSel >= 0 Then

                SetButtonEnable("修正", True)

            Else
                SetButtonEnable("修正", False)
            End If
        Else
            If Me.frgGridOutput.RowSel >= 0 Then

                SetButtonEnable("修正", True)

            Else
                SetButtonEnable("修正", False)
            End If
        End If
    End Sub
#End Region

#Region "複写"
    Public Sub Copy()
        Dim selectioKbn As String = IOKBN_INPUT '取込出力区分
        Dim dataGridView1 As Z01I01V01.Controls.FlexGridEx = Nothing
        If Me.tabMain.SelectedIndex = 0 Then
            selectioKbn = IOKBN_INPUT
            dataGridView1 = Me.frgGridInput
        Else
            selectioKbn = IOKBN_OUTPUT
            dataGridView1 = Me.frgGridOutput
        End If

        Dim dataNm As String = String.Empty  '取込出力名
        ' The name is read from column 1 of the selected row only when RowSel is greater than 0.
        ' Otherwise the S01 dialog receives an empty name.
        If dataGridView1.RowSel > 0 Then
            dataNm = dataGridView1(dataGridView1.RowSel, 1).ToString()
        End If

        Dim subFame As New Frm420107M05P01V01_S01(selectioKbn, dataNm)
        subFame.ShowDialog()

        SearchData()
    End Sub
#End Region

    ''' <summary>
    ''' 取込
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InputFile()
        Dim filePath As String = "" '取込ファイルパス
        Dim dst As New DataSet
        OpenFileDialog.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        OpenFileDialog.Filter = "ZIP形式(*.zip)|*.zip"

        '開くボタン押して、ファイル選択してください
        If OpenFileDialog.ShowDialog() <> DialogResult.OK Then
            Return
        End If
        '指定したファイルパスの取得
        filePath = OpenFileDialog.FileName

        'COM_CONSTANTS
        Dim drConstants As DataRow = Z01I01V01.Entity.T070SigStgMst.FindByPrimaryKey("60", "1")
        Dim pass As String = ""
        If Not drConstants Is Nothing Then
            pass = DBHelper.GetString(drConstants("CONSTANT01"))
        End If

        'ZIPファイルの解凍	
        dst.ReadXml(Z01I01V01.ZipUtility.UnZip(filePath, pass))

        Using access As DataAccess = DataAccess.GetInstance()
            Try
                Dim dfTable As New DataTable
                Dim dwTable As New DataTable
                Dim ptDwTable As New DataTable
                Dim convenienceOperation As New DataTable
                Dim postNoTable As New DataTable
                Dim conditionItem As New DataTable
                Dim io_kbn As String = String.Empty
                If dst.Tables.Contains("MstStgInpOupHerDt") Then
                    dfTable = dst.Tables("MstStgInpOupHerDt")
                    ' io_kbn comes from the first header row and is passed only to the detail
                    ' table's UpdateData.
                    io_kbn = dfTable.Rows(0)("io_kbn").ToString.Trim
                End If
                If dst.Tables.Contains("MstStgInpOupBDw") Then dwTable = dst.Tables("MstStgInpOupBDw")
                If dst.Tables.Contains("MstStgAuxInpOupBDw") Then ptDwTable = dst.Tables("MstStgAuxInpOupBDw")
                If dst.Tables.Contains("MstConvrnDlvCla") Then convenienceOperation = dst.Tables("MstConvrnDlvCla")
                If dst.Tables.Contains("MstConvrnCod") Then postNoTable = dst.Tables("MstConvrnCod")
                If dst.Tables.Contains("MstCndCaptur") Then conditionItem = dst.Tables("MstCndCaptur")

                Dim oldName As String = ""
                ' With no header row, nothing is written. The Return leaves the Using block, which
                ' disposes the access object before any transaction has begun.
                If dfTable.Rows.Count > 0 Then
                    oldName = DBHelper.GetString(dfTable.Rows(0)("data_nm"))
                Else
                    Return
                End If
                '新取込出力名取得
                Dim newName As String = ""
                Dim testMstStgInpOupHerDt As DataTable
                Dim j As Integer
                ' Finds an unused name. For example, if "Sample" exists it becomes "Sample_001".
                ' If that also exists, the text after the last "_" is cut off and "_002" is added.
                ' An imported name "My_Filter" that already exists becomes "My_001", because the
                ' cut always removes from the last underscore.
                For j = 0 To Integer.MaxValue
                    testMstStgInpOupHerDt = Z01I01V01.Entity.T070MstStgInpOupHer.GetMstStgInpOupHerDataByKey(oldName)
                    If testMstStgInpOupHerDt.Rows.Count > 0 Then
                        If oldName.LastIndexOf("_") >= 0 Then
                            oldName = oldName.Substring(0, oldName.LastIndexOf("_"))
                        End If
                        oldName &= "_" & (j + 1).ToString().PadLeft(3, "0"c)
                    Else
                        Exit For
                    End If
                Next j
                newName = oldName

                ' Every row in all six tables is renamed to the new name before any write.
                ' UpdateNewData also sets ins_ymd and upd_ymd to the current time.
                UpdateNewData("data_nm", newName, dfTable)
                UpdateNewData("filter_nm", newName, dwTable)
                UpdateNewData("filter_nm", newName, ptDwTable)
                UpdateNewData("filter_nm", newName, convenienceOperation)
                UpdateNewData("filter_nm", newName, postNoTable)
                UpdateNewData("filter_nm", newName, conditionItem)

                ' The transaction starts only after renaming, so the name lookups above run
                ' outside it. All six UpdateData calls commit together or roll back together.
                access.BeginTransaction()
                '取込／出力フォーマット情報				
                Z01I01V01.Entity.T070MstStgInpOupHer.UpdateData(access, dfTable)
                '取込／出力フォーマット明細情報							
                Z01I01V01.Entity.T070MstStgInpOupBDw.UpdateData(access, dwTable, io_kbn, newName)
                '取込／出力フォーマット付帯情報							
                Z01I01V01.Entity.T070MstStgAuxInpOupBDw.UpdateData(access, ptDwTable, newName)
                '配達区分情報							
                Z01I01V01.Entity.T070MstConvrnDlvCla.UpdateData(access, convenienceOperation, newName)
                'コンビニ郵便番号情報							
                Z01I01V01.Entity.T070MstConvrnCod.UpdateData(access, postNoTable, newName)
                '抽出条件項目情報							
                Z01I01V01.Entity.T070MstCndCaptur.UpdateData(access, conditionItem, newName)

                access.Commit()
                SearchData()

            Catch ex As Exception
                access.Rollback()
                Throw ex
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' 出力
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub OutputFile()

        Dim dataNm As String   '取込出力名
        Dim selectRow As Row = Nothing
        Dim rowView As DataRowView
        Dim selectioKbn As String = IOKBN_INPUT
        ' Like Delete, this does nothing when the active tab's grid has no selected row.
        If Me.tabMain.SelectedIndex = 0 Then
            selectioKbn = IOKBN_INPUT
            If Me.frgGridInput.RowSel < 0 Then Return
            selectRow = Me.frgGridInput.Rows(Me.frgGridInput.RowSel)
        Else
            selectioKbn = IOKBN_OUTPUT
            If Me.frgGridOutput.RowSel < 0 Then Return
            selectRow = Me.frgGridOutput.Rows(Me.frgGridOutput.RowSel)
        End If
        rowView = DirectCast(selectRow.DataSource, DataRowView)
        dataNm = DBHelper.GetString(rowView.Row("data_nm"))

        Dim msg As String
        msg = MessageManger.GetMessage("I0742010011", dataNm)

        ' Only Cancel stops the export. Closing the save dialog without OK then ends it silently.
        If MessageBox.Show(msg, "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Cancel Then Return

        'COM_CONSTANTS
        Dim drConstants As DataRow = Z01I01V01.Entity.T070SigStgMst.FindByPrimaryKey("11", "1")
        Dim pass As String = ""
        Dim fName As String = ""
        If Not drConstants Is Nothing Then
            pass = DBHelper.GetString(drConstants("CONSTANT01"))
        End If

        Me.SaveFileDialog.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' The suggested save name is CONSTANT01 of key ("11","1") up to its last dot, or the whole
        ' value when it has no dot. The same value is also passed to ZipFile as its third argument.
        If pass.LastIndexOf(".") >= 0 Then
            Me.SaveFileDialog.FileName = pass.Substring(0, pass.LastIndexOf("."))
        Else
            Me.SaveFileDialog.FileName = pass
        End If
        Me.SaveFileDialog.Filter = "ZIP形式(*.zip)|*.zip"
        '保存
        If Me.SaveFileDialog.ShowDialog() = DialogResult.OK Then
            fName = Me.SaveFileDialog.FileName

            ' The rows for the selected name are gathered from all six tables into one DataSet and
            ' zipped as XML text. For export, the detail tables are also filtered by the current
            ' tab's kind.
            Dim dstData As DataSet
            Try
                'MstStgInpOupHer
                Dim dt1 As DataTable = Z01I01V01.Entity.T070MstStgInpOupHer.GetMstStgInpOupHerDataByKey(dataNm)
                'MstStgInpOupBDw
                Dim dt2 As DataTable = Z01I01V01.Entity.T070MstStgInpOupBDw.GetDataByFilter(dataNm, selectioKbn)
                'MstStgAuxInpOupBDw
                Dim dt3 As DataTable = Z01I01V01.Entity.T070MstStgAuxInpOupBDw.GetDataByFilter(dataNm, selectioKbn)
                'MstConvrnDlvCla
                Dim dt4 As DataTable = Z01I01V01.Entity.T070MstConvrnDlvCla.GetMstConvrnDlvClaData(dataNm, "")
                'MstConvrnCod
                Dim dt5 As DataTable = Z01I01V01.Entity.T070MstConvrnCod.GetMstConvrnCodData(dataNm, "")
                'MstCndCaptur
                Dim dt6 As DataTable = Z01I01V01.Entity.T070MstCndCaptur.GetMstCndCapturData(dataNm)
                ' These table names are the contract with InputFile, which looks them up with
                ' Tables.Contains. Renaming one here makes an import skip that table.
                dt1.TableName = "MstStgInpOupHerDt"
                dt2.TableName = "MstStgInpOupBDw"
                dt3.TableName = "MstStgAuxInpOupBDw"
                dt4.TableName = "MstConvrnDlvCla"
                dt5.TableName = "MstConvrnCod"
                dt6.TableName = "MstCndCaptur"
                dstData = New DataSet
                dstData.Tables.Add(dt1)
                dstData.Tables.Add(dt2)
                dstData.Tables.Add(dt3)
                dstData.Tables.Add(dt4)
                dstData.Tables.Add(dt5)
                dstData.Tables.Add(dt6)

                'COM_CONSTANTS
                Dim drConstants2 As DataRow = Z01I01V01.Entity.T070SigStgMst.FindByPrimaryKey("60", "1")
                Dim pass2 As String = ""
                If Not drConstants2 Is Nothing Then
                    pass2 = DBHelper.GetString(drConstants2("CONSTANT01"))
                End If
                Z01I01V01.ZipUtility.ZipFile(dstData.GetXml(), fName, pass, 0, pass2)
            Catch ex As Exception
                Throw ex
            Finally
            End Try
        End If

    End Sub

    ''' <summary>
    ''' An empty table, which is what InputFile uses for an absent section, is a no-op. Any row
    ''' present must have the named column plus ins_ymd and upd_ymd.
    ''' </summary>
    Private Sub UpdateNewData(ByVal filterNmColNm As String, ByVal filterNm As String, ByVal dataTable As DataTable)
        For Each dataRow As DataRow In dataTable.Rows
            dataRow(filterNmColNm) = filterNm
            dataRow("ins_ymd") = DateTime.Now
            dataRow("upd_ymd") = DateTime.Now
        Next
    End Sub

#Region "フォーム情報ワークファイルの更新"
    ''' <summary>
    ''' フォーム情報ワークファイルの更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveFormInfo(ByVal argFilterNM As String)
        Dim fs As System.IO.FileStream = Nothing
        Dim sw As System.IO.StreamWriter = Nothing
        Dim FilePath As String
        Dim ConfigPath As String

        ConfigPath = Application.StartupPath & "\Configuration"
        If Not System.IO.Directory.Exists(ConfigPath) Then
            Return
        End If
        FilePath = ConfigPath & "\" & "FilterForm.xml"

        Dim ds As DataSet
        Dim dt As DataTable
        ds = LoadFormInfo() 'フォーム情報ワークファイルの読込
        dt = ds.Tables(0)

        ' The file is removed before the rewrite, so the rewrite always starts from an empty file.
        If System.IO.File.Exists(FilePath) Then System.IO.File.Delete(FilePath)

        Try
            Dim flag As Boolean = True

            ' Exit For stops after one removal. That also avoids using an index that would shift
            ' after RemoveAt.
            For i As Integer = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("com_member_id") = Z01I01V01.Configuration.SystemContext.ComMemberID.Trim Then
                    If dt.Rows(i).Item("com_pc_id") = Z01I01V01.Configuration.SystemContext.ComPcID.Trim Then
                        If dt.Rows(i).Item("login_group_id") = Z01I01V01.Configuration.SystemContext.LoginGroupID.Trim Then
                            If dt.Rows(i).Item("login_user_id") = Z01I01V01.Configuration.SystemContext.LoginUserID.Trim Then
                                If dt.Rows(i).Item("data_nm") = argFilterNM Then
                                    dt.Rows.RemoveAt(i)
                                    Exit For
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            If dt.Rows.Count > 0 Then
                fs = New System.IO.FileStream(FilePath, System.IO.FileMode.Create)  'フォーム情報ワークファイルの作成
                ' The XML is written with UTF-16 encoding through Encoding.Unicode.
                sw = New System.IO.StreamWriter(fs, System.Text.Encoding.Unicode)
                sw.Write(ds.GetXml())
                sw.Flush()
                sw.Close()
                fs.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "フォーム情報ワークファイルの読込"
    ''' <summary>
    ''' フォーム情報ワークファイルの読込
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function LoadFormInfo() As DataSet
        Dim ds As New DataSet
        Dim dt As New DataTable
        Dim FilePath As String
        Dim ConfigPath As String

        ConfigPath = Application.StartupPath & "\Configuration"
        FilePath = ConfigPath & "\" & "FilterForm.xml"

        dt.Columns.Add("com_member_id")
        dt.Columns.Add("com_pc_id")
        dt.Columns.Add("login_group_id")
        dt.Columns.Add("login_user_id")
        dt.Columns.Add("io_kbn")
        dt.Columns.Add("data_ptn")
        dt.Columns.Add("data_nm")
        dt.Columns.Add("file_path")
        dt.Columns.Add("Flg")

        Try
            If System.IO.File.Exists(FilePath) = True Then
                ds.ReadXml(FilePath)                                'フォーム情報ワークファイルの読込
            End If
        Catch ex As Exception
        Finally
            ' When the file is read successfully, the template is not added, and Tables(0) has
            ' whatever columns the file held.
            If ds.Tables.Count = 0 Then
                ds.Tables.Add(dt)
            End If
        End Try
        Return ds
    End Function
#End Region


End Class
