' Loads rows of T030CliYpkFareMst for one FarPtnNum, two candidate DptRgnCod values and a date
' range into an in-memory DataTable. It then looks up a single YpkFar by the full key without
' returning to the database. The caller sets s_FarPtnNum, s_ZneAllPfcCod, s_ZneZn2Cod and the
' dates, then calls SqlSelect once. For each lookup it sets the six key fields and dates and calls
' SqlSelect_read, which filters in memory and has rows_cut copy the first match into the public
' fields. close releases the table.
Imports System.Text
Imports jp.pelrora.LabelPrintClient
Public Class T030CliYpkFareMst_Class
    Private dbc As DbClass = Nothing
    Private dt_T030CliYpkFareMst As DataTable = Nothing
    ''' <summary>
    ''' Latest filter result, passed from SqlSelect_read to rows_cut; position 1 is its first row.
    ''' </summary>
    Private rows_T030CliYpkFareMst() As DataRow = Nothing
    '入出力変数==============================================================================
    Public i_Select_sw As Integer = -1
    Public s_FarPtnNum As String = Nothing
    Public s_PdtCod As String = Nothing
    Public s_YpkSizDiv As String = Nothing
    ''' <summary>
    ''' Used only by the in-memory filter, while s_ZneAllPfcCod and s_ZneZn2Cod below feed only the
    ''' SQL.
    ''' </summary>
    Public s_DptRgnCod As String = Nothing
    Public s_ZneAllPfcCod As String = Nothing
    Public s_ZneZn2Cod As String = Nothing
    Public s_ArvRgnCod As String = Nothing
    Public s_AvlJisCod As String = Nothing
    Public s_RcdAplSttYmd As String = Nothing
    Public s_RcdAplTmtYmd As String = Nothing
    ''' <summary>
    ''' Left unchanged when a read finds nothing, because only rows_cut assigns it.
    ''' </summary>
    Public i_YpkFar As Integer = 0

    '機能　　： コンストラクタ
    '戻り値　： 無し
    Public Sub New(ByRef cl_P_dbc As DbClass)
        Try
            dbc = cl_P_dbc
            dt_T030CliYpkFareMst = New DataTable
            i_Select_sw = -1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0700")
        End Try
    End Sub

    '機能    : データテーブル破棄処理
    '関数名  : close
    '戻り値  : 常に0を返す
    '機能説明: データーテーブルの破棄
    Public Function close() As Integer

        Try
            If dt_T030CliYpkFareMst IsNot Nothing Then
                dt_T030CliYpkFareMst.Clear()
                dt_T030CliYpkFareMst.Dispose()
                dt_T030CliYpkFareMst = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0701")
        Finally
        End Try

        Return 0
    End Function

    '機能    : 顧客運賃マスター(社用袋)選択用のSQL文を発行し、データを取得します。
    '関数名  : SqlSelect
    '戻り値  : 読込件数
    '機能説明: 顧客運賃マスター(社用袋)からデータを読み込みます
    Public Function SqlSelect() As Integer
        Dim i_Row_Index As Integer = 0
        Dim sb_SqlCmd As New StringBuilder

        Try
            sb_SqlCmd.Length = 0
            sb_SqlCmd.Append("select")
            sb_SqlCmd.Append(" FarPtnNum ,")
            sb_SqlCmd.Append(" PdtCod ,")
            sb_SqlCmd.Append(" YpkSizDiv ,")
            sb_SqlCmd.Append(" DptRgnCod ,")
            sb_SqlCmd.Append(" ArvRgnCod ,")
            sb_SqlCmd.Append(" AvlJisCod ,")
            sb_SqlCmd.Append(" RcdAplSttYmd ,")
            sb_SqlCmd.Append(" RcdAplTmtYmd ,")
            sb_SqlCmd.Append(" YpkFar ")
            sb_SqlCmd.Append(" from ")
            sb_SqlCmd.Append(" " & "T030CliYpkFareMst ")
            sb_SqlCmd.Append(" where ")
            sb_SqlCmd.Append(" FarPtnNum = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(s_FarPtnNum) & " AND ")
            ' Loads rows whose DptRgnCod equals either of the two zone fields, so one load serves
            ' lookups for both values; a read then picks one through s_DptRgnCod.
            sb_SqlCmd.Append(" (DptRgnCod = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(s_ZneAllPfcCod) & " OR ")
            sb_SqlCmd.Append("  DptRgnCod = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(s_ZneZn2Cod) & ") AND ")
            ' With both dates set to day D, a row loads when its start is on or before D and its
            ' end is on or after D.
            sb_SqlCmd.Append(" RcdAplSttYmd <= " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) & " AND")
            sb_SqlCmd.Append(" RcdAplTmtYmd >= " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) & " AND")
            sb_SqlCmd.Append(" SysDelFlg <> '1'")

            Dim s_SqlCmd As String = sb_SqlCmd.ToString()
            sb_SqlCmd.Length = 0

            i_Row_Index = dbc.SqlSelect(s_SqlCmd, dt_T030CliYpkFareMst)
            ' A negative count from dbc.SqlSelect skips the sort and is returned unchanged.
            If i_Row_Index >= 0 Then
                dt_T030CliYpkFareMst.DefaultView.Sort = "FarPtnNum,PdtCod,YpkSizDiv,DptRgnCod,ArvRgnCod,AvlJisCod,RcdAplSttYmd"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0702")
            Return -1
        Finally
        End Try

        Return i_Row_Index

    End Function

    '機能    : データテーブルから一行読み込み　指定キー
    '関数名  : SqlSelect_read
    '戻り値  : 0　　　　：正常
    '          -1　　　　：エラー
    '機能説明: データーテーブルから一行読み込み、フィールドに設定する
    Public Function SqlSelect_read() As Integer

        Dim sb_Filter As New StringBuilder()

        Try

            If dt_T030CliYpkFareMst Is Nothing Then
                Return -1
            End If

            ' The no-table, empty-table, no-match and exception cases all return the same -1.
            If dt_T030CliYpkFareMst.Rows.Count = 0 Then
                Return -1
            End If

            sb_Filter.Length = 0
            sb_Filter.Append(" FarPtnNum = " & DbHelper.GetFilterCharForString(s_FarPtnNum) & " AND ")
            ' PdtCod, YpkSizDiv, ArvRgnCod and AvlJisCod are absent from the SQL where clause, so
            ' they are narrowed only here, and all six keys plus the date window must match.
            sb_Filter.Append(" PdtCod = " & DbHelper.GetFilterCharForString(s_PdtCod) & " AND ")
            sb_Filter.Append(" YpkSizDiv = " & DbHelper.GetFilterCharForString(s_YpkSizDiv) & " AND ")
            ' A value other than the two zone codes used in SqlSelect finds nothing, since such
            ' rows were never loaded.
            sb_Filter.Append(" DptRgnCod = " & DbHelper.GetFilterCharForString(s_DptRgnCod) & " AND ")
            sb_Filter.Append(" ArvRgnCod = " & DbHelper.GetFilterCharForString(s_ArvRgnCod) & " AND ")
            sb_Filter.Append(" AvlJisCod = " & DbHelper.GetFilterCharForString(s_AvlJisCod) & " AND ")
            ' The in-memory filter is built with DbHelper rather than the SQL helper, since
            ' DataTable.Select evaluates it instead of the database.
            sb_Filter.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")
            sb_Filter.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))

            Dim s_Filter As String = sb_Filter.ToString()
            sb_Filter.Length = 0

            rows_T030CliYpkFareMst = dt_T030CliYpkFareMst.Select(s_Filter)
            '最上位行を取得
            Return rows_cut(1)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0703")
            Return -1
        Finally
        End Try


    End Function

    '機能    : データテーブルカット処理
    '関数名  : rows_cut
    '戻り値  : 0:正常　-1:異常
    '機能説明: セレクトされた複数行から指定の行を取り出す
    '　　　　　その行の項目データをフィールドに設定する。
    '　　　　　i_Rows_pot = 1とすれば、先頭行となる。
    Private Function rows_cut(ByVal i_Rows_pot As Integer) As Integer

        Dim i_Rows As Integer : i_Rows = 0

        Try

            ' Example: with 0 matches, 0 < 1 returns -1 and all fields keep their values; with 2
            ' matches, the row at position 1 is copied.
            i_Rows = rows_T030CliYpkFareMst.Count
            If i_Rows < i_Rows_pot Then
                Return -1
            End If

            ' This overwrites the filter keys and dates but not s_ZneAllPfcCod or s_ZneZn2Cod, so
            ' the keys and dates must be set again before the next read.
            s_FarPtnNum = dbc.rows_Cut_String(rows_T030CliYpkFareMst, i_Rows_pot, 0)
            s_PdtCod = dbc.rows_Cut_String(rows_T030CliYpkFareMst, i_Rows_pot, 1)
            s_YpkSizDiv = dbc.rows_Cut_String(rows_T030CliYpkFareMst, i_Rows_pot, 2)
            s_DptRgnCod = dbc.rows_Cut_String(rows_T030CliYpkFareMst, i_Rows_pot, 3)
            s_ArvRgnCod = dbc.rows_Cut_String(rows_T030CliYpkFareMst, i_Rows_pot, 4)
            s_AvlJisCod = dbc.rows_Cut_String(rows_T030CliYpkFareMst, i_Rows_pot, 5)
            s_RcdAplSttYmd = dbc.rows_Cut_String(rows_T030CliYpkFareMst, i_Rows_pot, 6)
            s_RcdAplTmtYmd = dbc.rows_Cut_String(rows_T030CliYpkFareMst, i_Rows_pot, 7)
            ' Indexes 0 to 8 follow the select list order in SqlSelect, and column 8, YpkFar, is
            ' read as an Integer.
            i_YpkFar = dbc.rows_Cut_Integer(rows_T030CliYpkFareMst, i_Rows_pot, 8)

            Return 0

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0704")
            Return -1
        Finally
        End Try

    End Function


End Class
