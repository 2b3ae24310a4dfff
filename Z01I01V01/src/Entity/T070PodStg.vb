Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>郵便窓口設定 T070PodStg（代引送金方法、まとめ送り、消費税の計算）</summary>
    Public Class T070PodStg

        ''' <summary>ログイン中の会員・PC の設定行</summary>
        Public Shared Function GetPodStgList() As DataTable
            Dim dt As New DataTable
            Using query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery( _
                "SELECT * FROM T070PodStg WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id")
                query.SetString("com_member_id", SystemContext.ComMemberID)
                query.SetString("com_pc_id", SystemContext.ComPcID)
                query.Fill(dt)
            End Using
            Return dt
        End Function

    End Class

End Namespace
