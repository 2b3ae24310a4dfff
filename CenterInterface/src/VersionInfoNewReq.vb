' Stand-in: the center server is not rebuilt; this request reads its response from the medium, a folder
' (file format at the top of CenterRequest.vb).
''' <summary>
''' バージョン情報取得 (VR01): one row per version (VersionInfoCategory, VersionKanriTekiyoTaishoID,
''' NewMasterUpdate, NewVersionClientNo).
''' </summary>
Public Class VersionInfoNewReq
    Inherits CenterRequest

    Public Function Request(ByVal versionTable As DataTable, ByVal requestData As Object, ByRef nextNo As String, ByVal errData As Hashtable) As Boolean
        Return ReadResponse(versionTable, nextNo, errData)
    End Function

End Class
