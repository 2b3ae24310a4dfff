' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

''' <summary>郵便局（局留め先）を探すダイアログ。OK なら argRow に選んだ郵便局を入れる。</summary>
Public Class SubYubingyoForm
    Inherits Form

    Public Shared Function ShowSearchDialog(ByVal argName As String, ByVal argSearch As Boolean, ByRef argRow As Entity.T021Office.OfficeRow) As DialogResult
        Return DialogResult.Cancel
    End Function

End Class
