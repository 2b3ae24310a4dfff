''' <summary>
''' Frm420107M30P01V01_5（出荷先発行 ゆうパック）のサービス。テンプレートの読み書きは SvcYupackBase が画面の欄に合わせて行う。
''' </summary>
Public Class Svc420107M30P01V01_5
    Inherits SvcYupackBase

    Public Sub New(ByVal argForm As Frm420107M30P01V01_5)
        MyBase.New(argForm, YUPACK_SYUKASAKI_SYOSEI)
    End Sub

End Class
