''' <summary>
''' ファイル入力・出力画面 (file import "1" / export "2" of data type argDataKbn for the screen argFormID).
''' Only the declaration 006 opens: issue 8 writes the screen. Until then it shows an empty window.
''' </summary>
Public Class Frm420107Z01T01V02_F01
    Inherits Form

    Public Sub New(ByVal argMode As String, ByVal argDataKbn As String, ByVal argFormID As String)
        Me.Text = "ファイル入出力 (issue 8)"
    End Sub

End Class
