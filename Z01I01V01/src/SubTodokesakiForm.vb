' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

''' <summary>お届け先を発送履歴から選ぶダイアログ。OK なら RirekiData が選んだ行。</summary>
Public Class SubTodokesakiForm
    Inherits Form

    Public Property RirekiData As Entity.T070DpcPlnTrxHer.HeadRow

End Class
