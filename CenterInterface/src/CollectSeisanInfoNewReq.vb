' Stand-in: the center server is not rebuilt; this request reads its response from the medium, a folder
' (file format at the top of CenterRequest.vb).
''' <summary>
''' 回収精算内容詳細取得 (Tr05): one row per cash-on-delivery item (TsuisekiNo, NyukinStatus "1" when
''' the money came in, SokinSagyoYmd the remittance date, SokinAmn its fee, SokinKingaku the amount).
''' </summary>
Public Class CollectSeisanInfoNewReq
    Inherits CenterRequest

    Public Function Request(ByVal version As String, ByVal seisanTable As DataTable, ByRef nextNo As String, ByVal errData As Hashtable) As Boolean
        Return ReadResponse(seisanTable, nextNo, errData)
    End Function

End Class
