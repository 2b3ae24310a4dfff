Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity
    ''' <summary>
    ''' 出荷先発行の連携台帳: the members, PCs and users the logged-in member and PC issue waybills
    ''' for (saki_*).
    ''' </summary>
    Public Class T070MemberHndlngPlcLnkageDic

        ''' <summary>
        ''' The linked users issued for: VALUE_MEMBER "member,PC,user" (the three parts a filter stores
        ''' for 送り状作成先) and DISPLAY_MEMBER their name.
        ''' </summary>
        Public Shared Function GetSakiMemberUserList() As DataTable
            Dim dt As DataTable = EntityQuery.Fill(
                "SELECT saki_com_member_id, saki_com_pc_id, saki_login_user_id, saki_login_user_nm FROM T070MemberHndlngPlcLnkageDic" &
                " WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND del_kbn = '0' ORDER BY saki_com_member_id, saki_com_pc_id, saki_login_user_id",
                "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID)
            Dim list As New DataTable
            list.Columns.Add("VALUE_MEMBER", GetType(String))
            list.Columns.Add("DISPLAY_MEMBER", GetType(String))
            For Each row As DataRow In dt.Rows
                list.Rows.Add(String.Join(",", DBHelper.GetString(row("saki_com_member_id")).Trim(), DBHelper.GetString(row("saki_com_pc_id")).Trim(),
                                          DBHelper.GetString(row("saki_login_user_id")).Trim()), DBHelper.GetString(row("saki_login_user_nm")))
            Next
            Return list
        End Function
    End Class
End Namespace
