' Inserts a list of detail rows into the T070TplDpcPlnTrxBDw table, one INSERT statement per row,
' through the caller's DataAccess. Each statement is literal SQL text: the column names, then each
' field of the row's m_Detail formatted by SqlHelper. The two date columns come from
' SqlHelper.ConvertSqlDate rather than from the row. Each statement is created, executed and
' disposed before the next is built, so at most one PreparedQuery is open at a time.
Option Explicit On 

Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports Priralor.Connection

Partial Public Class EntT070DTplpcPlnTrxHer
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer

    ''' <summary>
    ''' データサービスの保守
    ''' </summary>
    Public Sub InsertDetailData(ByVal dAccess As DataAccess, ByVal LstDeatil As ArrayList)

        Dim Strquery As New System.Text.StringBuilder
        ' Holds the statement currently executing so the Finally block can dispose it if execution
        ' throws.
        Dim prepQuery As PreparedQuery = Nothing
        Try
            ' The typed loop variable casts each ArrayList element, so an element of any other
            ' type throws InvalidCastException before its row is inserted. An empty list runs no
            ' statements.
            For Each Detil As Entity.T070TplDpcPlnTrxBDw In LstDeatil


                ' A new builder per row keeps the previous row's SQL from being prepended to this
                ' one.
                Strquery = New System.Text.StringBuilder
                ' The 28 column names below must stay in the same order as the 28 values appended
                ' from the VALUES line onward; adding or moving a column means editing both lists.
                Strquery.AppendLine("INSERT INTO T070TplDpcPlnTrxBDw ")
                Strquery.AppendLine("(")
                Strquery.AppendLine("com_member_id        ")
                Strquery.AppendLine(",com_pc_id            ")
                Strquery.AppendLine(",tpl_id               ")
                Strquery.AppendLine(",tpl_nm               ")
                Strquery.AppendLine(",entry_type           ")
                Strquery.AppendLine(",meisai_no            ")
                Strquery.AppendLine(",shohin_cd            ")
                Strquery.AppendLine(",shohin_nm            ")
                Strquery.AppendLine(",shohin_suryo         ")
                Strquery.AppendLine(",shohin_jyuryo        ")
                Strquery.AppendLine(",shohin_tanka         ")
                Strquery.AppendLine(",tax_rate_kbn         ")
                Strquery.AppendLine(",shohin_kingaku       ")
                Strquery.AppendLine(",shohin_biko01        ")
                Strquery.AppendLine(",shohin_biko02        ")
                Strquery.AppendLine(",shohin_biko03        ")
                Strquery.AppendLine(",shohin_biko04        ")
                Strquery.AppendLine(",shohin_biko05        ")
                Strquery.AppendLine(",shohin_biko06        ")
                Strquery.AppendLine(",shohin_biko07        ")
                Strquery.AppendLine(",shohin_biko08        ")
                Strquery.AppendLine(",shohin_biko09        ")
                Strquery.AppendLine(",shohin_biko10        ")
                Strquery.AppendLine(",torikomi_syori_kbn   ")
                Strquery.AppendLine(",toroku_ymd           ")
                Strquery.AppendLine(",koshin_ymd           ")
                Strquery.AppendLine(",koshin_login_group_id")
                Strquery.AppendLine(",koshin_login_user_id ")
                Strquery.AppendLine(")VALUES(")
                ' Every row field goes through GetSqlCharForString with the same flag pair, and
                ' the result is placed directly into the SQL text.
                Strquery.AppendLine(SqlHelper.GetSqlCharForString(Detil.m_Detail.com_member_id, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.com_pc_id, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.tpl_id, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.tpl_nm, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.entry_type, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.meisai_no, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_cd, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_nm, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_suryo, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_jyuryo, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_tanka, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.tax_rate_kbn, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_kingaku, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_biko01, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_biko02, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_biko03, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_biko04, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_biko05, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_biko06, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_biko07, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_biko08, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_biko09, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.shohin_biko10, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.torikomi_syori_kbn, False, True))
                ' toroku_ymd and koshin_ymd are both filled here from ConvertSqlDate, so any value
                ' the row object holds for them is not used.
                Strquery.AppendLine("," & SqlHelper.ConvertSqlDate() & " ")
                Strquery.AppendLine("," & SqlHelper.ConvertSqlDate() & " ")
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.koshin_login_group_id, False, True))
                Strquery.AppendLine("," & SqlHelper.GetSqlCharForString(Detil.m_Detail.koshin_login_user_id, False, True))
                Strquery.AppendLine(")")
                ' Each row is a separate statement. If one fails, the loop stops and rows before
                ' it have already been executed. This method does not begin or end a transaction,
                ' so whether those rows persist depends on dAccess.
                prepQuery = dAccess.CreatePreparedQuery(Strquery.ToString())
                prepQuery.ExecuteNoQuery()
                prepQuery.Dispose()
                ' Clearing the reference after Dispose stops the Finally block from disposing the
                ' same query a second time.
                prepQuery = Nothing
            Next
        Catch ex As System.Exception
            ' Rethrows to the caller; the Finally block still runs first.
            Throw ex
        Finally
            ' prepQuery is Nothing when the list is empty, every row has run, or
            ' CreatePreparedQuery failed.
            If prepQuery IsNot Nothing Then
                ' Reached only when ExecuteNoQuery threw for the current row, releasing that
                ' statement.
                prepQuery.Dispose()
            End If
        End Try
    End Sub
End Class
