Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>
    ''' 出荷先発行の連携台帳 T070MemberHndlngPlcLnkageDic。ログイン中の会員・PC が連携する会員・PC・ユーザーを、
    ''' 出荷元（moto_saki_kbn "1"）と出荷先（"2"）に分けて持つ。
    ''' </summary>
    Public Class T070MemberHndlngPlcLnkageDic

        ''' <summary>連携の行が 1 件でもあれば True</summary>
        Public Shared Function CheckRecord() As Boolean
            Return SelectList(Nothing, False).Rows.Count > 0
        End Function

        ''' <summary>出荷先の会員一覧（VALUE_MEMBER = "会員ID,PCID,ユーザーID", DISPLAY_MEMBER = 名称）。argBlank True で先頭に空行。</summary>
        Public Shared Function GetMemberUserList(ByVal argBlank As Boolean) As DataTable
            Return SelectList("2", argBlank)
        End Function

        ''' <summary>出荷元の会員一覧（列は GetMemberUserList と同じ）</summary>
        Public Shared Function GetMotoMemberUserList() As DataTable
            Return SelectList("1", False)
        End Function

        Private Shared Function SelectList(ByVal argMotoSakiKbn As String, ByVal argBlank As Boolean) As DataTable
            Dim sql As String = "SELECT lnk_com_member_id, lnk_com_pc_id, lnk_login_user_id, lnk_member_nm AS DISPLAY_MEMBER" & _
                " FROM T070MemberHndlngPlcLnkageDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id"
            Dim dt As DataTable
            If argMotoSakiKbn Is Nothing Then
                dt = EntityQuery.Fill(sql, "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID)
            Else
                dt = EntityQuery.Fill(sql & " AND moto_saki_kbn = :moto_saki_kbn ORDER BY lnk_com_member_id, lnk_com_pc_id, lnk_login_user_id", _
                                      "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID, "moto_saki_kbn", argMotoSakiKbn)
            End If
            Dim list As New DataTable
            list.Columns.Add("VALUE_MEMBER", GetType(String))
            list.Columns.Add("DISPLAY_MEMBER", GetType(String))
            If argBlank Then list.Rows.Add(String.Empty, String.Empty)
            For Each row As DataRow In dt.Rows
                list.Rows.Add(DBHelper.GetString(row("lnk_com_member_id")).Trim() & "," & DBHelper.GetString(row("lnk_com_pc_id")).Trim() _
                              & "," & DBHelper.GetString(row("lnk_login_user_id")).Trim(), DBHelper.GetString(row("DISPLAY_MEMBER")))
            Next
            Return list
        End Function

    End Class

End Namespace
