Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>
    ''' 出荷先発行の連携台帳 T070MemberHndlngPlcLnkageDic。1 行がログイン中の会員・PC のユーザー（出荷元）と
    ''' 連携先の会員・PC・ユーザー（出荷先 saki_*）の組。del_kbn "1" の行は使わない。
    ''' </summary>
    Public Class T070MemberHndlngPlcLnkageDic

        Private Const SELECT_SQL As String = "SELECT * FROM T070MemberHndlngPlcLnkageDic" & _
            " WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND ISNULL(del_kbn, '0') <> '1'"

        ''' <summary>連携の行が 1 件でもあれば True</summary>
        Public Shared Function CheckRecord() As Boolean
            Return SelectRows().Rows.Count > 0
        End Function

        ''' <summary>出荷先の一覧（VALUE_MEMBER = "会員ID,PCID,ユーザーID", DISPLAY_MEMBER = ユーザー名）。argBlank True で先頭に空行（値は ",,"）。</summary>
        Public Shared Function GetMemberUserList(ByVal argBlank As Boolean) As DataTable
            Return ToList(SelectRows(), "saki_com_member_id", "saki_com_pc_id", "saki_login_user_id", "saki_login_user_nm", argBlank)
        End Function

        ''' <summary>出荷先の一覧（空行なし）: フィルタが送り状作成先として持つ値</summary>
        Public Shared Function GetSakiMemberUserList() As DataTable
            Return GetMemberUserList(False)
        End Function

        ''' <summary>出荷元の一覧（列は GetMemberUserList と同じ）</summary>
        Public Shared Function GetMotoMemberUserList() As DataTable
            Return ToList(SelectRows(), "com_member_id", "com_pc_id", "login_user_id", "login_user_nm", False)
        End Function

        Private Shared Function SelectRows() As DataTable
            Return EntityQuery.Fill(SELECT_SQL, "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID)
        End Function

        ''' <summary>行を会員・PC・ユーザーごとに 1 件にまとめた選択肢の表</summary>
        Private Shared Function ToList(ByVal dt As DataTable, ByVal memberCol As String, ByVal pcCol As String, ByVal userCol As String, _
                                       ByVal nameCol As String, ByVal argBlank As Boolean) As DataTable
            Dim list As New DataTable
            list.Columns.Add("VALUE_MEMBER", GetType(String))
            list.Columns.Add("DISPLAY_MEMBER", GetType(String))
            ' 空行の値も 3 つの ID の形（画面は値を "," で分けて読む）
            If argBlank Then list.Rows.Add(",,", String.Empty)
            For Each row As DataRow In dt.Rows
                Dim value As String = DBHelper.GetString(row(memberCol)).Trim() & "," & DBHelper.GetString(row(pcCol)).Trim() _
                                      & "," & DBHelper.GetString(row(userCol)).Trim()
                If list.Select("VALUE_MEMBER = '" & value.Replace("'", "''") & "'").Length = 0 Then
                    list.Rows.Add(value, DBHelper.GetString(row(nameCol)))
                End If
            Next
            Return list
        End Function

        ''' <summary>
        ''' Makes the next use read the table afresh. The rows are read from the database at every
        ''' use, so there is nothing held to drop.
        ''' </summary>
        Public Shared Sub TableInit()
        End Sub

    End Class

End Namespace
