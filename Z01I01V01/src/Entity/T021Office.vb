' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、検索そのものは issue 15 で書く。
Namespace Entity

    ''' <summary>郵便局（店所）T021Office</summary>
    Public Class T021Office

        ''' <summary>郵便局 1 件の値</summary>
        Public Structure OfficeRow
            Public OBsPslNum, OBsNme, OBsAdr As String
        End Structure

        ''' <summary>会社コード・店所コードの郵便局（issue 15 まで空）</summary>
        Public Function GetT021OfficeData(ByVal argCopCd As String, ByVal argShopCd As String) As DataTable
            Return New DataTable()
        End Function

    End Class

End Namespace
