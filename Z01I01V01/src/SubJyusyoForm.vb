' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

''' <summary>住所・郵便番号を探すダイアログ。OK なら JISData が選んだ住所。</summary>
Public Class SubJyusyoForm
    Inherits Form

    Public Enum SEARCH_TYPE
        JIS
        ADR_SEARCH
        PHONE_ADDR
        SEARCH_TYPE_SEIKYUSAKI
        TYPE_GOIRAISAKI
    End Enum

    Public Property JISData As Entity.T021PostalCodeList.PostalRow

    Public Sub New(ByVal argType As SEARCH_TYPE, ByVal argTel As String, ByVal argAdr1 As String, ByVal argAdr2 As String, ByVal argAdr3 As String)
    End Sub

End Class
