Namespace Entity

    ''' <summary>発送予定データ（T070DpcPlnTrxHer）の値。印字No. の候補や料金区分の判定に渡す。</summary>
    Public Class T070DpcPlnTrxHer

        ''' <summary>ヘッダーの値</summary>
        Public Structure HeadRow
            ''' <summary>
            ''' Every header value is a String keyed by its column name, and an unset field stays
            ''' Nothing, as with the detail rows.
            ''' </summary>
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
            ''' <summary>
            ''' Detail is an untyped ArrayList, so readers must cast each element back to
            ''' T070DpcPlnTrxBDw; as a reference field of a structure it is Nothing until the caller
            ''' creates the list.
            ''' </summary>
            Public Head As HeadRow
            ''' <summary>商品明細（T070DpcPlnTrxBDw の並び）</summary>
            Public Detail As ArrayList
        End Structure

        ''' <summary>業務エラー（一括更新の前に呼び出し側が Nothing に戻す）</summary>
        Public Shared BizEx As Exception

        ''' <summary>追跡番号 tsuisekiNo の発送予定の管理番号（無いときは空文字）</summary>
        Public Shared Function GetKanNoByTsuisekiNo(ByVal tsuisekiNo As String) As String
            ' Delegates to GetMaxKANRI_NO, so when several shipments share one tracking number the
            ' highest kanri_no is the one returned.
            Return GetMaxKANRI_NO(tsuisekiNo)
        End Function

        ''' <summary>追跡番号 tsuisekiNo の発送予定のうち最も新しい管理番号（無いときは空文字）</summary>
        Public Shared Function GetMaxKANRI_NO(ByVal tsuisekiNo As String) As String
            ' MAX over no matching rows still yields one row holding NULL, which GetString turns
            ' into the empty string. The search is limited to the logged-in member and PC from
            ' SystemContext, so the same tracking number on another PC's shipment is not found.
            Return Priralor.Connection.DBHelper.GetString(EntityQuery.FirstRow( _
                "SELECT MAX(kanri_no) AS kanri_no FROM T070DpcPlnTrxHer_1" & _
                " WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND tsuiseki_no = :tsuiseki_no", _
                "com_member_id", Configuration.SystemContext.ComMemberID, "com_pc_id", Configuration.SystemContext.ComPcID, _
                "tsuiseki_no", tsuisekiNo)("kanri_no"))
        End Function

        ''' <summary>
        ''' 出荷済: records the acceptance date of the center's status row dr (HikiukeSagyoYmd) on
        ''' shipment kanriNo, so it is known as shipped. acdStatusLbkXst (accident status linkage)
        ''' changes nothing here.
        ''' </summary>
        Public Shared Sub UpdateTsuisekiNo(ByVal db As Priralor.Connection.DataAccess, ByVal kanriNo As String, _
                                           ByVal dr As DataRow, ByVal acdStatusLbkXst As String)
            ' Writes to T070DpcPlnTrxHer_3, not to _1 where the tracking number is kept, and
            ' stamps koshin_ymd with the database clock. dr must have a HikiukeSagyoYmd column or
            ' the DataRow indexer throws.
            EntityQuery.Execute(db, "UPDATE T070DpcPlnTrxHer_3 SET khikiuke_sagyo_ymd = :khikiuke_sagyo_ymd, koshin_ymd = GETDATE()" & _
                                " WHERE kanri_no = :kanri_no", _
                                "khikiuke_sagyo_ymd", Priralor.Connection.DBHelper.GetString(dr("HikiukeSagyoYmd")), "kanri_no", kanriNo)
        End Sub

        ''' <summary>取消: takes the tracking number off shipment kanriNo, so it can be issued again.</summary>
        Public Shared Sub ClearTsuisekiNo(ByVal db As Priralor.Connection.DataAccess, ByVal kanriNo As String, ByVal dr As DataRow)
            ' Only tsuiseki_no is set to NULL; dr is never read and koshin_ymd is not touched.
            ' Afterwards GetMaxKANRI_NO no longer finds this shipment by its old number.
            EntityQuery.Execute(db, "UPDATE T070DpcPlnTrxHer_1 SET tsuiseki_no = NULL WHERE kanri_no = :kanri_no", "kanri_no", kanriNo)
        End Sub

        ''' <summary>
        ''' 代引送金情報: the remittance of the center's settlement row dr (SokinSagyoYmd, SokinAmn fee,
        ''' SokinKingaku amount) on shipment kanriNo.
        ''' </summary>
        Public Shared Sub UpdDaibikiSokinJyoho(ByVal db As Priralor.Connection.DataAccess, ByVal kanriNo As String, ByVal dr As DataRow)
            ' All three values are taken from dr as strings and bound as text. dr must carry
            ' SokinSagyoYmd, SokinAmn and SokinKingaku columns or the indexer throws, and the
            ' statement runs on the caller's db.
            EntityQuery.Execute(db, "UPDATE T070DpcPlnTrxHer_3 SET daibikisokin_sagyo_ymd = :sagyo_ymd, daibiki_shinasokin_amn = :sokin_amn," & _
                                " daibiki_shinasokin_kingaku = :sokin_kingaku, koshin_ymd = GETDATE() WHERE kanri_no = :kanri_no", _
                                "sagyo_ymd", Priralor.Connection.DBHelper.GetString(dr("SokinSagyoYmd")), _
                                "sokin_amn", Priralor.Connection.DBHelper.GetString(dr("SokinAmn")), _
                                "sokin_kingaku", Priralor.Connection.DBHelper.GetString(dr("SokinKingaku")), "kanri_no", kanriNo)
        End Sub

    End Class

End Namespace
