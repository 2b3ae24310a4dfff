Namespace Entity

    ''' <summary>郵便局（店所）T021Office: 局コード OBsCod、局名 OBsNme、住所 OBsAdr、郵便番号 OBsPslNum（連携店の会社・店コードでも引ける）</summary>
    Public Class T021Office

        ''' <summary>郵便局 1 件の値</summary>
        Public Structure OfficeRow
            ''' <summary>
            ''' One declaration covers all three fields. Each is a String, so a field that is never
            ''' set holds Nothing, not an empty string.
            ''' </summary>
            Public OBsPslNum, OBsNme, OBsAdr As String
        End Structure

        ''' <summary>連携店（会社コード・店コード）の郵便局</summary>
        Public Function GetT021OfficeData(ByVal argLinShopCopCd As String, ByVal argLinShopCd As String) As DataTable
            ' Both link-shop codes must match exactly, and only rows whose SysDelFlg is '0'
            ' qualify. The two arguments are bound to their :name marks as name/value pairs.
            Return EntityQuery.Fill("SELECT * FROM T021Office WHERE lin_shop_cop_cd = :lin_shop_cop_cd AND lin_shop_cd = :lin_shop_cd AND SysDelFlg = '0'",
                                    "lin_shop_cop_cd", argLinShopCopCd, "lin_shop_cd", argLinShopCd)
        End Function

    End Class

End Namespace
