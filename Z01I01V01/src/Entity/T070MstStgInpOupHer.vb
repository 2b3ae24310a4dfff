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
        ''' The item rows of the detailed editor's grid for a filter (name and filter type given as SQL
        ''' text literals). Not written yet: it needs the field list of each filter type, which the
        ''' detailed editor's issue brings.
        ''' </summary>
        Public Shared Function GetMstStgInpOupDetailSet(ByVal dataNm As String, ByVal filterSbt As String, ByVal ioKbn As String) As DataTable
            Throw New NotImplementedException("T070MstStgInpOupHer.GetMstStgInpOupDetailSet")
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
