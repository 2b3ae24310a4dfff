' Stand-in: the center server is not rebuilt; this request reads its response from the medium, a folder
' (file format at the top of CenterRequest.vb).
''' <summary>DEN事前印字ファイル取得 (TrG1). FrmUSB only creates it.</summary>
Public Class DENFDReq
    Inherits CenterRequest
End Class
