''' <summary>DEN事前印字ファイル取得 (TrG1). FrmUSB only creates it.</summary>
Public Class DENFDReq
    Inherits CenterRequest
End Class
