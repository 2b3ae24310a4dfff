Imports Priralor.Connection

Namespace Entity

    ''' <summary>
    ''' 入力テンプレートの項目設定（T070TplDpcPlnTrxCnf_1/_2）。項目ごとに 2 文字: 1 文字目 ラベル表示 "0"/"1"、
    ''' 2 文字目 キープ "0"/"1"。grp_* は各グループの開閉。
    ''' </summary>
    Public Class T070TplDpcPlnTrxCnf

        ''' <summary>テンプレート 1 件の項目設定</summary>
        Public Structure SettingRow
            ''' <summary>
            ''' Each item field holds a two-character setting. For example, "10" shows the label but
            ''' does not keep the value, while "01" hides the label but keeps the value.
            ''' </summary>
            Public binrui_kbn, chakuunchin_cd, chitai_kbn, chosei_amn, club_honsu As String
            Public com_member_id, com_pc_id, comgyoshu_kbn, cvs_cvs_cd, cvs_gyosya_cd As String
            Public cvs_hanbetsu_cd, cvs_tenpo_cd, daibiki_hikikae_amn, daibiki_sbt, daibiki_shinadai_kingaku As String
            Public daibiki_shinainshizei_kingaku, daibiki_shinakazei_kingaku, daibiki_shinashohizei_kingaku, daibiki_shinasokin_amn, daibiki_shinasokin_kingaku As String
            Public daibiki_sokin_kbn, daibikisokin_sagyo_ymd, daihyo_tsuiseki_no, del_kbn, entry_type As String
            ''' <summary>
            ''' field_yobi01 through field_yobi10 are ten numbered items, and each takes the same
            ''' two-character form as the other items.
            ''' </summary>
            Public field_yobi01, field_yobi02, field_yobi03, field_yobi04, field_yobi05 As String
            Public field_yobi06, field_yobi07, field_yobi08, field_yobi09, field_yobi10 As String
            ''' <summary>
            ''' free_biko01 through free_biko10 follow the same pattern, with one two-character
            ''' setting for each numbered item.
            ''' </summary>
            Public free_biko01, free_biko02, free_biko03, free_biko04, free_biko05 As String
            Public free_biko06, free_biko07, free_biko08, free_biko09, free_biko10 As String
            Public fukurosyuka_ymd, fukurounchin_amn, furikae_account, goirai_customerbar_cd, goirai_keisho_kbn As String
            Public goirai_kokyaku1_nm, goirai_kokyaku2_nm, goirai_kokyaku_adr1, goirai_kokyaku_adr2, goirai_kokyaku_adr3 As String
            Public goirai_kokyaku_jis, goirai_kokyaku_key_cd, goirai_kokyaku_tel, goirai_kokyaku_zip, goirai_kokyakukana1_kn As String
            Public goirai_kokyakukana2_kn, goirai_mail1_adr, goirai_mail1_sbt, goirai_mail2_adr, goirai_mail2_sbt As String
            Public goirai_mailriyo_kbn, goirai_mailsoshin_ymd, goirai_niokurishiji_kbn, goirai_riyo_doitsu_kbn, goirai_syuka_doitsu_kbn As String
            ''' <summary>
            ''' The grp_ fields, from grp_body through grp_yubin_sbt, sit among the item fields in
            ''' alphabetical order. Code that treats every field as a two-character item setting
            ''' would misread these group flags.
            ''' </summary>
            Public goirai_todokehagaki_kbn, goirai_todokemail_kbn, grp_body, grp_daibiki, grp_free As String
            Public grp_goirai, grp_haitatsushitei, grp_kanri, grp_kiji, grp_leisure As String
            Public grp_moto_member, grp_saki_renkei, grp_set_shohin, grp_shohin, grp_syuka As String
            Public grp_todoke, grp_todoke_group, grp_unchin, grp_yubin_sbt, hai_statusmeisai_cd As String
            Public hai_statussyuyaku_cd, haikan_sagyo_ymd, haisoyoteidd_ymd, haisoyoteitime_kbn, haitatsu_zon_shiteiyubin_sbt As String
            Public haitatsushitei_sbt, haitatsushitei_ymd, haitatsushitei_yobi_sbt, haitatsushitei_zon_kbn, haiten_cd As String
            Public hassou_ymd, hikaeprint_ymd, hikikaekin_calc_sbt, hikikaekin_syuyaku_kbn, horei_amn As String
            Public horei_sbt, input_hojo_kbn, input_kbn, jiko_sagyo_ymd, juryosyoprint_ymd As String
            Public jyuchu_no, kakitome_amn, kakitome_security_sbt, kamotsushohin_cd, kanyusya_nm As String
            Public khikiuke_sagyo_ymd, khikiukemake_ymd, kihonryokin_amn, kiji1_nm, kiji2_nm As String
            Public kofu_sbt, kokusya_nm, koshin_login_group_id, koshin_login_user_id, koshin_ymd As String
            Public kuko_delvrydaynumobscod, kuko_delvrydaynumpslnum, kuko_delvrydaynumutlmapIds, kukoriyo_kbn, leisure_kbn As String
            Public lin_shop_cop_cd, lin_shop_nm, matome_kakikomi_ymd, matome_keiri_ymd, matome_kessai_sbt As String
            Public matome_nyukin_ymd, matome_sokin_amn, matome_sokin_kingaku, meisai_no, moto_adr_banchi As String
            Public moto_adr_biru, moto_adr_gou, moto_commember_id, moto_jis, moto_login_group_id As String
            Public moto_login_group_nm, moto_login_user_id, moto_login_user_nm, moto_pc_id, moto_tel As String
            Public moto_zip, motochaku_sbt, namamono_kbn, nimotsu_amn, oguchifdmake_ymd As String
            Public okurijyo_place_kbn, okuripreprint_ymd, okuriprint_ymd, okyakusama_kanri_no, over_25kg_kbn As String
            Public play_hh, play_ymd, print_no, riyobin_nm, ryokin_calc_error_kbn As String
            Public ryokin_calc_kbn, ryokin_sizeorjyuryo, ryokin_taikei_kbn, ryosyu_amn, sakasama_ng_kbn As String
            Public saki_adr_banchi, saki_adr_biru, saki_adr_gou, saki_com_member_id, saki_com_pc_id As String
            Public saki_jis, saki_login_group_id, saki_login_group_nm, saki_login_user_id, saki_login_user_nm As String
            Public saki_okuri_inf_kbn, saki_okuri_inf_mail_adr, saki_renkeijushin_ymd, saki_renkeisoshin_ymd, saki_tel As String
            Public saki_zip, sashidashi_kbn, sashidashi_ken_jis, sashidashi_shiku_jis, sashidashi_zip As String
            Public sashidashiprint_ymd, setshohin_cd, setshohin_kbn, shiharai_kbn, shikii_jyuryo As String
            ''' <summary>
            ''' shohin_biko01 through shohin_biko10, shohin_cd and the other shohin_ fields share
            ''' their names with fields of DetailRow in T070TplDpcPlnTrxBDw, but here they hold
            ''' display and keep settings, not the detail values.
            ''' </summary>
            Public shitadumi_ng_kbn, shiten_renkei_kbn, shiwake_no, shizai_amn, shohin_biko01 As String
            Public shohin_biko02, shohin_biko03, shohin_biko04, shohin_biko05, shohin_biko06 As String
            Public shohin_biko07, shohin_biko08, shohin_biko09, shohin_biko10, shohin_cd As String
            Public shohin_jyuryo, shohin_jyuryo_amn, shohin_kingaku, shohin_nm, shohin_suryo As String
            Public shohin_tanka, shohizei_bear_kbn, shohizei_calc_kbn, size_kbn, sogo_account As String
            Public sokutatsushitei_amn, songaiyosyo_amn, sonota_amn, sou_kosu, syori_no As String
            Public syuka_iraisaki_tensho_cd, syuka_keisho_kbn, syuka_kibou_kbn, syuka_kokyaku1_nm, syuka_kokyaku2_nm As String
            Public syuka_kokyaku_adr1, syuka_kokyaku_adr2, syuka_kokyaku_adr3, syuka_kokyaku_jis, syuka_kokyaku_key_cd As String
            Public syuka_kokyaku_tel, syuka_kokyaku_zip, syuka_kokyakukana1_kn, syuka_kokyakukana2_kn, syuka_renkei_kbn As String
            Public syuka_ymd, syuka_zon_kbn, syukka_kigen_ymd, syukkamotosaki_kbn, syuyaku_ymd As String
            ''' <summary>
            ''' tax_rate_kbn, tpl_id and tpl_nm also appear in DetailRow of T070TplDpcPlnTrxBDw
            ''' under the same names.
            ''' </summary>
            Public tax_rate_kbn, template_no, tochaku_kigen_ymd, todoke_customerbar_cd, todoke_group_cd As String
            Public todoke_haitatsumail_kbn, todoke_keisho_kbn, todoke_kokyaku1_nm, todoke_kokyaku2_nm, todoke_kokyaku_adr1 As String
            Public todoke_kokyaku_adr2, todoke_kokyaku_adr3, todoke_kokyaku_jis, todoke_kokyaku_key_cd, todoke_kokyaku_tel As String
            Public todoke_kokyaku_zip, todoke_kokyakukana1_kn, todoke_kokyakukana2_kn, todoke_kyokudome_adr, todoke_kyokudome_kbn As String
            Public todoke_kyokudome_shiten_nm, todoke_kyokudome_zip, todoke_kyokudomemail_kbn, todoke_mail1_adr, todoke_mail1_sbt As String
            Public todoke_mail2_adr, todoke_mail2_sbt, todoke_mailmake_ymd, todoke_saihaitatsumail_kbn, tokuryokin_sbt As String
            Public tokushuyuso_kbn, tomeoki_kikan, torikomi_ymd, toroku_ymd, tpl_id As String
            Public tpl_nm, trans_daibiki_shinadai_kingaku, trans_daibiki_shinashohizei_kingaku, trans_fukusuko_suryo, trans_kamotsu_amn As String
            Public trans_shikii_jyuryo, trans_shohin_jyuryo, trans_sokosu_suryo, trans_songaiyosyo_amn, tsuiseki_no As String
            Public uketsuke_ymd, unchin_amn, unchin_siyo_kbn, unchincalc_ymd, unchinshohizei_amn As String
            Public waremono_kbn, waribiki_amn, warimashi_amn, yoyakumake_ymd, yubin_sbt As String
            Public yumail_spsiyo_kbn, yupack_doitsuwari_kbn, yupack_fukusuwari_kbn, yupack_oufukuwari_kbn, yupack_seisakuwari_kbn As String
            ''' <summary>
            ''' The fields run in alphabetical order, mostly five per declaration line, so a new
            ''' item fits into its alphabetical place.
            ''' </summary>
            Public yupack_suryowari_kbn, yuso_kosu, yuubinsyokei_amn, zip_error_kbn As String
        End Structure

        ''' <summary>T070TplDpcPlnTrxCnf_1 の行（argWhere は表名 T070TplDpcPlnTrxCnf_1 で書いた "AND ..." の条件）</summary>
        Public Shared Function GetT070TplDpcPlnTrxCnf1(ByVal db As DataAccess, ByVal argWhere As String, ByVal argOrder As String) As DataTable
            ' argWhere and argOrder are passed on as SQL text, so they must be valid against the
            ' table name T070TplDpcPlnTrxCnf_1. The caller's DataAccess db is passed through
            ' unchanged.
            Return T070DTplpcPlnTrxHer.SelectPart(db, "T070TplDpcPlnTrxCnf_1", "T070TplDpcPlnTrxCnf_1", argWhere, argOrder)
        End Function

        ''' <summary>T070TplDpcPlnTrxCnf_2 の行（条件は _1 の表名で書く）</summary>
        Public Shared Function GetT070TplDpcPlnTrxCnf2(ByVal db As DataAccess, ByVal argWhere As String, ByVal argOrder As String) As DataTable
            ' Only the first table name differs from the _1 read. The second name stays
            ' T070TplDpcPlnTrxCnf_1, so one condition string written for _1 works for both reads.
            Return T070DTplpcPlnTrxHer.SelectPart(db, "T070TplDpcPlnTrxCnf_2", "T070TplDpcPlnTrxCnf_1", argWhere, argOrder)
        End Function

    End Class

End Namespace
