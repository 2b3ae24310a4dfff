Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    Private Sub UC420107M05P01V01_Hasso_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        '-----------------------------
        'フィールド制御で使用するリスト
        '-----------------------------
        m_Controls.Add(Me.txtMotoLoginGroupNm)
        ' Controls are listed pair by pair: an entry box, then the box or dropdown that holds its
        ' fixed value. Date columns also have a button in the list. SortTabIndex is called only
        ' after the whole list has been built, so a control added after that call is not part of
        ' that pass.
        m_Controls.Add(Me.txtMotoLoginGroupNmFix)
        ' The entry box and its Fix box are matched later by the moto_login_user_nm entries in
        ' dataControlMap and dataControlFixMap. Adding a control to m_Controls does not put it in
        ' any map, and adding a map entry does not add the control here. A new column therefore
        ' needs both steps, plus a label in dataControlLblMap.
        m_Controls.Add(Me.txtMotoLoginUserNm)
        m_Controls.Add(Me.txtMotoLoginUserNmFix)
        ' The postal code is entered in two boxes, both registered here. Only one fixed-value box,
        ' txtMotoZipFix, follows them. dataControlMap lists the same two boxes under moto_zip.
        m_Controls.Add(Me.txtMotoZip_1)
        ' In dataControlMap txtMotoZip_2 sits at index 1 of the moto_zip list, after txtMotoZip_1
        ' at index 0. The list for this key therefore has Count 2, while the Fix and label maps
        ' each return one control for it.
        m_Controls.Add(Me.txtMotoZip_2)
        m_Controls.Add(Me.txtMotoZipFix)
        ' The telephone number takes three entry boxes but only one fixed-value box. The same
        ' three boxes, in _1, _2, _3 order, form the moto_tel list in dataControlMap.
        m_Controls.Add(Me.txtMotoTel_1)
        m_Controls.Add(Me.txtMotoTel_2)
        m_Controls.Add(Me.txtMotoTel_3)
        ' This closes the moto_tel group with four controls in m_Controls. A lookup of moto_tel
        ' returns a list of Count 3 in dataControlMap: index 0 is txtMotoTel_1 and index 2 is
        ' txtMotoTel_3. It returns txtMotoTelFix in dataControlFixMap and lblMotoTel in
        ' dataControlLblMap.
        m_Controls.Add(Me.txtMotoTelFix)
        ' From moto_jis on, the moto_ columns are one-box pairs: one entry box and one Fix text
        ' box. Each is mapped under its own key, with a one-item list in dataControlMap.
        m_Controls.Add(Me.txtMotoJis)
        m_Controls.Add(Me.txtMotoJisFix)
        ' The address pieces banchi, gou and biru are registered as three separate pairs and
        ' mapped under three keys. Nothing in this handler joins them into a single value or a
        ' multi-box list.
        m_Controls.Add(Me.txtMotoAdrBanchi)
        m_Controls.Add(Me.txtMotoAdrBanchiFix)
        m_Controls.Add(Me.txtMotoAdrGou)
        m_Controls.Add(Me.txtMotoAdrGouFix)
        m_Controls.Add(Me.txtMotoAdrBiru)
        m_Controls.Add(Me.txtMotoAdrBiruFix)
        ' The number columns syori_no, okyakusama_kanri_no, tsuiseki_no and daihyo_tsuiseki_no use
        ' the plain pair layout. Each of their Fix boxes also gets the cap of 100 further down.
        m_Controls.Add(Me.txtSyoriNo)
        m_Controls.Add(Me.txtSyoriNoFix)
        m_Controls.Add(Me.txtOkyakusamaKanriNo)
        m_Controls.Add(Me.txtOkyakusamaKanriNoFix)
        m_Controls.Add(Me.txtTsuisekiNo)
        m_Controls.Add(Me.txtTsuisekiNoFix)
        m_Controls.Add(Me.txtDaihyoTsuisekiNo)
        m_Controls.Add(Me.txtDaihyoTsuisekiNoFix)
        ' uketsuke_ymd is the first date column. Its entry box and Fix box are mapped under
        ' uketsuke_ymd, but btnUketsukeYmd, added after the Fix box, is in none of the three maps.
        ' Code that walks the maps never reaches the date buttons.
        m_Controls.Add(Me.txtUketsukeYmd)
        m_Controls.Add(Me.txtUketsukeYmdFix)
        ' Date columns register a button as well as the box and its fixed-value box. Here the
        ' button comes after the fixed-value box. For haisoyoteidd_ymd it comes before it.
        m_Controls.Add(Me.btnUketsukeYmd)
        ' For haisoyoteidd_ymd the button is named btnHaisoyoteiddYmdFix. Even so,
        ' dataControlFixMap holds txtHaisoyoteiddYmdFix for this key, and the button appears only
        ' in m_Controls.
        m_Controls.Add(Me.txtHaisoyoteiddYmd)
        m_Controls.Add(Me.btnHaisoyoteiddYmdFix)
        m_Controls.Add(Me.txtHaisoyoteiddYmdFix)
        ' A code column is registered as a text box plus a dropdown, with no separate fixed-value
        ' text box. The dropdown takes that role in dataControlFixMap.
        m_Controls.Add(Me.txtHaisoyoteitimeKbn)
        ' The items of drpHaisoyoteitimeKbn are added by SetItems(True) after SortTabIndex has
        ' run. What is stored here is the control reference, not its item list.
        m_Controls.Add(Me.drpHaisoyoteitimeKbn)
        ' The hassou_ymd button is named btntxtHassouYmd. Like the other date buttons it is
        ' registered here and nowhere else in this handler.
        m_Controls.Add(Me.txtHassouYmd)
        m_Controls.Add(Me.txtHassouYmdFix)
        m_Controls.Add(Me.btntxtHassouYmd)
        ' syukka_kigen_ymd and tochaku_kigen_ymd add the box, then the Fix box, then the button.
        ' This is the order used for uketsuke_ymd, not the one used for haisoyoteidd_ymd.
        m_Controls.Add(Me.txtSyukkaKigenYmd)
        m_Controls.Add(Me.txtSyukkaKigenYmdFix)
        m_Controls.Add(Me.btnSyukkaKigenYmd)
        m_Controls.Add(Me.txtTochakuKigenYmd)
        m_Controls.Add(Me.txtTochakuKigenYmdFix)
        m_Controls.Add(Me.btnTochakuKigenYmd)
        ' yubin_sbt, horei_sbt, motochaku_sbt and kakitome_security_sbt are four code columns,
        ' each a text box plus a dropdown. Each dropdown is filled with SetItems(True) and later
        ' becomes the column's entry in dataControlFixMap. The text box goes into dataControlMap.
        m_Controls.Add(Me.txtYubinSbt)
        m_Controls.Add(Me.drpYubinSbt)
        m_Controls.Add(Me.txtHoreiSbt)
        m_Controls.Add(Me.drpHoreiSbt)
        m_Controls.Add(Me.txtMotochakuSbt)
        m_Controls.Add(Me.drpMotochakuSbt)
        m_Controls.Add(Me.txtKakitomeSecuritySbt)
        m_Controls.Add(Me.drpKakitomeSecuritySbt)
        ' Unlike the other dropdowns, drpPrintNo is filled from print settings rather than from a
        ' code table. See the loop over dtPrint below.
        m_Controls.Add(Me.txtPrintNo)
        m_Controls.Add(Me.drpPrintNo)
        m_Controls.Add(Me.txtTodokeKokyakuKeyCd_1)
        m_Controls.Add(Me.txtTodokeKokyakuKeyCdFix)
        m_Controls.Add(Me.txtTodokeKokyakuZip_1)
        m_Controls.Add(Me.txtTodokeKokyakuZipFix)
        m_Controls.Add(Me.txtTodokeKokyakuAdr1)
        m_Controls.Add(Me.txtTodokeKokyakuAdr1Fix)
        m_Controls.Add(Me.txtTodokeKokyakuAdr2)
        m_Controls.Add(Me.txtTodokeKokyakuAdr2Fix)
        m_Controls.Add(Me.txtTodokeKokyakuAdr3)
        m_Controls.Add(Me.txtTodokeKokyakuAdr3Fix)
        m_Controls.Add(Me.txtTodokeKokyaku1Nm)
        m_Controls.Add(Me.txtTodokeKokyaku1NmFix)
        m_Controls.Add(Me.txtTodokeKokyaku2Nm)
        m_Controls.Add(Me.txtTodokeKokyaku2NmFix)
        m_Controls.Add(Me.txtTodokeKeishoKbn)
        m_Controls.Add(Me.drpTodokeKeishoKbn)
        m_Controls.Add(Me.txtTodokeKokyakuTel_1)
        m_Controls.Add(Me.txtTodokeKokyakuTelFix)
        m_Controls.Add(Me.txtTodokeMail1Adr)
        m_Controls.Add(Me.txtTodokeMail1AdrFix)
        m_Controls.Add(Me.txtTodokeKyokudomeKbn)
        m_Controls.Add(Me.drpTodokeKyokudomeKbn)
        m_Controls.Add(Me.txtTodokeKyokudomeZip_1)
        m_Controls.Add(Me.txtTodokeKyokudomeZipFix)
        m_Controls.Add(Me.txtTodokeHaitatsumailKbn)
        m_Controls.Add(Me.drpTodokeHaitatsumailKbn)
        m_Controls.Add(Me.txtTodokeSaihaitatsumailKbn)
        m_Controls.Add(Me.drpTodokeSaihaitatsumailKbn)
        m_Controls.Add(Me.txtTodokeKokyakuJis)
        m_Controls.Add(Me.txtTodokeKokyakuJisFix)
        m_Controls.Add(Me.txtGoiraiKokyakuKeyCd)
        m_Controls.Add(Me.txtGoiraiKokyakuKeyCdFix)
        m_Controls.Add(Me.txtGoiraiSyukaDoitsuKbn)
        m_Controls.Add(Me.drpGoiraiSyukaDoitsuKbn)
        m_Controls.Add(Me.txtGoiraiKokyakuZip_1)
        m_Controls.Add(Me.txtGoiraiKokyakuZipFix)
        m_Controls.Add(Me.txtGoiraiKokyakuAdr1)
        m_Controls.Add(Me.txtGoiraiKokyakuAdr1Fix)
        m_Controls.Add(Me.txtGoiraiKokyakuAdr2)
        m_Controls.Add(Me.txtGoiraiKokyakuAdr2Fix)
        m_Controls.Add(Me.txtGoiraiKokyakuAdr3)
        m_Controls.Add(Me.txtGoiraiKokyakuAdr3Fix)
        m_Controls.Add(Me.txtGoiraiKokyaku1Nm)
        m_Controls.Add(Me.txtGoiraiKokyaku1NmFix)
        m_Controls.Add(Me.txtGoiraiKokyaku2Nm)
        m_Controls.Add(Me.txtGoiraiKokyaku2NmFix)
        m_Controls.Add(Me.txtGoiraiKeishoKbn)
        m_Controls.Add(Me.drpGoiraiKeishoKbn)
        m_Controls.Add(Me.txtGoiraiKokyakuTel_1)
        m_Controls.Add(Me.txtGoiraiKokyakuTelFix)
        m_Controls.Add(Me.txtGoiraiMail1Adr)
        m_Controls.Add(Me.txtGoiraiMail1AdrFix)
        ' goirai_niokurishiji_kbn and goirai_todokemail_kbn are code columns. Their dropdowns are
        ' filled with SetItems(True) in the dropdown section.
        m_Controls.Add(Me.txtGoiraiNiokurishijiKbn)
        m_Controls.Add(Me.drpGoiraiNiokurishijiKbn)
        m_Controls.Add(Me.txtGoiraiTodokemailKbn)
        m_Controls.Add(Me.drpGoiraiTodokemailKbn)
        ' goirai_kokyaku_jis pairs txtGoiraiKokyakuJis with GoiraiKokyakuJisFix. Both are member
        ' references, so a renamed control fails when the code is compiled. A mistyped key string
        ' in the maps is not checked that way.
        m_Controls.Add(Me.txtGoiraiKokyakuJis)
        m_Controls.Add(Me.GoiraiKokyakuJisFix)
        ' goirai_mailriyo_kbn closes the goirai_ group. It comes after goirai_kokyaku_jis here,
        ' and the three maps use the same order.
        m_Controls.Add(Me.txtGoiraiMailriyoKbn)
        m_Controls.Add(Me.drpGoiraiMailriyoKbn)
        ' The syuka_ columns begin here. syuka_kokyaku_key_cd and lin_shop_cop_cd are the only
        ' columns whose entry boxes, not just their Fix boxes, get a MaxLength of 100 below.
        m_Controls.Add(Me.txtSyukaKokyakuKeyCd)
        m_Controls.Add(Me.txtSyukaKokyakuKeyCdFix)
        m_Controls.Add(Me.txtLinShopCopCd)
        m_Controls.Add(Me.txtLinShopCopCdFix)
        ' syuka_iraisaki_tensho_cd is a plain pair. Only its Fix box is capped.
        m_Controls.Add(Me.txtSyukaIraisakiTenshoCd)
        m_Controls.Add(Me.txtSyukaIraisakiTenshoCdFix)
        ' The syuka postal boxes use a lower-case zip in their names, txtSyukaKokyakuzip_1 and _2.
        ' The label lblSyukaKokyakuzip and the Fix box txtSyukaKokyakuzipFix follow the same
        ' spelling.
        m_Controls.Add(Me.txtSyukaKokyakuzip_1)
        m_Controls.Add(Me.txtSyukaKokyakuzip_2)
        m_Controls.Add(Me.txtSyukaKokyakuzipFix)
        m_Controls.Add(Me.txtSyukaKokyakuAdr1)
        m_Controls.Add(Me.txtSyukaKokyakuAdr1Fix)
        m_Controls.Add(Me.txtSyukaKokyakuAdr2)
        m_Controls.Add(Me.txtSyukaKokyakuAdr2Fix)
        m_Controls.Add(Me.txtSyukaKokyakuAdr3)
        m_Controls.Add(Me.txtSyukaKokyakuAdr3Fix)
        m_Controls.Add(Me.txtSyukaKokyaku1Nm)
        m_Controls.Add(Me.txtSyukaKokyaku1NmFix)
        m_Controls.Add(Me.txtSyukaKokyaku2Nm)
        m_Controls.Add(Me.txtSyukaKokyaku2NmFix)
        m_Controls.Add(Me.txtSyukaKeishoKbn)
        m_Controls.Add(Me.drpSyukaKeishoKbn)
        m_Controls.Add(Me.txtSyukaKokyakuTel_1)
        m_Controls.Add(Me.txtSyukaKokyakuTel_2)
        m_Controls.Add(Me.txtSyukaKokyakuTel_3)
        m_Controls.Add(Me.txtSyukaKokyakuTelFix)
        ' syuka_kokyaku_jis closes the syuka customer group before the order number columns.
        m_Controls.Add(Me.txtSyukaKokyakuJis)
        m_Controls.Add(Me.txtSyukaKokyakuJisFix)
        ' jyuchu_no is a plain pair. The pair after it, for the order date, is keyed field_yobi07.
        m_Controls.Add(Me.txtJyuchuNo)
        m_Controls.Add(Me.txtJyuchuNoFix)
        ' TxtOrderYMD and TxtOrderYMDFix are stored under the column key field_yobi07 in all three
        ' maps. Search by that key, not by the control name.
        m_Controls.Add(Me.TxtOrderYMD)
        m_Controls.Add(Me.TxtOrderYMDFix)
        ' Six code columns follow, waremono_kbn to size_kbn, each a text box plus a dropdown. Only
        ' size_kbn among them is filled with SetItems_SysCodSort. The other five use
        ' SetItems(True).
        m_Controls.Add(Me.txtWaremonoKbn)
        m_Controls.Add(Me.drpWaremonoKbn)
        m_Controls.Add(Me.txtNamamonoKbn)
        m_Controls.Add(Me.drpNamamonoKbn)
        m_Controls.Add(Me.txtBinruiKbn)
        m_Controls.Add(Me.drpBinruiKbn)
        m_Controls.Add(Me.txtSakasamaNgKbn)
        m_Controls.Add(Me.drpSakasamaNgKbn)
        m_Controls.Add(Me.txtShitadumiNgKbn)
        m_Controls.Add(Me.drpShitadumiNgKbn)
        m_Controls.Add(Me.txtSizeKbn)
        m_Controls.Add(Me.drpSizeKbn)
        ' shohin_jyuryo_amn is a different column from shohin_jyuryo, which is registered near the
        ' end of this list. Each has its own controls and its own key.
        m_Controls.Add(Me.txtShohinJyuryoAmn)
        m_Controls.Add(Me.txtShohinJyuryoAmnFix)
        ' This pair carries the column field_yobi03 in the maps, not a key named after the
        ' control.
        m_Controls.Add(Me.txtTeikeigaiKikakugaiFlg)
        m_Controls.Add(Me.drpTeikeigaiKikakugaiFlg)
        ' For field_yobi05 both the text box and the dropdown keep the column name in their names:
        ' txtField_yobi05 and drpField_yobi05.
        m_Controls.Add(Me.txtField_yobi05)
        m_Controls.Add(Me.drpField_yobi05)
        ' songaiyosyo_amn is a plain amount pair. Its Fix box gets the same cap of 100 as the
        ' others.
        m_Controls.Add(Me.txtSongaiyosyoAmn)
        m_Controls.Add(Me.txtSongaiyosyoAmnFix)
        ' The haitatsushitei columns mix three kinds: sbt is a code column, ymd is a date column
        ' with a button, and zon_kbn is a code column filled with SetItems_SysCodSort.
        m_Controls.Add(Me.txtHaitatsushiteiSbt)
        m_Controls.Add(Me.drpHaitatsushiteiSbt)
        m_Controls.Add(Me.txtHaitatsushiteiYmd)
        m_Controls.Add(Me.txtHaitatsushiteiYmdFix)
        m_Controls.Add(Me.btnHaitatsushiteiYmd)
        m_Controls.Add(Me.txtHaitatsushiteiZonKbn)
        m_Controls.Add(Me.drpHaitatsushiteiZonKbn)
        ' sashidashi_kbn is a code column. Its dropdown is filled with SetItems(True).
        m_Controls.Add(Me.txtSashidashiKbn)
        m_Controls.Add(Me.drpSashidashiKbn)
        ' setshohin_cd is a text pair and setshohin_kbn is a code pair. So one prefix covers two
        ' different fixed-value control kinds.
        m_Controls.Add(Me.txtSetshohinCd)
        m_Controls.Add(Me.txtSetshohinCdFix)
        m_Controls.Add(Me.txtSetshohinKbn)
        m_Controls.Add(Me.drpSetshohinKbn)
        ' sou_kosu and yuso_kosu are count columns kept as plain text pairs. This handler sets no
        ' numeric limit on them beyond the cap of 100 on their Fix boxes.
        m_Controls.Add(Me.txtSouKosu)
        m_Controls.Add(Me.txtSouKosuFix)
        m_Controls.Add(Me.txtYusoKosu)
        m_Controls.Add(Me.txtYusoKosuFix)
        ' kiji1_nm and kiji2_nm are separate columns, each with its own Fix box and label.
        m_Controls.Add(Me.txtKiji1Nm)
        m_Controls.Add(Me.txtKiji1NmFix)
        m_Controls.Add(Me.txtKiji2Nm)
        m_Controls.Add(Me.txtKiji2NmFix)
        ' The ten remark columns use two-digit numbers, free_biko01 to free_biko10, in the keys,
        ' control names and labels. A lookup of free_biko1 would not match any key.
        m_Controls.Add(Me.txtFreeBiko01)
        m_Controls.Add(Me.txtFreeBiko01Fix)
        m_Controls.Add(Me.txtFreeBiko02)
        m_Controls.Add(Me.txtFreeBiko02Fix)
        m_Controls.Add(Me.txtFreeBiko03)
        m_Controls.Add(Me.txtFreeBiko03Fix)
        m_Controls.Add(Me.txtFreeBiko04)
        m_Controls.Add(Me.txtFreeBiko04Fix)
        m_Controls.Add(Me.txtFreeBiko05)
        m_Controls.Add(Me.txtFreeBiko05Fix)
        m_Controls.Add(Me.txtFreeBiko06)
        m_Controls.Add(Me.txtFreeBiko06Fix)
        m_Controls.Add(Me.txtFreeBiko07)
        m_Controls.Add(Me.txtFreeBiko07Fix)
        m_Controls.Add(Me.txtFreeBiko08)
        m_Controls.Add(Me.txtFreeBiko08Fix)
        m_Controls.Add(Me.txtFreeBiko09)
        m_Controls.Add(Me.txtFreeBiko09Fix)
        m_Controls.Add(Me.txtFreeBiko10)
        m_Controls.Add(Me.txtFreeBiko10Fix)
        ' kukoriyo_kbn is a code column. It is followed by kuko_delvrydaynumobscod, a text pair.
        m_Controls.Add(Me.txtKukoriyoKbn)
        m_Controls.Add(Me.drpKukoriyoKbn)
        m_Controls.Add(Me.txtKukoDelvrydaynumobscod)
        ' txtKukoDelvrydaynumobscodFix is registered and mapped like the other Fix boxes, but it
        ' is not among the boxes given a MaxLength in the cap section below.
        m_Controls.Add(Me.txtKukoDelvrydaynumobscodFix)
        ' kokusya_nm and riyobin_nm are plain name pairs with capped Fix boxes.
        m_Controls.Add(Me.txtKokusyaNm)
        m_Controls.Add(Me.txtKokusyaNmFix)
        m_Controls.Add(Me.txtRiyobinNm)
        m_Controls.Add(Me.txtRiyobinNmFix)
        ' The leisure group holds a code column, a date with a button (play_ymd), an hour column
        ' (play_hh) and a count column (club_honsu). Only the date has a button.
        m_Controls.Add(Me.txtLeisureKbn)
        m_Controls.Add(Me.drpLeisureKbn)
        m_Controls.Add(Me.txtPlayYmd)
        m_Controls.Add(Me.txtPlayYmdFix)
        m_Controls.Add(Me.btnPlayYmd)
        m_Controls.Add(Me.txtPlayHh)
        m_Controls.Add(Me.txtPlayHhFix)
        m_Controls.Add(Me.txtClubHonsu)
        m_Controls.Add(Me.txtClubHonsuFix)
        ' fukurosyuka_ymd follows the box, Fix box, button order.
        m_Controls.Add(Me.txtFukurosyukaYmd)
        m_Controls.Add(Me.txtFukurosyukaYmdFix)
        m_Controls.Add(Me.btnFukurosyukaYmd)
        ' saki_login_user_nm is a plain pair. It is mapped under its own key, separate from
        ' moto_login_user_nm.
        m_Controls.Add(Me.txtSakiLoginUserNm)
        m_Controls.Add(Me.txtSakiLoginUserNmFix)
        ' syuka_ymd is a date with a button. syuka_zon_kbn, right after it, is a code column
        ' filled with SetItems(True).
        m_Controls.Add(Me.txtSyukaYmd)
        m_Controls.Add(Me.txtSyukaYmdFix)
        m_Controls.Add(Me.btnSyukaYmd)
        m_Controls.Add(Me.txtSyukaZonKbn)
        m_Controls.Add(Me.drpSyukaZonKbn)
        ' Five daibiki columns follow as plain pairs. Some keys end in _kingaku and some in _amn,
        ' and both spellings are used exactly as written in the maps.
        m_Controls.Add(Me.txtDaibikiShinadaiKingaku)
        m_Controls.Add(Me.txtDaibikiShinadaiKingakuFix)
        m_Controls.Add(Me.txtDaibikiShinashohizeiKingaku)
        m_Controls.Add(Me.txtDaibikiShinashohizeiKingakuFix)
        m_Controls.Add(Me.txtDaibikiShinainshizeiKingaku)
        m_Controls.Add(Me.txtDaibikiShinainshizeiKingakuFix)
        m_Controls.Add(Me.txtDaibikiShinasokinAmn)
        m_Controls.Add(Me.txtDaibikiShinasokinAmnFix)
        m_Controls.Add(Me.txtDaibikiShinasokinKingaku)
        m_Controls.Add(Me.txtDaibikiShinasokinKingakuFix)
        ' The charge columns from unchin_amn to shizai_amn are plain pairs. Each Fix box gets the
        ' same cap of 100 as the name and address Fix boxes. Nothing in this handler gives the
        ' amount boxes a shorter or numeric limit.
        m_Controls.Add(Me.txtUnchinAmn)
        m_Controls.Add(Me.txtUnchinAmnFix)
        m_Controls.Add(Me.txtFukurounchinAmn)
        m_Controls.Add(Me.txtFukurounchinAmnFix)
        m_Controls.Add(Me.txtKihonryokinAmn)
        m_Controls.Add(Me.txtKihonryokinAmnFix)
        m_Controls.Add(Me.txtWarimashiAmn)
        m_Controls.Add(Me.txtWarimashiAmnFix)
        m_Controls.Add(Me.txtSokutatsushiteiAmn)
        m_Controls.Add(Me.txtSokutatsushiteiAmnFix)
        m_Controls.Add(Me.txtHoreiAmn)
        m_Controls.Add(Me.txtHoreiAmnFix)
        m_Controls.Add(Me.txtWaribikiAmn)
        m_Controls.Add(Me.txtWaribikiAmnFix)
        m_Controls.Add(Me.txtYuubinsyokeiAmn)
        m_Controls.Add(Me.txtYuubinsyokeiAmnFix)
        m_Controls.Add(Me.txtKakitomeAmn)
        m_Controls.Add(Me.txtKakitomeAmnFix)
        m_Controls.Add(Me.txtDaibikiHikikaeAmn)
        m_Controls.Add(Me.txtDaibikiHikikaeAmnFix)
        m_Controls.Add(Me.txtChoseiAmn)
        m_Controls.Add(Me.txtChoseiAmnFix)
        m_Controls.Add(Me.txtSonotaAmn)
        m_Controls.Add(Me.txtSonotaAmnFix)
        m_Controls.Add(Me.txtUnchinshohizeiAmn)
        m_Controls.Add(Me.txtUnchinshohizeiAmnFix)
        m_Controls.Add(Me.txtRyosyuAmn)
        m_Controls.Add(Me.txtRyosyuAmnFix)
        m_Controls.Add(Me.txtNimotsuAmn)
        m_Controls.Add(Me.txtNimotsuAmnFix)
        m_Controls.Add(Me.txtShizaiAmn)
        m_Controls.Add(Me.txtShizaiAmnFix)
        ' tomeoki_kikan, shiwake_no and haiten_cd are plain pairs with capped Fix boxes.
        m_Controls.Add(Me.txtTomeokiKikan)
        m_Controls.Add(Me.txtTomeokiKikanFix)
        m_Controls.Add(Me.txtShiwakeNo)
        m_Controls.Add(Me.txtShiwakeNoFix)
        m_Controls.Add(Me.txtHaitenCd)
        m_Controls.Add(Me.txtHaitenCdFix)
        ' sashidashi_zip is one box with no numeric suffix, unlike the other postal codes, which
        ' are named with _1 or split into _1 and _2.
        m_Controls.Add(Me.txtSashidashiZip)
        m_Controls.Add(Me.txtSashidashiZipFix)
        m_Controls.Add(Me.txtSashidashiKenJis)
        m_Controls.Add(Me.txtSashidashiKenJisFix)
        m_Controls.Add(Me.txtSashidashiShikuJis)
        m_Controls.Add(Me.txtSashidashiShikuJisFix)
        ' kanyusya_nm is a plain pair and sits just before the two three-box account columns.
        m_Controls.Add(Me.txtKanyusyaNm)
        m_Controls.Add(Me.txtKanyusyaNmFix)
        ' The transfer account is entered in three boxes sharing one fixed-value box, and is keyed
        ' as furikae_account.
        m_Controls.Add(Me.txtFurikaeAccount_1)
        m_Controls.Add(Me.txtFurikaeAccount_2)
        m_Controls.Add(Me.txtFurikaeAccount_3)
        m_Controls.Add(Me.txtFurikaeAccountFix)
        ' The sogo account follows the same three-box, one-fixed-value pattern as the transfer
        ' account above.
        m_Controls.Add(Me.txtSogoAccount_1)
        m_Controls.Add(Me.txtSogoAccount_2)
        m_Controls.Add(Me.txtSogoAccount_3)
        m_Controls.Add(Me.txtSogoAccountFix)
        ' The matome group holds two amounts, three dates with buttons and one code column,
        ' matome_kessai_sbt.
        m_Controls.Add(Me.txtMatomeSokinAmn)
        m_Controls.Add(Me.txtMatomeSokinAmnFix)
        m_Controls.Add(Me.txtMatomeSokinKingaku)
        m_Controls.Add(Me.txtMatomeSokinKingakuFix)
        m_Controls.Add(Me.txtMatomeKakikomiYmd)
        m_Controls.Add(Me.txtMatomeKakikomiYmdFix)
        m_Controls.Add(Me.btnMatomeKakikomiYmd)
        m_Controls.Add(Me.txtMatomeNyukinYmd)
        m_Controls.Add(Me.txtMatomeNyukinYmdFix)
        m_Controls.Add(Me.btnMatomeNyukinYmd)
        m_Controls.Add(Me.txtMatomeKeiriYmd)
        m_Controls.Add(Me.txtMatomeKeiriYmdFix)
        m_Controls.Add(Me.btnMatomeKeiriYmd)
        m_Controls.Add(Me.txtMatomeKessaiSbt)
        m_Controls.Add(Me.drpMatomeKessaiSbt)
        ' okuriprint_ymd and tsuiseki_no_ymd are date columns with buttons. tsuiseki_no_ymd is its
        ' own key, separate from tsuiseki_no.
        m_Controls.Add(Me.txtOkuriprintYmd)
        m_Controls.Add(Me.txtOkuriprintYmdFix)
        m_Controls.Add(Me.btnOkuriprintYmd)
        m_Controls.Add(Me.txtTsuisekiNoYmd)
        m_Controls.Add(Me.txtTsuisekiNoYmdFix)
        m_Controls.Add(Me.btnTsuisekiNoYmd)
        ' hai_statussyuyaku_cd and hai_statusmeisai_cd are plain code text pairs, not dropdowns.
        m_Controls.Add(Me.txtHaiStatussyuyakuCd)
        m_Controls.Add(Me.txtHaiStatussyuyakuCdFix)
        m_Controls.Add(Me.txtHaiStatusmeisaiCd)
        m_Controls.Add(Me.txtHaiStatusmeisaiCdFix)
        ' The shohin_ product columns begin here and run to the end of the list.
        m_Controls.Add(Me.txtShohinCd)
        m_Controls.Add(Me.txtShohinCdFix)
        ' In this pair the Fix box is registered ahead of its entry box, the reverse of the
        ' box-then-Fix order used for the other text pairs in this list.
        m_Controls.Add(Me.txtShohinNmFix)
        m_Controls.Add(Me.txtShohinNm)
        m_Controls.Add(Me.txtShohinSuryo)
        m_Controls.Add(Me.txtShohinSuryoFix)
        m_Controls.Add(Me.txtShohinJyuryo)
        m_Controls.Add(Me.txtShohinJyuryoFix)
        m_Controls.Add(Me.txtShohinTanka)
        m_Controls.Add(Me.txtShohinTankaFix)
        ' The tax rate controls are named with capital letters, TxtTaxRateKbn and DrpTaxRateKbn,
        ' and must be referenced that way in the maps.
        m_Controls.Add(Me.TxtTaxRateKbn)
        m_Controls.Add(Me.DrpTaxRateKbn)
        m_Controls.Add(Me.txtShohinKingaku)
        m_Controls.Add(Me.txtShohinKingakuFix)
        ' shohin_biko01 to shohin_biko10 repeat the two-digit numbering of the free_biko columns.
        m_Controls.Add(Me.txtShohinBiko01)
        m_Controls.Add(Me.txtShohinBiko01Fix)
        m_Controls.Add(Me.txtShohinBiko02)
        m_Controls.Add(Me.txtShohinBiko02Fix)
        m_Controls.Add(Me.txtShohinBiko03)
        m_Controls.Add(Me.txtShohinBiko03Fix)
        m_Controls.Add(Me.txtShohinBiko04)
        m_Controls.Add(Me.txtShohinBiko04Fix)
        m_Controls.Add(Me.txtShohinBiko05)
        m_Controls.Add(Me.txtShohinBiko05Fix)
        m_Controls.Add(Me.txtShohinBiko06)
        m_Controls.Add(Me.txtShohinBiko06Fix)
        m_Controls.Add(Me.txtShohinBiko07)
        m_Controls.Add(Me.txtShohinBiko07Fix)
        m_Controls.Add(Me.txtShohinBiko08)
        m_Controls.Add(Me.txtShohinBiko08Fix)
        m_Controls.Add(Me.txtShohinBiko09)
        m_Controls.Add(Me.txtShohinBiko09Fix)
        m_Controls.Add(Me.txtShohinBiko10)
        m_Controls.Add(Me.txtShohinBiko10Fix)

        ' SortTabIndex is called once, between building m_Controls and filling the dropdowns. None
        ' of the item lists, length caps or maps set up below exist yet when it runs.
        Me.SortTabIndex()

        'ドロップダウン用アイテム作成
        'yubin_sbt item add
        Me.drpHaisoyoteitimeKbn.SetItems(True)
        ' These dropdowns are filled before they are stored in dataControlFixMap. The maps keep
        ' references only, so filling them later would still reach the same objects.
        Me.drpYubinSbt.SetItems(True)
        ' Each SetItems(True) call works on its own dropdown. Their relative order here does not
        ' affect which items each dropdown receives.
        Me.drpHoreiSbt.SetItems(True)
        Me.drpMotochakuSbt.SetItems(True)
        Me.drpKakitomeSecuritySbt.SetItems(True)

        'print_no item add
        Dim prdi As New Z01I01V01.Controls.DropDownItems
        ' A blank entry with a Nothing code goes first, ahead of every print setting. The print
        ' number dropdown therefore always offers a choice with no code, even when the query
        ' returns no rows.
        prdi.Add(Nothing, String.Empty)

        ' Each row of the print settings becomes one dropdown entry, with comprint_no as the code
        ' and report_type_nm as the text. A null cell reaches here as DBNull, whose ToString gives
        ' an empty string. Such a row is still added, with an empty code or an empty name, and no
        ' exception is thrown.
        Dim dtPrint = Z01I01V01.Entity.T070PrtLblCnfMst.SelectPrintNoDropDownItems
        ' dr, strName and strCode are declared once and overwritten on each pass. After the loop
        ' they hold the last row's values, or stay Nothing when dtPrint has no rows.
        Dim dr As DataRow
        Dim strName As String
        Dim strCode As String
        ' Rows are added in the order the query returns them. Nothing here sorts or removes
        ' duplicates, so two rows with the same comprint_no both appear.
        For Each dr In dtPrint.Rows
            ' dr.Item with a column name throws ArgumentException when the result has no column of
            ' that name. SelectPrintNoDropDownItems must therefore return both comprint_no and
            ' report_type_nm, or the Load handler stops here before any map is built.
            strCode = dr.Item("comprint_no").ToString
            strName = dr.Item("report_type_nm").ToString
            ' With three print rows, prdi ends with four entries: the blank entry at index 0, then
            ' the three rows at indexes 1 to 3 in query order. Call is only a statement keyword
            ' here and does not change what Add does.
            Call prdi.Add(strCode, strName)
        Next
        ' This is the only dropdown filled from a list built here. The others are filled by
        ' SetItems or SetItems_SysCodSort on the dropdown itself.
        Me.drpPrintNo.SetItems(prdi)

        ' Nothing in prdi points back into the table: the loop copied each cell out as a new
        ' string. The table can be disposed as soon as SetItems has been given the list.
        dtPrint.Dispose()

        'todoke_keisho_kbn item add
        Me.drpTodokeKeishoKbn.SetItems(True)

        'todoke_kyokudome_kbn item add
        Me.drpTodokeKyokudomeKbn.SetItems(True)

        'todoke_haitatsumail_kbn item add
        Me.drpTodokeHaitatsumailKbn.SetItems(True)

        'todoke_saihaitatsumail_kbn item add
        Me.drpTodokeSaihaitatsumailKbn.SetItems(True)

        'goirai_syuka_doitsu_kbn item add
        Me.drpGoiraiSyukaDoitsuKbn.SetItems(True)

        'goirai_keisho_kbn item add
        Me.drpGoiraiKeishoKbn.SetItems(True)

        'goirai_niokurishiji_kbn item add
        Me.drpGoiraiNiokurishijiKbn.SetItems(True)

        'goirai_todokemail_kbn item add
        Me.drpGoiraiTodokemailKbn.SetItems(True)

        'goirai_mailriyo_kbn item add
        Me.drpGoiraiMailriyoKbn.SetItems(True)

        'syuka_keisho_kbn item add
        Me.drpSyukaKeishoKbn.SetItems(True)


        'waremono_kbn item add
        Me.drpWaremonoKbn.SetItems(True)

        'namamono_kbn item add
        Me.drpNamamonoKbn.SetItems(True)

        'binrui_kbn item add
        Me.drpBinruiKbn.SetItems(True)

        'sakasama_ng_kbn item add
        Me.drpSakasamaNgKbn.SetItems(True)

        'shitadumi_ng_kbn item add
        Me.drpShitadumiNgKbn.SetItems(True)

        'size_kbn item add
        Me.drpSizeKbn.SetItems_SysCodSort(True, "OR syscode1 = '商品厚さ区分'")

        'field_yobi03 item add
        Me.drpTeikeigaiKikakugaiFlg.SetItems(True)

        'field_yobi05 item add
        Me.drpField_yobi05.SetItems(True)

        'haitatsushitei_sbt item add
        Me.drpHaitatsushiteiSbt.SetItems(True)

        'haitatsushitei_zon_kbn
        Me.drpHaitatsushiteiZonKbn.SetItems_SysCodSort(True, "OR syscode1 = '配達時間帯区分（郵便）表示用'")

        'sashidashi_kbn item add
        Me.drpSashidashiKbn.SetItems(True)

        'setshohin_kbn item add
        Me.drpSetshohinKbn.SetItems(True)

        '  kukoriyo_kbn item add
        Me.drpKukoriyoKbn.SetItems(True)

        'leisure_kbn item add
        Me.drpLeisureKbn.SetItems(True)

        dtPrint.Dispose()

        'syuka_zon_kbn item add
        Me.drpSyukaZonKbn.SetItems(True)

        'matome_kessai_sbt item add
        Me.drpMatomeKessaiSbt.SetItems(True)

        '消費税率区分
        Me.DrpTaxRateKbn.SetItems_SysCodSort(True, "")

        '-----------------
        'テキストの上限設定
        '-----------------
        Me.txtMotoLoginGroupNmFix.MaxLength = 100
        ' Every fixed-value text box gets the same cap of 100. Dropdowns that act as fixed-value
        ' controls are not in this list and get no cap.
        Me.txtMotoLoginUserNmFix.MaxLength = 100
        ' The caps are set after registration and before the maps are built. The maps hold
        ' references to these same controls, so a cap set here is what a caller reaches through
        ' dataControlFixMap.
        Me.txtMotoZipFix.MaxLength = 100
        Me.txtMotoTelFix.MaxLength = 100
        Me.txtMotoJisFix.MaxLength = 100
        Me.txtMotoAdrBanchiFix.MaxLength = 100
        Me.txtMotoAdrGouFix.MaxLength = 100
        Me.txtMotoAdrBiruFix.MaxLength = 100
        Me.txtSyoriNoFix.MaxLength = 100
        Me.txtOkyakusamaKanriNoFix.MaxLength = 100
        Me.txtTsuisekiNoFix.MaxLength = 100
        Me.txtDaihyoTsuisekiNoFix.MaxLength = 100
        ' The date Fix boxes get the same cap of 100 as the text columns. This handler sets no
        ' date-specific length.
        Me.txtUketsukeYmdFix.MaxLength = 100
        Me.txtHaisoyoteiddYmdFix.MaxLength = 100
        Me.txtHassouYmdFix.MaxLength = 100
        Me.txtSyukkaKigenYmdFix.MaxLength = 100
        Me.txtTochakuKigenYmdFix.MaxLength = 100
        Me.txtTodokeKokyakuKeyCdFix.MaxLength = 100
        Me.txtTodokeKokyakuZipFix.MaxLength = 100
        Me.txtTodokeKokyakuAdr1Fix.MaxLength = 100
        Me.txtTodokeKokyakuAdr2Fix.MaxLength = 100
        Me.txtTodokeKokyakuAdr3Fix.MaxLength = 100
        Me.txtTodokeKokyaku1NmFix.MaxLength = 100
        Me.txtTodokeKokyaku2NmFix.MaxLength = 100
        Me.txtTodokeKokyakuTelFix.MaxLength = 100
        Me.txtTodokeMail1AdrFix.MaxLength = 100
        Me.txtTodokeKyokudomeZipFix.MaxLength = 100
        Me.txtTodokeKokyakuJisFix.MaxLength = 100
        ' The goirai_ Fix text boxes are capped here. Their code-column dropdowns are left out of
        ' this list.
        Me.txtGoiraiKokyakuKeyCdFix.MaxLength = 100
        Me.txtGoiraiKokyakuZipFix.MaxLength = 100
        Me.txtGoiraiKokyakuAdr1Fix.MaxLength = 100
        Me.txtGoiraiKokyakuAdr2Fix.MaxLength = 100
        Me.txtGoiraiKokyakuAdr3Fix.MaxLength = 100
        Me.txtGoiraiKokyaku1NmFix.MaxLength = 100
        Me.txtGoiraiKokyaku2NmFix.MaxLength = 100
        Me.txtGoiraiKokyakuTelFix.MaxLength = 100
        Me.txtGoiraiMail1AdrFix.MaxLength = 100
        Me.GoiraiKokyakuJisFix.MaxLength = 100
        ' For syuka_kokyaku_key_cd the entry box is capped as well as its fixed-value box.
        Me.txtSyukaKokyakuKeyCd.MaxLength = 100
        Me.txtSyukaKokyakuKeyCdFix.MaxLength = 100
        ' For lin_shop_cop_cd the entry box is capped as well as its fixed-value box.
        Me.txtLinShopCopCd.MaxLength = 100
        Me.txtLinShopCopCdFix.MaxLength = 100
        ' From here the syuka_ Fix boxes are capped. The two entry boxes capped above are the only
        ' non-Fix boxes in this section.
        Me.txtSyukaIraisakiTenshoCdFix.MaxLength = 100
        Me.txtSyukaKokyakuzipFix.MaxLength = 100
        Me.txtSyukaKokyakuAdr1Fix.MaxLength = 100
        Me.txtSyukaKokyakuAdr2Fix.MaxLength = 100
        Me.txtSyukaKokyakuAdr3Fix.MaxLength = 100
        Me.txtSyukaKokyaku1NmFix.MaxLength = 100
        Me.txtSyukaKokyaku2NmFix.MaxLength = 100
        Me.txtSyukaKokyakuTelFix.MaxLength = 100
        Me.txtSyukaKokyakuJisFix.MaxLength = 100
        ' TxtOrderYMDFix, the Fix box for field_yobi07, does not appear in this cap list. The next
        ' cap goes to txtShohinJyuryoAmnFix.
        Me.txtJyuchuNoFix.MaxLength = 100
        Me.txtShohinJyuryoAmnFix.MaxLength = 100
        Me.txtSongaiyosyoAmnFix.MaxLength = 100
        Me.txtHaitatsushiteiYmdFix.MaxLength = 100
        Me.txtSetshohinCdFix.MaxLength = 100
        Me.txtSouKosuFix.MaxLength = 100
        Me.txtYusoKosuFix.MaxLength = 100
        Me.txtKiji1NmFix.MaxLength = 100
        Me.txtKiji2NmFix.MaxLength = 100
        ' The ten free_biko Fix boxes all get the same cap.
        Me.txtFreeBiko01Fix.MaxLength = 100
        Me.txtFreeBiko02Fix.MaxLength = 100
        Me.txtFreeBiko03Fix.MaxLength = 100
        Me.txtFreeBiko04Fix.MaxLength = 100
        Me.txtFreeBiko05Fix.MaxLength = 100
        Me.txtFreeBiko06Fix.MaxLength = 100
        Me.txtFreeBiko07Fix.MaxLength = 100
        Me.txtFreeBiko08Fix.MaxLength = 100
        Me.txtFreeBiko09Fix.MaxLength = 100
        Me.txtFreeBiko10Fix.MaxLength = 100
        ' kokusya_nm follows free_biko10 here. The kuko_delvrydaynumobscod Fix box, registered
        ' between them above, is not capped.
        Me.txtKokusyaNmFix.MaxLength = 100
        Me.txtRiyobinNmFix.MaxLength = 100
        Me.txtPlayYmdFix.MaxLength = 100
        Me.txtPlayHhFix.MaxLength = 100
        Me.txtClubHonsuFix.MaxLength = 100
        Me.txtFukurosyukaYmdFix.MaxLength = 100
        Me.txtSakiLoginUserNmFix.MaxLength = 100
        Me.txtSyukaYmdFix.MaxLength = 100
        ' The daibiki and charge Fix boxes from here to txtShizaiAmnFix all receive 100.
        Me.txtDaibikiShinadaiKingakuFix.MaxLength = 100
        Me.txtDaibikiShinashohizeiKingakuFix.MaxLength = 100
        Me.txtDaibikiShinainshizeiKingakuFix.MaxLength = 100
        Me.txtDaibikiShinasokinAmnFix.MaxLength = 100
        Me.txtDaibikiShinasokinKingakuFix.MaxLength = 100
        Me.txtUnchinAmnFix.MaxLength = 100
        Me.txtFukurounchinAmnFix.MaxLength = 100
        Me.txtKihonryokinAmnFix.MaxLength = 100
        Me.txtWarimashiAmnFix.MaxLength = 100
        Me.txtSokutatsushiteiAmnFix.MaxLength = 100
        Me.txtHoreiAmnFix.MaxLength = 100
        Me.txtWaribikiAmnFix.MaxLength = 100
        Me.txtYuubinsyokeiAmnFix.MaxLength = 100
        Me.txtKakitomeAmnFix.MaxLength = 100
        Me.txtDaibikiHikikaeAmnFix.MaxLength = 100
        Me.txtChoseiAmnFix.MaxLength = 100
        Me.txtSonotaAmnFix.MaxLength = 100
        Me.txtUnchinshohizeiAmnFix.MaxLength = 100
        Me.txtRyosyuAmnFix.MaxLength = 100
        Me.txtNimotsuAmnFix.MaxLength = 100
        Me.txtShizaiAmnFix.MaxLength = 100
        Me.txtTomeokiKikanFix.MaxLength = 100
        Me.txtShiwakeNoFix.MaxLength = 100
        Me.txtHaitenCdFix.MaxLength = 100
        Me.txtSashidashiZipFix.MaxLength = 100
        Me.txtSashidashiKenJisFix.MaxLength = 100
        Me.txtSashidashiShikuJisFix.MaxLength = 100
        Me.txtKanyusyaNmFix.MaxLength = 100
        ' The three-box account columns each have one Fix box, and only that single box is capped.
        ' The entry boxes _1 to _3 get no cap in this handler.
        Me.txtFurikaeAccountFix.MaxLength = 100
        Me.txtSogoAccountFix.MaxLength = 100
        Me.txtMatomeSokinAmnFix.MaxLength = 100
        Me.txtMatomeSokinKingakuFix.MaxLength = 100
        Me.txtMatomeKakikomiYmdFix.MaxLength = 100
        Me.txtMatomeNyukinYmdFix.MaxLength = 100
        Me.txtMatomeKeiriYmdFix.MaxLength = 100
        Me.txtOkuriprintYmdFix.MaxLength = 100
        Me.txtTsuisekiNoYmdFix.MaxLength = 100
        Me.txtHaiStatussyuyakuCdFix.MaxLength = 100
        Me.txtHaiStatusmeisaiCdFix.MaxLength = 100
        ' The product Fix boxes are capped in the order txtShohinCdFix then txtShohinNmFix,
        ' although the two name controls were registered the other way round.
        Me.txtShohinCdFix.MaxLength = 100
        Me.txtShohinNmFix.MaxLength = 100
        Me.txtShohinSuryoFix.MaxLength = 100
        Me.txtShohinJyuryoFix.MaxLength = 100
        Me.txtShohinTankaFix.MaxLength = 100
        Me.txtShohinKingakuFix.MaxLength = 100
        Me.txtShohinBiko01Fix.MaxLength = 100
        Me.txtShohinBiko02Fix.MaxLength = 100
        Me.txtShohinBiko03Fix.MaxLength = 100
        Me.txtShohinBiko04Fix.MaxLength = 100
        Me.txtShohinBiko05Fix.MaxLength = 100
        Me.txtShohinBiko06Fix.MaxLength = 100
        Me.txtShohinBiko07Fix.MaxLength = 100
        Me.txtShohinBiko08Fix.MaxLength = 100
        Me.txtShohinBiko09Fix.MaxLength = 100
        ' txtShohinBiko10Fix is the last cap set. After this the handler builds the three maps.
        Me.txtShohinBiko10Fix.MaxLength = 100

        '-----------------
        '一括入力用リスト
        '-----------------
        '制御対象データ動的コントロールマッピングテーブル
        Me.dataControlMap = New Dictionary(Of String, List(Of Z01I01V01.Controls.IControlEx))

        '【M05】01_発行シート　排他なし
        Me.dataControlMap.Add("moto_login_group_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMotoLoginGroupNm
        })
        ' Each key is a shipment data column name, not a control name. Dictionary.Add throws
        ' ArgumentException on a duplicate key, so each column may be added only once. A repeated
        ' key stops the rest of this Load handler.
        Me.dataControlMap.Add("moto_login_user_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMotoLoginUserNm
        })
        ' Parts are listed in _1, _2 order. Any code that joins or splits the column value over
        ' these boxes depends on this order.
        Me.dataControlMap.Add("moto_zip", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMotoZip_1,
            Me.txtMotoZip_2
        })
        ' Three parts are listed in _1, _2, _3 order. The list length here must match the number
        ' of boxes the column is split into.
        Me.dataControlMap.Add("moto_tel", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMotoTel_1,
            Me.txtMotoTel_2,
            Me.txtMotoTel_3
        })
        ' The dictionary uses the default string comparer, so keys match exactly and
        ' case-sensitively: Moto_Jis would not find this entry. Callers must use the lower-case
        ' column names written here.
        Me.dataControlMap.Add("moto_jis", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMotoJis
        })
        Me.dataControlMap.Add("moto_adr_banchi", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMotoAdrBanchi
        })
        Me.dataControlMap.Add("moto_adr_gou", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMotoAdrGou
        })
        Me.dataControlMap.Add("moto_adr_biru", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMotoAdrBiru
        })
        ' Each one-box column gets its own new List with Count 1. Adding a box to one column's
        ' list leaves every other column's list unchanged.
        Me.dataControlMap.Add("syori_no", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyoriNo
        })
        Me.dataControlMap.Add("okyakusama_kanri_no", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtOkyakusamaKanriNo
        })
        Me.dataControlMap.Add("tsuiseki_no", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTsuisekiNo
        })
        Me.dataControlMap.Add("daihyo_tsuiseki_no", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtDaihyoTsuisekiNo
        })
        ' Date columns map only the text box. The calendar buttons registered beside them in
        ' m_Controls have no place in any of the three maps.
        Me.dataControlMap.Add("uketsuke_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtUketsukeYmd
        })
        Me.dataControlMap.Add("haisoyoteidd_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtHaisoyoteiddYmd
        })
        ' Code columns map to the text box holding the code. The dropdown for the same column goes
        ' into dataControlFixMap instead.
        Me.dataControlMap.Add("haisoyoteitime_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtHaisoyoteitimeKbn
        })
        ' hassou_ymd maps to txtHassouYmd. Its button btntxtHassouYmd is left out of the map.
        Me.dataControlMap.Add("hassou_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtHassouYmd
        })
        Me.dataControlMap.Add("syukka_kigen_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukkaKigenYmd
        })
        Me.dataControlMap.Add("tochaku_kigen_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTochakuKigenYmd
        })
        Me.dataControlMap.Add("yubin_sbt", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtYubinSbt
        })
        Me.dataControlMap.Add("horei_sbt", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtHoreiSbt
        })
        Me.dataControlMap.Add("motochaku_sbt", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMotochakuSbt
        })
        Me.dataControlMap.Add("kakitome_security_sbt", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtKakitomeSecuritySbt
        })
        ' The entry side of print_no is the txtPrintNo text box. Its dropdown is mapped as the
        ' fixed-value control.
        Me.dataControlMap.Add("print_no", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtPrintNo
        })
        ' The list holds only txtTodokeKokyakuKeyCd_1 and has Count 1. The _1 suffix does not mean
        ' a second part follows.
        Me.dataControlMap.Add("todoke_kokyaku_key_cd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeKokyakuKeyCd_1
        })
        ' The delivery postal code maps to one box, unlike moto_zip and syuka_kokyaku_zip.
        Me.dataControlMap.Add("todoke_kokyaku_zip", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeKokyakuZip_1
        })
        Me.dataControlMap.Add("todoke_kokyaku_adr1", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeKokyakuAdr1
        })
        Me.dataControlMap.Add("todoke_kokyaku_adr2", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeKokyakuAdr2
        })
        Me.dataControlMap.Add("todoke_kokyaku_adr3", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeKokyakuAdr3
        })
        Me.dataControlMap.Add("todoke_kokyaku1_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeKokyaku1Nm
        })
        Me.dataControlMap.Add("todoke_kokyaku2_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeKokyaku2Nm
        })
        Me.dataControlMap.Add("todoke_keisho_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeKeishoKbn
        })
        ' The delivery telephone maps to one box, unlike moto_tel and syuka_kokyaku_tel.
        Me.dataControlMap.Add("todoke_kokyaku_tel", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeKokyakuTel_1
        })
        Me.dataControlMap.Add("todoke_mail1_adr", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeMail1Adr
        })
        Me.dataControlMap.Add("todoke_kyokudome_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeKyokudomeKbn
        })
        Me.dataControlMap.Add("todoke_kyokudome_zip", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeKyokudomeZip_1
        })
        Me.dataControlMap.Add("todoke_haitatsumail_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeHaitatsumailKbn
        })
        Me.dataControlMap.Add("todoke_saihaitatsumail_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeSaihaitatsumailKbn
        })
        Me.dataControlMap.Add("todoke_kokyaku_jis", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTodokeKokyakuJis
        })
        ' The goirai_ keys start here, following the same order as the goirai_ registrations
        ' above.
        Me.dataControlMap.Add("goirai_kokyaku_key_cd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiKokyakuKeyCd
        })
        Me.dataControlMap.Add("goirai_syuka_doitsu_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiSyukaDoitsuKbn
        })
        ' The requester postal code maps to one box, like the delivery postal code.
        Me.dataControlMap.Add("goirai_kokyaku_zip", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiKokyakuZip_1
        })
        Me.dataControlMap.Add("goirai_kokyaku_adr1", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiKokyakuAdr1
        })
        Me.dataControlMap.Add("goirai_kokyaku_adr2", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiKokyakuAdr2
        })
        Me.dataControlMap.Add("goirai_kokyaku_adr3", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiKokyakuAdr3
        })
        Me.dataControlMap.Add("goirai_kokyaku1_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiKokyaku1Nm
        })
        Me.dataControlMap.Add("goirai_kokyaku2_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiKokyaku2Nm
        })
        Me.dataControlMap.Add("goirai_keisho_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiKeishoKbn
        })
        ' The requester telephone maps to one box, like the delivery telephone.
        Me.dataControlMap.Add("goirai_kokyaku_tel", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiKokyakuTel_1
        })
        Me.dataControlMap.Add("goirai_mail1_adr", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiMail1Adr
        })
        Me.dataControlMap.Add("goirai_niokurishiji_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiNiokurishijiKbn
        })
        Me.dataControlMap.Add("goirai_todokemail_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiTodokemailKbn
        })
        Me.dataControlMap.Add("goirai_kokyaku_jis", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiKokyakuJis
        })
        Me.dataControlMap.Add("goirai_mailriyo_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtGoiraiMailriyoKbn
        })
        ' The syuka_ keys start here. Two of them, syuka_kokyaku_zip and syuka_kokyaku_tel, hold
        ' multi-box lists.
        Me.dataControlMap.Add("syuka_kokyaku_key_cd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaKokyakuKeyCd
        })
        Me.dataControlMap.Add("lin_shop_cop_cd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtLinShopCopCd
        })
        Me.dataControlMap.Add("syuka_iraisaki_tensho_cd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaIraisakiTenshoCd
        })
        ' This is the two-part postal code. The list order must stay _1 then _2.
        Me.dataControlMap.Add("syuka_kokyaku_zip", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaKokyakuzip_1,
            Me.txtSyukaKokyakuzip_2
        })
        Me.dataControlMap.Add("syuka_kokyaku_adr1", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaKokyakuAdr1
        })
        Me.dataControlMap.Add("syuka_kokyaku_adr2", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaKokyakuAdr2
        })
        Me.dataControlMap.Add("syuka_kokyaku_adr3", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaKokyakuAdr3
        })
        Me.dataControlMap.Add("syuka_kokyaku1_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaKokyaku1Nm
        })
        Me.dataControlMap.Add("syuka_kokyaku2_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaKokyaku2Nm
        })
        Me.dataControlMap.Add("syuka_keisho_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaKeishoKbn
        })
        ' This is the three-part telephone. The list order must stay _1, _2, _3.
        Me.dataControlMap.Add("syuka_kokyaku_tel", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaKokyakuTel_1,
            Me.txtSyukaKokyakuTel_2,
            Me.txtSyukaKokyakuTel_3
        })
        ' syuka_kokyaku_jis maps to one box, after the three-box telephone list.
        Me.dataControlMap.Add("syuka_kokyaku_jis", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaKokyakuJis
        })
        Me.dataControlMap.Add("jyuchu_no", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtJyuchuNo
        })
        ' The column is field_yobi07, but its entry box is TxtOrderYMD. The same key picks
        ' TxtOrderYMDFix and LblOrderYMD in the other two maps.
        Me.dataControlMap.Add("field_yobi07", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.TxtOrderYMD
        })
        Me.dataControlMap.Add("waremono_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtWaremonoKbn
        })
        Me.dataControlMap.Add("namamono_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtNamamonoKbn
        })
        Me.dataControlMap.Add("binrui_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtBinruiKbn
        })
        Me.dataControlMap.Add("sakasama_ng_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSakasamaNgKbn
        })
        Me.dataControlMap.Add("shitadumi_ng_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShitadumiNgKbn
        })
        Me.dataControlMap.Add("size_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSizeKbn
        })
        ' shohin_jyuryo_amn and shohin_jyuryo are two separate keys. A lookup for one never
        ' returns the controls of the other.
        Me.dataControlMap.Add("shohin_jyuryo_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinJyuryoAmn
        })
        ' The column is field_yobi03, but its entry box is txtTeikeigaiKikakugaiFlg.
        Me.dataControlMap.Add("field_yobi03", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTeikeigaiKikakugaiFlg
        })
        ' field_yobi05 keeps its column name in the control names, unlike field_yobi03 and
        ' field_yobi07.
        Me.dataControlMap.Add("field_yobi05", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtField_yobi05
        })
        Me.dataControlMap.Add("songaiyosyo_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSongaiyosyoAmn
        })
        Me.dataControlMap.Add("haitatsushitei_sbt", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtHaitatsushiteiSbt
        })
        Me.dataControlMap.Add("haitatsushitei_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtHaitatsushiteiYmd
        })
        Me.dataControlMap.Add("haitatsushitei_zon_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtHaitatsushiteiZonKbn
        })
        Me.dataControlMap.Add("sashidashi_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSashidashiKbn
        })
        ' setshohin_cd maps to a text box here and to a Fix text box in dataControlFixMap.
        ' setshohin_kbn, next, uses a dropdown there instead.
        Me.dataControlMap.Add("setshohin_cd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSetshohinCd
        })
        Me.dataControlMap.Add("setshohin_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSetshohinKbn
        })
        Me.dataControlMap.Add("sou_kosu", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSouKosu
        })
        Me.dataControlMap.Add("yuso_kosu", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtYusoKosu
        })
        Me.dataControlMap.Add("kiji1_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtKiji1Nm
        })
        Me.dataControlMap.Add("kiji2_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtKiji2Nm
        })
        ' The ten free_biko keys are added one per call. A repeated key among them would make Add
        ' throw and end the handler before the Fix and label maps are built.
        Me.dataControlMap.Add("free_biko01", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFreeBiko01
        })
        Me.dataControlMap.Add("free_biko02", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFreeBiko02
        })
        Me.dataControlMap.Add("free_biko03", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFreeBiko03
        })
        Me.dataControlMap.Add("free_biko04", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFreeBiko04
        })
        Me.dataControlMap.Add("free_biko05", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFreeBiko05
        })
        Me.dataControlMap.Add("free_biko06", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFreeBiko06
        })
        Me.dataControlMap.Add("free_biko07", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFreeBiko07
        })
        Me.dataControlMap.Add("free_biko08", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFreeBiko08
        })
        Me.dataControlMap.Add("free_biko09", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFreeBiko09
        })
        Me.dataControlMap.Add("free_biko10", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFreeBiko10
        })
        Me.dataControlMap.Add("kukoriyo_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtKukoriyoKbn
        })
        Me.dataControlMap.Add("kuko_delvrydaynumobscod", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtKukoDelvrydaynumobscod
        })
        Me.dataControlMap.Add("kokusya_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtKokusyaNm
        })
        Me.dataControlMap.Add("riyobin_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtRiyobinNm
        })
        Me.dataControlMap.Add("leisure_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtLeisureKbn
        })
        Me.dataControlMap.Add("play_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtPlayYmd
        })
        Me.dataControlMap.Add("play_hh", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtPlayHh
        })
        Me.dataControlMap.Add("club_honsu", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtClubHonsu
        })
        Me.dataControlMap.Add("fukurosyuka_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFukurosyukaYmd
        })
        Me.dataControlMap.Add("saki_login_user_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSakiLoginUserNm
        })
        Me.dataControlMap.Add("syuka_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaYmd
        })
        Me.dataControlMap.Add("syuka_zon_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSyukaZonKbn
        })
        ' The daibiki keys keep their mixed _kingaku and _amn endings exactly as in the column
        ' names.
        Me.dataControlMap.Add("daibiki_shinadai_kingaku", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtDaibikiShinadaiKingaku
        })
        Me.dataControlMap.Add("daibiki_shinashohizei_kingaku", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtDaibikiShinashohizeiKingaku
        })
        Me.dataControlMap.Add("daibiki_shinainshizei_kingaku", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtDaibikiShinainshizeiKingaku
        })
        Me.dataControlMap.Add("daibiki_shinasokin_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtDaibikiShinasokinAmn
        })
        Me.dataControlMap.Add("daibiki_shinasokin_kingaku", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtDaibikiShinasokinKingaku
        })
        ' unchin_amn starts the run of charge keys that ends with shizai_amn.
        Me.dataControlMap.Add("unchin_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtUnchinAmn
        })
        Me.dataControlMap.Add("fukurounchin_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFukurounchinAmn
        })
        Me.dataControlMap.Add("kihonryokin_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtKihonryokinAmn
        })
        Me.dataControlMap.Add("warimashi_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtWarimashiAmn
        })
        Me.dataControlMap.Add("sokutatsushitei_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSokutatsushiteiAmn
        })
        Me.dataControlMap.Add("horei_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtHoreiAmn
        })
        Me.dataControlMap.Add("waribiki_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtWaribikiAmn
        })
        Me.dataControlMap.Add("yuubinsyokei_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtYuubinsyokeiAmn
        })
        Me.dataControlMap.Add("kakitome_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtKakitomeAmn
        })
        Me.dataControlMap.Add("daibiki_hikikae_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtDaibikiHikikaeAmn
        })
        Me.dataControlMap.Add("chosei_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtChoseiAmn
        })
        Me.dataControlMap.Add("sonota_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSonotaAmn
        })
        Me.dataControlMap.Add("unchinshohizei_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtUnchinshohizeiAmn
        })
        Me.dataControlMap.Add("ryosyu_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtRyosyuAmn
        })
        Me.dataControlMap.Add("nimotsu_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtNimotsuAmn
        })
        Me.dataControlMap.Add("shizai_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShizaiAmn
        })
        ' tomeoki_kikan, shiwake_no and haiten_cd map to one box each.
        Me.dataControlMap.Add("tomeoki_kikan", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTomeokiKikan
        })
        Me.dataControlMap.Add("shiwake_no", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShiwakeNo
        })
        Me.dataControlMap.Add("haiten_cd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtHaitenCd
        })
        ' sashidashi_zip maps to txtSashidashiZip, a box with no _1 suffix, and the list has Count
        ' 1.
        Me.dataControlMap.Add("sashidashi_zip", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSashidashiZip
        })
        Me.dataControlMap.Add("sashidashi_ken_jis", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSashidashiKenJis
        })
        Me.dataControlMap.Add("sashidashi_shiku_jis", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSashidashiShikuJis
        })
        Me.dataControlMap.Add("kanyusya_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtKanyusyaNm
        })
        ' The three account boxes are listed in part order and share one fixed-value box and one
        ' label.
        Me.dataControlMap.Add("furikae_account", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtFurikaeAccount_1,
            Me.txtFurikaeAccount_2,
            Me.txtFurikaeAccount_3
        })
        ' This has the same three-box layout as furikae_account, with one fixed-value box and one
        ' label.
        Me.dataControlMap.Add("sogo_account", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtSogoAccount_1,
            Me.txtSogoAccount_2,
            Me.txtSogoAccount_3
        })
        ' The matome keys map to one box each. The date buttons for matome dates stay out of the
        ' map.
        Me.dataControlMap.Add("matome_sokin_amn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMatomeSokinAmn
        })
        Me.dataControlMap.Add("matome_sokin_kingaku", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMatomeSokinKingaku
        })
        Me.dataControlMap.Add("matome_kakikomi_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMatomeKakikomiYmd
        })
        Me.dataControlMap.Add("matome_nyukin_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMatomeNyukinYmd
        })
        Me.dataControlMap.Add("matome_keiri_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMatomeKeiriYmd
        })
        Me.dataControlMap.Add("matome_kessai_sbt", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtMatomeKessaiSbt
        })
        Me.dataControlMap.Add("okuriprint_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtOkuriprintYmd
        })
        ' tsuiseki_no_ymd is a separate key from tsuiseki_no, added earlier. The two differ only
        ' by the _ymd suffix.
        Me.dataControlMap.Add("tsuiseki_no_ymd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtTsuisekiNoYmd
        })
        Me.dataControlMap.Add("hai_statussyuyaku_cd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtHaiStatussyuyakuCd
        })
        Me.dataControlMap.Add("hai_statusmeisai_cd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtHaiStatusmeisaiCd
        })
        ' shohin_cd starts the product keys, which run to shohin_biko10.
        Me.dataControlMap.Add("shohin_cd", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinCd
        })
        Me.dataControlMap.Add("shohin_nm", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinNm
        })
        Me.dataControlMap.Add("shohin_suryo", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinSuryo
        })
        Me.dataControlMap.Add("shohin_jyuryo", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinJyuryo
        })
        Me.dataControlMap.Add("shohin_tanka", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinTanka
        })
        ' The tax rate column is keyed tax_rate_kbn and entered in TxtTaxRateKbn. Its dropdown is
        ' filled with SetItems_SysCodSort and an empty extra condition.
        Me.dataControlMap.Add("tax_rate_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.TxtTaxRateKbn
        })
        Me.dataControlMap.Add("shohin_kingaku", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinKingaku
        })
        ' The shohin_biko keys use two-digit numbers, so shohin_biko1 would not match.
        Me.dataControlMap.Add("shohin_biko01", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinBiko01
        })
        Me.dataControlMap.Add("shohin_biko02", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinBiko02
        })
        Me.dataControlMap.Add("shohin_biko03", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinBiko03
        })
        Me.dataControlMap.Add("shohin_biko04", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinBiko04
        })
        Me.dataControlMap.Add("shohin_biko05", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinBiko05
        })
        Me.dataControlMap.Add("shohin_biko06", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinBiko06
        })
        Me.dataControlMap.Add("shohin_biko07", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinBiko07
        })
        Me.dataControlMap.Add("shohin_biko08", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinBiko08
        })
        Me.dataControlMap.Add("shohin_biko09", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinBiko09
        })
        ' shohin_biko10 is the last key here. The Fix and label maps below also end with
        ' shohin_biko10.
        Me.dataControlMap.Add("shohin_biko10", New List(Of Z01I01V01.Controls.IControlEx) From {
            Me.txtShohinBiko10
        })

        '制御対象データフィックスコントロールマッピングテーブル
        Me.dataControlFixMap = New Dictionary(Of String, Jp.PelroRa.LabelPrintClient.Z01I01V01.Controls.IControlEx)
        ' This map gives each column exactly one fixed-value control, even where the entry side
        ' has two or three boxes. Its keys match dataControlMap one for one. A key added there
        ' without a matching entry here has no fixed-value control.
        Me.dataControlFixMap.Add("moto_login_group_nm", Me.txtMotoLoginGroupNmFix)
        ' The Dictionary indexer throws KeyNotFoundException for a key that was never added, so
        ' callers looking up a column that may be missing need ContainsKey or TryGetValue.
        Me.dataControlFixMap.Add("moto_login_user_nm", Me.txtMotoLoginUserNmFix)
        ' Both moto_zip entry boxes share this single fixed-value box.
        Me.dataControlFixMap.Add("moto_zip", Me.txtMotoZipFix)
        ' All three moto_tel entry boxes share this single fixed-value box.
        Me.dataControlFixMap.Add("moto_tel", Me.txtMotoTelFix)
        ' From moto_jis on, each moto_ column has one Fix text box, matching its one-item list in
        ' dataControlMap.
        Me.dataControlFixMap.Add("moto_jis", Me.txtMotoJisFix)
        Me.dataControlFixMap.Add("moto_adr_banchi", Me.txtMotoAdrBanchiFix)
        Me.dataControlFixMap.Add("moto_adr_gou", Me.txtMotoAdrGouFix)
        Me.dataControlFixMap.Add("moto_adr_biru", Me.txtMotoAdrBiruFix)
        Me.dataControlFixMap.Add("syori_no", Me.txtSyoriNoFix)
        Me.dataControlFixMap.Add("okyakusama_kanri_no", Me.txtOkyakusamaKanriNoFix)
        Me.dataControlFixMap.Add("tsuiseki_no", Me.txtTsuisekiNoFix)
        Me.dataControlFixMap.Add("daihyo_tsuiseki_no", Me.txtDaihyoTsuisekiNoFix)
        ' The date Fix entries hold text boxes, not the calendar buttons. The buttons stay out of
        ' this map.
        Me.dataControlFixMap.Add("uketsuke_ymd", Me.txtUketsukeYmdFix)
        Me.dataControlFixMap.Add("haisoyoteidd_ymd", Me.txtHaisoyoteiddYmdFix)
        ' For code columns the fixed-value control is the dropdown, not a text box. The text box
        ' holding the code stays in dataControlMap. So the two maps for one key can hold controls
        ' of different kinds, both typed as IControlEx.
        Me.dataControlFixMap.Add("haisoyoteitime_kbn", Me.drpHaisoyoteitimeKbn)
        Me.dataControlFixMap.Add("hassou_ymd", Me.txtHassouYmdFix)
        Me.dataControlFixMap.Add("syukka_kigen_ymd", Me.txtSyukkaKigenYmdFix)
        Me.dataControlFixMap.Add("tochaku_kigen_ymd", Me.txtTochakuKigenYmdFix)
        ' yubin_sbt is the first of four code columns in a row whose fixed value is a dropdown.
        Me.dataControlFixMap.Add("yubin_sbt", Me.drpYubinSbt)
        Me.dataControlFixMap.Add("horei_sbt", Me.drpHoreiSbt)
        Me.dataControlFixMap.Add("motochaku_sbt", Me.drpMotochakuSbt)
        Me.dataControlFixMap.Add("kakitome_security_sbt", Me.drpKakitomeSecuritySbt)
        ' The fixed value for print_no is chosen in drpPrintNo. Its first entry is the blank item
        ' with a Nothing code.
        Me.dataControlFixMap.Add("print_no", Me.drpPrintNo)
        Me.dataControlFixMap.Add("todoke_kokyaku_key_cd", Me.txtTodokeKokyakuKeyCdFix)
        Me.dataControlFixMap.Add("todoke_kokyaku_zip", Me.txtTodokeKokyakuZipFix)
        Me.dataControlFixMap.Add("todoke_kokyaku_adr1", Me.txtTodokeKokyakuAdr1Fix)
        Me.dataControlFixMap.Add("todoke_kokyaku_adr2", Me.txtTodokeKokyakuAdr2Fix)
        Me.dataControlFixMap.Add("todoke_kokyaku_adr3", Me.txtTodokeKokyakuAdr3Fix)
        Me.dataControlFixMap.Add("todoke_kokyaku1_nm", Me.txtTodokeKokyaku1NmFix)
        Me.dataControlFixMap.Add("todoke_kokyaku2_nm", Me.txtTodokeKokyaku2NmFix)
        Me.dataControlFixMap.Add("todoke_keisho_kbn", Me.drpTodokeKeishoKbn)
        Me.dataControlFixMap.Add("todoke_kokyaku_tel", Me.txtTodokeKokyakuTelFix)
        Me.dataControlFixMap.Add("todoke_mail1_adr", Me.txtTodokeMail1AdrFix)
        Me.dataControlFixMap.Add("todoke_kyokudome_kbn", Me.drpTodokeKyokudomeKbn)
        Me.dataControlFixMap.Add("todoke_kyokudome_zip", Me.txtTodokeKyokudomeZipFix)
        Me.dataControlFixMap.Add("todoke_haitatsumail_kbn", Me.drpTodokeHaitatsumailKbn)
        Me.dataControlFixMap.Add("todoke_saihaitatsumail_kbn", Me.drpTodokeSaihaitatsumailKbn)
        Me.dataControlFixMap.Add("todoke_kokyaku_jis", Me.txtTodokeKokyakuJisFix)
        ' The goirai_ fixed-value entries begin, mixing text Fix boxes and dropdowns in the same
        ' order as their registration.
        Me.dataControlFixMap.Add("goirai_kokyaku_key_cd", Me.txtGoiraiKokyakuKeyCdFix)
        Me.dataControlFixMap.Add("goirai_syuka_doitsu_kbn", Me.drpGoiraiSyukaDoitsuKbn)
        Me.dataControlFixMap.Add("goirai_kokyaku_zip", Me.txtGoiraiKokyakuZipFix)
        Me.dataControlFixMap.Add("goirai_kokyaku_adr1", Me.txtGoiraiKokyakuAdr1Fix)
        Me.dataControlFixMap.Add("goirai_kokyaku_adr2", Me.txtGoiraiKokyakuAdr2Fix)
        Me.dataControlFixMap.Add("goirai_kokyaku_adr3", Me.txtGoiraiKokyakuAdr3Fix)
        Me.dataControlFixMap.Add("goirai_kokyaku1_nm", Me.txtGoiraiKokyaku1NmFix)
        Me.dataControlFixMap.Add("goirai_kokyaku2_nm", Me.txtGoiraiKokyaku2NmFix)
        Me.dataControlFixMap.Add("goirai_keisho_kbn", Me.drpGoiraiKeishoKbn)
        Me.dataControlFixMap.Add("goirai_kokyaku_tel", Me.txtGoiraiKokyakuTelFix)
        Me.dataControlFixMap.Add("goirai_mail1_adr", Me.txtGoiraiMail1AdrFix)
        Me.dataControlFixMap.Add("goirai_niokurishiji_kbn", Me.drpGoiraiNiokurishijiKbn)
        Me.dataControlFixMap.Add("goirai_todokemail_kbn", Me.drpGoiraiTodokemailKbn)
        ' This fixed-value control is named GoiraiKokyakuJisFix, without the txt prefix. The same
        ' name is used in the registration and length-cap lists.
        Me.dataControlFixMap.Add("goirai_kokyaku_jis", Me.GoiraiKokyakuJisFix)
        Me.dataControlFixMap.Add("goirai_mailriyo_kbn", Me.drpGoiraiMailriyoKbn)
        ' syuka_kokyaku_key_cd is the one key here whose entry box is capped as well as its Fix
        ' box.
        Me.dataControlFixMap.Add("syuka_kokyaku_key_cd", Me.txtSyukaKokyakuKeyCdFix)
        Me.dataControlFixMap.Add("lin_shop_cop_cd", Me.txtLinShopCopCdFix)
        Me.dataControlFixMap.Add("syuka_iraisaki_tensho_cd", Me.txtSyukaIraisakiTenshoCdFix)
        ' Both syuka zip entry boxes share this one fixed-value box.
        Me.dataControlFixMap.Add("syuka_kokyaku_zip", Me.txtSyukaKokyakuzipFix)
        Me.dataControlFixMap.Add("syuka_kokyaku_adr1", Me.txtSyukaKokyakuAdr1Fix)
        Me.dataControlFixMap.Add("syuka_kokyaku_adr2", Me.txtSyukaKokyakuAdr2Fix)
        Me.dataControlFixMap.Add("syuka_kokyaku_adr3", Me.txtSyukaKokyakuAdr3Fix)
        Me.dataControlFixMap.Add("syuka_kokyaku1_nm", Me.txtSyukaKokyaku1NmFix)
        Me.dataControlFixMap.Add("syuka_kokyaku2_nm", Me.txtSyukaKokyaku2NmFix)
        Me.dataControlFixMap.Add("syuka_keisho_kbn", Me.drpSyukaKeishoKbn)
        ' All three syuka telephone entry boxes share this one fixed-value box.
        Me.dataControlFixMap.Add("syuka_kokyaku_tel", Me.txtSyukaKokyakuTelFix)
        Me.dataControlFixMap.Add("syuka_kokyaku_jis", Me.txtSyukaKokyakuJisFix)
        ' jyuchu_no takes txtJyuchuNoFix. The next key, field_yobi07, uses the order date Fix box.
        Me.dataControlFixMap.Add("jyuchu_no", Me.txtJyuchuNoFix)
        ' The fixed-value box for field_yobi07 is TxtOrderYMDFix.
        Me.dataControlFixMap.Add("field_yobi07", Me.TxtOrderYMDFix)
        ' These six code columns use their dropdowns as fixed-value controls. size_kbn's dropdown
        ' was filled with SetItems_SysCodSort.
        Me.dataControlFixMap.Add("waremono_kbn", Me.drpWaremonoKbn)
        Me.dataControlFixMap.Add("namamono_kbn", Me.drpNamamonoKbn)
        Me.dataControlFixMap.Add("binrui_kbn", Me.drpBinruiKbn)
        Me.dataControlFixMap.Add("sakasama_ng_kbn", Me.drpSakasamaNgKbn)
        Me.dataControlFixMap.Add("shitadumi_ng_kbn", Me.drpShitadumiNgKbn)
        Me.dataControlFixMap.Add("size_kbn", Me.drpSizeKbn)
        ' shohin_jyuryo_amn maps to txtShohinJyuryoAmnFix, separate from txtShohinJyuryoFix, which
        ' belongs to shohin_jyuryo.
        Me.dataControlFixMap.Add("shohin_jyuryo_amn", Me.txtShohinJyuryoAmnFix)
        ' field_yobi03 uses drpTeikeigaiKikakugaiFlg as its fixed-value control.
        Me.dataControlFixMap.Add("field_yobi03", Me.drpTeikeigaiKikakugaiFlg)
        Me.dataControlFixMap.Add("field_yobi05", Me.drpField_yobi05)
        Me.dataControlFixMap.Add("songaiyosyo_amn", Me.txtSongaiyosyoAmnFix)
        ' haitatsushitei_sbt and haitatsushitei_zon_kbn use dropdowns here, with
        ' haitatsushitei_ymd's Fix text box between them.
        Me.dataControlFixMap.Add("haitatsushitei_sbt", Me.drpHaitatsushiteiSbt)
        Me.dataControlFixMap.Add("haitatsushitei_ymd", Me.txtHaitatsushiteiYmdFix)
        Me.dataControlFixMap.Add("haitatsushitei_zon_kbn", Me.drpHaitatsushiteiZonKbn)
        Me.dataControlFixMap.Add("sashidashi_kbn", Me.drpSashidashiKbn)
        Me.dataControlFixMap.Add("setshohin_cd", Me.txtSetshohinCdFix)
        Me.dataControlFixMap.Add("setshohin_kbn", Me.drpSetshohinKbn)
        ' The count columns use text Fix boxes.
        Me.dataControlFixMap.Add("sou_kosu", Me.txtSouKosuFix)
        Me.dataControlFixMap.Add("yuso_kosu", Me.txtYusoKosuFix)
        Me.dataControlFixMap.Add("kiji1_nm", Me.txtKiji1NmFix)
        Me.dataControlFixMap.Add("kiji2_nm", Me.txtKiji2NmFix)
        ' Each free_biko key gets its own Fix box. No two keys share one here.
        Me.dataControlFixMap.Add("free_biko01", Me.txtFreeBiko01Fix)
        Me.dataControlFixMap.Add("free_biko02", Me.txtFreeBiko02Fix)
        Me.dataControlFixMap.Add("free_biko03", Me.txtFreeBiko03Fix)
        Me.dataControlFixMap.Add("free_biko04", Me.txtFreeBiko04Fix)
        Me.dataControlFixMap.Add("free_biko05", Me.txtFreeBiko05Fix)
        Me.dataControlFixMap.Add("free_biko06", Me.txtFreeBiko06Fix)
        Me.dataControlFixMap.Add("free_biko07", Me.txtFreeBiko07Fix)
        Me.dataControlFixMap.Add("free_biko08", Me.txtFreeBiko08Fix)
        Me.dataControlFixMap.Add("free_biko09", Me.txtFreeBiko09Fix)
        Me.dataControlFixMap.Add("free_biko10", Me.txtFreeBiko10Fix)
        ' kukoriyo_kbn takes a dropdown. kuko_delvrydaynumobscod takes
        ' txtKukoDelvrydaynumobscodFix, which has no cap set in this handler.
        Me.dataControlFixMap.Add("kukoriyo_kbn", Me.drpKukoriyoKbn)
        Me.dataControlFixMap.Add("kuko_delvrydaynumobscod", Me.txtKukoDelvrydaynumobscodFix)
        Me.dataControlFixMap.Add("kokusya_nm", Me.txtKokusyaNmFix)
        Me.dataControlFixMap.Add("riyobin_nm", Me.txtRiyobinNmFix)
        Me.dataControlFixMap.Add("leisure_kbn", Me.drpLeisureKbn)
        Me.dataControlFixMap.Add("play_ymd", Me.txtPlayYmdFix)
        Me.dataControlFixMap.Add("play_hh", Me.txtPlayHhFix)
        Me.dataControlFixMap.Add("club_honsu", Me.txtClubHonsuFix)
        Me.dataControlFixMap.Add("fukurosyuka_ymd", Me.txtFukurosyukaYmdFix)
        Me.dataControlFixMap.Add("saki_login_user_nm", Me.txtSakiLoginUserNmFix)
        Me.dataControlFixMap.Add("syuka_ymd", Me.txtSyukaYmdFix)
        Me.dataControlFixMap.Add("syuka_zon_kbn", Me.drpSyukaZonKbn)
        ' The daibiki Fix boxes are mapped under the same five keys as in dataControlMap.
        Me.dataControlFixMap.Add("daibiki_shinadai_kingaku", Me.txtDaibikiShinadaiKingakuFix)
        Me.dataControlFixMap.Add("daibiki_shinashohizei_kingaku", Me.txtDaibikiShinashohizeiKingakuFix)
        Me.dataControlFixMap.Add("daibiki_shinainshizei_kingaku", Me.txtDaibikiShinainshizeiKingakuFix)
        Me.dataControlFixMap.Add("daibiki_shinasokin_amn", Me.txtDaibikiShinasokinAmnFix)
        Me.dataControlFixMap.Add("daibiki_shinasokin_kingaku", Me.txtDaibikiShinasokinKingakuFix)
        ' The charge Fix boxes run from unchin_amn to shizai_amn, one per key.
        Me.dataControlFixMap.Add("unchin_amn", Me.txtUnchinAmnFix)
        Me.dataControlFixMap.Add("fukurounchin_amn", Me.txtFukurounchinAmnFix)
        Me.dataControlFixMap.Add("kihonryokin_amn", Me.txtKihonryokinAmnFix)
        Me.dataControlFixMap.Add("warimashi_amn", Me.txtWarimashiAmnFix)
        Me.dataControlFixMap.Add("sokutatsushitei_amn", Me.txtSokutatsushiteiAmnFix)
        Me.dataControlFixMap.Add("horei_amn", Me.txtHoreiAmnFix)
        Me.dataControlFixMap.Add("waribiki_amn", Me.txtWaribikiAmnFix)
        Me.dataControlFixMap.Add("yuubinsyokei_amn", Me.txtYuubinsyokeiAmnFix)
        Me.dataControlFixMap.Add("kakitome_amn", Me.txtKakitomeAmnFix)
        Me.dataControlFixMap.Add("daibiki_hikikae_amn", Me.txtDaibikiHikikaeAmnFix)
        Me.dataControlFixMap.Add("chosei_amn", Me.txtChoseiAmnFix)
        Me.dataControlFixMap.Add("sonota_amn", Me.txtSonotaAmnFix)
        Me.dataControlFixMap.Add("unchinshohizei_amn", Me.txtUnchinshohizeiAmnFix)
        Me.dataControlFixMap.Add("ryosyu_amn", Me.txtRyosyuAmnFix)
        Me.dataControlFixMap.Add("nimotsu_amn", Me.txtNimotsuAmnFix)
        Me.dataControlFixMap.Add("shizai_amn", Me.txtShizaiAmnFix)
        ' tomeoki_kikan, shiwake_no and haiten_cd each take their own Fix box.
        Me.dataControlFixMap.Add("tomeoki_kikan", Me.txtTomeokiKikanFix)
        Me.dataControlFixMap.Add("shiwake_no", Me.txtShiwakeNoFix)
        Me.dataControlFixMap.Add("haiten_cd", Me.txtHaitenCdFix)
        Me.dataControlFixMap.Add("sashidashi_zip", Me.txtSashidashiZipFix)
        Me.dataControlFixMap.Add("sashidashi_ken_jis", Me.txtSashidashiKenJisFix)
        Me.dataControlFixMap.Add("sashidashi_shiku_jis", Me.txtSashidashiShikuJisFix)
        Me.dataControlFixMap.Add("kanyusya_nm", Me.txtKanyusyaNmFix)
        ' The three transfer account entry boxes share this fixed-value box.
        Me.dataControlFixMap.Add("furikae_account", Me.txtFurikaeAccountFix)
        ' The three sogo account entry boxes share this fixed-value box.
        Me.dataControlFixMap.Add("sogo_account", Me.txtSogoAccountFix)
        ' matome_kessai_sbt is the only matome key here with a dropdown. The other matome keys
        ' take text Fix boxes.
        Me.dataControlFixMap.Add("matome_sokin_amn", Me.txtMatomeSokinAmnFix)
        Me.dataControlFixMap.Add("matome_sokin_kingaku", Me.txtMatomeSokinKingakuFix)
        Me.dataControlFixMap.Add("matome_kakikomi_ymd", Me.txtMatomeKakikomiYmdFix)
        Me.dataControlFixMap.Add("matome_nyukin_ymd", Me.txtMatomeNyukinYmdFix)
        Me.dataControlFixMap.Add("matome_keiri_ymd", Me.txtMatomeKeiriYmdFix)
        Me.dataControlFixMap.Add("matome_kessai_sbt", Me.drpMatomeKessaiSbt)
        Me.dataControlFixMap.Add("okuriprint_ymd", Me.txtOkuriprintYmdFix)
        Me.dataControlFixMap.Add("tsuiseki_no_ymd", Me.txtTsuisekiNoYmdFix)
        Me.dataControlFixMap.Add("hai_statussyuyaku_cd", Me.txtHaiStatussyuyakuCdFix)
        Me.dataControlFixMap.Add("hai_statusmeisai_cd", Me.txtHaiStatusmeisaiCdFix)
        ' The product Fix boxes start here and run to shohin_biko10.
        Me.dataControlFixMap.Add("shohin_cd", Me.txtShohinCdFix)
        Me.dataControlFixMap.Add("shohin_nm", Me.txtShohinNmFix)
        Me.dataControlFixMap.Add("shohin_suryo", Me.txtShohinSuryoFix)
        Me.dataControlFixMap.Add("shohin_jyuryo", Me.txtShohinJyuryoFix)
        Me.dataControlFixMap.Add("shohin_tanka", Me.txtShohinTankaFix)
        ' The tax rate fixed value is a dropdown, so it is not in the length-cap list.
        Me.dataControlFixMap.Add("tax_rate_kbn", Me.DrpTaxRateKbn)
        ' shohin_kingaku comes right after tax_rate_kbn, the same order as in dataControlMap.
        Me.dataControlFixMap.Add("shohin_kingaku", Me.txtShohinKingakuFix)
        Me.dataControlFixMap.Add("shohin_biko01", Me.txtShohinBiko01Fix)
        Me.dataControlFixMap.Add("shohin_biko02", Me.txtShohinBiko02Fix)
        Me.dataControlFixMap.Add("shohin_biko03", Me.txtShohinBiko03Fix)
        Me.dataControlFixMap.Add("shohin_biko04", Me.txtShohinBiko04Fix)
        Me.dataControlFixMap.Add("shohin_biko05", Me.txtShohinBiko05Fix)
        Me.dataControlFixMap.Add("shohin_biko06", Me.txtShohinBiko06Fix)
        Me.dataControlFixMap.Add("shohin_biko07", Me.txtShohinBiko07Fix)
        Me.dataControlFixMap.Add("shohin_biko08", Me.txtShohinBiko08Fix)
        Me.dataControlFixMap.Add("shohin_biko09", Me.txtShohinBiko09Fix)
        Me.dataControlFixMap.Add("shohin_biko10", Me.txtShohinBiko10Fix)

        '制御対象データラベルコントロールマッピングテーブル
        Me.dataControlLblMap = New Dictionary(Of String, Jp.PelroRa.LabelPrintClient.Z01I01V01.Controls.IControlEx)
        ' This is the third map keyed by the same column names, with one label per column. A label
        ' is also used for a column split over several entry boxes. Labels are stored as
        ' IControlEx like the entry and fixed-value controls.
        Me.dataControlLblMap.Add("moto_login_group_nm", Me.lblMotoLoginGroupNm)
        ' Labels are not registered in m_Controls. This map is the only place in this handler that
        ' references them.
        Me.dataControlLblMap.Add("moto_login_user_nm", Me.lblMotoLoginUserNm)
        ' One label covers both moto_zip entry boxes.
        Me.dataControlLblMap.Add("moto_zip", Me.lblMotoZip)
        ' One label covers all three moto_tel entry boxes.
        Me.dataControlLblMap.Add("moto_tel", Me.lblMotoTel)
        ' From moto_jis to moto_adr_biru each moto_ column has its own label.
        Me.dataControlLblMap.Add("moto_jis", Me.lblMotoJis)
        Me.dataControlLblMap.Add("moto_adr_banchi", Me.lblMotoAdrBanchi)
        Me.dataControlLblMap.Add("moto_adr_gou", Me.lblMotoAdrGou)
        Me.dataControlLblMap.Add("moto_adr_biru", Me.lblMotoAdrBiru)
        Me.dataControlLblMap.Add("syori_no", Me.lblSyoriNo)
        Me.dataControlLblMap.Add("okyakusama_kanri_no", Me.lblOkyakusamaKanriNo)
        Me.dataControlLblMap.Add("tsuiseki_no", Me.lblTsuisekiNo)
        Me.dataControlLblMap.Add("daihyo_tsuiseki_no", Me.lblDaihyoTsuisekiNo)
        Me.dataControlLblMap.Add("uketsuke_ymd", Me.lblUketsukeYmd)
        Me.dataControlLblMap.Add("haisoyoteidd_ymd", Me.lblHaisoyoteiddYmd)
        ' Code columns get a label under the same key as their text box and dropdown.
        Me.dataControlLblMap.Add("haisoyoteitime_kbn", Me.lblHaisoyoteitimeKbn)
        Me.dataControlLblMap.Add("hassou_ymd", Me.lblHassouYmd)
        Me.dataControlLblMap.Add("syukka_kigen_ymd", Me.lblSyukkaKigenYmd)
        Me.dataControlLblMap.Add("tochaku_kigen_ymd", Me.lblTochakuKigenYmd)
        Me.dataControlLblMap.Add("yubin_sbt", Me.lblYubinSbt)
        Me.dataControlLblMap.Add("horei_sbt", Me.lblHoreiSbt)
        Me.dataControlLblMap.Add("motochaku_sbt", Me.lblMotochakuSbt)
        Me.dataControlLblMap.Add("kakitome_security_sbt", Me.lblKakitomeSecuritySbt)
        ' print_no has the label lblPrintNo, so this key has a text box, a dropdown and a label
        ' across the three maps.
        Me.dataControlLblMap.Add("print_no", Me.lblPrintNo)
        Me.dataControlLblMap.Add("todoke_kokyaku_key_cd", Me.lblTodokeKokyakuKeyCd)
        Me.dataControlLblMap.Add("todoke_kokyaku_zip", Me.lblTodokeKokyakuZip)
        Me.dataControlLblMap.Add("todoke_kokyaku_adr1", Me.lblTodokeKokyakuAdr1)
        Me.dataControlLblMap.Add("todoke_kokyaku_adr2", Me.lblTodokeKokyakuAdr2)
        Me.dataControlLblMap.Add("todoke_kokyaku_adr3", Me.lblTodokeKokyakuAdr3)
        Me.dataControlLblMap.Add("todoke_kokyaku1_nm", Me.lblTodokeKokyaku1Nm)
        Me.dataControlLblMap.Add("todoke_kokyaku2_nm", Me.lblTodokeKokyaku2Nm)
        Me.dataControlLblMap.Add("todoke_keisho_kbn", Me.lblTodokeKeishoKbn)
        Me.dataControlLblMap.Add("todoke_kokyaku_tel", Me.lblTodokeKokyakuTel)
        Me.dataControlLblMap.Add("todoke_mail1_adr", Me.lblTodokeMail1Adr)
        Me.dataControlLblMap.Add("todoke_kyokudome_kbn", Me.lblTodokeKyokudomeKbn)
        Me.dataControlLblMap.Add("todoke_kyokudome_zip", Me.lblTodokeKyokudomeZip)
        Me.dataControlLblMap.Add("todoke_haitatsumail_kbn", Me.lblTodokeHaitatsumailKbn)
        Me.dataControlLblMap.Add("todoke_saihaitatsumail_kbn", Me.lblTodokeSaihaitatsumailKbn)
        Me.dataControlLblMap.Add("todoke_kokyaku_jis", Me.lblTodokeKokyakuJis)
        ' The goirai_ labels follow the goirai_ keys in the same order.
        Me.dataControlLblMap.Add("goirai_kokyaku_key_cd", Me.lblGoiraiKokyakuKeyCd)
        Me.dataControlLblMap.Add("goirai_syuka_doitsu_kbn", Me.lblGoiraiSyukaDoitsuKbn)
        Me.dataControlLblMap.Add("goirai_kokyaku_zip", Me.lblGoiraiKokyakuZip)
        Me.dataControlLblMap.Add("goirai_kokyaku_adr1", Me.lblGoiraiKokyakuAdr1)
        Me.dataControlLblMap.Add("goirai_kokyaku_adr2", Me.lblGoiraiKokyakuAdr2)
        Me.dataControlLblMap.Add("goirai_kokyaku_adr3", Me.lblGoiraiKokyakuAdr3)
        Me.dataControlLblMap.Add("goirai_kokyaku1_nm", Me.lblGoiraiKokyaku1Nm)
        Me.dataControlLblMap.Add("goirai_kokyaku2_nm", Me.lblGoiraiKokyaku2Nm)
        Me.dataControlLblMap.Add("goirai_keisho_kbn", Me.lblGoiraiKeishoKbn)
        Me.dataControlLblMap.Add("goirai_kokyaku_tel", Me.lblGoiraiKokyakuTel)
        Me.dataControlLblMap.Add("goirai_mail1_adr", Me.lblGoiraiMail1Adr)
        Me.dataControlLblMap.Add("goirai_niokurishiji_kbn", Me.lblGoiraiNiokurishijiKbn)
        Me.dataControlLblMap.Add("goirai_todokemail_kbn", Me.lblGoiraiTodokemailKbn)
        Me.dataControlLblMap.Add("goirai_kokyaku_jis", Me.lblGoiraiKokyakuJis)
        Me.dataControlLblMap.Add("goirai_mailriyo_kbn", Me.lblGoiraiMailriyoKbn)
        ' The syuka_ labels begin with lblSyukaKokyakuKeyCd.
        Me.dataControlLblMap.Add("syuka_kokyaku_key_cd", Me.lblSyukaKokyakuKeyCd)
        Me.dataControlLblMap.Add("lin_shop_cop_cd", Me.lblLinShopCopCd)
        Me.dataControlLblMap.Add("syuka_iraisaki_tensho_cd", Me.lblSyukaIraisakiTenshoCd)
        ' One label covers both syuka postal boxes and is spelled with a lower-case zip.
        Me.dataControlLblMap.Add("syuka_kokyaku_zip", Me.lblSyukaKokyakuzip)
        Me.dataControlLblMap.Add("syuka_kokyaku_adr1", Me.lblSyukaKokyakuAdr1)
        Me.dataControlLblMap.Add("syuka_kokyaku_adr2", Me.lblSyukaKokyakuAdr2)
        Me.dataControlLblMap.Add("syuka_kokyaku_adr3", Me.lblSyukaKokyakuAdr3)
        Me.dataControlLblMap.Add("syuka_kokyaku1_nm", Me.lblSyukaKokyaku1Nm)
        Me.dataControlLblMap.Add("syuka_kokyaku2_nm", Me.lblSyukaKokyaku2Nm)
        Me.dataControlLblMap.Add("syuka_keisho_kbn", Me.lblSyukaKeishoKbn)
        Me.dataControlLblMap.Add("syuka_kokyaku_tel", Me.lblSyukaKokyakuTel)
        Me.dataControlLblMap.Add("syuka_kokyaku_jis", Me.lblSyukaKokyakuJis)
        ' jyuchu_no takes lblJyuchuNo. The next entry, for field_yobi07, uses the order date
        ' label.
        Me.dataControlLblMap.Add("jyuchu_no", Me.lblJyuchuNo)
        ' The label for field_yobi07 is LblOrderYMD, with a capital L.
        Me.dataControlLblMap.Add("field_yobi07", Me.LblOrderYMD)
        Me.dataControlLblMap.Add("waremono_kbn", Me.lblWaremonoKbn)
        Me.dataControlLblMap.Add("namamono_kbn", Me.lblNamamonoKbn)
        Me.dataControlLblMap.Add("binrui_kbn", Me.lblBinruiKbn)
        Me.dataControlLblMap.Add("sakasama_ng_kbn", Me.lblSakasamaNgKbn)
        Me.dataControlLblMap.Add("shitadumi_ng_kbn", Me.lblShitadumiNgKbn)
        Me.dataControlLblMap.Add("size_kbn", Me.lblSizeKbn)
        Me.dataControlLblMap.Add("shohin_jyuryo_amn", Me.lblShohinJyuryoAmn)
        ' field_yobi03 takes lblTeikeigaiKikakugaiFlg, matching the control names used for this
        ' key in the other two maps.
        Me.dataControlLblMap.Add("field_yobi03", Me.lblTeikeigaiKikakugaiFlg)
        ' field_yobi05 takes lblField_yobi05, keeping the column name as in its text box and
        ' dropdown.
        Me.dataControlLblMap.Add("field_yobi05", Me.lblField_yobi05)
        Me.dataControlLblMap.Add("songaiyosyo_amn", Me.lblSongaiyosyoAmn)
        Me.dataControlLblMap.Add("haitatsushitei_sbt", Me.lblHaitatsushiteiSbt)
        Me.dataControlLblMap.Add("haitatsushitei_ymd", Me.lblHaitatsushiteiYmd)
        Me.dataControlLblMap.Add("haitatsushitei_zon_kbn", Me.lblHaitatsushiteiZonKbn)
        Me.dataControlLblMap.Add("sashidashi_kbn", Me.lblSashidashiKbn)
        Me.dataControlLblMap.Add("setshohin_cd", Me.lblSetshohinCd)
        Me.dataControlLblMap.Add("setshohin_kbn", Me.lblSetshohinKbn)
        Me.dataControlLblMap.Add("sou_kosu", Me.lblSouKosu)
        Me.dataControlLblMap.Add("yuso_kosu", Me.lblYusoKosu)
        Me.dataControlLblMap.Add("kiji1_nm", Me.lblKiji1Nm)
        Me.dataControlLblMap.Add("kiji2_nm", Me.lblKiji2Nm)
        ' Each free_biko key has its own label, numbered with two digits.
        Me.dataControlLblMap.Add("free_biko01", Me.lblFreeBiko01)
        Me.dataControlLblMap.Add("free_biko02", Me.lblFreeBiko02)
        Me.dataControlLblMap.Add("free_biko03", Me.lblFreeBiko03)
        Me.dataControlLblMap.Add("free_biko04", Me.lblFreeBiko04)
        Me.dataControlLblMap.Add("free_biko05", Me.lblFreeBiko05)
        Me.dataControlLblMap.Add("free_biko06", Me.lblFreeBiko06)
        Me.dataControlLblMap.Add("free_biko07", Me.lblFreeBiko07)
        Me.dataControlLblMap.Add("free_biko08", Me.lblFreeBiko08)
        Me.dataControlLblMap.Add("free_biko09", Me.lblFreeBiko09)
        Me.dataControlLblMap.Add("free_biko10", Me.lblFreeBiko10)
        Me.dataControlLblMap.Add("kukoriyo_kbn", Me.lblKukoriyoKbn)
        Me.dataControlLblMap.Add("kuko_delvrydaynumobscod", Me.lblKukoDelvrydaynumobscod)
        Me.dataControlLblMap.Add("kokusya_nm", Me.lblKokusyaNm)
        Me.dataControlLblMap.Add("riyobin_nm", Me.lblRiyobinNm)
        ' The leisure group labels run from leisure_kbn to club_honsu.
        Me.dataControlLblMap.Add("leisure_kbn", Me.lblLeisureKbn)
        Me.dataControlLblMap.Add("play_ymd", Me.lblPlayYmd)
        Me.dataControlLblMap.Add("play_hh", Me.lblPlayHh)
        Me.dataControlLblMap.Add("club_honsu", Me.lblClubHonsu)
        Me.dataControlLblMap.Add("fukurosyuka_ymd", Me.lblFukurosyukaYmd)
        Me.dataControlLblMap.Add("saki_login_user_nm", Me.lblSakiLoginUserNm)
        Me.dataControlLblMap.Add("syuka_ymd", Me.lblSyukaYmd)
        Me.dataControlLblMap.Add("syuka_zon_kbn", Me.lblSyukaZonKbn)
        ' The daibiki labels keep the mixed _kingaku and _amn spellings of their keys.
        Me.dataControlLblMap.Add("daibiki_shinadai_kingaku", Me.lblDaibikiShinadaiKingaku)
        Me.dataControlLblMap.Add("daibiki_shinashohizei_kingaku", Me.lblDaibikiShinashohizeiKingaku)
        Me.dataControlLblMap.Add("daibiki_shinainshizei_kingaku", Me.lblDaibikiShinainshizeiKingaku)
        Me.dataControlLblMap.Add("daibiki_shinasokin_amn", Me.lblDaibikiShinasokinAmn)
        Me.dataControlLblMap.Add("daibiki_shinasokin_kingaku", Me.lblDaibikiShinasokinKingaku)
        ' The charge labels run from unchin_amn to shizai_amn, one per key.
        Me.dataControlLblMap.Add("unchin_amn", Me.lblUnchinAmn)
        Me.dataControlLblMap.Add("fukurounchin_amn", Me.lblFukurounchinAmn)
        Me.dataControlLblMap.Add("kihonryokin_amn", Me.lblKihonryokinAmn)
        Me.dataControlLblMap.Add("warimashi_amn", Me.lblWarimashiAmn)
        Me.dataControlLblMap.Add("sokutatsushitei_amn", Me.lblSokutatsushiteiAmn)
        Me.dataControlLblMap.Add("horei_amn", Me.lblHoreiAmn)
        Me.dataControlLblMap.Add("waribiki_amn", Me.lblWaribikiAmn)
        Me.dataControlLblMap.Add("yuubinsyokei_amn", Me.lblYuubinsyokeiAmn)
        Me.dataControlLblMap.Add("kakitome_amn", Me.lblKakitomeAmn)
        Me.dataControlLblMap.Add("daibiki_hikikae_amn", Me.lblDaibikiHikikaeAmn)
        Me.dataControlLblMap.Add("chosei_amn", Me.lblChoseiAmn)
        Me.dataControlLblMap.Add("sonota_amn", Me.lblSonotaAmn)
        Me.dataControlLblMap.Add("unchinshohizei_amn", Me.lblUnchinshohizeiAmn)
        Me.dataControlLblMap.Add("ryosyu_amn", Me.lblRyosyuAmn)
        Me.dataControlLblMap.Add("nimotsu_amn", Me.lblNimotsuAmn)
        Me.dataControlLblMap.Add("shizai_amn", Me.lblShizaiAmn)
        Me.dataControlLblMap.Add("tomeoki_kikan", Me.lblTomeokiKikan)
        Me.dataControlLblMap.Add("shiwake_no", Me.lblShiwakeNo)
        Me.dataControlLblMap.Add("haiten_cd", Me.lblHaitenCd)
        Me.dataControlLblMap.Add("sashidashi_zip", Me.lblSashidashiZip)
        Me.dataControlLblMap.Add("sashidashi_ken_jis", Me.lblSashidashiKenJis)
        Me.dataControlLblMap.Add("sashidashi_shiku_jis", Me.lblSashidashiShikuJis)
        Me.dataControlLblMap.Add("kanyusya_nm", Me.lblKanyusyaNm)
        ' One label covers the three transfer account boxes.
        Me.dataControlLblMap.Add("furikae_account", Me.lblFurikaeAccount)
        ' One label covers the three sogo account boxes.
        Me.dataControlLblMap.Add("sogo_account", Me.lblSogoAccount)
        ' The matome labels come after the two account labels and before okuriprint_ymd.
        Me.dataControlLblMap.Add("matome_sokin_amn", Me.lblMatomeSokinAmn)
        Me.dataControlLblMap.Add("matome_sokin_kingaku", Me.lblMatomeSokinKingaku)
        Me.dataControlLblMap.Add("matome_kakikomi_ymd", Me.lblMatomeKakikomiYmd)
        Me.dataControlLblMap.Add("matome_nyukin_ymd", Me.lblMatomeNyukinYmd)
        Me.dataControlLblMap.Add("matome_keiri_ymd", Me.lblMatomeKeiriYmd)
        Me.dataControlLblMap.Add("matome_kessai_sbt", Me.lblMatomeKessaiSbt)
        Me.dataControlLblMap.Add("okuriprint_ymd", Me.lblOkuriprintYmd)
        Me.dataControlLblMap.Add("tsuiseki_no_ymd", Me.lblTsuisekiNoYmd)
        Me.dataControlLblMap.Add("hai_statussyuyaku_cd", Me.lblHaiStatussyuyakuCd)
        Me.dataControlLblMap.Add("hai_statusmeisai_cd", Me.lblHaiStatusmeisaiCd)
        ' The product labels begin with lblShohinCd.
        Me.dataControlLblMap.Add("shohin_cd", Me.lblShohinCd)
        Me.dataControlLblMap.Add("shohin_nm", Me.lblShohinNm)
        Me.dataControlLblMap.Add("shohin_suryo", Me.lblShohinSuryo)
        Me.dataControlLblMap.Add("shohin_jyuryo", Me.lblShohinJyuryo)
        Me.dataControlLblMap.Add("shohin_tanka", Me.lblShohinTanka)
        ' The label for tax_rate_kbn is LblTaxRateKbn, with a capital L.
        Me.dataControlLblMap.Add("tax_rate_kbn", Me.LblTaxRateKbn)
        Me.dataControlLblMap.Add("shohin_kingaku", Me.lblShohinKingaku)
        ' The shohin_biko labels use two-digit numbers like their keys.
        Me.dataControlLblMap.Add("shohin_biko01", Me.lblShohinBiko01)
        Me.dataControlLblMap.Add("shohin_biko02", Me.lblShohinBiko02)
        Me.dataControlLblMap.Add("shohin_biko03", Me.lblShohinBiko03)
        Me.dataControlLblMap.Add("shohin_biko04", Me.lblShohinBiko04)
        Me.dataControlLblMap.Add("shohin_biko05", Me.lblShohinBiko05)
        Me.dataControlLblMap.Add("shohin_biko06", Me.lblShohinBiko06)
        Me.dataControlLblMap.Add("shohin_biko07", Me.lblShohinBiko07)
        Me.dataControlLblMap.Add("shohin_biko08", Me.lblShohinBiko08)
        Me.dataControlLblMap.Add("shohin_biko09", Me.lblShohinBiko09)
        ' shohin_biko10 is the last label. All three maps end with this key, and the Load handler
        ' ends here.
        Me.dataControlLblMap.Add("shohin_biko10", Me.lblShohinBiko10)
    End Sub

End Class
