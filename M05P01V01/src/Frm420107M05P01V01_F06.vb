' Edits the output settings of one output column at a time in the parent screen's m_AuxData table,
' where a column is a set of rows keyed by column_seq_no, column_row_no and column_split_no. The
' constructor reads the parent's data form, delimiter, header and character code choices.
' Initialize copies the parent grid's field list, finds the column that uses the selected field
' and calls BindFormData, which turns that column's rows into two parallel multi-line strings:
' tmpSetValue in a coded form and txtSetValue for display. The add and delete buttons change both
' strings one line at a time, and SetFormData parses tmpSetValue back into new rows that replace
' the column's old rows. Previous, Next and Close save through SetFormData before they move or
' close, and SaveMode stops CheckItem from rebinding while a save is running.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Public Class Frm420107M05P01V01_F06
    Inherits BaseSubForm

#Region "Field"

    '画面ID
    Public Const FORM_ID As String = "420107M05P01V01"
    '画面名称
    Public Const FORM_NM As String = "出力補助設定"

    Private m_Member As String
    Private m_UserID As String
    Private m_GroupID As String
    Private m_ProgramName As String
    Private m_FormID As String
    Private _mode As String = String.Empty
    Private _fieldNm As String = String.Empty
    Private m_filePath As String = String.Empty
    ''' <summary>
    ''' Parent screen whose grid, combos and m_AuxData table this form reads and writes directly.
    ''' </summary>
    Private _form As Frm420107M05P01V01_F03
    Private _ioKbn As String = String.Empty
    Public m_ColumnCnt As Integer
    ''' <summary>
    ''' Field delimiter taken from the parent screen in the constructor; it stays empty when the
    ''' delimiter code is not 1, 2, 3 or 9.
    ''' </summary>
    Private m_strSpliter As String
    Private blnExistFileFlg As Boolean
    Private DataArrayList As New ArrayList()
    Private DataArrayList_H As New ArrayList()
    Private DataArrayList_B As New ArrayList()
    Private ColumnCnt_H As Integer
    Private ColumnCnt_B As Integer
    Private m_HeaderUMU As String
    Private selDataRow As DataRow
    ''' <summary>
    ''' Copy of the parent grid's table; its chk_sel flags decide which fields the add button uses,
    ''' and its field_janm values give the display names.
    ''' </summary>
    Private dataSource As DataTable
    ''' <summary>
    ''' Row index of the field the form was opened from, in the parent grid's table; GetSelectedRow
    ''' reads Rows(selRowIdx), so it must be a valid index.
    ''' </summary>
    Private selRowIdx As Integer
    ''' <summary>
    ''' Coded form of the column being edited, one line per column_row_no joined by vbNewLine:
    ''' either comma-separated field_nm values with an optional (start:length) suffix, or a fixed
    ''' text followed by (-1:-1), e.g. "a,b(3:2)" or "ABC(-1:-1)". It must keep the same number of
    ''' lines as txtSetValue.Text, because the delete button trims both by one line.
    ''' </summary>
    Private tmpSetValue As String
    Private m_CloseFlg As Boolean = False
    ''' <summary>
    ''' Output position (column_seq_no) now shown; Previous, Next and typing into txtOutputPos move
    ''' it.
    ''' </summary>
    Private columnSeq As Integer

    Public IsExcelInstall As Boolean = True
    ''' <summary>
    ''' Cleared at the end of Initialize once the first binding is done.
    ''' </summary>
    Private InitFlg As Boolean = True

    ''' <summary>データ出力用書式ID(DBの値を保持)</summary>
    ''' <remarks></remarks>
    Private ReadOnly _data_form As String

    ''' <summary>文字コード(DBの値を保持)</summary>
    ''' <remarks></remarks>
    Private ReadOnly charset As String
    ''' <summary>
    ''' 文字コード(DBの値を保持)
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly enc As System.Text.Encoding

    '<summary>
    '処理モード
    '</summary>
    Private SaveMode As Boolean = False

#End Region

#Region "Constractor"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="argFormMode">formメイン画面の起動状態</param>
    ''' <param name="argFieldNm">formメイン画面のグリッドのデータ項目</param>
    ''' <param name="argForm">formメイン画面</param>
    ''' <remarks>使用しているフォームに条件の値を渡す</remarks>
    Public Sub New(ByVal argFormMode As String, ByVal argFieldNm As String, ByVal argForm As Frm420107M05P01V01_F03, ByVal argSelRowIdx As Integer, ByVal charset As String)

        ' The Me.InitializeComponent call is required for Windows Forms designer support.
        Me.InitializeComponent()

        'Excleインストールチェック
        If System.Type.GetType("Microsoft.Office.Interop.Excel.ApplicationClass, Microsoft.Office.Interop.Excel") Is Nothing Then
            ' A missing Excel interop assembly means Excel is not there (Mono has no GetTypeFromProgID).
            Me.IsExcelInstall = False
        End If

        Me._mode = argFormMode
        Me._fieldNm = argFieldNm
        Me._form = argForm
        Me.selRowIdx = argSelRowIdx

        ' The data form code decides whether the fixed-length byte count is shown and saved: "3"
        ' turns it on, and an empty combo gives an empty string, which leaves it off.
        If Not Me._form.cboDataForm.Value Is Nothing Then
            Me._data_form = Me._form.cboDataForm.Value.ToString.Trim
        Else
            Me._data_form = String.Empty
        End If

        Me.m_strSpliter = String.Empty
        ' Map the delimiter code to a separator: 1 comma, 2 tab, 3 semicolon, 9 the text typed on
        ' the parent screen.
        Select Case DBHelper.GetString(Me._form.cboKugiriKbn.Value).Trim

            Case "1"

                Me.m_strSpliter = ","

            Case "2"

                Me.m_strSpliter = vbTab

            Case "3"

                Me.m_strSpliter = ";"

            Case "9"

                Me.m_strSpliter = Me._form.txtKugiriKbn.Text

        End Select

        Me.m_HeaderUMU = Me._form.cboHeaderUmu.Value.ToString().Trim()

        '出力文字コード
        Me.charset = charset
        ' Map the character code setting to an Encoding: 1 Shift-JIS, 2 EUC-JP, 3 UTF-8, 4 UTF-16
        ' little-endian. Any other value, including empty, falls back to Shift-JIS.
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

#End Region
#Region "Method"

    ''' <summary>
    ''' 各種初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overloads Overrides Sub Initialize()
        MyBase.Initialize()

        '変数の初期化
        m_Member = "01.01.01"
        'フォームデータの初期化
        m_ProgramName = FORM_NM
        Me.Text = FORM_NM
        m_GroupID = "1234567890"
        m_FormID = FORM_ID


        'チェック用
        Me.m_Controls.Add(txtOutputPos)
        Me.m_Controls.Add(txtOutputPosLen)
        Me.m_Controls.Add(chkItemFix)
        Me.m_Controls.Add(txtItemFix)
        Me.m_Controls.Add(chkColumnSeqNo)
        Me.m_Controls.Add(txtSplitFrom)
        Me.m_Controls.Add(txtSplitTo)
        Me.m_Controls.Add(cboFormatKbn)
        Me.m_Controls.Add(cboTrimKbn)

        '初期データの取得
        cboFormatKbn.SetItems(GetComboHash("16"))
        cboTrimKbn.SetItems(GetComboHash("18"))
        ' Turning each box on and then off makes both CheckedChanged handlers run. After the
        ' second handler unchecks chkItemFix and the last line unchecks chkColumnSeqNo, the fixed
        ' text, list and split inputs are all disabled until a mode is chosen.
        chkItemFix.Checked = True
        chkColumnSeqNo.Checked = True
        chkItemFix.Checked = False
        chkColumnSeqNo.Checked = False

        ' The byte count box and its label appear only for data form "3".
        If Me._data_form.Equals("3") Then
            Me.txtOutputPosLen.Visible = True
            lblOutPutPosLen.Visible = True
        Else
            Me.txtOutputPosLen.Visible = False
            lblOutPutPosLen.Visible = False
        End If

        ' 一覧を取得
        Me.dataSource = CType(Me._form.frgGrid.DataSource, DataTable).Copy
        Me.GetListData()

        '選択中行の情報を取得
        selDataRow = Me.GetSelectedRow

        '列seqNo取得
        Dim dRows As DataRow() = _form.m_AuxData.Select("field_nm = '" & DBHelper.GetString(selDataRow("field_nm")) & "'", "renban")
        ' If the field is not used yet, or its column_seq_no is null, editing starts at column 1.
        columnSeq = 1
        If dRows.Length > 0 Then
            columnSeq = Utility.Core.ReplaceNullValueAsInteger(dRows(0)("column_seq_no"), 1)

        End If

        'bind data
        Call BindFormData()

        'データ設定反映済
        InitFlg = False

    End Sub

    ''' <summary>
    ''' 画面再初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub LoadData()
        ' Set m_CloseFlg and rerun the full initialisation, which copies the parent grid again and
        ' rebinds the column found for the selected field.
        m_CloseFlg = True
        Me.Initialize()
    End Sub

    ''' <summary>
    ''' データを設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BindFormData()

        ' Show columnSeq and clear both strings before rebuilding them from m_AuxData, so unsaved
        ' edits of the column shown before are dropped.
        Me.txtOutputPos.Text = Me.columnSeq.ToString()
        tmpSetValue = String.Empty
        Me.txtSetValue.Text = String.Empty

        ' Rows of the current column ordered by row number, then split number, so each line is
        ' rebuilt with its fields in saved order.
        Dim dv_ As New DataView(_form.m_AuxData, "column_seq_no = " & Me.columnSeq.ToString(), "column_row_no,column_split_no", DataViewRowState.CurrentRows)
        Dim tmpRowNo As String = String.Empty
        Dim tmpFormatKbn As String = String.Empty
        Dim tmpTrimKbn As String = String.Empty

        '出力項目のバイト数を設定
        If dv_.ToTable().Rows.Count > 0 AndAlso Me.txtOutputPosLen.Visible Then
            Me.txtOutputPosLen.Text = Utility.Core.ReplaceNullValueAsString(dv_.ToTable().Rows(0)("column_len"), String.Empty)
        End If

        ' One pass for each distinct column_row_no; each pass produces one line in both
        ' tmpSetValue and txtSetValue.
        For Each tmp As DataRow In dv_.ToTable(True, "column_row_no").Rows
            Dim tmp_int As Integer = Utility.Core.ReplaceNullValueAsInteger(tmp("column_row_no"), 0)
            Dim colRowRows() As DataRow = dv_.ToTable().Select("column_row_no = " & tmp_int.ToString(), "column_row_no,column_split_no")
            Dim tmpSetval As String = String.Empty
            Dim tmpField_nm As String = String.Empty
            Dim tmpComa As String = String.Empty
            Dim tmpItemComa As String = String.Empty
            Dim tmpItemFix As String = String.Empty
            Dim tmpItemFix_jp As String = String.Empty

            For Each colRowSplitRow As DataRow In colRowRows
                ' Format and trim are read from each row, and the last row read wins; SetFormData
                ' writes the same values to all rows of a column.
                tmpFormatKbn = Utility.Core.ReplaceNullValueAsString(colRowSplitRow("format_kbn"), String.Empty)
                tmpTrimKbn = Utility.Core.ReplaceNullValueAsString(colRowSplitRow("trim_kbn"), String.Empty)

                ' A split_srt of -1 marks a fixed-text line: the item_fix text becomes the whole
                ' line in both strings, and the (-1:-1) marker is added to the coded string only.
                If Utility.Core.ReplaceNullValueAsInteger(colRowSplitRow("split_srt"), 0) = -1 Then
                    tmpSetval = Utility.Core.ReplaceNullValueAsString(colRowSplitRow("item_fix"), String.Empty).Trim()
                    tmpField_nm = Utility.Core.ReplaceNullValueAsString(colRowSplitRow("item_fix"), String.Empty).Trim
                    tmpItemFix = "(-1:-1)"
                Else
                    ' A non-zero split_srt adds a (start:length) suffix, e.g. split_srt 3 and
                    ' split_len 2 give "(3:2)" and "(3バイト目から2バイト分)". A value of 0 or null means
                    ' the fields are output whole.
                    If Not (Utility.Core.ReplaceNullValueAsInteger(colRowSplitRow("split_srt"), 0) = 0) _
                     Then
                        tmpItemFix = "(" & Utility.Core.ReplaceNullValueAsString(colRowSplitRow("split_srt"), String.Empty) & ":" & Utility.Core.ReplaceNullValueAsString(colRowSplitRow("split_len"), String.Empty) & ")"
                        tmpItemFix_jp = "(" & Utility.Core.ReplaceNullValueAsString(colRowSplitRow("split_srt"), String.Empty) & "バイト目から" & Utility.Core.ReplaceNullValueAsString(colRowSplitRow("split_len"), String.Empty) & "バイト分)"

                    End If

                    ' The coded string keeps the full field_nm, commas between fields.
                    tmpSetval &= tmpComa & Utility.Core.ReplaceNullValueAsString(colRowSplitRow("field_nm"), String.Empty)
                    tmpComa = ","
                    ' A field_nm can take the form name#label: only the part before # is looked up
                    ' for its Japanese name, and the part after # is added to that name in the
                    ' display. A field not found in the list is left out of the display text but
                    ' stays in the coded string.
                    Dim dr() As DataRow = Me.dataSource.Select("field_nm = '" & Utility.Core.ReplaceNullValueAsString(colRowSplitRow("field_nm"), String.Empty).Split("#")(0) & "'")
                    If dr.Length > 0 Then
                        Dim strLabelJp As String = String.Empty
                        If Utility.Core.ReplaceNullValueAsString(colRowSplitRow("field_nm"), String.Empty).Split("#").Length > 1 Then
                            strLabelJp = Utility.Core.ReplaceNullValueAsString(colRowSplitRow("field_nm"), String.Empty).Split("#")(1)
                        End If
                        tmpField_nm &= tmpItemComa & "[" & Utility.Core.ReplaceNullValueAsString(dr(0)("field_janm"), String.Empty) & strLabelJp & "]"
                        tmpItemComa = "／"
                    End If
                End If

            Next

            ' tmpRowNo is empty for the first line and vbNewLine after that, so the lines are
            ' joined with no leading break.
            Me.tmpSetValue &= tmpRowNo & tmpSetval & tmpItemFix
            Me.txtSetValue.Text &= tmpRowNo & tmpField_nm & tmpItemFix_jp
            tmpRowNo = vbNewLine

        Next

        ' Rebuild the format combo first, because CheckFormatKbn may add codes 51, 52 or 53, and
        ' these must be in the list before the saved format value is selected.
        Me.CheckFormatKbn()
        Me.cboFormatKbn.SelectedValue = tmpFormatKbn
        Me.cboTrimKbn.SelectedValue = tmpTrimKbn
        ' Clearing a box that was checked runs its handler, which disables that mode's inputs.
        Me.chkItemFix.Checked = False
        Me.chkColumnSeqNo.Checked = False
        Me.txtSplitFrom.Value = ""
        Me.txtSplitTo.Value = ""

    End Sub

    ''' <summary>
    ''' データを設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetFormData() As Boolean

        ' SaveMode stops CheckItem from jumping to a typed position while the checks run; the
        ' Finally resets it on every exit.
        SaveMode = True
        Try
            ' Stop when the base form's checks fail; m_AuxData has not been touched yet.
            If Not CheckGroup() Then
                Return False
            End If

            ' Saving to a position other than the one loaded needs confirmation. On OK the edits
            ' are written to the typed position and replace whatever it held.
            If Integer.Parse(Me.txtOutputPos.Text) <> columnSeq Then
                If MessageBox.Show(MessageManger.GetMessage("I0742010039"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Cancel Then
                    Return False
                End If
            End If
            columnSeq = Integer.Parse(Me.txtOutputPos.Text)
            '削除処理

            Dim dRows As DataRow() = _form.m_AuxData.Select("column_seq_no = " & Me.txtOutputPos.Text)
            If dRows.Length > 0 Then
                For Each dr As DataRow In dRows
                    dr.Delete()
                Next
                _form.m_AuxData.AcceptChanges()
            End If

            ' An empty set value leaves the column with no rows and returns False, so the caller
            ' neither moves nor closes.
            If tmpSetValue.Equals(String.Empty) Then
                Return False
            End If
            ' Drop LF and split on CR, so each vbNewLine-separated line becomes one column_row_no.
            Dim setValues As String() = tmpSetValue.Replace(vbLf, String.Empty).Split(ControlChars.Cr)
            Dim tmpRow As Integer = 1

            For Each tmp As String In setValues
                Dim tmpFixValue As String = String.Empty
                Dim tmpItemComaStr As String = String.Empty
                Dim setValuesDetail As String()

                ' A line with no complete (:) suffix is a plain field list, a line with (-1:-1) is
                ' fixed text, and anything else is a field list followed by a split suffix.
                If tmp.IndexOf("(") = -1 _
                Or tmp.IndexOf(":") = -1 _
                Or tmp.IndexOf(")") = -1 Then
                    setValuesDetail = tmp.Split(",")
                ElseIf tmp.IndexOf("(-1:-1)") <> -1 Then
                    ' A fixed line becomes one row whose field_nm is "_itemfix" and whose item_fix
                    ' holds the text without the marker, e.g. "ABC(-1:-1)" stores "ABC".
                    ReDim setValuesDetail(0)
                    setValuesDetail(0) = "_itemfix"

                    tmpFixValue = tmp.Replace("(-1:-1)", String.Empty)
                    tmpItemComaStr = "(-1:-1)"
                Else
                    ' For "a,b(3:2)" this gives the fields a and b and the suffix "(3:2)".
                    setValuesDetail = tmp.Substring(0, tmp.IndexOf("(")).Split(",")
                    tmpItemComaStr = tmp.Substring(tmp.IndexOf("("), tmp.Length - tmp.IndexOf("("))
                End If

                Dim tmpOrder As Integer = 1

                ' One row for each field, numbered by column_split_no from 1 while tmpRow counts
                ' lines from 1. Example: "a,b(3:2)" as the second line gives (row 2, split 1, a)
                ' and (row 2, split 2, b), both with split_srt 3 and split_len 2.
                For Each tmpDetail As String In setValuesDetail
                    Dim colId As String = Me.txtOutputPos.Text.Trim & "-"
                    'データ行作成　データセット
                    Dim dr As DataRow = _form.m_AuxData.NewRow()
                    '219 会社ＩＤを設定する。
                    dr("com_member_id") = SystemContext.ComMemberID
                    dr("com_pc_id") = SystemContext.ComPcID
                    dr("login_group_id") = SystemContext.LoginGroupID
                    dr("login_user_id") = SystemContext.LoginUserID
                    dr("filter_nm") = Me._form.txtDataNm.Text
                    dr("field_nm") = tmpDetail
                    ' renban is written as 1 on every row; the lookup in Initialize orders by it.
                    dr("renban") = 1
                    dr("column_seq_no") = Integer.Parse(Me.txtOutputPos.Text)
                    ' A line with no suffix leaves split_srt and split_len unset, which
                    ' BindFormData reads back as 0 and shows with no suffix. A fixed line stores
                    ' split_srt -1 and no length.
                    If Not tmpItemComaStr.Equals(String.Empty) Then
                        Dim item_spit_start As String = tmpItemComaStr.Replace("(", String.Empty).Replace(")", String.Empty).Split(":")(0)
                        Dim item_spit_len As String = tmpItemComaStr.Replace("(", String.Empty).Replace(")", String.Empty).Split(":")(1)
                        dr("split_srt") = item_spit_start
                        If Not item_spit_start = "-1" Then
                            dr("split_len") = item_spit_len
                        End If
                    End If
                    dr("io_kbn") = "2"

                    dr("item_fix") = tmpFixValue
                    '「データ出力用書式ページ」が"その他(定型長)"の場合は、"column_len"を追加で保存する。
                    If _data_form.Equals("3") _
                        AndAlso Not Me.txtOutputPosLen.Text.Trim.Equals(String.Empty) Then
                        ' The byte count is copied to every row of the column.
                        dr("column_len") = Integer.Parse(Me.txtOutputPosLen.Text)
                    End If
                    dr("column_row_no") = tmpRow
                    dr("column_split_no") = tmpOrder
                    ' Format and trim come from the combos and are copied to every row of the
                    ' column.
                    dr("format_kbn") = Me.cboFormatKbn.Value
                    dr("trim_kbn") = Me.cboTrimKbn.Value

                    _form.m_AuxData.Rows.Add(dr)
                    tmpOrder += 1
                Next
                tmpRow += 1
            Next

            ' Commit the new rows so the table holds no pending changes.
            _form.m_AuxData.AcceptChanges()

            Return True

        Finally
            SaveMode = False
        End Try

    End Function

    ''' <summary>
    ''' 選択中行の情報を取得
    ''' </summary>
    ''' <returns>選択中行の情報</returns>
    Private Function GetSelectedRow() As DataRow
        ' Clear chk_sel on every row and set it on the opened row only, then select that row in
        ' the list. Rows(selRowIdx) throws when the index is outside the copied table.
        Dim selRow As DataRow = Me.dataSource.Rows(Me.selRowIdx)
        Dim row As DataRow
        For Each row In Me.dataSource.Rows
            row("chk_sel") = False
        Next
        selRow("chk_sel") = True
        Me.frgDBList.Select(Me.selRowIdx, 1)

        Return selRow
    End Function

    ''' <summary>
    ''' データ一覧を設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GetListData()
        'DataSource設定 サーチのため必要
        Me.frgDBList.DataSource = Me.dataSource
    End Sub

    ''' <summary>
    ''' データNameを設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetIndexByName(ByVal argRows As DataRow(), ByVal argId As Boolean) As String
        ' With argId True this builds the coded form, field_nm values joined by commas. With False
        ' it builds the display form, [field_janm] values joined by ／. Callers pass the same rows
        ' to both calls, so the two strings list the fields in the same order.
        Dim resut As String = String.Empty
        Dim comma As String = String.Empty
        For Each dr As DataRow In argRows
            If argId Then
                resut &= comma & Utility.Core.ReplaceNullValueAsString(dr("field_nm"), String.Empty)
                comma = ","
            Else
                resut &= comma & "[" & Utility.Core.ReplaceNullValueAsString(dr("field_janm"), String.Empty) & "]"
                comma = "／"
            End If
        Next
        Return resut
    End Function
    ''' <summary>
    ''' データNameを設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetNameByIndex(ByVal argIndex As String) As String
        Dim resut As String = ""
        Dim index As Integer
        Try
            index = CType(argIndex, Integer) - 1
        Catch
            resut = ""
        End Try
        Return resut
    End Function
    ''' <summary>
    ''' データNameを取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetSetValueName(ByVal argSetValue As String) As String
        ' Turns a coded set value into display text one line at a time. A line with "-1" keeps
        ' only the text before its last "(", and a line whose field part is empty is kept as it
        ' is. In other split lines ":" and ")" are replaced by the byte wording, so "(3:2)"
        ' becomes "(3バイト目から2バイト分)".
        Dim result As String = ""
        Dim setValues As String() = argSetValue.Split(ControlChars.Cr)
        Dim tmp2 As String

        For Each tmp In setValues

            If String.IsNullOrEmpty(tmp) Then Continue For

            If tmp.IndexOf("(") = -1 _
               Or tmp.IndexOf(":") = -1 _
               Or tmp.IndexOf(")") = -1 Then

                result &= vbNewLine & GetNameByIndex(tmp)
            ElseIf tmp.IndexOf("-1") >= 0 Then
                result &= vbNewLine & tmp.Substring(0, tmp.LastIndexOf("(")).Trim
            ElseIf String.IsNullOrEmpty(tmp.Substring(0, tmp.LastIndexOf("("))) Then
                result &= vbNewLine & tmp
            Else
                tmp2 = tmp.Replace(tmp.Substring(0, tmp.LastIndexOf("(")) & "(", GetNameByIndex(tmp.Substring(0, tmp.LastIndexOf("("))) & "(")
                tmp2 = tmp2.Replace(":", "バイト目から")
                tmp2 = tmp2.Replace(")", "バイト分)")
                result &= vbNewLine & tmp2
            End If

        Next
        If result.Length > 0 Then
            result = result.Substring(1)
        End If
        Return result
    End Function

    ''' <summary>
    ''' Builds a dropdown list from the code list sysCodeId: a blank entry first, then CODE_NO
    ''' (trimmed) as the value and CONSTANT01 as the text, in table order.
    ''' </summary>
    Public Function GetComboHash(ByVal sysCodeId As String) As DropDownItems

        ' 区分のリスト取得
        Dim dtList As DataTable = Entity.T070SigStgMst.GetCodeList(sysCodeId)
        Dim cbxList As New DropDownItems()

        ' 空白をコンボボックスへ出力
        cbxList.Add("", "")

        ' マスタドロップダウンへデータ設定
        For index As Integer = 0 To (dtList.Rows.Count - 1) Step 1
            cbxList.Add(Utility.Core.ReplaceNullValueAsString(dtList.Rows(index)("CODE_NO"), String.Empty).Trim, Utility.Core.ReplaceNullValueAsString(dtList.Rows(index)("CONSTANT01"), String.Empty))
        Next

        Return cbxList

    End Function

    ''' <summary>
    ''' Returns the fixed text from the one line of tmpSetValue that contains "-1". With two or more
    ''' such lines it returns an empty string, and also with none.
    ''' </summary>
    Private Function GetItemFix() As String
        Dim tmpItemFix As String = ""
        Dim setValues As String() = tmpSetValue.Split(ControlChars.Cr)

        For Each tmp In setValues
            If String.IsNullOrEmpty(tmp) Then
                Continue For
            End If

            If tmp.IndexOf("-1") >= 0 Then
                If tmpItemFix <> String.Empty Then
                    tmpItemFix = ""
                    Exit For
                End If
                tmpItemFix = tmp.Substring(0, tmp.LastIndexOf("(")).Trim
            End If
        Next

        Return tmpItemFix
    End Function

    ''' <summary>書式設定のドロップダウンリスト制御</summary>
    Private Sub CheckFormatKbn()

        ' Extra format choices are offered only when the column is exactly one line holding one
        ' whole field (no split suffix) and that field is one of the names below.
        Dim seq_haitatsushitei_zoun_kbn As Boolean = False
        Dim seqData As New System.Collections.Specialized.OrderedDictionary()

        If Not Me.tmpSetValue.Equals(String.Empty) AndAlso _
           Me.tmpSetValue.Replace(vbLf, String.Empty).Split(ControlChars.Cr).Length = 1 Then
            Dim str As String
            'フィールド名だけナラ
            str = Me.tmpSetValue.Replace(vbLf, String.Empty).Split(ControlChars.Cr)(0)
            If str.IndexOf("(") = -1 _
               Or str.IndexOf(":") = -1 _
               Or str.IndexOf(")") = -1 Then


                If str.Split(",").Length = 1 Then

                    Dim FieldNm As String

                    FieldNm = str.Split(",")(0).Trim
                    ' The four delivery fields get code 51, two of them also get 53, and print_no
                    ' gets 52; any other field adds nothing.
                    Select Case FieldNm
                        Case "haitatsushitei_zon_kbn" _
                         , "size_kbn" _
                         , "hai_statusmeisai_cd" _
                         , "haitatsujikan_kbn"
                            'Add書式値
                            seqData.Add("51", "コード名称出力")
                            If FieldNm.Equals("haitatsushitei_zon_kbn") _
                             OrElse FieldNm.Equals("haitatsujikan_kbn") Then
                                seqData.Add("53", "コード値(e-発行)")
                            End If
                            seq_haitatsushitei_zoun_kbn = True
                        Case "print_no"
                            seqData.Add("52", "配送種類(e-発行Pro)")
                            seq_haitatsushitei_zoun_kbn = True
                    End Select

                End If
            End If
        End If

        ' Remember the current choice, rebuild the list from code list 16 plus the extras, then
        ' select it again, so adding or deleting lines keeps the user's format while it is still
        ' offered.
        Dim wkFormatKbn As String = Utility.Core.ReplaceNullValueAsString(Me.cboFormatKbn.SelectedValue, String.Empty)

        Dim wkComboList As DropDownItems = Me.GetComboHash("16")

        If seq_haitatsushitei_zoun_kbn Then

            For Each entry As DictionaryEntry In seqData
                Dim key As String = Utility.Core.ReplaceNullValueAsString(entry.Key, String.Empty)

                Dim value As String = Utility.Core.ReplaceNullValueAsString(entry.Value, String.Empty)
                If Not key.Equals(String.Empty) Then
                    wkComboList.Add(key, value)
                End If
            Next
        End If

        '中身設定
        Me.cboFormatKbn.SetItems(wkComboList)
        Me.cboFormatKbn.SelectedValue = wkFormatKbn

    End Sub
#End Region

#Region "EVENT"

    ''' <summary>
    ''' 項目チェック処理
    ''' </summary>
    ''' <param name="argControl">指定のコントロール</param>
    ''' <returns>True:チェックOK  False:チェックNG</returns>
    Protected Overrides Function CheckItem(ByVal argControl As IControlEx) As Boolean

        ' Only the output position and byte count boxes are checked here; every other control
        ' passes.
        Select Case argControl.Id

            Case Me.txtOutputPos.Id

                If Me.txtOutputPos.Value.ToString = "" Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019030", "出力項目"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

                ' Typing a different position outside a save jumps to that column: columnSeq
                ' changes and BindFormData reloads it, replacing unsaved edits. During SetFormData
                ' (SaveMode) the move is left to SetFormData, which asks for confirmation.
                If Integer.Parse(Me.txtOutputPos.Text) <> columnSeq Then
                    If Not SaveMode Then
                        columnSeq = Integer.Parse(Me.txtOutputPos.Text)
                        Me.BindFormData()
                    End If

                End If

            ' The byte count is required only when it is shown, that is for data form "3".
            Case Me.txtOutputPosLen.Id
                '条件１：画面の［出力項目のバイト数］にレイアウトが表示されていて、入力されていないとき
                ' E0742019030 :E0742019030=[{0}]の情報を入力してください。
                If Me.txtOutputPosLen.Visible AndAlso _
                   Me.txtOutputPosLen.Value.ToString = "" Then
                    'メッセージ（選択チェック）
                    MessageBox.Show(MessageManger.GetMessage("E0742019030", "出力項目のバイト数"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

        End Select

        ' チェックOKのとき、Trueを返す
        Return True

    End Function

    ''' <summary>
    ''' 固定値ラジオボタン選択時イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub chkItemFix_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItemFix.CheckedChanged
        ' Fixed text and field list modes exclude each other. Checking this box unchecks the
        ' other, disables the list and clears the split fields, since a fixed line has no split.
        If Me.chkItemFix.Checked = True Then
            Me.txtItemFix.Enabled = True

            Me.chkColumnSeqNo.Checked = False
            Me.frgDBList.Enabled = False

            Me.txtSplitFrom.Enabled = False
            Me.txtSplitFrom.Text = String.Empty
            Me.txtSplitTo.Enabled = False
            Me.txtSplitTo.Text = String.Empty
        Else
            Me.txtItemFix.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' データテーブルラジオボタン選択時イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub chkColumnSeqNo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkColumnSeqNo.CheckedChanged
        ' Field list mode enables the list and split fields, unchecks fixed mode and clears its
        ' text; unchecking it disables the list and split fields again.
        If Me.chkColumnSeqNo.Checked = True Then
            Me.frgDBList.Enabled = True

            Me.txtSplitFrom.Enabled = True
            Me.txtSplitTo.Enabled = True

            Me.chkItemFix.Checked = False
            Me.txtItemFix.Enabled = False
            Me.txtItemFix.Text = String.Empty

        Else
            Me.frgDBList.Enabled = False

            Me.txtSplitFrom.Enabled = False
            Me.txtSplitTo.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' 前へボタン
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnPrevious_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' Save the current column first; at column 1 nothing happens. SetFormData may have moved
        ' columnSeq to the typed position, and the step back counts from there.
        If Me.columnSeq > 1 Then
            If Not SetFormData() Then
                Exit Sub
            End If
            Me.columnSeq -= 1
            Me.BindFormData()
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' 次へボタン
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' Save, then step forward with no upper bound; a position with no rows shows empty
        ' strings.
        If Not SetFormData() Then
            Exit Sub
        End If

        Me.columnSeq += 1
        Me.BindFormData()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Start and size must be given together, and 0 counts as not given. E.g. size 2 with no
        ' start is rejected with the start message, and start 3 with no size is rejected with the
        ' size message.
        If (Me.txtSplitFrom.Value.Equals(String.Empty) _
          Or Me.txtSplitFrom.Value.Equals("0")) _
         And Not Me.txtSplitTo.Value.Equals(String.Empty) _
         And Not Me.txtSplitTo.Value.Equals("0") Then
            'エラー
            MessageBox.Show(MessageManger.GetMessage("E0742019001", "開始位置"), "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.txtSplitFrom.SetFocus()
            Return
        End If

        If Not Me.txtSplitFrom.Value.Equals(String.Empty) _
           And Not Me.txtSplitFrom.Value.Equals("0") _
           And (Me.txtSplitTo.Value.Equals(String.Empty) _
           Or Me.txtSplitTo.Value.Equals("0")) Then
            'エラー
            MessageBox.Show(MessageManger.GetMessage("E0742019001", "サイズ"), "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.txtSplitTo.SetFocus()
            Return
        End If
        ' Fixed mode adds one line: the text alone to the display and the text plus "(-1:-1)" to
        ' the coded string.
        If Me.chkItemFix.Checked _
         AndAlso Not Me.txtItemFix.Text.Equals(String.Empty) Then
            If Me.txtSetValue.Text.Equals(String.Empty) Then
                Me.txtSetValue.Text = Me.txtItemFix.Text
                tmpSetValue = Me.txtItemFix.Text & "(-1:-1)"
            Else
                Me.txtSetValue.Text = Me.txtSetValue.Text.ToString & vbNewLine & Me.txtItemFix.Text
                tmpSetValue &= vbNewLine & Me.txtItemFix.Text & "(-1:-1)"
            End If

            'テキストエリアを初期化
            Me.txtItemFix.Text = String.Empty


            'データテーブルから追加にチェックを入れたら行追加する 
        ElseIf Me.chkColumnSeqNo.Checked Then
            ' Fields are taken from the rows ticked in chk_sel, in the list's current sort order;
            ' with none ticked nothing is added.
            Dim dr As DataTable = CType(Me.frgDBList.DataSource, DataTable)
            Dim drs() As DataRow = dr.Select("chk_sel = True", dr.DefaultView.Sort)
            If drs.Length = 0 Then
                'チェックがなければ終了
                Return
            End If
            ' With no split the line lists the fields whole. Otherwise both strings get the
            ' suffix, e.g. fields a and b shown as A and B with start 3 and size 2 give
            ' "[A]／[B](3バイト目から2バイト分)" and "a,b(3:2)".
            If (Me.txtSplitFrom.Value.Equals(String.Empty) _
             Or Me.txtSplitFrom.Value.Equals("0")) _
             And (Me.txtSplitTo.Value.Equals(String.Empty) _
             Or Me.txtSplitTo.Value.Equals("0")) Then

                'データテーブルから追加にチェックを入れたら行追加する
                If Me.txtSetValue.Text.Equals(String.Empty) Then
                    Me.txtSetValue.Text = GetIndexByName(drs, False)
                    tmpSetValue = GetIndexByName(drs, True)
                Else
                    Me.txtSetValue.Text = Me.txtSetValue.Text.ToString & vbNewLine & GetIndexByName(drs, False)
                    tmpSetValue &= vbNewLine & GetIndexByName(drs, True)

                End If
            Else
                If Me.txtSetValue.Text.Equals(String.Empty) Then
                    Me.txtSetValue.Text = GetIndexByName(drs, False) & "(" & Me.txtSplitFrom.Value.ToString & "バイト目から" & Me.txtSplitTo.Value.ToString & "バイト分)"
                    tmpSetValue = GetIndexByName(drs, True) & "(" & Me.txtSplitFrom.Value.ToString & ":" & Me.txtSplitTo.Value.ToString & ")"

                Else
                    Me.txtSetValue.Text = Me.txtSetValue.Text.ToString & vbNewLine & GetIndexByName(drs, False) & "(" & Me.txtSplitFrom.Value.ToString & "バイト目から" & Me.txtSplitTo.Value.ToString & "バイト分)"
                    tmpSetValue += vbNewLine & GetIndexByName(drs, True) & "(" & Me.txtSplitFrom.Value.ToString & ":" & Me.txtSplitTo.Value.ToString & ")"
                End If
            End If

        End If
        ' Refresh the format choices, since the new line may change which extras apply.
        CheckFormatKbn()

    End Sub

    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.Click

        ' The last line is cut from both strings at their last vbNewLine, and a single line clears
        ' both. The two strings must have the same line count for this to remove matching lines.
        If Me.txtSetValue.Text.ToString.LastIndexOf(vbNewLine) = -1 Then
            Me.txtSetValue.Text = String.Empty
            tmpSetValue = String.Empty
        Else
            tmpSetValue = tmpSetValue.Substring(0, tmpSetValue.LastIndexOf(vbNewLine))
            Me.txtSetValue.Text = Me.txtSetValue.Text.ToString.Substring(0, Me.txtSetValue.Text.ToString.LastIndexOf(vbNewLine))
        End If
        ' Refresh the format choices for the shortened value.
        CheckFormatKbn()
    End Sub


    ''' <summary>
    ''' キャンセルボタンのクリック処理
    ''' </summary>
    ''' <remarks>F01画面に戻る</remarks>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without SetFormData, so edits to the shown column are not written; columns
        ' already saved by Previous or Next stay in m_AuxData.
        Me.Close()
    End Sub

    ''' <summary>
    ''' 終了ボタンのクリック処理
    ''' </summary>
    ''' <remarks>入力データを保持して、F02画面に戻る</remarks>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Save first; the form stays open when the checks fail, the user cancels the position
        ' change, or the set value is empty.
        If Not SetFormData() Then
            Exit Sub
        End If

        Me.Close()

    End Sub
#End Region

End Class
