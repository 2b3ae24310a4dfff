Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>お届け先グループマスタ T070GrpDlivryPlcMst</summary>
    Public Class T070GrpDlivryPlcMst

        ''' <summary>
        ''' お届け先グループコード argCode の名称（見つからないときは空）。ごみ箱のグループも含め、ログインの範囲
        ''' （CommonCust = 0: ユーザごと（login_group_id が空白）、それ以外: ログイングループ）で探します。
        ''' </summary>
        Public Shared Function GetTodokeGroupNm(ByVal argCode As String) As String
            ' LoginScope.USER forms the login condition and LoginScope.UserValues binds its values
            ' together with the group code, so the two must stay paired. FirstRow keeps only the
            ' first match.
            Dim row As DataRow = EntityQuery.FirstRow("SELECT todoke_group_nm FROM T070GrpDlivryPlcMst WHERE" & LoginScope.USER &
                                                      " AND todoke_group_cd = :todoke_group_cd",
                                                      LoginScope.UserValues(SystemContext.CommonCust, "todoke_group_cd", argCode))
            ' No matching row gives an empty name rather than Nothing, so callers can show the
            ' result directly.
            If row Is Nothing Then Return String.Empty
            Return Priralor.Connection.DBHelper.GetString(row("todoke_group_nm"))
        End Function

        ''' <summary>GetTodokeGroupNm の名称（DeliveryGroup と M12P01V01 のサービスが呼ぶ名前）</summary>
        Public Function GetTodokeGroupNameByCode(ByVal todoke_group_cd As String) As String
            ' Instance wrapper over the shared lookup; it uses no instance state.
            Return GetTodokeGroupNm(todoke_group_cd)
        End Function

        ''' <summary>
        ''' この端末の処理 argProcessId がワークテーブルに入れたグループ（value01 = todoke_group_cd）の、ログインの範囲の
        ''' ごみ箱でない行（todoke_group_cd, todoke_group_nm, sort_seq, kokyaku_long_cd）。ワークテーブルの順、グループの中は sort_seq 順。
        ''' </summary>
        Public Shared Function GetWrkTblFwdDatGroups(ByVal argProcessId As String) As DataTable
            ' Both sides of the join are trimmed, so a code padded with spaces in value01 still
            ' matches. A group listed twice in the work table comes back twice, once per work row,
            ' and deleted groups (del_kbn other than '0') are dropped.
            Return EntityQuery.Fill("SELECT CG.todoke_group_cd, CG.todoke_group_nm, CG.sort_seq, CG.kokyaku_long_cd FROM T070GrpDlivryPlcMst CG" &
                " INNER JOIN T070WrkTblFwdDat WK ON RTRIM(WK.value01) = RTRIM(CG.todoke_group_cd)" &
                " AND WK.machine_id = :machine_id AND WK.process_id = :process_id WHERE" & LoginScope.USER &
                " AND CG.del_kbn = '0' ORDER BY WK.sort_seq, CG.sort_seq, CG.kokyaku_long_cd",
                LoginScope.UserValues(SystemContext.CommonCust, "machine_id", SystemContext.MachineId, "process_id", argProcessId))
        End Function

    End Class

End Namespace
