Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>R-PS 連携（支店集荷）の連携台帳 T070MemberBchShpLnkageDic: 会員・PC ごとの依頼先店所（lin_shop_cop_cd, lin_shop_cd, lin_shop_nm）</summary>
    Public Class T070MemberBchShpLnkageDic

        ''' <summary>ログイン中の会員・PC の連携の行が 1 件でもあれば True</summary>
        Public Shared Function CheckRecord() As Boolean
            Return GetT070MemberBchShpLnkageDicData().Rows.Count > 0
        End Function

        ''' <summary>ログイン中の会員・PC の連携の行</summary>
        Public Shared Function GetT070MemberBchShpLnkageDicData() As DataTable
            Return EntityQuery.Fill( _
                "SELECT * FROM T070MemberBchShpLnkageDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id ORDER BY lin_shop_cop_cd, lin_shop_cd", _
                "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID)
        End Function

    End Class

End Namespace
