' Builds and reads the rows behind an article list grid: a code-to-label dictionary for combo
' boxes, a sixteen-column DataTable layout, default blank rows filled from the session context and
' the current time, and per-row reads and writes against the form's grid. InitDataTable defines
' the columns that both EmptyDataRow overloads fill, so a column added there must also be set in
' them. The form passed to the constructor is kept, and its frgGrid is the source for GetGridData
' and the target for SetGridData.
Imports Priralor
Imports C1.Win.C1FlexGrid
Imports jp.pelrora.LabelPrintClient.Z01I01V01

''' <summary>
''' 【機能】ラベル発行管理  記事管理
''' </summary>
Public Class ArticleFunctions

    ''' <summary>
    ''' Form whose frgGrid is read by GetGridData and written by SetGridData; set only by the
    ''' constructor.
    ''' </summary>
    Private frm As ArticleListForm

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal argfrm As ArticleListForm)
        frm = argfrm
    End Sub

    ''' <summary>
    ''' コンボボックスのデータハッシュを作成する
    ''' </summary>
    ''' <param name="codeNM">コード名称</param>
    ''' <returns>ハッシュ</returns>
    Public Function GetComboHash(ByVal codeNM As String) As Dictionary(Of String, String)
        Dim dt As DataTable = Z01I01V01.Entity.T070CodMst.GetCodeList(codeNM)

        Dim h As New Dictionary(Of String, String)
        ' The empty key goes in first so the combo offers a blank choice; a code_no that trims to
        ' empty or repeats an earlier one makes Add throw.
        h.Add(String.Empty, String.Empty)
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Null values become empty strings; only the code is trimmed, so a code_no of " 01 "
            ' is keyed as "01" while the label keeps its spacing.
            h.Add(Z01I01V01.Utility.Core.ReplaceNullValueAsString(dt.Rows(i).Item("code_no"), String.Empty).Trim(), Z01I01V01.Utility.Core.ReplaceNullValueAsString(dt.Rows(i).Item("code_ryaku_nm"), String.Empty))
        Next
        Return h
    End Function

    ''' <summary>
    ''' 空行データを返す
    ''' </summary>
    ''' <returns>データテーブル</returns>
    Public Function EmptyDataRow() As DataTable

        Dim dt As DataTable = InitDataTable()
        Dim row As DataRow = dt.NewRow

        Dim dateNm As String
        ' One timestamp is used for both toroku_ymd and koshin_ymd, so the two values on a new row
        ' are always equal.
        dateNm = Now.ToString("yyyy/MM/dd HH:mm:ss")

        row.Item("選択") = "0"
        row.Item("com_member_id") = Configuration.SystemContext.ComMemberID '[G]共通メンバーID
        row.Item("com_pc_id") = Configuration.SystemContext.ComPcID '[G]共通PCのID
        row.Item("login_group_id") = Configuration.SystemContext.LoginGroupID '[G]ログイングループID
        row.Item("login_user_id") = Configuration.SystemContext.LoginUserID '[G]ログインユーザID
        row.Item("kiji_cd") = "" '記事コード
        row.Item("kiji_nm") = "" '記事内容
        row.Item("gen_kiji_cd") = ""
        row.Item("gen_kiji_nm") = ""
        row.Item("bunrui_kbn") = "" '分類区分
        row.Item("del_kbn") = "0" '削除区分
        ' This overload sets update_kbn to "1", while the overload taking a table sets "0".
        row.Item("update_kbn") = "1" '更新区分
        row.Item("toroku_ymd") = dateNm '登録年月日
        row.Item("koshin_login_group_id") = Configuration.SystemContext.LoginGroupID '将来用メニュー呼出時のログイングループID（呼出後更新）
        row.Item("koshin_login_user_id") = Configuration.SystemContext.LoginUserID '将来用メニュー呼出時のログインユーザID（呼出後更新）
        row.Item("koshin_ymd") = dateNm '更新年月日

        ' The row is added to the new table here, unlike the other overload, which returns it
        ' without adding it.
        dt.Rows.Add(row)

        Return dt

    End Function

    ''' <summary>
    ''' 空行データを返す
    ''' </summary>
    ''' <returns>データ行</returns>
    Public Function EmptyDataRow(ByVal dt As DataTable) As DataRow

        ' NewRow gives the columns of dt, so dt must hold every column set below, e.g. a table
        ' from InitDataTable, or the Item assignments throw.
        Dim row As DataRow = dt.NewRow

        Dim dateNm As String
        dateNm = Now.ToString("yyyy/MM/dd HH:mm:ss")

        row.Item("選択") = "0"
        row.Item("com_member_id") = Configuration.SystemContext.ComMemberID '[G]共通メンバーID
        row.Item("com_pc_id") = Configuration.SystemContext.ComPcID '[G]共通PCのID
        row.Item("login_group_id") = Configuration.SystemContext.LoginGroupID '[G]ログイングループID
        row.Item("login_user_id") = Configuration.SystemContext.LoginUserID '[G]ログインユーザID
        row.Item("kiji_cd") = "" '記事コード
        row.Item("kiji_nm") = "" '記事内容
        row.Item("gen_kiji_cd") = ""
        row.Item("gen_kiji_nm") = ""
        row.Item("bunrui_kbn") = "" '分類区分
        row.Item("del_kbn") = "0" '削除区分
        row.Item("update_kbn") = "0" '更新区分
        row.Item("toroku_ymd") = dateNm '登録年月日
        row.Item("koshin_login_group_id") = Configuration.SystemContext.LoginGroupID '将来用メニュー呼出時のログイングループID（呼出後更新）
        row.Item("koshin_login_user_id") = Configuration.SystemContext.LoginUserID '将来用メニュー呼出時のログインユーザID（呼出後更新）
        row.Item("koshin_ymd") = dateNm '更新年月日


        ' The row is still detached; the caller must add it to dt.Rows to keep it.
        Return row

    End Function

    ''' <summary>
    ''' データテーブルを作成します
    ''' </summary>
    ''' <returns>データテーブル</returns>
    Public Function InitDataTable() As DataTable
        Dim dt As New DataTable
        ' Columns added by name alone are String columns, so every value here is stored as text,
        ' e.g. del_kbn "0".
        dt.Columns.Add("選択")
        dt.Columns.Add("com_member_id")
        dt.Columns.Add("com_pc_id")
        dt.Columns.Add("login_group_id")
        dt.Columns.Add("login_user_id")
        dt.Columns.Add("kiji_cd")
        dt.Columns.Add("kiji_nm")
        dt.Columns.Add("gen_kiji_cd")
        dt.Columns.Add("gen_kiji_nm")
        dt.Columns.Add("bunrui_kbn")
        dt.Columns.Add("del_kbn")
        dt.Columns.Add("update_kbn")
        dt.Columns.Add("toroku_ymd")
        dt.Columns.Add("koshin_login_group_id")
        dt.Columns.Add("koshin_login_user_id")
        dt.Columns.Add("koshin_ymd")
        Return dt
    End Function

    ''' <summary>
    ''' 一覧データテーブルの各値を取得
    ''' </summary>
    ''' <param name="iRow">行index</param>
    ''' <returns>データテーブル</returns>
    Public Function GetGridData(ByVal iRow As Integer) As DataTable

        Dim dt As DataTable = InitDataTable()
        ' Only nine columns are copied from the grid; 選択, kiji_cd, gen_kiji_cd, gen_kiji_nm,
        ' del_kbn, koshin_login_group_id and koshin_login_user_id stay DBNull in the returned row.
        Dim row As DataRow = dt.NewRow()

        With frm.frgGrid
            row.Item("com_member_id") = .Item(iRow, "com_member_id")
            row.Item("com_pc_id") = .Item(iRow, "com_pc_id")
            row.Item("login_group_id") = .Item(iRow, "login_group_id")
            row.Item("login_user_id") = .Item(iRow, "login_user_id")
            row.Item("kiji_nm") = .Item(iRow, "kiji_nm")
            row.Item("bunrui_kbn") = .Item(iRow, "bunrui_kbn")
            row.Item("toroku_ymd") = .Item(iRow, "toroku_ymd")
            row.Item("koshin_ymd") = .Item(iRow, "koshin_ymd")
            row.Item("update_kbn") = .Item(iRow, "update_kbn")
        End With

        dt.Rows.Add(row)

        Return dt

    End Function

    ''' <summary>
    ''' 一覧の行の現在値を退避し、更新区分を戻します
    ''' </summary>
    ''' <param name="iRow">行index</param>
    Public Sub SetGridData(ByVal iRow As Integer)
        ' The current kiji_cd and kiji_nm are saved into gen_kiji_cd and gen_kiji_nm, then
        ' update_kbn goes back to "0", so the row reads as unchanged until it is edited again.
        With frm.frgGrid.Rows(iRow)

            .Item("gen_kiji_cd") = .Item("kiji_cd")
            .Item("gen_kiji_nm") = .Item("kiji_nm")

            .Item("update_kbn") = "0"

        End With

    End Sub


End Class
