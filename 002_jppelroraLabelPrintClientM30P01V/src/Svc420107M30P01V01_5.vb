''' <summary>
''' Frm420107M30P01V01_5 のサービス。ここは画面の宣言がコンパイルできるだけの宣言で、中身は issue 14 で書く
''' （Svc420107M30P01V01_4 と同じ形）。
''' </summary>
Public Class Svc420107M30P01V01_5
    Inherits ServiceBase

    Private m_form As Frm420107M30P01V01_5

    Public Sub New(ByVal argForm As Frm420107M30P01V01_5)
        m_form = argForm
    End Sub

End Class
