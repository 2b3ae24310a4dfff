''' <summary>
''' Frm420107M30P01V01_1（かんたん ゆうパック）のサービス。テンプレートの読み書きは SvcYupackBase が画面の欄に合わせて行う。
''' </summary>
Public Class Svc420107M30P01V01_1
    Inherits SvcYupackBase

    Public Sub New(ByVal argForm As Frm420107M30P01V01_1)
        MyBase.New(argForm, YUPACK_KANYI)
    End Sub

End Class
