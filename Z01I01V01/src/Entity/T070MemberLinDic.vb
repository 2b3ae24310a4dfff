Namespace Entity
    ''' <summary>会員連携台帳: the linkage settings of a member, PC and user (siten_ren_kahi_kbn ...).</summary>
    Public Class T070MemberLinDic

        ''' <summary>The row of the member, PC and user, Nothing when there is none.</summary>
        Public Shared Function GetMemberLinDic(ByVal argComMemberId As String, ByVal argComPcId As String, ByVal argLoginUserId As String) As DataRow
            Return EntityQuery.FirstRow("SELECT * FROM T070MemberLinDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND login_user_id = :login_user_id",
                                        "com_member_id", argComMemberId, "com_pc_id", argComPcId, "login_user_id", argLoginUserId)
        End Function
    End Class
End Namespace
