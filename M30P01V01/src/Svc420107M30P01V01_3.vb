''' <summary>
''' Frm420107M30P01V01_3（詳細 ゆうパック）のサービス。テンプレートの読み書きは SvcYupackBase が画面の欄に合わせて行う。
''' </summary>
Public Class Svc420107M30P01V01_3
    Inherits SvcYupackBase

    Public Sub New(ByVal argForm As Frm420107M30P01V01_3)
        MyBase.New(argForm, YUPACK_SYOSEI)
    End Sub

End Class
