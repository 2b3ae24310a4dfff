' Loads the T021ExciseRate rows whose validity window covers a date range and that are not flagged
' deleted, then reads one rate from that in-memory copy. The caller sets the two date fields and
' calls SqlSelect once. Each later SqlSelect_read filters only on the dates and has rows_cut copy
' the first match into the dates and id_CspTaxRat. close releases the table.
Imports System.Text
Imports jp.pelrora.LabelPrintClient
Public Class T021ExciseRate_Class
    Private dbc As DbClass = Nothing
    ''' <summary>
    ''' Filled by SqlSelect; reads never query the database again until SqlSelect is called anew.
    ''' </summary>
    Private dt_T021ExciseRate As DataTable = Nothing
    Private rows_T021ExciseRate() As DataRow = Nothing
    '入出力変数==============================================================================
    Public i_Select_sw As Integer = -1
    ''' <summary>
    ''' rows_cut overwrites both date fields with the matched row's window, so the dates must be set
    ''' again before each read.
    ''' </summary>
    Public s_RcdAplSttYmd As String = Nothing
    Public s_RcdAplTmtYmd As String = Nothing
    ''' <summary>
    ''' Keeps its previous value when a read fails, because only a successful rows_cut assigns it.
    ''' </summary>
    Public id_CspTaxRat As Decimal = 0D

    '機能　　： コンストラクタ
    '戻り値　： 無し
    Public Sub New(ByRef cl_P_dbc As DbClass)
        Try
            dbc = cl_P_dbc
            dt_T021ExciseRate = New DataTable
            i_Select_sw = -1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0600")
        End Try
    End Sub

    '機能    : データテーブル破棄処理
    '関数名  : close
    '戻り値  : 常に0を返す
    '機能説明: データーテーブルの破棄
    Public Function close() As Integer

        Try
            If dt_T021ExciseRate IsNot Nothing Then
                dt_T021ExciseRate.Clear()
                dt_T021ExciseRate.Dispose()
                dt_T021ExciseRate = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0601")
        Finally
        End Try

        Return 0
    End Function

    '機能    : 消費税率マスタ選択用のSQL文を発行し、データを取得します。
    '関数名  : SqlSelect
    '戻り値  : 読込件数
    '機能説明: 消費税率マスタからデータを読み込みます
    Public Function SqlSelect() As Integer

        Dim i_Row_Index As Integer = 0
        Dim sb_SqlCmd As New StringBuilder

        Try
            sb_SqlCmd.Length = 0
            sb_SqlCmd.Append("select")
            sb_SqlCmd.Append(" RcdAplSttYmd ,")
            sb_SqlCmd.Append(" RcdAplTmtYmd ,")
            sb_SqlCmd.Append(" CspTaxRat")
            sb_SqlCmd.Append(" from ")
            sb_SqlCmd.Append(" " & "T021ExciseRate ")
            sb_SqlCmd.Append(" where ")
            ' Example: with both inputs set to day D, a row loads when its start is on or before D
            ' and its end is on or after D.
            sb_SqlCmd.Append(" RcdAplSttYmd <= " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) & " AND")
            sb_SqlCmd.Append(" RcdAplTmtYmd >= " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) & " AND")
            sb_SqlCmd.Append(" SysDelFlg <> '1'")

            Dim s_SqlCmd As String = sb_SqlCmd.ToString()
            sb_SqlCmd.Length = 0

            i_Row_Index = dbc.SqlSelect(s_SqlCmd, dt_T021ExciseRate)
            ' A negative count from dbc.SqlSelect skips the sort and is returned as is.
            If i_Row_Index >= 0 Then
                dt_T021ExciseRate.DefaultView.Sort = "RcdAplSttYmd"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0602")
            Return -1
        Finally
        End Try

        Return i_Row_Index

    End Function

    '機能    : データテーブルから一行読み込み
    '関数名  : SqlSelect_read
    '戻り値  : 0　　　　：正常
    '          -1　　　　：エラー
    '機能説明: データーテーブルから一行読み込み、フィールドに設定する
    Public Function SqlSelect_read() As Integer

        Dim sb_Filter As New StringBuilder()

        Try
            If dt_T021ExciseRate Is Nothing Then
                Return -1
            End If

            ' The no-table, empty-table, no-match and exception cases all return -1.
            If dt_T021ExciseRate.Rows.Count = 0 Then
                Return -1
            End If

            sb_Filter.Length = 0

            ' No key column narrows this filter, so any loaded row whose window covers the dates
            ' matches, and rows_cut takes the row at position 1.
            sb_Filter.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")
            sb_Filter.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))

            Dim s_Filter As String = sb_Filter.ToString()
            sb_Filter.Length = 0

            rows_T021ExciseRate = dt_T021ExciseRate.Select(s_Filter)
            '最上位行を取得
            Return rows_cut(1)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0603")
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

            ' Zero matches gives 0 < 1 and returns -1 with no field changed.
            i_Rows = rows_T021ExciseRate.Count
            If i_Rows < i_Rows_pot Then
                Return -1
            End If

            s_RcdAplSttYmd = dbc.rows_Cut_String(rows_T021ExciseRate, i_Rows_pot, 0)
            s_RcdAplTmtYmd = dbc.rows_Cut_String(rows_T021ExciseRate, i_Rows_pot, 1)
            ' The third selected column is read as a Decimal; the indexes follow the select list
            ' order.
            id_CspTaxRat = dbc.rows_Cut_Decimal(rows_T021ExciseRate, i_Rows_pot, 2)

            Return 0

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0604")
            Return -1
        Finally
        End Try

    End Function


End Class
