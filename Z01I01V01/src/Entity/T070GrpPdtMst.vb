' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、検索そのものは issue 15 で書く。
Namespace Entity

    ''' <summary>セット商品マスタ T070GrpPdtMst</summary>
    Public Class T070GrpPdtMst

        ''' <summary>セット商品コード argCode の名称（issue 15 まで空 = 見つからない）</summary>
        Public Shared Function GetSetShohinNm(ByVal argCode As String) As String
            Return String.Empty
        End Function

        ''' <summary>セット商品コード argCode の商品明細（issue 15 まで空）</summary>
        Public Shared Function GetSetShohinData(ByVal argCode As String) As DataTable
            Return New DataTable()
        End Function

    End Class

End Namespace
