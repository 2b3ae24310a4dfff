' Stand-in: the center server is not rebuilt; this request reads its response from the medium, a folder
' (file format at the top of CenterRequest.vb).
''' <summary>ソフトウエア種別、会員拡張取得 (Trm1). FrmUSB only creates it.</summary>
Public Class SoftMemberReq
    Inherits CenterRequest
End Class
