' Builds and fills the rows of a delivery-group edit form's grid (frgGrid) and the DataTables that
' match it, reading the group code and name from the form's txtCode and txtName boxes.
' InitDataTable defines the column layout that GetGridData and both EmptyDataRow overloads use, so
' every table they return has the same named columns. The SetGridData overloads write straight
' into grid rows and raise the update_kbn flag. SetGridData(iRow, ProductRow) also raises
' change_kbn, and SetInitGridData later clears both flags on rows that are ticked. Cells are
' reached by column name, so the grid and InitDataTable must keep the same names.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070CliMst
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class DeliveryGroupEditFunctions

    ''' <summary>
    ''' Set only by the constructor; every method reads the form's grid and text boxes through this
    ''' field.
    ''' </summary>
    Dim frm As DeliveryGroupEditForm

    Public Sub New(ByVal argfrm As DeliveryGroupEditForm)
        frm = argfrm
    End Sub

    ''' <summary>
    ''' コンボボックス用のコード一覧取得関数
    ''' </summary>
    ''' <param name="codeNM">コード名</param>
    ''' <returns>コード番号とコード略称の一覧</returns>
    ''' <remarks>コードマスタからコード一覧を取得する</remarks>
    Function GetComboHash(ByVal codeNM As String) As Dictionary(Of String, String)
        ' Each code_no is trimmed before it is used as a key, so Dictionary.Add throws
        ' ArgumentException if two codes differ only in surrounding spaces or repeat. An empty
        ' result gives an empty dictionary.
        Dim dt As DataTable = T070CodMst.GetCodeList(codeNM)
        Dim hash As New Dictionary(Of String, String)

        For i As Integer = 0 To dt.Rows.Count - 1
            ' Null cells become empty strings; the abbreviated name is kept untrimmed.
            hash.Add(Core.ReplaceNullValueAsString(dt.Rows(i).Item("code_no"), String.Empty).Trim(), Core.ReplaceNullValueAsString(dt.Rows(i).Item("code_ryaku_nm"), String.Empty))
        Next

        Return hash

    End Function

    ''' <summary>
    ''' データテーブルのカラムタイトル設定関数
    ''' </summary>
    ''' <returns>作成されたDataTable</returns>
    ''' <remarks>DataSetのもとになるDataTableを作成する</remarks>
    Function InitDataTable() As DataTable

        ' Columns are added without a type, so each one is a String column and every value below
        ' is stored as text.
        Dim dt As New DataTable

        dt.Columns.Add("com_member_id")         'クライアント会員ID(EV_T070_CLI_MST)
        dt.Columns.Add("com_pc_id")             'PC識別ID(EV_T070_CLI_MST)
        dt.Columns.Add("login_group_id")        'ログイングループID(EV_T070_CLI_MST)
        dt.Columns.Add("login_user_id")         'ログインユーザID(EV_T070_CLI_MST)
        dt.Columns.Add("kokyaku_long_cd")       '顧客グローバルシーケンス(EV_T070_CLI_MST)
        dt.Columns.Add("gen_kokyaku_long_cd")   '元顧客グローバルシーケンス(EV_T070_CLI_MST)
        dt.Columns.Add("todoke_group_cd")       '届け先グループコード(EV_T070_CLI_MST)
        dt.Columns.Add("todoke_group_nm")       '届け先グループ名(EV_T070_CLI_MST)
        dt.Columns.Add("kokyaku_nm")            '顧客名(EV_T070_CLI_MST)
        dt.Columns.Add("kokyaku_adr")           '顧客住所(EV_T070_CLI_MST)
        dt.Columns.Add("kokyaku_zip")           '顧客郵便番号(EV_T070_CLI_MST)
        dt.Columns.Add("kokyaku_tel")           '顧客電話番号(EV_T070_CLI_MST)
        dt.Columns.Add("sort_seq")              '表示順(EV_T070_CLI_MST)
        dt.Columns.Add("del_kbn")               '削除区分(EV_T070_CLI_MST)
        dt.Columns.Add("toroku_ymd")            '登録年月日(EV_T070_CLI_MST)
        dt.Columns.Add("koshin_login_group_id") '更新ログイングループID(EV_T070_CLI_MST)
        dt.Columns.Add("koshin_login_user_id")  '更新ログインユーザID(EV_T070_CLI_MST)
        dt.Columns.Add("koshin_ymd")            '更新年月日(EV_T070_CLI_MST)
        ' update_kbn, change_kbn and data_kbn are working flags for the form: update_kbn "1" marks
        ' a row to save, change_kbn "1" marks a newly chosen customer, and data_kbn "Client" marks
        ' a row built by EmptyDataRow.
        dt.Columns.Add("update_kbn")
        dt.Columns.Add("change_kbn")
        dt.Columns.Add("data_kbn")
        ' Holds the tick state as the text "True" or "False", which SetInitGridData compares as a
        ' string.
        dt.Columns.Add("選択")

        Return dt

    End Function

    ''' <summary>
    ''' グリッドから行を収集しテーブルを返す関数(新規顧客用１行)
    ''' </summary>
    ''' <returns>GetTable</returns>
    ''' <remarks>グリッドから行を収集しテーブルを返す</remarks>
    Function GetGridData(ByVal iRow As Integer) As DataTable
        'グリッドのデータをテーブルにセット
        Dim dt As DataTable = InitDataTable()
        ' Copies only the columns listed below from grid row iRow; kokyaku_adr, kokyaku_zip,
        ' kokyaku_tel, the koshin_ columns, data_kbn and 選択 stay DBNull in the result.
        Dim rowQuery As DataRow = dt.NewRow()

        With frm.frgGrid

            rowQuery.Item("com_member_id") = .Item(iRow, "com_member_id")                           'クライアント会員ID
            rowQuery.Item("com_pc_id") = .Item(iRow, "com_pc_id")                                   'PC識別ID
            rowQuery.Item("login_group_id") = .Item(iRow, "login_group_id")                         'ログイングループID
            rowQuery.Item("login_user_id") = .Item(iRow, "login_user_id")                           'ログインユーザID
            rowQuery.Item("kokyaku_long_cd") = .Item(iRow, "kokyaku_long_cd")                       '顧客グローバルシーケンス
            rowQuery.Item("gen_kokyaku_long_cd") = .Item(iRow, "gen_kokyaku_long_cd")               '元顧客グローバルシーケンス
            rowQuery.Item("kokyaku_nm") = .Item(iRow, "kokyaku_nm")                                 '顧客名
            rowQuery.Item("todoke_group_cd") = .Item(iRow, "todoke_group_cd")                       '届け先グループコード
            rowQuery.Item("todoke_group_nm") = .Item(iRow, "todoke_group_nm")                       '届け先グループ名
            rowQuery.Item("sort_seq") = .Item(iRow, "sort_seq")                                     '表示順
            rowQuery.Item("del_kbn") = .Item(iRow, "del_kbn")                                       '削除区分
            rowQuery.Item("toroku_ymd") = .Item(iRow, "toroku_ymd")                                 '登録年月日
            rowQuery.Item("update_kbn") = .Item(iRow, "update_kbn")
            rowQuery.Item("change_kbn") = .Item(iRow, "change_kbn")
        End With
        ' The returned table always has exactly one row.
        dt.Rows.Add(rowQuery)

        Return dt

    End Function


    ''' <summary>
    ''' データテーブルの登録ボタン押下関数
    ''' </summary>
    ''' <param name="iRow">データの戻り行</param>
    ''' <param name="rowData">データを挿入する元となる行</param>
    ''' <remarks>データテーブルの現在行にパラメータを入れる</remarks>
    Sub SetGridData(ByVal iRow As Integer, ByVal rowData As ProductRow)
        ' Puts the chosen customer into grid row iRow and takes the group code and name from the
        ' form's current text boxes, not from the row.
        Dim gridRow As C1.Win.C1FlexGrid.Row = frm.frgGrid.Rows(iRow)

        gridRow.Item("todoke_group_cd") = frm.txtCode.Text.Trim()                               '届け先グループコード
        gridRow.Item("todoke_group_nm") = frm.txtName.Text.Trim()                               '届け先グループ名
        gridRow.Item("kokyaku_long_cd") = rowData.kokyaku_long_seq                              '顧客グローバルシーケンス
        ' The two name parts are joined with no separator, e.g. "山田" and "太郎" give "山田太郎".
        gridRow.Item("kokyaku_nm") = rowData.kokyaku1_nm + rowData.kokyaku2_nm                  '顧客名
        gridRow.Item("kokyaku_tel") = rowData.kokyaku_tel                                       '顧客電話番号
        gridRow.Item("kokyaku_zip") = rowData.kokyaku_zip                                       '顧客郵便番号
        ' Each address part has its trailing spaces trimmed before joining, e.g. "東京都  ", "港区 "
        ' and "" give "東京都港区". Each part must not be Nothing, or TrimEnd throws
        ' NullReferenceException.
        gridRow.Item("kokyaku_adr") = rowData.kokyaku_adr1.TrimEnd + rowData.kokyaku_adr2.TrimEnd + rowData.kokyaku_adr3.TrimEnd      '顧客住所と建物名
        ' Setting both flags to "1" marks the row for saving and as having a new customer, which
        ' is the state SetInitGridData looks for.
        gridRow.Item("update_kbn") = "1"                                                        '更新区分
        gridRow.Item("change_kbn") = "1"                                                        '変更区分

    End Sub
    ''<summary>
    ''データテーブルの初期ボタン押下関数
    ''</summary>
    ''<param name="iRow">データの戻り行</param>
    ''<remarks>データテーブルの現在行にパラメータを入れる</remarks>
    Sub SetInitGridData(ByVal iRow As Integer)
        ' Resets one grid row after its changes are taken as the new baseline.
        Dim gridRow As C1.Win.C1FlexGrid.Row = frm.frgGrid.Rows(iRow)
        ' The row must have both a changed customer and a ticked box; rows from EmptyDataRow start
        ' with change_kbn "0" and "False", so they are skipped until a customer is set.
        If CStr(gridRow.Item("change_kbn")) = "1" And CStr(gridRow.Item("選択")) = "True" Then

            ' The current customer code becomes the original code, so a later change can again be
            ' told apart from this value.
            gridRow.Item("gen_kokyaku_long_cd") = gridRow.Item("kokyaku_long_cd")                       '元顧客グローバルシーケンス
            gridRow.Item("update_kbn") = "0"                                                            '更新区分
            gridRow.Item("change_kbn") = "0"                                                            '変更区分
        End If
    End Sub

    ''' <summary>
    ''' グリッド編集用IFセット関数
    ''' </summary>
    ''' <param name="iRow">データの戻り行</param>
    ''' <param name="groupCode">届け先グループコード</param>
    ''' <param name="groupName">届け先グループ名</param>
    ''' <remarks>データテーブルの現在行にパラメータを入れる</remarks>
    Sub SetGridData(ByVal iRow As Integer, ByVal groupCode As String, ByVal groupName As String)
        ' Changes only the group fields and update_kbn; change_kbn is left as it is, so
        ' SetInitGridData does not reset a row edited only through this overload.
        Dim gridRow As C1.Win.C1FlexGrid.Row = frm.frgGrid.Rows(iRow)

        gridRow.Item("todoke_group_cd") = groupCode
        gridRow.Item("todoke_group_nm") = groupName
        gridRow.Item("update_kbn") = "1"

    End Sub

    ''' <summary>
    ''' データテーブルの行追加関数
    ''' </summary>
    ''' <returns>作成されたデータテーブル</returns>
    ''' <remarks>１行追加されたデータテーブルを作成する</remarks>
    Function EmptyDataRow() As DataTable
        Dim Row As DataRow
        ' The "/" in the custom format is replaced by the current culture's date separator. The
        ' same string fills both toroku_ymd and koshin_ymd.
        Dim Datetime As String = Now.ToString("yyyy/MM/dd")

        ' Starts from a fresh table, so the result holds this single new row.
        Dim dt As DataTable = InitDataTable()

        Row = dt.NewRow
        Row.Item("選択") = "False"
        Row.Item("com_member_id") = SystemContext.ComMemberID                    'クライアント会員ID(EV_T070_CLI_MST)
        Row.Item("com_pc_id") = SystemContext.ComPcID                            'PC識別ID(EV_T070_CLI_MST)
        Row.Item("login_group_id") = SystemContext.LoginGroupID                  'ログイングループID(EV_T070_CLI_MST)
        Row.Item("login_user_id") = SystemContext.LoginUserID                    'ログインユーザID(EV_T070_CLI_MST)
        Row.Item("kokyaku_long_cd") = ""                                         '顧客グローバルシーケンス(EV_T070_CLI_MST)
        Row.Item("gen_kokyaku_long_cd") = ""                                     '元顧客グローバルシーケンス(EV_T070_CLI_MST)
        Row.Item("todoke_group_cd") = frm.txtCode.Text.Trim()                    '届け先グループコード
        Row.Item("todoke_group_nm") = frm.txtName.Text.Trim()                    '届け先グループ名
        Row.Item("kokyaku_nm") = ""                                              '顧客名(EV_T070_CLI_MST)
        Row.Item("kokyaku_adr") = ""                                             '顧客住所(EV_T070_CLI_MST)
        Row.Item("kokyaku_zip") = ""                                             '顧客郵便番号(EV_T070_CLI_MST)
        Row.Item("kokyaku_tel") = ""                                             '顧客電話番号(EV_T070_CLI_MST)
        ' A new row starts with display order "0" and delete flag "0".
        Row.Item("sort_seq") = "0"                                               '表示順(EV_T070_CLI_MST)
        Row.Item("del_kbn") = "0"                                                '削除区分(EV_T070_CLI_MST)
        ' update_kbn "1" with change_kbn "0" means the row is to be saved but has no customer yet;
        ' kokyaku_long_cd and gen_kokyaku_long_cd stay empty until SetGridData fills them from a
        ' ProductRow.
        Row.Item("update_kbn") = "1"
        Row.Item("change_kbn") = "0"
        Row.Item("data_kbn") = "Client"
        Row.Item("toroku_ymd") = Datetime                                        '登録年月日(EV_T070_CLI_MST)
        Row.Item("koshin_login_group_id") = SystemContext.LoginGroupID           '更新ログイングループID(EV_T070_CLI_MST)
        Row.Item("koshin_login_user_id") = SystemContext.LoginUserID             '更新ログインユーザID(EV_T070_CLI_MST)
        Row.Item("koshin_ymd") = Datetime                                        '更新年月日(EV_T070_CLI_MST)
        dt.Rows.Add(Row)

        Return dt

    End Function

    ''' <summary>
    ''' データテーブルの行追加関数
    ''' </summary>
    ''' <param name="dt">データテーブル</param>
    ''' <returns>作成されたデータテーブル</returns>
    ''' <remarks>１行追加されたデータテーブルを作成する</remarks>
    Function EmptyDataRow(ByVal dt As DataTable) As DataTable
        ' Adds the same default row as the overload above, but to the caller's table, and returns
        ' that same instance. The table needs the InitDataTable column names, 選択 included, or
        ' setting a missing column by name throws ArgumentException.
        Dim Row As DataRow
        Dim Datetime As String = Now.ToString("yyyy/MM/dd")

        Row = dt.NewRow
        Row.Item("選択") = "False"
        Row.Item("com_member_id") = SystemContext.ComMemberID                    'クライアント会員ID(EV_T070_CLI_MST)
        Row.Item("com_pc_id") = SystemContext.ComPcID                            'PC識別ID(EV_T070_CLI_MST)
        Row.Item("login_group_id") = SystemContext.LoginGroupID                  'ログイングループID(EV_T070_CLI_MST)
        Row.Item("login_user_id") = SystemContext.LoginUserID                    'ログインユーザID(EV_T070_CLI_MST)
        Row.Item("kokyaku_long_cd") = ""                                         '顧客グローバルシーケンス(EV_T070_CLI_MST)
        Row.Item("gen_kokyaku_long_cd") = ""                                     '元顧客グローバルシーケンス(EV_T070_CLI_MST)
        Row.Item("todoke_group_cd") = frm.txtCode.Text.Trim()                    '届け先グループコード
        Row.Item("todoke_group_nm") = frm.txtName.Text.Trim()                    '届け先グループ名
        Row.Item("kokyaku_nm") = ""                                              '顧客名(EV_T070_CLI_MST)
        Row.Item("kokyaku_adr") = ""                                             '顧客住所(EV_T070_CLI_MST)
        Row.Item("kokyaku_zip") = ""                                             '顧客郵便番号(EV_T070_CLI_MST)
        Row.Item("kokyaku_tel") = ""                                             '顧客電話番号(EV_T070_CLI_MST)
        Row.Item("sort_seq") = "0"                                               '表示順(EV_T070_CLI_MST)
        Row.Item("del_kbn") = "0"                                                '削除区分(EV_T070_CLI_MST)
        Row.Item("update_kbn") = "1"
        Row.Item("change_kbn") = "0"
        Row.Item("data_kbn") = "Client"
        Row.Item("toroku_ymd") = Datetime                                        '登録年月日(EV_T070_CLI_MST)
        Row.Item("koshin_login_group_id") = SystemContext.LoginGroupID           '更新ログイングループID(EV_T070_CLI_MST)
        Row.Item("koshin_login_user_id") = SystemContext.LoginUserID             '更新ログインユーザID(EV_T070_CLI_MST)
        Row.Item("koshin_ymd") = Datetime                                        '更新年月日(EV_T070_CLI_MST)
        ' Each call appends one more row, so calling it twice on one table gives two default rows
        ' with identical values.
        dt.Rows.Add(Row)

        Return dt

    End Function


End Class
