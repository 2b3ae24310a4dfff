''' <summary>ソフトウエア種別、会員拡張取得 (Trm1). FrmUSB only creates it.</summary>
Public Class SoftMemberReq
    Inherits CenterRequest
End Class
