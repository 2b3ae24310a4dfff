Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>お届け先グループマスタ T070GrpDlivryPlcMst</summary>
    Public Class T070GrpDlivryPlcMst

        ''' <summary>
        ''' ログインの範囲（CommonCust = 0: ユーザごと（login_group_id が空白）、それ以外: ログイングループ）。
        ''' 値は ScopeValues が渡します。
        ''' </summary>
        Private Const SCOPE As String = " WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" &
            " AND login_group_id = :login_group_id AND (:common = '1' OR login_user_id = :login_user_id)"

        Private Shared Function ScopeValues(ByVal ParamArray nameValues() As String) As String()
            Return New String() {"com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID,
                "login_group_id", If(SystemContext.CommonCust = 0, Space(1), SystemContext.LoginGroupID),
                "common", If(SystemContext.CommonCust = 0, "0", "1"), "login_user_id", SystemContext.LoginUserID}.Concat(nameValues).ToArray()
        End Function

        ''' <summary>
        ''' お届け先グループコード argCode の名称（見つからないときは空）。ごみ箱のグループも含め、ログインの範囲で探します。
        ''' </summary>
        Public Shared Function GetTodokeGroupNm(ByVal argCode As String) As String
            Dim row As DataRow = EntityQuery.FirstRow("SELECT todoke_group_nm FROM T070GrpDlivryPlcMst" & SCOPE &
                " AND todoke_group_cd = :todoke_group_cd", ScopeValues("todoke_group_cd", argCode))
            If row Is Nothing Then Return String.Empty
            Return Priralor.Connection.DBHelper.GetString(row("todoke_group_nm"))
        End Function

        ''' <summary>GetTodokeGroupNm の名称（001 と 006 のサービスが呼ぶ名前）</summary>
        Public Function GetTodokeGroupNameByCode(ByVal todoke_group_cd As String) As String
            Return GetTodokeGroupNm(todoke_group_cd)
        End Function

        ''' <summary>
        ''' この端末の処理 argProcessId がワークテーブルに入れたグループ（value01 = todoke_group_cd）の、ログインの範囲の
        ''' ごみ箱でない行（todoke_group_cd, todoke_group_nm, sort_seq, kokyaku_long_cd）。ワークテーブルの順、グループの中は sort_seq 順。
        ''' </summary>
        Public Shared Function GetWrkTblFwdDatGroups(ByVal argProcessId As String) As DataTable
            Return EntityQuery.Fill("SELECT CG.todoke_group_cd, CG.todoke_group_nm, CG.sort_seq, CG.kokyaku_long_cd FROM T070GrpDlivryPlcMst CG" &
                " INNER JOIN T070WrkTblFwdDat WK ON RTRIM(WK.value01) = RTRIM(CG.todoke_group_cd)" &
                " AND WK.machine_id = :machine_id AND WK.process_id = :process_id" & SCOPE &
                " AND CG.del_kbn = '0' ORDER BY WK.sort_seq, CG.sort_seq, CG.kokyaku_long_cd",
                ScopeValues("machine_id", SystemContext.MachineId, "process_id", argProcessId))
        End Function

    End Class

End Namespace
