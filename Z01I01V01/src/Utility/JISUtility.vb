Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

Namespace Utility

    ''' <summary>郵便番号と住所（JIS）の変換、局留めの郵便局（郵便番号簿 T021PostalCodeList と郵便局 T021Office から）</summary>
    Public Class JISUtility

        ''' <summary>郵便番号 argZip（7 桁）の住所（無いときは空の値）</summary>
        Public Shared Function ConvertZipToJis(ByVal argZip As String) As T021PostalCodeList.PostalRow
            ' Only the first matching row is used; an empty table passes Nothing to ToStructure.
            Dim dt As DataTable = T021PostalCodeList.SelectDataFromPostalCode(argZip)
            Return EntityRow.ToStructure(Of T021PostalCodeList.PostalRow)(If(dt.Rows.Count > 0, dt.Rows(0), Nothing))
        End Function

        ''' <summary>
        ''' 住所 argAdr1 + argAdr2 + argAdr3 の郵便番号と住所（無いときは空の値）。Kokyaku_adr1 は都道府県と市区町村、
        ''' Kokyaku_adr2 は町域と字丁目、Kokyaku_adr3 はそれに続く入力（番地など）。
        ''' </summary>
        Public Shared Function ConvertJisToZip(ByVal argAdr1 As String, ByVal argAdr2 As String, ByVal argAdr3 As String) As T021PostalCodeList.PostalRow
            ' The three parts are joined without separators before the lookup.
            Dim address As String = argAdr1 & argAdr2 & argAdr3
            Dim row As DataRow = T021PostalCodeList.FindByAddress(address)
            Dim postal As T021PostalCodeList.PostalRow = EntityRow.ToStructure(Of T021PostalCodeList.PostalRow)(row)
            If row IsNot Nothing Then
                ' Padding is trimmed before joining. Part 3 is whatever input follows the combined
                ' lengths of parts 1 and 2. For "東京都千代田区丸の内一丁目1-1", that is 7 + 6 chars, so part 3
                ' is "1-1". If those lengths exceed the input, Substring throws
                ' ArgumentOutOfRangeException.
                postal.Kokyaku_adr1 = postal.AllPfcNme.TrimEnd() & postal.D20CtyDivWadTwnVlgNme.TrimEnd()
                postal.Kokyaku_adr2 = postal.LclAdrNme.TrimEnd() & postal.D62AzaChoumeNme.TrimEnd()
                postal.Kokyaku_adr3 = address.Substring(postal.Kokyaku_adr1.Length + postal.Kokyaku_adr2.Length)
            End If
            Return postal
        End Function

        ''' <summary>局留めの郵便局: 局名または郵便番号（"-" は除く）が argZip の郵便局（無いときは空の値）</summary>
        Public Shared Function GetYubingyoJis(ByVal argZip As String) As T021Office.OfficeRow
            ' One trimmed input is tried as both office name and postal code: "100-0001" becomes
            ' zip "1000001". With several hits, the lowest OBsCod comes first.
            Return EntityRow.ToStructure(Of T021Office.OfficeRow)(EntityQuery.FirstRow(
                "SELECT * FROM T021Office WHERE SysDelFlg = '0' AND (OBsNme = :name OR OBsPslNum = :zip) ORDER BY OBsCod",
                "name", argZip.Trim(), "zip", argZip.Trim().Replace("-", "")))
        End Function

    End Class

End Namespace
