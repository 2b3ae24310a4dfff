Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>システム制御（T070SysControl）: ログイン会員・端末の機能スイッチ field1 ... field20。</summary>
    Public Class T070SysControl

        ''' <summary>ログイン会員・端末の行（無いときは Nothing）</summary>
        Public Shared Function FindByPrimaryKey() As DataRow
            ' The key is only the member and PC from SystemContext, not the user, so every login
            ' user on the same PC reads the same row. The result is Nothing when no row exists.
            Return EntityQuery.FirstRow( _
                "SELECT * FROM T070SysControl WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id", _
                "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID)
        End Function

    End Class

End Namespace
