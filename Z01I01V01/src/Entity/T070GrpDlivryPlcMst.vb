Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>お届け先グループマスタ T070GrpDlivryPlcMst</summary>
    Public Class T070GrpDlivryPlcMst

        ''' <summary>
        ''' お届け先グループコード argCode の名称（見つからないときは空）。ごみ箱のグループも含め、ログインの範囲
        ''' （CommonCust = 0: ユーザごと（login_group_id が空白）、それ以外: ログイングループ）で探します。
        ''' </summary>
        Public Shared Function GetTodokeGroupNm(ByVal argCode As String) As String
            Dim row As DataRow = EntityQuery.FirstRow("SELECT todoke_group_nm FROM T070GrpDlivryPlcMst" &
                " WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" &
                " AND login_group_id = :login_group_id AND (:common = '1' OR login_user_id = :login_user_id)" &
                " AND todoke_group_cd = :todoke_group_cd",
                "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID,
                "login_group_id", If(SystemContext.CommonCust = 0, Space(1), SystemContext.LoginGroupID),
                "common", If(SystemContext.CommonCust = 0, "0", "1"), "login_user_id", SystemContext.LoginUserID,
                "todoke_group_cd", argCode)
            If row Is Nothing Then Return String.Empty
            Return Priralor.Connection.DBHelper.GetString(row("todoke_group_nm"))
        End Function

        ''' <summary>GetTodokeGroupNm の名称（001 と 006 のサービスが呼ぶ名前）</summary>
        Public Function GetTodokeGroupNameByCode(ByVal todoke_group_cd As String) As String
            Return GetTodokeGroupNm(todoke_group_cd)
        End Function

    End Class

End Namespace
