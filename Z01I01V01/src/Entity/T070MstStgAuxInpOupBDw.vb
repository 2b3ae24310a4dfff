Namespace Entity
    ''' <summary>
    ''' 取込／出力フォーマット付帯情報: the parts of a field read from several columns (renban 1, 2, ...),
    ''' each a column number or a fixed text with an optional byte range.
    ''' </summary>
    Public NotInheritable Class T070MstStgAuxInpOupBDw
        Inherits FilterDetail(Of T070MstStgAuxInpOupBDw)

        Public Shared Function GetDataByFilter(ByVal filterNm As String, ByVal ioKbn As String) As DataTable
            Return FilterTable.SelectFilter(TABLE, filterNm, " ORDER BY field_nm, renban", "io_kbn", ioKbn)
        End Function
    End Class
End Namespace
