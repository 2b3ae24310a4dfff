''' <summary>操作者マスタ（T070UsrLinMst）のこの入力画面での呼び名</summary>
Public Class EntT070UsrLinMst
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070UsrLinMst
End Class
