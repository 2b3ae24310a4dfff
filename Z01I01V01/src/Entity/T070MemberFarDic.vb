Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity
    ''' <summary>会員台帳申請運賃情報: the options applied for by the member, PC and user.</summary>
    Public Class T070MemberFarDic

        ''' <summary>True when the logged-in user has the fixed-data import option (optfix_dat_kbn "1").</summary>
        Public Shared Function GetOptfixDatKbn() As Boolean
            Dim row As DataRow = EntityQuery.FirstRow("SELECT optfix_dat_kbn FROM T070MemberFarDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND login_user_id = :login_user_id",
                                                      "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID, "login_user_id", SystemContext.LoginUserID)
            Return row IsNot Nothing AndAlso Priralor.Connection.DBHelper.GetString(row(0)).Trim() = "1"
        End Function
    End Class
End Namespace
