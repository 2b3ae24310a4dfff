' Stand-in: the center server is not rebuilt; this request reads its response from the medium, a folder
' (file format at the top of CenterRequest.vb).
''' <summary>出荷先/貨物仕分単位取得 (Tr06). FrmUSB only creates it.</summary>
Public Class ShukkaSakiInjiSWInfoNewReq
    Inherits CenterRequest
End Class
