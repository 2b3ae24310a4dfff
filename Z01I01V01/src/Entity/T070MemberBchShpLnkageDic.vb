Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity
    ''' <summary>
    ''' 支店連携台帳: the branches (company lin_shop_cop_cd, shop lin_shop_cd, name lin_shop_nm) the
    ''' logged-in member and PC ship from, with the sender data of each (saki_*).
    ''' </summary>
    Public Class T070MemberBchShpLnkageDic
        Private Const SELECT_MEMBER As String = "SELECT * FROM T070MemberBchShpLnkageDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id"

        ''' <summary>ログイン中の会員・PC の連携の行が 1 件でもあれば True</summary>
        Public Shared Function CheckRecord() As Boolean
            Return GetT070MemberBchShpLnkageDicData().Rows.Count > 0
        End Function

        ''' <summary>The branches of the logged-in member and PC.</summary>
        Public Shared Function GetT070MemberBchShpLnkageDicData() As DataTable
            Return EntityQuery.Fill(SELECT_MEMBER & " ORDER BY lin_shop_cop_cd, lin_shop_cd", "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID)
        End Function

        ''' <summary>The row of one branch of the logged-in member and PC.</summary>
        Public Shared Function GetT070MemberBchShpLnkageDicData(ByVal argLinShopCopCd As String, ByVal argLinShopCd As String) As DataTable
            Return EntityQuery.Fill(SELECT_MEMBER & " AND lin_shop_cop_cd = :lin_shop_cop_cd AND lin_shop_cd = :lin_shop_cd",
                                    "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID,
                                    "lin_shop_cop_cd", argLinShopCopCd, "lin_shop_cd", argLinShopCd)
        End Function
    End Class
End Namespace
