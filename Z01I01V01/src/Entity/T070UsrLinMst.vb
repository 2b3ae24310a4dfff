Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>操作者マスタ（T070UsrLinMst）: この端末のログインユーザと、その設定。</summary>
    Public Class T070UsrLinMst

        ''' <summary>ログインユーザの行（無いときは Nothing）</summary>
        Public Shared Function FindByPrimaryKey() As DataRow
            ' The key is the member, PC and login user taken from SystemContext. FirstRow gives
            ' Nothing when the current user has no row.
            Return EntityQuery.FirstRow( _
                "SELECT * FROM T070UsrLinMst WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND login_user_id = :login_user_id", _
                "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID, "login_user_id", SystemContext.LoginUserID)
        End Function

        ''' <summary>操作者マスタの全行（先頭がこの端末のログインユーザ）</summary>
        Public Shared Function GetUserLinMstData() As DataTable
            ' There is no member or PC condition, so rows of every member and PC are returned,
            ' ordered by sort_no and then login_user_id.
            Return EntityQuery.Fill("SELECT * FROM T070UsrLinMst ORDER BY sort_no, login_user_id")
        End Function

        ''' <summary>ログイン会員・端末のユーザ一覧（login_user_id, login_user_name）</summary>
        Public Shared Function GetDaichoUserData() As DataTable
            ' The order matches GetUserLinMstData, but rows are limited to the current member and
            ' PC, and only the id and name columns are selected.
            Return EntityQuery.Fill( _
                "SELECT login_user_id, login_user_name FROM T070UsrLinMst WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id ORDER BY sort_no, login_user_id", _
                "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID)
        End Function

    End Class

End Namespace
