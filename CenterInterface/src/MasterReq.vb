' Stand-in: the center server is not rebuilt; this request reads its response from the medium, a folder
' (file format at the top of CenterRequest.vb).
''' <summary>共通／個別マスタダウンロード.</summary>
Public Class MasterReq
    Inherits CenterRequest

    ''' <summary>Downloads the masters of masterTable (Nothing: all); verTable gets the list the center sends.</summary>
    Public Function Request(ByVal masterTable As Object, ByVal verTable As DataTable, ByRef nextNo As String, ByVal errData As Hashtable) As Boolean
        Return ReadResponse(verTable, nextNo, errData)
    End Function

    ''' <summary>
    ''' Applies the downloaded masters. The medium of this stand-in carries no master data, so there
    ''' is nothing to apply.
    ''' </summary>
    Public Function Update(ByVal masterTable As DataTable, ByVal errData As Hashtable) As Boolean
        Return SetResult(errData, RETURN_CD_OK, String.Empty)
    End Function

End Class
