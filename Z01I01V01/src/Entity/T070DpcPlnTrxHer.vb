Namespace Entity

    ''' <summary>発送予定データ（T070DpcPlnTrxHer）の値。印字No. の候補や料金区分の判定に渡す。</summary>
    Public Class T070DpcPlnTrxHer

        ''' <summary>ヘッダーの値</summary>
        Public Structure HeadRow
            Public com_member_id, com_pc_id, cvs_hanbetsu_cd, daibiki_sbt, goirai_todokehagaki_kbn As String
            Public haitatsu_zon_shiteiyubin_sbt, haitatsushitei_sbt, haitatsushitei_yobi_sbt, haitatsushitei_zon_kbn, horei_sbt As String
            Public input_kbn, jigyoshoshishobako_kbn, kakitome_security_sbt, kukoriyo_kbn, leisure_kbn As String
            Public lin_shop_nm, login_user_id, motochaku_sbt, over_25kg_kbn, print_no As String
            Public syuka_kokyaku_zip, syuka_renkei_kbn, todoke_haitatsumail_kbn, todoke_keisho_kbn, todoke_kokyaku1_nm As String
            Public todoke_kokyaku2_nm, todoke_kokyaku_adr1, todoke_kokyaku_adr2, todoke_kokyaku_adr3, todoke_kokyaku_key_cd As String
            Public todoke_kokyaku_tel, todoke_kokyaku_zip, todoke_kyokudome_kbn, todoke_kyokudome_shiten_nm, todoke_kyokudomemail_kbn As String
            Public todoke_mail1_adr, todoke_saihaitatsumail_kbn, yubin_sbt, yumail_spsiyo_kbn As String
        End Structure

        ''' <summary>発送予定データ 1 件</summary>
        Public Structure T070DpcPlnTrxData
            Public Head As HeadRow
        End Structure

    End Class

End Namespace
