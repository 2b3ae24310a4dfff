Imports System.Text
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>
    ''' 発送予定データテンプレート（入力テンプレート）ヘッダー。1 件のテンプレートは
    ''' T070DTplpcPlnTrxHer_1/_2/_3 の、同じ com_member_id, com_pc_id, tpl_id の行に分けて保存される。
    ''' </summary>
    Public Class T070DTplpcPlnTrxHer

        ''' <summary>テンプレート 1 件の値（Detail は T070TplDpcPlnTrxBDw の並び）</summary>
        Public Structure HeadRow
            ''' <summary>
            ''' Detail is the only field that is not a String. No query in this class fills it, and
            ''' ConvertToDpcPlnTrxHer does not copy it.
            ''' </summary>
            Public Detail As ArrayList
            ''' <summary>
            ''' All the String fields below start as Nothing. In this class only
            ''' ConvertToDpcPlnTrxHer reads them, and it reads only a subset.
            ''' </summary>
            Public binrui_kbn, chakuunchin_cd, chitai_kbn, chosei_amn, club_honsu As String
            Public com_member_id, com_pc_id, comgyoshu_kbn, cvs_cvs_cd, cvs_gyosya_cd As String
            Public cvs_hanbetsu_cd, cvs_tenpo_cd, daibiki_hikikae_amn, daibiki_sbt, daibiki_shinadai_kingaku As String
            Public daibiki_shinainshizei_kingaku, daibiki_shinakazei_kingaku, daibiki_shinashohizei_kingaku, daibiki_shinasokin_amn, daibiki_shinasokin_kingaku As String
            Public daibiki_sokin_kbn, daibikisokin_sagyo_ymd, daihyo_tsuiseki_no, del_kbn, entry_type As String
            Public field_yobi01, field_yobi02, field_yobi03, field_yobi04, field_yobi05 As String
            Public field_yobi06, field_yobi07, field_yobi08, field_yobi09, field_yobi10 As String
            Public free_biko01, free_biko02, free_biko03, free_biko04, free_biko05 As String
            Public free_biko06, free_biko07, free_biko08, free_biko09, free_biko10 As String
            Public fukurosyuka_ymd, fukurounchin_amn, furikae_account, goirai_customerbar_cd, goirai_keisho_kbn As String
            Public goirai_kokyaku1_nm, goirai_kokyaku2_nm, goirai_kokyaku_adr1, goirai_kokyaku_adr2, goirai_kokyaku_adr3 As String
            Public goirai_kokyaku_jis, goirai_kokyaku_key_cd, goirai_kokyaku_tel, goirai_kokyaku_zip, goirai_kokyakukana1_kn As String
            Public goirai_kokyakukana2_kn, goirai_mail1_adr, goirai_mail1_sbt, goirai_mail2_adr, goirai_mail2_sbt As String
            Public goirai_mailriyo_kbn, goirai_mailsoshin_ymd, goirai_niokurishiji_kbn, goirai_riyo_doitsu_kbn, goirai_syuka_doitsu_kbn As String
            Public goirai_todokehagaki_kbn, goirai_todokemail_kbn, hai_statusmeisai_cd, hai_statussyuyaku_cd, haikan_sagyo_ymd As String
            Public haisoyoteidd_ymd, haisoyoteitime_kbn, haitatsu_zon_shiteiyubin_sbt, haitatsushitei_sbt, haitatsushitei_ymd As String
            Public haitatsushitei_yobi_sbt, haitatsushitei_zon_kbn, haiten_cd, hassou_ymd, hikaeprint_ymd As String
            Public hikikaekin_calc_sbt, hikikaekin_syuyaku_kbn, horei_amn, horei_sbt, input_hojo_kbn As String
            Public input_kbn, jigyoshoshishobako_kbn, jiko_sagyo_ymd, juryosyoprint_ymd, jyuchu_no As String
            Public kakitome_amn, kakitome_security_sbt, kamotsushohin_cd, kanyusya_nm, khikiuke_sagyo_ymd As String
            Public khikiukemake_ymd, kihonryokin_amn, kiji1_nm, kiji2_nm, kofu_sbt As String
            Public kokusya_nm, koshin_login_group_id, koshin_login_user_id, koshin_ymd, kuko_delvrydaynumobscod As String
            Public kuko_delvrydaynumpslnum, kuko_delvrydaynumutlmapIds, kukoriyo_kbn, leisure_kbn, lin_shop_cop_cd As String
            Public lin_shop_nm, matome_kakikomi_ymd, matome_keiri_ymd, matome_kessai_sbt, matome_nyukin_ymd As String
            Public matome_sokin_amn, matome_sokin_kingaku, moto_adr_banchi, moto_adr_biru, moto_adr_gou As String
            Public moto_commember_id, moto_jis, moto_login_group_id, moto_login_group_nm, moto_login_user_id As String
            Public moto_login_user_nm, moto_pc_id, moto_tel, moto_zip, motochaku_sbt As String
            Public namamono_kbn, nimotsu_amn, oguchifdmake_ymd, okurijyo_place_kbn, okuripreprint_ymd As String
            Public okuriprint_ymd, okyakusama_kanri_no, over_25kg_kbn, play_hh, play_ymd As String
            Public print_no, riyobin_nm, ryokin_calc_error_kbn, ryokin_calc_kbn, ryokin_sizeorjyuryo As String
            Public ryokin_taikei_kbn, ryosyu_amn, sakasama_ng_kbn, saki_adr_banchi, saki_adr_biru As String
            Public saki_adr_gou, saki_com_member_id, saki_com_pc_id, saki_jis, saki_login_group_id As String
            Public saki_login_group_nm, saki_login_user_id, saki_login_user_nm, saki_okuri_inf_kbn, saki_okuri_inf_mail_adr As String
            Public saki_renkeijushin_ymd, saki_renkeisoshin_ymd, saki_tel, saki_zip, sashidashi_kbn As String
            Public sashidashi_ken_jis, sashidashi_shiku_jis, sashidashi_zip, sashidashiprint_ymd, setshohin_cd As String
            Public setshohin_kbn, shiharai_kbn, shikii_jyuryo, shitadumi_ng_kbn, shiten_renkei_kbn As String
            Public shiwake_no, shizai_amn, Shohin_jyuryo_amn, shohizei_bear_kbn, shohizei_calc_kbn As String
            Public size_kbn, sogo_account, sokutatsushitei_amn, songaiyosyo_amn, sonota_amn As String
            Public sou_kosu, syori_no, syuka_iraisaki_tensho_cd, syuka_keisho_kbn, syuka_kibou_kbn As String
            Public syuka_kokyaku1_nm, syuka_kokyaku2_nm, syuka_kokyaku_adr1, syuka_kokyaku_adr2, syuka_kokyaku_adr3 As String
            Public syuka_kokyaku_jis, syuka_kokyaku_key_cd, syuka_kokyaku_tel, syuka_kokyaku_zip, syuka_kokyakukana1_kn As String
            Public syuka_kokyakukana2_kn, syuka_renkei_kbn, syuka_ymd, syuka_zon_kbn, syukka_kigen_ymd As String
            Public syukkamotosaki_kbn, syuyaku_ymd, template_no, tochaku_kigen_ymd, todoke_customerbar_cd As String
            Public todoke_group_cd, todoke_haitatsumail_kbn, todoke_keisho_kbn, todoke_kokyaku1_nm, todoke_kokyaku2_nm As String
            Public todoke_kokyaku_adr1, todoke_kokyaku_adr2, todoke_kokyaku_adr3, todoke_kokyaku_jis, todoke_kokyaku_key_cd As String
            Public todoke_kokyaku_tel, todoke_kokyaku_zip, todoke_kokyakukana1_kn, todoke_kokyakukana2_kn, todoke_kyokudome_adr As String
            Public todoke_kyokudome_kbn, todoke_kyokudome_shiten_nm, todoke_kyokudome_zip, todoke_kyokudomemail_kbn, todoke_mail1_adr As String
            Public todoke_mail1_sbt, todoke_mail2_adr, todoke_mail2_sbt, todoke_mailmake_ymd, todoke_saihaitatsumail_kbn As String
            Public tokuryokin_sbt, tokushuyuso_kbn, tomeoki_kikan, torikomi_ymd, toroku_ymd As String
            ''' <summary>
            ''' tpl_id, together with com_member_id and com_pc_id, is the key SelectPart joins _2
            ''' and _3 to _1 on, and the value it repeats as primary_key.
            ''' </summary>
            Public tpl_id, tpl_nm, trans_daibiki_shinadai_kingaku, trans_daibiki_shinashohizei_kingaku, trans_fukusuko_suryo As String
            Public trans_kamotsu_amn, trans_shikii_jyuryo, trans_shohin_jyuryo, trans_sokosu_suryo, trans_songaiyosyo_amn As String
            Public tsuiseki_no, uketsuke_ymd, unchin_amn, unchin_siyo_kbn, unchincalc_ymd As String
            Public unchinshohizei_amn, waremono_kbn, waribiki_amn, warimashi_amn, yoyakumake_ymd As String
            Public yubin_sbt, yumail_spsiyo_kbn, yupack_doitsuwari_kbn, yupack_fukusuwari_kbn, yupack_oufukuwari_kbn As String
            Public yupack_seisakuwari_kbn, yupack_suryowari_kbn, yuso_kosu, yuubinsyokei_amn, zip_error_kbn As String
        End Structure

        ''' <summary>
        ''' テンプレート一覧（列 0 = DISPLAY_MEMBER テンプレート名, 列 1 = VALUE_MEMBER tpl_id）。
        ''' argKbn "1": ログイン中の会員・PC のテンプレート（呼び出しはこの値だけ）。argEntryType: 画面の種別 "01".."07"。
        ''' </summary>
        Public Shared Function GetTemplateList(ByVal argKbn As String, ByVal argEntryType As String) As DataTable
            ' argKbn is not read, so the list always covers the logged-in member and PC for the
            ' given entry_type. Rows are ordered by tpl_id, not by name, so a list bound to this
            ' table shows templates in ID order.
            Return EntityQuery.Fill( _
                "SELECT tpl_nm AS DISPLAY_MEMBER, tpl_id AS VALUE_MEMBER FROM T070DTplpcPlnTrxHer_1" & _
                " WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND entry_type = :entry_type ORDER BY tpl_id", _
                "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID, "entry_type", argEntryType)
        End Function

        ''' <summary>テンプレートヘッダー（_1）の 1 行。無ければ Nothing。</summary>
        Public Shared Function FindByPrimaryKey(ByVal argComMemberId As String, ByVal argComPcId As String, ByVal argTplId As String) As DataRow
            ' Only the _1 part of the template is read. The columns kept in _2 and _3 need
            ' GetT070DTplpcPlnTrxHer2 and GetT070DTplpcPlnTrxHer3 with a matching condition.
            Return EntityQuery.FirstRow( _
                "SELECT * FROM T070DTplpcPlnTrxHer_1 WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND tpl_id = :tpl_id", _
                "com_member_id", argComMemberId, "com_pc_id", argComPcId, "tpl_id", argTplId)
        End Function

        ''' <summary>
        ''' T070DTplpcPlnTrxHer_1 の行。argWhere は "AND ..." で始まる条件（表名 T070DTplpcPlnTrxHer_1 で書く）、
        ''' argOrder は並び順（空なら付けない）。
        ''' </summary>
        Public Shared Function GetT070DTplpcPlnTrxHer1(ByVal db As DataAccess, ByVal argWhere As String, ByVal argOrder As String) As DataTable
            ' Passing the same name as both data table and key table makes SelectPart skip the
            ' join, so conditions written against T070DTplpcPlnTrxHer_1 apply to the table itself.
            Return SelectPart(db, "T070DTplpcPlnTrxHer_1", "T070DTplpcPlnTrxHer_1", argWhere, argOrder)
        End Function

        ''' <summary>T070DTplpcPlnTrxHer_2 の行（条件は _1 の表名で書く）</summary>
        Public Shared Function GetT070DTplpcPlnTrxHer2(ByVal db As DataAccess, ByVal argWhere As String, ByVal argOrder As String) As DataTable
            ' The join to _1 lets one argWhere select the same templates in all three parts, so
            ' the _2 rows match the _1 rows by primary_key.
            Return SelectPart(db, "T070DTplpcPlnTrxHer_2", "T070DTplpcPlnTrxHer_1", argWhere, argOrder)
        End Function

        ''' <summary>T070DTplpcPlnTrxHer_3 の行（条件は _1 の表名で書く）</summary>
        Public Shared Function GetT070DTplpcPlnTrxHer3(ByVal db As DataAccess, ByVal argWhere As String, ByVal argOrder As String) As DataTable
            ' As with _2, the inner join drops any _3 row that has no _1 row with the same member,
            ' PC and tpl_id.
            Return SelectPart(db, "T070DTplpcPlnTrxHer_3", "T070DTplpcPlnTrxHer_1", argWhere, argOrder)
        End Function

        ''' <summary>
        ''' argTable の行を、条件の書かれた argKeyTable と com_member_id, com_pc_id, tpl_id で結んで読む。
        ''' 分けて読んだ表を Merge で 1 行に束ねるための primary_key 列（= tpl_id）を付ける。
        ''' </summary>
        Friend Shared Function SelectPart(ByVal db As DataAccess, ByVal argTable As String, ByVal argKeyTable As String, ByVal argWhere As String, ByVal argOrder As String) As DataTable
            ' Each clause goes on its own line through AppendLine, and the line breaks separate
            ' the clauses, so argWhere and argOrder need no leading space.
            Dim sql As New StringBuilder
            ' Only argTable's columns are selected, so the join adds no _1 columns. primary_key
            ' repeats tpl_id under one shared name in all three results, so a DataTable Merge can
            ' match their rows.
            sql.AppendLine("SELECT " & argTable & ".*, " & argTable & ".tpl_id AS primary_key")
            sql.AppendLine("FROM " & argTable)
            ' The join is added only for _2 and _3. For _1 the conditions already name the table
            ' being read.
            If argTable <> argKeyTable Then
                sql.AppendLine("INNER JOIN " & argKeyTable & " ON " & argKeyTable & ".com_member_id = " & argTable & ".com_member_id")
                sql.AppendLine(" AND " & argKeyTable & ".com_pc_id = " & argTable & ".com_pc_id AND " & argKeyTable & ".tpl_id = " & argTable & ".tpl_id")
            End If
            ' WHERE 1=1 lets argWhere be empty or start with AND. Example: argWhere "AND
            ' T070DTplpcPlnTrxHer_1.entry_type = '01'" yields WHERE 1=1 followed by that
            ' condition.
            sql.AppendLine("WHERE 1=1")
            ' argWhere is appended as SQL text and no values are bound here, so every value it
            ' compares must be written into the string itself.
            sql.AppendLine(argWhere)
            ' An empty argOrder adds no ORDER BY, so the row order is whatever the database
            ' returns.
            If argOrder <> String.Empty Then sql.AppendLine("ORDER BY " & argOrder)
            Dim dt As New DataTable
            ' Unlike the lookups above, which go through EntityQuery, this query runs on the
            ' DataAccess passed in. Using disposes the query even if Fill throws.
            Using query As PreparedQuery = db.CreatePreparedQuery(sql.ToString())
                query.Fill(dt)
            End Using
            Return dt
        End Function

        ''' <summary>テンプレートの値を発送予定データの形にする（同じ名前の項目を写す）</summary>
        Public Shared Function ConvertToDpcPlnTrxHer(ByVal argHead As HeadRow) As T070DpcPlnTrxHer.T070DpcPlnTrxData
            ' Only the fields assigned in the With block come from the template. Every other field
            ' of the result keeps the value a new T070DpcPlnTrxData starts with.
            Dim data As New T070DpcPlnTrxHer.T070DpcPlnTrxData
            ' The copy is a fixed list of 38 fields: the member and PC IDs, delivery options, mail
            ' flags and the delivery-destination customer. Most requester fields, all amounts and
            ' dates, tpl_id and Detail are not copied, so a new template field reaches the
            ' shipment data only when a line is added here.
            With data.Head
                ' The IDs come from the template row as stored, not from SystemContext, so the
                ' result carries the template's own member and PC.
                .com_member_id = argHead.com_member_id
                .com_pc_id = argHead.com_pc_id
                .cvs_hanbetsu_cd = argHead.cvs_hanbetsu_cd
                .daibiki_sbt = argHead.daibiki_sbt
                .goirai_todokehagaki_kbn = argHead.goirai_todokehagaki_kbn
                .haitatsu_zon_shiteiyubin_sbt = argHead.haitatsu_zon_shiteiyubin_sbt
                .haitatsushitei_sbt = argHead.haitatsushitei_sbt
                .haitatsushitei_yobi_sbt = argHead.haitatsushitei_yobi_sbt
                .haitatsushitei_zon_kbn = argHead.haitatsushitei_zon_kbn
                .horei_sbt = argHead.horei_sbt
                .input_kbn = argHead.input_kbn
                .jigyoshoshishobako_kbn = argHead.jigyoshoshishobako_kbn
                .kakitome_security_sbt = argHead.kakitome_security_sbt
                .kukoriyo_kbn = argHead.kukoriyo_kbn
                .leisure_kbn = argHead.leisure_kbn
                .lin_shop_nm = argHead.lin_shop_nm
                .motochaku_sbt = argHead.motochaku_sbt
                .over_25kg_kbn = argHead.over_25kg_kbn
                .print_no = argHead.print_no
                ' syuka_kokyaku_zip is the only shipping-origin field copied; the origin's name,
                ' phone and address are not.
                .syuka_kokyaku_zip = argHead.syuka_kokyaku_zip
                .syuka_renkei_kbn = argHead.syuka_renkei_kbn
                .yubin_sbt = argHead.yubin_sbt
                .yumail_spsiyo_kbn = argHead.yumail_spsiyo_kbn
                .todoke_haitatsumail_kbn = argHead.todoke_haitatsumail_kbn
                .todoke_keisho_kbn = argHead.todoke_keisho_kbn
                .todoke_kokyaku1_nm = argHead.todoke_kokyaku1_nm
                .todoke_kokyaku2_nm = argHead.todoke_kokyaku2_nm
                .todoke_kokyaku_adr1 = argHead.todoke_kokyaku_adr1
                .todoke_kokyaku_adr2 = argHead.todoke_kokyaku_adr2
                .todoke_kokyaku_adr3 = argHead.todoke_kokyaku_adr3
                .todoke_kokyaku_key_cd = argHead.todoke_kokyaku_key_cd
                .todoke_kokyaku_tel = argHead.todoke_kokyaku_tel
                .todoke_kokyaku_zip = argHead.todoke_kokyaku_zip
                .todoke_kyokudome_kbn = argHead.todoke_kyokudome_kbn
                .todoke_kyokudome_shiten_nm = argHead.todoke_kyokudome_shiten_nm
                .todoke_kyokudomemail_kbn = argHead.todoke_kyokudomemail_kbn
                .todoke_mail1_adr = argHead.todoke_mail1_adr
                .todoke_saihaitatsumail_kbn = argHead.todoke_saihaitatsumail_kbn
            End With
            Return data
        End Function

    End Class

End Namespace
