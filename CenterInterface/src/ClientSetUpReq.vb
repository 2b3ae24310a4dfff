' Stand-in: the center server is not rebuilt; this request reads its response from the medium, a folder
' (file format at the top of CenterRequest.vb).
''' <summary>通常データダウンロード (MR01). FrmUSB only creates it.</summary>
Public Class ClientSetUpReq
    Inherits CenterRequest
End Class
