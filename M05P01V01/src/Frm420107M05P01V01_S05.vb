' Provides a dialog for editing one kind of code conversion: pairs of customer codes and the
' system codes they map to. The caller passes a filter name, a conversion kind, a system category
' and a Hashtable whose DATAKEY_COD entry holds the full conversion table. On load, the dropdown
' for the target column is filled from T070CodMst, and only the rows of the given kind are bound
' to the grid. On OK, the grid is validated and its non-blank rows are merged back with the
' untouched rows of other kinds into a new htData that the caller reads after DialogResult.OK.
Option Explicit On
Imports Priralor.Connection
Imports C1.Win.C1FlexGrid
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports System.Windows.Forms
Imports System.Text
Imports System.Collections.Generic

''' <summary>
''' コード変換設定
''' </summary>
''' <remarks></remarks>
Public Class Frm420107M05P01V01_S05
    Inherits BaseSubForm

    ''' <summary>
    ''' データキー項目（区分の項目）
    ''' </summary>
    Public Const DATAKEY_COD As String = "ConvrnCod"

    ''' <summary>画面に渡された対象システム区分</summary>
    Dim m_SysCode As String = String.Empty
    ''' <summary>画面に渡された対象コード変換種別</summary>
    Dim m_ExchangeCodeSbt As String = String.Empty
    ''' <summary>画面に渡された対象フィルタ名</summary>
    Dim m_filterNm As String = String.Empty
    ''' <summary>選択されたフィルタの区分マスタ及びコード設定マスタ</summary>
    Public htData As Hashtable

    ''' <summary>
    ''' Only stores the arguments; Initialize, InitializeGrid, BindFormData and GetFormData read
    ''' these fields later.
    ''' </summary>
    Public Sub New(ByVal argFilterNm As String, ByVal argExchangeCodeSbt As String, ByVal argSysCode As String, ByVal argHtData As Hashtable)
        m_ExchangeCodeSbt = argExchangeCodeSbt
        m_SysCode = argSysCode
        htData = argHtData
        m_filterNm = argFilterNm
        InitializeComponent()
    End Sub

#Region " Initialize "

    ''' <summary>
    ''' 画面の初期化処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub Initialize()
        ' The group box title is built from m_SysCode, so this text is also what the delete
        ' confirmation message shows.
        MyBase.Initialize()

        '自動生成されたコードにグリッドの初期化処理を追加
        '（自動生成された初期化処理を行うとデザイナの表示が崩れるため）
        m_Controls.Add(frgCodeChange)
        ' 対象システム区分に応じたタイトル
        GroupBox1.Text = m_SysCode & "の変換"

    End Sub

    ''' <summary>
    ''' 画面項目の初期化を行う。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitializeForm()
        ' The DataMap is set before the data is bound, so stored codes in henkanato1_cd show as
        ' their names as soon as the grid is filled.
        MyBase.InitializeForm()

        '対象テーブルからデータをロードし、グリッドにバインドする
        InitializeGrid()
        BindFormData()

    End Sub

    ''' <summary>
    ''' グリッドの初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeGrid()

        'ドロップダウンリストの初期化
        '該当コードをグリッドにバインドする
        If m_SysCode = "商品サイズ区分" Then
            ' For "商品サイズ区分", the dropdown holds the codes of m_SysCode plus any "商品厚さ区分" codes
            ' whose numbers are not already present; this map has no blank entry.
            frgCodeChange.Cols("henkanato1_cd").DataMap = GetComboHash_2(m_SysCode, "商品厚さ区分")
        ElseIf m_SysCode = "配達時間帯区分" Then
            ' For "配達時間帯区分", the first list comes from GetCodeListSort, and the display list is
            ' added only where its code numbers are new.
            frgCodeChange.Cols("henkanato1_cd").DataMap = GetComboHash_3(m_SysCode, "配達時間帯区分（郵便）表示用")
        Else
            ' Every other category gets a single list with a leading blank choice.
            frgCodeChange.Cols("henkanato1_cd").DataMap = GetComboHash(m_SysCode)
        End If

        'グリッドのヘッダー設定
        frgCodeChange.Cols("henkanmae_cd").Caption = "お客様" & m_SysCode
        ' Both captions derive from m_SysCode; for example, "配達時間帯区分" gives "お客様配達時間帯区分" for the
        ' source column.
        frgCodeChange.Cols("henkanato1_cd").Caption = m_SysCode

    End Sub

#End Region

#Region " フォーム(コントロール)イベント "

    ''' <summary>
    ''' 適用ボタンが押された際の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' htData is replaced only after validation passes, so a failed check leaves the dialog
        ' open and the caller's data untouched.
        If Not CheckGroup() Then
            Return
        End If

        '設定内容を画面から取得する
        htData = GetFormData()

        '戻り値としてOKを返却する
        DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' 戻るボタンが押された際の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        '戻り値としてキャンセルを返却する
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' 削除ボタンが押された際の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDeleteCodeChange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteCodeChange.Click

        ' 削除確認メッセージを表示
        If MessageBox.Show(MessageManger.GetMessage("I0742010008", GroupBox1.Text), _
                           "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                           MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
            ' The confirmation defaults to No (Button2), so pressing Enter does not delete.
            Exit Sub
        Else
            ' Removes every row whose del_flag is checked, not the selected row.
            DeleteGridRowData(frgCodeChange)
        End If

    End Sub

#End Region

    ''' <summary>
    ''' コンボボックス（共通）のハッシュを返す
    ''' </summary>
    ''' <param name="sysCodeId">システムコードID</param>
    ''' <returns>ディクショナリセット</returns>
    ''' <remarks></remarks>
    Private Function GetComboHash(ByVal sysCodeId As String) As Dictionary(Of String, String)
        ' Builds a code-to-name map from CODE_NO (trimmed) and CODE_NM, with "" mapped to "" first
        ' so that an empty cell is a valid choice.
        Dim dt As DataTable = T070CodMst.GetCodeList(sysCodeId)
        Dim ComboHash As New Dictionary(Of String, String)
        ComboHash.Add("", "")
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Dictionary.Add throws ArgumentException if two rows trim to the same code, or if a
            ' code trims to the empty string already added above.
            ComboHash.Add(Core.ReplaceNullValueAsString(dt.Rows(i)("CODE_NO"), String.Empty).Trim, Core.ReplaceNullValueAsString(dt.Rows(i)("CODE_NM"), String.Empty))
        Next
        Return ComboHash
    End Function
    ''' <summary>
    ''' コンボボックス（共通）のハッシュを返す
    ''' </summary>
    ''' <param name="codeNM_1">振り分けコードマスタ</param>
    ''' <param name="codeNM_2">コード設定マスタ</param>
    ''' <returns>ディクショナリセット</returns>
    ''' <remarks></remarks>
    Public Function GetComboHash_2(ByVal codeNM_1 As String, ByVal codeNM_2 As String) As Dictionary(Of String, String)
        Dim dt As DataTable
        Dim comboHash As New Dictionary(Of String, String)
        dt = New DataTable
        dt = T070CodMst.GetCodeList(codeNM_1)
        For i As Integer = 0 To dt.Rows.Count - 1
            ' The first list is added without checks, so duplicate trimmed code_no values in it
            ' throw. Its names come from code_ryaku_nm, not CODE_NM.
            comboHash.Add(Core.ReplaceNullValueAsString(dt.Rows(i)("code_no"), String.Empty).Trim, _
                Core.ReplaceNullValueAsString(dt.Rows(i)("code_ryaku_nm"), String.Empty))
        Next

        dt = New DataTable
        dt = T070CodMst.GetCodeList(codeNM_2)
        For i As Integer = 0 To dt.Rows.Count - 1
            ' The first list wins on conflicts. For example, if the first list has "01" and the
            ' second has "01" and "02", "01" keeps the first list's name and only "02" is added.
            If Not comboHash.ContainsKey(Core.ReplaceNullValueAsString(dt.Rows(i)("code_no"), String.Empty).Trim()) Then
                comboHash.Add(Core.ReplaceNullValueAsString(dt.Rows(i)("code_no"), String.Empty).Trim, _
                Core.ReplaceNullValueAsString(dt.Rows(i)("code_ryaku_nm"), String.Empty))
            End If
        Next

        Return comboHash
    End Function
    ''' <summary>
    ''' コンボボックス（共通）のハッシュを返す
    ''' </summary>
    ''' <param name="codeNM_1">振り分けコードマスタ</param>
    ''' <param name="codeNM_2">コード設定マスタ</param>
    ''' <returns>ディクショナリセット</returns>
    ''' <remarks></remarks>
    Public Function GetComboHash_3(ByVal codeNM_1 As String, ByVal codeNM_2 As String) As Dictionary(Of String, String)
        Dim dt As DataTable
        Dim comboHash As New Dictionary(Of String, String)
        dt = New DataTable
        ' Uses GetCodeListSort rather than GetCodeList, so the order of the first list can differ
        ' from GetComboHash_2. Dictionary enumeration order follows insertion for a dictionary
        ' that has only had items added.
        dt = T070CodMst.GetCodeListSort(codeNM_1)
        For i As Integer = 0 To dt.Rows.Count - 1
            comboHash.Add(Core.ReplaceNullValueAsString(dt.Rows(i)("code_no"), String.Empty).Trim, _
                Core.ReplaceNullValueAsString(dt.Rows(i)("code_ryaku_nm"), String.Empty))
        Next

        dt = New DataTable
        dt = T070CodMst.GetCodeList(codeNM_2)
        For i As Integer = 0 To dt.Rows.Count - 1
            ' 番号の重複チェック
            If Not comboHash.ContainsKey(Core.ReplaceNullValueAsString(dt.Rows(i)("code_no"), String.Empty).Trim()) Then
                comboHash.Add(Core.ReplaceNullValueAsString(dt.Rows(i)("code_no"), String.Empty).Trim, _
                Core.ReplaceNullValueAsString(dt.Rows(i)("code_ryaku_nm"), String.Empty))
            End If
        Next

        Return comboHash
    End Function
    ''' <summary>
    ''' コントロール（グリッドビュー）の検証処理
    ''' </summary>
    ''' <param name="argControl">検証対象のコントロール</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function CheckGrid(ByVal argControl As Object) As Boolean

        ' Only frgCodeChange is validated; any other grid passed here returns True.
        Dim grid As FlexGridEx = CType(argControl, FlexGridEx)
        Select Case grid.Id
            Case frgCodeChange.Id
                If Not CheckOkyakusamaGrid(grid, "お客様" & m_SysCode, 1) Then
                    Return False
                End If
        End Select

        Return True

    End Function

    ''' <summary>
    ''' グリッドビューの検証処理
    ''' </summary>
    ''' <param name="grid">検証対象のグリッド</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckOkyakusamaGrid(ByVal grid As FlexGridEx, ByVal itemName As String, ByVal tabIndex As Integer) As Boolean

        Dim okyakusamaCd As New List(Of String)

        ' Row 0 is the header. When AllowAddNew is on, the last row is the empty new-row
        ' placeholder and is excluded. For example, 5 rows with AllowAddNew gives data rows 1 to
        ' 3.
        Dim rowCount As Integer = grid.Rows.Count - 1
        If grid.AllowAddNew Then
            rowCount = grid.Rows.Count - 2
        End If

        For rowIndex As Integer = 1 To rowCount
            Dim row As Row = grid.Rows(rowIndex)

            ' 空白行の場合はSKIP
            If DBHelper.GetString(row("henkanmae_cd")) = String.Empty And DBHelper.GetString(row("henkanato1_cd")) = String.Empty Then
                ' A row with both cells empty is ignored here and is also dropped by
                ' CreateCodeExchangeData.
                Continue For
            End If

            ' グリッド明細・適用行のチェックを行う

            ' グリッド明細行・お客様○○が空白の場合
            If DBHelper.GetString(row("henkanmae_cd")) = String.Empty And DBHelper.GetString(row("henkanato1_cd")) <> String.Empty Then
                ' 該当項目名をエラーメッセージに埋め込み
                MessageBox.Show(MessageManger.GetMessage("E0742019001", itemName), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Moves the cursor to the offending row, column 2, before returning so that the
                ' user lands on the source cell.
                grid.Row = rowIndex

                grid.Col = 2
                Return False
            End If
            ' 変換元コード重複チェック、文字数チェック
            ' 20文字超えた場合エラーメッセージ表示
            Dim okyakusamaName As New LpcString(DBHelper.GetString(row("henkanmae_cd")).Trim(), Encoding.Unicode)
            ' The length is measured by LpcString with Unicode encoding on the trimmed value;
            ' anything over 20 is rejected.
            If okyakusamaName.LpcLength > 20 Then
                MessageBox.Show(MessageManger.GetMessage("E0742019016"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                grid.Row = rowIndex

                grid.Col = 2
                Return False
            End If

            ' 重複チェック
            If okyakusamaCd.Contains(DBHelper.GetString(row("henkanmae_cd")).Trim()) Then
                ' 該当項目名をエラーメッセージに埋め込み
                MessageBox.Show(MessageManger.GetMessage("E0742019022", itemName), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                grid.Row = rowIndex

                grid.Col = 2
                Return False
            End If
            okyakusamaCd.Add(DBHelper.GetString(row("henkanmae_cd")).Trim())
        Next

        Return True

    End Function

#Region " グリッドへのデータバインド （コードデータ取得時）"

    ''' <summary>
    ''' データのバインドを行なう
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BindFormData()
        ' htData(DATAKEY_COD) must be a DataTable with an exchange_code_sbt column; otherwise the
        ' cast or Select fails.
        Dim allData As DataTable = DirectCast(Me.htData(DATAKEY_COD), DataTable)

        ' システム区分に応じたコード設定マスタのデータセットをグリッドにバインド（郵便・民間事業者区別無し）
        frgCodeChange.DataSource = ConvertTable(allData, allData.Select("exchange_code_sbt = '" & Me.m_ExchangeCodeSbt & "'"))

    End Sub

#End Region

    ''' <summary>
    ''' 指定した種類と郵便・民間区分のデータセットを返す
    ''' </summary>
    ''' <param name="dt">コード設定マスタデータセットテーブル</param>
    ''' <param name="drs">指定した種類と郵便・民間区分のデータセットRowの配列</param>
    ''' <returns>テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertTable(ByVal dt As DataTable, ByVal drs As DataRow()) As DataTable
        ' Clone copies only the schema. The New DataTable above is replaced immediately.
        Dim newTable As New DataTable
        newTable = dt.Clone()
        For Each dr As DataRow In drs
            ' ImportRow copies each row's values and row state into newTable, so the source table
            ' is not modified.
            newTable.ImportRow(dr)
        Next
        Return newTable
    End Function

#Region " グリッドへのデータバインド （適用ボタン押下時）"

    ''' <summary>
    ''' 画面で設定された内容をハッシュテーブルに格納して返す
    ''' </summary>
    ''' <returns>設定項目ハッシュテーブル（設定項目の名称、データセットディクショナリセット）を返す</returns>
    ''' <remarks></remarks>
    Private Function GetFormData() As Hashtable
        Dim returnhash As New Hashtable

        ' othersTable starts as the rows of every other conversion kind and becomes the returned
        ' table.
        Dim grid As DataTable, othersTable As DataTable '(システム区分が[引受区分][原本区分][納品書原本区分]であって異なる区分(民間or郵便)の場合）

        ' 指定区分以外のデータを取得
        Dim allData As DataTable = DirectCast(Me.htData(DATAKEY_COD), DataTable)
        ' Rows of the current kind are left out here because they are rebuilt from the grid below,
        ' which replaces them wholesale.
        othersTable = ConvertTable(allData, allData.Select("exchange_code_sbt <> '" & Me.m_ExchangeCodeSbt & "'"))

        '各項目をデータグリッドビューからデータテーブルに格納し、ハッシュテーブルに設定する
        grid = frgCodeChange.DataSource
        ' AcceptChanges commits pending edits. Rows marked deleted in the DataTable are removed,
        ' so the loop in CreateCodeExchangeData does not touch deleted rows.
        grid.AcceptChanges()
        CreateCodeExchangeData(Me.m_filterNm, Me.m_ExchangeCodeSbt, grid, othersTable)
        ' The returned Hashtable holds only DATAKEY_COD. Any other keys in the htData passed in
        ' are not carried into the new one.
        returnhash.Add(DATAKEY_COD, othersTable)

        Return returnhash

    End Function

    ''' <summary>
    ''' フォームから入力された値を引き継いでデータテーブルに設定する
    ''' </summary>
    ''' <param name="filterName">対象フィルタ名</param>
    ''' <param name="exchangeSyubetsu">対象コード変換種別</param>
    ''' <param name="srctable">入力データテーブル</param>
    ''' <param name="targettable">コード設定マスタ更新用データテーブル（出力パラメータ）</param>
    ''' <remarks></remarks>
    Private Shared Sub CreateCodeExchangeData(ByVal filterName As String, ByVal exchangeSyubetsu As String, ByVal srctable As DataTable, ByRef targettable As DataTable)
        Dim newRow As DataRow
        For Each srcRow As DataRow In srctable.Rows
            ' ToString turns DBNull into an empty string, so a missing cell counts as blank below.
            Dim henkanmae_cd = srcRow("henkanmae_cd").ToString
            Dim henkanato1_cd = srcRow("henkanato1_cd").ToString
            ' いずれかに値がある場合のみ保存
            If Not Core.IsNullOrWhiteSpace(henkanmae_cd) OrElse Not Core.IsNullOrWhiteSpace(henkanato1_cd) Then
                newRow = targettable.NewRow
                CreateConvrnCodRow(newRow, filterName, exchangeSyubetsu, henkanmae_cd, henkanato1_cd)
                ' Rows are appended to the same DataTable object the caller passed, which is how
                ' GetFormData sees them.
                targettable.Rows.Add(newRow)
            End If
        Next

    End Sub

    ''' <summary>
    ''' コード設定マスタ更新用の行を作成する
    ''' </summary>
    ''' <param name="row">コード設定マスタ更新用行</param>
    ''' <param name="filterName"></param>
    ''' <param name="edsbt"></param>
    ''' <param name="henkanmae_cd"></param>
    ''' <param name="henkanato1_cd"></param>
    ''' <remarks></remarks>
    Private Shared Sub CreateConvrnCodRow(ByVal row As DataRow, ByVal filterName As String, ByVal edsbt As String, ByVal henkanmae_cd As Object, ByVal henkanato1_cd As Object)

        ' Every saved row is stamped with the current session's member, PC, group and user IDs,
        ' whatever the original row held.
        row("com_member_id") = SystemContext.ComMemberID
        row("com_pc_id") = SystemContext.ComPcID
        row("login_group_id") = SystemContext.LoginGroupID
        row("login_user_id") = SystemContext.LoginUserID
        row("filter_nm") = filterName
        row("exchange_code_sbt") = edsbt
        row("henkanmae_cd") = henkanmae_cd
        row("henkanato1_cd") = henkanato1_cd
        ' Both timestamps are set to now on every save; separate Now calls may differ by a few
        ' ticks.
        row("ins_ymd") = DateTime.Now
        row("upd_ymd") = DateTime.Now
        ' del_flag is always written as 0, so the grid's delete checkbox is never saved; checked
        ' rows must be removed with the delete button.
        row("del_flag") = 0

    End Sub

#End Region

#Region "削除"

    ''' <summary>
    ''' グリッドの行を削除する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteGridRowData(ByVal grid As FlexGridEx)

        ' 下から順にチェック（ヘッダー行はスキップ）
        For rowIndex As Integer = grid.Rows.Count - 1 To 1 Step -1
            ' The loop runs from the bottom up, so removing a row does not shift the index of rows
            ' still to be checked.
            Dim row As Row = grid.Rows(rowIndex)
            ' 削除の場合
            If DBHelper.GetString(row("del_flag")) = "1" Or DBHelper.GetString(row("del_flag")) = "True" Then
                ' del_flag may come back as "1" or "True" depending on the column's data type, so
                ' both count as checked.
                grid.RemoveItem(rowIndex)
            End If

        Next

    End Sub

#End Region

End Class
