' Builds one UPDATE statement for the table T070DTplpcPlnTrxHer_3 from the values of a single
' HeadRow and runs it through the DataAccess the caller passes in. Each column value is turned
' into SQL text by SqlHelper and joined into the statement as a literal. The row to change is
' chosen by com_member_id, com_pc_id and tpl_id, and those three key columns are not themselves
' changed. The prepared query is created, executed and disposed inside the one call, so no state
' is kept between calls, and the connection and any transaction belong to the caller.
Option Explicit On

Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Partial Public Class EntT070DTplpcPlnTrxHer
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer

#Region "インサート発行・引当サービス(予定・実績)"

    ''' <summary>
    ''' アップデート文の作成 【出荷希望区分】
    ''' </summary>
    ''' <param name="dAccess">データアクセス</param>
    Public Overloads Sub UpdateHeadData_3( _
        ByVal dAccess As Priralor.Connection.DataAccess, _
        ByVal ProductRow As jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer.HeadRow _
    )
        ' The builder collects the statement one fragment at a time. AppendLine ends each fragment
        ' with a line break, so every column assignment sits on its own line, and SQL reads those
        ' breaks as plain whitespace.
        Dim sql As New System.Text.StringBuilder
        ' Starts as Nothing so the Finally block can tell whether CreatePreparedQuery ever
        ' returned an object that needs disposing.
        Dim comm As Priralor.Connection.PreparedQuery = Nothing

        'SQL作成
        sql.AppendLine("UPDATE T070DTplpcPlnTrxHer_3 SET")
        ' The first assignment has no leading comma and every later one starts with a comma, which
        ' keeps the SET list valid. If this column is removed or another is moved to the front,
        ' the comma must move with it. Every SET value uses the three-argument form of
        ' GetSqlCharForString with the same False, True pair, while the WHERE keys use the
        ' one-argument form.
        sql.AppendLine("syuka_kibou_kbn                      = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_kibou_kbn, False, True))
        sql.AppendLine(",syuka_ymd                            = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_ymd, False, True))
        sql.AppendLine(",syuka_zon_kbn                        = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_zon_kbn, False, True))
        sql.AppendLine(",shiten_renkei_kbn                    = " & SqlHelper.GetSqlCharForString(ProductRow.shiten_renkei_kbn, False, True))
        ' Money columns (kingaku and amn) go through the same string helper as the flag and code
        ' columns, not through GetSqlCharForNumber, which is used only for tpl_id. A change to how
        ' amounts are rendered therefore has to be made in each of these lines.
        sql.AppendLine(",daibiki_shinadai_kingaku             = " & SqlHelper.GetSqlCharForString(ProductRow.daibiki_shinadai_kingaku, False, True))
        sql.AppendLine(",daibiki_shinashohizei_kingaku        = " & SqlHelper.GetSqlCharForString(ProductRow.daibiki_shinashohizei_kingaku, False, True))
        sql.AppendLine(",daibiki_shinakazei_kingaku           = " & SqlHelper.GetSqlCharForString(ProductRow.daibiki_shinakazei_kingaku, False, True))
        sql.AppendLine(",daibiki_shinainshizei_kingaku        = " & SqlHelper.GetSqlCharForString(ProductRow.daibiki_shinainshizei_kingaku, False, True))
        sql.AppendLine(",daibiki_shinasokin_amn               = " & SqlHelper.GetSqlCharForString(ProductRow.daibiki_shinasokin_amn, False, True))
        sql.AppendLine(",daibiki_shinasokin_kingaku           = " & SqlHelper.GetSqlCharForString(ProductRow.daibiki_shinasokin_kingaku, False, True))
        sql.AppendLine(",hikikaekin_syuyaku_kbn               = " & SqlHelper.GetSqlCharForString(ProductRow.hikikaekin_syuyaku_kbn, False, True))
        sql.AppendLine(",daibiki_sokin_kbn                    = " & SqlHelper.GetSqlCharForString(ProductRow.daibiki_sokin_kbn, False, True))
        sql.AppendLine(",unchin_amn                           = " & SqlHelper.GetSqlCharForString(ProductRow.unchin_amn, False, True))
        sql.AppendLine(",fukurounchin_amn                     = " & SqlHelper.GetSqlCharForString(ProductRow.fukurounchin_amn, False, True))
        sql.AppendLine(",kihonryokin_amn                      = " & SqlHelper.GetSqlCharForString(ProductRow.kihonryokin_amn, False, True))
        sql.AppendLine(",warimashi_amn                        = " & SqlHelper.GetSqlCharForString(ProductRow.warimashi_amn, False, True))
        sql.AppendLine(",sokutatsushitei_amn                  = " & SqlHelper.GetSqlCharForString(ProductRow.sokutatsushitei_amn, False, True))
        sql.AppendLine(",horei_amn                            = " & SqlHelper.GetSqlCharForString(ProductRow.horei_amn, False, True))
        sql.AppendLine(",waribiki_amn                         = " & SqlHelper.GetSqlCharForString(ProductRow.waribiki_amn, False, True))
        sql.AppendLine(",yuubinsyokei_amn                     = " & SqlHelper.GetSqlCharForString(ProductRow.yuubinsyokei_amn, False, True))
        sql.AppendLine(",kakitome_amn                         = " & SqlHelper.GetSqlCharForString(ProductRow.kakitome_amn, False, True))
        sql.AppendLine(",shizai_amn                           = " & SqlHelper.GetSqlCharForString(ProductRow.shizai_amn, False, True))
        sql.AppendLine(",daibiki_hikikae_amn                  = " & SqlHelper.GetSqlCharForString(ProductRow.daibiki_hikikae_amn, False, True))
        sql.AppendLine(",chosei_amn                           = " & SqlHelper.GetSqlCharForString(ProductRow.chosei_amn, False, True))
        sql.AppendLine(",sonota_amn                           = " & SqlHelper.GetSqlCharForString(ProductRow.sonota_amn, False, True))
        sql.AppendLine(",unchinshohizei_amn                   = " & SqlHelper.GetSqlCharForString(ProductRow.unchinshohizei_amn, False, True))
        sql.AppendLine(",ryosyu_amn                           = " & SqlHelper.GetSqlCharForString(ProductRow.ryosyu_amn, False, True))
        ' Every SET column takes its value from the row as it is. A column the caller did not fill
        ' still gets written, so any value left in the row replaces what the table held.
        sql.AppendLine(",tomeoki_kikan                        = " & SqlHelper.GetSqlCharForString(ProductRow.tomeoki_kikan, False, True))
        sql.AppendLine(",zip_error_kbn                        = " & SqlHelper.GetSqlCharForString(ProductRow.zip_error_kbn, False, True))
        sql.AppendLine(",comgyoshu_kbn                        = " & SqlHelper.GetSqlCharForString(ProductRow.comgyoshu_kbn, False, True))
        sql.AppendLine(",kamotsushohin_cd                     = " & SqlHelper.GetSqlCharForString(ProductRow.kamotsushohin_cd, False, True))
        sql.AppendLine(",tokushuyuso_kbn                      = " & SqlHelper.GetSqlCharForString(ProductRow.tokushuyuso_kbn, False, True))
        sql.AppendLine(",shiwake_no                           = " & SqlHelper.GetSqlCharForString(ProductRow.shiwake_no, False, True))
        sql.AppendLine(",haiten_cd                            = " & SqlHelper.GetSqlCharForString(ProductRow.haiten_cd, False, True))
        sql.AppendLine(",chakuunchin_cd                       = " & SqlHelper.GetSqlCharForString(ProductRow.chakuunchin_cd, False, True))
        sql.AppendLine(",shiharai_kbn                         = " & SqlHelper.GetSqlCharForString(ProductRow.shiharai_kbn, False, True))
        sql.AppendLine(",tokuryokin_sbt                       = " & SqlHelper.GetSqlCharForString(ProductRow.tokuryokin_sbt, False, True))
        sql.AppendLine(",ryokin_taikei_kbn                    = " & SqlHelper.GetSqlCharForString(ProductRow.ryokin_taikei_kbn, False, True))
        ' The fare calculation inputs and results (system, size or weight, calculation and error
        ' flags) are stored side by side. This method does not check that they agree with each
        ' other. It only copies them.
        sql.AppendLine(",ryokin_sizeorjyuryo                  = " & SqlHelper.GetSqlCharForString(ProductRow.ryokin_sizeorjyuryo, False, True))
        sql.AppendLine(",ryokin_calc_kbn                      = " & SqlHelper.GetSqlCharForString(ProductRow.ryokin_calc_kbn, False, True))
        sql.AppendLine(",ryokin_calc_error_kbn                = " & SqlHelper.GetSqlCharForString(ProductRow.ryokin_calc_error_kbn, False, True))
        sql.AppendLine(",shohizei_bear_kbn                    = " & SqlHelper.GetSqlCharForString(ProductRow.shohizei_bear_kbn, False, True))
        sql.AppendLine(",shohizei_calc_kbn                    = " & SqlHelper.GetSqlCharForString(ProductRow.shohizei_calc_kbn, False, True))
        sql.AppendLine(",hikikaekin_calc_sbt                  = " & SqlHelper.GetSqlCharForString(ProductRow.hikikaekin_calc_sbt, False, True))
        sql.AppendLine(",sashidashi_zip                       = " & SqlHelper.GetSqlCharForString(ProductRow.sashidashi_zip, False, True))
        sql.AppendLine(",sashidashi_ken_jis                   = " & SqlHelper.GetSqlCharForString(ProductRow.sashidashi_ken_jis, False, True))
        sql.AppendLine(",sashidashi_shiku_jis                 = " & SqlHelper.GetSqlCharForString(ProductRow.sashidashi_shiku_jis, False, True))
        sql.AppendLine(",chitai_kbn                           = " & SqlHelper.GetSqlCharForString(ProductRow.chitai_kbn, False, True))
        sql.AppendLine(",kofu_sbt                             = " & SqlHelper.GetSqlCharForString(ProductRow.kofu_sbt, False, True))
        sql.AppendLine(",kanyusya_nm                          = " & SqlHelper.GetSqlCharForString(ProductRow.kanyusya_nm, False, True))
        ' Account and bulk remittance fields are copied like all the others. No formatting or
        ' validation happens here beyond what the helper does.
        sql.AppendLine(",furikae_account                      = " & SqlHelper.GetSqlCharForString(ProductRow.furikae_account, False, True))
        sql.AppendLine(",sogo_account                         = " & SqlHelper.GetSqlCharForString(ProductRow.sogo_account, False, True))
        sql.AppendLine(",matome_sokin_amn                     = " & SqlHelper.GetSqlCharForString(ProductRow.matome_sokin_amn, False, True))
        sql.AppendLine(",matome_sokin_kingaku                 = " & SqlHelper.GetSqlCharForString(ProductRow.matome_sokin_kingaku, False, True))
        sql.AppendLine(",matome_kakikomi_ymd                  = " & SqlHelper.GetSqlCharForString(ProductRow.matome_kakikomi_ymd, False, True))
        sql.AppendLine(",matome_nyukin_ymd                    = " & SqlHelper.GetSqlCharForString(ProductRow.matome_nyukin_ymd, False, True))
        sql.AppendLine(",matome_keiri_ymd                     = " & SqlHelper.GetSqlCharForString(ProductRow.matome_keiri_ymd, False, True))
        sql.AppendLine(",matome_kessai_sbt                    = " & SqlHelper.GetSqlCharForString(ProductRow.matome_kessai_sbt, False, True))
        ' Each processing-date column (the _ymd fields here) comes from the row, not from the
        ' clock. Only koshin_ymd further down is stamped by SqlHelper.
        sql.AppendLine(",torikomi_ymd                         = " & SqlHelper.GetSqlCharForString(ProductRow.torikomi_ymd, False, True))
        sql.AppendLine(",saki_renkeijushin_ymd                = " & SqlHelper.GetSqlCharForString(ProductRow.saki_renkeijushin_ymd, False, True))
        sql.AppendLine(",syuyaku_ymd                          = " & SqlHelper.GetSqlCharForString(ProductRow.syuyaku_ymd, False, True))
        sql.AppendLine(",saki_renkeisoshin_ymd                = " & SqlHelper.GetSqlCharForString(ProductRow.saki_renkeisoshin_ymd, False, True))
        sql.AppendLine(",okuriprint_ymd                       = " & SqlHelper.GetSqlCharForString(ProductRow.okuriprint_ymd, False, True))
        sql.AppendLine(",hikaeprint_ymd                       = " & SqlHelper.GetSqlCharForString(ProductRow.hikaeprint_ymd, False, True))
        sql.AppendLine(",yoyakumake_ymd                       = " & SqlHelper.GetSqlCharForString(ProductRow.yoyakumake_ymd, False, True))
        sql.AppendLine(",khikiukemake_ymd                     = " & SqlHelper.GetSqlCharForString(ProductRow.khikiukemake_ymd, False, True))
        sql.AppendLine(",unchincalc_ymd                       = " & SqlHelper.GetSqlCharForString(ProductRow.unchincalc_ymd, False, True))
        sql.AppendLine(",todoke_mailmake_ymd                  = " & SqlHelper.GetSqlCharForString(ProductRow.todoke_mailmake_ymd, False, True))
        sql.AppendLine(",goirai_mailsoshin_ymd                = " & SqlHelper.GetSqlCharForString(ProductRow.goirai_mailsoshin_ymd, False, True))
        sql.AppendLine(",sashidashiprint_ymd                  = " & SqlHelper.GetSqlCharForString(ProductRow.sashidashiprint_ymd, False, True))
        sql.AppendLine(",juryosyoprint_ymd                    = " & SqlHelper.GetSqlCharForString(ProductRow.juryosyoprint_ymd, False, True))
        sql.AppendLine(",oguchifdmake_ymd                     = " & SqlHelper.GetSqlCharForString(ProductRow.oguchifdmake_ymd, False, True))
        sql.AppendLine(",okuripreprint_ymd                    = " & SqlHelper.GetSqlCharForString(ProductRow.okuripreprint_ymd, False, True))
        sql.AppendLine(",khikiuke_sagyo_ymd                   = " & SqlHelper.GetSqlCharForString(ProductRow.khikiuke_sagyo_ymd, False, True))
        sql.AppendLine(",haikan_sagyo_ymd                     = " & SqlHelper.GetSqlCharForString(ProductRow.haikan_sagyo_ymd, False, True))
        sql.AppendLine(",jiko_sagyo_ymd                       = " & SqlHelper.GetSqlCharForString(ProductRow.jiko_sagyo_ymd, False, True))
        sql.AppendLine(",daibikisokin_sagyo_ymd               = " & SqlHelper.GetSqlCharForString(ProductRow.daibikisokin_sagyo_ymd, False, True))
        ' The two status codes are written together in this one statement, so they change at the
        ' same time as the rest of the row.
        sql.AppendLine(",hai_statussyuyaku_cd                 = " & SqlHelper.GetSqlCharForString(ProductRow.hai_statussyuyaku_cd, False, True))
        sql.AppendLine(",hai_statusmeisai_cd                  = " & SqlHelper.GetSqlCharForString(ProductRow.hai_statusmeisai_cd, False, True))
        sql.AppendLine(",syukkamotosaki_kbn                   = " & SqlHelper.GetSqlCharForString(ProductRow.syukkamotosaki_kbn, False, True))
        sql.AppendLine(",input_kbn                            = " & SqlHelper.GetSqlCharForString(ProductRow.input_kbn, False, True))
        sql.AppendLine(",input_hojo_kbn                       = " & SqlHelper.GetSqlCharForString(ProductRow.input_hojo_kbn, False, True))
        sql.AppendLine(",unchin_siyo_kbn                      = " & SqlHelper.GetSqlCharForString(ProductRow.unchin_siyo_kbn, False, True))
        sql.AppendLine(",yumail_spsiyo_kbn                    = " & SqlHelper.GetSqlCharForString(ProductRow.yumail_spsiyo_kbn, False, True))
        ' The trans_ columns are copied through the same helper as the others, so they are written
        ' in the same statement as the columns above.
        sql.AppendLine(",trans_sokosu_suryo                   = " & SqlHelper.GetSqlCharForString(ProductRow.trans_sokosu_suryo, False, True))
        sql.AppendLine(",trans_fukusuko_suryo                 = " & SqlHelper.GetSqlCharForString(ProductRow.trans_fukusuko_suryo, False, True))
        sql.AppendLine(",trans_daibiki_shinadai_kingaku       = " & SqlHelper.GetSqlCharForString(ProductRow.trans_daibiki_shinadai_kingaku, False, True))
        sql.AppendLine(",trans_daibiki_shinashohizei_kingaku  = " & SqlHelper.GetSqlCharForString(ProductRow.trans_daibiki_shinashohizei_kingaku, False, True))
        sql.AppendLine(",trans_kamotsu_amn                    = " & SqlHelper.GetSqlCharForString(ProductRow.trans_kamotsu_amn, False, True))
        sql.AppendLine(",trans_shohin_jyuryo                  = " & SqlHelper.GetSqlCharForString(ProductRow.trans_shohin_jyuryo, False, True))
        sql.AppendLine(",trans_shikii_jyuryo                  = " & SqlHelper.GetSqlCharForString(ProductRow.trans_shikii_jyuryo, False, True))
        sql.AppendLine(",trans_songaiyosyo_amn                = " & SqlHelper.GetSqlCharForString(ProductRow.trans_songaiyosyo_amn, False, True))
        ' del_kbn is overwritten from the row like any other column. The WHERE clause does not
        ' filter on it, so a row already flagged as deleted still matches, and it takes whatever
        ' flag the caller supplies.
        sql.AppendLine(",del_kbn                              = " & SqlHelper.GetSqlCharForString(ProductRow.del_kbn, False, True))
        ' The update timestamp ignores the row and comes from SqlHelper.ConvertSqlDate(), so no
        ' row value is read for this column. The trailing space only pads the line.
        sql.AppendLine(",koshin_ymd                           = " & SqlHelper.ConvertSqlDate() & " ")
        ' The updater group and user ids are taken from the row, so the caller must set them
        ' before calling, or the stored audit fields will get whatever the row carries.
        sql.AppendLine(",koshin_login_group_id                = " & SqlHelper.GetSqlCharForString(ProductRow.koshin_login_group_id, False, True))
        sql.AppendLine(",koshin_login_user_id                 = " & SqlHelper.GetSqlCharForString(ProductRow.koshin_login_user_id, False, True))
        ' The ten spare columns, field_yobi01 to field_yobi10, are written every time, so their
        ' stored values always follow the row.
        sql.AppendLine(",field_yobi01                         = " & SqlHelper.GetSqlCharForString(ProductRow.field_yobi01, False, True))
        sql.AppendLine(",field_yobi02                         = " & SqlHelper.GetSqlCharForString(ProductRow.field_yobi02, False, True))
        sql.AppendLine(",field_yobi03                         = " & SqlHelper.GetSqlCharForString(ProductRow.field_yobi03, False, True))
        sql.AppendLine(",field_yobi04                         = " & SqlHelper.GetSqlCharForString(ProductRow.field_yobi04, False, True))
        sql.AppendLine(",field_yobi05                         = " & SqlHelper.GetSqlCharForString(ProductRow.field_yobi05, False, True))
        sql.AppendLine(",field_yobi06                         = " & SqlHelper.GetSqlCharForString(ProductRow.field_yobi06, False, True))
        sql.AppendLine(",field_yobi07                         = " & SqlHelper.GetSqlCharForString(ProductRow.field_yobi07, False, True))
        sql.AppendLine(",field_yobi08                         = " & SqlHelper.GetSqlCharForString(ProductRow.field_yobi08, False, True))
        sql.AppendLine(",field_yobi09                         = " & SqlHelper.GetSqlCharForString(ProductRow.field_yobi09, False, True))
        sql.AppendLine(",field_yobi10                         = " & SqlHelper.GetSqlCharForString(ProductRow.field_yobi10, False, True))
        sql.AppendLine(",cvs_hanbetsu_cd                      = " & SqlHelper.GetSqlCharForString(ProductRow.cvs_hanbetsu_cd, False, True))
        sql.AppendLine(",cvs_gyosya_cd                        = " & SqlHelper.GetSqlCharForString(ProductRow.cvs_gyosya_cd, False, True))
        sql.AppendLine(",cvs_cvs_cd                           = " & SqlHelper.GetSqlCharForString(ProductRow.cvs_cvs_cd, False, True))
        ' This is the last SET item. The next line starts the WHERE clause with no comma, so a new
        ' column must be added above this point with a leading comma.
        sql.AppendLine(",cvs_tenpo_cd                         = " & SqlHelper.GetSqlCharForString(ProductRow.cvs_tenpo_cd, False, True))
        ' The always-true 1=1 lets every key condition begin with AND, so conditions can be added
        ' or removed without treating the first one differently.
        sql.AppendLine("WHERE 1=1")
        ' The key columns go through the one-argument GetSqlCharForString. All three conditions
        ' must match, so the statement affects only rows that share this member id, PC id and
        ' tpl_id together.
        sql.AppendLine("AND com_member_id = " & SqlHelper.GetSqlCharForString(ProductRow.com_member_id))
        sql.AppendLine("AND com_pc_id = " & SqlHelper.GetSqlCharForString(ProductRow.com_pc_id))
        ' tpl_id is the only value rendered with GetSqlCharForNumber. For example, if the row's
        ' three keys match no record, the UPDATE changes nothing. This method does not check for
        ' that, so the call returns as if it had succeeded.
        sql.AppendLine("AND tpl_id = " & SqlHelper.GetSqlCharForNumber(ProductRow.tpl_id))


        'コマンド作成
        Try
            ' The full text is finished before the query object is created. dAccess decides which
            ' connection, and any transaction, the statement runs in.
            comm = dAccess.CreatePreparedQuery(sql.ToString)
            ' The result of ExecuteNoQuery is not read, so the number of changed rows is never
            ' seen by the caller.
            comm.ExecuteNoQuery()
        Catch ex As Exception
            ' Any exception from creating or running the query goes back to the caller. Nothing is
            ' rolled back here, so undoing a failed update is up to whoever owns dAccess.
            Throw ex
        Finally
            ' The check is needed because comm stays Nothing when CreatePreparedQuery throws.
            ' Dispose runs after both success and failure, but only on an object that exists.
            If Not (comm Is Nothing) Then
                ' Only the query object is released. dAccess is not disposed, so the caller keeps
                ' ownership of it and can run more statements on the same connection.
                comm.Dispose()
            End If
        End Try

    End Sub

#End Region

End Class
