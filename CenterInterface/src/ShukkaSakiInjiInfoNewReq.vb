' Stand-in: the center server is not rebuilt; this request reads its response from the medium, a folder
' (file format at the top of CenterRequest.vb).
''' <summary>出荷先/貨物仕分情報取得 (Tr07). FrmUSB only creates it.</summary>
Public Class ShukkaSakiInjiInfoNewReq
    Inherits CenterRequest
End Class
