' Builds and runs a single-row INSERT into table T070DTplpcPlnTrxHer_1 from the properties of a
' HeadRow, as part of the partial class EntT070DTplpcPlnTrxHer. InsertHeadData_1 assembles the
' whole statement text in a StringBuilder, turning each HeadRow property into SQL text with
' SqlHelper.GetSqlCharForString. It then hands the finished string to the caller's DataAccess as a
' prepared query and executes it. The column list and the VALUES list are two parallel runs of
' lines, and their order alone pairs each column with its value. No state is kept between calls,
' and the DataAccess connection is supplied by the caller and left open for it.
#Region " Imports句 "

Imports System.Text
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports Priralor.Connection

Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

#End Region

Partial Public Class EntT070DTplpcPlnTrxHer
    Inherits T070DTplpcPlnTrxHer

    '************************************************************
    '*@Method Name   :public void InsertHeadData_1(DataAccess dAccess, HeadRow ProductRow)
    '*@Description   :INSERT文の定義を行う。(T070DTplpcPlnTrxHerにINSERTを行う) 
    '*@Param         :dAccess:DB接続クラス
    '*                :ProductRow:INSERTを行う追加・更新不可キー
    '*@Return        :なし
    '*****************************************************************
    Public Sub InsertHeadData_1(ByVal dAccess As DataAccess, ByVal ProductRow As HeadRow)

        ' Holds the complete statement text. AppendLine adds a line break after each piece, and
        ' the padding spaces and breaks are only whitespace to the SQL parser, so they do not
        ' change the meaning of the statement.
        Dim sql As New StringBuilder
        ' Starts as Nothing so the Finally block can tell whether CreatePreparedQuery returned an
        ' object. If creation throws, query stays Nothing and there is nothing to dispose.
        Dim query As PreparedQuery = Nothing

        ' The target is the _1 table, not the T070DTplpcPlnTrxHer name the base class carries.
        ' Because the columns are named explicitly, any table column not listed here is left to
        ' the database's own default handling, and the statement fails if the table lacks any of
        ' the listed names.
        sql.AppendLine("INSERT INTO T070DTplpcPlnTrxHer_1 ")
        sql.AppendLine("(")
        ' Column names are written one per line in a fixed order. The first has no leading comma
        ' and each later one starts with one, so adding a column means adding a ",name" line here
        ' and a matching value line at the same position in the VALUES list.
        sql.AppendLine("com_member_id                               ")
        sql.AppendLine(",com_pc_id                                   ")
        sql.AppendLine(",tpl_id                                      ")
        sql.AppendLine(",tpl_nm                                      ")
        sql.AppendLine(",entry_type                                  ")
        ' The moto_ columns (member, PC, login group and user, zip, tel, jis and address parts)
        ' form one block, and their order must match the moto_ value lines exactly.
        sql.AppendLine(",moto_commember_id                           ")
        sql.AppendLine(",moto_pc_id                                  ")
        sql.AppendLine(",moto_login_group_id                         ")
        sql.AppendLine(",moto_login_user_id                          ")
        sql.AppendLine(",moto_login_group_nm                         ")
        sql.AppendLine(",moto_login_user_nm                          ")
        sql.AppendLine(",moto_zip                                    ")
        sql.AppendLine(",moto_tel                                    ")
        sql.AppendLine(",moto_jis                                    ")
        sql.AppendLine(",moto_adr_banchi                             ")
        sql.AppendLine(",moto_adr_gou                                ")
        sql.AppendLine(",moto_adr_biru                               ")
        sql.AppendLine(",template_no                                 ")
        sql.AppendLine(",todoke_group_cd                             ")
        sql.AppendLine(",syori_no                                    ")
        sql.AppendLine(",okyakusama_kanri_no                         ")
        sql.AppendLine(",tsuiseki_no                                 ")
        sql.AppendLine(",daihyo_tsuiseki_no                          ")
        sql.AppendLine(",uketsuke_ymd                                ")
        sql.AppendLine(",haisoyoteidd_ymd                            ")
        sql.AppendLine(",haisoyoteitime_kbn                          ")
        sql.AppendLine(",hassou_ymd                                  ")
        sql.AppendLine(",syukka_kigen_ymd                            ")
        sql.AppendLine(",tochaku_kigen_ymd                           ")
        sql.AppendLine(",yubin_sbt                                   ")
        sql.AppendLine(",horei_sbt                                   ")
        sql.AppendLine(",motochaku_sbt                               ")
        sql.AppendLine(",daibiki_sbt                                 ")
        sql.AppendLine(",kakitome_security_sbt                       ")
        sql.AppendLine(",print_no                                    ")
        sql.AppendLine(",todoke_kokyaku_key_cd                       ")
        sql.AppendLine(",todoke_kokyaku_zip                          ")
        sql.AppendLine(",todoke_kokyaku_adr1                         ")
        sql.AppendLine(",todoke_kokyaku_adr2                         ")
        sql.AppendLine(",todoke_kokyaku_adr3                         ")
        sql.AppendLine(",todoke_kokyaku1_nm                          ")
        sql.AppendLine(",todoke_kokyaku2_nm                          ")
        sql.AppendLine(",todoke_kokyakukana1_kn                      ")
        sql.AppendLine(",todoke_kokyakukana2_kn                      ")
        sql.AppendLine(",todoke_keisho_kbn                           ")
        sql.AppendLine(",todoke_kokyaku_tel                          ")
        sql.AppendLine(",todoke_mail1_adr                            ")
        sql.AppendLine(",todoke_mail1_sbt                            ")
        sql.AppendLine(",todoke_mail2_adr                            ")
        sql.AppendLine(",todoke_mail2_sbt                            ")
        sql.AppendLine(",todoke_kyokudome_kbn                        ")
        sql.AppendLine(",todoke_kyokudome_zip                        ")
        sql.AppendLine(",todoke_kyokudome_shiten_nm                  ")
        sql.AppendLine(",todoke_kyokudome_adr                        ")
        sql.AppendLine(",todoke_kyokudomemail_kbn                    ")
        sql.AppendLine(",todoke_haitatsumail_kbn                     ")
        sql.AppendLine(",todoke_saihaitatsumail_kbn                  ")
        sql.AppendLine(",todoke_kokyaku_jis                          ")
        sql.AppendLine(",todoke_customerbar_cd                       ")
        sql.AppendLine(",goirai_kokyaku_key_cd                       ")
        sql.AppendLine(",goirai_riyo_doitsu_kbn                      ")
        sql.AppendLine(",goirai_syuka_doitsu_kbn                     ")
        sql.AppendLine(",goirai_kokyaku_zip                          ")
        sql.AppendLine(",goirai_kokyaku_adr1                         ")
        sql.AppendLine(",goirai_kokyaku_adr2                         ")
        sql.AppendLine(",goirai_kokyaku_adr3                         ")
        sql.AppendLine(",goirai_kokyaku1_nm                          ")
        sql.AppendLine(",goirai_kokyaku2_nm                          ")
        sql.AppendLine(",goirai_kokyakukana1_kn                      ")
        sql.AppendLine(",goirai_kokyakukana2_kn                      ")
        sql.AppendLine(",goirai_keisho_kbn                           ")
        sql.AppendLine(",goirai_kokyaku_tel                          ")
        sql.AppendLine(",goirai_mail1_adr                            ")
        sql.AppendLine(",goirai_mail1_sbt                            ")
        sql.AppendLine(",goirai_mail2_adr                            ")
        sql.AppendLine(",goirai_mail2_sbt                            ")
        sql.AppendLine(",goirai_niokurishiji_kbn                     ")
        sql.AppendLine(",goirai_todokemail_kbn                       ")
        sql.AppendLine(",goirai_todokehagaki_kbn                     ")
        sql.AppendLine(",goirai_kokyaku_jis                          ")
        sql.AppendLine(",goirai_customerbar_cd                       ")
        sql.AppendLine(",goirai_mailriyo_kbn                         ")
        ' Closes the column list and opens the value list in a single line. The value list must
        ' end with exactly as many entries as there are columns above, in the same order;
        ' otherwise the database rejects the INSERT on a count mismatch, or each value lands in
        ' its neighbour's column.
        sql.AppendLine(")VALUES(")
        ' The first value has no leading comma, mirroring com_member_id at the head of the column
        ' list. Each value is the text returned by SqlHelper.GetSqlCharForString for one HeadRow
        ' property, called with the second argument omitted and True as the third, and it is
        ' spliced straight into the statement. The query therefore carries literal values rather
        ' than bound parameters.
        sql.AppendLine(SqlHelper.GetSqlCharForString(ProductRow.com_member_id, , True))
        ' From here on each line joins a comma to the converted value with &, so the n-th value
        ' line fills the n-th column. For example, this second value line fills com_pc_id, the
        ' second column, and the value for tpl_id on the next line fills the third.
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.com_pc_id, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.tpl_id, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.tpl_nm, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.entry_type, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.moto_commember_id, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.moto_pc_id, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.moto_login_group_id, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.moto_login_user_id, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.moto_login_group_nm, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.moto_login_user_nm, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.moto_zip, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.moto_tel, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.moto_jis, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.moto_adr_banchi, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.moto_adr_gou, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.moto_adr_biru, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.template_no, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_group_cd, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syori_no, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.okyakusama_kanri_no, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.tsuiseki_no, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.daihyo_tsuiseki_no, , True))
        ' Date-like fields such as uketsuke_ymd, hassou_ymd and the two kigen_ymd fields get no
        ' separate handling here. They go through the same helper call, with the same arguments,
        ' as every other field.
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.uketsuke_ymd, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.haisoyoteidd_ymd, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.haisoyoteitime_kbn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.hassou_ymd, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syukka_kigen_ymd, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.tochaku_kigen_ymd, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.yubin_sbt, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.horei_sbt, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.motochaku_sbt, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.daibiki_sbt, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kakitome_security_sbt, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.print_no, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kokyaku_key_cd, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kokyaku_zip, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kokyaku_adr1, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kokyaku_adr2, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kokyaku_adr3, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kokyaku1_nm, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kokyaku2_nm, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kokyakukana1_kn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kokyakukana2_kn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_keisho_kbn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kokyaku_tel, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_mail1_adr, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_mail1_sbt, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_mail2_adr, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_mail2_sbt, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kyokudome_kbn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kyokudome_zip, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kyokudome_shiten_nm, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kyokudome_adr, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kyokudomemail_kbn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_haitatsumail_kbn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_saihaitatsumail_kbn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_kokyaku_jis, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_customerbar_cd, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_kokyaku_key_cd, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_riyo_doitsu_kbn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_syuka_doitsu_kbn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_kokyaku_zip, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_kokyaku_adr1, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_kokyaku_adr2, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_kokyaku_adr3, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_kokyaku1_nm, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_kokyaku2_nm, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_kokyakukana1_kn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_kokyakukana2_kn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_keisho_kbn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_kokyaku_tel, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_mail1_adr, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_mail1_sbt, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_mail2_adr, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_mail2_sbt, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_niokurishiji_kbn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_todokemail_kbn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_todokehagaki_kbn, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_kokyaku_jis, , True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_customerbar_cd, , True))
        ' The last value pairs with goirai_mailriyo_kbn, the last column. It keeps the leading
        ' comma like the lines before it and has no trailing comma, which keeps the list well
        ' formed.
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_mailriyo_kbn, , True))
        ' Closes the VALUES list. The statement has no output clause, and nothing is read back
        ' from it here, so the caller learns of success only because no exception is thrown.
        sql.AppendLine(")")

        ' Only query creation and execution are guarded. Building the text above creates no query
        ' object, so a failure there leaves nothing to clean up.
        Try
            '--------------------------------------------------------------------------
            'クエリー実行
            '--------------------------------------------------------------------------
            query = dAccess.CreatePreparedQuery(sql.ToString())
            ' Runs the INSERT through the caller's DataAccess. The method neither opens, commits
            ' nor closes that connection, so whether the row persists together with other work
            ' depends on how the caller uses dAccess.
            query.ExecuteNoQuery()

        Catch exp As Exception
            ' A failure in creation or execution is passed on to the caller. The Finally block
            ' still disposes the query before control leaves the method.
            Throw exp
        Finally
            ' Guards Dispose for the case where CreatePreparedQuery threw and query is still
            ' Nothing.
            If Not query Is Nothing Then
                query.Dispose()
                query = Nothing
            End If
        End Try

    End Sub

End Class
