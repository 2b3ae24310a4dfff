Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>会員台帳（T070MemberDic）</summary>
    Public Class T070MemberDic

        ''' <summary>ログイン会員・端末の行（無いときは Nothing）</summary>
        Public Shared Function GetCurrentComMemberInfo() As DataRow
            ' The login IDs are read from SystemContext at each call, so the result follows the
            ' current login.
            Return FindRow(SystemContext.ComMemberID, SystemContext.ComPcID)
        End Function

        ''' <summary>指定した会員・端末の凍結利用可否フラグが "1" のとき True</summary>
        Public Shared Function GetFrzUtlPbyFlg(ByVal comMemberId As String, ByVal comPcId As String) As Boolean
            Dim row As DataRow = FindRow(comMemberId, comPcId)
            ' Trim lets a padded "1 " count as on; a missing row or any other value gives False.
            Return row IsNot Nothing AndAlso DBHelper.GetString(row("FrzUtlPbyFlg")).Trim() = "1"
        End Function

        ''' <summary>
        ''' Both public methods share this query; only the first row for the member and PC pair is
        ''' used.
        ''' </summary>
        Private Shared Function FindRow(ByVal comMemberId As String, ByVal comPcId As String) As DataRow
            Return EntityQuery.FirstRow( _
                "SELECT * FROM T070MemberDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id", _
                "com_member_id", comMemberId, "com_pc_id", comPcId)
        End Function

    End Class

End Namespace
