' Lets users drag plain text onto the form's many input text boxes. One shared DragEnter handler
' accepts the drag only when the data offers the Text format. One shared DragDrop handler then
' replaces the target box's contents with the first space-delimited token of the dropped string.
' Both handlers list the same controls in their Handles clauses, and each list must keep that
' control for both steps to work. WinForms raises DragDrop on a control only after the effect
' chosen on DragEnter is something other than None. Neither event fires unless the control's
' AllowDrop property is enabled. While the drop handler writes the new text, it holds the
' blnChecked field at True, so code running during that assignment can tell a drop from ordinary
' typing.
Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

#Region "ドラッグアンドドロップ関連処理"

    ''' <summary>
    ''' Runs when a drag first enters any listed box. It only chooses the drag effect and never
    ''' touches the box's text, so the same logic serves address, date, amount and code fields
    ''' alike. The effect set here stays in place until the drop because no DragOver handler changes
    ''' it, and that effect decides whether txt_DragDrop runs at all.
    ''' </summary>
    Private Sub txt_DragEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DragEventArgs) _
        Handles txtMotoZip_1.DragEnter _
               , txtMotoJis.DragEnter _
               , txtMotoAdrBanchi.DragEnter _
               , txtMotoAdrGou.DragEnter _
               , txtMotoAdrBiru.DragEnter _
               , txtMotoTel_1.DragEnter _
               , txtMotoTel_2.DragEnter _
               , txtMotoTel_3.DragEnter _
               , txtOkyakusamaKanriNo.DragEnter _
               , txtMotoLoginUserNm.DragEnter _
               , txtMotoLoginGroupNm.DragEnter _
               , txtSyoriNo.DragEnter _
               , txtDaihyoTsuisekiNo.DragEnter _
               , txtHassouYmd.DragEnter _
               , txtHaisoyoteiddYmd.DragEnter _
               , txtHaisoyoteitimeKbn.DragEnter _
               , txtSyukkaKigenYmd.DragEnter _
               , txtUketsukeYmd.DragEnter _
               , txtTsuisekiNo.DragEnter _
               , txtTochakuKigenYmd.DragEnter _
               , txtHoreiSbt.DragEnter _
               , txtKakitomeSecuritySbt.DragEnter _
               , txtMotochakuSbt.DragEnter _
               , txtYubinSbt.DragEnter _
               , txtPrintNo.DragEnter _
               , txtTodokeKokyakuAdr1.DragEnter _
               , txtTodokeKokyakuKeyCd_1.DragEnter _
               , txtTodokeKokyakuZip_1.DragEnter _
               , txtTodokeKokyakuAdr2.DragEnter _
               , txtTodokeKokyakuAdr3.DragEnter _
               , txtTodokeKokyaku1Nm.DragEnter _
               , txtTodokeKokyaku2Nm.DragEnter _
               , txtTodokeMail1Adr.DragEnter _
               , txtTodokeKokyakuTel_1.DragEnter _
               , txtTodokeKyokudomeKbn.DragEnter _
               , txtTodokeHaitatsumailKbn.DragEnter _
               , txtTodokeKeishoKbn.DragEnter _
               , txtTodokeKyokudomeZip_1.DragEnter _
               , txtTodokeKokyakuJis.DragEnter _
               , txtGoiraiSyukaDoitsuKbn.DragEnter _
               , txtTodokeSaihaitatsumailKbn.DragEnter _
               , txtGoiraiKokyakuZip_1.DragEnter _
               , txtGoiraiKokyakuAdr1.DragEnter _
               , txtGoiraiKokyakuAdr2.DragEnter _
               , txtGoiraiKokyakuAdr3.DragEnter _
               , txtGoiraiKokyaku1Nm.DragEnter _
               , txtGoiraiKokyaku2Nm.DragEnter _
               , txtGoiraiMail1Adr.DragEnter _
               , txtGoiraiKokyakuJis.DragEnter _
               , txtGoiraiKokyakuTel_1.DragEnter _
               , txtGoiraiTodokemailKbn.DragEnter _
               , txtGoiraiNiokurishijiKbn.DragEnter _
               , txtGoiraiKeishoKbn.DragEnter _
               , txtSyukaIraisakiTenshoCd.DragEnter _
               , txtSyukaKokyakuKeyCd.DragEnter _
               , txtGoiraiMailriyoKbn.DragEnter _
               , txtSyukaKokyakuzip_2.DragEnter _
               , txtSyukaKokyakuzip_1.DragEnter _
               , txtSyukaKokyakuAdr1.DragEnter _
               , txtSyukaKokyakuAdr2.DragEnter _
               , txtSyukaKokyakuAdr3.DragEnter _
               , txtSyukaKokyaku1Nm.DragEnter _
               , txtSyukaKokyaku2Nm.DragEnter _
               , txtSyukaKokyakuTel_3.DragEnter _
               , txtSyukaKokyakuTel_2.DragEnter _
               , txtSyukaKokyakuJis.DragEnter _
               , txtSyukaKokyakuTel_1.DragEnter _
               , txtSyukaKeishoKbn.DragEnter _
               , txtShohinJyuryoAmn.DragEnter _
               , txtJyuchuNo.DragEnter _
               , txtField_yobi05.DragEnter _
               , txtSizeKbn.DragEnter _
               , txtSakasamaNgKbn.DragEnter _
               , txtNamamonoKbn.DragEnter _
               , txtShitadumiNgKbn.DragEnter _
               , txtBinruiKbn.DragEnter _
               , txtWaremonoKbn.DragEnter _
               , txtHaitatsushiteiYmd.DragEnter _
               , txtSongaiyosyoAmn.DragEnter _
               , txtHaitatsushiteiSbt.DragEnter _
               , txtSashidashiKbn.DragEnter _
               , txtHaitatsushiteiZonKbn.DragEnter _
               , txtFreeBiko01.DragEnter _
               , txtKiji1Nm.DragEnter _
               , txtYusoKosu.DragEnter _
               , txtSouKosu.DragEnter _
               , txtSetshohinCd.DragEnter _
               , txtSetshohinKbn.DragEnter _
               , txtKiji2Nm.DragEnter _
               , txtFreeBiko07.DragEnter _
               , txtFreeBiko04.DragEnter _
               , txtFreeBiko08.DragEnter _
               , txtFreeBiko05.DragEnter _
               , txtFreeBiko02.DragEnter _
               , txtFreeBiko06.DragEnter _
               , txtFreeBiko03.DragEnter _
               , txtKukoDelvrydaynumobscod.DragEnter _
               , txtFreeBiko10.DragEnter _
               , txtRiyobinNm.DragEnter _
               , txtKokusyaNm.DragEnter _
               , txtLeisureKbn.DragEnter _
               , txtKukoriyoKbn.DragEnter _
               , txtFreeBiko09.DragEnter _
               , txtFukurosyukaYmd.DragEnter _
               , txtPlayYmd.DragEnter _
               , txtClubHonsu.DragEnter _
               , txtPlayHh.DragEnter _
               , txtSakiLoginUserNm.DragEnter _
               , txtDaibikiShinadaiKingaku.DragEnter _
               , txtDaibikiShinashohizeiKingaku.DragEnter _
               , txtDaibikiShinainshizeiKingaku.DragEnter _
               , txtSyukaYmd.DragEnter _
               , txtSyukaZonKbn.DragEnter _
               , txtKihonryokinAmn.DragEnter _
               , txtHoreiAmn.DragEnter _
               , txtDaibikiShinasokinKingaku.DragEnter _
               , txtSokutatsushiteiAmn.DragEnter _
               , txtDaibikiShinasokinAmn.DragEnter _
               , txtWaribikiAmn.DragEnter _
               , txtUnchinAmn.DragEnter _
               , txtYuubinsyokeiAmn.DragEnter _
               , txtFukurounchinAmn.DragEnter _
               , txtWarimashiAmn.DragEnter _
               , txtSonotaAmn.DragEnter _
               , txtKakitomeAmn.DragEnter _
               , txtTomeokiKikan.DragEnter _
               , txtChoseiAmn.DragEnter _
               , txtRyosyuAmn.DragEnter _
               , txtDaibikiHikikaeAmn.DragEnter _
               , txtUnchinshohizeiAmn.DragEnter _
               , txtShizaiAmn.DragEnter _
               , txtHaitenCd.DragEnter _
               , txtShiwakeNo.DragEnter _
               , txtSashidashiZip.DragEnter _
               , txtSogoAccount_1.DragEnter _
               , txtMatomeSokinAmn.DragEnter _
               , txtSogoAccount_3.DragEnter _
               , txtSogoAccount_2.DragEnter _
               , txtFurikaeAccount_3.DragEnter _
               , txtFurikaeAccount_2.DragEnter _
               , txtFurikaeAccount_1.DragEnter _
               , txtKanyusyaNm.DragEnter _
               , txtSashidashiShikuJis.DragEnter _
               , txtSashidashiKenJis.DragEnter _
               , txtMatomeKessaiSbt.DragEnter _
               , txtMatomeNyukinYmd.DragEnter _
               , txtMatomeKeiriYmd.DragEnter _
               , txtMatomeKakikomiYmd.DragEnter _
               , txtHaiStatusmeisaiCd.DragEnter _
               , txtMatomeSokinKingaku.DragEnter _
               , txtHaiStatussyuyakuCd.DragEnter _
               , txtShohinNm.DragEnter _
               , txtShohinCd.DragEnter _
               , txtShohinBiko03.DragEnter _
               , txtShohinBiko04.DragEnter _
               , txtShohinBiko01.DragEnter _
               , txtShohinBiko02.DragEnter _
               , txtShohinKingaku.DragEnter _
               , txtShohinJyuryo.DragEnter _
               , txtShohinTanka.DragEnter _
               , txtShohinSuryo.DragEnter _
               , txtShohinBiko08.DragEnter _
               , txtShohinBiko09.DragEnter _
               , txtShohinBiko06.DragEnter _
               , txtShohinBiko10.DragEnter _
               , txtShohinBiko07.DragEnter _
               , txtShohinBiko05.DragEnter _
               , txtMotoZip_2.DragEnter _
               , txtOkuriprintYmd.DragEnter _
               , txtTsuisekiNoYmd.DragEnter _
               , txtLinShopCopCd.DragEnter _
               , txtGoiraiKokyakuKeyCd.DragEnter _
               , txtNimotsuAmn.DragEnter _
               , txtTeikeigaiKikakugaiFlg.DragEnter _
               , TxtTaxRateKbn.DragEnter _
               , TxtOrderYMD.DragEnter
        ' Only the Text format qualifies, so text dragged from another text box or editor is
        ' accepted. Data offered only in non-text formats, such as a file list, is refused here.
        ' This guarantees that the GetData call in txt_DragDrop finds text.
        If eventArgs.Data.GetDataPresent(System.Windows.Forms.DataFormats.Text) Then
            ' Copy rather than Move tells the drag source that the drop only copied the data. A
            ' source that deletes its selection after a Move therefore keeps its text, and the
            ' cursor shows the copy badge.
            eventArgs.Effect = System.Windows.Forms.DragDropEffects.Copy
        Else
            ' None shows the no-drop cursor and stops WinForms from raising DragDrop on this
            ' control, so non-text data never reaches the drop handler.
            eventArgs.Effect = System.Windows.Forms.DragDropEffects.None
        End If

    End Sub

    ''' <summary>
    ''' Handles the drop for the same boxes as txt_DragEnter. The target box's whole existing text
    ''' is overwritten rather than inserted at the caret, and only the leading word of the dropped
    ''' string is kept. For example, dragging a copied line such as a code followed by a description
    ''' puts just the code into the box.
    ''' </summary>
    Private Sub txt_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) _
    Handles txtMotoZip_1.DragDrop _
               , txtMotoJis.DragDrop _
               , txtMotoAdrBanchi.DragDrop _
               , txtMotoAdrGou.DragDrop _
               , txtMotoAdrBiru.DragDrop _
               , txtMotoTel_1.DragDrop _
               , txtMotoTel_2.DragDrop _
               , txtMotoTel_3.DragDrop _
               , txtOkyakusamaKanriNo.DragDrop _
               , txtMotoLoginUserNm.DragDrop _
               , txtMotoLoginGroupNm.DragDrop _
               , txtSyoriNo.DragDrop _
               , txtDaihyoTsuisekiNo.DragDrop _
               , txtHassouYmd.DragDrop _
               , txtHaisoyoteiddYmd.DragDrop _
               , txtHaisoyoteitimeKbn.DragDrop _
               , txtSyukkaKigenYmd.DragDrop _
               , txtUketsukeYmd.DragDrop _
               , txtTsuisekiNo.DragDrop _
               , txtTochakuKigenYmd.DragDrop _
               , txtHoreiSbt.DragDrop _
               , txtKakitomeSecuritySbt.DragDrop _
               , txtMotochakuSbt.DragDrop _
               , txtYubinSbt.DragDrop _
               , txtPrintNo.DragDrop _
               , txtTodokeKokyakuAdr1.DragDrop _
               , txtTodokeKokyakuKeyCd_1.DragDrop _
               , txtTodokeKokyakuZip_1.DragDrop _
               , txtTodokeKokyakuAdr2.DragDrop _
               , txtTodokeKokyakuAdr3.DragDrop _
               , txtTodokeKokyaku1Nm.DragDrop _
               , txtTodokeKokyaku2Nm.DragDrop _
               , txtTodokeMail1Adr.DragDrop _
               , txtTodokeKokyakuTel_1.DragDrop _
               , txtTodokeKyokudomeKbn.DragDrop _
               , txtTodokeHaitatsumailKbn.DragDrop _
               , txtTodokeKeishoKbn.DragDrop _
               , txtTodokeKyokudomeZip_1.DragDrop _
               , txtTodokeKokyakuJis.DragDrop _
               , txtGoiraiSyukaDoitsuKbn.DragDrop _
               , txtTodokeSaihaitatsumailKbn.DragDrop _
               , txtGoiraiKokyakuZip_1.DragDrop _
               , txtGoiraiKokyakuAdr1.DragDrop _
               , txtGoiraiKokyakuAdr2.DragDrop _
               , txtGoiraiKokyakuAdr3.DragDrop _
               , txtGoiraiKokyaku1Nm.DragDrop _
               , txtGoiraiKokyaku2Nm.DragDrop _
               , txtGoiraiMail1Adr.DragDrop _
               , txtGoiraiKokyakuJis.DragDrop _
               , txtGoiraiKokyakuTel_1.DragDrop _
               , txtGoiraiTodokemailKbn.DragDrop _
               , txtGoiraiNiokurishijiKbn.DragDrop _
               , txtGoiraiKeishoKbn.DragDrop _
               , txtSyukaIraisakiTenshoCd.DragDrop _
               , txtSyukaKokyakuKeyCd.DragDrop _
               , txtGoiraiMailriyoKbn.DragDrop _
               , txtSyukaKokyakuzip_2.DragDrop _
               , txtSyukaKokyakuzip_1.DragDrop _
               , txtSyukaKokyakuAdr1.DragDrop _
               , txtSyukaKokyakuAdr2.DragDrop _
               , txtSyukaKokyakuAdr3.DragDrop _
               , txtSyukaKokyaku1Nm.DragDrop _
               , txtSyukaKokyaku2Nm.DragDrop _
               , txtSyukaKokyakuTel_3.DragDrop _
               , txtSyukaKokyakuTel_2.DragDrop _
               , txtSyukaKokyakuJis.DragDrop _
               , txtSyukaKokyakuTel_1.DragDrop _
               , txtSyukaKeishoKbn.DragDrop _
               , txtShohinJyuryoAmn.DragDrop _
               , txtJyuchuNo.DragDrop _
               , txtField_yobi05.DragDrop _
               , txtSizeKbn.DragDrop _
               , txtSakasamaNgKbn.DragDrop _
               , txtNamamonoKbn.DragDrop _
               , txtShitadumiNgKbn.DragDrop _
               , txtBinruiKbn.DragDrop _
               , txtWaremonoKbn.DragDrop _
               , txtHaitatsushiteiYmd.DragDrop _
               , txtSongaiyosyoAmn.DragDrop _
               , txtHaitatsushiteiSbt.DragDrop _
               , txtSashidashiKbn.DragDrop _
               , txtHaitatsushiteiZonKbn.DragDrop _
               , txtFreeBiko01.DragDrop _
               , txtKiji1Nm.DragDrop _
               , txtYusoKosu.DragDrop _
               , txtSouKosu.DragDrop _
               , txtSetshohinCd.DragDrop _
               , txtSetshohinKbn.DragDrop _
               , txtKiji2Nm.DragDrop _
               , txtFreeBiko07.DragDrop _
               , txtFreeBiko04.DragDrop _
               , txtFreeBiko08.DragDrop _
               , txtFreeBiko05.DragDrop _
               , txtFreeBiko02.DragDrop _
               , txtFreeBiko06.DragDrop _
               , txtFreeBiko03.DragDrop _
               , txtKukoDelvrydaynumobscod.DragDrop _
               , txtFreeBiko10.DragDrop _
               , txtRiyobinNm.DragDrop _
               , txtKokusyaNm.DragDrop _
               , txtLeisureKbn.DragDrop _
               , txtKukoriyoKbn.DragDrop _
               , txtFreeBiko09.DragDrop _
               , txtFukurosyukaYmd.DragDrop _
               , txtPlayYmd.DragDrop _
               , txtClubHonsu.DragDrop _
               , txtPlayHh.DragDrop _
               , txtSakiLoginUserNm.DragDrop _
               , txtDaibikiShinadaiKingaku.DragDrop _
               , txtDaibikiShinashohizeiKingaku.DragDrop _
               , txtDaibikiShinainshizeiKingaku.DragDrop _
               , txtSyukaYmd.DragDrop _
               , txtSyukaZonKbn.DragDrop _
               , txtKihonryokinAmn.DragDrop _
               , txtHoreiAmn.DragDrop _
               , txtDaibikiShinasokinKingaku.DragDrop _
               , txtSokutatsushiteiAmn.DragDrop _
               , txtDaibikiShinasokinAmn.DragDrop _
               , txtWaribikiAmn.DragDrop _
               , txtUnchinAmn.DragDrop _
               , txtYuubinsyokeiAmn.DragDrop _
               , txtFukurounchinAmn.DragDrop _
               , txtWarimashiAmn.DragDrop _
               , txtSonotaAmn.DragDrop _
               , txtKakitomeAmn.DragDrop _
               , txtTomeokiKikan.DragDrop _
               , txtChoseiAmn.DragDrop _
               , txtRyosyuAmn.DragDrop _
               , txtDaibikiHikikaeAmn.DragDrop _
               , txtUnchinshohizeiAmn.DragDrop _
               , txtShizaiAmn.DragDrop _
               , txtHaitenCd.DragDrop _
               , txtShiwakeNo.DragDrop _
               , txtSashidashiZip.DragDrop _
               , txtSogoAccount_1.DragDrop _
               , txtMatomeSokinAmn.DragDrop _
               , txtSogoAccount_3.DragDrop _
               , txtSogoAccount_2.DragDrop _
               , txtFurikaeAccount_3.DragDrop _
               , txtFurikaeAccount_2.DragDrop _
               , txtFurikaeAccount_1.DragDrop _
               , txtKanyusyaNm.DragDrop _
               , txtSashidashiShikuJis.DragDrop _
               , txtSashidashiKenJis.DragDrop _
               , txtMatomeKessaiSbt.DragDrop _
               , txtMatomeNyukinYmd.DragDrop _
               , txtMatomeKeiriYmd.DragDrop _
               , txtMatomeKakikomiYmd.DragDrop _
               , txtHaiStatusmeisaiCd.DragDrop _
               , txtMatomeSokinKingaku.DragDrop _
               , txtHaiStatussyuyakuCd.DragDrop _
               , txtShohinNm.DragDrop _
               , txtShohinCd.DragDrop _
               , txtShohinBiko03.DragDrop _
               , txtShohinBiko04.DragDrop _
               , txtShohinBiko01.DragDrop _
               , txtShohinBiko02.DragDrop _
               , txtShohinKingaku.DragDrop _
               , txtShohinJyuryo.DragDrop _
               , txtShohinTanka.DragDrop _
               , txtShohinSuryo.DragDrop _
               , txtShohinBiko08.DragDrop _
               , txtShohinBiko09.DragDrop _
               , txtShohinBiko06.DragDrop _
               , txtShohinBiko10.DragDrop _
               , txtShohinBiko07.DragDrop _
               , txtShohinBiko05.DragDrop _
               , txtMotoZip_2.DragDrop _
               , txtOkuriprintYmd.DragDrop _
               , txtTsuisekiNoYmd.DragDrop _
               , txtLinShopCopCd.DragDrop _
               , txtGoiraiKokyakuKeyCd.DragDrop _
               , txtNimotsuAmn.DragDrop _
               , txtTeikeigaiKikakugaiFlg.DragDrop _
               , TxtTaxRateKbn.DragDrop _
               , TxtOrderYMD.DragDrop
        ' DirectCast assumes every control in the Handles list is a TextBox. Adding a control of
        ' another type to the list would make this line throw InvalidCastException on a drop.
        Dim txtSender As System.Windows.Forms.TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        Dim itemValue As String
        Dim idx As Integer

        ' The Text format was confirmed present in txt_DragEnter, so GetData returns a string here
        ' and ToString simply yields that same string.
        itemValue = e.Data.GetData(System.Windows.Forms.DataFormats.Text).ToString()
        idx = itemValue.Trim.Length

        ' blnChecked is True only for the span around the Text assignment below. Setting
        ' TextBox.Text raises TextChanged synchronously when the value differs, so any handler
        ' triggered by that assignment sees the flag set. Typing by the user runs with the flag
        ' False.
        blnChecked = True
        ' The search runs on the trimmed string, so leading blanks cannot produce a zero-length
        ' token. Only the ASCII space counts as a separator here. A tab or line break inside the
        ' text does not split it, although Trim does remove such characters from both ends.
        idx = itemValue.Trim.IndexOf(" ")

        ' IndexOf returns -1 when the trimmed text contains no space at all, which includes an
        ' empty or all-whitespace drop.
        If idx < 0 Then
            ' With no space found, the cut point becomes the full trimmed length, so the whole
            ' trimmed string is kept. Dropping "ABC" gives idx = 3, and dropping "   " gives idx =
            ' 0.
            idx = itemValue.Trim.Length
        End If
        ' Traced example: the dropped text "  12345 ABC " trims to "12345 ABC", the space is found
        ' at index 5, and Substring(0, 5) puts "12345" in the box. A single word such as "ABC" is
        ' copied whole. An all-blank drop yields Substring(0, 0), which clears the box.
        txtSender.Text = itemValue.Trim.Substring(0, idx)
        ' Clears the flag once the assignment and any handlers it triggered have returned. Later
        ' edits by the user are then treated as normal input again.
        blnChecked = False

    End Sub

#End Region

End Class
