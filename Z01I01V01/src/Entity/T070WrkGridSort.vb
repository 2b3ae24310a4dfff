Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>
    ''' The user's column layout of a grid (T070WrkGridSort: per member, PC, group and user, per form
    ''' ID and grid name, one row per column with its display flag and width), which
    ''' FlexGridEx.SortByTable applies.
    ''' </summary>
    Public Class T070WrkGridSort

        Public Shared Function GetGridSort(ByVal argFormID As String, ByVal argGridName As String) As DataTable
            Dim table As New DataTable
            Using query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(
                    "SELECT col_nm, disp_flg, col_width FROM T070WrkGridSort" &
                    " WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" &
                    " AND login_group_id = :login_group_id AND login_user_id = :login_user_id" &
                    " AND form_id = :form_id AND grid_nm = :grid_nm ORDER BY sort_seq")
                query.SetString("com_member_id", SystemContext.ComMemberID)
                query.SetString("com_pc_id", SystemContext.ComPcID)
                query.SetString("login_group_id", SystemContext.LoginGroupID)
                query.SetString("login_user_id", SystemContext.LoginUserID)
                query.SetString("form_id", argFormID)
                query.SetString("grid_nm", argGridName)
                query.Fill(table)
            End Using
            Return table
        End Function

    End Class

End Namespace
