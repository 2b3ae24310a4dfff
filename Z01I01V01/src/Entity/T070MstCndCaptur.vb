Imports Priralor.Connection

Namespace Entity
    ''' <summary>
    ''' 抽出条件項目情報: the up to three count/weight limits (seq_no 1-3) of an import filter, each
    ''' with what happens to a shipment over it (imp_exception_sbt) and the error file.
    ''' </summary>
    Public NotInheritable Class T070MstCndCaptur
        Private Const TABLE As String = "T070MstCndCaptur"

        Public Shared Function GetMstCndCapturData(ByVal filterNm As String) As DataTable
            Return FilterTable.SelectFilter(TABLE, filterNm, " ORDER BY seq_no")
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
