Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports Priralor.Connection

Partial Public Class EntT070DTplpcPlnTrxHer

    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer

#Region " STEP2 T070TplDpcPlnTrxCnf_2設定値統合間口予定送り状設定INSERT "
    ''' <summary>
    ''' STEP2 T070TplDpcPlnTrxCnf_2設定値統合間口予定送り状設定INSERT
    ''' </summary>
    ''' <param name="dAccess">[IN]データアクセス</param>
    ''' <param name="settingRow">[IN]設定値統合間口予定送り状設定行データ</param>
    ''' <remarks>設定値統合間口予定送り状設定のテーブル定義に該当する全フィールドを対象とし、設定値統合間口予定送り状設定をINSERTする</remarks>
    Public Sub InsertSettingData_2(ByVal dAccess As DataAccess, _
                                     ByVal settingRow As T070TplDpcPlnTrxCnf.SettingRow)

        'INSERT用SQLを生成する
        Dim strSQL As New System.Text.StringBuilder

        '変数宣言
        Dim query As PreparedQuery = Nothing

        '統合間口予定送り状設定TBL
        strSQL.AppendLine("INSERT INTO T070TplDpcPlnTrxCnf_2 ")
        ' All columns of T070TplDpcPlnTrxCnf_2 are listed explicitly, so the statement does
        ' not depend on the table's physical column order. A new table column left out here
        ' gets whatever default the table defines.
        strSQL.AppendLine("(")
        ' The column list and the VALUES list are paired purely by position. The first column
        ' takes the first value, and the 72nd column, del_kbn, takes the 72nd value. This
        ' continues through all 90 entries in each list. Adding, removing or reordering a column
        ' here needs the same change at the same position in the VALUES list. Otherwise values
        ' land in the wrong columns, or the database rejects the statement because the counts
        ' differ.
        strSQL.AppendLine("com_member_id                       ")
        strSQL.AppendLine(",com_pc_id                          ")
        strSQL.AppendLine(",tpl_id                             ")
        ' The *_ymd columns from torikomi_ymd through daibikisokin_sagyo_ymd are filled from the
        ' settingRow properties of the same names, in the same order. They differ from toroku_ymd
        ' and koshin_ymd further down, which are generated when the row is inserted.
        strSQL.AppendLine(",torikomi_ymd                       ")
        strSQL.AppendLine(",saki_renkeijushin_ymd              ")
        strSQL.AppendLine(",syuyaku_ymd                        ")
        strSQL.AppendLine(",saki_renkeisoshin_ymd              ")
        strSQL.AppendLine(",okuriprint_ymd                     ")
        strSQL.AppendLine(",hikaeprint_ymd                     ")
        strSQL.AppendLine(",yoyakumake_ymd                     ")
        strSQL.AppendLine(",khikiukemake_ymd                   ")
        strSQL.AppendLine(",unchincalc_ymd                     ")
        strSQL.AppendLine(",todoke_mailmake_ymd                ")
        strSQL.AppendLine(",goirai_mailsoshin_ymd              ")
        strSQL.AppendLine(",sashidashiprint_ymd                ")
        strSQL.AppendLine(",juryosyoprint_ymd                  ")
        strSQL.AppendLine(",oguchifdmake_ymd                   ")
        strSQL.AppendLine(",okuripreprint_ymd                  ")
        strSQL.AppendLine(",khikiuke_sagyo_ymd                 ")
        strSQL.AppendLine(",haikan_sagyo_ymd                   ")
        strSQL.AppendLine(",jiko_sagyo_ymd                     ")
        strSQL.AppendLine(",daibikisokin_sagyo_ymd             ")
        ' The code and kbn columns from here through yumail_spsiyo_kbn are copied straight from
        ' settingRow. Nothing in this method checks them or supplies a default, so whatever the
        ' caller set is what gets stored.
        strSQL.AppendLine(",hai_statussyuyaku_cd               ")
        strSQL.AppendLine(",hai_statusmeisai_cd                ")
        strSQL.AppendLine(",syukkamotosaki_kbn                 ")
        strSQL.AppendLine(",input_kbn                          ")
        strSQL.AppendLine(",input_hojo_kbn                     ")
        strSQL.AppendLine(",unchin_siyo_kbn                    ")
        strSQL.AppendLine(",yumail_spsiyo_kbn                  ")
        ' The trans_ quantity, amount and weight columns sit between the kbn columns and
        ' meisai_no. Their value lines keep that same order, so moving one here means moving its
        ' value line too.
        strSQL.AppendLine(",trans_sokosu_suryo                 ")
        strSQL.AppendLine(",trans_fukusuko_suryo               ")
        strSQL.AppendLine(",trans_daibiki_shinadai_kingaku     ")
        strSQL.AppendLine(",trans_daibiki_shinashohizei_kingaku")
        strSQL.AppendLine(",trans_kamotsu_amn                  ")
        strSQL.AppendLine(",trans_shohin_jyuryo                ")
        strSQL.AppendLine(",trans_shikii_jyuryo                ")
        strSQL.AppendLine(",trans_songaiyosyo_amn              ")
        ' meisai_no and the shohin_ columns carry the values of a single row, because each call
        ' writes exactly one row. A caller holding several detail lines has to call this method
        ' once per line.
        strSQL.AppendLine(",meisai_no                          ")
        strSQL.AppendLine(",shohin_cd                          ")
        strSQL.AppendLine(",shohin_nm                          ")
        strSQL.AppendLine(",shohin_suryo                       ")
        strSQL.AppendLine(",shohin_tanka                       ")
        strSQL.AppendLine(",tax_rate_kbn                       ")
        strSQL.AppendLine(",shohin_kingaku                     ")
        ' The ten shohin_biko columns run 01 to 10 in numeric order, and their value lines run in
        ' the same order. A gap or swap in either list shifts every later value by one position.
        strSQL.AppendLine(",shohin_biko01                      ")
        strSQL.AppendLine(",shohin_biko02                      ")
        strSQL.AppendLine(",shohin_biko03                      ")
        strSQL.AppendLine(",shohin_biko04                      ")
        strSQL.AppendLine(",shohin_biko05                      ")
        strSQL.AppendLine(",shohin_biko06                      ")
        strSQL.AppendLine(",shohin_biko07                      ")
        strSQL.AppendLine(",shohin_biko08                      ")
        strSQL.AppendLine(",shohin_biko09                      ")
        strSQL.AppendLine(",shohin_biko10                      ")
        ' The seventeen grp_ columns, from grp_moto_member through grp_free, are copied from
        ' settingRow as given, in the order listed here.
        strSQL.AppendLine(",grp_moto_member                    ")
        strSQL.AppendLine(",grp_saki_renkei                    ")
        strSQL.AppendLine(",grp_syuka                          ")
        strSQL.AppendLine(",grp_kanri                          ")
        strSQL.AppendLine(",grp_yubin_sbt                      ")
        strSQL.AppendLine(",grp_daibiki                        ")
        strSQL.AppendLine(",grp_leisure                        ")
        strSQL.AppendLine(",grp_todoke_group                   ")
        strSQL.AppendLine(",grp_todoke                         ")
        strSQL.AppendLine(",grp_goirai                         ")
        strSQL.AppendLine(",grp_kiji                           ")
        strSQL.AppendLine(",grp_set_shohin                     ")
        strSQL.AppendLine(",grp_shohin                         ")
        strSQL.AppendLine(",grp_body                           ")
        strSQL.AppendLine(",grp_haitatsushitei                 ")
        strSQL.AppendLine(",grp_unchin                         ")
        strSQL.AppendLine(",grp_free                           ")
        strSQL.AppendLine(",del_kbn                            ")
        ' toroku_ymd and koshin_ymd are the 73rd and 74th columns. Their values come from the two
        ' ConvertSqlDate lines, not from settingRow fields. They are therefore the only columns in
        ' this method whose values do not come from settingRow.
        strSQL.AppendLine(",toroku_ymd                         ")
        strSQL.AppendLine(",koshin_ymd                         ")
        ' koshin_login_group_id and koshin_login_user_id are the 75th and 76th columns. Their
        ' values follow directly after the two ConvertSqlDate lines.
        strSQL.AppendLine(",koshin_login_group_id              ")
        strSQL.AppendLine(",koshin_login_user_id               ")
        ' The extra trailing spaces on the field_yobi column names are only whitespace inside
        ' the SQL text. Column names are separated by the commas, so the spacing has no
        ' effect.
        strSQL.AppendLine(",field_yobi01                                ")
        strSQL.AppendLine(",field_yobi02                                ")
        strSQL.AppendLine(",field_yobi03                                ")
        strSQL.AppendLine(",field_yobi04                                ")
        strSQL.AppendLine(",field_yobi05                                ")
        strSQL.AppendLine(",field_yobi06                                ")
        strSQL.AppendLine(",field_yobi07                                ")
        strSQL.AppendLine(",field_yobi08                                ")
        strSQL.AppendLine(",field_yobi09                                ")
        strSQL.AppendLine(",field_yobi10                                ")
        ' The four cvs_ columns are the last entries in the column list. Their value lines are the
        ' last four before the closing parenthesis. A column added after cvs_tenpo_cd needs its
        ' value added in the matching place at the end of the VALUES list.
        strSQL.AppendLine(",cvs_hanbetsu_cd")
        strSQL.AppendLine(",cvs_gyosya_cd")
        strSQL.AppendLine(",cvs_cvs_cd")
        strSQL.AppendLine(",cvs_tenpo_cd")
        ' AppendLine ends every fragment with a line break, so the finished statement is
        ' multi-line text. SQL treats those breaks as whitespace, which is why each column or
        ' value can sit on its own line. It is also why ")VALUES(" can close one list and open the
        ' next in a single fragment.
        strSQL.AppendLine(")VALUES(")
        ' The first value carries no leading comma and every later one starts with ",",
        ' mirroring the column list. A value inserted before this line must take over the
        ' no-comma form.
        strSQL.AppendLine(SqlHelper.GetSqlCharForString(settingRow.com_member_id, False, True))
        ' Each value is the text GetSqlCharForString returns, joined into the statement as it
        ' stands. The text handed to CreatePreparedQuery already holds every value in written
        ' form, and no parameters are added later. The helper's output alone therefore decides how
        ' each value appears in the SQL.
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.com_pc_id, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.tpl_id, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.torikomi_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.saki_renkeijushin_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.syuyaku_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.saki_renkeisoshin_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.okuriprint_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.hikaeprint_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.yoyakumake_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.khikiukemake_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.unchincalc_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.todoke_mailmake_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.goirai_mailsoshin_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.sashidashiprint_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.juryosyoprint_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.oguchifdmake_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.okuripreprint_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.khikiuke_sagyo_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.haikan_sagyo_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.jiko_sagyo_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.daibikisokin_sagyo_ymd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.hai_statussyuyaku_cd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.hai_statusmeisai_cd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.syukkamotosaki_kbn, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.input_kbn, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.input_hojo_kbn, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.unchin_siyo_kbn, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.yumail_spsiyo_kbn, False, True))
        ' Quantity, amount and weight fields go through the same GetSqlCharForString call with
        ' the same flags as the text and date fields. Changing how one column is formatted
        ' means changing only that column's line.
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.trans_sokosu_suryo, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.trans_fukusuko_suryo, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.trans_daibiki_shinadai_kingaku, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.trans_daibiki_shinashohizei_kingaku, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.trans_kamotsu_amn, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.trans_shohin_jyuryo, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.trans_shikii_jyuryo, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.trans_songaiyosyo_amn, False, True))
        ' meisai_no is the 38th value, taken straight from settingRow like its neighbours. A
        ' change in how it is formatted belongs in this line alone.
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.meisai_no, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_cd, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_nm, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_suryo, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_tanka, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.tax_rate_kbn, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_kingaku, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_biko01, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_biko02, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_biko03, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_biko04, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_biko05, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_biko06, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_biko07, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_biko08, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_biko09, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.shohin_biko10, False, True))
        ' The grp_ values follow the seventeen grp_ columns one for one, from grp_moto_member down
        ' to grp_free, each copied from the settingRow property of the same name.
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_moto_member, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_saki_renkei, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_syuka, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_kanri, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_yubin_sbt, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_daibiki, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_leisure, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_todoke_group, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_todoke, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_goirai, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_kiji, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_set_shohin, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_shohin, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_body, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_haitatsushitei, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_unchin, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.grp_free, False, True))
        ' del_kbn is written exactly as it appears on the row, with no default applied here.
        ' The caller decides whether the inserted row starts as deleted or not.
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.del_kbn, False, True))
        ' toroku_ymd is stamped with the date from ConvertSqlDate rather than a value from
        ' settingRow, so any creation date the caller sets on the row is ignored. Both this
        ' line and the next call ConvertSqlDate separately, so each call supplies its own
        ' value.
        strSQL.AppendLine("," & SqlHelper.ConvertSqlDate() & " ")
        ' koshin_ymd is stamped the same way, so a freshly inserted row always starts with its
        ' update date taken at insert time, never from the row.
        strSQL.AppendLine("," & SqlHelper.ConvertSqlDate() & " ")
        ' The update group and user are taken from settingRow as given. The caller must fill
        ' them before calling, since nothing here looks up the current login.
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.koshin_login_group_id, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.koshin_login_user_id, False, True))
        ' The ten field_yobi values follow koshin_login_user_id in the same order as their
        ' columns, 01 to 10. Each is read from settingRow and passed through GetSqlCharForString
        ' like the other text fields.
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.field_yobi01, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.field_yobi02, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.field_yobi03, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.field_yobi04, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.field_yobi05, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.field_yobi06, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.field_yobi07, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.field_yobi08, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.field_yobi09, False, True))
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.field_yobi10, False, True))
        ' The four cvs_ values are the last entries in the VALUES list, matching the last four
        ' columns. Together with them they bring both lists to 90 entries.
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.cvs_hanbetsu_cd, False, True))   'コンビニ出荷情報　販売促進企業コード
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.cvs_gyosya_cd, False, True))    'コンビニ出荷情報　業者コード
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.cvs_cvs_cd, False, True))      'コンビニ出荷情報　CVSコード
        strSQL.AppendLine("," & SqlHelper.GetSqlCharForString(settingRow.cvs_tenpo_cd, False, True))     'コンビニ出荷情報　店舗コード
        ' This closes the VALUES list. The statement ends here without a terminating semicolon,
        ' and the text is not changed again before it is turned into a query.
        strSQL.AppendLine(")")

        ' The SQL text is finished before the Try block starts. An exception while building it,
        ' for example from reading settingRow or from a SqlHelper call, leaves the method before
        ' any query exists. In that case the Finally block below is never entered.
        Try

            'SQLを元にクエリを作成
            query = dAccess.CreatePreparedQuery(strSQL.ToString)
            'SQLを実行する
            query.ExecuteNoQuery()
        Catch ex As Exception
            ' Failures are not swallowed. The caller receives the exception after the Finally
            ' block has disposed the query, and this method does nothing to undo earlier work
            ' done through dAccess.
            Throw ex
        Finally
            ' query is still Nothing if CreatePreparedQuery itself fails, so Dispose is only
            ' called when a query was actually created. The Finally block runs on success and
            ' on failure, so the query is released either way.
            If Not query Is Nothing Then
                ' Only the query created in this method is disposed. dAccess comes from the
                ' caller, and this method leaves its lifetime and any open work on it entirely to
                ' the caller.
                query.Dispose()
                query = Nothing
            End If
        End Try

    End Sub
#End Region

End Class
