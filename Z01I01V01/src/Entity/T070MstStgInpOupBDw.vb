Imports Priralor.Connection

Namespace Entity
    ''' <summary>
    ''' 取込／出力フォーマット明細情報: one row per field of a filter (item position or fixed value and,
    ''' for the detailed editor, length, format and checks).
    ''' </summary>
    Public NotInheritable Class T070MstStgInpOupBDw
        Inherits FilterDetail(Of T070MstStgInpOupBDw)

        Public Shared Function GetDataByFilter(ByVal filterNm As String, ByVal ioKbn As String) As DataTable
            Return FilterTable.SelectFilter(TABLE, filterNm, "", "io_kbn", ioKbn)
        End Function

        ''' <summary>Replaces the rows of the filter <paramref name="filterNm"/> and direction <paramref name="ioKbn"/> by those of <paramref name="dt"/>.</summary>
        Public Overloads Shared Sub UpdateData(ByVal da As DataAccess, ByVal dt As DataTable, ByVal ioKbn As String, ByVal filterNm As String)
            FilterTable.Execute(da, "DELETE FROM " & TABLE & " WHERE " & FilterTable.UserScope & " AND filter_nm = :filter_nm AND io_kbn = :io_kbn",
                                "filter_nm", filterNm, "io_kbn", ioKbn)
            FilterTable.Insert(da, TABLE, dt, "filter_nm", filterNm, "io_kbn", ioKbn)
        End Sub
    End Class
End Namespace
