Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity
    ''' <summary>会員台帳申請運賃情報: the options applied for by the member, PC and user (flags ...Flg/...Kbn).</summary>
    Public Class T070MemberFarDic

        ''' <summary>True when the logged-in user has the fixed-data import option (optfix_dat_kbn "1").</summary>
        Public Shared Function GetOptfixDatKbn() As Boolean
            Dim dt As New DataTable
            Using query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(
                "SELECT optfix_dat_kbn FROM T070MemberFarDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND login_user_id = :login_user_id")
                query.SetString("com_member_id", SystemContext.ComMemberID)
                query.SetString("com_pc_id", SystemContext.ComPcID)
                query.SetString("login_user_id", SystemContext.LoginUserID)
                query.Fill(dt)
            End Using
            Return dt.Rows.Count > 0 AndAlso DBHelper.GetString(dt.Rows(0)(0)).Trim() = "1"
        End Function

        ''' <summary>The row of the member, PC and user (Nothing when there is none).</summary>
        Public Shared Function GetRowData(ByVal comMemberId As String, ByVal comPcId As String, ByVal loginUserId As String) As DataRow
            Return EntityQuery.FirstRow("SELECT * FROM T070MemberFarDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND login_user_id = :login_user_id",
                                        "com_member_id", comMemberId, "com_pc_id", comPcId, "login_user_id", loginUserId)
        End Function
    End Class
End Namespace
