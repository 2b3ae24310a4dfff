' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

''' <summary>住所検索エンジン（郵便番号・JIS）の呼び出し口。ShrJIS_Init* が -1 なら起動エラー。</summary>
Public Class SearchJisBridge

    Public Shared Function ShrJIS_InitZip() As Integer
        Return 0
    End Function

    Public Shared Function ShrJIS_InitJis() As Integer
        Return 0
    End Function

    Public Shared Sub ShrJIS_FinZip()
    End Sub

    Public Shared Sub ShrJIS_FinJis()
    End Sub

    Public Shared Sub ShrJIS_EndZip()
    End Sub

    ''' <summary>電話番号・住所から郵便番号を探し argZip に入れる（見つからなければ空のまま）</summary>
    Public Shared Sub ShrJIS_GetZip(ByVal argTel As String, ByVal argAdr1 As String, ByVal argAdr2 As String, ByVal argAdr3 As String, ByRef argZip As String)
    End Sub

End Class
