' Loads the T050YpkCgoPdt records whose validity span covers a date span set by the caller into a
' private DataTable, then looks up single records by YpkCgoPdtCod in memory. The caller sets
' s_RcdAplSttYmd and s_RcdAplTmtYmd, calls SqlSelect, then sets s_YpkCgoPdtCod and calls
' SqlSelect_read as often as needed, and finally calls close. For each hit, rows_cut copies the
' row into the public fields, the date fields included. A later lookup therefore filters on the
' span of the row last found unless the caller sets the dates again.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class T050YpkCgoPdt_Class
    '2014/06/25
    '******************
    '** テーブル定義 **
    '******************
    Private dbc As DbClass                                      'core.dllのクラス
    ''' <summary>
    ''' close sets this to Nothing, after which SqlSelect_read returns -1.
    ''' </summary>
    Private dt_T050YpkCgoPdt As DataTable = Nothing        '取得データ
    Private rows_T050YpkCgoPdt() As DataRow = Nothing
    Public i_Select_sw As Integer = -1                    '0=正常終了
    Public s_YpkPdtClaCod As String = Nothing             '-- ゆうパック取扱商品クラスコード
    Public s_YpkSpcialHdlFlgPtnMimCnd As String = Nothing '-- ゆうパック特殊取扱フラグパターン
    Public s_RtpDiv As String = Nothing                   '-- 発着区分
    Public s_RcdAplSttYmd As String = Nothing             '-- レコード適用開始日
    Public s_RcdAplTmtYmd As String = Nothing             '-- レコード適用終了日
    Public s_YpkCgoPdtCod As String = Nothing             '-- ゆうパック貨物商品コード
    ''' <summary>
    ''' Declared with an upper bound of 4, so it holds five codes; elements 0 to 4 are filled from
    ''' RlvFeePdtCod1 to RlvFeePdtCod5.
    ''' </summary>
    Public s_RlvFeePdtCod(4) As String                    '-- 料金種別商品コード
    Public s_StdFeePdtCod As String = Nothing             '-- 基本料金商品コード
    Public s_MltLotDscPdtCod As String = Nothing          '-- 複数口値引商品コード
    '**************** 
    '** 初期処理    ** 
    '****************
    Public Sub New(ByRef cl_P_dbc As DbClass)
        Try
            'dbクラスのポインター取得
            dbc = cl_P_dbc
            'データテーブル
            dt_T050YpkCgoPdt = New DataTable
            'クラスの初期化
            i_Select_sw = -1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1500")
        End Try
    End Sub
    '****************
    '** 終了処理    **
    '****************
    Public Function close() As Integer
        Try
            'データセットの解放
            If dt_T050YpkCgoPdt IsNot Nothing Then
                dt_T050YpkCgoPdt.Clear()
                dt_T050YpkCgoPdt.Dispose()
                dt_T050YpkCgoPdt = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1501")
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
            ' rows_cut reads these 13 columns by position, 0 to 12, in this order, so any change
            ' here must be matched there.
            sb_SQL.Append("select")
            sb_SQL.Append(" " & "YpkPdtClaCod" & " ,")
            sb_SQL.Append(" " & "YpkSpcialHdlFlgPtnMimCnd" & " ,")
            sb_SQL.Append(" " & "RtpDiv" & " ,")
            sb_SQL.Append(" " & "RcdAplSttYmd" & " ,")
            sb_SQL.Append(" " & "RcdAplTmtYmd" & " ,")
            sb_SQL.Append(" " & "YpkCgoPdtCod" & " ,")
            sb_SQL.Append(" " & "RlvFeePdtCod1" & " ,")
            sb_SQL.Append(" " & "RlvFeePdtCod2" & " ,")
            sb_SQL.Append(" " & "RlvFeePdtCod3" & " ,")
            sb_SQL.Append(" " & "RlvFeePdtCod4" & " ,")
            sb_SQL.Append(" " & "RlvFeePdtCod5" & " ,")
            sb_SQL.Append(" " & "StdFeePdtCod" & " ,")
            sb_SQL.Append(" " & "MltLotDscPdtCod" & " ")
            sb_SQL.Append(" from ")
            sb_SQL.Append(" " & "T050YpkCgoPdt" & " ")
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
            i_RetCod = dbc.SqlSelect(s_Sql, dt_T050YpkCgoPdt)

            ' This sort applies to DefaultView only. SqlSelect_read passes no sort to
            ' DataTable.Select, so this sort does not decide which row is read.
            If (i_RetCod >= 0) Then
                dt_T050YpkCgoPdt.DefaultView.Sort = "YpkCgoPdtCod,YpkPdtClaCod,YpkSpcialHdlFlgPtnMimCnd,RtpDiv,RcdAplSttYmd"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1502")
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
            If dt_T050YpkCgoPdt Is Nothing Then
                i_RetCod = -1
                Exit Try
            End If
            If dt_T050YpkCgoPdt.Rows.Count = 0 Then
                i_RetCod = -1
                Exit Try
            End If
            sb_where.Length = 0
            ' Rows with RtpDiv '2' never match. Only YpkCgoPdtCod and the dates act as filters;
            ' fields such as s_YpkPdtClaCod are outputs of this lookup, not inputs.
            sb_where.Append(" RtpDiv <> '2'  AND")
            ' These dates may come from the previous hit. Example: the search covers day 5 and the
            ' found row runs from 1 to 9. The next lookup then needs a start of 1 or earlier and
            ' an end of 9 or later, so a row running from 3 to 9 no longer matches.
            sb_where.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")
            sb_where.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd) & " AND")
            sb_where.Append(" YpkCgoPdtCod = " & DbHelper.GetFilterCharForString(s_YpkCgoPdtCod))
            Dim s_Read_where As String = sb_where.ToString
            sb_where.Length = 0
            ' With no sort passed, the first row in the table's own order is taken when several
            ' rows match.
            rows_T050YpkCgoPdt = dt_T050YpkCgoPdt.Select(s_Read_where)
            ' A miss returns -1 and leaves every public field unchanged.
            i_RetCod = rows_cut(1)
            Exit Try
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1503")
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
            i_Rows_Count = rows_T050YpkCgoPdt.Count
            If i_Rows_Count < i_Rows_pot Then
                i_RetCod = -1
                Exit Try
            End If
            '********************************
            '*       変数設定               *
            '********************************
            s_YpkPdtClaCod = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 0)
            s_YpkSpcialHdlFlgPtnMimCnd = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 1)
            s_RtpDiv = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 2)
            ' Columns 3 and 4 overwrite the search dates with this row's own span.
            s_RcdAplSttYmd = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 3)
            s_RcdAplTmtYmd = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 4)
            s_YpkCgoPdtCod = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 5)
            ' Columns 6 to 10 go to elements 0 to 4, one place lower than the numbers in the
            ' column names.
            s_RlvFeePdtCod(0) = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 6)
            s_RlvFeePdtCod(1) = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 7)
            s_RlvFeePdtCod(2) = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 8)
            s_RlvFeePdtCod(3) = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 9)
            s_RlvFeePdtCod(4) = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 10)
            s_StdFeePdtCod = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 11)
            s_MltLotDscPdtCod = dbc.rows_Cut_String(rows_T050YpkCgoPdt, i_Rows_pot, 12)
            i_RetCod = 0
        Catch ex As Exception
            ' Fields assigned before an exception keep their new values even though -1 is
            ' returned.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生1504")
            i_RetCod = -1
        Finally
        End Try

        Return (i_RetCod)

    End Function

End Class
