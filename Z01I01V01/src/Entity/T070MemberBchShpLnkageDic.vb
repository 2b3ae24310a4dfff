Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity
    ''' <summary>
    ''' 支店連携台帳: the branches (company lin_shop_cop_cd, shop lin_shop_cd, name lin_shop_nm) the
    ''' logged-in member and PC ship from, with the sender data of each (saki_*).
    ''' </summary>
    Public Class T070MemberBchShpLnkageDic

        ''' <summary>The branches of the logged-in member and PC.</summary>
        Public Shared Function GetT070MemberBchShpLnkageDicData() As DataTable
            Return Fill("")
        End Function

        ''' <summary>The row of one branch of the logged-in member and PC.</summary>
        Public Shared Function GetT070MemberBchShpLnkageDicData(ByVal argLinShopCopCd As String, ByVal argLinShopCd As String) As DataTable
            Return Fill(" AND lin_shop_cop_cd = :lin_shop_cop_cd AND lin_shop_cd = :lin_shop_cd", argLinShopCopCd, argLinShopCd)
        End Function

        Private Shared Function Fill(ByVal where As String, ByVal ParamArray copShop As String()) As DataTable
            Dim dt As New DataTable
            Using query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(
                "SELECT * FROM T070MemberBchShpLnkageDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" & where & " ORDER BY lin_shop_cop_cd, lin_shop_cd")
                query.SetString("com_member_id", SystemContext.ComMemberID)
                query.SetString("com_pc_id", SystemContext.ComPcID)
                If copShop.Length = 2 Then
                    query.SetString("lin_shop_cop_cd", copShop(0))
                    query.SetString("lin_shop_cd", copShop(1))
                End If
                query.Fill(dt)
            End Using
            Return dt
        End Function
    End Class
End Namespace
