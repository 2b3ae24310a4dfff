' Extends the generated entity for the template head table with one update routine that writes a
' whole head row back to the database. The routine builds a single UPDATE statement as text by
' concatenating every column value from the passed row, then runs it through a prepared query
' taken from the caller's data access object. The row is matched by member id, PC id and template
' id. The caller owns the connection and any transaction, and this class holds no state of its own
' between calls.
Option Explicit On

Imports Priralor
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
''' <summary>
''' T070D_TPLPC_PLN_TRX_HERテーブルへのアクセスに使用するEntity(部分クラス)。
''' </summary>
Partial Public Class EntT070DTplpcPlnTrxHer
    Inherits Z01I01V01.Entity.T070DTplpcPlnTrxHer

#Region "update"
    ''' <summary>
    ''' T070D_TPLPC_PLN_TRX_HERテーブルで、更新を行います。
    ''' </summary>
    ''' <param name="dAccess">更新に使用するDataAccessオブジェクト。</param>
    ''' <param name="ProductRow">更新に使用するRow。</param>
    Public Overloads Sub UpdateHeadData_2(ByVal dAccess As Connection.DataAccess, _
                             ByVal ProductRow As Z01I01V01.Entity.T070DTplpcPlnTrxHer.HeadRow)

        ' Built line by line with AppendLine, so every column assignment and every WHERE condition
        ' ends up on its own line of the final SQL text.
        Dim sql As New System.Text.StringBuilder
        ' Starts as Nothing so the Finally block can tell whether the query object was ever
        ' created; if CreatePreparedQuery throws, there is nothing to dispose.
        Dim sqlca As Connection.PreparedQuery = Nothing

        '------------------------------------------------------------
        ' SQLの実行
        '------------------------------------------------------------
        sql.AppendLine("UPDATE T070DTplpcPlnTrxHer_2 SET")
        ' This first SET item has no leading comma and each later item starts with one; when
        ' adding or removing columns, keep exactly one item without the comma at the top of the
        ' list or the statement will not parse.
        sql.AppendLine("syuka_kokyaku_key_cd          = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_key_cd, False, True))
        ' All 80 SET items from here to saki_okuri_inf_mail_adr go through the same three-argument
        ' string helper, so changing how one column is quoted means changing that argument list
        ' per line.
        sql.AppendLine(",syuka_renkei_kbn              = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_renkei_kbn, False, True))
        sql.AppendLine(",lin_shop_cop_cd               = " & SqlHelper.GetSqlCharForString(ProductRow.lin_shop_cop_cd, False, True))
        sql.AppendLine(",syuka_iraisaki_tensho_cd      = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_iraisaki_tensho_cd, False, True))
        sql.AppendLine(",lin_shop_nm                   = " & SqlHelper.GetSqlCharForString(ProductRow.lin_shop_nm, False, True))
        sql.AppendLine(",syuka_kokyaku_zip             = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_zip, False, True))
        sql.AppendLine(",syuka_kokyaku_adr1            = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_adr1, False, True))
        sql.AppendLine(",syuka_kokyaku_adr2            = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_adr2, False, True))
        sql.AppendLine(",syuka_kokyaku_adr3            = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_adr3, False, True))
        sql.AppendLine(",syuka_kokyaku1_nm             = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku1_nm, False, True))
        sql.AppendLine(",syuka_kokyaku2_nm             = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku2_nm, False, True))
        sql.AppendLine(",syuka_kokyakukana1_kn         = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyakukana1_kn, False, True))
        sql.AppendLine(",syuka_kokyakukana2_kn         = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyakukana2_kn, False, True))
        sql.AppendLine(",syuka_keisho_kbn              = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_keisho_kbn, False, True))
        sql.AppendLine(",syuka_kokyaku_tel             = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_tel, False, True))
        sql.AppendLine(",syuka_kokyaku_jis             = " & SqlHelper.GetSqlCharForString(ProductRow.syuka_kokyaku_jis, False, True))
        sql.AppendLine(",jyuchu_no                     = " & SqlHelper.GetSqlCharForString(ProductRow.jyuchu_no, False, True))
        sql.AppendLine(",waremono_kbn                  = " & SqlHelper.GetSqlCharForString(ProductRow.waremono_kbn, False, True))
        sql.AppendLine(",namamono_kbn                  = " & SqlHelper.GetSqlCharForString(ProductRow.namamono_kbn, False, True))
        sql.AppendLine(",binrui_kbn                    = " & SqlHelper.GetSqlCharForString(ProductRow.binrui_kbn, False, True))
        sql.AppendLine(",sakasama_ng_kbn               = " & SqlHelper.GetSqlCharForString(ProductRow.sakasama_ng_kbn, False, True))
        sql.AppendLine(",shitadumi_ng_kbn              = " & SqlHelper.GetSqlCharForString(ProductRow.shitadumi_ng_kbn, False, True))
        sql.AppendLine(",size_kbn                      = " & SqlHelper.GetSqlCharForString(ProductRow.size_kbn, False, True))
        ' VB names are not case sensitive, so Shohin_jyuryo_amn refers to the same row member even
        ' though the column text uses a lower-case s.
        sql.AppendLine(",shohin_jyuryo_amn             = " & SqlHelper.GetSqlCharForString(ProductRow.Shohin_jyuryo_amn, False, True))
        ' Weights, counts, amounts and dates in this list are passed through the string helper
        ' like the text columns, so they are sent as character values rather than through
        ' GetSqlCharForNumber as tpl_id is below.
        sql.AppendLine(",shikii_jyuryo                 = " & SqlHelper.GetSqlCharForString(ProductRow.shikii_jyuryo, False, True))
        sql.AppendLine(",over_25kg_kbn                 = " & SqlHelper.GetSqlCharForString(ProductRow.over_25kg_kbn, False, True))
        sql.AppendLine(",nimotsu_amn                   = " & SqlHelper.GetSqlCharForString(ProductRow.nimotsu_amn, False, True))
        sql.AppendLine(",songaiyosyo_amn               = " & SqlHelper.GetSqlCharForString(ProductRow.songaiyosyo_amn, False, True))
        sql.AppendLine(",haitatsushitei_sbt            = " & SqlHelper.GetSqlCharForString(ProductRow.haitatsushitei_sbt, False, True))
        sql.AppendLine(",haitatsushitei_ymd            = " & SqlHelper.GetSqlCharForString(ProductRow.haitatsushitei_ymd, False, True))
        sql.AppendLine(",haitatsushitei_yobi_sbt       = " & SqlHelper.GetSqlCharForString(ProductRow.haitatsushitei_yobi_sbt, False, True))
        sql.AppendLine(",haitatsushitei_zon_kbn        = " & SqlHelper.GetSqlCharForString(ProductRow.haitatsushitei_zon_kbn, False, True))
        sql.AppendLine(",sashidashi_kbn                = " & SqlHelper.GetSqlCharForString(ProductRow.sashidashi_kbn, False, True))
        sql.AppendLine(",yupack_oufukuwari_kbn         = " & SqlHelper.GetSqlCharForString(ProductRow.yupack_oufukuwari_kbn, False, True))
        sql.AppendLine(",yupack_suryowari_kbn          = " & SqlHelper.GetSqlCharForString(ProductRow.yupack_suryowari_kbn, False, True))
        sql.AppendLine(",yupack_fukusuwari_kbn         = " & SqlHelper.GetSqlCharForString(ProductRow.yupack_fukusuwari_kbn, False, True))
        sql.AppendLine(",yupack_doitsuwari_kbn         = " & SqlHelper.GetSqlCharForString(ProductRow.yupack_doitsuwari_kbn, False, True))
        sql.AppendLine(",yupack_seisakuwari_kbn        = " & SqlHelper.GetSqlCharForString(ProductRow.yupack_seisakuwari_kbn, False, True))
        sql.AppendLine(",setshohin_cd                  = " & SqlHelper.GetSqlCharForString(ProductRow.setshohin_cd, False, True))
        sql.AppendLine(",setshohin_kbn                 = " & SqlHelper.GetSqlCharForString(ProductRow.setshohin_kbn, False, True))
        ' Both quantity columns are written straight from the row with no cross-check here, so
        ' whatever relationship sou_kosu and yuso_kosu must have is left to the code that fills
        ' the row.
        sql.AppendLine(",sou_kosu                      = " & SqlHelper.GetSqlCharForString(ProductRow.sou_kosu, False, True))
        sql.AppendLine(",yuso_kosu                     = " & SqlHelper.GetSqlCharForString(ProductRow.yuso_kosu, False, True))
        sql.AppendLine(",kiji1_nm                      = " & SqlHelper.GetSqlCharForString(ProductRow.kiji1_nm, False, True))
        sql.AppendLine(",kiji2_nm                      = " & SqlHelper.GetSqlCharForString(ProductRow.kiji2_nm, False, True))
        sql.AppendLine(",free_biko01                   = " & SqlHelper.GetSqlCharForString(ProductRow.free_biko01, False, True))
        sql.AppendLine(",free_biko02                   = " & SqlHelper.GetSqlCharForString(ProductRow.free_biko02, False, True))
        sql.AppendLine(",free_biko03                   = " & SqlHelper.GetSqlCharForString(ProductRow.free_biko03, False, True))
        sql.AppendLine(",free_biko04                   = " & SqlHelper.GetSqlCharForString(ProductRow.free_biko04, False, True))
        sql.AppendLine(",free_biko05                   = " & SqlHelper.GetSqlCharForString(ProductRow.free_biko05, False, True))
        sql.AppendLine(",free_biko06                   = " & SqlHelper.GetSqlCharForString(ProductRow.free_biko06, False, True))
        sql.AppendLine(",free_biko07                   = " & SqlHelper.GetSqlCharForString(ProductRow.free_biko07, False, True))
        sql.AppendLine(",free_biko08                   = " & SqlHelper.GetSqlCharForString(ProductRow.free_biko08, False, True))
        sql.AppendLine(",free_biko09                   = " & SqlHelper.GetSqlCharForString(ProductRow.free_biko09, False, True))
        sql.AppendLine(",free_biko10                   = " & SqlHelper.GetSqlCharForString(ProductRow.free_biko10, False, True))
        sql.AppendLine(",kukoriyo_kbn                  = " & SqlHelper.GetSqlCharForString(ProductRow.kukoriyo_kbn, False, True))
        ' These three lines have no space after the equals sign, which only changes the whitespace
        ' of the generated text and not the meaning of the SQL.
        sql.AppendLine(",kuko_delvrydaynumutlmapIds    =" & SqlHelper.GetSqlCharForString(ProductRow.kuko_delvrydaynumutlmapIds, False, True))
        sql.AppendLine(",kuko_delvrydaynumpslnum       =" & SqlHelper.GetSqlCharForString(ProductRow.kuko_delvrydaynumpslnum, False, True))
        sql.AppendLine(",kuko_delvrydaynumobscod       =" & SqlHelper.GetSqlCharForString(ProductRow.kuko_delvrydaynumobscod, False, True))
        sql.AppendLine(",kokusya_nm                    = " & SqlHelper.GetSqlCharForString(ProductRow.kokusya_nm, False, True))
        sql.AppendLine(",riyobin_nm                    = " & SqlHelper.GetSqlCharForString(ProductRow.riyobin_nm, False, True))
        sql.AppendLine(",leisure_kbn                   = " & SqlHelper.GetSqlCharForString(ProductRow.leisure_kbn, False, True))
        sql.AppendLine(",play_ymd                      = " & SqlHelper.GetSqlCharForString(ProductRow.play_ymd, False, True))
        sql.AppendLine(",play_hh                       = " & SqlHelper.GetSqlCharForString(ProductRow.play_hh, False, True))
        sql.AppendLine(",club_honsu                    = " & SqlHelper.GetSqlCharForString(ProductRow.club_honsu, False, True))
        sql.AppendLine(",fukurosyuka_ymd               = " & SqlHelper.GetSqlCharForString(ProductRow.fukurosyuka_ymd, False, True))
        sql.AppendLine(",okurijyo_place_kbn            = " & SqlHelper.GetSqlCharForString(ProductRow.okurijyo_place_kbn, False, True))
        sql.AppendLine(",saki_com_member_id            = " & SqlHelper.GetSqlCharForString(ProductRow.saki_com_member_id, False, True))
        sql.AppendLine(",saki_com_pc_id                = " & SqlHelper.GetSqlCharForString(ProductRow.saki_com_pc_id, False, True))
        sql.AppendLine(",saki_login_group_id           = " & SqlHelper.GetSqlCharForString(ProductRow.saki_login_group_id, False, True))
        sql.AppendLine(",saki_login_user_id            = " & SqlHelper.GetSqlCharForString(ProductRow.saki_login_user_id, False, True))
        sql.AppendLine(",saki_login_group_nm           = " & SqlHelper.GetSqlCharForString(ProductRow.saki_login_group_nm, False, True))
        sql.AppendLine(",saki_login_user_nm            = " & SqlHelper.GetSqlCharForString(ProductRow.saki_login_user_nm, False, True))
        sql.AppendLine(",saki_zip                      = " & SqlHelper.GetSqlCharForString(ProductRow.saki_zip, False, True))
        sql.AppendLine(",saki_tel                      = " & SqlHelper.GetSqlCharForString(ProductRow.saki_tel, False, True))
        sql.AppendLine(",saki_jis                      = " & SqlHelper.GetSqlCharForString(ProductRow.saki_jis, False, True))
        sql.AppendLine(",saki_adr_banchi               = " & SqlHelper.GetSqlCharForString(ProductRow.saki_adr_banchi, False, True))
        sql.AppendLine(",saki_adr_gou                  = " & SqlHelper.GetSqlCharForString(ProductRow.saki_adr_gou, False, True))
        sql.AppendLine(",saki_adr_biru                 = " & SqlHelper.GetSqlCharForString(ProductRow.saki_adr_biru, False, True))
        sql.AppendLine(",saki_okuri_inf_kbn            = " & SqlHelper.GetSqlCharForString(ProductRow.saki_okuri_inf_kbn, False, True))
        ' Last SET item; the key columns com_member_id, com_pc_id and tpl_id are deliberately
        ' absent from the SET list, so an update never moves a row to a different key.
        sql.AppendLine(",saki_okuri_inf_mail_adr       = " & SqlHelper.GetSqlCharForString(ProductRow.saki_okuri_inf_mail_adr, False, True))
        '--20110805 add start----------------------------------------------------
        sql.AppendLine("WHERE 1=1")
        ' The key values use the single-argument overload of the string helper, unlike the
        ' three-argument form used for the SET values.
        sql.AppendLine("AND com_member_id = " & SqlHelper.GetSqlCharForString(ProductRow.com_member_id))
        sql.AppendLine("AND com_pc_id = " & SqlHelper.GetSqlCharForString(ProductRow.com_pc_id))
        ' tpl_id is the only value rendered with the number helper; for example a row with tpl_id
        ' 3 contributes "AND tpl_id = " followed by the helper's text for 3, narrowing the match
        ' to one template of that member and PC.
        sql.AppendLine("AND tpl_id = " & SqlHelper.GetSqlCharForNumber(ProductRow.tpl_id))
        '--20110805 add end------------------------------------------------------
        Try
            ' The complete text, an UPDATE line, 80 assignments and a WHERE with three conditions,
            ' is handed over in one piece, so every value is already part of the SQL string at
            ' this point.
            sqlca = dAccess.CreatePreparedQuery(sql.ToString)
            ' The return value of ExecuteNoQuery is not kept, so this method gives the caller no
            ' indication of how many rows matched the three key conditions.
            sqlca.ExecuteNoQuery()
        Catch ex As Exception
            ' Any failure from creating or running the query is passed on to the caller, and the
            ' Finally block still runs first.
            Throw ex
        Finally
            ' Runs on both success and failure, so the prepared query is disposed every time it
            ' was created; dAccess itself is left open for the caller.
            If sqlca IsNot Nothing Then
                sqlca.Dispose()
            End If
        End Try

    End Sub
#End Region

End Class
