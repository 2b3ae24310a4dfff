''' <summary>出荷先/貨物仕分単位取得 (Tr06). FrmUSB only creates it.</summary>
Public Class ShukkaSakiInjiSWInfoNewReq
    Inherits CenterRequest
End Class
