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

        ''' <summary>
        ''' Replaces the layout of the form and grid with argSettings (rows of col_nm, disp_flg "1"/"0"
        ''' and col_width, in display order).
        ''' </summary>
        Public Shared Sub SaveGridSort(ByVal argFormID As String, ByVal argGridName As String, ByVal argSettings As DataTable)
            Dim key() As String = {"com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID,
                                   "login_user_id", SystemContext.LoginUserID, "form_id", argFormID, "grid_nm", argGridName}
            EntityQuery.Execute("DELETE FROM T070WrkGridSort WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" &
                " AND login_user_id = :login_user_id AND form_id = :form_id AND grid_nm = :grid_nm", key)
            For i As Integer = 0 To argSettings.Rows.Count - 1
                Dim row As DataRow = argSettings.Rows(i)
                Dim values As New List(Of String)(key)
                values.AddRange(New String() {"col_nm", CStr(row("col_nm")), "sort_seq", CStr(i),
                                              "disp_flg", CStr(row("disp_flg")), "col_width", CStr(row("col_width"))})
                EntityQuery.Execute("INSERT INTO T070WrkGridSort (com_member_id, com_pc_id, login_user_id, form_id, grid_nm, col_nm, sort_seq, disp_flg, col_width)" &
                    " VALUES (:com_member_id, :com_pc_id, :login_user_id, :form_id, :grid_nm, :col_nm, :sort_seq, :disp_flg, :col_width)", values.ToArray())
            Next
        End Sub

    End Class

End Namespace
