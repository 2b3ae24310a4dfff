' Loads the T050YpkDscFee discount records whose validity span covers a date span set by the
' caller into a private DataTable, and looks up one record per discount pattern code in memory.
' The caller sets the two date fields, calls SqlSelect, then sets s_YpkDscPtnCod and calls
' SqlSelect_read. rows_cut copies the first match, including its amount, rate, count bounds and
' flag patterns, into the public fields. The dates copied back replace the search span for any
' later lookup unless the caller resets them.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class T050YpkDscFee_Class
    '2014/06/25
    '******************
    '** テーブル定義 **
    '******************
    Private dbc As DbClass                                         'core.dllのクラス
    ''' <summary>
    ''' close sets this to Nothing, after which SqlSelect_read returns -1.
    ''' </summary>
    Private dt_T050YpkDscFee As DataTable = Nothing                '取得データ
    Private rows_T050YpkDscFee() As DataRow = Nothing
    Public i_Select_sw As Integer = -1                             '0=正常終了
    Public s_YpkDscPtnCod As String = Nothing       '-- ゆうパック値引パターンコード
    Public s_RcdAplSttYmd As String = Nothing       '-- レコード適用開始日
    Public s_RcdAplTmtYmd As String = Nothing       '-- レコード適用終了日
    ''' <summary>
    ''' The count fields start at 0, and assigning Nothing to the Decimal fields also gives 0. A
    ''' zero can therefore mean either that no lookup has succeeded yet or that the record stores
    ''' zero.
    ''' </summary>
    Public i_BggMinICt As Integer = 0               '-- 梱包口枚数下限
    Public i_BggMaxICt As Integer = 0               '-- 梱包口枚数上限
    Public id_YpkDscFee As Decimal = Nothing        '-- ゆうパック値引額
    Public id_YpkDscRat As Decimal = Nothing        '-- ゆうパック値引率
    Public s_YpkDscFlgPtnCmb As String = Nothing    '-- ゆうパック値引フラグパターン組合
    Public s_YpkSpcialHdlFlgPtnFbd As String = Nothing '-- ゆうパック特殊取扱フラグパターン禁止条件
    '****************
    '** 初期処理    **
    '****************
    Public Sub New(ByRef cl_P_dbc As DbClass)
        Try
            'dbクラスのポインター取得
            dbc = cl_P_dbc
            'データテーブル
            dt_T050YpkDscFee = New DataTable
            'クラスの初期化
            i_Select_sw = -1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1600")
        End Try
    End Sub
    '****************
    '** 終了処理    **
    '****************
    Public Function close() As Integer
        Try
            'データセットの解放
            If dt_T050YpkDscFee IsNot Nothing Then
                dt_T050YpkDscFee.Clear()
                dt_T050YpkDscFee.Dispose()
                dt_T050YpkDscFee = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1601")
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
            sb_SQL.Append("select")
            ' rows_cut reads these nine columns by position, 0 to 8, in this order, so the two
            ' lists must change together.
            sb_SQL.Append(" " & "YpkDscPtnCod" & " ,")
            sb_SQL.Append(" " & "RcdAplSttYmd" & " ,")
            sb_SQL.Append(" " & "RcdAplTmtYmd" & " ,")
            sb_SQL.Append(" " & "BggMinICt" & " ,")
            sb_SQL.Append(" " & "BggMaxICt" & " ,")
            sb_SQL.Append(" " & "YpkDscFee" & " ,")
            sb_SQL.Append(" " & "YpkDscRat" & " ,")
            sb_SQL.Append(" " & "YpkDscFlgPtnCmb" & " ,")
            sb_SQL.Append(" " & "YpkSpcialHdlFlgPtnFbd" & " ")
            sb_SQL.Append(" from ")
            sb_SQL.Append(" " & "T050YpkDscFee" & " ")
            sb_SQL.Append(" where ")

            ' Loads records that start on or before s_RcdAplSttYmd and end on or after
            ' s_RcdAplTmtYmd, leaving out rows whose SysDelFlg is '1'. Both dates must be set
            ' before this call.
            sb_SQL.Append(" " & "RcdAplSttYmd <= " & SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) & " AND")
            sb_SQL.Append(" " & "RcdAplTmtYmd >= " & SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) & " AND")
            sb_SQL.Append(" " & "SysDelFlg <> '1'")
            Dim s_Sql = sb_SQL.ToString
            sb_SQL.Length = 0
            '********************************
            'select 実行
            '*****************************
            i_RetCod = dbc.SqlSelect(s_Sql, dt_T050YpkDscFee)

            If (i_RetCod >= 0) Then
                ' This sort applies to DefaultView only and does not change the order
                ' DataTable.Select returns in SqlSelect_read.
                dt_T050YpkDscFee.DefaultView.Sort = "YpkDscPtnCod,RcdAplSttYmd"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1602")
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
            ' These guards return -1 before a successful load, after close, or when the load
            ' returned no rows.
            If dt_T050YpkDscFee Is Nothing Then
                i_RetCod = -1
                Exit Try
            End If
            If dt_T050YpkDscFee.Rows.Count = 0 Then
                i_RetCod = -1
                Exit Try
            End If

            sb_where.Length = 0
            ' Only the pattern code and the dates act as filters. With no sort passed, the first
            ' match in table order is read when several records share the code and cover the span.
            sb_where.Append(" YpkDscPtnCod = " & DbHelper.GetFilterCharForString(s_YpkDscPtnCod) & " AND ")
            sb_where.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")
            sb_where.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))
            Dim s_Read_where As String = sb_where.ToString
            sb_where.Length = 0
            rows_T050YpkDscFee = dt_T050YpkDscFee.Select(s_Read_where)
            ' A miss returns -1 and leaves every public field unchanged, so callers must check the
            ' code first.
            i_RetCod = rows_cut(1)
            Exit Try
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1603")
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
            i_Rows_Count = rows_T050YpkDscFee.Count
            If i_Rows_Count < i_Rows_pot Then
                i_RetCod = -1
                Exit Try
            End If
            '********************************
            '*       変数設定               *
            '********************************
            s_YpkDscPtnCod = dbc.rows_Cut_String(rows_T050YpkDscFee, i_Rows_pot, 0)
            ' Columns 1 and 2 overwrite the search dates with this row's own span, so they become
            ' the filter for the next lookup.
            s_RcdAplSttYmd = dbc.rows_Cut_String(rows_T050YpkDscFee, i_Rows_pot, 1)
            s_RcdAplTmtYmd = dbc.rows_Cut_String(rows_T050YpkDscFee, i_Rows_pot, 2)
            ' Columns 3 and 4 are read as Integer and columns 5 and 6 as Decimal.
            i_BggMinICt = dbc.rows_Cut_Integer(rows_T050YpkDscFee, i_Rows_pot, 3)
            i_BggMaxICt = dbc.rows_Cut_Integer(rows_T050YpkDscFee, i_Rows_pot, 4)
            id_YpkDscFee = dbc.rows_Cut_Decimal(rows_T050YpkDscFee, i_Rows_pot, 5)
            id_YpkDscRat = dbc.rows_Cut_Decimal(rows_T050YpkDscFee, i_Rows_pot, 6)
            s_YpkDscFlgPtnCmb = dbc.rows_Cut_String(rows_T050YpkDscFee, i_Rows_pot, 7)
            s_YpkSpcialHdlFlgPtnFbd = dbc.rows_Cut_String(rows_T050YpkDscFee, i_Rows_pot, 8)
            i_RetCod = 0
        Catch ex As Exception
            ' Fields assigned before an exception keep their new values even though -1 is
            ' returned.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1604")
            i_RetCod = -1
        Finally
        End Try

        Return (i_RetCod)

    End Function

End Class
