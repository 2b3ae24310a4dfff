' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、検索そのものは issue 15 で書く。
Namespace Entity

    ''' <summary>記事マスタ T070AtcMst</summary>
    Public Class T070AtcMst

        ''' <summary>記事 1 件の値</summary>
        Public Structure ProductRow
            Public kiji_nm As String
        End Structure

    End Class

End Namespace
