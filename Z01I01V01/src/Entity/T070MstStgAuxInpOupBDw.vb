Imports Priralor.Connection

Namespace Entity
    ''' <summary>
    ''' 取込／出力フォーマット付帯情報: the parts of a field read from several columns (renban 1, 2, ...),
    ''' each a column number or a fixed text with an optional byte range.
    ''' </summary>
    Public NotInheritable Class T070MstStgAuxInpOupBDw
        Private Const TABLE As String = "T070MstStgAuxInpOupBDw"

        Public Shared Function GetDataByFilter(ByVal filterNm As String, ByVal ioKbn As String) As DataTable
            Return FilterTable.SelectFilter(TABLE, filterNm, " ORDER BY field_nm, renban", "io_kbn", ioKbn)
        End Function

        ''' <summary>Replaces the rows of the filter <paramref name="filterNm"/> by those of <paramref name="dt"/>.</summary>
        Public Shared Sub UpdateData(ByVal da As DataAccess, ByVal dt As DataTable, ByVal filterNm As String)
            FilterTable.ReplaceFilter(da, TABLE, dt, filterNm)
        End Sub

        Public Shared Sub DeleteData(ByVal da As DataAccess, ByVal filterNm As String)
            FilterTable.DeleteFilter(da, TABLE, filterNm)
        End Sub
    End Class
End Namespace
