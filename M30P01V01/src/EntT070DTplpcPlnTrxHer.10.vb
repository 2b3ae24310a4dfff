' Writes edited detail rows back to the T070TplDpcPlnTrxBDw table, as part of a partial class that
' extends the T070DTplpcPlnTrxHer entity. For each detail object, the method builds a full UPDATE
' statement as literal SQL text. SqlHelper formats each value, and the statement is run through
' the caller's DataAccess. Rows are updated one at a time in list order.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports System.Text
Imports Priralor.Connection

Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Partial Public Class EntT070DTplpcPlnTrxHer
    Inherits Z01I01V01.Entity.T070DTplpcPlnTrxHer
    ''' <summary>
    ''' Every element of LstDeatil must be a T070TplDpcPlnTrxBDw, or the For Each cast throws. An
    ''' empty list issues no SQL. The number of rows affected is not checked, so a detail whose key
    ''' matches nothing is skipped silently.
    ''' </summary>
    Public Sub UpdateDetailData(ByVal dAccess As DataAccess, ByVal LstDeatil As ArrayList)
        Dim strSQL As New StringBuilder
        Dim stmt As PreparedQuery = Nothing
        Try
            For Each detail As T070TplDpcPlnTrxBDw In LstDeatil
                ' A new builder for each item keeps the previous item's statement text from piling
                ' up in the next UPDATE.
                strSQL = New StringBuilder
                strSQL.AppendLine("UPDATE T070TplDpcPlnTrxBDw SET")
                strSQL.AppendLine("tpl_nm                =" & SqlHelper.GetSqlCharForString(detail.m_Detail.tpl_nm, False, True))
                strSQL.AppendLine(",entry_type            =" & SqlHelper.GetSqlCharForString(detail.m_Detail.entry_type, False, True))
                strSQL.AppendLine(",shohin_cd             =" & SqlHelper.GetSqlCharForString(detail.m_Detail.shohin_cd, False, True))
                strSQL.AppendLine(",shohin_nm             =" & SqlHelper.GetSqlCharForString(detail.m_Detail.shohin_nm, False, True))
                strSQL.AppendLine(",shohin_suryo          =" & SqlHelper.GetSqlCharForNumber(detail.m_Detail.shohin_suryo))
                strSQL.AppendLine(",shohin_jyuryo         =" & SqlHelper.GetSqlCharForNumber(detail.m_Detail.shohin_jyuryo))
                strSQL.AppendLine(",shohin_tanka          =" & SqlHelper.GetSqlCharForNumber(detail.m_Detail.shohin_tanka))
                strSQL.AppendLine(",tax_rate_kbn          =" & SqlHelper.GetSqlCharForString(detail.m_Detail.tax_rate_kbn, False, True))
                strSQL.AppendLine(",shohin_kingaku        =" & SqlHelper.GetSqlCharForNumber(detail.m_Detail.shohin_kingaku))
                strSQL.AppendLine(",shohin_biko01         =" & SqlHelper.GetSqlCharForString(detail.m_Detail.shohin_biko01, False, True))
                strSQL.AppendLine(",shohin_biko02         =" & SqlHelper.GetSqlCharForString(detail.m_Detail.shohin_biko02, False, True))
                strSQL.AppendLine(",shohin_biko03         =" & SqlHelper.GetSqlCharForString(detail.m_Detail.shohin_biko03, False, True))
                strSQL.AppendLine(",shohin_biko04         =" & SqlHelper.GetSqlCharForString(detail.m_Detail.shohin_biko04, False, True))
                strSQL.AppendLine(",shohin_biko05         =" & SqlHelper.GetSqlCharForString(detail.m_Detail.shohin_biko05, False, True))
                strSQL.AppendLine(",shohin_biko06         =" & SqlHelper.GetSqlCharForString(detail.m_Detail.shohin_biko06, False, True))
                strSQL.AppendLine(",shohin_biko07         =" & SqlHelper.GetSqlCharForString(detail.m_Detail.shohin_biko07, False, True))
                strSQL.AppendLine(",shohin_biko08         =" & SqlHelper.GetSqlCharForString(detail.m_Detail.shohin_biko08, False, True))
                strSQL.AppendLine(",shohin_biko09         =" & SqlHelper.GetSqlCharForString(detail.m_Detail.shohin_biko09, False, True))
                strSQL.AppendLine(",shohin_biko10         =" & SqlHelper.GetSqlCharForString(detail.m_Detail.shohin_biko10, False, True))
                strSQL.AppendLine(",torikomi_syori_kbn    =" & SqlHelper.GetSqlCharForString(detail.m_Detail.torikomi_syori_kbn, False, True))
                ' The update date comes from SqlHelper.ConvertSqlDate rather than from m_Detail,
                ' so any date held on the detail object is not written.
                strSQL.AppendLine(",koshin_ymd            =" & SqlHelper.ConvertSqlDate() & " ")
                strSQL.AppendLine(",koshin_login_group_id =" & SqlHelper.GetSqlCharForString(detail.m_Detail.koshin_login_group_id, False, True))
                strSQL.AppendLine(",koshin_login_user_id  =" & SqlHelper.GetSqlCharForString(detail.m_Detail.koshin_login_user_id, False, True))
                ' "1=1" lets every key condition below begin with AND in the same way.
                strSQL.AppendLine("WHERE 1=1")
                ' These four key columns pick the row. They use the one-argument
                ' GetSqlCharForString overload, unlike the SET values.
                strSQL.AppendLine("AND com_member_id = " & SqlHelper.GetSqlCharForString(detail.m_Detail.com_member_id))
                strSQL.AppendLine("AND com_pc_id = " & SqlHelper.GetSqlCharForString(detail.m_Detail.com_pc_id))
                strSQL.AppendLine("AND tpl_id = " & SqlHelper.GetSqlCharForString(detail.m_Detail.tpl_id))
                strSQL.AppendLine("AND meisai_no = " & SqlHelper.GetSqlCharForString(detail.m_Detail.meisai_no))
                ' Each statement runs as soon as it is built. If a later item fails, the earlier
                ' items have already been sent through dAccess.
                stmt = dAccess.CreatePreparedQuery(strSQL.ToString())
                stmt.ExecuteNoQuery()
                stmt.Dispose()
                ' Clearing stmt after Dispose keeps the Finally block from disposing the same
                ' statement twice.
                stmt = Nothing
            Next
        Catch ex As Exception
            Throw ex
        Finally
            ' This disposes a statement left open when ExecuteNoQuery throws, before the exception
            ' reaches the caller.
            If Not stmt Is Nothing Then stmt.Dispose()
        End Try

    End Sub

End Class
