''' <summary>
''' Screen logic for the printer settings form (as Fnc420107M06P01V01 is for the print label
''' settings form); the service is handed it when loading the grid.
''' </summary>
Public Class Fnc420107M07P01V01

    '参照用画面
    Private frm As Frm420107M07P01V01

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal argfrm As Frm420107M07P01V01)

        Me.frm = argfrm

    End Sub

End Class
