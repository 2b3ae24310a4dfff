Imports Priralor.Connection

Namespace Entity

    ''' <summary>郵便番号簿 T021PostalCodeList（郵便番号ごとの住所。大口事業所の番号は LrgLotCliNme を持つ）</summary>
    Public Class T021PostalCodeList

        ''' <summary>郵便番号 1 件の値（Kokyaku_adr1-3 は住所から探したとき、その住所を 3 つに分けたもの）</summary>
        Public Structure PostalRow
            Public PslNum, AllPfcNme, D20CtyDivWadTwnVlgNme, LclAdrNme, D62AzaChoumeNme, LrgLotCliNme, LrgLotCliSglBytKanNme As String
            Public Kokyaku_adr1, Kokyaku_adr2, Kokyaku_adr3 As String
        End Structure

        ''' <summary>都道府県・市区町村・町域をつないだ住所（SQL）</summary>
        Friend Const TOWN_SQL As String = "RTRIM(ISNULL(AllPfcNme, '')) + RTRIM(ISNULL(D20CtyDivWadTwnVlgNme, '')) + RTRIM(ISNULL(LclAdrNme, ''))"

        ''' <summary>郵便番号 argZip（7 桁）の行</summary>
        Public Shared Function SelectDataFromPostalCode(ByVal argZip As String) As DataTable
            ' PslNum is compared for equality, so argZip must be in the form the table stores.
            ' Rows whose SysDelFlg is not '0' are never returned.
            Return EntityQuery.Fill("SELECT * FROM T021PostalCodeList WHERE PslNum = :PslNum AND SysDelFlg = '0'", "PslNum", argZip)
        End Function

        ''' <summary>
        ''' 住所 argAddress が、その行の住所（都道府県から字丁目まで、FullAddress）で始まる行のうち最も長く
        ''' 一致するもの（無いときは Nothing）。大口事業所の行は除く。
        ''' </summary>
        Friend Shared Function FindByAddress(ByVal argAddress As String) As DataRow
            Dim found As DataRow = Nothing
            ' The SQL narrows the candidates to rows whose joined prefecture, city and town text
            ' is a prefix of the address (:address LIKE TOWN_SQL + '%'). The block part,
            ' D62AzaChoumeNme, is checked in the loop below.
            For Each row As DataRow In EntityQuery.Fill("SELECT * FROM T021PostalCodeList WHERE SysDelFlg = '0' AND ISNULL(LrgLotCliNme, '') = ''" &
                                                        " AND :address LIKE " & TOWN_SQL & " + '%' ORDER BY PslNum", "address", argAddress).Rows
                Dim address As String = FullAddress(row)
                ' The row kept is the one whose full address is the longest prefix of argAddress.
                ' Only a strictly longer match replaces it, so on equal lengths the first row in
                ' PslNum order wins. Example: if argAddress starts with town T and block B, a row
                ' giving T+B (length 8) beats a row with only T and an empty block (length 5).
                If argAddress.StartsWith(address) AndAlso (found Is Nothing OrElse address.Length > FullAddress(found).Length) Then found = row
            Next
            ' Stays Nothing when no candidate's full address, block part included, is a prefix of
            ' argAddress.
            Return found
        End Function

        ''' <summary>行の都道府県・市区町村・町域・字丁目をつないだ住所</summary>
        Friend Shared Function FullAddress(ByVal argRow As DataRow) As String
            ' Each part loses only its trailing spaces, so padding at the end of a stored name
            ' does not break the StartsWith test in FindByAddress.
            Return String.Concat(From name In {"AllPfcNme", "D20CtyDivWadTwnVlgNme", "LclAdrNme", "D62AzaChoumeNme"}
                                 Select DBHelper.GetString(argRow(name)).TrimEnd())
        End Function

    End Class

End Namespace
