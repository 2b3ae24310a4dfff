' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

''' <summary>電話帳検索。TELCDCALL は見つかれば 0 を返し、結果を argOut に入れる。</summary>
Public Class TelCodeUtility

    Public Structure IN_REC_TYPE_AXS_STR
        Public Telno, Tel_Eda As String
    End Structure

    Public Structure OUT_REC_TYPE_AXS_STR
        Public Post_No, Name_Kj, Adrs1_Kj, Adrs2_Kj As String
    End Structure

    Public Shared Function TELCDCALL(ByRef argIn As IN_REC_TYPE_AXS_STR, ByRef argOut As OUT_REC_TYPE_AXS_STR) As Integer
        Return -1
    End Function

End Class
