' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

''' <summary>商品を選ぶダイアログ。OK なら選んだ商品を argRow に入れる。</summary>
Public Class SubPdtMstForm
    Inherits Form

    Public Function showSubDialog(ByRef argRow As Entity.T070PdtMst.ProductRow, Optional ByVal argName As String = "") As DialogResult
        Return DialogResult.Cancel
    End Function

End Class
