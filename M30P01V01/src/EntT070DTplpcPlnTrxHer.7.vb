Option Strict Off
Imports System.Text
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility.SqlHelper
Imports Priralor.Connection

Partial Public Class EntT070DTplpcPlnTrxHer
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer

#Region "戻り用データ－更新系処理"

    ''' <summary>
    ''' Writes the header fields of one row from the given HeadRow back to table
    ''' T070DTplpcPlnTrxHer_1 in a single UPDATE statement. Each value is turned into SQL text by
    ''' GetSqlCharForString or GetSqlCharForNumber and joined into the statement. The statement then
    ''' runs as a prepared query created from the DataAccess the caller passes in. The row is found
    ''' by com_member_id, com_pc_id and tpl_id, which are only matched and are not in the SET list,
    ''' so this method never changes a row's key. Nothing is returned: failures come back to the
    ''' caller as exceptions, and the query object is disposed on both paths.
    ''' </summary>
    Public Sub UpdateHeadData_1(ByVal dAccess As DataAccess, _
                                ByVal ProductRow As jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer.HeadRow)

        ' The whole statement is built as one text with values placed inline. Each AppendLine ends
        ' its piece with a newline, so every column assignment sits on its own line of the SQL.
        Dim command As New StringBuilder
        ' Starts as Nothing so that the Finally block can tell whether CreatePreparedQuery got far
        ' enough to produce an object that needs disposing.
        Dim pQuery As PreparedQuery = Nothing

        '固定処理
        command.AppendLine("UPDATE T070DTplpcPlnTrxHer_1 SET")
        ' Only this first assignment has no leading comma, and every later one starts with a
        ' comma. If columns are reordered or this one is removed, the new first line must drop its
        ' comma. Traced, the text begins "UPDATE T070DTplpcPlnTrxHer_1 SET", then "tpl_nm =
        ' <value>" on the next line, then ",entry_type = <value>".
        command.AppendLine("tpl_nm                      = " & GetSqlCharForString(ProductRow.tpl_nm, False, True))
        ' Every SET column passes through GetSqlCharForString with the same two extra arguments,
        ' False and True. A new column should normally be added the same way, with a leading
        ' comma, so it is formatted like its neighbours.
        command.AppendLine(",entry_type                 = " & GetSqlCharForString(ProductRow.entry_type, False, True))
        command.AppendLine(",moto_commember_id          = " & GetSqlCharForString(ProductRow.moto_commember_id, False, True))
        command.AppendLine(",moto_pc_id                 = " & GetSqlCharForString(ProductRow.moto_pc_id, False, True))
        command.AppendLine(",moto_login_group_id        = " & GetSqlCharForString(ProductRow.moto_login_group_id, False, True))
        command.AppendLine(",moto_login_user_id         = " & GetSqlCharForString(ProductRow.moto_login_user_id, False, True))
        command.AppendLine(",moto_login_group_nm        = " & GetSqlCharForString(ProductRow.moto_login_group_nm, False, True))
        command.AppendLine(",moto_login_user_nm         = " & GetSqlCharForString(ProductRow.moto_login_user_nm, False, True))
        command.AppendLine(",moto_zip                   = " & GetSqlCharForString(ProductRow.moto_zip, False, True))
        command.AppendLine(",moto_tel                   = " & GetSqlCharForString(ProductRow.moto_tel, False, True))
        command.AppendLine(",moto_jis                   = " & GetSqlCharForString(ProductRow.moto_jis, False, True))
        command.AppendLine(",moto_adr_banchi            = " & GetSqlCharForString(ProductRow.moto_adr_banchi, False, True))
        command.AppendLine(",moto_adr_gou               = " & GetSqlCharForString(ProductRow.moto_adr_gou, False, True))
        command.AppendLine(",moto_adr_biru              = " & GetSqlCharForString(ProductRow.moto_adr_biru, False, True))
        command.AppendLine(",template_no                = " & GetSqlCharForString(ProductRow.template_no, False, True))
        command.AppendLine(",todoke_group_cd            = " & GetSqlCharForString(ProductRow.todoke_group_cd, False, True))
        command.AppendLine(",syori_no                   = " & GetSqlCharForString(ProductRow.syori_no, False, True))
        command.AppendLine(",okyakusama_kanri_no        = " & GetSqlCharForString(ProductRow.okyakusama_kanri_no, False, True))
        command.AppendLine(",tsuiseki_no                = " & GetSqlCharForString(ProductRow.tsuiseki_no, False, True))
        command.AppendLine(",daihyo_tsuiseki_no         = " & GetSqlCharForString(ProductRow.daihyo_tsuiseki_no, False, True))
        ' The date-named columns (uketsuke_ymd, haisoyoteidd_ymd, hassou_ymd and the two kigen
        ' dates) also go through the string helper, so they are written in the same form as the
        ' text fields and not through the numeric helper.
        command.AppendLine(",uketsuke_ymd               = " & GetSqlCharForString(ProductRow.uketsuke_ymd, False, True))
        command.AppendLine(",haisoyoteidd_ymd           = " & GetSqlCharForString(ProductRow.haisoyoteidd_ymd, False, True))
        command.AppendLine(",haisoyoteitime_kbn         = " & GetSqlCharForString(ProductRow.haisoyoteitime_kbn, False, True))
        command.AppendLine(",hassou_ymd                 = " & GetSqlCharForString(ProductRow.hassou_ymd, False, True))
        command.AppendLine(",syukka_kigen_ymd           = " & GetSqlCharForString(ProductRow.syukka_kigen_ymd, False, True))
        command.AppendLine(",tochaku_kigen_ymd          = " & GetSqlCharForString(ProductRow.tochaku_kigen_ymd, False, True))
        command.AppendLine(",yubin_sbt                  = " & GetSqlCharForString(ProductRow.yubin_sbt, False, True))
        command.AppendLine(",horei_sbt                  = " & GetSqlCharForString(ProductRow.horei_sbt, False, True))
        command.AppendLine(",motochaku_sbt              = " & GetSqlCharForString(ProductRow.motochaku_sbt, False, True))
        command.AppendLine(",daibiki_sbt                = " & GetSqlCharForString(ProductRow.daibiki_sbt, False, True))
        command.AppendLine(",kakitome_security_sbt      = " & GetSqlCharForString(ProductRow.kakitome_security_sbt, False, True))
        command.AppendLine(",print_no                   = " & GetSqlCharForString(ProductRow.print_no, False, True))
        command.AppendLine(",todoke_kokyaku_key_cd      = " & GetSqlCharForString(ProductRow.todoke_kokyaku_key_cd, False, True))
        command.AppendLine(",todoke_kokyaku_zip         = " & GetSqlCharForString(ProductRow.todoke_kokyaku_zip, False, True))
        command.AppendLine(",todoke_kokyaku_adr1        = " & GetSqlCharForString(ProductRow.todoke_kokyaku_adr1, False, True))
        command.AppendLine(",todoke_kokyaku_adr2        = " & GetSqlCharForString(ProductRow.todoke_kokyaku_adr2, False, True))
        command.AppendLine(",todoke_kokyaku_adr3        = " & GetSqlCharForString(ProductRow.todoke_kokyaku_adr3, False, True))
        command.AppendLine(",todoke_kokyaku1_nm         = " & GetSqlCharForString(ProductRow.todoke_kokyaku1_nm, False, True))
        command.AppendLine(",todoke_kokyaku2_nm         = " & GetSqlCharForString(ProductRow.todoke_kokyaku2_nm, False, True))
        command.AppendLine(",todoke_kokyakukana1_kn     = " & GetSqlCharForString(ProductRow.todoke_kokyakukana1_kn, False, True))
        command.AppendLine(",todoke_kokyakukana2_kn     = " & GetSqlCharForString(ProductRow.todoke_kokyakukana2_kn, False, True))
        command.AppendLine(",todoke_keisho_kbn          = " & GetSqlCharForString(ProductRow.todoke_keisho_kbn, False, True))
        command.AppendLine(",todoke_kokyaku_tel         = " & GetSqlCharForString(ProductRow.todoke_kokyaku_tel, False, True))
        command.AppendLine(",todoke_mail1_adr           = " & GetSqlCharForString(ProductRow.todoke_mail1_adr, False, True))
        command.AppendLine(",todoke_mail1_sbt           = " & GetSqlCharForString(ProductRow.todoke_mail1_sbt, False, True))
        command.AppendLine(",todoke_mail2_adr           = " & GetSqlCharForString(ProductRow.todoke_mail2_adr, False, True))
        command.AppendLine(",todoke_mail2_sbt           = " & GetSqlCharForString(ProductRow.todoke_mail2_sbt, False, True))
        command.AppendLine(",todoke_kyokudome_kbn       = " & GetSqlCharForString(ProductRow.todoke_kyokudome_kbn, False, True))
        command.AppendLine(",todoke_kyokudome_zip       = " & GetSqlCharForString(ProductRow.todoke_kyokudome_zip, False, True))
        command.AppendLine(",todoke_kyokudome_shiten_nm = " & GetSqlCharForString(ProductRow.todoke_kyokudome_shiten_nm, False, True))
        command.AppendLine(",todoke_kyokudome_adr       = " & GetSqlCharForString(ProductRow.todoke_kyokudome_adr, False, True))
        command.AppendLine(",todoke_kyokudomemail_kbn   = " & GetSqlCharForString(ProductRow.todoke_kyokudomemail_kbn, False, True))
        command.AppendLine(",todoke_haitatsumail_kbn    = " & GetSqlCharForString(ProductRow.todoke_haitatsumail_kbn, False, True))
        command.AppendLine(",todoke_saihaitatsumail_kbn = " & GetSqlCharForString(ProductRow.todoke_saihaitatsumail_kbn, False, True))
        command.AppendLine(",todoke_kokyaku_jis         = " & GetSqlCharForString(ProductRow.todoke_kokyaku_jis, False, True))
        command.AppendLine(",todoke_customerbar_cd      = " & GetSqlCharForString(ProductRow.todoke_customerbar_cd, False, True))
        command.AppendLine(",goirai_kokyaku_key_cd      = " & GetSqlCharForString(ProductRow.goirai_kokyaku_key_cd, False, True))
        command.AppendLine(",goirai_riyo_doitsu_kbn     = " & GetSqlCharForString(ProductRow.goirai_riyo_doitsu_kbn, False, True))
        command.AppendLine(",goirai_syuka_doitsu_kbn    = " & GetSqlCharForString(ProductRow.goirai_syuka_doitsu_kbn, False, True))
        command.AppendLine(",goirai_kokyaku_zip         = " & GetSqlCharForString(ProductRow.goirai_kokyaku_zip, False, True))
        command.AppendLine(",goirai_kokyaku_adr1        = " & GetSqlCharForString(ProductRow.goirai_kokyaku_adr1, False, True))
        command.AppendLine(",goirai_kokyaku_adr2        = " & GetSqlCharForString(ProductRow.goirai_kokyaku_adr2, False, True))
        command.AppendLine(",goirai_kokyaku_adr3        = " & GetSqlCharForString(ProductRow.goirai_kokyaku_adr3, False, True))
        command.AppendLine(",goirai_kokyaku1_nm         = " & GetSqlCharForString(ProductRow.goirai_kokyaku1_nm, False, True))
        command.AppendLine(",goirai_kokyaku2_nm         = " & GetSqlCharForString(ProductRow.goirai_kokyaku2_nm, False, True))
        command.AppendLine(",goirai_kokyakukana1_kn     = " & GetSqlCharForString(ProductRow.goirai_kokyakukana1_kn, False, True))
        command.AppendLine(",goirai_kokyakukana2_kn     = " & GetSqlCharForString(ProductRow.goirai_kokyakukana2_kn, False, True))
        command.AppendLine(",goirai_keisho_kbn          = " & GetSqlCharForString(ProductRow.goirai_keisho_kbn, False, True))
        command.AppendLine(",goirai_kokyaku_tel         = " & GetSqlCharForString(ProductRow.goirai_kokyaku_tel, False, True))
        command.AppendLine(",goirai_mail1_adr           = " & GetSqlCharForString(ProductRow.goirai_mail1_adr, False, True))
        command.AppendLine(",goirai_mail1_sbt           = " & GetSqlCharForString(ProductRow.goirai_mail1_sbt, False, True))
        command.AppendLine(",goirai_mail2_adr           = " & GetSqlCharForString(ProductRow.goirai_mail2_adr, False, True))
        command.AppendLine(",goirai_mail2_sbt           = " & GetSqlCharForString(ProductRow.goirai_mail2_sbt, False, True))
        command.AppendLine(",goirai_niokurishiji_kbn    = " & GetSqlCharForString(ProductRow.goirai_niokurishiji_kbn, False, True))
        command.AppendLine(",goirai_todokemail_kbn      = " & GetSqlCharForString(ProductRow.goirai_todokemail_kbn, False, True))
        command.AppendLine(",goirai_todokehagaki_kbn    = " & GetSqlCharForString(ProductRow.goirai_todokehagaki_kbn, False, True))
        command.AppendLine(",goirai_kokyaku_jis         = " & GetSqlCharForString(ProductRow.goirai_kokyaku_jis, False, True))
        command.AppendLine(",goirai_customerbar_cd      = " & GetSqlCharForString(ProductRow.goirai_customerbar_cd, False, True))
        command.AppendLine(",goirai_mailriyo_kbn        = " & GetSqlCharForString(ProductRow.goirai_mailriyo_kbn, False, True))

        'Where条件
        command.AppendLine("WHERE 1=1")
        ' Because the condition before this line is "WHERE 1=1", every key condition can start
        ' with AND. Conditions can then be added or removed without special-casing the first one.
        ' These key values use the one-argument form of GetSqlCharForString, without the False,
        ' True pair used in SET.
        command.AppendLine("AND com_member_id = " & GetSqlCharForString(ProductRow.com_member_id))
        command.AppendLine("AND com_pc_id = " & GetSqlCharForString(ProductRow.com_pc_id))
        ' tpl_id is the one value formatted by GetSqlCharForNumber instead of the string helper.
        ' Together with the two conditions above, it narrows the update to rows matching all three
        ' keys. If no row matches, the UPDATE changes nothing, and this method does not read any
        ' result to report that.
        command.AppendLine("AND tpl_id = " & GetSqlCharForNumber(ProductRow.tpl_id))

        ' The Try covers both building the prepared query and running it. No transaction is opened
        ' or committed here, so whether the change is kept is decided by how the caller's
        ' DataAccess is set up.
        Try
            ' The finished StringBuilder text becomes the query as is. It contains no separate
            ' parameters, because every value is already embedded in the text.
            pQuery = dAccess.CreatePreparedQuery(command.ToString)
            'sqlの実行
            pQuery.ExecuteNoQuery()
        Catch ex As System.Exception
            ' Any failure from creating or executing the query goes back to the caller as the same
            ' exception object. The Finally block still runs before it leaves.
            Throw ex
        Finally
            ' pQuery stays Nothing when CreatePreparedQuery itself threw, and this check keeps
            ' Dispose from being called in that case.
            If pQuery IsNot Nothing Then
                ' Disposing here releases the prepared query after both successful and failed
                ' runs, so no query object is held past this call.
                pQuery.Dispose()
            End If
        End Try
    End Sub

#End Region

End Class
