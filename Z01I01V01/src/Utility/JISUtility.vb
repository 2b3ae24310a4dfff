' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

Namespace Utility

    ''' <summary>郵便番号と住所（JIS）の変換</summary>
    Public Class JISUtility

        Public Shared Function ConvertZipToJis(ByVal argZip As String) As Entity.T021PostalCodeList.PostalRow
            Return New Entity.T021PostalCodeList.PostalRow()
        End Function

        Public Shared Function ConvertJisToZip(ByVal argAdr1 As String, ByVal argAdr2 As String, ByVal argAdr3 As String) As Entity.T021PostalCodeList.PostalRow
            Return New Entity.T021PostalCodeList.PostalRow()
        End Function

        ''' <summary>郵便番号 argZip の郵便局（局留め）</summary>
        Public Shared Function GetYubingyoJis(ByVal argZip As String) As Entity.T021Office.OfficeRow
            Return New Entity.T021Office.OfficeRow()
        End Function

    End Class

End Namespace
