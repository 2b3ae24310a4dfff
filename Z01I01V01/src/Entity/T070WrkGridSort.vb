Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>
    ''' The user's column layout of a grid (T070WrkGridSort: per member, PC and user, per form
    ''' ID and grid name, one row per column with its display flag and width), which
    ''' FlexGridEx.SortByTable applies.
    ''' </summary>
    Public Class T070WrkGridSort

        Public Shared Function GetGridSort(ByVal argFormID As String, ByVal argGridName As String) As DataTable
            Return EntityQuery.Fill("SELECT col_nm, disp_flg, col_width FROM T070WrkGridSort" &
                " WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND login_user_id = :login_user_id" &
                " AND form_id = :form_id AND grid_nm = :grid_nm ORDER BY sort_seq",
                "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID,
                "login_user_id", SystemContext.LoginUserID, "form_id", argFormID, "grid_nm", argGridName)
        End Function

    End Class

End Namespace
