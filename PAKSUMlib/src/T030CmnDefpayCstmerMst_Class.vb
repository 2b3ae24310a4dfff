' Loads customer rows from T030CmnDefpayCstmerMst for a date window and copies one row, chosen by
' s_EntCod and s_BEsCod, into public string fields. SqlSelect fetches all undeleted rows valid for
' the dates into a private DataTable and sorts its default view. SqlSelect_read filters that table
' in memory, and rows_cut copies the first match's eleven columns into the fields. The key and
' date fields are inputs to the filter and are replaced by the row's values after a successful
' read.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class T030CmnDefpayCstmerMst_Class

    Private dbc As DbClass

    Private dt_T030CmnDefpayCstmerMst As DataTable

    Private rows_T030CmnDefpayCstmerMst() As DataRow

    Public i_Select_sw As Integer = -1

    ''' <summary>
    ''' s_EntCod and s_BEsCod are matched only by SqlSelect_read; SqlSelect does not use them.
    ''' </summary>
    Public s_EntCod As String = Nothing

    Public s_BEsCod As String = Nothing

    ''' <summary>
    ''' The date pair sets the validity window: a row passes when its start is at or before
    ''' s_RcdAplSttYmd and its end is at or after s_RcdAplTmtYmd.
    ''' </summary>
    Public s_RcdAplSttYmd As String = Nothing

    Public s_RcdAplTmtYmd As String = Nothing

    ''' <summary>
    ''' The flag and division fields are outputs only; rows_cut fills them from columns 4 to 10 as
    ''' strings, and nothing in this class reads them.
    ''' </summary>
    Public s_UnclltBEsTrdHltFlg As String = Nothing

    Public s_CdtExsBEsTrdHltFlg As String = Nothing

    Public s_DPyDisAgrFlg As String = Nothing

    Public s_PodCrcUtlFlg As String = Nothing

    Public s_PodCrcCndDiv As String = Nothing

    Public s_PodCrcCotDiv As String = Nothing

    Public s_PodMnyTrfMtdDiv As String = Nothing

    Public Sub New(ByRef cl_P_dbc As DbClass)
        ' Starts with an empty table, so SqlSelect_read returns -1 until SqlSelect has loaded
        ' rows.
        Try

            '初期処理
            dbc = cl_P_dbc

            '
            dt_T030CmnDefpayCstmerMst = New DataTable

            '
            i_Select_sw = -1

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1000")
        End Try
    End Sub

    ''' <summary>
    ''' Always returns 0; once the table is released, SqlSelect_read stops at its Nothing check with
    ''' -1.
    ''' </summary>
    Public Function close() As Integer

        Try

            If dt_T030CmnDefpayCstmerMst IsNot Nothing Then
                dt_T030CmnDefpayCstmerMst.Clear()
                dt_T030CmnDefpayCstmerMst.Dispose()
                dt_T030CmnDefpayCstmerMst = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1001")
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
            sb_sql.Append(" EntCod ,")
            sb_sql.Append(" BEsCod ,")
            sb_sql.Append(" RcdAplSttYmd ,")
            sb_sql.Append(" RcdAplTmtYmd ,")
            sb_sql.Append(" UnclltBEsTrdHltFlg ,")
            sb_sql.Append(" CdtExsBEsTrdHltFlg ,")
            sb_sql.Append(" DPyDisAgrFlg ,")
            sb_sql.Append(" PodCrcUtlFlg ,")
            sb_sql.Append(" PodCrcCndDiv ,")
            sb_sql.Append(" PodCrcCotDiv ,")
            sb_sql.Append(" PodMnyTrfMtdDiv ")
            sb_sql.Append(" from ")
            sb_sql.Append(" T030CmnDefpayCstmerMst ")
            sb_sql.Append(" where ")
            ' Only the dates and the delete flag narrow this query, so one fetch can serve reads
            ' for many EntCod and BEsCod pairs.
            sb_sql.Append(" RcdAplSttYmd <= " & SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) & " AND")
            sb_sql.Append(" RcdAplTmtYmd >= " & SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) & " AND")
            sb_sql.Append(" SysDelFlg <> '1'")

            sql_text = sb_sql.ToString

            sb_sql.Length = 0

            '
            returncd = dbc.SqlSelect(sql_text, dt_T030CmnDefpayCstmerMst)

            ' A negative helper result skips the sort and is returned unchanged.
            If returncd >= 0 Then

                ' Every sort column must appear in the select list; otherwise setting Sort throws
                ' and the Catch returns -1.
                dt_T030CmnDefpayCstmerMst.DefaultView.Sort = "EntCod,BEsCod,RcdAplSttYmd"

            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1003")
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
            If dt_T030CmnDefpayCstmerMst Is Nothing Then

                returncd = -1
                GoTo Catch_Renamed

            End If

            '
            If dt_T030CmnDefpayCstmerMst.Rows.Count = 0 Then

                returncd = -1
                GoTo Catch_Renamed

            End If

            '
            'フィルタ文字列の作成
            filter.Length = 0
            ' Both keys and both dates must be set before each read, because an earlier read has
            ' replaced them with that row's values.
            filter.Append(" EntCod = " & DbHelper.GetFilterCharForString(s_EntCod) & " AND ")
            filter.Append(" BEsCod = " & DbHelper.GetFilterCharForString(s_BEsCod) & " AND ")
            filter.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")
            filter.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))
            str_filter = filter.ToString

            ' The filter is applied with DataTable.Select, and rows_cut(1) then copies the first
            ' match; with no match the fields keep their previous values.
            filter.Length = 0

            '
            rows_T030CmnDefpayCstmerMst = dt_T030CmnDefpayCstmerMst.Select(str_filter)

            '
            returncd = rows_cut(1)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1004")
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

            i_rows_num = rows_T030CmnDefpayCstmerMst.Count

            ' With zero matched rows the count 0 is below position 1, so -1 is returned before any
            ' field changes.
            If i_rows_num < i_Rows_pot Then

                returncd = -1
                GoTo Catch_Renamed

            End If

            ' Column indexes 0 to 10 match the select list order in SqlSelect; changing that list
            ' means renumbering these reads.
            s_EntCod = dbc.rows_Cut_String(rows_T030CmnDefpayCstmerMst, i_Rows_pot, 0)

            s_BEsCod = dbc.rows_Cut_String(rows_T030CmnDefpayCstmerMst, i_Rows_pot, 1)

            s_RcdAplSttYmd = dbc.rows_Cut_String(rows_T030CmnDefpayCstmerMst, i_Rows_pot, 2)

            s_RcdAplTmtYmd = dbc.rows_Cut_String(rows_T030CmnDefpayCstmerMst, i_Rows_pot, 3)

            s_UnclltBEsTrdHltFlg = dbc.rows_Cut_String(rows_T030CmnDefpayCstmerMst, i_Rows_pot, 4)

            s_CdtExsBEsTrdHltFlg = dbc.rows_Cut_String(rows_T030CmnDefpayCstmerMst, i_Rows_pot, 5)

            s_DPyDisAgrFlg = dbc.rows_Cut_String(rows_T030CmnDefpayCstmerMst, i_Rows_pot, 6)

            s_PodCrcUtlFlg = dbc.rows_Cut_String(rows_T030CmnDefpayCstmerMst, i_Rows_pot, 7)

            s_PodCrcCndDiv = dbc.rows_Cut_String(rows_T030CmnDefpayCstmerMst, i_Rows_pot, 8)

            s_PodCrcCotDiv = dbc.rows_Cut_String(rows_T030CmnDefpayCstmerMst, i_Rows_pot, 9)

            s_PodMnyTrfMtdDiv = dbc.rows_Cut_String(rows_T030CmnDefpayCstmerMst, i_Rows_pot, 10)


            returncd = 0

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1005")
            returncd = -1
            GoTo Catch_Renamed
        Finally

        End Try

Catch_Renamed:

        Return returncd
    End Function

End Class
