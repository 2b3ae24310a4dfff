''' <summary>出荷先/貨物仕分情報取得 (Tr07). FrmUSB only creates it.</summary>
Public Class ShukkaSakiInjiInfoNewReq
    Inherits CenterRequest
End Class
