Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>お届け先グループマスタ T070GrpDlivryPlcMst</summary>
    Public Class T070GrpDlivryPlcMst

        ''' <summary>
        ''' お届け先グループコード argCode の名称（見つからないときは空）。ごみ箱のグループも含め、ログインの範囲
        ''' （CommonCust = 0: ユーザごと（login_group_id が空白）、それ以外: ログイングループ）で探します。
        ''' </summary>
        Public Shared Function GetTodokeGroupNm(ByVal argCode As String) As String
            Dim row As DataRow = EntityQuery.FirstRow("SELECT todoke_group_nm FROM T070GrpDlivryPlcMst WHERE" & LoginScope.USER &
                                                      " AND todoke_group_cd = :todoke_group_cd",
                                                      LoginScope.UserValues(SystemContext.CommonCust, "todoke_group_cd", argCode))
            If row Is Nothing Then Return String.Empty
            Return Priralor.Connection.DBHelper.GetString(row("todoke_group_nm"))
        End Function

        ''' <summary>GetTodokeGroupNm の名称（001 と 006 のサービスが呼ぶ名前）</summary>
        Public Function GetTodokeGroupNameByCode(ByVal todoke_group_cd As String) As String
            Return GetTodokeGroupNm(todoke_group_cd)
        End Function

    End Class

End Namespace
