Imports Priralor.Connection

Namespace Entity
    ''' <summary>
    ''' 取込／出力フォーマット情報: the header of an import ("1") or export ("2") filter of the logged-in
    ''' user, one row per filter name (data_nm).
    ''' </summary>
    Public NotInheritable Class T070MstStgInpOupHer
        Private Const TABLE As String = "T070MstStgInpOupHer"

        ''' <summary>
        ''' The filters of one direction in display order, with filter_sbt_nm the name of their filter
        ''' type (data_ptn in the code master category フィルタ種別).
        ''' </summary>
        Public Shared Function GetMstStgInpOupHerData(ByVal ioKbn As String) As DataTable
            Return FilterTable.Fill("SELECT h.*, (SELECT c.code_nm FROM T070CodMst c WHERE RTRIM(c.syscode1) = 'フィルタ種別' AND c.code_no = h.data_ptn) AS filter_sbt_nm" &
                                    " FROM " & TABLE & " h WHERE " & FilterTable.UserScope & " AND io_kbn = :io_kbn ORDER BY display_seq, data_nm",
                                    "io_kbn", ioKbn)
        End Function

        ''' <summary>The header of the filter named <paramref name="dataNm"/> (no row when there is none).</summary>
        Public Shared Function GetMstStgInpOupHerDataByKey(ByVal dataNm As String) As DataTable
            Return FilterTable.Fill("SELECT * FROM " & TABLE & " WHERE " & FilterTable.UserScope & " AND data_nm = :data_nm", "data_nm", dataNm)
        End Function

        ''' <summary>The highest display_seq of the user's filters, 0 when there is none.</summary>
        Public Shared Function GetMaxDisplaySeq() As Integer
            Return DBHelper.GetInt(FilterTable.Fill("SELECT MAX(display_seq) FROM " & TABLE & " WHERE " & FilterTable.UserScope).Rows(0)(0))
        End Function

        ''' <summary>
        ''' The rows of the detailed editor's grid: every field of the filter type <paramref name="filterSbt"/>
        ''' (data_ptn) and direction in T070MstStgInpOupItm's order, with what the filter <paramref name="dataNm"/>
        ''' saved for it in T070MstStgInpOupBDw (empty for a new filter), and the editor's working columns
        ''' auxinfo, set_value, set_value_val (text) and chk_sel (0). The name and type come as the SQL
        ''' text literals the editor builds ('..' or N'..').
        ''' </summary>
        Public Shared Function GetMstStgInpOupDetailSet(ByVal dataNm As String, ByVal filterSbt As String, ByVal ioKbn As String) As DataTable
            Dim dt As DataTable = FilterTable.Fill("SELECT i.order_no, i.field_nm, i.field_janm, b.hd_kbn, b.item_pos, b.item_len, b.format_kbn, b.header_break," &
                " b.check_not_null, b.check_repeat, b.trim_kbn, b.item_fix FROM T070MstStgInpOupItm i LEFT JOIN T070MstStgInpOupBDw b" &
                " ON b.field_nm = i.field_nm AND b.io_kbn = i.io_kbn AND b.filter_nm = :filter_nm AND " & FilterTable.UserScope &
                " WHERE i.io_kbn = :io_kbn AND i.data_ptn = :data_ptn ORDER BY i.order_no",
                "filter_nm", Unquote(dataNm), "io_kbn", ioKbn, "data_ptn", Unquote(filterSbt))
            For Each name As String In {"auxinfo", "set_value", "set_value_val"}
                dt.Columns.Add(name, GetType(String))
            Next
            dt.Columns.Add("chk_sel", GetType(Integer)).DefaultValue = 0
            For Each row As DataRow In dt.Rows
                row("chk_sel") = 0
            Next
            Return dt
        End Function

        ''' <summary>The text of an SQL text literal ('..' or N'..', quotes doubled).</summary>
        Private Shared Function Unquote(ByVal literal As String) As String
            Dim text As String = literal.Trim()
            If text.StartsWith("N'") Then text = text.Substring(1)
            If text.Length >= 2 AndAlso text.StartsWith("'") AndAlso text.EndsWith("'") Then text = text.Substring(1, text.Length - 2)
            Return text.Replace("''", "'")
        End Function

        ''' <summary>Replaces the headers named in <paramref name="dt"/> by its rows.</summary>
        Public Shared Sub UpdateData(ByVal da As DataAccess, ByVal dt As DataTable)
            For Each row As DataRow In dt.Rows
                If row.RowState <> DataRowState.Deleted Then DeleteData(da, DBHelper.GetString(row("data_nm")))
            Next
            FilterTable.Insert(da, TABLE, dt)
        End Sub

        Public Shared Sub DeleteData(ByVal da As DataAccess, ByVal dataNm As String)
            FilterTable.Execute(da, "DELETE FROM " & TABLE & " WHERE " & FilterTable.UserScope & " AND data_nm = :data_nm", "data_nm", dataNm)
        End Sub
    End Class
End Namespace
