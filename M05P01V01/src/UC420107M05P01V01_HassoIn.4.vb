Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

Partial Class UC420107M05P01V01_HassoIn
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    ''' <summary>
    ''' Sets up the panel when it loads. It registers the input controls, fills the dropdowns,
    ''' applies the branch-linkage mode to the sender fields, caps the fixed-value lengths, and then
    ''' builds the three maps keyed by shipment data column name. SortTabIndex runs right after
    ''' registration, so only controls already in m_Controls at that point are in the list it works
    ''' on.
    ''' </summary>
    Private Sub UC420107M05P01V01_Hasso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' コントロール一覧作成
        m_Controls.Add(txtOkyakusamaKanriNo)
        ' Controls are registered field by field: first the entry boxes, then the fixed-value box
        ' or dropdown, then any date button. Caption labels are never registered here.
        m_Controls.Add(txtOkyakusamaKanriNoFix)
        ' Each plain text field goes in as its entry box and then, right away, its fixed-value
        ' box. The column key for such a field later ties the entry box in dataControlMap to the
        ' fixed-value box in dataControlFixMap. For the tracking-number fields here, the two
        ' controls that share a key are therefore next to each other in m_Controls as well.
        m_Controls.Add(txtTsuisekiNo)
        m_Controls.Add(txtTsuisekiNoFix)
        m_Controls.Add(txtDaihyoTsuisekiNo)
        m_Controls.Add(txtDaihyoTsuisekiNoFix)
        ' A date field takes five registrations: the base box, the _2 and _3 boxes, the
        ' fixed-value box and the date button. The three part boxes go in the same order as the
        ' list stored for haisoyoteidd_ymd in dataControlMap, so the split parts line up the same
        ' way in both places. The fixed-value box is a single box, so a fixed date is held whole
        ' rather than in three parts.
        m_Controls.Add(txtHaisoyoteiddYmd)
        m_Controls.Add(txtHaisoyoteiddYmd_2)
        m_Controls.Add(txtHaisoyoteiddYmd_3)
        m_Controls.Add(txtHaisoyoteiddYmdFix)
        m_Controls.Add(btnHaisoyoteiddYmdFix)
        ' Code fields register a typed-code text box and then a dropdown. The text box becomes the
        ' column's dataControlMap entry and the dropdown its dataControlFixMap entry. Such a field
        ' therefore has no ...Fix text box, and nothing in the MaxLength block below applies to
        ' it.
        m_Controls.Add(txtHaisoyoteitimeKbn)
        m_Controls.Add(drpHaisoyoteitimeKbn)
        m_Controls.Add(txtSyukkaKigenYmd)
        m_Controls.Add(txtSyukkaKigenYmd_2)
        m_Controls.Add(txtSyukkaKigenYmd_3)
        m_Controls.Add(txtSyukkaKigenYmdFix)
        m_Controls.Add(btnSyukkaKigenYmd)
        m_Controls.Add(txtTochakuKigenYmd)
        m_Controls.Add(txtTochakuKigenYmd_2)
        m_Controls.Add(txtTochakuKigenYmd_3)
        m_Controls.Add(txtTochakuKigenYmdFix)
        m_Controls.Add(btnTochakuKigenYmd)
        m_Controls.Add(txtYubinSbt)
        m_Controls.Add(drpYubinSbt)
        m_Controls.Add(txtHoreiSbt)
        m_Controls.Add(drpHoreiSbt)
        m_Controls.Add(txtMotochakuSbt)
        m_Controls.Add(drpMotochakuSbt)
        m_Controls.Add(txtKakitomeSecuritySbt)
        m_Controls.Add(drpKakitomeSecuritySbt)
        m_Controls.Add(txtHaitatsuZonShiteiyubinSbt)
        m_Controls.Add(drpHaitatsuZonShiteiyubinSbt)
        ' txtPrintNo holds the typed print number. drpPrintNo is the one dropdown in this early
        ' run whose choices come from rows of the print-label table read further down, not from
        ' SetItems(True). That gives it a different blank value from the code dropdowns.
        m_Controls.Add(txtPrintNo)
        m_Controls.Add(drpPrintNo)
        ' The delivery-side key code is split over two boxes, _1 and _2, plus one fixed-value box.
        ' The requester and sender key codes further down use one entry box each, so only this key
        ' code maps to a two-element list.
        m_Controls.Add(txtTodokeKokyakuKeyCd_1)
        m_Controls.Add(txtTodokeKokyakuKeyCd_2)
        m_Controls.Add(txtTodokeKokyakuKeyCdFix)
        m_Controls.Add(txtTodokeKokyakuZip_1)
        m_Controls.Add(txtTodokeKokyakuZip_2)
        m_Controls.Add(txtTodokeKokyakuZipFix)
        m_Controls.Add(txtTodokeKokyakuAdr1)
        m_Controls.Add(txtTodokeKokyakuAdr1Fix)
        m_Controls.Add(txtTodokeKokyakuAdr2)
        m_Controls.Add(txtTodokeKokyakuAdr2Fix)
        m_Controls.Add(txtTodokeKokyakuAdr3)
        m_Controls.Add(txtTodokeKokyakuAdr3Fix)
        m_Controls.Add(txtTodokeKokyaku1Nm)
        m_Controls.Add(txtTodokeKokyaku1NmFix)
        m_Controls.Add(txtTodokeKokyaku2Nm)
        m_Controls.Add(txtTodokeKokyaku2NmFix)
        m_Controls.Add(txtTodokeKeishoKbn)
        m_Controls.Add(drpTodokeKeishoKbn)
        ' Phone numbers take three part boxes plus one fixed-value box. In dataControlMap the
        ' three parts are listed _1, _2, _3, while dataControlFixMap holds only the single
        ' fixed-value box for the whole number.
        m_Controls.Add(txtTodokeKokyakuTel_1)
        m_Controls.Add(txtTodokeKokyakuTel_2)
        m_Controls.Add(txtTodokeKokyakuTel_3)
        m_Controls.Add(txtTodokeKokyakuTelFix)
        m_Controls.Add(txtTodokeMail1Adr)
        m_Controls.Add(txtTodokeMail1AdrFix)
        m_Controls.Add(txtTodokeKyokudomeKbn)
        m_Controls.Add(drpTodokeKyokudomeKbn)
        m_Controls.Add(txtTodokeKyokudomeShitenNm)
        m_Controls.Add(txtTodokeKyokudomeShitenNmFix)
        m_Controls.Add(txtTodokeKyokudomemailKbn)
        m_Controls.Add(drpTodokeKyokudomemailKbn)
        m_Controls.Add(txtTodokeKyokudomeZip_1)
        m_Controls.Add(txtTodokeKyokudomeZip_2)
        m_Controls.Add(txtTodokeKyokudomeZipFix)
        m_Controls.Add(txtTodokeHaitatsumailKbn)
        m_Controls.Add(drpTodokeHaitatsumailKbn)
        m_Controls.Add(txtTodokeSaihaitatsumailKbn)
        m_Controls.Add(drpTodokeSaihaitatsumailKbn)
        m_Controls.Add(txtGoiraiKokyakuKeyCd)
        m_Controls.Add(txtGoiraiKokyakuKeyCdFix)
        m_Controls.Add(txtGoiraiSyukaDoitsuKbn)
        m_Controls.Add(drpGoiraiSyukaDoitsuKbn)
        m_Controls.Add(txtGoiraiKokyakuZip_1)
        m_Controls.Add(txtGoiraiKokyakuZip_2)
        m_Controls.Add(txtGoiraiKokyakuZipFix)
        m_Controls.Add(txtGoiraiKokyakuAdr1)
        m_Controls.Add(txtGoiraiKokyakuAdr1Fix)
        m_Controls.Add(txtGoiraiKokyakuAdr2)
        m_Controls.Add(txtGoiraiKokyakuAdr2Fix)
        m_Controls.Add(txtGoiraiKokyakuAdr3)
        m_Controls.Add(txtGoiraiKokyakuAdr3Fix)
        m_Controls.Add(txtGoiraiKokyaku1Nm)
        m_Controls.Add(txtGoiraiKokyaku1NmFix)
        m_Controls.Add(txtGoiraiKokyaku2Nm)
        m_Controls.Add(txtGoiraiKokyaku2NmFix)
        m_Controls.Add(txtGoiraiKeishoKbn)
        m_Controls.Add(drpGoiraiKeishoKbn)
        m_Controls.Add(txtGoiraiKokyakuTel_1)
        m_Controls.Add(txtGoiraiKokyakuTel_2)
        m_Controls.Add(txtGoiraiKokyakuTel_3)
        m_Controls.Add(txtGoiraiKokyakuTelFix)
        m_Controls.Add(txtGoiraiMail1Adr)
        m_Controls.Add(txtGoiraiMail1AdrFix)
        m_Controls.Add(txtGoiraiNiokurishijiKbn)
        m_Controls.Add(drpGoiraiNiokurishijiKbn)
        m_Controls.Add(txtGoiraiTodokemailKbn)
        m_Controls.Add(drpGoiraiTodokemailKbn)
        ' From here to txtSyukaKokyakuTelFix is the sender block. The branch-linkage Select Case
        ' further down disables these controls in mode "1" and enables them in mode "2". It names
        ' each control separately, so a control added to this block is not switched by mode until
        ' it is also listed in both of those cases.
        m_Controls.Add(txtSyukaKokyakuKeyCd)
        m_Controls.Add(txtSyukaKokyakuKeyCdFix)
        m_Controls.Add(txtSyukaRenkeiKbn)
        m_Controls.Add(drpSyukaRenkeiKbn)
        m_Controls.Add(txtLinShopCopCd)
        m_Controls.Add(txtLinShopCopCdFix)
        m_Controls.Add(txtSyukaIraisakiTenshoCd)
        m_Controls.Add(txtSyukaIraisakiTenshoCdFix)
        m_Controls.Add(txtSyukaKokyakuzip_1)
        m_Controls.Add(txtSyukaKokyakuzip_2)
        m_Controls.Add(txtSyukaKokyakuzipFix)
        m_Controls.Add(txtSyukaKokyakuAdr1)
        m_Controls.Add(txtSyukaKokyakuAdr1Fix)
        m_Controls.Add(txtSyukaKokyakuAdr2)
        m_Controls.Add(txtSyukaKokyakuAdr2Fix)
        m_Controls.Add(txtSyukaKokyakuAdr3)
        m_Controls.Add(txtSyukaKokyakuAdr3Fix)
        m_Controls.Add(txtSyukaKokyaku1Nm)
        m_Controls.Add(txtSyukaKokyaku1NmFix)
        m_Controls.Add(txtSyukaKokyaku2Nm)
        m_Controls.Add(txtSyukaKokyaku2NmFix)
        m_Controls.Add(txtSyukaKeishoKbn)
        m_Controls.Add(drpSyukaKeishoKbn)
        m_Controls.Add(txtSyukaKokyakuTel_1)
        m_Controls.Add(txtSyukaKokyakuTel_2)
        m_Controls.Add(txtSyukaKokyakuTel_3)
        m_Controls.Add(txtSyukaKokyakuTelFix)
        m_Controls.Add(txtJyuchuNo)
        m_Controls.Add(txtJyuchuNoFix)
        ' The order-date group has the three part boxes and TxtOrderYMDFix but no date button,
        ' unlike every other date group registered here, each of which ends with a btn control.
        ' Its names also start with a capital T.
        m_Controls.Add(TxtOrderYMD)
        m_Controls.Add(TxtOrderYMD_2)
        m_Controls.Add(TxtOrderYMD_3)
        m_Controls.Add(TxtOrderYMDFix)
        m_Controls.Add(txtWaremonoKbn)
        m_Controls.Add(drpWaremonoKbn)
        m_Controls.Add(txtNamamonoKbn)
        m_Controls.Add(drpNamamonoKbn)
        m_Controls.Add(txtBinruiKbn)
        m_Controls.Add(drpBinruiKbn)
        m_Controls.Add(txtSakasamaNgKbn)
        m_Controls.Add(drpSakasamaNgKbn)
        m_Controls.Add(txtShitadumiNgKbn)
        m_Controls.Add(drpShitadumiNgKbn)
        m_Controls.Add(txtSizeKbn)
        m_Controls.Add(drpSizeKbn)
        m_Controls.Add(txtShohinJyuryoAmn)
        m_Controls.Add(txtShohinJyuryoAmnFix)
        m_Controls.Add(txtTeikeigaiKikakugaiFlg)
        m_Controls.Add(drpTeikeigaiKikakugaiFlg)
        m_Controls.Add(txtField_yobi05)
        m_Controls.Add(drpField_yobi05)
        m_Controls.Add(txtSongaiyosyoAmn)
        m_Controls.Add(txtSongaiyosyoAmnFix)
        m_Controls.Add(txtHaitatsushiteiSbt)
        m_Controls.Add(drpHaitatsushiteiSbt)
        m_Controls.Add(txtHaitatsushiteiYmd)
        m_Controls.Add(txtHaitatsushiteiYmd_2)
        m_Controls.Add(txtHaitatsushiteiYmd_3)
        m_Controls.Add(txtHaitatsushiteiYmdFix)
        m_Controls.Add(btnHaitatsushiteiYmd)
        m_Controls.Add(txtHaitatsushiteiZonKbn)
        m_Controls.Add(drpHaitatsushiteiZonKbn)
        m_Controls.Add(txtSashidashiKbn)
        m_Controls.Add(drpSashidashiKbn)
        m_Controls.Add(txtYupackFukusuwariKbn)
        m_Controls.Add(drpYupackFukusuwariKbn)
        m_Controls.Add(txtYupackDoitsuwariKbn)
        m_Controls.Add(drpYupackDoitsuwariKbn)
        m_Controls.Add(txtSetshohinCd)
        m_Controls.Add(txtSetshohinCdFix)
        m_Controls.Add(txtSetshohinKbn)
        m_Controls.Add(drpSetshohinKbn)
        m_Controls.Add(txtSouKosu)
        m_Controls.Add(txtSouKosuFix)
        m_Controls.Add(txtYusoKosu)
        m_Controls.Add(txtYusoKosuFix)
        m_Controls.Add(txtKiji1Nm)
        m_Controls.Add(txtKiji1NmFix)
        m_Controls.Add(txtKiji2Nm)
        m_Controls.Add(txtKiji2NmFix)
        m_Controls.Add(txtFreeBiko01)
        m_Controls.Add(txtFreeBiko01Fix)
        m_Controls.Add(txtFreeBiko02)
        m_Controls.Add(txtFreeBiko02Fix)
        m_Controls.Add(txtFreeBiko03)
        m_Controls.Add(txtFreeBiko03Fix)
        m_Controls.Add(txtFreeBiko04)
        m_Controls.Add(txtFreeBiko04Fix)
        m_Controls.Add(txtFreeBiko05)
        m_Controls.Add(txtFreeBiko05Fix)
        m_Controls.Add(txtFreeBiko06)
        m_Controls.Add(txtFreeBiko06Fix)
        m_Controls.Add(txtFreeBiko07)
        m_Controls.Add(txtFreeBiko07Fix)
        m_Controls.Add(txtFreeBiko08)
        m_Controls.Add(txtFreeBiko08Fix)
        m_Controls.Add(txtFreeBiko09)
        m_Controls.Add(txtFreeBiko09Fix)
        m_Controls.Add(txtFreeBiko10)
        m_Controls.Add(txtFreeBiko10Fix)
        m_Controls.Add(txtKukoriyoKbn)
        m_Controls.Add(drpKukoriyoKbn)
        m_Controls.Add(txtKukoDelvrydaynumobscod)
        ' txtKukoDelvrydaynumobscodFix is registered here as a fixed-value box but is not in the
        ' MaxLength block below, so its length limit stays as the designer set it.
        m_Controls.Add(txtKukoDelvrydaynumobscodFix)
        m_Controls.Add(txtKokusyaNm)
        m_Controls.Add(txtKokusyaNmFix)
        m_Controls.Add(txtRiyobinNm)
        m_Controls.Add(txtRiyobinNmFix)
        m_Controls.Add(txtLeisureKbn)
        m_Controls.Add(drpLeisureKbn)
        m_Controls.Add(txtPlayYmd)
        m_Controls.Add(txtPlayYmd_2)
        m_Controls.Add(txtPlayYmd_3)
        m_Controls.Add(txtPlayYmdFix)
        m_Controls.Add(btnPlayYmd)
        m_Controls.Add(txtPlayHh)
        m_Controls.Add(txtPlayHhFix)
        m_Controls.Add(txtClubHonsu)
        m_Controls.Add(txtClubHonsuFix)
        m_Controls.Add(txtFukurosyukaYmd)
        m_Controls.Add(txtFukurosyukaYmd_2)
        m_Controls.Add(txtFukurosyukaYmd_3)
        m_Controls.Add(txtFukurosyukaYmdFix)
        m_Controls.Add(btnFukurosyukaYmd)
        ' drpSakiTorokuNm goes in on its own, with no entry box or fixed-value box beside it. Its
        ' list is built later in Load from the member query rather than by SetItems(True), and it
        ' answers for two keys in dataControlFixMap.
        m_Controls.Add(drpSakiTorokuNm)
        m_Controls.Add(txtSyukaKibouKbn)
        m_Controls.Add(drpSyukaKibouKbn)
        m_Controls.Add(txtSyukaYmd)
        m_Controls.Add(txtSyukaYmd_2)
        m_Controls.Add(txtSyukaYmd_3)
        m_Controls.Add(txtSyukaYmdFix)
        m_Controls.Add(btnSyukaYmd)
        m_Controls.Add(txtSyukaZonKbn)
        m_Controls.Add(drpSyukaZonKbn)
        ' drpShitenRenkeiSentakuNm also goes in on its own. It is registered before the Select
        ' Case on the branch-linkage mode, so it is in m_Controls in every mode, including mode
        ' "0", where it is disabled and given no list.
        m_Controls.Add(drpShitenRenkeiSentakuNm)
        m_Controls.Add(txtDaibikiShinadaiKingaku)
        m_Controls.Add(txtDaibikiShinadaiKingakuFix)
        m_Controls.Add(txtDaibikiShinashohizeiKingaku)
        m_Controls.Add(txtDaibikiShinashohizeiKingakuFix)
        m_Controls.Add(txtOkuriPrintYmd)
        m_Controls.Add(txtOkuriPrintYmd_2)
        m_Controls.Add(txtOkuriPrintYmd_3)
        m_Controls.Add(txtOkuriPrintYmdFix)
        m_Controls.Add(btnOkuriPrintYmd)
        m_Controls.Add(txtShohinCd)
        m_Controls.Add(txtShohinCdFix)
        m_Controls.Add(txtShohinNm)
        m_Controls.Add(txtShohinNmFix)
        m_Controls.Add(txtShohinSuryo)
        m_Controls.Add(txtShohinSuryoFix)
        m_Controls.Add(txtShohinJyuryo)
        m_Controls.Add(txtShohinJyuryoFix)
        m_Controls.Add(txtShohinTanka)
        m_Controls.Add(txtShohinTankaFix)
        m_Controls.Add(TxtTaxRateKbn)
        m_Controls.Add(DrpTaxRateKbn)
        m_Controls.Add(txtShohinKingaku)
        m_Controls.Add(txtShohinKingakuFix)
        m_Controls.Add(txtShohinBiko01)
        m_Controls.Add(txtShohinBiko01Fix)
        m_Controls.Add(txtShohinBiko02)
        m_Controls.Add(txtShohinBiko02Fix)
        m_Controls.Add(txtShohinBiko03)
        m_Controls.Add(txtShohinBiko03Fix)
        m_Controls.Add(txtShohinBiko04)
        m_Controls.Add(txtShohinBiko04Fix)
        m_Controls.Add(txtShohinBiko05)
        m_Controls.Add(txtShohinBiko05Fix)
        m_Controls.Add(txtShohinBiko06)
        m_Controls.Add(txtShohinBiko06Fix)
        m_Controls.Add(txtShohinBiko07)
        m_Controls.Add(txtShohinBiko07Fix)
        m_Controls.Add(txtShohinBiko08)
        m_Controls.Add(txtShohinBiko08Fix)
        m_Controls.Add(txtShohinBiko09)
        m_Controls.Add(txtShohinBiko09Fix)
        m_Controls.Add(txtShohinBiko10)
        m_Controls.Add(txtShohinBiko10Fix)

        ' タブオーダー設定
        SortTabIndex()

        ' ドロップダウン設定
        drpHaisoyoteitimeKbn.SetItems(True)
        ' Apart from drpPrintNo, drpSakiTorokuNm and drpShitenRenkeiSentakuNm, whose lists are
        ' built from query rows in this method, every registered dropdown is filled either by
        ' SetItems(True) or by SetItems_SysCodSort. All of these calls come before the maps are
        ' built, so each dropdown already has its list by the time it is placed in
        ' dataControlFixMap.
        drpYubinSbt.SetItems(True)
        drpHoreiSbt.SetItems(True)
        drpMotochakuSbt.SetItems(True)
        drpKakitomeSecuritySbt.SetItems(True)

        ' The print-number list starts with a blank choice whose value is Nothing. The other
        ' hand-built lists in this method use String.Empty for their blank value, so a check for
        ' "nothing selected" differs between drpPrintNo and those dropdowns.
        Dim items As New Controls.DropDownItems
        items.Add(Nothing, String.Empty)

        ' Each row becomes one choice after the blank one. An empty table leaves only the blank
        ' choice.
        Dim dtPrintNo As DataTable = Entity.T070PrtLblCnfMst.SelectPrintNoDropDownItems()

        For Each drw As DataRow In dtPrintNo.Rows
            ' comprint_no becomes the stored value and report_type_nm the shown caption. Both go
            ' through ToString, so a DBNull column gives an empty string instead of an exception.
            Dim strPrintNo As String = drw.Item("comprint_no").ToString
            Dim sReportTypeNm As String = drw.Item("report_type_nm").ToString
            ' For a row whose comprint_no is 3 and report_type_nm is "A4", this adds a choice that
            ' shows "A4" and stores the string "3". Rows are added in the order the table returns
            ' them. Nothing here removes repeated numbers, so two rows with the same comprint_no
            ' give two choices that store the same value.
            items.Add(strPrintNo, sReportTypeNm)
        Next

        ' SetItems receives the hand-built list instead of True, the form used for the code
        ' dropdowns. drpPrintNo therefore gets the blank choice plus one choice per table row, not
        ' a code-table list.
        drpPrintNo.SetItems(items)
        ' The table is needed only while the list is built, so it is disposed right after
        ' SetItems. The items already hold their own strings.
        dtPrintNo.Dispose()
        drpTodokeKeishoKbn.SetItems(True)
        drpTodokeKyokudomeKbn.SetItems(True)
        drpTodokeHaitatsumailKbn.SetItems(True)
        drpTodokeSaihaitatsumailKbn.SetItems(True)
        drpGoiraiSyukaDoitsuKbn.SetItems(True)
        drpGoiraiKeishoKbn.SetItems(True)
        drpGoiraiNiokurishijiKbn.SetItems(True)
        drpGoiraiTodokemailKbn.SetItems(True)
        drpSyukaKeishoKbn.SetItems(True)
        ' From drpWaremonoKbn to drpShitadumiNgKbn, the handling-flag dropdowns are filled the
        ' same way. Each is paired with a txt...Kbn box that holds the typed code for the same
        ' column.
        drpWaremonoKbn.SetItems(True)
        drpNamamonoKbn.SetItems(True)
        drpBinruiKbn.SetItems(True)
        drpSakasamaNgKbn.SetItems(True)
        drpShitadumiNgKbn.SetItems(True)
        ' The sorted loader gets an extra condition that starts with OR on syscode1. It widens the
        ' rows loaded for this dropdown to include the '商品厚さ区分' group. The condition text is
        ' passed as written, so its quotes and leading OR must stay intact.
        drpSizeKbn.SetItems_SysCodSort(True, "OR syscode1 = '商品厚さ区分'")
        drpTeikeigaiKikakugaiFlg.SetItems(True)
        drpField_yobi05.SetItems(True)
        drpHaitatsushiteiSbt.SetItems(True)
        ' The same OR form widens this dropdown to the '配達時間帯区分（郵便）表示用' group.
        drpHaitatsushiteiZonKbn.SetItems_SysCodSort(True, "OR syscode1 = '配達時間帯区分（郵便）表示用'")
        drpSashidashiKbn.SetItems(True)
        drpYupackFukusuwariKbn.SetItems(True)
        drpYupackDoitsuwariKbn.SetItems(True)
        drpSetshohinKbn.SetItems(True)
        drpKukoriyoKbn.SetItems(True)
        drpLeisureKbn.SetItems(True)

        'ドロップダウン（新）のリスト初期化
        items = New Controls.DropDownItems

        items.Add(Nothing, String.Empty)

        ' A second group of code dropdowns is filled the same way as the first group.
        drpSyukaZonKbn.SetItems(True)
        ' drpHaitatsuZonShiteiyubinSbt, drpTodokeKyokudomemailKbn, drpSyukaRenkeiKbn,
        ' drpSyukaKibouKbn and drpSyukaZonKbn get their lists only in this second group. Each is a
        ' fixed-value control in dataControlFixMap, and each is filled before that map is built.
        drpHaitatsuZonShiteiyubinSbt.SetItems(True)
        drpTodokeKyokudomemailKbn.SetItems(True)
        drpSyukaRenkeiKbn.SetItems(True)
        drpYupackFukusuwariKbn.SetItems(True)
        drpYupackDoitsuwariKbn.SetItems(True)
        drpSyukaKibouKbn.SetItems(True)
        ' The tax-rate dropdown uses the sorted loader with an empty extra condition, so no
        ' further syscode1 group is added.
        DrpTaxRateKbn.SetItems_SysCodSort(True, "")

        '送り状作成先:先登録名を持ってくる
        Dim dtOki As DataTable = Nothing
        ' When this returns Nothing, the block below is skipped and drpSakiTorokuNm gets no list
        ' at all, not even a blank choice.
        dtOki = T070MemberHndlngPlcLnkageDic.GetSakiMemberUserList()

        ' The check covers only Nothing. A table with zero rows passes it, and the dropdown then
        ' gets a list holding just the blank choice.
        If Not dtOki Is Nothing Then

            'ドロップダウン設定
            Dim item As New Controls.DropDownItems

            ' The blank choice here uses String.Empty as its value, unlike the blank in the
            ' print-number list.
            item.Add(String.Empty, String.Empty)

            ' Each row adds one choice after the blank one, in the order the rows come back. The
            ' loop does not remove duplicates, so repeated VALUE_MEMBER values give repeated
            ' choices.
            For Each dr As DataRow In dtOki.Rows
                ' A null display or value column is replaced with an empty string before the item
                ' is added. A row with both columns null therefore adds a second choice that looks
                ' the same as the blank one.
                Dim UserNm As String = Utility.Core.ReplaceNullValueAsString(dr("DISPLAY_MEMBER"), String.Empty)
                Dim UserId As String = Utility.Core.ReplaceNullValueAsString(dr("VALUE_MEMBER"), String.Empty)
                ' UserId goes in as the stored value and UserNm as the caption, in the same
                ' value-then-caption order as the print-number list. A row with VALUE_MEMBER "U01"
                ' and DISPLAY_MEMBER "Sender A" gives a choice that shows "Sender A" and stores
                ' "U01".
                item.Add(UserId, UserNm)
            Next

            Me.drpSakiTorokuNm.SetItems(item)

        End If


        ' The cases compare the mode as an exact string, so only "0", "1" and "2" are handled. Any
        ' other value, including Nothing or a padded string, matches no case. The branch dropdown
        ' and all sender controls then keep the enabled state set in the designer.
        Select Case Me.shitenRenkeiKubun

            Case "0"
                ' Mode "0" only disables the branch dropdown and leaves its list empty. The sender
                ' entry and fixed-value controls are not touched in this case, so they keep their
                ' designer state.
                drpShitenRenkeiSentakuNm.Enabled = False
            ' Mode "1" enables the branch dropdown, fills it with one choice per linkage row, and
            ' then disables every sender entry and fixed-value control listed below.
            Case "1"

                'ドロップダウンのリスト作成
                drpShitenRenkeiSentakuNm.Enabled = True

                ' The linkage rows are read once, here, while the panel loads. The list is not
                ' rebuilt anywhere else in this method, so it reflects the rows as they were at
                ' load time.
                Dim dicMtrl As New T070MemberBchShpLnkageDic
                Dim dt As DataTable
                dt = dicMtrl.GetT070MemberBchShpLnkageDicData

                Dim renkeiItems As New Controls.DropDownItems

                ' The first choice is blank with an empty-string value, so the dropdown starts
                ' with no branch chosen.
                renkeiItems.Add(String.Empty, String.Empty)

                ' Every linkage row becomes one choice, in row order, after the blank one. With
                ' three rows the dropdown offers four choices. With no rows it offers only the
                ' blank choice.
                For Each dr As DataRow In dt.Rows
                    ' ToString turns a DBNull code into an empty string. A row with no company
                    ' code and shop code "002" therefore gets the value ",002", and a row with
                    ' neither code gets ",". Both still appear as choices.
                    Dim dspCopCd As String = dr("lin_shop_cop_cd").ToString
                    Dim dspShpCd As String = dr("lin_shop_cd").ToString
                    ' lin_shop_nm becomes the caption. Only the caption is shown, so two rows with
                    ' the same name look identical in the list even when their codes differ.
                    Dim dspName As String = dr("lin_shop_nm").ToString

                    ' The value is the company code and the shop code joined by one comma. For
                    ' example, "A1" and "002" become "A1,002". The caption is lin_shop_nm. Mode
                    ' "2" builds its single value in the same shape, so whatever reads this
                    ' dropdown gets one format in either mode.
                    renkeiItems.Add(String.Format("{0},{1}", dspCopCd, dspShpCd), dspName)
                Next

                ' In this mode SetItems is reached even when the loop added nothing beyond the
                ' blank choice, so the dropdown is given a list whenever the loop finishes. In
                ' mode "2" the list can be left unset.
                Me.drpShitenRenkeiSentakuNm.SetItems(renkeiItems)

                '出荷項目無効
                txtSyukaKokyakuKeyCd.Enabled = False
                txtSyukaKokyakuKeyCdFix.Enabled = False
                txtSyukaRenkeiKbn.Enabled = False
                drpSyukaRenkeiKbn.Enabled = False
                txtLinShopCopCd.Enabled = False
                txtLinShopCopCdFix.Enabled = False
                txtSyukaIraisakiTenshoCd.Enabled = False
                txtSyukaIraisakiTenshoCdFix.Enabled = False
                txtSyukaKokyakuzip_1.Enabled = False
                txtSyukaKokyakuzip_2.Enabled = False
                txtSyukaKokyakuzipFix.Enabled = False
                txtSyukaKokyakuAdr1.Enabled = False
                txtSyukaKokyakuAdr1Fix.Enabled = False
                txtSyukaKokyakuAdr2.Enabled = False
                txtSyukaKokyakuAdr2Fix.Enabled = False
                txtSyukaKokyakuAdr3.Enabled = False
                txtSyukaKokyakuAdr3Fix.Enabled = False
                txtSyukaKokyaku1Nm.Enabled = False
                txtSyukaKokyaku1NmFix.Enabled = False
                txtSyukaKokyaku2Nm.Enabled = False
                txtSyukaKokyaku2NmFix.Enabled = False
                txtSyukaKeishoKbn.Enabled = False
                txtSyukaKokyakuTel_1.Enabled = False
                txtSyukaKokyakuTel_2.Enabled = False
                txtSyukaKokyakuTel_3.Enabled = False
                txtSyukaKokyakuTelFix.Enabled = False

            ' Mode "2" enables the branch dropdown, offers at most the one branch taken from the
            ' first linkage row, and turns the whole sender block back on.
            Case "2"
                'ドロップダウンのリスト作成
                drpShitenRenkeiSentakuNm.Enabled = True

                Dim dicMtrl As New T070MemberBchShpLnkageDic
                Dim dt As DataTable
                dt = dicMtrl.GetT070MemberBchShpLnkageDicData

                ' dicOfc is created whether or not the linkage table has rows. It is used only
                ' when a first row is present.
                Dim dicOfc As New T021Office
                Dim dt2 As DataTable
                ' In this mode only the first linkage row is used, however many rows come back. If
                ' the linkage table is Nothing or empty, or the office lookup returns Nothing or
                ' no rows, SetItems is never called. The dropdown was still enabled above, so it
                ' stays enabled with whatever list it already had.
                If Not dt Is Nothing AndAlso dt.Rows.Count > 0 Then

                    ' The company and shop codes from the first row feed both the office lookup
                    ' and the dropdown value. They must be read before either use.
                    Dim dspCopCd As String = dt.Rows(0).Item("lin_shop_cop_cd").ToString
                    Dim dspShpCd As String = dt.Rows(0).Item("lin_shop_cd").ToString

                    ' The office lookup uses the same two codes that later form the dropdown
                    ' value. For codes "A1" and "002" it is called as GetT021OfficeData("A1",
                    ' "002"), and only OBsNme from the first returned row is used.
                    dt2 = dicOfc.GetT021OfficeData(dspCopCd, dspShpCd)

                    ' If this check fails, the sender block below is still enabled, because that
                    ' step sits outside both Ifs. Only the dropdown list is affected by the
                    ' lookups.
                    If Not dt2 Is Nothing AndAlso dt2.Rows.Count > 0 Then

                        ' The list is built only after both lookups have returned rows. This mode
                        ' therefore never sets a list that holds the blank choice alone.
                        Dim renkeiItems As New Controls.DropDownItems

                        ' A blank choice with an empty-string value comes first, as in mode "1".
                        ' At most one real choice follows it.
                        renkeiItems.Add(String.Empty, String.Empty)

                        ' The caption here comes from the office record (OBsNme), not from
                        ' lin_shop_nm as in mode "1". The same company and shop can therefore show
                        ' a different name depending on the mode.
                        Dim dspName As String = dt2.Rows(0).Item("OBsNme").ToString
                        ' For codes "A1" and "002" and an OBsNme of "Main Office", this adds a
                        ' choice that shows "Main Office" and stores "A1,002". Mode "1" would
                        ' store the same value for that row.
                        renkeiItems.Add(String.Format("{0},{1}", dspCopCd, dspShpCd), dspName)

                        Me.drpShitenRenkeiSentakuNm.SetItems(renkeiItems)

                    End If
                End If

                '出荷項目有効
                txtSyukaKokyakuKeyCd.Enabled = True
                txtSyukaKokyakuKeyCdFix.Enabled = True
                txtSyukaRenkeiKbn.Enabled = True
                drpSyukaRenkeiKbn.Enabled = True
                txtLinShopCopCd.Enabled = True
                txtLinShopCopCdFix.Enabled = True
                txtSyukaIraisakiTenshoCd.Enabled = True
                txtSyukaIraisakiTenshoCdFix.Enabled = True
                txtSyukaKokyakuzip_1.Enabled = True
                txtSyukaKokyakuzip_2.Enabled = True
                txtSyukaKokyakuzipFix.Enabled = True
                txtSyukaKokyakuAdr1.Enabled = True
                txtSyukaKokyakuAdr1Fix.Enabled = True
                txtSyukaKokyakuAdr2.Enabled = True
                txtSyukaKokyakuAdr2Fix.Enabled = True
                txtSyukaKokyakuAdr3.Enabled = True
                txtSyukaKokyakuAdr3Fix.Enabled = True
                txtSyukaKokyaku1Nm.Enabled = True
                txtSyukaKokyaku1NmFix.Enabled = True
                txtSyukaKokyaku2Nm.Enabled = True
                txtSyukaKokyaku2NmFix.Enabled = True
                txtSyukaKeishoKbn.Enabled = True
                txtSyukaKokyakuTel_1.Enabled = True
                txtSyukaKokyakuTel_2.Enabled = True
                txtSyukaKokyakuTel_3.Enabled = True
                txtSyukaKokyakuTelFix.Enabled = True

        End Select

        ' Every fixed-value text box is capped at 100 characters. This runs in Load, after the
        ' designer has set the controls up, so these values replace any length set in the
        ' designer. Dropdowns used as fixed-value controls are not capped here.
        Me.txtOkyakusamaKanriNoFix.MaxLength = 100
        ' TxtOrderYMDFix and txtKukoDelvrydaynumobscodFix are registered as fixed-value boxes but
        ' do not appear in this block. Their length stays whatever the designer set, while every
        ' box listed here gets the same limit of 100.
        Me.txtTsuisekiNoFix.MaxLength = 100
        Me.txtDaihyoTsuisekiNoFix.MaxLength = 100
        ' The date fixed-value boxes get the same 100-character limit as the text fields. A fixed
        ' date is therefore not held to the width of the split date entry boxes.
        Me.txtHaisoyoteiddYmdFix.MaxLength = 100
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
        Me.txtGoiraiKokyakuKeyCdFix.MaxLength = 100
        Me.txtGoiraiKokyakuZipFix.MaxLength = 100
        Me.txtGoiraiKokyakuAdr1Fix.MaxLength = 100
        Me.txtGoiraiKokyakuAdr2Fix.MaxLength = 100
        Me.txtGoiraiKokyakuAdr3Fix.MaxLength = 100
        Me.txtGoiraiKokyaku1NmFix.MaxLength = 100
        Me.txtGoiraiKokyaku2NmFix.MaxLength = 100
        Me.txtGoiraiKokyakuTelFix.MaxLength = 100
        Me.txtGoiraiMail1AdrFix.MaxLength = 100
        Me.txtSyukaKokyakuKeyCdFix.MaxLength = 100
        Me.txtSyukaIraisakiTenshoCdFix.MaxLength = 100
        Me.txtSyukaKokyakuzipFix.MaxLength = 100
        Me.txtSyukaKokyakuAdr1Fix.MaxLength = 100
        Me.txtSyukaKokyakuAdr2Fix.MaxLength = 100
        Me.txtSyukaKokyakuAdr3Fix.MaxLength = 100
        Me.txtSyukaKokyaku1NmFix.MaxLength = 100
        Me.txtSyukaKokyaku2NmFix.MaxLength = 100
        Me.txtSyukaKokyakuTelFix.MaxLength = 100
        Me.txtJyuchuNoFix.MaxLength = 100
        Me.txtShohinJyuryoAmnFix.MaxLength = 100
        Me.txtSongaiyosyoAmnFix.MaxLength = 100
        Me.txtHaitatsushiteiYmdFix.MaxLength = 100
        Me.txtSetshohinCdFix.MaxLength = 100
        Me.txtSouKosuFix.MaxLength = 100
        Me.txtYusoKosuFix.MaxLength = 100
        Me.txtKiji1NmFix.MaxLength = 100
        Me.txtKiji2NmFix.MaxLength = 100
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
        Me.txtKokusyaNmFix.MaxLength = 100
        Me.txtRiyobinNmFix.MaxLength = 100
        Me.txtPlayYmdFix.MaxLength = 100
        Me.txtPlayHhFix.MaxLength = 100
        Me.txtClubHonsuFix.MaxLength = 100
        Me.txtFukurosyukaYmdFix.MaxLength = 100
        Me.txtSyukaYmdFix.MaxLength = 100
        Me.txtDaibikiShinadaiKingakuFix.MaxLength = 100
        Me.txtDaibikiShinashohizeiKingakuFix.MaxLength = 100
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
        Me.txtShohinBiko10Fix.MaxLength = 100
        ' These last three are set after the product remarks rather than next to their own fields.
        ' Each line only sets one property on one box, so their position in the block makes no
        ' difference.
        Me.txtTodokeKyokudomeShitenNmFix.MaxLength = 100
        Me.txtLinShopCopCdFix.MaxLength = 100
        Me.txtOkuriPrintYmdFix.MaxLength = 100

        ' コントロールマップ作成
        dataControlMap = New Generic.Dictionary(Of String, Generic.List(Of Controls.IControlEx))
        ' Each Add throws if its key is already present. A throw here would end Load before
        ' dataControlFixMap, dataControlLblMap and the exception keys are set up. A new column key
        ' therefore has to appear exactly once in each map it belongs to.
        dataControlMap.Add("okyakusama_kanri_no", New Generic.List(Of Controls.IControlEx) From {txtOkyakusamaKanriNo})
        dataControlMap.Add("tsuiseki_no", New Generic.List(Of Controls.IControlEx) From {txtTsuisekiNo})
        dataControlMap.Add("daihyo_tsuiseki_no", New Generic.List(Of Controls.IControlEx) From {txtDaihyoTsuisekiNo})
        ' Date columns map to three boxes (the base box, then _2, then _3). Phone numbers also map
        ' to three, and zip codes and the delivery key code to two. Each list is in that part
        ' order.
        dataControlMap.Add("haisoyoteidd_ymd", New Generic.List(Of Controls.IControlEx) From {txtHaisoyoteiddYmd, txtHaisoyoteiddYmd_2, txtHaisoyoteiddYmd_3})
        dataControlMap.Add("haisoyoteitime_kbn", New Generic.List(Of Controls.IControlEx) From {txtHaisoyoteitimeKbn})
        dataControlMap.Add("syukka_kigen_ymd", New Generic.List(Of Controls.IControlEx) From {txtSyukkaKigenYmd, txtSyukkaKigenYmd_2, txtSyukkaKigenYmd_3})
        dataControlMap.Add("tochaku_kigen_ymd", New Generic.List(Of Controls.IControlEx) From {txtTochakuKigenYmd, txtTochakuKigenYmd_2, txtTochakuKigenYmd_3})
        dataControlMap.Add("yubin_sbt", New Generic.List(Of Controls.IControlEx) From {txtYubinSbt})
        dataControlMap.Add("horei_sbt", New Generic.List(Of Controls.IControlEx) From {txtHoreiSbt})
        dataControlMap.Add("motochaku_sbt", New Generic.List(Of Controls.IControlEx) From {txtMotochakuSbt})
        dataControlMap.Add("kakitome_security_sbt", New Generic.List(Of Controls.IControlEx) From {txtKakitomeSecuritySbt})
        dataControlMap.Add("haitatsu_zon_shiteiyubin_sbt", New Generic.List(Of Controls.IControlEx) From {txtHaitatsuZonShiteiyubinSbt})
        ' print_no maps only to the typed box. The print-number dropdown, whose choices come from
        ' the print-label table, is reached through dataControlFixMap.
        dataControlMap.Add("print_no", New Generic.List(Of Controls.IControlEx) From {txtPrintNo})
        dataControlMap.Add("todoke_kokyaku_key_cd", New Generic.List(Of Controls.IControlEx) From {txtTodokeKokyakuKeyCd_1, txtTodokeKokyakuKeyCd_2})
        dataControlMap.Add("todoke_kokyaku_zip", New Generic.List(Of Controls.IControlEx) From {txtTodokeKokyakuZip_1, txtTodokeKokyakuZip_2})
        dataControlMap.Add("todoke_kokyaku_adr1", New Generic.List(Of Controls.IControlEx) From {txtTodokeKokyakuAdr1})
        dataControlMap.Add("todoke_kokyaku_adr2", New Generic.List(Of Controls.IControlEx) From {txtTodokeKokyakuAdr2})
        dataControlMap.Add("todoke_kokyaku_adr3", New Generic.List(Of Controls.IControlEx) From {txtTodokeKokyakuAdr3})
        dataControlMap.Add("todoke_kokyaku1_nm", New Generic.List(Of Controls.IControlEx) From {txtTodokeKokyaku1Nm})
        dataControlMap.Add("todoke_kokyaku2_nm", New Generic.List(Of Controls.IControlEx) From {txtTodokeKokyaku2Nm})
        dataControlMap.Add("todoke_keisho_kbn", New Generic.List(Of Controls.IControlEx) From {txtTodokeKeishoKbn})
        dataControlMap.Add("todoke_kokyaku_tel", New Generic.List(Of Controls.IControlEx) From {txtTodokeKokyakuTel_1, txtTodokeKokyakuTel_2, txtTodokeKokyakuTel_3})
        dataControlMap.Add("todoke_mail1_adr", New Generic.List(Of Controls.IControlEx) From {txtTodokeMail1Adr})
        dataControlMap.Add("todoke_kyokudome_kbn", New Generic.List(Of Controls.IControlEx) From {txtTodokeKyokudomeKbn})
        dataControlMap.Add("todoke_kyokudome_shiten_nm", New Generic.List(Of Controls.IControlEx) From {txtTodokeKyokudomeShitenNm})
        dataControlMap.Add("todoke_kyokudomemail_kbn", New Generic.List(Of Controls.IControlEx) From {txtTodokeKyokudomemailKbn})
        dataControlMap.Add("todoke_kyokudome_zip", New Generic.List(Of Controls.IControlEx) From {txtTodokeKyokudomeZip_1, txtTodokeKyokudomeZip_2})
        dataControlMap.Add("todoke_haitatsumail_kbn", New Generic.List(Of Controls.IControlEx) From {txtTodokeHaitatsumailKbn})
        dataControlMap.Add("todoke_saihaitatsumail_kbn", New Generic.List(Of Controls.IControlEx) From {txtTodokeSaihaitatsumailKbn})
        dataControlMap.Add("goirai_kokyaku_key_cd", New Generic.List(Of Controls.IControlEx) From {txtGoiraiKokyakuKeyCd})
        dataControlMap.Add("goirai_syuka_doitsu_kbn", New Generic.List(Of Controls.IControlEx) From {txtGoiraiSyukaDoitsuKbn})
        dataControlMap.Add("goirai_kokyaku_zip", New Generic.List(Of Controls.IControlEx) From {txtGoiraiKokyakuZip_1, txtGoiraiKokyakuZip_2})
        dataControlMap.Add("goirai_kokyaku_adr1", New Generic.List(Of Controls.IControlEx) From {txtGoiraiKokyakuAdr1})
        dataControlMap.Add("goirai_kokyaku_adr2", New Generic.List(Of Controls.IControlEx) From {txtGoiraiKokyakuAdr2})
        dataControlMap.Add("goirai_kokyaku_adr3", New Generic.List(Of Controls.IControlEx) From {txtGoiraiKokyakuAdr3})
        dataControlMap.Add("goirai_kokyaku1_nm", New Generic.List(Of Controls.IControlEx) From {txtGoiraiKokyaku1Nm})
        dataControlMap.Add("goirai_kokyaku2_nm", New Generic.List(Of Controls.IControlEx) From {txtGoiraiKokyaku2Nm})
        dataControlMap.Add("goirai_keisho_kbn", New Generic.List(Of Controls.IControlEx) From {txtGoiraiKeishoKbn})
        dataControlMap.Add("goirai_kokyaku_tel", New Generic.List(Of Controls.IControlEx) From {txtGoiraiKokyakuTel_1, txtGoiraiKokyakuTel_2, txtGoiraiKokyakuTel_3})
        dataControlMap.Add("goirai_mail1_adr", New Generic.List(Of Controls.IControlEx) From {txtGoiraiMail1Adr})
        dataControlMap.Add("goirai_niokurishiji_kbn", New Generic.List(Of Controls.IControlEx) From {txtGoiraiNiokurishijiKbn})
        dataControlMap.Add("goirai_todokemail_kbn", New Generic.List(Of Controls.IControlEx) From {txtGoiraiTodokemailKbn})
        ' The keys from syuka_kokyaku_key_cd to syuka_kokyaku_tel map to the sender block, which
        ' mode "1" disables. These lists hold the controls in every mode, so code that reads or
        ' writes through them meets disabled controls in that mode.
        dataControlMap.Add("syuka_kokyaku_key_cd", New Generic.List(Of Controls.IControlEx) From {txtSyukaKokyakuKeyCd})
        dataControlMap.Add("syuka_renkei_kbn", New Generic.List(Of Controls.IControlEx) From {txtSyukaRenkeiKbn})
        ' lin_shop_cop_cd is also the name of the column read from each linkage row in the Select
        ' Case above. Here it maps to the typed box txtLinShopCopCd.
        dataControlMap.Add("lin_shop_cop_cd", New Generic.List(Of Controls.IControlEx) From {txtLinShopCopCd})
        dataControlMap.Add("syuka_iraisaki_tensho_cd", New Generic.List(Of Controls.IControlEx) From {txtSyukaIraisakiTenshoCd})
        dataControlMap.Add("syuka_kokyaku_zip", New Generic.List(Of Controls.IControlEx) From {txtSyukaKokyakuzip_1, txtSyukaKokyakuzip_2})
        dataControlMap.Add("syuka_kokyaku_adr1", New Generic.List(Of Controls.IControlEx) From {txtSyukaKokyakuAdr1})
        dataControlMap.Add("syuka_kokyaku_adr2", New Generic.List(Of Controls.IControlEx) From {txtSyukaKokyakuAdr2})
        dataControlMap.Add("syuka_kokyaku_adr3", New Generic.List(Of Controls.IControlEx) From {txtSyukaKokyakuAdr3})
        dataControlMap.Add("syuka_kokyaku1_nm", New Generic.List(Of Controls.IControlEx) From {txtSyukaKokyaku1Nm})
        dataControlMap.Add("syuka_kokyaku2_nm", New Generic.List(Of Controls.IControlEx) From {txtSyukaKokyaku2Nm})
        dataControlMap.Add("syuka_keisho_kbn", New Generic.List(Of Controls.IControlEx) From {txtSyukaKeishoKbn})
        dataControlMap.Add("syuka_kokyaku_tel", New Generic.List(Of Controls.IControlEx) From {txtSyukaKokyakuTel_1, txtSyukaKokyakuTel_2, txtSyukaKokyakuTel_3})
        dataControlMap.Add("jyuchu_no", New Generic.List(Of Controls.IControlEx) From {txtJyuchuNo})
        ' The keys are data column names, not control names. field_yobi07 is backed by the
        ' order-date boxes here, and field_yobi03 below by the teikeigai/kikakugai flag box.
        ' Renaming a control does not change its key.
        dataControlMap.Add("field_yobi07", New Generic.List(Of Controls.IControlEx) From {TxtOrderYMD, TxtOrderYMD_2, TxtOrderYMD_3})
        dataControlMap.Add("waremono_kbn", New Generic.List(Of Controls.IControlEx) From {txtWaremonoKbn})
        dataControlMap.Add("namamono_kbn", New Generic.List(Of Controls.IControlEx) From {txtNamamonoKbn})
        dataControlMap.Add("binrui_kbn", New Generic.List(Of Controls.IControlEx) From {txtBinruiKbn})
        dataControlMap.Add("sakasama_ng_kbn", New Generic.List(Of Controls.IControlEx) From {txtSakasamaNgKbn})
        dataControlMap.Add("shitadumi_ng_kbn", New Generic.List(Of Controls.IControlEx) From {txtShitadumiNgKbn})
        ' size_kbn reads its typed code from txtSizeKbn. Its fixed-value dropdown, drpSizeKbn, is
        ' the one whose list was widened with the extra syscode1 group.
        dataControlMap.Add("size_kbn", New Generic.List(Of Controls.IControlEx) From {txtSizeKbn})
        dataControlMap.Add("shohin_jyuryo_amn", New Generic.List(Of Controls.IControlEx) From {txtShohinJyuryoAmn})
        dataControlMap.Add("field_yobi03", New Generic.List(Of Controls.IControlEx) From {txtTeikeigaiKikakugaiFlg})
        dataControlMap.Add("field_yobi05", New Generic.List(Of Controls.IControlEx) From {txtField_yobi05})
        dataControlMap.Add("songaiyosyo_amn", New Generic.List(Of Controls.IControlEx) From {txtSongaiyosyoAmn})
        dataControlMap.Add("haitatsushitei_sbt", New Generic.List(Of Controls.IControlEx) From {txtHaitatsushiteiSbt})
        dataControlMap.Add("haitatsushitei_ymd", New Generic.List(Of Controls.IControlEx) From {txtHaitatsushiteiYmd, txtHaitatsushiteiYmd_2, txtHaitatsushiteiYmd_3})
        dataControlMap.Add("haitatsushitei_zon_kbn", New Generic.List(Of Controls.IControlEx) From {txtHaitatsushiteiZonKbn})
        dataControlMap.Add("sashidashi_kbn", New Generic.List(Of Controls.IControlEx) From {txtSashidashiKbn})
        dataControlMap.Add("yupack_fukusuwari_kbn", New Generic.List(Of Controls.IControlEx) From {txtYupackFukusuwariKbn})
        dataControlMap.Add("yupack_doitsuwari_kbn", New Generic.List(Of Controls.IControlEx) From {txtYupackDoitsuwariKbn})
        dataControlMap.Add("setshohin_cd", New Generic.List(Of Controls.IControlEx) From {txtSetshohinCd})
        dataControlMap.Add("setshohin_kbn", New Generic.List(Of Controls.IControlEx) From {txtSetshohinKbn})
        dataControlMap.Add("sou_kosu", New Generic.List(Of Controls.IControlEx) From {txtSouKosu})
        dataControlMap.Add("yuso_kosu", New Generic.List(Of Controls.IControlEx) From {txtYusoKosu})
        dataControlMap.Add("kiji1_nm", New Generic.List(Of Controls.IControlEx) From {txtKiji1Nm})
        dataControlMap.Add("kiji2_nm", New Generic.List(Of Controls.IControlEx) From {txtKiji2Nm})
        dataControlMap.Add("free_biko01", New Generic.List(Of Controls.IControlEx) From {txtFreeBiko01})
        dataControlMap.Add("free_biko02", New Generic.List(Of Controls.IControlEx) From {txtFreeBiko02})
        dataControlMap.Add("free_biko03", New Generic.List(Of Controls.IControlEx) From {txtFreeBiko03})
        dataControlMap.Add("free_biko04", New Generic.List(Of Controls.IControlEx) From {txtFreeBiko04})
        dataControlMap.Add("free_biko05", New Generic.List(Of Controls.IControlEx) From {txtFreeBiko05})
        dataControlMap.Add("free_biko06", New Generic.List(Of Controls.IControlEx) From {txtFreeBiko06})
        dataControlMap.Add("free_biko07", New Generic.List(Of Controls.IControlEx) From {txtFreeBiko07})
        dataControlMap.Add("free_biko08", New Generic.List(Of Controls.IControlEx) From {txtFreeBiko08})
        dataControlMap.Add("free_biko09", New Generic.List(Of Controls.IControlEx) From {txtFreeBiko09})
        dataControlMap.Add("free_biko10", New Generic.List(Of Controls.IControlEx) From {txtFreeBiko10})
        dataControlMap.Add("kukoriyo_kbn", New Generic.List(Of Controls.IControlEx) From {txtKukoriyoKbn})
        dataControlMap.Add("kuko_delvrydaynumobscod", New Generic.List(Of Controls.IControlEx) From {txtKukoDelvrydaynumobscod})
        dataControlMap.Add("kokusya_nm", New Generic.List(Of Controls.IControlEx) From {txtKokusyaNm})
        dataControlMap.Add("riyobin_nm", New Generic.List(Of Controls.IControlEx) From {txtRiyobinNm})
        dataControlMap.Add("leisure_kbn", New Generic.List(Of Controls.IControlEx) From {txtLeisureKbn})
        dataControlMap.Add("play_ymd", New Generic.List(Of Controls.IControlEx) From {txtPlayYmd, txtPlayYmd_2, txtPlayYmd_3})
        dataControlMap.Add("play_hh", New Generic.List(Of Controls.IControlEx) From {txtPlayHh})
        dataControlMap.Add("club_honsu", New Generic.List(Of Controls.IControlEx) From {txtClubHonsu})
        dataControlMap.Add("fukurosyuka_ymd", New Generic.List(Of Controls.IControlEx) From {txtFukurosyukaYmd, txtFukurosyukaYmd_2, txtFukurosyukaYmd_3})
        dataControlMap.Add("syuka_kibou_kbn", New Generic.List(Of Controls.IControlEx) From {txtSyukaKibouKbn})
        dataControlMap.Add("syuka_ymd", New Generic.List(Of Controls.IControlEx) From {txtSyukaYmd, txtSyukaYmd_2, txtSyukaYmd_3})
        dataControlMap.Add("syuka_zon_kbn", New Generic.List(Of Controls.IControlEx) From {txtSyukaZonKbn})
        dataControlMap.Add("daibiki_shinadai_kingaku", New Generic.List(Of Controls.IControlEx) From {txtDaibikiShinadaiKingaku})
        dataControlMap.Add("daibiki_shinashohizei_kingaku", New Generic.List(Of Controls.IControlEx) From {txtDaibikiShinashohizeiKingaku})
        dataControlMap.Add("okuriprint_ymd", New Generic.List(Of Controls.IControlEx) From {txtOkuriPrintYmd, txtOkuriPrintYmd_2, txtOkuriPrintYmd_3})
        dataControlMap.Add("shohin_cd", New Generic.List(Of Controls.IControlEx) From {txtShohinCd})
        dataControlMap.Add("shohin_nm", New Generic.List(Of Controls.IControlEx) From {txtShohinNm})
        dataControlMap.Add("shohin_suryo", New Generic.List(Of Controls.IControlEx) From {txtShohinSuryo})
        dataControlMap.Add("shohin_jyuryo", New Generic.List(Of Controls.IControlEx) From {txtShohinJyuryo})
        dataControlMap.Add("shohin_tanka", New Generic.List(Of Controls.IControlEx) From {txtShohinTanka})
        ' The key tax_rate_kbn is lowercase with underscores, while the controls are
        ' TxtTaxRateKbn, DrpTaxRateKbn and LblTaxRateKbn. Lookups go by this key text, not by any
        ' control name.
        dataControlMap.Add("tax_rate_kbn", New Generic.List(Of Controls.IControlEx) From {TxtTaxRateKbn})
        dataControlMap.Add("shohin_kingaku", New Generic.List(Of Controls.IControlEx) From {txtShohinKingaku})
        dataControlMap.Add("shohin_biko01", New Generic.List(Of Controls.IControlEx) From {txtShohinBiko01})
        dataControlMap.Add("shohin_biko02", New Generic.List(Of Controls.IControlEx) From {txtShohinBiko02})
        dataControlMap.Add("shohin_biko03", New Generic.List(Of Controls.IControlEx) From {txtShohinBiko03})
        dataControlMap.Add("shohin_biko04", New Generic.List(Of Controls.IControlEx) From {txtShohinBiko04})
        dataControlMap.Add("shohin_biko05", New Generic.List(Of Controls.IControlEx) From {txtShohinBiko05})
        dataControlMap.Add("shohin_biko06", New Generic.List(Of Controls.IControlEx) From {txtShohinBiko06})
        dataControlMap.Add("shohin_biko07", New Generic.List(Of Controls.IControlEx) From {txtShohinBiko07})
        dataControlMap.Add("shohin_biko08", New Generic.List(Of Controls.IControlEx) From {txtShohinBiko08})
        dataControlMap.Add("shohin_biko09", New Generic.List(Of Controls.IControlEx) From {txtShohinBiko09})
        dataControlMap.Add("shohin_biko10", New Generic.List(Of Controls.IControlEx) From {txtShohinBiko10})
        ' This key and "shiten_renkei_data" below get an empty list. They have no typed entry
        ' boxes, and their value comes only from the dropdown registered for them in
        ' dataControlFixMap. Code that loops over a list from this map sees zero controls for
        ' these keys, not Nothing.
        dataControlMap.Add("syuka_saki_toroku_name", New Generic.List(Of Controls.IControlEx))
        dataControlMap.Add("shiten_renkei_data", New Generic.List(Of Controls.IControlEx))
        ' Maps each column to the single control that holds its fixed value. For code columns the
        ' fixed-value control is the dropdown, while the text box in dataControlMap holds the
        ' typed code. Every other column uses its ...Fix text box. Dictionary.Add throws on a
        ' duplicate key, so each key may appear only once in this map.
        dataControlFixMap = New Generic.Dictionary(Of String, Controls.IControlEx)
        ' Except for "saki_toroku_nm", every key added to this map is also a key in
        ' dataControlMap. That includes the two dropdown-only keys that have empty lists there.
        dataControlFixMap.Add("okyakusama_kanri_no", txtOkyakusamaKanriNoFix)
        dataControlFixMap.Add("tsuiseki_no", txtTsuisekiNoFix)
        dataControlFixMap.Add("daihyo_tsuiseki_no", txtDaihyoTsuisekiNoFix)
        dataControlFixMap.Add("haisoyoteidd_ymd", txtHaisoyoteiddYmdFix)
        ' The typed code for haisoyoteitime_kbn is in txtHaisoyoteitimeKbn, while its fixed value
        ' is in drpHaisoyoteitimeKbn. A fixed code is therefore picked from the dropdown's list,
        ' not typed.
        dataControlFixMap.Add("haisoyoteitime_kbn", drpHaisoyoteitimeKbn)
        dataControlFixMap.Add("syukka_kigen_ymd", txtSyukkaKigenYmdFix)
        dataControlFixMap.Add("tochaku_kigen_ymd", txtTochakuKigenYmdFix)
        dataControlFixMap.Add("yubin_sbt", drpYubinSbt)
        dataControlFixMap.Add("horei_sbt", drpHoreiSbt)
        dataControlFixMap.Add("motochaku_sbt", drpMotochakuSbt)
        dataControlFixMap.Add("kakitome_security_sbt", drpKakitomeSecuritySbt)
        ' drpHaitatsuZonShiteiyubinSbt got its list in the second SetItems group, which ran before
        ' this map was built.
        dataControlFixMap.Add("haitatsu_zon_shiteiyubin_sbt", drpHaitatsuZonShiteiyubinSbt)
        ' The fixed value for print_no comes from drpPrintNo, whose blank choice carries Nothing
        ' rather than an empty string.
        dataControlFixMap.Add("print_no", drpPrintNo)
        dataControlFixMap.Add("todoke_kokyaku_key_cd", txtTodokeKokyakuKeyCdFix)
        dataControlFixMap.Add("todoke_kokyaku_zip", txtTodokeKokyakuZipFix)
        dataControlFixMap.Add("todoke_kokyaku_adr1", txtTodokeKokyakuAdr1Fix)
        dataControlFixMap.Add("todoke_kokyaku_adr2", txtTodokeKokyakuAdr2Fix)
        dataControlFixMap.Add("todoke_kokyaku_adr3", txtTodokeKokyakuAdr3Fix)
        dataControlFixMap.Add("todoke_kokyaku1_nm", txtTodokeKokyaku1NmFix)
        dataControlFixMap.Add("todoke_kokyaku2_nm", txtTodokeKokyaku2NmFix)
        dataControlFixMap.Add("todoke_keisho_kbn", drpTodokeKeishoKbn)
        dataControlFixMap.Add("todoke_kokyaku_tel", txtTodokeKokyakuTelFix)
        dataControlFixMap.Add("todoke_mail1_adr", txtTodokeMail1AdrFix)
        dataControlFixMap.Add("todoke_kyokudome_kbn", drpTodokeKyokudomeKbn)
        dataControlFixMap.Add("todoke_kyokudome_shiten_nm", txtTodokeKyokudomeShitenNmFix)
        dataControlFixMap.Add("todoke_kyokudomemail_kbn", drpTodokeKyokudomemailKbn)
        dataControlFixMap.Add("todoke_kyokudome_zip", txtTodokeKyokudomeZipFix)
        dataControlFixMap.Add("todoke_haitatsumail_kbn", drpTodokeHaitatsumailKbn)
        dataControlFixMap.Add("todoke_saihaitatsumail_kbn", drpTodokeSaihaitatsumailKbn)
        dataControlFixMap.Add("goirai_kokyaku_key_cd", txtGoiraiKokyakuKeyCdFix)
        dataControlFixMap.Add("goirai_syuka_doitsu_kbn", drpGoiraiSyukaDoitsuKbn)
        dataControlFixMap.Add("goirai_kokyaku_zip", txtGoiraiKokyakuZipFix)
        dataControlFixMap.Add("goirai_kokyaku_adr1", txtGoiraiKokyakuAdr1Fix)
        dataControlFixMap.Add("goirai_kokyaku_adr2", txtGoiraiKokyakuAdr2Fix)
        dataControlFixMap.Add("goirai_kokyaku_adr3", txtGoiraiKokyakuAdr3Fix)
        dataControlFixMap.Add("goirai_kokyaku1_nm", txtGoiraiKokyaku1NmFix)
        dataControlFixMap.Add("goirai_kokyaku2_nm", txtGoiraiKokyaku2NmFix)
        dataControlFixMap.Add("goirai_keisho_kbn", drpGoiraiKeishoKbn)
        dataControlFixMap.Add("goirai_kokyaku_tel", txtGoiraiKokyakuTelFix)
        dataControlFixMap.Add("goirai_mail1_adr", txtGoiraiMail1AdrFix)
        dataControlFixMap.Add("goirai_niokurishiji_kbn", drpGoiraiNiokurishijiKbn)
        dataControlFixMap.Add("goirai_todokemail_kbn", drpGoiraiTodokemailKbn)
        dataControlFixMap.Add("syuka_kokyaku_key_cd", txtSyukaKokyakuKeyCdFix)
        ' drpSyukaRenkeiKbn and txtLinShopCopCdFix on the next line are disabled in mode "1" along
        ' with the rest of the sender block. This map holds them in every mode.
        dataControlFixMap.Add("syuka_renkei_kbn", drpSyukaRenkeiKbn)
        dataControlFixMap.Add("lin_shop_cop_cd", txtLinShopCopCdFix)
        dataControlFixMap.Add("syuka_iraisaki_tensho_cd", txtSyukaIraisakiTenshoCdFix)
        dataControlFixMap.Add("syuka_kokyaku_zip", txtSyukaKokyakuzipFix)
        dataControlFixMap.Add("syuka_kokyaku_adr1", txtSyukaKokyakuAdr1Fix)
        dataControlFixMap.Add("syuka_kokyaku_adr2", txtSyukaKokyakuAdr2Fix)
        dataControlFixMap.Add("syuka_kokyaku_adr3", txtSyukaKokyakuAdr3Fix)
        dataControlFixMap.Add("syuka_kokyaku1_nm", txtSyukaKokyaku1NmFix)
        dataControlFixMap.Add("syuka_kokyaku2_nm", txtSyukaKokyaku2NmFix)
        dataControlFixMap.Add("syuka_keisho_kbn", drpSyukaKeishoKbn)
        dataControlFixMap.Add("syuka_kokyaku_tel", txtSyukaKokyakuTelFix)
        dataControlFixMap.Add("jyuchu_no", txtJyuchuNoFix)
        ' field_yobi07 keeps its fixed value in TxtOrderYMDFix, one of the two fixed-value boxes
        ' left out of the 100-character limit.
        dataControlFixMap.Add("field_yobi07", TxtOrderYMDFix)
        dataControlFixMap.Add("waremono_kbn", drpWaremonoKbn)
        dataControlFixMap.Add("namamono_kbn", drpNamamonoKbn)
        dataControlFixMap.Add("binrui_kbn", drpBinruiKbn)
        dataControlFixMap.Add("sakasama_ng_kbn", drpSakasamaNgKbn)
        dataControlFixMap.Add("shitadumi_ng_kbn", drpShitadumiNgKbn)
        dataControlFixMap.Add("size_kbn", drpSizeKbn)
        dataControlFixMap.Add("shohin_jyuryo_amn", txtShohinJyuryoAmnFix)
        ' field_yobi03 takes its fixed value from drpTeikeigaiKikakugaiFlg, the dropdown
        ' registered right after the box that backs this key in dataControlMap.
        dataControlFixMap.Add("field_yobi03", drpTeikeigaiKikakugaiFlg)
        dataControlFixMap.Add("field_yobi05", drpField_yobi05)
        dataControlFixMap.Add("songaiyosyo_amn", txtSongaiyosyoAmnFix)
        dataControlFixMap.Add("haitatsushitei_sbt", drpHaitatsushiteiSbt)
        dataControlFixMap.Add("haitatsushitei_ymd", txtHaitatsushiteiYmdFix)
        dataControlFixMap.Add("haitatsushitei_zon_kbn", drpHaitatsushiteiZonKbn)
        dataControlFixMap.Add("sashidashi_kbn", drpSashidashiKbn)
        dataControlFixMap.Add("yupack_fukusuwari_kbn", drpYupackFukusuwariKbn)
        dataControlFixMap.Add("yupack_doitsuwari_kbn", drpYupackDoitsuwariKbn)
        dataControlFixMap.Add("setshohin_cd", txtSetshohinCdFix)
        dataControlFixMap.Add("setshohin_kbn", drpSetshohinKbn)
        dataControlFixMap.Add("sou_kosu", txtSouKosuFix)
        dataControlFixMap.Add("yuso_kosu", txtYusoKosuFix)
        dataControlFixMap.Add("kiji1_nm", txtKiji1NmFix)
        dataControlFixMap.Add("kiji2_nm", txtKiji2NmFix)
        dataControlFixMap.Add("free_biko01", txtFreeBiko01Fix)
        dataControlFixMap.Add("free_biko02", txtFreeBiko02Fix)
        dataControlFixMap.Add("free_biko03", txtFreeBiko03Fix)
        dataControlFixMap.Add("free_biko04", txtFreeBiko04Fix)
        dataControlFixMap.Add("free_biko05", txtFreeBiko05Fix)
        dataControlFixMap.Add("free_biko06", txtFreeBiko06Fix)
        dataControlFixMap.Add("free_biko07", txtFreeBiko07Fix)
        dataControlFixMap.Add("free_biko08", txtFreeBiko08Fix)
        dataControlFixMap.Add("free_biko09", txtFreeBiko09Fix)
        dataControlFixMap.Add("free_biko10", txtFreeBiko10Fix)
        dataControlFixMap.Add("kukoriyo_kbn", drpKukoriyoKbn)
        ' txtKukoDelvrydaynumobscodFix is the other fixed-value box left out of the 100-character
        ' limit.
        dataControlFixMap.Add("kuko_delvrydaynumobscod", txtKukoDelvrydaynumobscodFix)
        dataControlFixMap.Add("kokusya_nm", txtKokusyaNmFix)
        dataControlFixMap.Add("riyobin_nm", txtRiyobinNmFix)
        dataControlFixMap.Add("leisure_kbn", drpLeisureKbn)
        dataControlFixMap.Add("play_ymd", txtPlayYmdFix)
        dataControlFixMap.Add("play_hh", txtPlayHhFix)
        dataControlFixMap.Add("club_honsu", txtClubHonsuFix)
        dataControlFixMap.Add("fukurosyuka_ymd", txtFukurosyukaYmdFix)
        ' This key and "syuka_saki_toroku_name" both point at drpSakiTorokuNm, so one dropdown
        ' answers for two keys. "saki_toroku_nm" has no entry in dataControlMap or
        ' dataControlLblMap, so code that walks the keys of those two maps never reaches it. It is
        ' reached only through this map.
        dataControlFixMap.Add("saki_toroku_nm", drpSakiTorokuNm)
        dataControlFixMap.Add("syuka_kibou_kbn", drpSyukaKibouKbn)
        dataControlFixMap.Add("syuka_ymd", txtSyukaYmdFix)
        dataControlFixMap.Add("syuka_zon_kbn", drpSyukaZonKbn)
        dataControlFixMap.Add("daibiki_shinadai_kingaku", txtDaibikiShinadaiKingakuFix)
        dataControlFixMap.Add("daibiki_shinashohizei_kingaku", txtDaibikiShinashohizeiKingakuFix)
        dataControlFixMap.Add("okuriprint_ymd", txtOkuriPrintYmdFix)
        dataControlFixMap.Add("shohin_cd", txtShohinCdFix)
        dataControlFixMap.Add("shohin_nm", txtShohinNmFix)
        dataControlFixMap.Add("shohin_suryo", txtShohinSuryoFix)
        dataControlFixMap.Add("shohin_jyuryo", txtShohinJyuryoFix)
        dataControlFixMap.Add("shohin_tanka", txtShohinTankaFix)
        ' The fixed value for tax_rate_kbn comes from DrpTaxRateKbn, which the sorted loader
        ' filled with no extra condition.
        dataControlFixMap.Add("tax_rate_kbn", DrpTaxRateKbn)
        dataControlFixMap.Add("shohin_kingaku", txtShohinKingakuFix)
        dataControlFixMap.Add("shohin_biko01", txtShohinBiko01Fix)
        dataControlFixMap.Add("shohin_biko02", txtShohinBiko02Fix)
        dataControlFixMap.Add("shohin_biko03", txtShohinBiko03Fix)
        dataControlFixMap.Add("shohin_biko04", txtShohinBiko04Fix)
        dataControlFixMap.Add("shohin_biko05", txtShohinBiko05Fix)
        dataControlFixMap.Add("shohin_biko06", txtShohinBiko06Fix)
        dataControlFixMap.Add("shohin_biko07", txtShohinBiko07Fix)
        dataControlFixMap.Add("shohin_biko08", txtShohinBiko08Fix)
        dataControlFixMap.Add("shohin_biko09", txtShohinBiko09Fix)
        dataControlFixMap.Add("shohin_biko10", txtShohinBiko10Fix)
        ' The fixed-value control for this key is drpSakiTorokuNm. It is filled only when the
        ' member list query returns a table.
        dataControlFixMap.Add("syuka_saki_toroku_name", drpSakiTorokuNm)
        ' In mode "0" this dropdown is disabled by the Select Case above. In mode "2" it holds at
        ' most one real choice.
        dataControlFixMap.Add("shiten_renkei_data", drpShitenRenkeiSentakuNm)
        ' Holds the caption label for every key in dataControlMap, including the two dropdown-only
        ' keys. The key strings must match those in the other two maps exactly.
        dataControlLblMap = New Generic.Dictionary(Of String, Controls.IControlEx)
        ' Caption labels were never added to m_Controls, but they go into this map as
        ' Controls.IControlEx, the same type as the entry and fixed-value controls in the other
        ' two maps.
        dataControlLblMap.Add("okyakusama_kanri_no", lblOkyakusamaKanriNo)
        dataControlLblMap.Add("tsuiseki_no", lblTsuisekiNo)
        dataControlLblMap.Add("daihyo_tsuiseki_no", lblDaihyoTsuisekiNo)
        dataControlLblMap.Add("haisoyoteidd_ymd", lblHaisoyoteiddYmd)
        dataControlLblMap.Add("haisoyoteitime_kbn", lblHaisoyoteitimeKbn)
        dataControlLblMap.Add("syukka_kigen_ymd", lblSyukkaKigenYmd)
        dataControlLblMap.Add("tochaku_kigen_ymd", lblTochakuKigenYmd)
        dataControlLblMap.Add("yubin_sbt", lblYubinSbt)
        dataControlLblMap.Add("horei_sbt", lblHoreiSbt)
        dataControlLblMap.Add("motochaku_sbt", lblMotochakuSbt)
        dataControlLblMap.Add("kakitome_security_sbt", lblKakitomeSecuritySbt)
        dataControlLblMap.Add("haitatsu_zon_shiteiyubin_sbt", lblHaitatsuZonShiteiyubinSbt)
        dataControlLblMap.Add("print_no", lblPrintNo)
        dataControlLblMap.Add("todoke_kokyaku_key_cd", lblTodokeKokyakuKeyCd)
        dataControlLblMap.Add("todoke_kokyaku_zip", lblTodokeKokyakuZip)
        dataControlLblMap.Add("todoke_kokyaku_adr1", lblTodokeKokyakuAdr1)
        dataControlLblMap.Add("todoke_kokyaku_adr2", lblTodokeKokyakuAdr2)
        dataControlLblMap.Add("todoke_kokyaku_adr3", lblTodokeKokyakuAdr3)
        dataControlLblMap.Add("todoke_kokyaku1_nm", lblTodokeKokyaku1Nm)
        dataControlLblMap.Add("todoke_kokyaku2_nm", lblTodokeKokyaku2Nm)
        dataControlLblMap.Add("todoke_keisho_kbn", lblTodokeKeishoKbn)
        dataControlLblMap.Add("todoke_kokyaku_tel", lblTodokeKokyakuTel)
        dataControlLblMap.Add("todoke_mail1_adr", lblTodokeMail1Adr)
        dataControlLblMap.Add("todoke_kyokudome_kbn", lblTodokeKyokudomeKbn)
        dataControlLblMap.Add("todoke_kyokudome_shiten_nm", lblTodokeKyokudomeShitenNm)
        dataControlLblMap.Add("todoke_kyokudomemail_kbn", lblTodokeKyokudomemailKbn)
        dataControlLblMap.Add("todoke_kyokudome_zip", lblTodokeKyokudomeZip)
        dataControlLblMap.Add("todoke_haitatsumail_kbn", lblTodokeHaitatsumailKbn)
        dataControlLblMap.Add("todoke_saihaitatsumail_kbn", lblTodokeSaihaitatsumailKbn)
        dataControlLblMap.Add("goirai_kokyaku_key_cd", lblGoiraiKokyakuKeyCd)
        dataControlLblMap.Add("goirai_syuka_doitsu_kbn", lblGoiraiSyukaDoitsuKbn)
        dataControlLblMap.Add("goirai_kokyaku_zip", lblGoiraiKokyakuZip)
        dataControlLblMap.Add("goirai_kokyaku_adr1", lblGoiraiKokyakuAdr1)
        dataControlLblMap.Add("goirai_kokyaku_adr2", lblGoiraiKokyakuAdr2)
        dataControlLblMap.Add("goirai_kokyaku_adr3", lblGoiraiKokyakuAdr3)
        dataControlLblMap.Add("goirai_kokyaku1_nm", lblGoiraiKokyaku1Nm)
        dataControlLblMap.Add("goirai_kokyaku2_nm", lblGoiraiKokyaku2Nm)
        dataControlLblMap.Add("goirai_keisho_kbn", lblGoiraiKeishoKbn)
        dataControlLblMap.Add("goirai_kokyaku_tel", lblGoiraiKokyakuTel)
        dataControlLblMap.Add("goirai_mail1_adr", lblGoiraiMail1Adr)
        dataControlLblMap.Add("goirai_niokurishiji_kbn", lblGoiraiNiokurishijiKbn)
        dataControlLblMap.Add("goirai_todokemail_kbn", lblGoiraiTodokemailKbn)
        dataControlLblMap.Add("syuka_kokyaku_key_cd", lblSyukaKokyakuKeyCd)
        dataControlLblMap.Add("syuka_renkei_kbn", lblSyukaRenkeiKbn)
        dataControlLblMap.Add("lin_shop_cop_cd", lblLinShopCopCd)
        dataControlLblMap.Add("syuka_iraisaki_tensho_cd", lblSyukaIraisakiTenshoCd)
        dataControlLblMap.Add("syuka_kokyaku_zip", lblSyukaKokyakuzip)
        dataControlLblMap.Add("syuka_kokyaku_adr1", lblSyukaKokyakuAdr1)
        dataControlLblMap.Add("syuka_kokyaku_adr2", lblSyukaKokyakuAdr2)
        dataControlLblMap.Add("syuka_kokyaku_adr3", lblSyukaKokyakuAdr3)
        dataControlLblMap.Add("syuka_kokyaku1_nm", lblSyukaKokyaku1Nm)
        dataControlLblMap.Add("syuka_kokyaku2_nm", lblSyukaKokyaku2Nm)
        dataControlLblMap.Add("syuka_keisho_kbn", lblSyukaKeishoKbn)
        dataControlLblMap.Add("syuka_kokyaku_tel", lblSyukaKokyakuTel)
        dataControlLblMap.Add("jyuchu_no", lblJyuchuNo)
        ' The order-date caption is LblOrderYMD. It is capitalised like its boxes and sits under
        ' the same field_yobi07 key as in the other two maps.
        dataControlLblMap.Add("field_yobi07", LblOrderYMD)
        dataControlLblMap.Add("waremono_kbn", lblWaremonoKbn)
        dataControlLblMap.Add("namamono_kbn", lblNamamonoKbn)
        dataControlLblMap.Add("binrui_kbn", lblBinruiKbn)
        dataControlLblMap.Add("sakasama_ng_kbn", lblSakasamaNgKbn)
        dataControlLblMap.Add("shitadumi_ng_kbn", lblShitadumiNgKbn)
        dataControlLblMap.Add("size_kbn", lblSizeKbn)
        dataControlLblMap.Add("shohin_jyuryo_amn", lblShohinJyuryoAmn)
        dataControlLblMap.Add("field_yobi03", lblTeikeigaiKikakugaiFlg)
        dataControlLblMap.Add("field_yobi05", lblField_yobi05)
        dataControlLblMap.Add("songaiyosyo_amn", lblSongaiyosyoAmn)
        dataControlLblMap.Add("haitatsushitei_sbt", lblHaitatsushiteiSbt)
        dataControlLblMap.Add("haitatsushitei_ymd", lblHaitatsushiteiYmd)
        dataControlLblMap.Add("haitatsushitei_zon_kbn", lblHaitatsushiteiZonKbn)
        dataControlLblMap.Add("sashidashi_kbn", lblSashidashiKbn)
        dataControlLblMap.Add("yupack_fukusuwari_kbn", lblYupackFukusuwariKbn)
        dataControlLblMap.Add("yupack_doitsuwari_kbn", lblYupackDoitsuwariKbn)
        dataControlLblMap.Add("setshohin_cd", lblSetshohinCd)
        dataControlLblMap.Add("setshohin_kbn", lblSetshohinKbn)
        dataControlLblMap.Add("sou_kosu", lblSouKosu)
        dataControlLblMap.Add("yuso_kosu", lblYusoKosu)
        dataControlLblMap.Add("kiji1_nm", lblKiji1Nm)
        dataControlLblMap.Add("kiji2_nm", lblKiji2Nm)
        dataControlLblMap.Add("free_biko01", lblFreeBiko01)
        dataControlLblMap.Add("free_biko02", lblFreeBiko02)
        dataControlLblMap.Add("free_biko03", lblFreeBiko03)
        dataControlLblMap.Add("free_biko04", lblFreeBiko04)
        dataControlLblMap.Add("free_biko05", lblFreeBiko05)
        dataControlLblMap.Add("free_biko06", lblFreeBiko06)
        dataControlLblMap.Add("free_biko07", lblFreeBiko07)
        dataControlLblMap.Add("free_biko08", lblFreeBiko08)
        dataControlLblMap.Add("free_biko09", lblFreeBiko09)
        dataControlLblMap.Add("free_biko10", lblFreeBiko10)
        dataControlLblMap.Add("kukoriyo_kbn", lblKukoriyoKbn)
        dataControlLblMap.Add("kuko_delvrydaynumobscod", lblKukoDelvrydaynumobscod)
        dataControlLblMap.Add("kokusya_nm", lblKokusyaNm)
        dataControlLblMap.Add("riyobin_nm", lblRiyobinNm)
        dataControlLblMap.Add("leisure_kbn", lblLeisureKbn)
        dataControlLblMap.Add("play_ymd", lblPlayYmd)
        dataControlLblMap.Add("play_hh", lblPlayHh)
        dataControlLblMap.Add("club_honsu", lblClubHonsu)
        dataControlLblMap.Add("fukurosyuka_ymd", lblFukurosyukaYmd)
        dataControlLblMap.Add("syuka_kibou_kbn", lblSyukaKibouKbn)
        dataControlLblMap.Add("syuka_ymd", lblSyukaYmd)
        dataControlLblMap.Add("syuka_zon_kbn", lblSyukaZonKbn)
        dataControlLblMap.Add("daibiki_shinadai_kingaku", lblDaibikiShinadaiKingaku)
        dataControlLblMap.Add("daibiki_shinashohizei_kingaku", lblDaibikiShinashohizeiKingaku)
        dataControlLblMap.Add("okuriprint_ymd", lblOkuriPrintYmd)
        dataControlLblMap.Add("shohin_cd", lblShohinCd)
        dataControlLblMap.Add("shohin_nm", lblShohinNm)
        dataControlLblMap.Add("shohin_suryo", lblShohinSuryo)
        dataControlLblMap.Add("shohin_jyuryo", lblShohinJyuryo)
        dataControlLblMap.Add("shohin_tanka", lblShohinTanka)
        dataControlLblMap.Add("tax_rate_kbn", LblTaxRateKbn)
        dataControlLblMap.Add("shohin_kingaku", lblShohinKingaku)
        dataControlLblMap.Add("shohin_biko01", lblShohinBiko01)
        dataControlLblMap.Add("shohin_biko02", lblShohinBiko02)
        dataControlLblMap.Add("shohin_biko03", lblShohinBiko03)
        dataControlLblMap.Add("shohin_biko04", lblShohinBiko04)
        dataControlLblMap.Add("shohin_biko05", lblShohinBiko05)
        dataControlLblMap.Add("shohin_biko06", lblShohinBiko06)
        dataControlLblMap.Add("shohin_biko07", lblShohinBiko07)
        dataControlLblMap.Add("shohin_biko08", lblShohinBiko08)
        dataControlLblMap.Add("shohin_biko09", lblShohinBiko09)
        dataControlLblMap.Add("shohin_biko10", lblShohinBiko10)
        ' Captions for the two dropdown-only keys come from the labels next to their dropdowns,
        ' because these keys have no entry boxes.
        dataControlLblMap.Add("syuka_saki_toroku_name", lblSakiTorokuNm)
        ' lblShitenRenkeiSentakuNm is mapped in every mode, including mode "0", where its dropdown
        ' is disabled and has no list.
        dataControlLblMap.Add("shiten_renkei_data", lblShitenRenkeiSentakuNm)

        ' 例外項目
        ExceptionControlMap.Add("syuka_saki_toroku_name")
        ' These are the same two keys that have empty lists in dataControlMap. "saki_toroku_nm" is
        ' not added here.
        ExceptionControlMap.Add("shiten_renkei_data")

    End Sub

End Class
