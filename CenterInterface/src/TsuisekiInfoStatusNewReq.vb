' Stand-in: the center server is not rebuilt; this request reads its response from the medium, a folder
' (file format at the top of CenterRequest.vb).
''' <summary>
''' 追跡情報(ステータス)取得 (Tr01): one row per tracking number (TsuisekiNo, ShukkaStatusKbn "1"
''' shipped / "2" cancelled, JikoKbn, HikiukeSagyoYmd the date it was accepted).
''' </summary>
Public Class TsuisekiInfoStatusNewReq
    Inherits CenterRequest

    Public Function Request(ByVal version As String, ByVal statusTable As DataTable, ByRef nextNo As String, ByVal errData As Hashtable) As Boolean
        Return ReadResponse(statusTable, nextNo, errData)
    End Function

End Class
