Imports Priralor.Connection

Namespace Entity

    ''' <summary>会員連携台帳 T070MemberLinDic（支店連携可否区分 siten_ren_kahi_kbn など）</summary>
    Public Class T070MemberLinDic

        ''' <summary>会員・PC・ユーザーの行（無ければ Nothing）</summary>
        Public Shared Function GetMemberLinDic(ByVal argComMemberId As String, ByVal argComPcId As String, ByVal argLoginUserId As String) As DataRow
            Dim dt As New DataTable
            Using query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery( _
                "SELECT * FROM T070MemberLinDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND login_user_id = :login_user_id")
                query.SetString("com_member_id", argComMemberId)
                query.SetString("com_pc_id", argComPcId)
                query.SetString("login_user_id", argLoginUserId)
                query.Fill(dt)
            End Using
            If dt.Rows.Count = 0 Then Return Nothing
            Return dt.Rows(0)
        End Function

    End Class

End Namespace
