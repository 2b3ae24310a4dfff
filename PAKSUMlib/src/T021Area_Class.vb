' Loads the T021Area rows that are valid for a date range and not flagged deleted into an
' in-memory DataTable, then picks single rows out of that table by key without going back to the
' database. A caller constructs it with a DbClass, sets s_RcdAplSttYmd and s_RcdAplTmtYmd, and
' calls SqlSelect once. For each lookup it then sets the key fields and calls SqlSelect_read,
' which filters the table and has rows_cut copy the first match into the public fields. After
' close releases the table, every read returns -1.
Imports System.Text
Imports jp.pelrora.LabelPrintClient
Public Class T021Area_Class
    Private dbc As DbClass = Nothing
    ''' <summary>
    ''' Holds every row loaded by SqlSelect; SqlSelect_read only filters this copy, so lookups see
    ''' the data as it stood at the last SqlSelect.
    ''' </summary>
    Private dt_T021Area As DataTable = Nothing
    Private rows_T021Area() As DataRow = Nothing
    '入出力変数==============================================================================
    Public i_Select_sw As Integer = -1
    ''' <summary>
    ''' These fields work both ways: SqlSelect_read filters on them, and rows_cut then overwrites
    ''' all eight with the matched row, so the keys must be set again before each new lookup.
    ''' </summary>
    Public s_AllPfcCod As String = Nothing
    Public s_CtyDivWadTwnVlgCod As String = Nothing
    Public s_RcdAplSttYmd As String = Nothing
    Public s_RcdAplTmtYmd As String = Nothing
    Public s_ZneBloCod As String = Nothing
    Public s_ZneAllPfcCod As String = Nothing
    Public s_ZneZn1Cod As String = Nothing
    Public s_ZneZn2Cod As String = Nothing

    '機能　　： コンストラクタ
    '戻り値　： 無し
    Public Sub New(ByRef cl_P_dbc As DbClass)
        Try
            dbc = cl_P_dbc
            dt_T021Area = New DataTable
            i_Select_sw = -1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0500")
        End Try
    End Sub

    '機能    : データテーブル破棄処理
    '関数名  : close
    '戻り値  : 常に0を返す
    '機能説明: データーテーブルの破棄
    Public Function close() As Integer

        Try
            If dt_T021Area IsNot Nothing Then
                dt_T021Area.Clear()
                dt_T021Area.Dispose()
                dt_T021Area = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0501")
        Finally
        End Try

        Return 0
    End Function

    '機能    : エリアマスタ選択用のSQL文を発行し、データを取得します。
    '関数名  : SqlSelect
    '戻り値  : 読込件数
    '機能説明: エリアマスタからデータを読み込みます
    Public Function SqlSelect() As Integer

        Dim i_Row_Index As Integer = 0
        Dim sb_SqlCmd As New StringBuilder

        Try
            sb_SqlCmd.Length = 0
            sb_SqlCmd.Append("select")
            sb_SqlCmd.Append(" AllPfcCod ,")
            sb_SqlCmd.Append(" CtyDivWadTwnVlgCod ,")
            sb_SqlCmd.Append(" RcdAplSttYmd ,")
            sb_SqlCmd.Append(" RcdAplTmtYmd ,")
            sb_SqlCmd.Append(" ZneBloCod ,")
            sb_SqlCmd.Append(" ZneAllPfcCod ,")
            sb_SqlCmd.Append(" ZneZn1Cod ,")
            sb_SqlCmd.Append(" ZneZn2Cod ")
            sb_SqlCmd.Append(" from ")
            sb_SqlCmd.Append(" " & "T021Area ")
            sb_SqlCmd.Append(" where ")
            ' Keeps rows whose validity window covers the inputs: with both inputs set to the same
            ' day D, a row is loaded when its start is on or before D and its end is on or after
            ' D.
            sb_SqlCmd.Append(" RcdAplSttYmd <= " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) & " AND")
            sb_SqlCmd.Append(" RcdAplTmtYmd >= " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) & " AND")
            sb_SqlCmd.Append(" SysDelFlg <> '1'")

            Dim s_SqlCmd As String = sb_SqlCmd.ToString()
            sb_SqlCmd.Length = 0

            ' The count from dbc.SqlSelect is returned unchanged, and the sort is set only when
            ' that count is not negative.
            i_Row_Index = dbc.SqlSelect(s_SqlCmd, dt_T021Area)
            If i_Row_Index >= 0 Then
                dt_T021Area.DefaultView.Sort = "AllPfcCod,CtyDivWadTwnVlgCod,RcdAplSttYmd"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0502")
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
            If dt_T021Area Is Nothing Then
                Return -1
            End If

            ' A missing table (after close), an empty table, no match and an exception all return
            ' -1, so callers cannot tell these cases apart.
            If dt_T021Area.Rows.Count = 0 Then
                Return -1
            End If

            sb_Filter.Length = 0
            sb_Filter.Append(" AllPfcCod = " & DbHelper.GetFilterCharForString(s_AllPfcCod) & " AND ")
            sb_Filter.Append(" CtyDivWadTwnVlgCod = " & DbHelper.GetFilterCharForString(s_CtyDivWadTwnVlgCod) & " AND ")
            sb_Filter.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")
            sb_Filter.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))

            Dim s_Filter As String = sb_Filter.ToString()
            sb_Filter.Length = 0

            rows_T021Area = dt_T021Area.Select(s_Filter)
            '最上位行を取得
            Return rows_cut(1)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0503")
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

            ' Example: with 0 matches, 0 < 1 returns -1 and every field keeps its value; with 3
            ' matches, the row at position 1 is copied.
            i_Rows = rows_T021Area.Count
            If i_Rows < i_Rows_pot Then
                Return -1
            End If

            ' Column indexes 0 to 7 follow the select list in SqlSelect, so adding or reordering
            ' columns there means updating these indexes.
            s_AllPfcCod = dbc.rows_Cut_String(rows_T021Area, i_Rows_pot, 0)
            s_CtyDivWadTwnVlgCod = dbc.rows_Cut_String(rows_T021Area, i_Rows_pot, 1)
            s_RcdAplSttYmd = dbc.rows_Cut_String(rows_T021Area, i_Rows_pot, 2)
            s_RcdAplTmtYmd = dbc.rows_Cut_String(rows_T021Area, i_Rows_pot, 3)
            s_ZneBloCod = dbc.rows_Cut_String(rows_T021Area, i_Rows_pot, 4)
            s_ZneAllPfcCod = dbc.rows_Cut_String(rows_T021Area, i_Rows_pot, 5)
            s_ZneZn1Cod = dbc.rows_Cut_String(rows_T021Area, i_Rows_pot, 6)
            s_ZneZn2Cod = dbc.rows_Cut_String(rows_T021Area, i_Rows_pot, 7)

            Return 0

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生0504")
            Return -1
        Finally
        End Try

    End Function


End Class
