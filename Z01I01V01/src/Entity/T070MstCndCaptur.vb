Namespace Entity
    ''' <summary>
    ''' 抽出条件項目情報: the up to three count/weight limits (seq_no 1-3) of an import filter, each
    ''' with what happens to a shipment over it (imp_exception_sbt) and the error file.
    ''' </summary>
    Public NotInheritable Class T070MstCndCaptur
        Inherits FilterDetail(Of T070MstCndCaptur)

        Public Shared Function GetMstCndCapturData(ByVal filterNm As String) As DataTable
            Return FilterTable.SelectFilter(TABLE, filterNm, " ORDER BY seq_no")
        End Function
    End Class
End Namespace
