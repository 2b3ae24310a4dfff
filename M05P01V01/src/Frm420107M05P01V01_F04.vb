' Lets the user build import-assist settings for the rows of the parent form's grid, using a
' sample of the import file as a guide. The constructor reads the parent's delimiter, charset,
' header flag and file path. Initialize then works out the column count and works on a copy of the
' parent grid's table. It marks the chosen row, reads up to a sample of records into DataArrayList
' and shows them in frgGrid through SetGridData. Add and Del edit the display text in txtSetValue
' and the encoded tmpSetValue in step. Previous, Next and Close write the controls back into the
' copy through SetFormData, and only Close hands the copy back to the parent grid.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports Excel = Microsoft.Office.Interop.Excel

Public Class Frm420107M05P01V01_F04
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    Public Const FORM_ID As String = "420107M05P01V01" '文字列定数の宣言
    Public Const FORM_NM As String = "取込補助設定" '文字列定数の宣言

    'フィールド宣言
    Private m_Member As String
    Private m_UserID As String
    Private m_GroupID As String
    Private m_ProgramName As String
    Private m_FormID As String

    Private _mode As String = String.Empty
    Private _fieldNm As String = String.Empty
    Private m_filePath As String = String.Empty
    Private _form As Frm420107M05P01V01_F03 '入出力定義設定(親form)
    ''' <summary>
    ''' Number of columns offered in cboColumnSeqNo and built into frgGrid. It comes from
    ''' Get_Field_Cnt or from the S03 form's Execute. SetGridData lowers it to the width of the
    ''' first sampled row. A negative value makes Initialize close the form.
    ''' </summary>
    Public m_ColumnCnt As Integer

    ''' <summary>
    ''' Field delimiter taken from the parent's cboKugiriKbn code. It stays empty when the code
    ''' matches none of the listed cases.
    ''' </summary>
    Private m_strSpliter As String

    ''' <summary>
    ''' Set in Initialize. It is False when the file is missing, when the column count had to come
    ''' from the S03 form, or when reading failed. It is True otherwise, including a zero count when
    ''' the data form is "3". GetData only reads the file when it is True.
    ''' </summary>
    Private blnExistFileFlg As Boolean

    '取込補助の取り込み
    Private DataArrayList As New ArrayList
    ''' <summary>
    ''' When the data type is "3", these lists hold only the header records and only the detail
    ''' records. Every record also stays in DataArrayList, and optHdKbn picks which list SetGridData
    ''' shows.
    ''' </summary>
    Private DataArrayList_H As New ArrayList
    Dim DataArrayList_B As New ArrayList

    ''' <summary>
    ''' Width of the last header or detail record seen while reading. It is set but not read in the
    ''' code shown here.
    ''' </summary>
    Private ColumnCnt_H As Integer
    Private ColumnCnt_B As Integer

    ''' <summary>
    ''' Trimmed value of the parent's cboHeaderUmu. "0" means the file has no header row: GetData
    ''' then does not skip a line for data form "3", and SetGridData uses generic column names and
    ''' starts at row 0.
    ''' </summary>
    Private m_HeaderUMU As String
    '取込補助
    Private selDataRow As DataRow
    ''' <summary>
    ''' dataSource is a copy of the parent grid's table, edited here and handed back only by
    ''' btnClose. selDataRow is the row at selRowIdx in that copy.
    ''' </summary>
    Private dataSource As DataTable
    Private selRowIdx As Integer

    '2012/04/30 GUI実績対応 add start
    '直前のダブルクリックでのセット値
    Private tmpSetValue As String
    '2012/04/30 GUI実績対応 add end

    Private m_CloseFlg As Boolean = False
    ''' <summary>
    ''' Public flag, cleared in the constructor when the Excel interop type cannot be loaded. No
    ''' code shown here reads it.
    ''' </summary>
    Public IsExcelInstall As Boolean = True
    ''' <summary>
    ''' Stays True until the first load finishes. While True, SetGridData builds the byte-scale row
    ''' for data form "3", and optHdKbn_1_CheckedChanged does not rebuild the grid when BindFormData
    ''' sets the option.
    ''' </summary>
    Private InitFlg As Boolean = True
    ''' <summary>
    ''' Trimmed data-form code of the parent at construction time, or empty when nothing is
    ''' selected. It decides whether cboColumnSeqNo can be used.
    ''' </summary>
    Private ReadOnly _data_form As String

    Private ReadOnly charset As String
    ''' <summary>
    ''' Encoding for every text read of the import file, chosen from the charset code: "1"
    ''' Shift-JIS, "2" EUC-JP, "3" UTF-8, "4" UTF-16. Any other value, including empty, falls back
    ''' to Shift-JIS.
    ''' </summary>
    Private ReadOnly enc As System.Text.Encoding


    ''' <summary>
    ''' コンストラクタクラス
    ''' </summary>
    ''' <param name="argFormMode">画面遷移元の画面モード</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal argFormMode As String, ByVal argFieldNm As String, ByVal argForm As Frm420107M05P01V01_F03, _
                   ByVal argSelRowIdx As Integer, ByVal charset As String)
        InitializeComponent() 'この呼び出しはデザイナーで必要です。

        '初期処理
        If Not Z01I01V01.Configuration.SystemContext.Initialize Then
            ' If the system context fails to start, the constructor returns early. The parent
            ' reference, delimiter and encoding then stay unset, so the later steps that rely on
            ' them cannot work.
            Return
        End If
        '2014/01/14 add start
        Dim tProg As Type = Type.GetType("Microsoft.Office.Interop.Excel.ApplicationClass, Microsoft.Office.Interop.Excel")
        ' Excel counts as installed only when its interop assembly is there (Mono has no GetTypeFromProgID).
        If Nothing Is tProg Then
            IsExcelInstall = False
        End If
        '2014/01/14 add end

        _mode = argFormMode '画面モード
        _fieldNm = argFieldNm ''項目名（帳票データ）
        _form = argForm
        selRowIdx = argSelRowIdx
        ' An empty data-form combo gives an empty _data_form, so later Equals("3") checks are
        ' False and no null is dereferenced.
        If _form.cboDataForm.Value IsNot Nothing Then
            _data_form = _form.cboDataForm.Value.ToString.Trim
        Else
            _data_form = String.Empty
        End If

        m_filePath = String.Empty
        ' The file path is taken only when the selected format type converts to an empty code.
        ' Otherwise m_filePath stays empty, File.Exists fails in Initialize, and the column count
        ' comes from the S03 form.
        If _form.CodeToFormatSbt(_form.cboFormatSbt.SelectedValue.ToString()).Equals(String.Empty) Then '2014.06.19 update
            m_filePath = Priralor.Connection.DBHelper.GetString(_form.txtFilePath.Value)
        End If

        m_strSpliter = String.Empty

        Select Case Priralor.Connection.DBHelper.GetString(_form.cboKugiriKbn.Value).Trim '区切区分 1,カンマ 2,タブ 3,セミコロン 9,その他
            Case "1" 'カンマ
                m_strSpliter = ","
            Case "2" 'タブ
                m_strSpliter = vbTab
            Case "3" 'セミコロン
                m_strSpliter = ";"
            Case "9" 'その他
                ' Code "9" takes the free text the user typed on the parent form. Get_Field_Cnt
                ' splits on just its first character, while GetSpliter_About matches the whole
                ' string.
                m_strSpliter = _form.txtKugiriKbn.Text
        End Select

        m_HeaderUMU = _form.cboHeaderUmu.Value.ToString.Trim

        Me.charset = charset

        Select Case charset
            Case "1"
                Me.enc = System.Text.Encoding.GetEncoding("Shift-JIS")
            Case "2"
                Me.enc = System.Text.Encoding.GetEncoding("euc-jp")
            Case "3"
                Me.enc = System.Text.Encoding.UTF8
            Case "4"
                Me.enc = System.Text.Encoding.Unicode
            Case Else
                Me.enc = System.Text.Encoding.GetEncoding("Shift-JIS")
        End Select

    End Sub

    ''' <summary>
    ''' Sets up the form, decides how many columns to offer, loads the sample and binds the chosen
    ''' row. The steps run in that order because GetData and SetGridData need m_ColumnCnt, and
    ''' BindFormData needs selDataRow.
    ''' </summary>
    Protected Overrides Sub Initialize()
        MyBase.Initialize()

        '画面参照項目のインスタンス化
        '専用コントロール以外は、MyBase.InitializeLayout内でのインスタンス化される。

        '会員
        m_Member = "01.01.01"
        '小分類（関連）プログラム
        m_ProgramName = FORM_NM
        Me.Text = FORM_NM
        'グローバル変数退避フィールド
        m_GroupID = "1234567890"
        'フォームID
        m_FormID = FORM_ID

        ' Registers the editable controls in the base form's m_Controls list alongside the
        ' controls the base layout already created.
        m_Controls.Add(chkItemFix)
        m_Controls.Add(txtItemFix)
        m_Controls.Add(chkColumnSeqNo)
        m_Controls.Add(cboColumnSeqNo)
        m_Controls.Add(txtSplitFrom)
        m_Controls.Add(txtSplitTo)
        m_Controls.Add(cboFormatKbn)
        m_Controls.Add(cboTrimKbn)
        m_Controls.Add(chkCheckNotNull)
        m_Controls.Add(chkCheckRepeat)
        m_Controls.Add(chkHeaderBreak)
        m_Controls.Add(optHdKbn_1)
        m_Controls.Add(optHdKbn_2)
        cboColumnSeqNo.SetItems(True)
        cboFormatKbn.SetItems(GetComboHash("16")) '書式設定用のコンボボックスを生成
        cboTrimKbn.SetItems(GetComboHash("18")) 'トリム区分用のコンボボックスを生成

        ' Checking and then unchecking both boxes drives the CheckedChanged handlers through both
        ' branches. It ends with both boxes off and txtItemFix, cboColumnSeqNo and both split
        ' boxes disabled, whatever state the designer left.
        chkItemFix.Checked = True
        chkColumnSeqNo.Checked = True

        chkItemFix.Checked = False
        chkColumnSeqNo.Checked = False

        '項目名選択の切替はデータ形態が3の場合に選択可能にする。
        If Priralor.Connection.DBHelper.GetString(_form.cboDataType.Value).Trim.Equals("3") Then
            grpFormatKbn_1.Enabled = True
        Else
            grpFormatKbn_1.Enabled = False
        End If

        ' Column count rules. If the file exists and Get_Field_Cnt finds columns (say 5), the
        ' count is 5 and the file is read later. A zero count on a data form other than "3" asks
        ' the S03 form instead. A missing file asks S03, except on data form "3", which uses 1.
        ' Any exception, such as an Excel COM error, also falls back to S03 with no file read.
        Try
            If System.IO.File.Exists(m_filePath) Then
                m_ColumnCnt = Get_Field_Cnt(m_filePath)
                If m_ColumnCnt = 0 AndAlso Not _form.cboDataForm.SelectedValue.ToString.Trim.Equals("3") Then
                    'Excelのカラム確認
                    Dim colCnt As New Frm420107M05P01V01_S03
                    m_ColumnCnt = colCnt.Execute()
                    blnExistFileFlg = False
                Else
                    blnExistFileFlg = True
                End If
            Else
                Dim colCnt As New Frm420107M05P01V01_S03
                If Not _form.cboDataForm.SelectedValue.ToString.Trim.Equals("3") Then
                    m_ColumnCnt = colCnt.Execute()
                Else
                    m_ColumnCnt = 1
                End If
                blnExistFileFlg = False

            End If
        Catch ex As Exception
            'EXCEL　のカラムを取得する
            Dim colCnt As New Frm420107M05P01V01_S03
            m_ColumnCnt = colCnt.Execute()
            blnExistFileFlg = False
        End Try
        ' A negative count from the S03 form closes this form before the grid, combos or row
        ' binding are set up.
        If m_ColumnCnt < 0 Then
            Me.Close()
            Return
        End If

        '取込データ形態でcboColumnSeqNoの有効無効を設定する
        If _data_form.Equals("3") Then
            cboColumnSeqNo.Enabled = False
        Else
            cboColumnSeqNo.Enabled = True
        End If

        '取込補助画面のグリードを読み込む
        dataSource = CType(_form.frgGrid.DataSource, DataTable).Copy
        ' frgDBList must be bound before GetSelectedRow, because that function selects the row in
        ' frgDBList as well as marking chk_sel.
        GetListData()
        selDataRow = GetSelectedRow()

        'データを読込む
        Dim IsData As Boolean = GetData()

        ' BindFormData sets optHdKbn from the row's hd_kbn, and InitFlg keeps that from triggering
        ' a rebuild. GetData has already called SetGridData on success, so this second call builds
        ' the grid again, now showing the header or detail list that matches the chosen row.
        BindFormData(selDataRow)
        If IsData Then
            SetGridData()
        End If
        ' From here on, changing the header/detail option rebuilds the grid through
        ' optHdKbn_1_CheckedChanged.
        InitFlg = False
    End Sub


    '個別処理区

    ''' <summary>
    ''' 画面を開いた時、実行中のデータを読込む用
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub LoadData()
        ' Runs the whole Initialize sequence again. This re-copies the parent grid into dataSource
        ' and appends another sample read to DataArrayList.
        m_CloseFlg = True
        Initialize()
    End Sub

    ''' <summary>
    ''' Copies one row's stored settings into the controls. An hd_kbn of "H", "ヘッダー" or empty
    ''' selects the header option; any other value selects the detail option. The column-pick inputs
    ''' are then cleared so each row starts fresh, and the current set value is rebuilt for display.
    ''' </summary>
    Private Sub BindFormData(ByVal data As DataRow)
        cboFormatKbn.Value = data("format_kbn")
        cboTrimKbn.Value = data("trim_kbn")
        chkCheckNotNull.Value = data("check_not_null")
        chkCheckRepeat.Value = data("check_repeat")
        chkHeaderBreak.Value = data("header_break")
        If Core.ReplaceNullValueAsString(data("hd_kbn"), String.Empty) = "H" _
            Or Core.ReplaceNullValueAsString(data("hd_kbn"), String.Empty).Trim = "ヘッダー" _
            Or Core.ReplaceNullValueAsString(data("hd_kbn"), String.Empty) = "" Then
            optHdKbn_1.Checked = True
            optHdKbn_2.Checked = False
        Else
            optHdKbn_1.Checked = False
            optHdKbn_2.Checked = True
        End If

        '2012/04/30 GUI実績対応 update start
        '取込補助情報常時再起動対応により、画面初期
        '化時、固定値チェックＮＧ　以外の項目をクリア
        chkItemFix.Checked = False
        chkColumnSeqNo.Checked = False
        ' On data form "3" the column combo is disabled and keeps its current text. Other forms
        ' clear it.
        If Not _form.cboDataForm.Value.ToString.Trim.Equals("3") Then
            cboColumnSeqNo.Value = ""
        End If
        txtSplitFrom.Value = ""
        txtSplitTo.Value = ""
        tmpSetValue = Priralor.Connection.DBHelper.GetString(data("set_value_val"))
        ' The display text is rebuilt from the stored encoded value rather than taken from the
        ' set_value column. Column names therefore follow the combo items of the current sample.
        txtSetValue.Text = GetSetValueName(tmpSetValue)
        '2012/04/30 GUI実績対応 update end

    End Sub


    '取込補助情報を設定する
    Private Sub SetFormData()
        ' Writes the control values into every row whose chk_sel is "1" or "True". GetSelectedRow
        ' marks only the current row, but rows ticked by hand in frgDBList receive the same
        ' settings. Matching rows are overwritten, not merged.
        Dim row As DataRow
        For Each row In dataSource.Rows

            '選択中の行に画面の設定を反映する
            If Priralor.Connection.DBHelper.GetString(row("chk_sel")) = "1" Or _
                Priralor.Connection.DBHelper.GetString(row("chk_sel")) = "True" Then
                row("item_fix") = GetItemFix() '固定値
                row("format_kbn") = cboFormatKbn.Value  '書式設定区分
                row("trim_kbn") = cboTrimKbn.Value      'トリム区分
                row("check_not_null") = IIf(chkCheckNotNull.Checked, "1", "0")
                row("check_repeat") = IIf(chkCheckRepeat.Checked, "1", "0")
                row("header_break") = IIf(chkHeaderBreak.Checked, "1", "0")
                '2011/11/28 明細行設定項目の指定がヘッダもしくは明細行であるか修正します。
                If grpFormatKbn_1.Enabled Then
                    If optHdKbn_1.Checked Then
                        row("hd_kbn") = "H"
                    Else
                        row("hd_kbn") = "B"
                    End If
                End If


                '取込補助情報上段画面の取込項目列（リアル表示）
                row("set_value") = Priralor.Connection.DBHelper.GetString(txtSetValue.Text)  '取込項目列（リアル表示）

                '取込補助情報下段画面の取込項目列
                '2012/04/30 GUI実績対応 update start
                '取込項目列(数値項目の順番）
                row("set_value_val") = tmpSetValue
                '2012/04/30 GUI実績対応 update end
                If Not tmpSetValue = String.Empty Then
                    row("auxinfo") = "あり"
                Else
                    row("auxinfo") = ""
                End If

            End If

        Next
    End Sub


    ''' <summary>
    ''' Resets chk_sel to "0" on every row of the copy and sets it to "1" on the row at selRowIdx,
    ''' so SetFormData then targets only that row plus any ticked by hand. An index outside the
    ''' table throws.
    ''' </summary>
    Private Function GetSelectedRow() As DataRow
        Dim ret As DataRow = dataSource.Rows(selRowIdx)
        Dim row As DataRow
        '取込補助－表示列一覧を初期化する
        For Each row In dataSource.Rows
            row("chk_sel") = "0"
        Next

        ret("chk_sel") = "1"
        frgDBList.Select(selRowIdx, 1)
        Return ret
    End Function

    ''' <summary>
    ''' 取込データを読込む
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetData() As Boolean
        Dim sr As System.IO.StreamReader
        Dim readCnt As Integer
        Dim xlBook As Excel.Workbook
        Dim xlSheet As Excel.Worksheet = Nothing
        readCnt = 0

        ' Without a readable file the combo gets generic choices. For example, m_ColumnCnt = 3
        ' gives keys "1", "2", "3" with texts "1項目目", "2項目目", "3項目目".
        If Not blnExistFileFlg Then
            Dim items As New DropDownItems
            For i As Integer = 0 To m_ColumnCnt - 1
                items.Add(CStr(i + 1), CStr(i + 1) & "項目目")
            Next
            cboColumnSeqNo.SetItems(items)
            Return False
        End If

        ' For the text forms, the file is opened once with the chosen encoding only to test that
        ' it can be read. On failure the same generic combo is built instead.
        If Not Priralor.Connection.DBHelper.GetString(_form.cboDataForm.Value).Trim.Equals("2") Then
            Try
                sr = New System.IO.StreamReader(m_filePath, enc)
                sr.Close()
            Catch ex As Exception
                Dim items As New DropDownItems
                For i As Integer = 0 To m_ColumnCnt - 1
                    items.Add(CStr(i + 1), CStr(i + 1) & "項目目")
                Next
                cboColumnSeqNo.SetItems(items)
                Return False
            Finally
                sr = Nothing
            End Try
        End If

        ' Data form "1" is delimited text with an optional enclosing character, "2" is an Excel
        ' sheet, and "3" is tab-separated lines. Any other code reads nothing.
        Select Case _form.cboDataForm.Value.ToString.Trim
            Case "1"
                Dim reader As New System.IO.StreamReader(m_filePath, enc)
                Dim siege As String
                Dim line As String
                Dim fields As String()
                Dim recHPos As Integer
                Dim recHKbn As String
                Dim recBKbn As String
                If reader.Peek() <= -1 Then
                    reader.Close()
                    Return False
                End If
                Do While reader.Peek() > -1
                    ' The enclosing character follows the index of the parent's cboKakomiKbn: 1 is
                    ' a double quote, 2 is a single quote, and anything else means none.
                    Select Case Core.ReplaceNullValueAsString(_form.cboKakomiKbn.SelectedIndex, String.Empty)
                        Case "1"
                            siege = """"
                        Case "2"
                            siege = "'"
                        Case Else
                            siege = ""
                    End Select
                    line = reader.ReadLine()
                    fields = GetSpliter_About(line, siege, m_strSpliter)
                    ' The count is checked after a line has been parsed and before it is stored.
                    ' Lines get stored while readCnt runs from 0 to 15, so at most 16 lines are
                    ' stored; the 17th is read and dropped.
                    If readCnt > 15 Then
                        Exit Do
                    End If
                    readCnt += 1
                    ' For data type "3", the record kind sits in the 1-based field recHPos (1 when
                    ' empty). A field equal to txtRechKbn marks a header record and one equal to
                    ' txtRecbKbn marks a detail record. Lines with fewer fields than recHPos go
                    ' only into DataArrayList.
                    If _form.cboDataType.Value.ToString.Trim.Equals("3") Then
                        recHPos = CInt(Core.ReplaceNullValueAsLong(_form.txtRechPos.Text, 1))
                        recHKbn = Core.ReplaceNullValueAsString(_form.txtRechKbn.Text, String.Empty)
                        recBKbn = Core.ReplaceNullValueAsString(_form.txtRecbKbn.Text, String.Empty)
                        DataArrayList.Add(fields)
                        If recHPos <= fields.Length AndAlso fields(recHPos - 1) = recHKbn Then
                            DataArrayList_H.Add(fields)
                            ColumnCnt_H = fields.GetLength(0)
                        ElseIf recHPos <= fields.Length AndAlso fields(recHPos - 1) = recBKbn Then
                            DataArrayList_B.Add(fields)
                            ColumnCnt_B = fields.GetLength(0)
                        End If
                    Else
                        DataArrayList.Add(fields)
                    End If
                Loop
                reader.Close()
                If DataArrayList.Count = 0 Then
                    MsgBox("取込データがありませんでした。", MsgBoxStyle.Critical)
                    Return False
                End If
                ' The result follows SetGridData, which reports bad rows with its own message.
                If SetGridData() Then
                    Return True
                End If
                Return False

            Case "2"
                ' A hidden Excel instance opens the workbook read-only (the third argument of
                ' Workbooks.Open), and only the sheet named in the parent's cboSheetNm is used.
                Dim xlApp As New Excel.ApplicationClass
                xlApp.Visible = False
                xlBook = xlApp.Workbooks.Open(m_filePath, System.Reflection.Missing.Value, True, System.Reflection.Missing.Value, _
                                              System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, _
                                              System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, _
                                              System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, _
                                              System.Reflection.Missing.Value, System.Reflection.Missing.Value)
                For Each ws As Excel.Worksheet In xlBook.Sheets
                    If ws.Name = _form.cboSheetNm.Value.ToString Then
                        xlSheet = ws
                        Exit For
                    End If
                Next
                If xlSheet Is Nothing Then
                    Return False
                End If

                Dim rowData As New ArrayList
                Dim colNo As Integer = 1
                Dim rowNo As Integer = 1
                Dim recHPos As Integer
                Dim recHKbn As String
                Dim recBKbn As String
                ' Reads every row up to the last used cell of the sheet, taking columns 1 to
                ' m_ColumnCnt of each row as strings; empty cells give empty strings.
                Do While rowNo <= xlSheet.Cells.SpecialCells(Excel.XlCellType.xlCellTypeLastCell).Row
                    If Priralor.Connection.DBHelper.GetString(_form.cboDataType.Value).Trim.Equals("2") Then
                        Do While colNo <= m_ColumnCnt
                            rowData.Add(Convert.ToString(CType(xlSheet.Cells(rowNo, colNo), Excel.Range).Value))
                            colNo += 1
                        Loop
                    ElseIf _form.cboDataType.Value.ToString.Trim.Equals("3") Then
                        recHPos = CInt(Core.ReplaceNullValueAsLong(_form.txtRechPos.Text, 1))
                        recHKbn = Core.ReplaceNullValueAsString(_form.txtRechKbn.Text, String.Empty)
                        recBKbn = Core.ReplaceNullValueAsString(_form.txtRecbKbn.Text, String.Empty)
                        If Convert.ToString(CType(xlSheet.Cells(rowNo, colNo), Excel.Range).Value) = recHKbn Then
                            Do While colNo <= m_ColumnCnt
                                rowData.Add(Convert.ToString(CType(xlSheet.Cells(rowNo, colNo), Excel.Range).Value))
                                colNo += 1
                            Loop
                        End If
                        If Convert.ToString(CType(xlSheet.Cells(rowNo, colNo), Excel.Range).Value) = recBKbn Then
                            Do While colNo <= m_ColumnCnt
                                rowData.Add(Convert.ToString(CType(xlSheet.Cells(rowNo, colNo), Excel.Range).Value))
                                colNo += 1
                            Loop
                        End If
                        ' Only rows whose first cell is the header code or the detail code are
                        ' kept. Each kept row goes into DataArrayList and into its own list.
                        If Convert.ToString(CType(xlSheet.Cells(rowNo, 1), Excel.Range).Value) = recHKbn Then
                            DataArrayList.Add(rowData)
                            DataArrayList_H.Add(rowData)
                            ColumnCnt_H = colNo
                        End If
                        If Convert.ToString(CType(xlSheet.Cells(rowNo, 1), Excel.Range).Value) = recBKbn Then
                            DataArrayList.Add(rowData)
                            DataArrayList_B.Add(rowData)
                            ColumnCnt_B = colNo
                        End If
                    Else
                        Do While colNo <= m_ColumnCnt
                            rowData.Add(Convert.ToString(CType(xlSheet.Cells(rowNo, colNo), Excel.Range).Value))
                            colNo += 1
                        Loop
                    End If
                    If Not _form.cboDataType.Value.ToString.Trim.Equals("3") Then
                        DataArrayList.Add(rowData)
                    End If
                    ' A new list is made for every row, because DataArrayList and the header and
                    ' detail lists keep references to the row lists rather than copies.
                    rowData = New ArrayList
                    rowNo += 1
                    colNo = 1
                Loop
                DirectCast(xlBook, Excel._Workbook).Close(System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
                If DataArrayList.Count = 0 Then
                    MsgBox("取込データがありませんでした。", MsgBoxStyle.Critical)
                    Return False
                End If
                If SetGridData() Then
                    Return True
                End If
                Return False

            ' Data form "3" always splits on tab, whatever delimiter was chosen, and reads the
            ' whole file with no line limit. One line is skipped first when m_HeaderUMU is not
            ' "0".
            Case "3"
                Dim tsvReader As New System.IO.StreamReader(m_filePath, enc)
                Dim line As String
                Dim cols As String()
                If tsvReader.Peek() <= -1 Then
                    tsvReader.Close()
                    Return False
                End If
                If m_HeaderUMU <> "0" Then
                    'ヘッダ行を読み飛ばす
                    tsvReader.ReadLine()
                End If
                Do While tsvReader.Peek() > -1
                    line = tsvReader.ReadLine()
                    cols = line.Split(ControlChars.Tab)
                    DataArrayList.Add(cols)
                Loop
                tsvReader.Close()
                If DataArrayList.Count = 0 Then
                    MsgBox("取込データがありませんでした。", MsgBoxStyle.Critical)
                    Return False
                End If
                If SetGridData() Then
                    ' InitFlg is cleared here already. Initialize's second SetGridData call
                    ' therefore does not insert another scale row.
                    InitFlg = False
                    Return True
                End If
                Return False

            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Binds the working copy to the row list. GetSelectedRow and Initialize rely on this binding
    ''' being in place before a row is selected.
    ''' </summary>
    Public Sub GetListData()
        frgDBList.DataSource = dataSource
    End Sub

    ''' <summary>
    ''' Maps a combo display text back to its 1-based position as a string, for example the second
    ''' item gives "2". Text not found gives an empty string.
    ''' </summary>
    Private Function GetIndexByName(ByVal argName As String) As String
        Dim idx As Integer
        Dim ret As String = ""
        idx = -1
        For i As Integer = 0 To cboColumnSeqNo.Items.Count - 1
            If CType(cboColumnSeqNo.Items(i), DropDownItem).Text = argName Then
                idx = i
                Exit For
            End If
        Next
        If idx >= 0 Then
            ret = (idx + 1).ToString
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Inverse of GetIndexByName: "2" returns the text of the second combo item. Non-numeric input,
    ''' zero or a number past the last item gives an empty string.
    ''' </summary>
    Private Function GetNameByIndex(ByVal argIndex As String) As String
        Dim ret As String = ""
        Try
            Dim idx As Integer = CInt(argIndex) - 1
            If idx < cboColumnSeqNo.Items.Count Then
                ret = CType(cboColumnSeqNo.Items(idx), DropDownItem).Text
            End If
        Catch ex As Exception
            ret = ""
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' Turns the encoded set value into display text, one entry per line. The encoded value is
    ''' split on CR, so entries after the first keep the LF of their CR LF separator.
    ''' </summary>
    Public Function GetSetValueName(ByVal argSetValue As String) As String
        Dim ret As String = ""
        Dim values As String()
        Dim replaced As String
        values = argSetValue.Split(ControlChars.Cr)
        For Each item As String In values
            If String.IsNullOrEmpty(item) Then
                Continue For
            End If
            ' An entry without "(", ":" and ")" is a plain column number and becomes that column's
            ' name.
            If item.IndexOf("(") = -1 Or item.IndexOf(":") = -1 Or item.IndexOf(")") = -1 Then
                ret = ret & vbCrLf & GetNameByIndex(item)
            ElseIf item.IndexOf("-1") >= 0 Then
                ret = ret & vbCrLf & item.Substring(0, item.LastIndexOf("(")).Trim
            ElseIf String.IsNullOrEmpty(item.Substring(0, item.LastIndexOf("("))) Then
                ret = ret & vbCrLf & item
            Else
                ' A column slice such as "2(3:4)", where item 2 is named "2項目目", becomes
                ' "2項目目(3バイト目から4バイト分)". This matches the display form that btnAdd writes.
                replaced = item.Replace(item.Substring(0, item.LastIndexOf("(")) & "(", GetNameByIndex(item.Substring(0, item.LastIndexOf("("))) & "(")
                replaced = replaced.Replace(":", "バイト目から")
                replaced = replaced.Replace(")", "バイト分)")
                ret = ret & vbCrLf & replaced
            End If
        Next
        If ret.Length > 0 Then
            ret = ret.Substring(1)
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Rebuilds frgGrid and a new DataTable from DataArrayList and refills cboColumnSeqNo to match.
    ''' Text forms store rows as String() and Excel stores them as ArrayList, so each access checks
    ''' which type it holds.
    ''' </summary>
    Private Function SetGridData() As Boolean
        Try
            Dim dc As DataColumn
            Dim dt As DataTable
            Dim startRow As Integer
            Dim rows As ArrayList
            Dim scaleText As String
            Dim prefix As String
            Dim scaleRow As String() = Nothing

            ' The column count is cut to the width of the first sampled row. For example, a count
            ' of 8 with a first row of 6 fields gives 6 columns. Later rows that are longer are
            ' shown only up to that width.
            If _form.cboDataForm.Value.ToString.Trim.Equals("1") OrElse _form.cboDataForm.Value.ToString.Trim.Equals("3") Then
                If CType(DataArrayList(0), String()).Length < m_ColumnCnt Then
                    m_ColumnCnt = CType(DataArrayList(0), String()).Length
                End If
            ElseIf CType(DataArrayList(0), ArrayList).Count < m_ColumnCnt Then
                m_ColumnCnt = CType(DataArrayList(0), ArrayList).Count
            End If
            dt = New DataTable
            dc = New DataColumn
            ' Removes every grid column except the first, which is kept as the row-header column.
            If frgGrid.Cols.Count > 0 Then
                frgGrid.Cols.RemoveRange(1, frgGrid.Cols.Count - 1)
            End If
            For i As Integer = 0 To m_ColumnCnt - 1
                ' Data form "3" sizes each column at 7 pixels per byte of the first row's field.
                ' On the first load it also builds a ruler text. For a 25-byte field the loop runs
                ' for j = 0 and 1, giving nine spaces, then "10" padded to ten characters, then
                ' "20" padded, which marks bytes 10 and 20.
                If _form.cboDataForm.Value.ToString.Trim.Equals("3") Then
                    DTAddNewColumn(dt, dc, (i + 1).ToString & "項目目", "System.String")
                    AddNewColumn(frgGrid, (i + 1).ToString & "項目目", (i + 1).ToString & "項目目", Core.LpcLengthB(CType(DataArrayList(0), String())(i)) * 7, C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter)
                    If InitFlg Then
                        scaleText = String.Empty
                        For j As Integer = 0 To Core.LpcLengthB(CType(DataArrayList(0), String())(i)) \ 10 - 1
                            If j = 0 Then
                                scaleText = Space(9) & ((j + 1) * 10).ToString.PadRight(10)
                            Else
                                scaleText &= ((j + 1) * 10).ToString.PadRight(10)
                            End If
                        Next
                        If scaleRow Is Nothing Then
                            scaleRow = New String(m_ColumnCnt - 1) {}
                        End If
                        scaleRow(i) = scaleText
                    End If
                    frgGrid.Cols.DefaultSize = Core.LpcLengthB(CType(DataArrayList(0), String())(i)) * 7
                    frgGrid.Cols(0).Width = 20
                ElseIf m_HeaderUMU = "0" Or _form.cboDataType.Value.ToString.Trim.Equals("3") Then
                    DTAddNewColumn(dt, dc, (i + 1).ToString & "項目目", "System.String")
                    AddNewColumn(frgGrid, (i + 1).ToString & "項目目", (i + 1).ToString & "項目目", 100, C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter)
                Else
                    ' Otherwise the first row supplies the names, prefixed with its position, for
                    ' example "1.". Empty header cells are replaced in DataArrayList itself with
                    ' the generic name. If adding a named grid column throws, an unnamed column is
                    ' added so the grid still lines up with the table.
                    prefix = (i + 1).ToString & "."
                    If DataArrayList(0).GetType.Equals(GetType(String())) Then
                        If CType(DataArrayList(0), String())(i) = String.Empty Then
                            CType(DataArrayList(0), String())(i) = (i + 1).ToString & "項目目"
                        End If
                        DTAddNewColumn(dt, dc, prefix & CType(DataArrayList(0), String())(i), "System.String")
                        Try
                            AddNewColumn(frgGrid, prefix & CType(DataArrayList(0), String())(i), prefix & CType(DataArrayList(0), String())(i), 100, C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter)
                        Catch ex As Exception
                            AddNewColumn(frgGrid, "", "", 100, C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter)
                        End Try
                    Else
                        If CType(DataArrayList(0), ArrayList)(i) = String.Empty Then
                            CType(DataArrayList(0), ArrayList)(i) = (i + 1).ToString & "項目目"
                        End If
                        DTAddNewColumn(dt, dc, prefix & CType(DataArrayList(0), ArrayList)(i).ToString, "System.String")
                        Try
                            AddNewColumn(frgGrid, prefix & CType(DataArrayList(0), ArrayList)(i).ToString, prefix & CType(DataArrayList(0), ArrayList)(i).ToString, 100, C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter)
                        Catch ex As Exception
                            AddNewColumn(frgGrid, "", "", 100, C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter)
                        End Try
                    End If
                End If
            Next
            ' The ruler row goes in front of all sampled rows, so it takes index 0 of
            ' DataArrayList for this and any later call.
            If scaleRow IsNot Nothing Then
                DataArrayList.Insert(0, scaleRow)
            End If

            ' The combo keys are always 1 to m_ColumnCnt. Only the texts change, being taken from
            ' the header names when a header row exists, and GetIndexByName and GetNameByIndex
            ' rely on this order.
            If m_HeaderUMU = "0" Or _form.cboDataType.Value.ToString.Trim.Equals("3") Then
                startRow = 0
                Dim items As New DropDownItems
                For k As Integer = 0 To m_ColumnCnt - 1
                    items.Add(CStr(k + 1), CStr(k + 1) & "項目目")
                Next
                cboColumnSeqNo.SetItems(items)
            Else
                startRow = 1
                Dim items As New DropDownItems
                If DataArrayList(0).GetType.Equals(GetType(String())) Then
                    For k As Integer = 0 To m_ColumnCnt - 1
                        prefix = (k + 1).ToString & "."
                        items.Add(CStr(k + 1), prefix & CType(DataArrayList(0), String())(k))
                    Next
                Else
                    For k As Integer = 0 To m_ColumnCnt - 1
                        prefix = (k + 1).ToString & "."
                        items.Add(CStr(k + 1), prefix & CType(DataArrayList(0), ArrayList)(k).ToString)
                    Next
                End If
                cboColumnSeqNo.SetItems(items)
            End If

            rows = DataArrayList
            ' For data type "3" the grid shows only the header records or only the detail records,
            ' chosen by optHdKbn_1, while DataArrayList still holds both.
            If _form.cboDataType.Value.ToString.Trim.Equals("3") Then
                If optHdKbn_1.Checked Then
                    rows = DataArrayList_H
                Else
                    rows = DataArrayList_B
                End If
            End If
            ' startRow 1 skips the header row, so table row r - startRow takes source row r. A row
            ' shorter than the table gets an empty string in each missing cell.
            For r As Integer = startRow To rows.Count - 1
                dt.Rows.Add(dt.NewRow)
                For c As Integer = 0 To dt.Columns.Count - 1
                    If rows(0).GetType.Equals(GetType(String())) Then
                        Try
                            dt.Rows(r - startRow)(c) = CType(rows(r), String())(c)
                        Catch ex As Exception
                            dt.Rows(r - startRow)(c) = ""
                        End Try
                    Else
                        Try
                            dt.Rows(r - startRow)(c) = CType(rows(r), ArrayList)(c)
                        Catch ex As Exception
                            dt.Rows(r - startRow)(c) = ""
                        End Try
                    End If
                Next
            Next
            frgGrid.DataSource = dt
        Catch ex As Exception
            MsgBox("取込データに不正な行が含まれています。", MsgBoxStyle.Critical)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Counts the columns of the import file. For Excel it is the column of the last used cell on
    ''' the named sheet, or 0 on any error. For text it is the field count of the last matching line
    ''' among at most 11 sampled lines. An empty file gives 0.
    ''' </summary>
    Private Function Get_Field_Cnt(ByVal File_Path As String) As Integer
        If Priralor.Connection.DBHelper.GetString(_form.cboDataForm.Value).Trim.Equals("2") Then
            Dim xlBook As Excel.Workbook = Nothing
            Dim xlSheet As Excel.Worksheet = New Excel.WorksheetClass
            Dim xlApp As New Excel.ApplicationClass
            Dim lastCol As Integer = 0
            Try
                xlApp.Visible = False
                xlBook = xlApp.Workbooks.Open(m_filePath, System.Reflection.Missing.Value, True, System.Reflection.Missing.Value, _
                                              System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, _
                                              System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, _
                                              System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, _
                                              System.Reflection.Missing.Value, System.Reflection.Missing.Value)
                For Each ws As Excel.Worksheet In xlBook.Sheets
                    If ws.Name = _form.cboSheetNm.Value.ToString Then
                        xlSheet = ws
                        Exit For
                    End If
                Next
                lastCol = xlSheet.Cells.SpecialCells(Excel.XlCellType.xlCellTypeLastCell).Column
            Catch ex As Exception
            Finally
                ' COM cleanup runs in this order: close the workbook without saving, release it (a COM object),
                ' then quit Excel and release the application. The forced collection and finalizer
                ' wait let the runtime callable wrappers go so the Excel process can end.
                If xlBook IsNot Nothing Then
                    ' Closing with False discards any changes to the read-only workbook.
                    DirectCast(xlBook, Excel._Workbook).Close(False, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
                    If System.Runtime.InteropServices.Marshal.IsComObject(xlBook) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(xlBook)
                    xlBook = Nothing
                End If
                If xlApp IsNot Nothing Then
                    xlApp.DisplayAlerts = False
                    xlApp.Workbooks.Close()
                    xlApp.Quit()
                    If System.Runtime.InteropServices.Marshal.IsComObject(xlApp) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
                    xlApp = Nothing
                End If
                GC.Collect()
                GC.WaitForPendingFinalizers()
            End Try
            Return lastCol
        End If

        Dim fieldCnt As Integer = 0
        Dim reader As New System.IO.StreamReader(m_filePath, enc)
        Dim readCnt As Integer = 0
        Dim line As String
        Dim fields As String()
        Dim recHPos As Long
        Dim recHKbn As String
        Dim recBKbn As String
        If reader.Peek() <= -1 Then
            reader.Close()
            Return 0
        End If
        Try
            Do While reader.Peek() > -1
                If Priralor.Connection.DBHelper.GetString(_form.cboDataForm.Value).Trim.Equals("1") Then
                    ' For data form "1", every double quote is removed before splitting, so an
                    ' enclosed delimiter still counts as a separator here even though
                    ' GetSpliter_About keeps it inside the field.
                    line = reader.ReadLine().Replace("""", "")
                Else
                    line = reader.ReadLine()
                End If
                ' The line is split on the first character of the delimiter only.
                fields = line.Split(CChar(m_strSpliter))
                If readCnt > 10 Then
                    Exit Do
                End If
                readCnt += 1
                ' For data type "3", only lines of the kind matching the chosen row's hd_kbn set
                ' the count: the header code for "H", "ヘッダー" or empty, and the detail code
                ' otherwise. Each line also re-copies the parent grid into dataSource and re-marks
                ' the chosen row.
                If Priralor.Connection.DBHelper.GetString(_form.cboDataType.Value).Trim.Equals("3") Then
                    recHPos = Core.ReplaceNullValueAsLong(_form.txtRechPos.Text, 1)
                    recHKbn = Core.ReplaceNullValueAsString(_form.txtRechKbn.Text, String.Empty)
                    recBKbn = Core.ReplaceNullValueAsString(_form.txtRecbKbn.Text, String.Empty)
                    dataSource = CType(_form.frgGrid.DataSource, DataTable).Copy
                    GetListData()
                    selDataRow = GetSelectedRow()
                    If Core.ReplaceNullValueAsString(selDataRow("hd_kbn"), String.Empty) = "H" _
                        Or Core.ReplaceNullValueAsString(selDataRow("hd_kbn"), String.Empty).Trim = "ヘッダー" _
                        Or Core.ReplaceNullValueAsString(selDataRow("hd_kbn"), String.Empty) = "" Then
                        If recHPos <= fields.Length AndAlso fields(CInt(recHPos - 1)) = recHKbn Then
                            fieldCnt = fields.GetLength(0)
                        End If
                    ElseIf recHPos <= fields.Length AndAlso fields(CInt(recHPos - 1)) = recBKbn Then
                        fieldCnt = fields.GetLength(0)
                    End If
                Else
                    ' Otherwise each line overwrites the count, so lines of 5, 5 and 6 fields give
                    ' 6, the width of the last line read, not the widest.
                    fieldCnt = fields.GetLength(0)
                End If
            Loop
        Finally
            reader.Close()
        End Try
        Return fieldCnt
    End Function

    ''' <summary>
    ''' A fresh column is created on each call, so the dc argument passed in is never reused between
    ''' columns. The type comes from a type name such as "System.String".
    ''' </summary>
    Private Sub DTAddNewColumn(ByVal argDt As DataTable, ByVal argDc As DataColumn, ByVal argDataField As String, ByVal argType As String)
        argDc = New DataColumn
        argDc.DataType = System.Type.GetType(argType)
        argDc.ColumnName = argDataField
        argDt.Columns.Add(argDc)
    End Sub

    ''' <summary>
    ''' Appends one column at the end of the grid with the given caption and width. The column is
    ''' read-only but can be resized.
    ''' </summary>
    Private Sub AddNewColumn(ByVal argGrid As FlexGridEx, ByVal argDataField As String, ByVal argCaption As String, ByVal argWidth As Integer, ByVal argAlignHorzEnum As C1.Win.C1FlexGrid.TextAlignEnum)
        Dim col As C1.Win.C1FlexGrid.Column
        With argGrid
            .Cols.Add()
            col = .Cols(argGrid.Cols.Count - 1)
            col.Caption = argCaption
            col.Name = argDataField
            col.Visible = True
            col.AllowEditing = False
            col.AllowResizing = True
            col.Width = argWidth
            col.WidthDisplay = argWidth
            col.TextAlign = argAlignHorzEnum
        End With
    End Sub

    ''' <summary>
    ''' Splits one line on the divider while honouring an enclosing character. For example, "a,b",c
    ''' with a double quote and a comma gives a,b then c. An enclosed last field loses its closing
    ''' character, and an empty line gives one empty field.
    ''' </summary>
    Private Function GetSpliter_About(ByVal l_strLine As String, ByVal l_strSiege As String, ByVal l_strDivider As String) As String()
        Dim blnSiege As Boolean
        Dim blnEnd As Boolean
        Dim idx As Integer
        Dim pos As Integer
        Dim startPos As Integer
        Dim ret(0) As String
        pos = 0
        idx = -1
        blnEnd = False
        Do While Not blnEnd
            blnSiege = False
            startPos = pos + 1
            If l_strSiege = String.Empty Then
                pos = InStr(startPos, l_strLine, l_strDivider, CompareMethod.Binary)
            ElseIf Mid(l_strLine, startPos, 1) = l_strSiege Then
                startPos += 1
                pos = InStr(startPos, l_strLine, l_strSiege & l_strDivider, CompareMethod.Binary)
                blnSiege = True
            Else
                pos = InStr(startPos, l_strLine, l_strDivider, CompareMethod.Binary)
            End If
            idx += 1
            ReDim Preserve ret(idx)
            If pos = 0 Then
                If blnSiege Then
                    ret(idx) = Mid(l_strLine, startPos, Len(l_strLine) - startPos)
                Else
                    ret(idx) = Mid(l_strLine, startPos)
                End If
                blnEnd = True
            Else
                ret(idx) = Mid(l_strLine, startPos, pos - startPos)
                If blnSiege Then
                    pos += 1
                End If
            End If
        Loop
        Return ret
    End Function

    ''' <summary>
    ''' コード一覧からコンボボックスの項目を生成する
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetComboHash(ByVal sysCodeId As String) As DropDownItems
        Dim codeList As DataTable = Z01I01V01.Entity.T070SigStgMst.GetCodeList(sysCodeId)
        Dim list As New DropDownItems
        list.Add("", "")
        For i As Integer = 0 To codeList.Rows.Count - 1
            list.Add(Core.ReplaceNullValueAsString(codeList.Rows(i)("CODE_NO"), String.Empty).Trim, Core.ReplaceNullValueAsString(codeList.Rows(i)("CONSTANT01"), String.Empty))
        Next
        Return list
    End Function

    ''' <summary>
    ''' Returns the fixed text when the encoded set value holds exactly one entry containing "-1". A
    ''' second such entry resets the result to empty. For example, a column entry plus ABC(-1:-1)
    ''' gives "ABC", because Trim drops the leftover line feed.
    ''' </summary>
    Private Function GetItemFix() As String
        Dim ret As String = ""
        Dim values As String()
        values = tmpSetValue.Split(ControlChars.Cr)
        For Each item As String In values
            If String.IsNullOrEmpty(item) Then
                Continue For
            End If
            If item.IndexOf("-1") >= 0 Then
                If ret <> String.Empty Then
                    ret = ""
                    Exit For
                End If
                ret = item.Substring(0, item.LastIndexOf("(")).Trim
            End If
        Next
        Return ret
    End Function

    ''' <summary>
    ''' A fixed value and a column pick exclude each other. Checking this box unchecks the column
    ''' box and clears and disables the split-position inputs.
    ''' </summary>
    Private Sub chkItemFix_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItemFix.CheckedChanged
        If chkItemFix.Checked Then
            txtItemFix.Enabled = True
            chkColumnSeqNo.Checked = False
            cboColumnSeqNo.Enabled = False
            txtSplitFrom.Enabled = False
            txtSplitFrom.Text = String.Empty
            txtSplitTo.Enabled = False
            txtSplitTo.Text = String.Empty
        Else
            txtItemFix.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checking the column box enables the split inputs and clears the fixed value. The column
    ''' combo stays disabled for data form "3".
    ''' </summary>
    Private Sub chkColumnSeqNo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkColumnSeqNo.CheckedChanged
        If chkColumnSeqNo.Checked Then
            If _data_form.Equals("3") Then
                cboColumnSeqNo.Enabled = False
            Else
                cboColumnSeqNo.Enabled = True
            End If
            txtSplitFrom.Enabled = True
            txtSplitTo.Enabled = True
            chkItemFix.Checked = False
            txtItemFix.Enabled = False
            txtItemFix.Text = String.Empty
        Else
            cboColumnSeqNo.Enabled = False
            txtSplitFrom.Enabled = False
            txtSplitTo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Saves the current controls into the copy before moving, so edits to the row being left are
    ''' kept. At the first row the button does nothing.
    ''' </summary>
    Private Sub btnPrevious_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        If selRowIdx > 0 Then
            SetFormData()
            selRowIdx = selRowIdx - 1
            selDataRow = GetSelectedRow()
            BindFormData(selDataRow)
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If selRowIdx < dataSource.Rows.Count - 1 Then
            SetFormData()
            selRowIdx = selRowIdx + 1
            selDataRow = GetSelectedRow()
            BindFormData(selDataRow)
        End If
    End Sub

    ''' <summary>
    ''' The start byte and the size must be given together; an empty box and "0" both count as not
    ''' given. Entries are appended to both the display text and the encoded value. For example,
    ''' fixed "ABC" shows as ABC and is stored as ABC(-1:-1), while item 2 from byte 3 for 4 bytes
    ''' is stored as 2(3:4). With neither box checked nothing is added.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If (txtSplitFrom.Value.Equals(String.Empty) Or txtSplitFrom.Value.Equals("0")) And Not txtSplitTo.Value.Equals(String.Empty) And Not txtSplitTo.Value.Equals("0") Then
            MessageBox.Show(MessageManger.GetMessage("E0742019001", New String() {"開始位置"}), "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtSplitFrom.SetFocus()
            Return
        End If
        If Not txtSplitFrom.Value.Equals(String.Empty) And Not txtSplitFrom.Value.Equals("0") And (txtSplitTo.Value.Equals(String.Empty) Or txtSplitTo.Value.Equals("0")) Then
            MessageBox.Show(MessageManger.GetMessage("E0742019001", New String() {"サイズ"}), "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtSplitTo.SetFocus()
            Return
        End If
        If chkItemFix.Checked Then
            If txtSetValue.Text.Equals(String.Empty) Then
                txtSetValue.Text = txtItemFix.Text
                tmpSetValue = txtItemFix.Text & "(-1:-1)"
            Else
                txtSetValue.Text = txtSetValue.Text.ToString & vbCrLf & txtItemFix.Text
                tmpSetValue = tmpSetValue & vbCrLf & txtItemFix.Text & "(-1:-1)"
            End If
            txtItemFix.Text = String.Empty
        ElseIf chkColumnSeqNo.Checked Then
            If (txtSplitFrom.Value.Equals(String.Empty) Or txtSplitFrom.Value.Equals("0")) And (txtSplitTo.Value.Equals(String.Empty) Or txtSplitTo.Value.Equals("0")) Then
                If txtSetValue.Text.Equals(String.Empty) Then
                    txtSetValue.Text = cboColumnSeqNo.Text
                    tmpSetValue = GetIndexByName(cboColumnSeqNo.Text)
                Else
                    txtSetValue.Text = txtSetValue.Text.ToString & vbCrLf & cboColumnSeqNo.Text
                    tmpSetValue = tmpSetValue & vbCrLf & GetIndexByName(cboColumnSeqNo.Text)
                End If
            ElseIf txtSetValue.Text.Equals(String.Empty) Then
                txtSetValue.Text = cboColumnSeqNo.Text & "(" & txtSplitFrom.Value.ToString & "バイト目から" & txtSplitTo.Value.ToString & "バイト分)"
                tmpSetValue = GetIndexByName(cboColumnSeqNo.Text) & "(" & txtSplitFrom.Value.ToString & ":" & txtSplitTo.Value.ToString & ")"
            Else
                txtSetValue.Text = txtSetValue.Text.ToString & vbCrLf & cboColumnSeqNo.Text & "(" & txtSplitFrom.Value.ToString & "バイト目から" & txtSplitTo.Value.ToString & "バイト分)"
                tmpSetValue = tmpSetValue & vbCrLf & GetIndexByName(cboColumnSeqNo.Text) & "(" & txtSplitFrom.Value.ToString & ":" & txtSplitTo.Value.ToString & ")"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the last entry from the display text and from the encoded value. Both are built with
    ''' the same CR LF separators, so their entries stay paired.
    ''' </summary>
    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If txtSetValue.Text.ToString.LastIndexOf(vbCrLf) = -1 Then
            txtSetValue.Text = String.Empty
            tmpSetValue = String.Empty
        Else
            tmpSetValue = tmpSetValue.Substring(0, tmpSetValue.LastIndexOf(vbCrLf))
            txtSetValue.Text = txtSetValue.Text.ToString.Substring(0, txtSetValue.Text.ToString.LastIndexOf(vbCrLf))
        End If
    End Sub

    ''' <summary>
    ''' Blocks editing of column 1 on the row whose index equals selRowIdx. Other rows can still be
    ''' edited there, which is how SetFormData can reach more than one row.
    ''' </summary>
    Private Sub frgDBList_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgDBList.BeforeEdit
        If e.Col = 1 AndAlso e.Row = selRowIdx Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Closes without writing anything back. The parent grid keeps its table because only the copy
    ''' was edited.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the controls into the copy and then replaces the parent grid's data source with the
    ''' edited copy.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        SetFormData()
        _form.frgGrid.DataSource = dataSource
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid to switch between header and detail records, but only after the first load
    ''' and only when a sample was read.
    ''' </summary>
    Private Sub optHdKbn_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optHdKbn_1.CheckedChanged
        If Not InitFlg AndAlso DataArrayList.Count > 0 Then
            SetGridData()
        End If
    End Sub

End Class
