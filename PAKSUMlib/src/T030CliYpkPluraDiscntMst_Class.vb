' Loads plural-discount rows from T030CliYpkPluraDiscntMst and copies one matching row, including
' its ten tiers, into public fields and arrays. SqlSelect fetches every undeleted row whose date
' window covers the given dates, regardless of fare pattern or product, so a single fetch can
' serve several reads. SqlSelect_read filters that cached table by s_FarPtnNum, s_PdtCod and the
' dates. rows_cut then copies the first match into the fields. A successful read overwrites the
' key and date fields with the row's values, and those values become the filter for any later read
' unless the caller resets them.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class T030CliYpkPluraDiscntMst_Class

    Private dbc As DbClass

    Private dt_T030CliYpkPluraDiscntMst As DataTable

    Private rows_T030CliYpkPluraDiscntMst() As DataRow

    Public i_Select_sw As Integer = -1

    Public s_FarPtnNum As String = Nothing

    Public s_PdtCod As String = Nothing

    Public s_RcdAplSttYmd As String = Nothing

    Public s_RcdAplTmtYmd As String = Nothing

    ''' <summary>
    ''' These are ten-element arrays, indexes 0 to 9, holding tiers 1 to 10. i_LwrLmtDscAplICt(n-1)
    ''' comes from LwrLmtDscAplICt n and i_ICtDscMAt(n-1) from ICtDscMAt n. They are not cleared
    ''' when a read finds nothing, so they may still hold an earlier row's values.
    ''' </summary>
    Public i_LwrLmtDscAplICt(9) As Integer

    Public i_ICtDscMAt(9) As Integer

    Public Sub New(ByRef cl_P_dbc As DbClass)
        Try

            '初期処理
            dbc = cl_P_dbc

            '
            dt_T030CliYpkPluraDiscntMst = New DataTable

            '
            i_Select_sw = -1

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0900")
        End Try
    End Sub

    ''' <summary>
    ''' Always returns 0, even after an exception; once the table is Nothing, SqlSelect_read returns
    ''' -1.
    ''' </summary>
    Public Function close() As Integer

        Try

            If dt_T030CliYpkPluraDiscntMst IsNot Nothing Then
                dt_T030CliYpkPluraDiscntMst.Clear()
                dt_T030CliYpkPluraDiscntMst.Dispose()
                dt_T030CliYpkPluraDiscntMst = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0901")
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
            sb_sql.Append(" RcdAplSttYmd ,")
            sb_sql.Append(" RcdAplTmtYmd ,")
            sb_sql.Append(" LwrLmtDscAplICt1 ,")
            sb_sql.Append(" ICtDscMAt1 ,")
            sb_sql.Append(" LwrLmtDscAplICt2 ,")
            sb_sql.Append(" ICtDscMAt2 ,")
            sb_sql.Append(" LwrLmtDscAplICt3 ,")
            sb_sql.Append(" ICtDscMAt3 ,")
            sb_sql.Append(" LwrLmtDscAplICt4 ,")
            sb_sql.Append(" ICtDscMAt4 ,")
            sb_sql.Append(" LwrLmtDscAplICt5 ,")
            sb_sql.Append(" ICtDscMAt5 ,")
            sb_sql.Append(" LwrLmtDscAplICt6 ,")
            sb_sql.Append(" ICtDscMAt6 ,")
            sb_sql.Append(" LwrLmtDscAplICt7 ,")
            sb_sql.Append(" ICtDscMAt7 ,")
            sb_sql.Append(" LwrLmtDscAplICt8 ,")
            sb_sql.Append(" ICtDscMAt8 ,")
            sb_sql.Append(" LwrLmtDscAplICt9 ,")
            sb_sql.Append(" ICtDscMAt9 ,")
            sb_sql.Append(" LwrLmtDscAplICt10 ,")
            sb_sql.Append(" ICtDscMAt10 ")
            sb_sql.Append(" from ")
            sb_sql.Append(" T030CliYpkPluraDiscntMst ")
            sb_sql.Append(" where ")
            ' Only the date window and the delete flag limit this query; the fare pattern and
            ' product are applied later, in memory, by SqlSelect_read.
            sb_sql.Append(" RcdAplSttYmd <= " & SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) & " AND")
            sb_sql.Append(" RcdAplTmtYmd >= " & SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) & " AND")
            sb_sql.Append(" SysDelFlg <> '1'")

            sql_text = sb_sql.ToString

            sb_sql.Length = 0

            '
            returncd = dbc.SqlSelect(sql_text, dt_T030CliYpkPluraDiscntMst)

            ' A negative result code from the helper skips the sort and is returned as is.
            If returncd >= 0 Then

                ' The sort columns must all be selected above, otherwise setting Sort throws and
                ' the method returns -1.
                dt_T030CliYpkPluraDiscntMst.DefaultView.Sort = "FarPtnNum,PdtCod,RcdAplSttYmd"

            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0902")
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
            If dt_T030CliYpkPluraDiscntMst Is Nothing Then

                ' Nothing here means close has already run.
                returncd = -1
                GoTo Catch_Renamed

            End If

            '
            If dt_T030CliYpkPluraDiscntMst.Rows.Count = 0 Then

                ' An empty table means SqlSelect found no row for the dates, or was not called;
                ' the read stops with -1.
                returncd = -1
                GoTo Catch_Renamed

            End If

            '
            'フィルタ文字列の作成
            filter.Length = 0
            filter.Append(" FarPtnNum = " & DbHelper.GetFilterCharForString(s_FarPtnNum) & " AND ")
            filter.Append(" PdtCod = " & DbHelper.GetFilterCharForString(s_PdtCod) & " AND ")
            ' For a row with start S and end E, the filter needs S <= s_RcdAplSttYmd and E >=
            ' s_RcdAplTmtYmd; with the same value D in both, this means S <= D <= E.
            filter.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")
            filter.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))
            str_filter = filter.ToString

            ' The finished filter goes to DataTable.Select, and rows_cut(1) then copies the first
            ' match; if there is no match the fields and tier arrays keep their previous contents.
            filter.Length = 0

            '
            rows_T030CliYpkPluraDiscntMst = dt_T030CliYpkPluraDiscntMst.Select(str_filter)

            '
            returncd = rows_cut(1)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0903")
            returncd = -1
            GoTo Catch_Renamed
        Finally

        End Try

Catch_Renamed:

        Return returncd
    End Function

    Private Function rows_cut(ByVal i_Rows_pot As Integer) As Integer

        Dim returncd As Integer = 0
        Dim i_rows_num As Integer = 0

        '
        Try

            i_rows_num = rows_T030CliYpkPluraDiscntMst.Count

            ' With zero matched rows the count 0 is below position 1, so -1 is returned before any
            ' field is touched.
            If i_rows_num < i_Rows_pot Then

                returncd = -1
                GoTo Catch_Renamed

            End If

            ' Columns 0 to 3 are the keys and dates, in the same order as the select list in
            ' SqlSelect.
            s_FarPtnNum = dbc.rows_Cut_String(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 0)

            s_PdtCod = dbc.rows_Cut_String(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 1)

            s_RcdAplSttYmd = dbc.rows_Cut_String(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 2)

            s_RcdAplTmtYmd = dbc.rows_Cut_String(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 3)

            ' Tier pairs start at column 4: tier n's lower limit is column 2n+2 and its amount is
            ' column 2n+3. For example, tier 3 lands in index 2 from columns 8 and 9, and tier 10
            ' lands in index 9 from columns 22 and 23.
            i_LwrLmtDscAplICt(0) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 4)
            i_ICtDscMAt(0) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 5)

            i_LwrLmtDscAplICt(1) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 6)
            i_ICtDscMAt(1) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 7)

            i_LwrLmtDscAplICt(2) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 8)
            i_ICtDscMAt(2) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 9)

            i_LwrLmtDscAplICt(3) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 10)
            i_ICtDscMAt(3) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 11)

            i_LwrLmtDscAplICt(4) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 12)
            i_ICtDscMAt(4) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 13)

            i_LwrLmtDscAplICt(5) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 14)
            i_ICtDscMAt(5) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 15)


            i_LwrLmtDscAplICt(6) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 16)
            i_ICtDscMAt(6) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 17)

            i_LwrLmtDscAplICt(7) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 18)
            i_ICtDscMAt(7) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 19)

            i_LwrLmtDscAplICt(8) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 20)
            i_ICtDscMAt(8) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 21)

            i_LwrLmtDscAplICt(9) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 22)
            i_ICtDscMAt(9) = dbc.rows_Cut_Integer(rows_T030CliYpkPluraDiscntMst, i_Rows_pot, 23)

            returncd = 0

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0904")
            returncd = -1
            GoTo Catch_Renamed
        Finally

        End Try

Catch_Renamed:

        Return returncd
    End Function

End Class
