' Writes one row into the T070DTplpcPlnTrxHer_3 table from a HeadRow by building a literal INSERT
' statement and running it through a caller-supplied DataAccess. InsertHeadData_3 first lists 114
' target columns and then appends 114 values in the same order. Almost all values come from
' SqlHelper.GetSqlCharForString applied to the HeadRow property of the same name. The two
' timestamp columns toroku_ymd and koshin_ymd take SqlHelper.ConvertSqlDate() instead. The
' finished text becomes a PreparedQuery that is executed once and disposed in a Finally block, and
' the method never opens or commits anything, so connection and transaction state stay with
' whoever owns dAccess.
Imports Priralor
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility.AppException

Partial Public Class EntT070DTplpcPlnTrxHer
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer

#Region "ヘルプテーブル特殊関数"
    ''' <summary>
    ''' ヘルプデータ作成
    ''' </summary>
    ''' <param name="dAccess"></param>
    ''' <param name="ProductRow"></param>
    ''' <remarks></remarks>
    Public Sub InsertHeadData_3(ByVal dAccess As DataAccess, ByVal ProductRow As HeadRow)

        '処理概要　：　ヘルプデータ作成

        Dim sql As New System.Text.StringBuilder
        ' Starts as Nothing so the Finally block can tell whether CreatePreparedQuery produced an
        ' object that needs disposing; if creation throws, this stays Nothing and Dispose is
        ' skipped.
        Dim query As PreparedQuery = Nothing

        '「ラベル印刷メンテナンステーブルテスト」データにインサート
        sql.AppendLine("INSERT INTO T070DTplpcPlnTrxHer_3 ")
        ' The column list and the VALUES list are matched by position only, so every column added,
        ' removed or moved here needs the same change at the same position in the values below. A
        ' count mismatch fails at the database, and if the counts still agree, values are silently
        ' written into the wrong columns.
        sql.AppendLine("(")
        ' The first column has no leading comma and every later entry starts with one, so a column
        ' inserted anywhere after this one keeps the comma-first form.
        sql.AppendLine("com_member_id                               ")
        sql.AppendLine(",com_pc_id                                   ")
        sql.AppendLine(",tpl_id                                      ")
        sql.AppendLine(",syuka_kibou_kbn                             ")
        sql.AppendLine(",syuka_ymd                                   ")
        sql.AppendLine(",syuka_zon_kbn                               ")
        sql.AppendLine(",shiten_renkei_kbn                           ")
        ' From here through ryosyu_amn each column is filled from the HeadRow property of the same
        ' name, and the SQL does no arithmetic or checking on them, so any consistency between
        ' these amounts must already hold in ProductRow.
        sql.AppendLine(",daibiki_shinadai_kingaku                    ")
        sql.AppendLine(",daibiki_shinashohizei_kingaku               ")
        sql.AppendLine(",daibiki_shinakazei_kingaku                  ")
        sql.AppendLine(",daibiki_shinainshizei_kingaku               ")
        sql.AppendLine(",daibiki_shinasokin_amn                      ")
        sql.AppendLine(",daibiki_shinasokin_kingaku                  ")
        sql.AppendLine(",hikikaekin_syuyaku_kbn                      ")
        sql.AppendLine(",daibiki_sokin_kbn                           ")
        sql.AppendLine(",unchin_amn                                  ")
        sql.AppendLine(",fukurounchin_amn                            ")
        sql.AppendLine(",kihonryokin_amn                             ")
        sql.AppendLine(",warimashi_amn                               ")
        sql.AppendLine(",sokutatsushitei_amn                         ")
        sql.AppendLine(",horei_amn                                   ")
        sql.AppendLine(",waribiki_amn                                ")
        sql.AppendLine(",yuubinsyokei_amn                            ")
        sql.AppendLine(",kakitome_amn                                ")
        sql.AppendLine(",shizai_amn                                  ")
        sql.AppendLine(",daibiki_hikikae_amn                         ")
        sql.AppendLine(",chosei_amn                                  ")
        sql.AppendLine(",sonota_amn                                  ")
        sql.AppendLine(",unchinshohizei_amn                          ")
        sql.AppendLine(",ryosyu_amn                                  ")
        sql.AppendLine(",tomeoki_kikan                               ")
        sql.AppendLine(",zip_error_kbn                               ")
        sql.AppendLine(",comgyoshu_kbn                               ")
        sql.AppendLine(",kamotsushohin_cd                            ")
        sql.AppendLine(",tokushuyuso_kbn                             ")
        sql.AppendLine(",shiwake_no                                  ")
        sql.AppendLine(",haiten_cd                                   ")
        sql.AppendLine(",chakuunchin_cd                              ")
        sql.AppendLine(",shiharai_kbn                                ")
        sql.AppendLine(",tokuryokin_sbt                              ")
        sql.AppendLine(",ryokin_taikei_kbn                           ")
        sql.AppendLine(",ryokin_sizeorjyuryo                         ")
        sql.AppendLine(",ryokin_calc_kbn                             ")
        sql.AppendLine(",ryokin_calc_error_kbn                       ")
        sql.AppendLine(",shohizei_bear_kbn                           ")
        sql.AppendLine(",shohizei_calc_kbn                           ")
        sql.AppendLine(",hikikaekin_calc_sbt                         ")
        sql.AppendLine(",sashidashi_zip                              ")
        sql.AppendLine(",sashidashi_ken_jis                          ")
        sql.AppendLine(",sashidashi_shiku_jis                        ")
        sql.AppendLine(",chitai_kbn                                  ")
        sql.AppendLine(",kofu_sbt                                    ")
        sql.AppendLine(",kanyusya_nm                                 ")
        sql.AppendLine(",furikae_account                             ")
        sql.AppendLine(",sogo_account                                ")
        sql.AppendLine(",matome_sokin_amn                            ")
        sql.AppendLine(",matome_sokin_kingaku                        ")
        ' These _ymd columns are filled from ProductRow, not from ConvertSqlDate(), so they keep
        ' whatever the row holds, including an empty value.
        sql.AppendLine(",matome_kakikomi_ymd                         ")
        sql.AppendLine(",matome_nyukin_ymd                           ")
        sql.AppendLine(",matome_keiri_ymd                            ")
        sql.AppendLine(",matome_kessai_sbt                           ")
        sql.AppendLine(",torikomi_ymd                                ")
        sql.AppendLine(",saki_renkeijushin_ymd                       ")
        sql.AppendLine(",syuyaku_ymd                                 ")
        sql.AppendLine(",saki_renkeisoshin_ymd                       ")
        sql.AppendLine(",okuriprint_ymd                              ")
        sql.AppendLine(",hikaeprint_ymd                              ")
        sql.AppendLine(",yoyakumake_ymd                              ")
        sql.AppendLine(",khikiukemake_ymd                            ")
        sql.AppendLine(",unchincalc_ymd                              ")
        sql.AppendLine(",todoke_mailmake_ymd                         ")
        sql.AppendLine(",goirai_mailsoshin_ymd                       ")
        sql.AppendLine(",sashidashiprint_ymd                         ")
        sql.AppendLine(",juryosyoprint_ymd                           ")
        sql.AppendLine(",oguchifdmake_ymd                            ")
        sql.AppendLine(",okuripreprint_ymd                           ")
        sql.AppendLine(",khikiuke_sagyo_ymd                          ")
        sql.AppendLine(",haikan_sagyo_ymd                            ")
        sql.AppendLine(",jiko_sagyo_ymd                              ")
        sql.AppendLine(",daibikisokin_sagyo_ymd                      ")
        sql.AppendLine(",hai_statussyuyaku_cd                        ")
        sql.AppendLine(",hai_statusmeisai_cd                         ")
        sql.AppendLine(",syukkamotosaki_kbn                          ")
        sql.AppendLine(",input_kbn                                   ")
        sql.AppendLine(",input_hojo_kbn                              ")
        sql.AppendLine(",unchin_siyo_kbn                             ")
        sql.AppendLine(",yumail_spsiyo_kbn                           ")
        ' The trans_ columns are copied like the rest, and nothing in this method derives them
        ' from the similarly named columns without the prefix, so ProductRow has to carry both
        ' sets itself.
        sql.AppendLine(",trans_sokosu_suryo                          ")
        sql.AppendLine(",trans_fukusuko_suryo                        ")
        sql.AppendLine(",trans_daibiki_shinadai_kingaku              ")
        sql.AppendLine(",trans_daibiki_shinashohizei_kingaku         ")
        sql.AppendLine(",trans_kamotsu_amn                           ")
        sql.AppendLine(",trans_shohin_jyuryo                         ")
        sql.AppendLine(",trans_shikii_jyuryo                         ")
        sql.AppendLine(",trans_songaiyosyo_amn                       ")
        ' del_kbn comes straight from ProductRow, so the caller decides the delete flag of the new
        ' row, and no default is applied in the SQL.
        sql.AppendLine(",del_kbn                                     ")
        ' toroku_ymd and koshin_ymd are the only two columns whose values are not taken from
        ' ProductRow. Both receive the expression returned by SqlHelper.ConvertSqlDate(), so any
        ' toroku_ymd or koshin_ymd already set on the row is ignored.
        sql.AppendLine(",toroku_ymd                                  ")
        sql.AppendLine(",koshin_ymd                                  ")
        sql.AppendLine(",koshin_login_group_id                       ")
        sql.AppendLine(",koshin_login_user_id                        ")
        ' The ten field_yobi columns are positional like the rest: field_yobi01 through
        ' field_yobi10 map to the ten values appended just before the cvs_ entries.
        sql.AppendLine(",field_yobi01                                ")
        sql.AppendLine(",field_yobi02                                ")
        sql.AppendLine(",field_yobi03                                ")
        sql.AppendLine(",field_yobi04                                ")
        sql.AppendLine(",field_yobi05                                ")
        sql.AppendLine(",field_yobi06                                ")
        sql.AppendLine(",field_yobi07                                ")
        sql.AppendLine(",field_yobi08                                ")
        sql.AppendLine(",field_yobi09                                ")
        sql.AppendLine(",field_yobi10                                ")
        ' The four cvs_ columns are last in both lists, so a further column after cvs_tenpo_cd
        ' needs only a matching value after ProductRow.cvs_tenpo_cd, placed before the closing
        ' parenthesis.
        sql.AppendLine(",cvs_hanbetsu_cd")
        sql.AppendLine(",cvs_gyosya_cd")
        sql.AppendLine(",cvs_cvs_cd")
        sql.AppendLine(",cvs_tenpo_cd")
        ' Closes the column list and opens the values list in one literal; the 114 columns above
        ' must be matched by exactly 114 values before the closing parenthesis.
        sql.AppendLine(")VALUES(")

        ' Each value is the string that SqlHelper.GetSqlCharForString returns for one HeadRow
        ' property, called with the same False, True arguments throughout and appended directly to
        ' the statement text, with no parameters bound on the PreparedQuery. The resulting SQL
        ' therefore depends on what that helper produces for each property, including empty or
        ' Nothing values.
        sql.AppendLine(SqlHelper.GetSqlCharForString(ProductRow.com_member_id, False, True))
        ' This follows the pattern of the first value but with the leading comma that every later
        ' value carries, which mirrors the column list at one value per column.
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.com_pc_id, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.tpl_id, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_kibou_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_zon_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.shiten_renkei_kbn, False, True))
        ' Amount-style values go through the same string helper as codes and dates, so whatever
        ' their property types, they reach the SQL in the form GetSqlCharForString gives them.
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.daibiki_shinadai_kingaku, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.daibiki_shinashohizei_kingaku, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.daibiki_shinakazei_kingaku, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.daibiki_shinainshizei_kingaku, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.daibiki_shinasokin_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.daibiki_shinasokin_kingaku, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.hikikaekin_syuyaku_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.daibiki_sokin_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.unchin_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.fukurounchin_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kihonryokin_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.warimashi_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.sokutatsushitei_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.horei_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.waribiki_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.yuubinsyokei_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kakitome_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.shizai_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.daibiki_hikikae_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.chosei_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.sonota_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.unchinshohizei_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.ryosyu_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.tomeoki_kikan, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.zip_error_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.comgyoshu_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kamotsushohin_cd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.tokushuyuso_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.shiwake_no, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.haiten_cd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.chakuunchin_cd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.shiharai_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.tokuryokin_sbt, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.ryokin_taikei_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.ryokin_sizeorjyuryo, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.ryokin_calc_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.ryokin_calc_error_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.shohizei_bear_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.shohizei_calc_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.hikikaekin_calc_sbt, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.sashidashi_zip, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.sashidashi_ken_jis, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.sashidashi_shiku_jis, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.chitai_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kofu_sbt, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kanyusya_nm, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.furikae_account, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.sogo_account, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.matome_sokin_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.matome_sokin_kingaku, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.matome_kakikomi_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.matome_nyukin_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.matome_keiri_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.matome_kessai_sbt, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.torikomi_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_renkeijushin_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuyaku_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_renkeisoshin_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.okuriprint_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.hikaeprint_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.yoyakumake_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.khikiukemake_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.unchincalc_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.todoke_mailmake_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.goirai_mailsoshin_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.sashidashiprint_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.juryosyoprint_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.oguchifdmake_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.okuripreprint_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.khikiuke_sagyo_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.haikan_sagyo_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.jiko_sagyo_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.daibikisokin_sagyo_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.hai_statussyuyaku_cd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.hai_statusmeisai_cd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syukkamotosaki_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.input_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.input_hojo_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.unchin_siyo_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.yumail_spsiyo_kbn, False, True))
        ' trans_sokosu_suryo is the 88th value, matching the 88th column of the same name, and the
        ' eight trans_ values follow in column order.
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.trans_sokosu_suryo, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.trans_fukusuko_suryo, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.trans_daibiki_shinadai_kingaku, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.trans_daibiki_shinashohizei_kingaku, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.trans_kamotsu_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.trans_shohin_jyuryo, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.trans_shikii_jyuryo, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.trans_songaiyosyo_amn, False, True))
        ' del_kbn is the 96th value and matches the 96th column, del_kbn. Counting both lists from
        ' their first entry is the quickest way to check alignment after an edit.
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.del_kbn, False, True))
        ' This is the 97th value and fills the 97th column, toroku_ymd; the trailing space only
        ' separates text and does not change the value.
        sql.AppendLine("," & SqlHelper.ConvertSqlDate() & " ")
        ' The 98th value fills koshin_ymd from a second, separate ConvertSqlDate() call, so both
        ' timestamp columns come from the same helper rather than from ProductRow.
        sql.AppendLine("," & SqlHelper.ConvertSqlDate() & " ")
        ' From here on, positions line up again with ProductRow properties of the same name,
        ' starting with koshin_login_group_id as the 99th column.
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.koshin_login_group_id, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.koshin_login_user_id, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.field_yobi01, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.field_yobi02, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.field_yobi03, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.field_yobi04, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.field_yobi05, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.field_yobi06, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.field_yobi07, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.field_yobi08, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.field_yobi09, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.field_yobi10, False, True))
        ' The four cvs_ values are the 111th to 114th entries and match the last four columns in
        ' the same order.
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.cvs_hanbetsu_cd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.cvs_gyosya_cd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.cvs_cvs_cd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.cvs_tenpo_cd, False, True))
        ' Closes the VALUES list; the statement has no further clause, so each call inserts
        ' exactly one row.
        sql.AppendLine(")")

        ' Creation and execution share one Try, so a failure in either one still reaches the
        ' Finally and releases whatever query object exists.
        Try
            ' The full statement text, with every value embedded, is handed to dAccess, so it runs
            ' on the caller's DataAccess and under whatever transaction that object carries.
            query = dAccess.CreatePreparedQuery(sql.ToString)
            ' Runs the INSERT once. The method returns nothing, so the caller learns of failure
            ' only through an exception, for example when the table rejects the row.
            query.ExecuteNoQuery()
        Catch e As Exception
            ' Any exception from creating or running the query is passed on to the caller after
            ' the Finally block runs; nothing is logged or wrapped here.
            Throw e
        Finally
            ' Guards Dispose against the case where CreatePreparedQuery threw before query was
            ' assigned.
            If (query IsNot Nothing) Then
                ' Releases the prepared query on success and on failure alike. The DataAccess
                ' itself is not disposed here, because it belongs to the caller and may be reused
                ' for further statements.
                query.Dispose()
            End If
        End Try
    End Sub
#End Region

End Class
