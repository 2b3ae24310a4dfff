' Stand-in: the center server is not rebuilt; this request reads its response from the medium, a folder
' (file format at the top of CenterRequest.vb).
''' <summary>PC判別コード新規取得 (R01A).</summary>
Public Class PCHanbetsuCDNewReq
    Inherits CenterRequest

    ''' <summary>Asks for a new PC discrimination code for haitatsuNinshikiNo; nextNo gets the center's next number.</summary>
    Public Function Request(ByVal haitatsuNinshikiNo As String, ByRef nextNo As String, ByVal errData As Hashtable) As Boolean
        Return ReadResponse(Nothing, nextNo, errData)
    End Function

End Class
