Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>郵便窓口設定 T070PodStg（代引送金方法、まとめ送り、消費税の計算）</summary>
    Public Class T070PodStg

        ''' <summary>ログイン中の会員・PC の設定行</summary>
        Public Shared Function GetPodStgList() As DataTable
            ' Rows are limited to the current member and PC taken from SystemContext. No ORDER BY
            ' is given, so callers cannot rely on the row order.
            Return EntityQuery.Fill("SELECT * FROM T070PodStg WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id", _
                                    "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID)
        End Function

    End Class

End Namespace
