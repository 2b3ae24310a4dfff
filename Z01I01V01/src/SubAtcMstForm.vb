' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

''' <summary>記事を選ぶダイアログ。OK なら選んだ記事を argRow に入れる。</summary>
Public Class SubAtcMstForm
    Inherits Form

    Public Function showSubDialog(ByRef argRow As Entity.T070AtcMst.ProductRow) As DialogResult
        Return DialogResult.Cancel
    End Function

End Class
