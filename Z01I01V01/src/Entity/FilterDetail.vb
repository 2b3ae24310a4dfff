Imports Priralor.Connection

Namespace Entity
    ''' <summary>
    ''' The writes every detail table of a filter has (the table is named as its entity class): the
    ''' rows of a filter are replaced or deleted as a whole.
    ''' </summary>
    Public MustInherit Class FilterDetail(Of TEntity)
        Protected Shared ReadOnly TABLE As String = GetType(TEntity).Name

        ''' <summary>Replaces the rows of the filter <paramref name="filterNm"/> by those of <paramref name="dt"/>.</summary>
        Public Shared Sub UpdateData(ByVal da As DataAccess, ByVal dt As DataTable, ByVal filterNm As String)
            FilterTable.ReplaceFilter(da, TABLE, dt, filterNm)
        End Sub

        Public Shared Sub DeleteData(ByVal da As DataAccess, ByVal filterNm As String)
            FilterTable.DeleteFilter(da, TABLE, filterNm)
        End Sub
    End Class
End Namespace
