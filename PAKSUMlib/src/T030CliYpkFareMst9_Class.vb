' Loads fare rows from T030CliYpkFareMst into a private DataTable and then copies one matching row
' into the public fields. The caller sets the s_ fields and calls SqlSelect, which fetches rows
' for one fare pattern, two possible departure region codes and a date window. The caller then
' sets the narrower keys and calls SqlSelect_read, which filters the cached table in memory and
' copies the first match back into the same fields through rows_cut. The public fields therefore
' act as both query input and result output.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class T030CliYpkFareMst9_Class

    ''' <summary>
    ''' Database helper supplied by the caller; it runs the query and reads cell values out of the
    ''' selected rows.
    ''' </summary>
    Private dbc As DbClass

    Private dt_T030CliYpkFareMst9 As DataTable

    ''' <summary>
    ''' Holds the result of the latest in-memory filter; rows_cut reads from here, so SqlSelect_read
    ''' must fill it first.
    ''' </summary>
    Private rows_T030CliYpkFareMst9() As DataRow

    Public i_Select_sw As Integer = -1

    Public s_FarPtnNum As String = Nothing

    Public s_PdtCod As String = Nothing

    Public s_YpkSizDiv As String = Nothing

    Public s_DptRgnCod As String = Nothing

    ''' <summary>
    ''' s_ZneAllPfcCod and s_ZneZn2Cod feed only SqlSelect, as the two accepted departure region
    ''' codes; SqlSelect_read matches on s_DptRgnCod instead.
    ''' </summary>
    Public s_ZneAllPfcCod As String = Nothing

    Public s_ZneZn2Cod As String = Nothing

    Public s_ArvRgnCod As String = Nothing

    Public s_AvlJisCod As String = Nothing

    ''' <summary>
    ''' A row qualifies when its start is at or before s_RcdAplSttYmd and its end is at or after
    ''' s_RcdAplTmtYmd; passing the same value D for both finds rows whose range covers D. A
    ''' successful read replaces both fields with the row's own dates, so reset them before the next
    ''' read.
    ''' </summary>
    Public s_RcdAplSttYmd As String = Nothing

    Public s_RcdAplTmtYmd As String = Nothing

    Public i_YpkFar As Integer = 0

    Public Sub New(ByRef cl_P_dbc As DbClass)
        Try

            '初期処理
            dbc = cl_P_dbc

            '
            dt_T030CliYpkFareMst9 = New DataTable

            '
            i_Select_sw = -1

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0800")
        End Try
    End Sub

    ''' <summary>
    ''' Always returns 0, even after showing an exception; afterwards the table is Nothing and
    ''' SqlSelect_read returns -1.
    ''' </summary>
    Public Function close() As Integer

        Try

            If dt_T030CliYpkFareMst9 IsNot Nothing Then
                dt_T030CliYpkFareMst9.Clear()
                dt_T030CliYpkFareMst9.Dispose()
                dt_T030CliYpkFareMst9 = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0801")
            GoTo Catch_Renamed
        Finally

        End Try

Catch_Renamed:

        Return 0

    End Function

    Public Function SqlSelect() As Integer

        Dim returncd As Integer = 0

        Dim sb_sql As New System.Text.StringBuilder

        Dim sql_text As String

        '
        Try

            '
            '
            'SQLステートメントの作成
            sb_sql.Length = 0
            sb_sql.Append("select")
            sb_sql.Append(" FarPtnNum ,")
            sb_sql.Append(" PdtCod ,")
            sb_sql.Append(" YpkSizDiv ,")
            sb_sql.Append(" DptRgnCod ,")
            sb_sql.Append(" ArvRgnCod ,")
            sb_sql.Append(" AvlJisCod ,")
            sb_sql.Append(" RcdAplSttYmd ,")
            sb_sql.Append(" RcdAplTmtYmd ,")
            sb_sql.Append(" YpkFar ")
            sb_sql.Append(" from ")
            sb_sql.Append(" T030CliYpkFareMst ")
            sb_sql.Append(" where ")

            '2009/10/08
            sb_sql.Append(" FarPtnNum = " & SqlHelper.GetSqlCharForString(s_FarPtnNum) & " AND ")
            ' Either zone code may match the departure region, so a single fetch holds rows for
            ' both; the parentheses stop the OR from binding with the surrounding ANDs.
            sb_sql.Append(" (DptRgnCod = " & SqlHelper.GetSqlCharForString(s_ZneAllPfcCod) & " OR ")
            sb_sql.Append("  DptRgnCod = " & SqlHelper.GetSqlCharForString(s_ZneZn2Cod) & ") AND ")
            '2009/10/08

            sb_sql.Append(" RcdAplSttYmd <= " & SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) & " AND")
            sb_sql.Append(" RcdAplTmtYmd >= " & SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) & " AND")
            ' Rows with SysDelFlg '1' never reach the table, which is why SqlSelect_read does not
            ' test the flag again.
            sb_sql.Append(" SysDelFlg <> '1'")

            sql_text = sb_sql.ToString

            sb_sql.Length = 0

            '
            returncd = dbc.SqlSelect(sql_text, dt_T030CliYpkFareMst9)

            ' returncd is the helper's result code; a negative value skips the sort and is passed
            ' straight back to the caller.
            If returncd >= 0 Then

                ' Each sort column must be in the select list; a missing one makes setting Sort
                ' throw, and the Catch then returns -1.
                dt_T030CliYpkFareMst9.DefaultView.Sort = "FarPtnNum,PdtCod,YpkSizDiv,DptRgnCod,ArvRgnCod,AvlJisCod,RcdAplSttYmd"

            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0802")
            returncd = -1
            GoTo Catch_Renamed
        Finally

        End Try

Catch_Renamed:

        Return returncd
    End Function

    Public Function SqlSelect_read() As Integer

        Dim returncd As Integer = 0

        Dim filter As New System.Text.StringBuilder

        Dim str_filter As String

        '
        Try

            '
            If dt_T030CliYpkFareMst9 Is Nothing Then

                returncd = -1
                GoTo Catch_Renamed

            End If

            '
            If dt_T030CliYpkFareMst9.Rows.Count = 0 Then

                ' An empty table returns -1 before any filter runs, whether SqlSelect found
                ' nothing or was never called.
                returncd = -1
                GoTo Catch_Renamed

            End If

            '
            'フィルタ文字列の作成
            filter.Length = 0
            ' Every key is tested for equality, so a value left over from an earlier read is
            ' matched exactly as it stands.
            filter.Append(" FarPtnNum = " & DbHelper.GetFilterCharForString(s_FarPtnNum) & " AND ")
            filter.Append(" PdtCod = " & DbHelper.GetFilterCharForString(s_PdtCod) & " AND ")
            filter.Append(" YpkSizDiv = " & DbHelper.GetFilterCharForString(s_YpkSizDiv) & " AND ")
            filter.Append(" DptRgnCod = " & DbHelper.GetFilterCharForString(s_DptRgnCod) & " AND ")
            filter.Append(" ArvRgnCod = " & DbHelper.GetFilterCharForString(s_ArvRgnCod) & " AND ")
            filter.Append(" AvlJisCod = " & DbHelper.GetFilterCharForString(s_AvlJisCod) & " AND ")
            filter.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")
            filter.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))
            str_filter = filter.ToString

            filter.Length = 0

            '
            rows_T030CliYpkFareMst9 = dt_T030CliYpkFareMst9.Select(str_filter)

            '
            returncd = rows_cut(1)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0803")
            returncd = -1
            GoTo Catch_Renamed
        Finally

        End Try

Catch_Renamed:

        Return returncd
    End Function

    ''' <summary>
    ''' i_Rows_pot is a row position, and SqlSelect_read always passes 1. The count check rejects
    ''' positions past the end, so zero matches gives 0 &lt; 1 and returns -1 with every field
    ''' unchanged.
    ''' </summary>
    Private Function rows_cut(ByVal i_Rows_pot As Integer) As Integer

        Dim returncd As Integer = 0
        Dim i_rows_num As Integer = 0

        '
        Try

            i_rows_num = rows_T030CliYpkFareMst9.Count

            If i_rows_num < i_Rows_pot Then

                returncd = -1
                GoTo Catch_Renamed

            End If

            ' Cell indexes 0 to 8 follow the column order of the select list in SqlSelect; adding
            ' or reordering columns there means renumbering these.
            s_FarPtnNum = dbc.rows_Cut_String(rows_T030CliYpkFareMst9, i_Rows_pot, 0)

            s_PdtCod = dbc.rows_Cut_String(rows_T030CliYpkFareMst9, i_Rows_pot, 1)

            s_YpkSizDiv = dbc.rows_Cut_String(rows_T030CliYpkFareMst9, i_Rows_pot, 2)

            s_DptRgnCod = dbc.rows_Cut_String(rows_T030CliYpkFareMst9, i_Rows_pot, 3)

            s_ArvRgnCod = dbc.rows_Cut_String(rows_T030CliYpkFareMst9, i_Rows_pot, 4)

            s_AvlJisCod = dbc.rows_Cut_String(rows_T030CliYpkFareMst9, i_Rows_pot, 5)

            s_RcdAplSttYmd = dbc.rows_Cut_String(rows_T030CliYpkFareMst9, i_Rows_pot, 6)

            s_RcdAplTmtYmd = dbc.rows_Cut_String(rows_T030CliYpkFareMst9, i_Rows_pot, 7)

            i_YpkFar = dbc.rows_Cut_Integer(rows_T030CliYpkFareMst9, i_Rows_pot, 8)


            returncd = 0

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0804")
            returncd = -1
            GoTo Catch_Renamed
        Finally

        End Try

Catch_Renamed:

        Return returncd
    End Function

End Class
