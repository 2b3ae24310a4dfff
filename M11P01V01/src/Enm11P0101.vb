' 顧客マスタ登録画面（M11）を開く種別。この部品は 002 の入力テンプレートが開く画面の宣言だけで、
' 画面そのものは issue 15 で書く。
Public Enum Enm11P0101
    JigyoshaSentaku
End Enum
