''' <summary>顧客マスタ登録画面（M11）を開く種別。JigyoshaSentaku（1）は入力画面からの登録。</summary>
Public Enum Enm11P0101
    ''' <summary>
    ''' This is the argMode value that the M11 constructor documents as input-screen registration.
    ''' </summary>
    JigyoshaSentaku = 1
End Enum
