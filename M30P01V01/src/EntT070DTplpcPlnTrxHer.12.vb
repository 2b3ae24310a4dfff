' Builds SQL text by string concatenation and runs it through a PreparedQuery created from the
' caller's DataAccess, working on template records keyed by member id, PC id and template id.
' UpdateSettingData_2 writes the columns of one SettingRow to T070TplDpcPlnTrxCnf_2.
' DeleteTableData removes one template's rows from a table the caller names, for the member and PC
' held in SystemContext. GetTemplateID computes the next template number from the three
' T070DTplpcPlnTrxHer tables. Each method opens its own command, disposes it in Finally and
' rethrows any failure. None of them begins or commits a transaction, so any grouping of these
' calls has to come from the DataAccess the caller passes in.
Imports Priralor.Connection
Imports System.Text
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Partial Public Class EntT070DTplpcPlnTrxHer
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer

#Region "PublicMethod"

    ''' <summary>
    ''' Updates the stored settings row that matches the row's member id, PC id and template id.
    ''' Every listed column is overwritten from settingRow, so a field left unset on the row is
    ''' written as whatever the helper produces for it rather than keeping its old database value.
    ''' The method reads no result from the statement, so keys that match no row raise no error
    ''' here.
    ''' </summary>
    Public Sub UpdateSettingData_2(ByVal dAccess As DataAccess,
                                   ByVal settingRow As jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070TplDpcPlnTrxCnf.SettingRow)
        Dim sbSql As StringBuilder
        sbSql = New StringBuilder
        ' Starts as Nothing so the Finally block can tell whether CreatePreparedQuery got far
        ' enough to need disposing.
        Dim cmd As PreparedQuery = Nothing


        ' This SET list targets the _2 settings table, not a T070DTplpcPlnTrxHer table.
        sbSql.AppendLine("UPDATE T070TplDpcPlnTrxCnf_2 SET")

        ' The first assignment has no leading comma and every later line starts with one. Adding a
        ' column above this line, or reordering, means moving the comma, or the statement will not
        ' parse.
        sbSql.AppendLine("torikomi_ymd                        = " & SqlHelper.GetSqlCharForString(settingRow.torikomi_ymd, False, True))
        sbSql.AppendLine(",saki_renkeijushin_ymd               = " & SqlHelper.GetSqlCharForString(settingRow.saki_renkeijushin_ymd, False, True))
        sbSql.AppendLine(",syuyaku_ymd                         = " & SqlHelper.GetSqlCharForString(settingRow.syuyaku_ymd, False, True))
        sbSql.AppendLine(",saki_renkeisoshin_ymd               = " & SqlHelper.GetSqlCharForString(settingRow.saki_renkeisoshin_ymd, False, True))
        sbSql.AppendLine(",okuriprint_ymd                      = " & SqlHelper.GetSqlCharForString(settingRow.okuriprint_ymd, False, True))
        sbSql.AppendLine(",hikaeprint_ymd                      = " & SqlHelper.GetSqlCharForString(settingRow.hikaeprint_ymd, False, True))
        sbSql.AppendLine(",yoyakumake_ymd                      = " & SqlHelper.GetSqlCharForString(settingRow.yoyakumake_ymd, False, True))
        sbSql.AppendLine(",khikiukemake_ymd                    = " & SqlHelper.GetSqlCharForString(settingRow.khikiukemake_ymd, False, True))
        sbSql.AppendLine(",unchincalc_ymd                      = " & SqlHelper.GetSqlCharForString(settingRow.unchincalc_ymd, False, True))
        sbSql.AppendLine(",todoke_mailmake_ymd                 = " & SqlHelper.GetSqlCharForString(settingRow.todoke_mailmake_ymd, False, True))
        sbSql.AppendLine(",goirai_mailsoshin_ymd               = " & SqlHelper.GetSqlCharForString(settingRow.goirai_mailsoshin_ymd, False, True))
        sbSql.AppendLine(",sashidashiprint_ymd                 = " & SqlHelper.GetSqlCharForString(settingRow.sashidashiprint_ymd, False, True))
        sbSql.AppendLine(",juryosyoprint_ymd                   = " & SqlHelper.GetSqlCharForString(settingRow.juryosyoprint_ymd, False, True))
        sbSql.AppendLine(",oguchifdmake_ymd                    = " & SqlHelper.GetSqlCharForString(settingRow.oguchifdmake_ymd, False, True))
        sbSql.AppendLine(",okuripreprint_ymd                   = " & SqlHelper.GetSqlCharForString(settingRow.okuripreprint_ymd, False, True))
        sbSql.AppendLine(",khikiuke_sagyo_ymd                  = " & SqlHelper.GetSqlCharForString(settingRow.khikiuke_sagyo_ymd, False, True))
        sbSql.AppendLine(",haikan_sagyo_ymd                    = " & SqlHelper.GetSqlCharForString(settingRow.haikan_sagyo_ymd, False, True))
        sbSql.AppendLine(",jiko_sagyo_ymd                      = " & SqlHelper.GetSqlCharForString(settingRow.jiko_sagyo_ymd, False, True))
        sbSql.AppendLine(",daibikisokin_sagyo_ymd              = " & SqlHelper.GetSqlCharForString(settingRow.daibikisokin_sagyo_ymd, False, True))
        sbSql.AppendLine(",hai_statussyuyaku_cd                = " & SqlHelper.GetSqlCharForString(settingRow.hai_statussyuyaku_cd, False, True))
        sbSql.AppendLine(",hai_statusmeisai_cd                 = " & SqlHelper.GetSqlCharForString(settingRow.hai_statusmeisai_cd, False, True))
        sbSql.AppendLine(",syukkamotosaki_kbn                  = " & SqlHelper.GetSqlCharForString(settingRow.syukkamotosaki_kbn, False, True))
        sbSql.AppendLine(",input_kbn                           = " & SqlHelper.GetSqlCharForString(settingRow.input_kbn, False, True))
        sbSql.AppendLine(",input_hojo_kbn                      = " & SqlHelper.GetSqlCharForString(settingRow.input_hojo_kbn, False, True))
        sbSql.AppendLine(",unchin_siyo_kbn                     = " & SqlHelper.GetSqlCharForString(settingRow.unchin_siyo_kbn, False, True))
        sbSql.AppendLine(",yumail_spsiyo_kbn                   = " & SqlHelper.GetSqlCharForString(settingRow.yumail_spsiyo_kbn, False, True))
        sbSql.AppendLine(",trans_sokosu_suryo                  = " & SqlHelper.GetSqlCharForString(settingRow.trans_sokosu_suryo, False, True))
        sbSql.AppendLine(",trans_fukusuko_suryo                = " & SqlHelper.GetSqlCharForString(settingRow.trans_fukusuko_suryo, False, True))
        sbSql.AppendLine(",trans_daibiki_shinadai_kingaku      = " & SqlHelper.GetSqlCharForString(settingRow.trans_daibiki_shinadai_kingaku, False, True))
        sbSql.AppendLine(",trans_daibiki_shinashohizei_kingaku = " & SqlHelper.GetSqlCharForString(settingRow.trans_daibiki_shinashohizei_kingaku, False, True))
        sbSql.AppendLine(",trans_kamotsu_amn                   = " & SqlHelper.GetSqlCharForString(settingRow.trans_kamotsu_amn, False, True))
        sbSql.AppendLine(",trans_shohin_jyuryo                 = " & SqlHelper.GetSqlCharForString(settingRow.trans_shohin_jyuryo, False, True))
        sbSql.AppendLine(",trans_shikii_jyuryo                 = " & SqlHelper.GetSqlCharForString(settingRow.trans_shikii_jyuryo, False, True))
        sbSql.AppendLine(",trans_songaiyosyo_amn               = " & SqlHelper.GetSqlCharForString(settingRow.trans_songaiyosyo_amn, False, True))
        sbSql.AppendLine(",meisai_no                           = " & SqlHelper.GetSqlCharForString(settingRow.meisai_no, False, True))
        sbSql.AppendLine(",shohin_cd                           = " & SqlHelper.GetSqlCharForString(settingRow.shohin_cd, False, True))
        sbSql.AppendLine(",shohin_nm                           = " & SqlHelper.GetSqlCharForString(settingRow.shohin_nm, False, True))
        sbSql.AppendLine(",shohin_suryo                        = " & SqlHelper.GetSqlCharForString(settingRow.shohin_suryo, False, True))
        sbSql.AppendLine(",shohin_tanka                        = " & SqlHelper.GetSqlCharForString(settingRow.shohin_tanka, False, True))
        sbSql.AppendLine(",tax_rate_kbn                        = " & SqlHelper.GetSqlCharForString(settingRow.tax_rate_kbn, False, True))
        sbSql.AppendLine(",shohin_kingaku                      = " & SqlHelper.GetSqlCharForString(settingRow.shohin_kingaku, False, True))
        sbSql.AppendLine(",shohin_biko01                       = " & SqlHelper.GetSqlCharForString(settingRow.shohin_biko01, False, True))
        sbSql.AppendLine(",shohin_biko02                       = " & SqlHelper.GetSqlCharForString(settingRow.shohin_biko02, False, True))
        sbSql.AppendLine(",shohin_biko03                       = " & SqlHelper.GetSqlCharForString(settingRow.shohin_biko03, False, True))
        sbSql.AppendLine(",shohin_biko04                       = " & SqlHelper.GetSqlCharForString(settingRow.shohin_biko04, False, True))
        sbSql.AppendLine(",shohin_biko05                       = " & SqlHelper.GetSqlCharForString(settingRow.shohin_biko05, False, True))
        sbSql.AppendLine(",shohin_biko06                       = " & SqlHelper.GetSqlCharForString(settingRow.shohin_biko06, False, True))
        sbSql.AppendLine(",shohin_biko07                       = " & SqlHelper.GetSqlCharForString(settingRow.shohin_biko07, False, True))
        sbSql.AppendLine(",shohin_biko08                       = " & SqlHelper.GetSqlCharForString(settingRow.shohin_biko08, False, True))
        sbSql.AppendLine(",shohin_biko09                       = " & SqlHelper.GetSqlCharForString(settingRow.shohin_biko09, False, True))
        sbSql.AppendLine(",shohin_biko10                       = " & SqlHelper.GetSqlCharForString(settingRow.shohin_biko10, False, True))
        sbSql.AppendLine(",grp_moto_member                     = " & SqlHelper.GetSqlCharForString(settingRow.grp_moto_member, False, True))
        sbSql.AppendLine(",grp_saki_renkei                     = " & SqlHelper.GetSqlCharForString(settingRow.grp_saki_renkei, False, True))
        sbSql.AppendLine(",grp_syuka                           = " & SqlHelper.GetSqlCharForString(settingRow.grp_syuka, False, True))
        sbSql.AppendLine(",grp_kanri                           = " & SqlHelper.GetSqlCharForString(settingRow.grp_kanri, False, True))
        sbSql.AppendLine(",grp_yubin_sbt                       = " & SqlHelper.GetSqlCharForString(settingRow.grp_yubin_sbt, False, True))
        sbSql.AppendLine(",grp_daibiki                         = " & SqlHelper.GetSqlCharForString(settingRow.grp_daibiki, False, True))
        sbSql.AppendLine(",grp_leisure                         = " & SqlHelper.GetSqlCharForString(settingRow.grp_leisure, False, True))
        sbSql.AppendLine(",grp_todoke_group                    = " & SqlHelper.GetSqlCharForString(settingRow.grp_todoke_group, False, True))
        sbSql.AppendLine(",grp_todoke                          = " & SqlHelper.GetSqlCharForString(settingRow.grp_todoke, False, True))
        sbSql.AppendLine(",grp_goirai                          = " & SqlHelper.GetSqlCharForString(settingRow.grp_goirai, False, True))
        sbSql.AppendLine(",grp_kiji                            = " & SqlHelper.GetSqlCharForString(settingRow.grp_kiji, False, True))
        sbSql.AppendLine(",grp_set_shohin                      = " & SqlHelper.GetSqlCharForString(settingRow.grp_set_shohin, False, True))
        sbSql.AppendLine(",grp_shohin                          = " & SqlHelper.GetSqlCharForString(settingRow.grp_shohin, False, True))
        sbSql.AppendLine(",grp_body                            = " & SqlHelper.GetSqlCharForString(settingRow.grp_body, False, True))
        sbSql.AppendLine(",grp_haitatsushitei                  = " & SqlHelper.GetSqlCharForString(settingRow.grp_haitatsushitei, False, True))
        sbSql.AppendLine(",grp_unchin                          = " & SqlHelper.GetSqlCharForString(settingRow.grp_unchin, False, True))
        sbSql.AppendLine(",grp_free                            = " & SqlHelper.GetSqlCharForString(settingRow.grp_free, False, True))
        sbSql.AppendLine(",del_kbn                             = " & SqlHelper.GetSqlCharForString(settingRow.del_kbn, False, True))
        ' The update timestamp comes from SqlHelper.ConvertSqlDate, not from settingRow, so any
        ' koshin_ymd value already on the row is ignored.
        sbSql.AppendLine(",koshin_ymd                          = " & SqlHelper.ConvertSqlDate() & " ")
        sbSql.AppendLine(",koshin_login_group_id               = " & SqlHelper.GetSqlCharForString(settingRow.koshin_login_group_id, False, True))
        sbSql.AppendLine(",koshin_login_user_id                = " & SqlHelper.GetSqlCharForString(settingRow.koshin_login_user_id, False, True))

        ' These spare and convenience-store columns are appended after the login ids. Their
        ' position in the SET list has no effect on the result.
        sbSql.AppendLine(",field_yobi01                         = " & SqlHelper.GetSqlCharForString(settingRow.field_yobi01, False, True))
        sbSql.AppendLine(",field_yobi02                         = " & SqlHelper.GetSqlCharForString(settingRow.field_yobi02, False, True))
        sbSql.AppendLine(",field_yobi03                         = " & SqlHelper.GetSqlCharForString(settingRow.field_yobi03, False, True))
        sbSql.AppendLine(",field_yobi04                         = " & SqlHelper.GetSqlCharForString(settingRow.field_yobi04, False, True))
        sbSql.AppendLine(",field_yobi05                         = " & SqlHelper.GetSqlCharForString(settingRow.field_yobi05, False, True))
        sbSql.AppendLine(",field_yobi06                         = " & SqlHelper.GetSqlCharForString(settingRow.field_yobi06, False, True))
        sbSql.AppendLine(",field_yobi07                         = " & SqlHelper.GetSqlCharForString(settingRow.field_yobi07, False, True))
        sbSql.AppendLine(",field_yobi08                         = " & SqlHelper.GetSqlCharForString(settingRow.field_yobi08, False, True))
        sbSql.AppendLine(",field_yobi09                         = " & SqlHelper.GetSqlCharForString(settingRow.field_yobi09, False, True))
        sbSql.AppendLine(",field_yobi10                         = " & SqlHelper.GetSqlCharForString(settingRow.field_yobi10, False, True))
        sbSql.AppendLine(",cvs_hanbetsu_cd                      = " & SqlHelper.GetSqlCharForString(settingRow.cvs_hanbetsu_cd, False, True))
        sbSql.AppendLine(",cvs_gyosya_cd                        = " & SqlHelper.GetSqlCharForString(settingRow.cvs_gyosya_cd, False, True))
        sbSql.AppendLine(",cvs_cvs_cd                           = " & SqlHelper.GetSqlCharForString(settingRow.cvs_cvs_cd, False, True))
        sbSql.AppendLine(",cvs_tenpo_cd                         = " & SqlHelper.GetSqlCharForString(settingRow.cvs_tenpo_cd, False, True))
        ' The constant 1=1 lets every key condition below begin with AND, so conditions can be
        ' added or removed without special-casing the first one.
        sbSql.AppendLine("WHERE 1=1")
        ' The three key columns appear only in the WHERE clause and never in SET, so this method
        ' cannot change a row's identity.
        sbSql.AppendLine("AND com_member_id = " & SqlHelper.GetSqlCharForString(settingRow.com_member_id, False, True))
        sbSql.AppendLine("AND com_pc_id = " & SqlHelper.GetSqlCharForString(settingRow.com_pc_id, False, True))
        ' The template id goes through the number formatter while the other two keys go through
        ' the string formatter, matching how the other methods in this class filter tpl_id.
        sbSql.AppendLine("AND tpl_id = " & SqlHelper.GetSqlCharForNumber(settingRow.tpl_id))

        Try

            cmd = dAccess.CreatePreparedQuery(sbSql.ToString)
            cmd.ExecuteNoQuery()

        Catch ex As Exception
            Throw ex
        Finally
            ' Runs whether the update succeeded or failed. If CreatePreparedQuery itself threw,
            ' cmd is still Nothing and nothing is disposed.
            If Not cmd Is Nothing Then cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes one template's rows from whichever table argTableNm names. Only the template id
    ''' comes from the caller. The member and PC ids are read from SystemContext, so the call always
    ''' acts on the currently configured member and PC, never on ids taken from a row.
    ''' </summary>
    Public Sub DeleteTableData(ByVal dAccess As DataAccess, ByVal argTpl_id As String, ByVal argTableNm As String)
        Dim sbSql As StringBuilder
        sbSql = New StringBuilder
        Dim cmd As PreparedQuery = Nothing

        ' The table name is placed into the statement text exactly as passed, with no formatting
        ' helper around it, so it must already be a valid table name in SQL.
        sbSql.AppendLine("DELETE FROM " & argTableNm)
        sbSql.AppendLine("WHERE 1=1")
        ' Uses the one-argument form of GetSqlCharForString, unlike the three-argument form used
        ' in UpdateSettingData_2. Changes to either call should keep each method consistent with
        ' how its rows were written.
        sbSql.AppendLine("AND com_member_id = " & SqlHelper.GetSqlCharForString(Z01I01V01.Configuration.SystemContext.ComMemberID))
        sbSql.AppendLine("AND com_pc_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        ' argTpl_id arrives as a String but is formatted as a number, matching the tpl_id
        ' condition in UpdateSettingData_2.
        sbSql.AppendLine("AND tpl_id = " & SqlHelper.GetSqlCharForNumber(argTpl_id))
        Try
            cmd = dAccess.CreatePreparedQuery(sbSql.ToString)
            cmd.ExecuteNoQuery()

        Catch ex As Exception
            Throw ex
        Finally
            If Not cmd Is Nothing Then cmd.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' 機能：テンプレートNO（T070DTplpcPlnTrxHer_1）を取得する
    ''' </summary>
    Public Function GetTemplateID(ByVal dAccess As DataAccess,
                                ByVal com_member_id As String, _
                                ByVal com_pc_id As String) As String

        Dim getDr As DataRow = Nothing
        ' strReturn is set on both branches of the Try before the Return, and any exception leaves
        ' the method through the rethrow, so it is never returned unassigned.
        Dim strReturn As String
        Dim sbSql As StringBuilder
        Dim cmd As PreparedQuery = Nothing

        sbSql = New StringBuilder

        sbSql.AppendLine(" SELECT              ")
        ' The next template number is the highest existing tpl_id plus one. For example, if the
        ' highest tpl_id for this member and PC is 7, the query yields 8.
        sbSql.AppendLine("  MAX(T1.tpl_id) + 1    ")
        sbSql.AppendLine(" FROM                ")
        sbSql.AppendLine(" T070DTplpcPlnTrxHer_1 AS T1")
        ' T2 and T3 are joined to T1 only on member id and PC id, not on tpl_id. The join can
        ' repeat T1 rows, which does not change MAX. But if either T2 or T3 has no row for this
        ' member and PC, the join is empty even when T1 has rows.
        sbSql.AppendLine(" ,T070DTplpcPlnTrxHer_2 AS T2")
        sbSql.AppendLine(" ,T070DTplpcPlnTrxHer_3 AS T3")
        ' Whatever SqlHelper.LockTable emits is placed after the last table in the FROM list and
        ' before WHERE. Moving this line would place its text among the filter conditions instead.
        sbSql.AppendLine(SqlHelper.LockTable())
        sbSql.AppendLine(" WHERE 1 = 1         ")
        sbSql.AppendLine(" AND T1.com_member_id = T2.com_member_id")
        sbSql.AppendLine(" AND T2.com_member_id = T3.com_member_id")
        sbSql.AppendLine(" AND T1.com_pc_id = T2.com_pc_id")
        sbSql.AppendLine(" AND T2.com_pc_id = T3.com_pc_id")
        ' Only T1 is filtered on the arguments. The join conditions above carry the same member
        ' and PC ids over to T2 and T3.
        sbSql.AppendLine(" AND T1.com_member_id = " & SqlHelper.GetSqlCharForString(com_member_id))
        sbSql.AppendLine(" AND T1.com_pc_id = " & SqlHelper.GetSqlCharForString(com_pc_id))

        Try
            cmd = dAccess.CreatePreparedQuery(sbSql.ToString)

            ' An aggregate with no GROUP BY returns one row even when no rows match. In that case
            ' MAX is NULL, NULL plus one is NULL, and the value returned depends on how
            ' DBHelper.GetInt treats a NULL.
            getDr = cmd.GetFirstRow()

            ' Returns "0" only when GetFirstRow gives back no row at all. An empty join reaches
            ' the Else branch with a NULL value, as described above.
            If getDr Is Nothing Then
                strReturn = "0"
            Else
                ' The number is returned as a String, for example "8" in the case above, so
                ' callers that need arithmetic must parse it again.
                strReturn = DBHelper.GetInt(getDr(0)).ToString
            End If
        Catch ex As Exception
            Throw ex
        Finally
            If Not cmd Is Nothing Then cmd.Dispose()
        End Try

        ' The result is only a computed value. Nothing is inserted here, so two callers that run
        ' this before either one inserts can get the same number unless the caller's DataAccess
        ' and LockTable keep them apart.
        Return strReturn

    End Function

#End Region

End Class
