Namespace Entity

    ''' <summary>会員連携台帳 T070MemberLinDic（支店連携可否区分 siten_ren_kahi_kbn など）</summary>
    Public Class T070MemberLinDic

        ''' <summary>会員・PC・ユーザーの行（無ければ Nothing）</summary>
        Public Shared Function GetMemberLinDic(ByVal argComMemberId As String, ByVal argComPcId As String, ByVal argLoginUserId As String) As DataRow
            ' All three keys must match, so a user with no row of their own gets Nothing rather
            ' than another user's row. FirstRow keeps one row.
            Return EntityQuery.FirstRow( _
                "SELECT * FROM T070MemberLinDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND login_user_id = :login_user_id", _
                "com_member_id", argComMemberId, "com_pc_id", argComPcId, "login_user_id", argLoginUserId)
        End Function

    End Class

End Namespace
