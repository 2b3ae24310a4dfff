Imports Priralor.Connection

Namespace Entity
    ''' <summary>
    ''' コード変換情報: the code conversions of an import filter (customer code henkanmae_cd to the
    ''' client's code henkanato1_cd), per kind of code (exchange_code_sbt).
    ''' </summary>
    Public NotInheritable Class T070MstConvrnCod
        Private Const TABLE As String = "T070MstConvrnCod"

        ''' <summary>The rows of a filter; of one exchange_code_sbt unless <paramref name="exchangeCodeSbt"/> is empty.</summary>
        Public Shared Function GetMstConvrnCodData(ByVal filterNm As String, ByVal exchangeCodeSbt As String) As DataTable
            Return FilterTable.SelectFilter(TABLE, filterNm, "", "exchange_code_sbt", exchangeCodeSbt)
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
