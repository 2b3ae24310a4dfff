' Loads the T030HistYpkCreditFeeMst records whose validity span covers a date span set by the
' caller, keeps them in a private DataTable, and answers later key lookups from that table in
' memory instead of the database. The caller sets s_RcdAplSttYmd and s_RcdAplTmtYmd, calls
' SqlSelect once, then sets the key fields and calls SqlSelect_read for an exact match or
' SqlSelect_start for the first row at or above a condition value. Both lookups pass their matched
' rows to rows_cut, which copies one row into the public fields. Lookups return 0 on a hit and -1
' on a miss or an error, and close releases the table.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class T030HistYpkCreditFeeMst_Class
    '2014/06/25
    '******************
    '** テーブル定義 **
    '******************
    Private dbc As DbClass                                      'core.dllのクラス
    ''' <summary>
    ''' Filled by SqlSelect and only read afterwards; close sets it to Nothing, after which both
    ''' lookups return -1.
    ''' </summary>
    Private dt_T030HistYpkCreditFeeMst As DataTable = Nothing        '取得データ
    ''' <summary>
    ''' Holds the result of the last in-memory lookup and is replaced by each lookup; rows_cut reads
    ''' from it.
    ''' </summary>
    Private rows_T030HistYpkCreditFeeMst() As DataRow = Nothing
    Public i_Select_sw As Integer = -1                    '0=正常終了
    Public s_SpcialHdlCmsPtnNum As String = Nothing       '-- 特殊取扱手数料パターン番号
    Public s_SpcialHdlCmsDiv As String = Nothing          '-- 特殊取扱手数料区分
    Public s_CmsCndDiv As String = Nothing                '-- 手数料適用条件区分
    Public s_RcdAplSttYmd As String = Nothing             '-- レコード適用開始日
    Public s_RcdAplTmtYmd As String = Nothing             '-- レコード適用終了日
    ''' <summary>
    ''' Assigning Nothing to an Integer gives 0, so the fee reads 0 until a lookup succeeds.
    ''' </summary>
    Public i_SpcialHdlCms As Integer = Nothing            '-- 特殊取扱手数料額
    '**************** 
    '** 初期処理    ** 
    '****************
    Public Sub New(ByRef cl_P_dbc As DbClass)
        Try
            'dbクラスのポインター取得
            dbc = cl_P_dbc
            'データテーブル
            dt_T030HistYpkCreditFeeMst = New DataTable
            'クラスの初期化
            i_Select_sw = -1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1400")
        End Try
    End Sub
    '****************
    '** 終了処理    **
    '****************
    Public Function close() As Integer
        ' The rows are cleared, the table is disposed and the reference is dropped, so later
        ' lookups hit the Nothing guard. The function always returns 0, even after an exception.
        Try
            'データセットの解放
            If dt_T030HistYpkCreditFeeMst IsNot Nothing Then
                dt_T030HistYpkCreditFeeMst.Clear()
                dt_T030HistYpkCreditFeeMst.Dispose()
                dt_T030HistYpkCreditFeeMst = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1401")
        Finally
        End Try
        Return (0)
    End Function
    '****************
    '** SELECT 取得**
    '****************
    Public Function SqlSelect() As Integer
        Dim i_RetCod As Integer = 0               '復帰コード
        Dim sb_SQL As New Text.StringBuilder()       'SQL構文
        Try
            '**** サーチ条件あれば、取得するｓｑｌ文を設定する *****
            sb_SQL.Length = 0
            ' rows_cut reads these columns by position: 0 pattern number, 1 division, 2 condition,
            ' 3 and 4 the span, 5 the fee. Reordering this list means changing rows_cut as well.
            sb_SQL.Append("select")
            sb_SQL.Append(" " & "SpcialHdlCmsPtnNum" & " ,")
            sb_SQL.Append(" " & "SpcialHdlCmsDiv" & " ,")
            sb_SQL.Append(" " & "CmsCndDiv" & " ,")
            sb_SQL.Append(" " & "RcdAplSttYmd" & " ,")
            sb_SQL.Append(" " & "RcdAplTmtYmd" & " ,")
            sb_SQL.Append(" " & "SpcialHdlCms" & " ")
            sb_SQL.Append(" from ")
            sb_SQL.Append(" " & "T030HistYpkCreditFeeMst" & " ")
            sb_SQL.Append(" where ")
            ' Only records that start on or before s_RcdAplSttYmd and end on or after
            ' s_RcdAplTmtYmd are loaded. If both fields hold the same day, this loads the records
            ' in force on that day. Both fields must be set before this call, and rows whose
            ' SysDelFlg is '1' are never loaded.
            sb_SQL.Append(" " & "RcdAplSttYmd <= " & SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) & " AND")
            sb_SQL.Append(" " & "RcdAplTmtYmd >= " & SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) & " AND")
            sb_SQL.Append(" " & "SysDelFlg <> '1'")
            Dim s_Sql = sb_SQL.ToString
            sb_SQL.Length = 0
            '********************************
            'select 実行
            '*****************************
            i_RetCod = dbc.SqlSelect(s_Sql, dt_T030HistYpkCreditFeeMst)

            ' Only a non-negative code from dbc.SqlSelect counts as success. This sort applies to
            ' DefaultView and not to DataTable.Select, so SqlSelect_start passes the same order
            ' itself.
            If (i_RetCod >= 0) Then
                dt_T030HistYpkCreditFeeMst.DefaultView.Sort = "SpcialHdlCmsPtnNum,SpcialHdlCmsDiv,CmsCndDiv,RcdAplSttYmd"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1402")
            i_RetCod = -1
        Finally
        End Try
        Return (i_RetCod)
    End Function
    '****************
    '** Read       **
    '****************
    Public Function SqlSelect_read() As Integer
        Dim i_RetCod As Integer = 0               '復帰コード
        Dim sb_where As New Text.StringBuilder       'where条件
        Try
            ' These guards make a lookup fail with -1 when it comes before a successful load,
            ' after close, or when the load found no rows.
            If dt_T030HistYpkCreditFeeMst Is Nothing Then
                i_RetCod = -1
                Exit Try
            End If
            If dt_T030HistYpkCreditFeeMst.Rows.Count = 0 Then
                i_RetCod = -1
                Exit Try
            End If
            sb_where.Length = 0
            ' The values go through DbHelper rather than SqlHelper because this string is a
            ' DataTable.Select filter expression, not SQL. All three keys must match exactly.
            sb_where.Append(" SpcialHdlCmsPtnNum = " & DbHelper.GetFilterCharForString(s_SpcialHdlCmsPtnNum) & " AND ")
            sb_where.Append(" SpcialHdlCmsDiv = " & DbHelper.GetFilterCharForString(s_SpcialHdlCmsDiv) & " AND ")
            sb_where.Append(" CmsCndDiv = " & DbHelper.GetFilterCharForString(s_CmsCndDiv) & " AND ")
            ' The date conditions repeat those of the load, so if the date fields change after
            ' SqlSelect, only loaded rows that cover the new span can match.
            sb_where.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")
            sb_where.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))
            Dim s_Read_where As String = sb_where.ToString
            sb_where.Length = 0
            ' No sort is passed here, so when several rows match, rows_cut takes the first one in
            ' the table's own order.
            rows_T030HistYpkCreditFeeMst = dt_T030HistYpkCreditFeeMst.Select(s_Read_where)
            ' rows_cut overwrites every public field but the date bounds, so the next lookup
            ' filters on the same span.
            i_RetCod = rows_cut(1)
            Exit Try
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1403")
            i_RetCod = -1
        Finally
        End Try
        Return (i_RetCod)
    End Function

    '****************
    '** ReadStart  **
    '****************
    Public Function SqlSelect_start() As Integer
        Dim i_RetCod As Integer = 0               '復帰コード
        Dim sb_where As New Text.StringBuilder       'where条件
        Dim sb_order As New Text.StringBuilder       'order条件
        Try
            If dt_T030HistYpkCreditFeeMst Is Nothing Then
                i_RetCod = -1
                Exit Try
            End If
            If dt_T030HistYpkCreditFeeMst.Rows.Count = 0 Then
                i_RetCod = -1
                Exit Try
            End If
            sb_where.Length = 0
            sb_where.Append(" SpcialHdlCmsPtnNum = " & DbHelper.GetFilterCharForString(s_SpcialHdlCmsPtnNum) & " AND ")
            sb_where.Append(" SpcialHdlCmsDiv = " & DbHelper.GetFilterCharForString(s_SpcialHdlCmsDiv) & " AND ")
            ' Unlike SqlSelect_read, this condition is a lower bound. With s_CmsCndDiv set to 2
            ' and rows holding 1, 3 and 5, the rows with 3 and 5 match; sorted ascending, 3 comes
            ' first, so s_CmsCndDiv holds 3 after the call.
            sb_where.Append(" CmsCndDiv >= " & DbHelper.GetFilterCharForString(s_CmsCndDiv) & " AND ")
            sb_where.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")
            sb_where.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))
            Dim s_Read_where As String = sb_where.ToString
            sb_where.Length = 0
            sb_order.Length = 0
            ' With the pattern and division fixed, rows are ordered by condition value and then by
            ' earliest start, and that order decides which row rows_cut picks.
            sb_order.Append(" SpcialHdlCmsPtnNum,SpcialHdlCmsDiv,CmsCndDiv,RcdAplSttYmd ")
            Dim s_Read_Order As String = sb_order.ToString
            sb_order.Length = 0
            'Read実行
            rows_T030HistYpkCreditFeeMst = dt_T030HistYpkCreditFeeMst.Select(s_Read_where, _
                                                                          s_Read_Order)
            ' A miss returns -1 and leaves every public field unchanged, so callers must check the
            ' code before they read the fields.
            i_RetCod = rows_cut(1)
            Exit Try
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1404")
            i_RetCod = -1
        Finally
        End Try
        Return (i_RetCod)
    End Function
    '*************************************************
    '**   行数パーツ                                **
    '*************************************************
    Private Function rows_cut(ByVal i_Rows_pot As Integer) As Integer
        Dim i_Rows_Count As Integer = 0
        Dim i_RetCod As Integer = 0
        Try
            '********************************
            '*       キー存在チェック       *
            '********************************
            i_Rows_Count = rows_T030HistYpkCreditFeeMst.Count
            If i_Rows_Count < i_Rows_pot Then
                i_RetCod = -1
                Exit Try
            End If
            '********************************
            '*       変数設定               *
            '********************************
            s_SpcialHdlCmsPtnNum = dbc.rows_Cut_String(rows_T030HistYpkCreditFeeMst, i_Rows_pot, 0)
            s_SpcialHdlCmsDiv = dbc.rows_Cut_String(rows_T030HistYpkCreditFeeMst, i_Rows_pot, 1)
            s_CmsCndDiv = dbc.rows_Cut_String(rows_T030HistYpkCreditFeeMst, i_Rows_pot, 2)
            i_SpcialHdlCms = dbc.rows_Cut_Integer(rows_T030HistYpkCreditFeeMst, i_Rows_pot, 5)
            i_RetCod = 0
        Catch ex As Exception
            ' If an exception occurs after some fields were assigned, those fields stay updated
            ' while -1 is returned.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1405")
            i_RetCod = -1
        Finally
        End Try

        Return (i_RetCod)

    End Function
End Class
