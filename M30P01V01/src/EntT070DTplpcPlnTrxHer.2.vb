Option Explicit On
Option Strict On

Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer

Partial Public Class EntT070DTplpcPlnTrxHer
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer

    ''' <summary>
    ''' ヘッダーデータの登録を行う(一時)
    ''' </summary>
    ''' <param name="dAccess">DBアクセス</param>
    Public Sub InsertHeadData_2(ByVal dAccess As DataAccess, ByVal ProductRow As HeadRow)
        ' Copies one HeadRow into a new row of the table T070DTplpcPlnTrxHer_2 by writing a single
        ' INSERT statement as text and running it through the caller's DataAccess. The statement
        ' is built in three stages: the fixed column list, then one value per column in the same
        ' order, then execution. Each value is turned into SQL text by
        ' SqlHelper.GetSqlCharForString with the same two flags, False and True, so every column
        ' is filled the same way whatever its type. The query object is created only after the
        ' whole text exists, and it is disposed whether or not execution succeeds. The DataAccess
        ' itself is not closed or committed here, so any transaction stays with the caller.
        Dim dba As PreparedQuery = Nothing
        ' Each fragment is added with AppendLine, so the final text has one column name or one
        ' value per line. The trailing spaces on the column names only pad the text and do not
        ' change the statement.
        Dim sql As New System.Text.StringBuilder
        dba = Nothing
        '------------------------------------------------------
        'SQL文の作成を行う
        '------------------------------------------------------
        sql.AppendLine("INSERT INTO T070DTplpcPlnTrxHer_2 ")

        sql.AppendLine("(")
        'Update SetData Head
        '1.com_member_id
        sql.AppendLine("com_member_id                                    ")
        '2.com_pc_id
        sql.AppendLine(",com_pc_id                                        ")
        '3.tpl_id
        sql.AppendLine(",tpl_id                                           ")
        '4.syuka_kokyaku_key_cd
        sql.AppendLine(",syuka_kokyaku_key_cd                             ")
        '5.syuka_renkei_kbn
        sql.AppendLine(",syuka_renkei_kbn                                 ")
        '6.lin_shop_cop_cd
        sql.AppendLine(",lin_shop_cop_cd                                  ")
        '7.syuka_iraisaki_tensho_cd
        sql.AppendLine(",syuka_iraisaki_tensho_cd                         ")
        '8.lin_shop_nm
        sql.AppendLine(",lin_shop_nm                                      ")
        '9.syuka_kokyaku_zip
        sql.AppendLine(",syuka_kokyaku_zip                                ")
        '10.syuka_kokyaku_adr1
        sql.AppendLine(",syuka_kokyaku_adr1                               ")
        '11.syuka_kokyaku_adr2
        sql.AppendLine(",syuka_kokyaku_adr2                               ")
        '12.syuka_kokyaku_adr3
        sql.AppendLine(",syuka_kokyaku_adr3                               ")
        '13.syuka_kokyaku1_nm
        sql.AppendLine(",syuka_kokyaku1_nm                                ")
        '14.syuka_kokyaku2_nm
        sql.AppendLine(",syuka_kokyaku2_nm                                ")
        '15.syuka_kokyakukana1_kn
        sql.AppendLine(",syuka_kokyakukana1_kn                            ")
        '16.syuka_kokyakukana2_kn
        sql.AppendLine(",syuka_kokyakukana2_kn                            ")
        '17.syuka_keisho_kbn
        sql.AppendLine(",syuka_keisho_kbn                                 ")
        '18.syuka_kokyaku_tel
        sql.AppendLine(",syuka_kokyaku_tel                                ")
        '19.syuka_kokyaku_jis
        sql.AppendLine(",syuka_kokyaku_jis                                ")
        '20.jyuchu_no
        sql.AppendLine(",jyuchu_no                                        ")
        '21.waremono_kbn
        sql.AppendLine(",waremono_kbn                                     ")
        '22.namamono_kbn
        sql.AppendLine(",namamono_kbn                                     ")
        '23.binrui_kbn
        sql.AppendLine(",binrui_kbn                                       ")
        '24.sakasama_ng_kbn
        sql.AppendLine(",sakasama_ng_kbn                                  ")
        '25.shitadumi_ng_kbn
        sql.AppendLine(",shitadumi_ng_kbn                                 ")
        '26.size_kbn
        sql.AppendLine(",size_kbn                                         ")
        '27.shohin_jyuryo_amn
        sql.AppendLine(",shohin_jyuryo_amn                                ")
        '28.shikii_jyuryo
        sql.AppendLine(",shikii_jyuryo                                    ")
        '29.over_25kg_kbn
        sql.AppendLine(",over_25kg_kbn                                    ")
        '30.nimotsu_amn
        sql.AppendLine(",nimotsu_amn                                      ")
        '31.songaiyosyo_amn
        sql.AppendLine(",songaiyosyo_amn                                  ")
        '32.haitatsushitei_sbt
        sql.AppendLine(",haitatsushitei_sbt                               ")
        '33.haitatsushitei_ymd
        sql.AppendLine(",haitatsushitei_ymd                               ")
        '34.haitatsushitei_yobi_sbt
        sql.AppendLine(",haitatsushitei_yobi_sbt                          ")
        '35.haitatsushitei_zon_kbn
        sql.AppendLine(",haitatsushitei_zon_kbn                           ")
        '36.sashidashi_kbn
        sql.AppendLine(",sashidashi_kbn                                   ")
        '37.yupack_oufukuwari_kbn
        sql.AppendLine(",yupack_oufukuwari_kbn                            ")
        '38.yupack_suryowari_kbn
        sql.AppendLine(",yupack_suryowari_kbn                             ")
        '39.yupack_fukusuwari_kbn
        sql.AppendLine(",yupack_fukusuwari_kbn                            ")
        '40.yupack_doitsuwari_kbn
        sql.AppendLine(",yupack_doitsuwari_kbn                            ")
        '41.yupack_seisakuwari_kbn
        sql.AppendLine(",yupack_seisakuwari_kbn                           ")
        '42.setshohin_cd
        sql.AppendLine(",setshohin_cd                                     ")
        '43.setshohin_kbn
        sql.AppendLine(",setshohin_kbn                                    ")
        '44.sou_kosu
        sql.AppendLine(",sou_kosu                                         ")
        '45.yuso_kosu
        sql.AppendLine(",yuso_kosu                                        ")
        '46.kiji1_nm
        sql.AppendLine(",kiji1_nm                                         ")
        '47.kiji2_nm
        sql.AppendLine(",kiji2_nm                                         ")
        '48.free_biko01
        sql.AppendLine(",free_biko01                                      ")
        '49.free_biko02
        sql.AppendLine(",free_biko02                                      ")
        '50.free_biko03
        sql.AppendLine(",free_biko03                                      ")
        '51.free_biko04
        sql.AppendLine(",free_biko04                                      ")
        '52.free_biko05
        sql.AppendLine(",free_biko05                                      ")
        '53.free_biko06
        sql.AppendLine(",free_biko06                                      ")
        '54.free_biko07
        sql.AppendLine(",free_biko07                                      ")
        '55.free_biko08
        sql.AppendLine(",free_biko08                                      ")
        '56.free_biko09
        sql.AppendLine(",free_biko09                                      ")
        '57.free_biko10
        sql.AppendLine(",free_biko10                                      ")
        '58.kukoriyo_kbn
        sql.AppendLine(",kukoriyo_kbn                                     ")
        '59.kuko_delvrydaynumutlmapIds
        sql.AppendLine(",kuko_delvrydaynumutlmapIds                       ")
        '60.kuko_delvrydaynumpslnum
        sql.AppendLine(",kuko_delvrydaynumpslnum                          ")
        '61.kuko_delvrydaynumobscod
        sql.AppendLine(",kuko_delvrydaynumobscod                          ")
        '62.kokusya_nm
        sql.AppendLine(",kokusya_nm                                       ")
        '63.riyobin_nm
        sql.AppendLine(",riyobin_nm                                       ")
        '64.leisure_kbn
        sql.AppendLine(",leisure_kbn                                      ")
        '65.play_ymd
        sql.AppendLine(",play_ymd                                         ")
        '66.play_hh
        sql.AppendLine(",play_hh                                          ")
        '67.club_honsu
        sql.AppendLine(",club_honsu                                       ")
        '68.fukurosyuka_ymd
        sql.AppendLine(",fukurosyuka_ymd                                  ")
        '69.okurijyo_place_kbn
        sql.AppendLine(",okurijyo_place_kbn                               ")
        '70.saki_com_member_id
        sql.AppendLine(",saki_com_member_id                               ")
        '71.saki_com_pc_id
        sql.AppendLine(",saki_com_pc_id                                   ")
        '72.saki_login_group_id
        sql.AppendLine(",saki_login_group_id                              ")
        '73.saki_login_user_id
        sql.AppendLine(",saki_login_user_id                               ")
        '74.saki_login_group_nm
        sql.AppendLine(",saki_login_group_nm                              ")
        '75.saki_login_user_nm
        sql.AppendLine(",saki_login_user_nm                               ")
        '76.saki_zip
        sql.AppendLine(",saki_zip                                         ")
        '77.saki_tel
        sql.AppendLine(",saki_tel                                         ")
        '78.saki_jis
        sql.AppendLine(",saki_jis                                         ")
        '79.saki_adr_banchi
        sql.AppendLine(",saki_adr_banchi                                  ")
        '80.saki_adr_gou
        sql.AppendLine(",saki_adr_gou                                     ")
        '81.saki_adr_biru
        sql.AppendLine(",saki_adr_biru                                    ")
        '82.saki_okuri_inf_kbn
        sql.AppendLine(",saki_okuri_inf_kbn                               ")
        '83.saki_okuri_inf_mail_adr
        sql.AppendLine(",saki_okuri_inf_mail_adr                          ")

        ' This single fragment closes the column list and opens the value list. Nothing can come
        ' between the two parts, because the 83 column names before it and the 83 values after it
        ' make up one INSERT statement.
        sql.AppendLine(")VALUES(")

        ' The first value has no leading comma, just as com_member_id has none in the column list.
        ' Each value is written into the statement text as the string that GetSqlCharForString
        ' returns, not bound as a separate parameter. The exact quoting and the handling of
        ' Nothing or empty fields therefore depend on that helper and on the flags False and True,
        ' which are the same on all 83 lines.
        sql.AppendLine(SqlHelper.GetSqlCharForString(ProductRow.com_member_id, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.com_pc_id, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.tpl_id, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_key_cd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_renkei_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.lin_shop_cop_cd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_iraisaki_tensho_cd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.lin_shop_nm, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_zip, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_adr1, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_adr2, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_adr3, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku1_nm, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku2_nm, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyakukana1_kn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyakukana2_kn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_keisho_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_tel, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_jis, False, True))
        ' jyuchu_no is the twentieth value and matches the twentieth column. If a line here is
        ' moved or left out, every later value shifts into the wrong column. Values of the same
        ' kind may then be stored in the wrong place with no error raised.
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.jyuchu_no, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.waremono_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.namamono_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.binrui_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.sakasama_ng_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.shitadumi_ng_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.size_kbn, False, True))
        ' Visual Basic names are not case-sensitive, so Shohin_jyuryo_amn here refers to the same
        ' member as shohin_jyuryo_amn in the column list. The different capital letter has no
        ' effect on the result.
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.Shohin_jyuryo_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.shikii_jyuryo, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.over_25kg_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.nimotsu_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.songaiyosyo_amn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.haitatsushitei_sbt, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.haitatsushitei_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.haitatsushitei_yobi_sbt, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.haitatsushitei_zon_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.sashidashi_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.yupack_oufukuwari_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.yupack_suryowari_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.yupack_fukusuwari_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.yupack_doitsuwari_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.yupack_seisakuwari_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.setshohin_cd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.setshohin_kbn, False, True))
        ' sou_kosu and yuso_kosu are written through the same string helper as the text fields, so
        ' whatever they hold reaches the statement as the text the helper makes. They are not
        ' formatted as numbers here.
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.sou_kosu, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.yuso_kosu, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kiji1_nm, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kiji2_nm, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.free_biko01, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.free_biko02, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.free_biko03, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.free_biko04, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.free_biko05, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.free_biko06, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.free_biko07, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.free_biko08, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.free_biko09, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.free_biko10, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kukoriyo_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kuko_delvrydaynumutlmapIds, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kuko_delvrydaynumpslnum, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kuko_delvrydaynumobscod, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.kokusya_nm, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.riyobin_nm, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.leisure_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.play_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.play_hh, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.club_honsu, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.fukurosyuka_ymd, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.okurijyo_place_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_com_member_id, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_com_pc_id, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_login_group_id, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_login_user_id, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_login_group_nm, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_login_user_nm, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_zip, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_tel, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_jis, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_adr_banchi, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_adr_gou, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_adr_biru, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_okuri_inf_kbn, False, True))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(ProductRow.saki_okuri_inf_mail_adr, False, True))

        ' This closes the value list and finishes the statement. No WHERE clause or extra
        ' condition follows, so running the statement always tries to add one new row. It does not
        ' update an existing row. If the table rejects duplicate keys, a second call with the same
        ' key fails during execution instead of replacing the row.
        sql.AppendLine(")")

        ' Only the work that uses the database is inside Try. The string building above cannot
        ' leave a query object that needs disposing, so it stays outside.
        Try
            ' The statement text is passed to the caller's DataAccess, and the query object that
            ' comes back belongs to this method. If this call throws, dba is still Nothing when
            ' Finally runs.
            dba = dAccess.CreatePreparedQuery(sql.ToString)
            ' ExecuteNoQuery runs the INSERT and returns no rows. This method does not read a
            ' count of changed rows, so a success is shown only by the absence of an exception.
            dba.ExecuteNoQuery()

        Catch ue As System.Exception
            ' Any exception from creating or running the query goes back to the caller unchanged
            ' in type. No error is swallowed here, so the caller decides whether to roll back or
            ' retry.
            Throw ue
        Finally
            ' The Nothing check covers the case where CreatePreparedQuery threw before it returned
            ' an object. In that case there is nothing to dispose. Calling Dispose on Nothing
            ' would raise a second exception that hides the first.
            If dba IsNot Nothing Then
                ' The query object is disposed on success and on failure alike, because this
                ' happens in Finally. The DataAccess is left open so the caller can make further
                ' calls on it.
                dba.Dispose()
            End If
        End Try

    End Sub
End Class
