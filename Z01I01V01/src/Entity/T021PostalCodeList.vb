' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、検索そのものは issue 15 で書く。
Namespace Entity

    ''' <summary>郵便番号簿 T021PostalCodeList</summary>
    Public Class T021PostalCodeList

        ''' <summary>郵便番号 1 件の値</summary>
        Public Structure PostalRow
            Public PslNum, AllPfcNme, D20CtyDivWadTwnVlgNme, LclAdrNme, D62AzaChoumeNme, LrgLotCliNme, LrgLotCliSglBytKanNme As String
            Public Kokyaku_adr1, Kokyaku_adr2, Kokyaku_adr3 As String
        End Structure

        ''' <summary>郵便番号 argZip の行（issue 15 まで空）</summary>
        Public Shared Function SelectDataFromPostalCode(ByVal argZip As String) As DataTable
            Return New DataTable()
        End Function

    End Class

End Namespace
