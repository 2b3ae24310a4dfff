Namespace Entity
    ''' <summary>郵便局: the post offices (OBsCod, name OBsNme), also found by the linked shop of a member.</summary>
    Public Class T021Office

        ''' <summary>郵便局 1 件の値</summary>
        Public Structure OfficeRow
            Public OBsPslNum, OBsNme, OBsAdr As String
        End Structure

        ''' <summary>The office of a linked shop (company and shop code).</summary>
        Public Function GetT021OfficeData(ByVal argLinShopCopCd As String, ByVal argLinShopCd As String) As DataTable
            Return EntityQuery.Fill("SELECT * FROM T021Office WHERE lin_shop_cop_cd = :lin_shop_cop_cd AND lin_shop_cd = :lin_shop_cd AND SysDelFlg = '0'",
                                    "lin_shop_cop_cd", argLinShopCopCd, "lin_shop_cd", argLinShopCd)
        End Function
    End Class
End Namespace
