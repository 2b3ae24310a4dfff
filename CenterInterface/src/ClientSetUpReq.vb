''' <summary>通常データダウンロード (MR01). FrmUSB only creates it.</summary>
Public Class ClientSetUpReq
    Inherits CenterRequest
End Class
