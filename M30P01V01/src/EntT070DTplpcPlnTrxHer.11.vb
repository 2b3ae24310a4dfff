Imports jp.pelrora.LabelPrintClient.Z01I01V01

'↓↓2014/04/15 ADD BEGIN
''' <summary>エンティティT070DTplpcPlnTrxHer
''' </summary>
''' <remarks></remarks>
Partial Public Class EntT070DTplpcPlnTrxHer
    Inherits Z01I01V01.Entity.T070DTplpcPlnTrxHer
    '↑↑2014/04/15 ADD END
    '↓↓2014/12/10 ADD BEGIN
#Region "テンプレート個別設定更新"
    ''' <summary>
    ''' テンプレート個別設定更新を行う。
    ''' </summary>
    ''' <param name="dAccess"></param>
    Public Overloads Sub UpdateSettingData_1(ByVal dAccess As Priralor.Connection.DataAccess, ByVal settingRow As Z01I01V01.Entity.T070TplDpcPlnTrxCnf.SettingRow)

        ' Writes one template's settings row in T070TplDpcPlnTrxCnf_1. The row is picked by
        ' com_member_id, com_pc_id and tpl_id from settingRow. The columns are split over two
        ' UPDATE statements, strSql1 and strSql2. Both set different columns on the same row
        ' and run in that order. A Nothing settingRow fails on the first field read below,
        ' before any SQL is sent.
        Dim strSql1 As New System.Text.StringBuilder
        ' strSql2 carries the remaining columns. Between them, strSql1 and strSql2 should list
        ' each column once. A column listed in both is written twice from the same settingRow
        ' field.
        Dim strSql2 As New System.Text.StringBuilder
        ' Starts as Nothing so the Finally block can tell whether a query object was ever
        ' created. If dAccess is Nothing or CreatePreparedQuery throws, command stays Nothing
        ' and there is nothing to dispose.
        Dim command As Priralor.Connection.PreparedQuery = Nothing

        ' Only the first SET item has no leading comma, and each later item starts with ",". A
        ' column added above tpl_nm must go without the comma, and tpl_nm must then gain one.
        strSql1.AppendLine("UPDATE T070TplDpcPlnTrxCnf_1 SET")
        ' Each value is put into the SQL text through SqlHelper, not bound as a parameter. A
        ' column added to either statement should use the same helper with the same arguments
        ' so its literal has the same form as its neighbours.
        strSql1.AppendLine("tpl_nm                       = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.tpl_nm, False, True))
        ' entry_type, like tpl_nm above, is also written by UpdateDetailData, but there to
        ' T070TplDpcPlnTrxBDw. The two methods touch different tables, so a value saved here does
        ' not reach the detail rows, and a value saved there does not reach this settings row.
        strSql1.AppendLine(",entry_type                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.entry_type, False, True))
        ' The moto_ run goes from moto_commember_id to moto_adr_biru, and the saki_ run in strSql2
        ' uses the same suffixes. moto_commember_id has no underscore inside commember, while
        ' saki_com_member_id has one. The quoted text must match the table's column name exactly,
        ' because the compiler checks only the settingRow field and never the text inside the
        ' quotes.
        strSql1.AppendLine(",moto_commember_id            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.moto_commember_id, False, True))
        strSql1.AppendLine(",moto_pc_id                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.moto_pc_id, False, True))
        strSql1.AppendLine(",moto_login_group_id          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.moto_login_group_id, False, True))
        ' In both SET lists, each value is read from the settingRow field that has the same name
        ' as its column. Renaming a column therefore means editing both the quoted name and the
        ' field access on that line.
        strSql1.AppendLine(",moto_login_user_id           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.moto_login_user_id, False, True))
        ' Both the login ids and their names, moto_login_group_nm and moto_login_user_nm, are
        ' stored. Each is written from its own field, and no name is looked up from its id here,
        ' so the two can disagree if the caller changes only one.
        strSql1.AppendLine(",moto_login_group_nm          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.moto_login_group_nm, False, True))
        strSql1.AppendLine(",moto_login_user_nm           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.moto_login_user_nm, False, True))
        ' moto_zip, moto_tel and the address columns go to the table as settingRow holds them.
        ' Apart from what GetSqlCharForString does with its arguments, this method does no format
        ' check, trimming or defaulting, so any such rule must be applied before the call.
        strSql1.AppendLine(",moto_zip                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.moto_zip, False, True))
        strSql1.AppendLine(",moto_tel                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.moto_tel, False, True))
        strSql1.AppendLine(",moto_jis                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.moto_jis, False, True))
        strSql1.AppendLine(",moto_adr_banchi              = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.moto_adr_banchi, False, True))
        strSql1.AppendLine(",moto_adr_gou                 = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.moto_adr_gou, False, True))
        strSql1.AppendLine(",moto_adr_biru                = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.moto_adr_biru, False, True))
        ' template_no is a SET column, separate from the key tpl_id. Writing a different
        ' template_no leaves unchanged which row com_member_id, com_pc_id and tpl_id select.
        strSql1.AppendLine(",template_no                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.template_no, False, True))
        strSql1.AppendLine(",todoke_group_cd              = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_group_cd, False, True))
        ' Number-named columns such as syori_no and tsuiseki_no use the three-argument string
        ' helper, like the text columns. UpdateDetailData sends its numeric columns through
        ' GetSqlCharForNumber instead, so a literal built here does not come from the number
        ' helper.
        strSql1.AppendLine(",syori_no                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syori_no, False, True))
        strSql1.AppendLine(",okyakusama_kanri_no          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.okyakusama_kanri_no, False, True))
        strSql1.AppendLine(",tsuiseki_no                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.tsuiseki_no, False, True))
        strSql1.AppendLine(",daihyo_tsuiseki_no           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.daihyo_tsuiseki_no, False, True))
        ' The date columns from uketsuke_ymd to tochaku_kigen_ymd take whatever date the
        ' settingRow field holds. Unlike koshin_ymd in UpdateDetailData, none of them is filled
        ' from SqlHelper.ConvertSqlDate, and neither statement in this method sets an update-date
        ' or updating-user column at all.
        strSql1.AppendLine(",uketsuke_ymd                 = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.uketsuke_ymd, False, True))
        strSql1.AppendLine(",haisoyoteidd_ymd             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.haisoyoteidd_ymd, False, True))
        strSql1.AppendLine(",haisoyoteitime_kbn           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.haisoyoteitime_kbn, False, True))
        strSql1.AppendLine(",hassou_ymd                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.hassou_ymd, False, True))
        strSql1.AppendLine(",syukka_kigen_ymd             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syukka_kigen_ymd, False, True))
        strSql1.AppendLine(",tochaku_kigen_ymd            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.tochaku_kigen_ymd, False, True))
        ' The _sbt and _kbn columns are written as literals like every other SET value here. This
        ' method does not check which codes are valid, so a code it was never written for is still
        ' sent to the table.
        strSql1.AppendLine(",yubin_sbt                    = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.yubin_sbt, False, True))
        strSql1.AppendLine(",horei_sbt                    = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.horei_sbt, False, True))
        strSql1.AppendLine(",motochaku_sbt                = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.motochaku_sbt, False, True))
        strSql1.AppendLine(",daibiki_sbt                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.daibiki_sbt, False, True))
        strSql1.AppendLine(",kakitome_security_sbt        = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kakitome_security_sbt, False, True))
        strSql1.AppendLine(",haitatsu_zon_shiteiyubin_sbt = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.haitatsu_zon_shiteiyubin_sbt, False, True))
        ' print_no is an ordinary SET column, so this update neither assigns nor advances it; the
        ' number settingRow carries is written back as it is.
        strSql1.AppendLine(",print_no                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.print_no, False, True))
        strSql1.AppendLine(",todoke_kokyaku_key_cd        = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kokyaku_key_cd, False, True))
        strSql1.AppendLine(",todoke_kokyaku_zip           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kokyaku_zip, False, True))
        strSql1.AppendLine(",todoke_kokyaku_adr1          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kokyaku_adr1, False, True))
        strSql1.AppendLine(",todoke_kokyaku_adr2          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kokyaku_adr2, False, True))
        strSql1.AppendLine(",todoke_kokyaku_adr3          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kokyaku_adr3, False, True))
        strSql1.AppendLine(",todoke_kokyaku1_nm           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kokyaku1_nm, False, True))
        strSql1.AppendLine(",todoke_kokyaku2_nm           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kokyaku2_nm, False, True))
        strSql1.AppendLine(",todoke_kokyakukana1_kn       = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kokyakukana1_kn, False, True))
        strSql1.AppendLine(",todoke_kokyakukana2_kn       = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kokyakukana2_kn, False, True))
        strSql1.AppendLine(",todoke_keisho_kbn            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_keisho_kbn, False, True))
        strSql1.AppendLine(",todoke_kokyaku_tel           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kokyaku_tel, False, True))
        ' Mail columns come in pairs of an _adr and an _sbt, for slots 1 and 2. Each half is
        ' written from its own field, and nothing here checks that a filled address has a filled
        ' type or the reverse.
        strSql1.AppendLine(",todoke_mail1_adr             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_mail1_adr, False, True))
        strSql1.AppendLine(",todoke_mail1_sbt             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_mail1_sbt, False, True))
        strSql1.AppendLine(",todoke_mail2_adr             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_mail2_adr, False, True))
        strSql1.AppendLine(",todoke_mail2_sbt             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_mail2_sbt, False, True))
        strSql1.AppendLine(",todoke_kyokudome_kbn         = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kyokudome_kbn, False, True))
        strSql1.AppendLine(",todoke_kyokudome_zip         = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kyokudome_zip, False, True))
        strSql1.AppendLine(",todoke_kyokudome_shiten_nm   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kyokudome_shiten_nm, False, True))
        strSql1.AppendLine(",todoke_kyokudome_adr         = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kyokudome_adr, False, True))
        strSql1.AppendLine(",todoke_kyokudomemail_kbn     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kyokudomemail_kbn, False, True))
        strSql1.AppendLine(",todoke_haitatsumail_kbn      = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_haitatsumail_kbn, False, True))
        strSql1.AppendLine(",todoke_saihaitatsumail_kbn   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_saihaitatsumail_kbn, False, True))
        strSql1.AppendLine(",todoke_kokyaku_jis           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_kokyaku_jis, False, True))
        strSql1.AppendLine(",todoke_customerbar_cd        = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.todoke_customerbar_cd, False, True))
        strSql1.AppendLine(",goirai_kokyaku_key_cd        = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_kokyaku_key_cd, False, True))
        strSql1.AppendLine(",goirai_riyo_doitsu_kbn       = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_riyo_doitsu_kbn, False, True))
        strSql1.AppendLine(",goirai_syuka_doitsu_kbn      = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_syuka_doitsu_kbn, False, True))
        strSql1.AppendLine(",goirai_kokyaku_zip           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_kokyaku_zip, False, True))
        strSql1.AppendLine(",goirai_kokyaku_adr1          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_kokyaku_adr1, False, True))
        strSql1.AppendLine(",goirai_kokyaku_adr2          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_kokyaku_adr2, False, True))
        strSql1.AppendLine(",goirai_kokyaku_adr3          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_kokyaku_adr3, False, True))
        strSql1.AppendLine(",goirai_kokyaku1_nm           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_kokyaku1_nm, False, True))
        strSql1.AppendLine(",goirai_kokyaku2_nm           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_kokyaku2_nm, False, True))
        strSql1.AppendLine(",goirai_kokyakukana1_kn       = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_kokyakukana1_kn, False, True))
        strSql1.AppendLine(",goirai_kokyakukana2_kn       = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_kokyakukana2_kn, False, True))
        strSql1.AppendLine(",goirai_keisho_kbn            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_keisho_kbn, False, True))
        strSql1.AppendLine(",goirai_kokyaku_tel           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_kokyaku_tel, False, True))
        strSql1.AppendLine(",goirai_mail1_adr             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_mail1_adr, False, True))
        strSql1.AppendLine(",goirai_mail1_sbt             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_mail1_sbt, False, True))
        strSql1.AppendLine(",goirai_mail2_adr             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_mail2_adr, False, True))
        strSql1.AppendLine(",goirai_mail2_sbt             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_mail2_sbt, False, True))
        ' These _kbn flags, together with goirai_customerbar_cd and goirai_mailriyo_kbn, have no
        ' counterpart among the syuka_ columns below, so a change made to all three party runs
        ' covers only the suffixes they share.
        strSql1.AppendLine(",goirai_niokurishiji_kbn      = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_niokurishiji_kbn, False, True))
        strSql1.AppendLine(",goirai_todokemail_kbn        = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_todokemail_kbn, False, True))
        strSql1.AppendLine(",goirai_todokehagaki_kbn      = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_todokehagaki_kbn, False, True))
        strSql1.AppendLine(",goirai_kokyaku_jis           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_kokyaku_jis, False, True))
        strSql1.AppendLine(",goirai_customerbar_cd        = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_customerbar_cd, False, True))
        strSql1.AppendLine(",goirai_mailriyo_kbn          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.goirai_mailriyo_kbn, False, True))
        ' The syuka_ run has no mail or customer-bar columns. Between its key_cd and its zip it
        ' holds syuka_renkei_kbn and the lin_shop_ and syuka_iraisaki_ columns, all of them
        ' updating the same single row.
        strSql1.AppendLine(",syuka_kokyaku_key_cd         = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_kokyaku_key_cd, False, True))
        strSql1.AppendLine(",syuka_renkei_kbn             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_renkei_kbn, False, True))
        strSql1.AppendLine(",lin_shop_cop_cd              = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.lin_shop_cop_cd, False, True))
        strSql1.AppendLine(",syuka_iraisaki_tensho_cd     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_iraisaki_tensho_cd, False, True))
        strSql1.AppendLine(",lin_shop_nm                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.lin_shop_nm, False, True))
        strSql1.AppendLine(",syuka_kokyaku_zip            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_kokyaku_zip, False, True))
        strSql1.AppendLine(",syuka_kokyaku_adr1           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_kokyaku_adr1, False, True))
        strSql1.AppendLine(",syuka_kokyaku_adr2           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_kokyaku_adr2, False, True))
        strSql1.AppendLine(",syuka_kokyaku_adr3           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_kokyaku_adr3, False, True))
        strSql1.AppendLine(",syuka_kokyaku1_nm            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_kokyaku1_nm, False, True))
        strSql1.AppendLine(",syuka_kokyaku2_nm            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_kokyaku2_nm, False, True))
        strSql1.AppendLine(",syuka_kokyakukana1_kn        = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_kokyakukana1_kn, False, True))
        strSql1.AppendLine(",syuka_kokyakukana2_kn        = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_kokyakukana2_kn, False, True))
        strSql1.AppendLine(",syuka_keisho_kbn             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_keisho_kbn, False, True))
        strSql1.AppendLine(",syuka_kokyaku_tel            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_kokyaku_tel, False, True))
        strSql1.AppendLine(",syuka_kokyaku_jis            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_kokyaku_jis, False, True))
        ' From jyuchu_no on, strSql1 leaves the party runs. What follows is a set of separate flag
        ' columns, waremono_kbn to size_kbn, each written from its own field with no link between
        ' them.
        strSql1.AppendLine(",jyuchu_no                    = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.jyuchu_no, False, True))
        strSql1.AppendLine(",waremono_kbn                 = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.waremono_kbn, False, True))
        strSql1.AppendLine(",namamono_kbn                 = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.namamono_kbn, False, True))
        strSql1.AppendLine(",binrui_kbn                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.binrui_kbn, False, True))
        strSql1.AppendLine(",sakasama_ng_kbn              = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.sakasama_ng_kbn, False, True))
        strSql1.AppendLine(",shitadumi_ng_kbn             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.shitadumi_ng_kbn, False, True))
        strSql1.AppendLine(",size_kbn                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.size_kbn, False, True))
        ' shohin_jyuryo_amn, shikii_jyuryo, nimotsu_amn and songaiyosyo_amn go through the string
        ' helper. No relation between shohin_jyuryo_amn, shikii_jyuryo and over_25kg_kbn is
        ' checked here, and each is written as given.
        strSql1.AppendLine(",shohin_jyuryo_amn            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.shohin_jyuryo_amn, False, True))
        strSql1.AppendLine(",shikii_jyuryo                = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.shikii_jyuryo, False, True))
        strSql1.AppendLine(",over_25kg_kbn                = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.over_25kg_kbn, False, True))
        strSql1.AppendLine(",nimotsu_amn                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.nimotsu_amn, False, True))
        strSql1.AppendLine(",songaiyosyo_amn              = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.songaiyosyo_amn, False, True))
        ' The four haitatsushitei_ columns are written together on every call. As with the
        ' kyokudome columns, none is cleared because of another, so whatever settingRow holds in
        ' them is saved, even values left over from an earlier setting.
        strSql1.AppendLine(",haitatsushitei_sbt           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.haitatsushitei_sbt, False, True))
        strSql1.AppendLine(",haitatsushitei_ymd           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.haitatsushitei_ymd, False, True))
        strSql1.AppendLine(",haitatsushitei_yobi_sbt      = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.haitatsushitei_yobi_sbt, False, True))
        ' This is the last SET item of strSql1, so it has no trailing comma, and a column added
        ' after it needs a leading comma. AppendLine ends the line with a line break, and that
        ' break is what separates this value from the WHERE that follows; with Append the two
        ' would run together unless a space were added.
        strSql1.AppendLine(",haitatsushitei_zon_kbn       = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.haitatsushitei_zon_kbn, False, True))
        ' "WHERE 1=1" is always true, so every key condition after it can start with AND and
        ' be added or removed on its own.
        strSql1.AppendLine("WHERE 1=1")
        ' The key columns use the one-argument form of GetSqlCharForString, unlike the SET
        ' values. This WHERE clause must stay identical to the one in strSql2 so both
        ' statements reach the same row.
        strSql1.AppendLine("AND com_member_id = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.com_member_id))
        ' Together with com_member_id above and tpl_id below, com_pc_id makes up the whole match
        ' key. None of the three appears in either SET list, so running these statements never
        ' moves the row to another key. moto_pc_id and saki_com_pc_id are separate columns.
        strSql1.AppendLine("AND com_pc_id = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.com_pc_id))
        ' tpl_id goes through GetSqlCharForNumber, not the string helper used for the other
        ' two keys.
        strSql1.AppendLine("AND tpl_id = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForNumber(settingRow.tpl_id))

        ' Same table and same key as strSql1; this statement sets the columns strSql1 does
        ' not.
        strSql2.AppendLine("UPDATE T070TplDpcPlnTrxCnf_1 SET")
        ' As in strSql1, only this first item has no leading comma.
        strSql2.AppendLine("sashidashi_kbn               = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.sashidashi_kbn, False, True))
        ' The yupack_ _kbn flags follow sashidashi_kbn. Each is its own column, and nothing here
        ' ties one flag to another or to sashidashi_kbn.
        strSql2.AppendLine(",yupack_oufukuwari_kbn        = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.yupack_oufukuwari_kbn, False, True))
        strSql2.AppendLine(",yupack_suryowari_kbn         = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.yupack_suryowari_kbn, False, True))
        strSql2.AppendLine(",yupack_fukusuwari_kbn        = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.yupack_fukusuwari_kbn, False, True))
        strSql2.AppendLine(",yupack_doitsuwari_kbn        = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.yupack_doitsuwari_kbn, False, True))
        strSql2.AppendLine(",yupack_seisakuwari_kbn       = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.yupack_seisakuwari_kbn, False, True))
        strSql2.AppendLine(",setshohin_cd                 = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.setshohin_cd, False, True))
        strSql2.AppendLine(",setshohin_kbn                = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.setshohin_kbn, False, True))
        ' sou_kosu and yuso_kosu are written independently, and this method does not check that
        ' one is consistent with the other.
        strSql2.AppendLine(",sou_kosu                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.sou_kosu, False, True))
        strSql2.AppendLine(",yuso_kosu                    = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.yuso_kosu, False, True))
        strSql2.AppendLine(",kiji1_nm                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kiji1_nm, False, True))
        strSql2.AppendLine(",kiji2_nm                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kiji2_nm, False, True))
        ' free_biko01 to free_biko10 are ten separate columns, written in order. The detail table
        ' has a matching run, shohin_biko01 to shohin_biko10, set by UpdateDetailData; the two
        ' runs are independent, and neither method copies one into the other.
        strSql2.AppendLine(",free_biko01                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.free_biko01, False, True))
        strSql2.AppendLine(",free_biko02                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.free_biko02, False, True))
        strSql2.AppendLine(",free_biko03                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.free_biko03, False, True))
        strSql2.AppendLine(",free_biko04                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.free_biko04, False, True))
        strSql2.AppendLine(",free_biko05                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.free_biko05, False, True))
        strSql2.AppendLine(",free_biko06                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.free_biko06, False, True))
        strSql2.AppendLine(",free_biko07                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.free_biko07, False, True))
        strSql2.AppendLine(",free_biko08                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.free_biko08, False, True))
        strSql2.AppendLine(",free_biko09                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.free_biko09, False, True))
        strSql2.AppendLine(",free_biko10                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.free_biko10, False, True))
        strSql2.AppendLine(",kukoriyo_kbn                 = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kukoriyo_kbn, False, True))
        ' The column name keeps its mixed case exactly as written. The text between the quotes is
        ' sent to the database unchanged, so its spelling, case included, must be one the table
        ' accepts.
        strSql2.AppendLine(",kuko_delvrydaynumutlmapIds   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kuko_delvrydaynumutlmapIds, False, True))
        strSql2.AppendLine(",kuko_delvrydaynumpslnum      = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kuko_delvrydaynumpslnum, False, True))
        strSql2.AppendLine(",kuko_delvrydaynumobscod      = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kuko_delvrydaynumobscod, False, True))
        strSql2.AppendLine(",kokusya_nm                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kokusya_nm, False, True))
        strSql2.AppendLine(",riyobin_nm                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.riyobin_nm, False, True))
        ' leisure_kbn, play_ymd, play_hh and club_honsu are written whether or not leisure_kbn is
        ' set, since the method has no branches. The caller decides what these fields hold when
        ' they do not apply.
        strSql2.AppendLine(",leisure_kbn                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.leisure_kbn, False, True))
        strSql2.AppendLine(",play_ymd                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.play_ymd, False, True))
        strSql2.AppendLine(",play_hh                      = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.play_hh, False, True))
        strSql2.AppendLine(",club_honsu                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.club_honsu, False, True))
        strSql2.AppendLine(",fukurosyuka_ymd              = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.fukurosyuka_ymd, False, True))
        strSql2.AppendLine(",okurijyo_place_kbn           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.okurijyo_place_kbn, False, True))
        ' saki_com_member_id and saki_com_pc_id are ordinary SET columns, not the WHERE keys
        ' com_member_id and com_pc_id. Changing them alters data on the matched row but not which
        ' row is matched.
        strSql2.AppendLine(",saki_com_member_id           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_com_member_id, False, True))
        strSql2.AppendLine(",saki_com_pc_id               = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_com_pc_id, False, True))
        strSql2.AppendLine(",saki_login_group_id          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_login_group_id, False, True))
        strSql2.AppendLine(",saki_login_user_id           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_login_user_id, False, True))
        ' The saki_ columns mirror the moto_ columns of strSql1 suffix for suffix, but they sit in
        ' the second statement, which runs only after the first has completed. A failure in
        ' strSql1 therefore leaves the saki_ columns untouched by this call.
        strSql2.AppendLine(",saki_login_group_nm          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_login_group_nm, False, True))
        strSql2.AppendLine(",saki_login_user_nm           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_login_user_nm, False, True))
        strSql2.AppendLine(",saki_zip                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_zip, False, True))
        strSql2.AppendLine(",saki_tel                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_tel, False, True))
        strSql2.AppendLine(",saki_jis                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_jis, False, True))
        strSql2.AppendLine(",saki_adr_banchi              = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_adr_banchi, False, True))
        strSql2.AppendLine(",saki_adr_gou                 = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_adr_gou, False, True))
        strSql2.AppendLine(",saki_adr_biru                = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_adr_biru, False, True))
        strSql2.AppendLine(",saki_okuri_inf_kbn           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_okuri_inf_kbn, False, True))
        strSql2.AppendLine(",saki_okuri_inf_mail_adr      = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.saki_okuri_inf_mail_adr, False, True))
        ' These three columns share the syuka_ prefix but belong to strSql2, while the syuka_
        ' address and name columns are in strSql1. A search for one prefix has to cover both
        ' builders.
        strSql2.AppendLine(",syuka_kibou_kbn              = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_kibou_kbn, False, True))
        strSql2.AppendLine(",syuka_ymd                    = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_ymd, False, True))
        strSql2.AppendLine(",syuka_zon_kbn                = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.syuka_zon_kbn, False, True))
        strSql2.AppendLine(",shiten_renkei_kbn            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.shiten_renkei_kbn, False, True))
        ' No daibiki_ amount is derived from another in this method. Each is taken from settingRow
        ' as it is, so any sum or relation among them has to be kept by the caller.
        strSql2.AppendLine(",daibiki_shinadai_kingaku     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.daibiki_shinadai_kingaku, False, True))
        ' When a column name fills the padded width, as here, there is no space before the equals
        ' sign. The spaces in these lines only align the text and have no effect on the SQL.
        strSql2.AppendLine(",daibiki_shinashohizei_kingaku= " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.daibiki_shinashohizei_kingaku, False, True))
        strSql2.AppendLine(",daibiki_shinakazei_kingaku   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.daibiki_shinakazei_kingaku, False, True))
        strSql2.AppendLine(",daibiki_shinainshizei_kingaku= " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.daibiki_shinainshizei_kingaku, False, True))
        strSql2.AppendLine(",daibiki_shinasokin_amn       = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.daibiki_shinasokin_amn, False, True))
        strSql2.AppendLine(",daibiki_shinasokin_kingaku   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.daibiki_shinasokin_kingaku, False, True))
        strSql2.AppendLine(",hikikaekin_syuyaku_kbn       = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.hikikaekin_syuyaku_kbn, False, True))
        strSql2.AppendLine(",daibiki_sokin_kbn            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.daibiki_sokin_kbn, False, True))
        ' The fee columns from unchin_amn to ryosyu_amn are stored independently. This method adds
        ' nothing up, so no column is recomputed from the others when one of them changes.
        strSql2.AppendLine(",unchin_amn                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.unchin_amn, False, True))
        strSql2.AppendLine(",fukurounchin_amn             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.fukurounchin_amn, False, True))
        strSql2.AppendLine(",kihonryokin_amn              = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kihonryokin_amn, False, True))
        strSql2.AppendLine(",warimashi_amn                = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.warimashi_amn, False, True))
        strSql2.AppendLine(",sokutatsushitei_amn          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.sokutatsushitei_amn, False, True))
        strSql2.AppendLine(",horei_amn                    = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.horei_amn, False, True))
        strSql2.AppendLine(",waribiki_amn                 = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.waribiki_amn, False, True))
        strSql2.AppendLine(",yuubinsyokei_amn             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.yuubinsyokei_amn, False, True))
        strSql2.AppendLine(",kakitome_amn                 = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kakitome_amn, False, True))
        strSql2.AppendLine(",shizai_amn                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.shizai_amn, False, True))
        strSql2.AppendLine(",daibiki_hikikae_amn          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.daibiki_hikikae_amn, False, True))
        strSql2.AppendLine(",chosei_amn                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.chosei_amn, False, True))
        strSql2.AppendLine(",sonota_amn                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.sonota_amn, False, True))
        strSql2.AppendLine(",unchinshohizei_amn           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.unchinshohizei_amn, False, True))
        strSql2.AppendLine(",ryosyu_amn                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.ryosyu_amn, False, True))
        strSql2.AppendLine(",tomeoki_kikan                = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.tomeoki_kikan, False, True))
        ' zip_error_kbn, and ryokin_calc_error_kbn below, are written from settingRow like any
        ' other column. This method neither raises an error nor stops because of them, whatever
        ' codes they hold.
        strSql2.AppendLine(",zip_error_kbn                = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.zip_error_kbn, False, True))
        strSql2.AppendLine(",comgyoshu_kbn                = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.comgyoshu_kbn, False, True))
        strSql2.AppendLine(",kamotsushohin_cd             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kamotsushohin_cd, False, True))
        strSql2.AppendLine(",tokushuyuso_kbn              = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.tokushuyuso_kbn, False, True))
        strSql2.AppendLine(",shiwake_no                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.shiwake_no, False, True))
        strSql2.AppendLine(",haiten_cd                    = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.haiten_cd, False, True))
        strSql2.AppendLine(",chakuunchin_cd               = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.chakuunchin_cd, False, True))
        strSql2.AppendLine(",shiharai_kbn                 = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.shiharai_kbn, False, True))
        strSql2.AppendLine(",tokuryokin_sbt               = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.tokuryokin_sbt, False, True))
        ' The ryokin_ columns are only stored here. No fee is computed in this method, so a change
        ' in how any of them is worked out belongs to whatever code fills settingRow.
        strSql2.AppendLine(",ryokin_taikei_kbn            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.ryokin_taikei_kbn, False, True))
        strSql2.AppendLine(",ryokin_sizeorjyuryo          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.ryokin_sizeorjyuryo, False, True))
        strSql2.AppendLine(",ryokin_calc_kbn              = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.ryokin_calc_kbn, False, True))
        strSql2.AppendLine(",ryokin_calc_error_kbn        = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.ryokin_calc_error_kbn, False, True))
        ' shohizei_bear_kbn and shohizei_calc_kbn are stored as given, and unchinshohizei_amn
        ' above is not recomputed from them in this method.
        strSql2.AppendLine(",shohizei_bear_kbn            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.shohizei_bear_kbn, False, True))
        strSql2.AppendLine(",shohizei_calc_kbn            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.shohizei_calc_kbn, False, True))
        strSql2.AppendLine(",hikikaekin_calc_sbt          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.hikikaekin_calc_sbt, False, True))
        ' sashidashi_zip and the two _jis columns that follow are not compared with moto_zip or
        ' moto_jis in strSql1. Each is written from its own field.
        strSql2.AppendLine(",sashidashi_zip               = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.sashidashi_zip, False, True))
        strSql2.AppendLine(",sashidashi_ken_jis           = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.sashidashi_ken_jis, False, True))
        strSql2.AppendLine(",sashidashi_shiku_jis         = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.sashidashi_shiku_jis, False, True))
        strSql2.AppendLine(",chitai_kbn                   = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.chitai_kbn, False, True))
        strSql2.AppendLine(",kofu_sbt                     = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kofu_sbt, False, True))
        strSql2.AppendLine(",kanyusya_nm                  = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.kanyusya_nm, False, True))
        strSql2.AppendLine(",furikae_account              = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.furikae_account, False, True))
        strSql2.AppendLine(",sogo_account                 = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.sogo_account, False, True))
        ' The six matome_ columns end strSql2, and matome_kessai_sbt is its last SET item.
        strSql2.AppendLine(",matome_sokin_amn             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.matome_sokin_amn, False, True))
        strSql2.AppendLine(",matome_sokin_kingaku         = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.matome_sokin_kingaku, False, True))
        strSql2.AppendLine(",matome_kakikomi_ymd          = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.matome_kakikomi_ymd, False, True))
        strSql2.AppendLine(",matome_nyukin_ymd            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.matome_nyukin_ymd, False, True))
        strSql2.AppendLine(",matome_keiri_ymd             = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.matome_keiri_ymd, False, True))
        ' As in strSql1, a column added after this line needs a leading comma, and the line break
        ' from AppendLine keeps this value apart from the WHERE that follows.
        strSql2.AppendLine(",matome_kessai_sbt            = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.matome_kessai_sbt, False, True))
        ' Must match the WHERE clause of strSql1 term for term. If the two key sets drift
        ' apart, the two halves of the settings land on different rows, or one half on no row
        ' at all.
        strSql2.AppendLine("WHERE 1=1")
        ' The key lines are built again from the same settingRow fields as in strSql1. Both
        ' builders are filled before the Try block runs anything, so the two statements carry
        ' identical key values. An exception raised while building escapes before any SQL is sent
        ' and never reaches the Catch below.
        strSql2.AppendLine("AND com_member_id = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.com_member_id))
        strSql2.AppendLine("AND com_pc_id = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForString(settingRow.com_pc_id))
        ' tpl_id here uses GetSqlCharForNumber, while UpdateDetailData matches tpl_id on
        ' T070TplDpcPlnTrxBDw with GetSqlCharForString. Each key line belongs only to its own
        ' method, so changing the helper in one does not change the other.
        strSql2.AppendLine("AND tpl_id = " & Z01I01V01.Utility.SqlHelper.GetSqlCharForNumber(settingRow.tpl_id))

        ' This method opens no transaction of its own. If the second update fails after the
        ' first has run, whether the first one's columns stay written depends on how the
        ' caller set up dAccess.
        Try
            'SQL文実行
            command = dAccess.CreatePreparedQuery(strSql1.ToString)
            ' Any result from ExecuteNoQuery is discarded. A key that matches no row therefore
            ' raises nothing in this method, and the call returns as if the row had been
            ' written.
            command.ExecuteNoQuery()
            ' strSql2 is sent only after strSql1 has completed without an exception. An
            ' exception from the first statement skips the second entirely.
            command.Dispose()
            ' Clearing command after Dispose matters. If CreatePreparedQuery for strSql2 throws on
            ' the next line, the Finally block sees Nothing and does not dispose the first query a
            ' second time.
            command = Nothing
            ' The second query reuses the same variable. The first has already been disposed by
            ' this point, so at most one query object is held at a time in this method.
            command = dAccess.CreatePreparedQuery(strSql2.ToString)
            ' On success this query is not disposed inside the Try block; the Finally block does
            ' that. If this call throws, the Catch rethrows and the Finally block still disposes
            ' the query.
            command.ExecuteNoQuery()
        Catch ex As System.Exception
            ' The exception goes back to the caller. Nothing is logged or retried here, so the
            ' caller decides how a failed save is reported.
            Throw ex
        Finally
            ' Skipped when CreatePreparedQuery never returned an object, for example when
            ' dAccess is Nothing.
            If Not command Is Nothing Then
                ' Disposes whichever query command holds when control leaves the Try block: the
                ' first one if its ExecuteNoQuery threw, or the second one whether strSql2
                ' succeeded or failed.
                command.Dispose()
            End If
        End Try

    End Sub
#End Region
    '↑↑2014/12/10 ADD END

End Class
