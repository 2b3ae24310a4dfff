Namespace Entity
    ''' <summary>
    ''' コード変換情報: the code conversions of an import filter (customer code henkanmae_cd to the
    ''' client's code henkanato1_cd), per kind of code (exchange_code_sbt).
    ''' </summary>
    Public NotInheritable Class T070MstConvrnCod
        Inherits FilterDetail(Of T070MstConvrnCod)

        ''' <summary>The rows of a filter; of one exchange_code_sbt unless <paramref name="exchangeCodeSbt"/> is empty.</summary>
        Public Shared Function GetMstConvrnCodData(ByVal filterNm As String, ByVal exchangeCodeSbt As String) As DataTable
            Return FilterTable.SelectFilter(TABLE, filterNm, "", "exchange_code_sbt", exchangeCodeSbt)
        End Function
    End Class
End Namespace
