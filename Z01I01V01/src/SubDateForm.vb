' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

''' <summary>日付を選ぶダイアログ。OK で閉じたとき SelectDate が選んだ日付。</summary>
Public Class SubDateForm
    Inherits Form

    Public Property SelectDate As String = String.Empty

End Class
