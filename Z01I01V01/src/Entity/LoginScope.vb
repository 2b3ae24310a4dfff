Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>
    ''' The rows of the logged-in member and PC, as the masters' statements select them: MEMBER for
    ''' the member's masters (products, set products), USER for those shared by the login rule
    ''' (customers and delivery groups by CommonCust, articles by CommonKiji): 0 gives the user's own
    ''' rows (login_group_id a single space), anything else the rows of the login group.
    ''' </summary>
    Friend Class LoginScope

        Friend Const MEMBER As String = " com_member_id = :com_member_id AND com_pc_id = :com_pc_id"
        Friend Const USER As String = MEMBER & " AND login_group_id = :login_group_id AND (:common = '1' OR login_user_id = :login_user_id)"

        ''' <summary>The values of MEMBER's marks, then nameValues.</summary>
        Friend Shared Function MemberValues(ByVal ParamArray nameValues() As String) As String()
            Return New String() {"com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID}.Concat(nameValues).ToArray()
        End Function

        ''' <summary>The values of USER's marks under the sharing rule common, then nameValues.</summary>
        Friend Shared Function UserValues(ByVal common As Integer, ByVal ParamArray nameValues() As String) As String()
            Return MemberValues("login_group_id", GroupID(common), "common", If(common = 0, "0", "1"),
                                "login_user_id", SystemContext.LoginUserID).Concat(nameValues).ToArray()
        End Function

        ''' <summary>The login_group_id a row of the sharing rule common carries.</summary>
        Friend Shared Function GroupID(ByVal common As Integer) As String
            Return If(common = 0, Space(1), SystemContext.LoginGroupID)
        End Function

    End Class

End Namespace
