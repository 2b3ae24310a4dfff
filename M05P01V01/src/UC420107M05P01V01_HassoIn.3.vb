Imports jp.pelrora.LabelPrintClient.Z01I01V01.Common
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Dao
Partial Public Class UC420107M05P01V01_HassoIn
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        '-----------------------------
        '2011/01/13 新規追加ここから
        '-----------------------------
        Dim dr As DataRow = T070MemberLinDic.GetMemberLinDic(SystemContext.ComMemberID, SystemContext.ComPcID, SystemContext.LoginUserID)
        ' If there is no linkage row for this member ID, PC ID and login user, the setting becomes
        ' "0", the same as an unrecognised value.
        If dr IsNot Nothing Then
            ' The column is compared as text, so a DBNull reads as an empty string and falls
            ' through to "0". Only an exact "1" or "2" is kept; values such as " 1" or "01" also
            ' become "0".
            If dr.Item("siten_ren_kahi_kbn").ToString = "1" Then
                ' Value "1" is the only one that drpShitenRenkeiSentakuNm_SelectedIndexChanged
                ' tests for. It is what lets that handler lock and clear the sender fields when an
                ' entry past index 0 is chosen.
                shitenRenkeiKubun = "1"
            ElseIf dr.Item("siten_ren_kahi_kbn").ToString = "2" Then
                ' "2" is stored as a distinct value. However, the selection handler compares only
                ' against "1", so in that handler "2" leaves the sender fields editable, just as
                ' "0" does.
                shitenRenkeiKubun = "2"
            Else
                ' Every branch of this If assigns the field. After construction it therefore holds
                ' "0", "1" or "2", never Nothing, so the handler's shitenRenkeiKubun.Equals("1")
                ' call has a string to work on.
                shitenRenkeiKubun = "0"
            End If
        Else
            ' The lookup runs once, in the constructor, with the SystemContext member ID, PC ID
            ' and login user present at that moment. Later selection changes reuse this stored
            ' value and make no new lookup.
            shitenRenkeiKubun = "0"
        End If
        '-----------------------------
        '2011/01/13 新規追加ここまで
        '-----------------------------
    End Sub


#Region "ドラッグアンドドロップ"

    ''' <summary>
    ''' ドラッグエンターイベント
    ''' </summary>
    ''' <param name="eventSender"></param>
    ''' <param name="eventArgs"></param>
    ''' <remarks></remarks>
    Private Sub txt_DragEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DragEventArgs) Handles _
     txtYubinSbt.DragEnter, _
     txtPrintNo.DragEnter, _
     txtOkyakusamaKanriNo.DragEnter, _
     txtHoreiSbt.DragEnter, _
     txtKakitomeSecuritySbt.DragEnter, _
     txtMotochakuSbt.DragEnter, _
     txtSyukkaKigenYmd.DragEnter, _
     txtTochakuKigenYmd.DragEnter, _
     txtHaisoyoteiddYmd.DragEnter, _
     txtHaisoyoteitimeKbn.DragEnter, _
     txtDaihyoTsuisekiNo.DragEnter, _
     txtTsuisekiNo.DragEnter, _
     txtTodokeKokyakuAdr1.DragEnter, _
     txtTodokeKokyakuAdr2.DragEnter, _
     txtTodokeKokyakuAdr3.DragEnter, _
     txtTodokeKokyakuKeyCd_1.DragEnter, _
     txtTodokeKokyakuKeyCd_2.DragEnter, _
     txtTodokeKokyakuZip_1.DragEnter, _
     txtTodokeKokyakuZip_2.DragEnter, _
     txtTodokeKokyaku1Nm.DragEnter, _
     txtTodokeKokyaku2Nm.DragEnter, _
     txtTodokeKokyakuTel_1.DragEnter, _
     txtTodokeKokyakuTel_2.DragEnter, _
     txtTodokeKokyakuTel_3.DragEnter, _
     txtTodokeMail1Adr.DragEnter, _
     txtTodokeKyokudomeKbn.DragEnter, _
     txtTodokeKyokudomeZip_1.DragEnter, _
     txtTodokeKyokudomeZip_2.DragEnter, _
     txtTodokeHaitatsumailKbn.DragEnter, _
     txtTodokeKeishoKbn.DragEnter, _
     txtTodokeSaihaitatsumailKbn.DragEnter, _
     txtGoiraiKokyakuKeyCd.DragEnter, _
     txtGoiraiSyukaDoitsuKbn.DragEnter, _
     txtGoiraiKokyakuZip_1.DragEnter, _
     txtGoiraiKokyakuZip_2.DragEnter, _
     txtGoiraiKokyakuAdr1.DragEnter, _
     txtGoiraiKokyakuAdr2.DragEnter, _
     txtGoiraiKokyakuAdr3.DragEnter, _
     txtGoiraiKokyaku1Nm.DragEnter, _
     txtGoiraiKokyaku2Nm.DragEnter, _
     txtGoiraiKokyakuTel_1.DragEnter, _
     txtGoiraiKokyakuTel_2.DragEnter, _
     txtGoiraiKokyakuTel_3.DragEnter, _
     txtGoiraiMail1Adr.DragEnter, _
     txtSyukaIraisakiTenshoCd.DragEnter, _
     txtGoiraiTodokemailKbn.DragEnter, _
     txtGoiraiNiokurishijiKbn.DragEnter, _
     txtGoiraiKeishoKbn.DragEnter, _
     txtSyukaKokyakuKeyCd.DragEnter, _
     txtSyukaKokyakuzip_1.DragEnter, _
     txtSyukaKokyakuzip_2.DragEnter, _
     txtSyukaKokyakuAdr1.DragEnter, _
     txtSyukaKokyakuAdr2.DragEnter, _
     txtSyukaKokyakuAdr3.DragEnter, _
     txtSyukaKokyaku1Nm.DragEnter, _
     txtSyukaKokyaku2Nm.DragEnter, _
     txtSyukaKokyakuTel_1.DragEnter, _
     txtSyukaKokyakuTel_2.DragEnter, _
     txtSyukaKokyakuTel_3.DragEnter, _
     txtSyukaKeishoKbn.DragEnter, _
     txtShohinJyuryoAmn.DragEnter, _
     txtJyuchuNo.DragEnter, _
     txtField_yobi05.DragEnter, _
     txtSizeKbn.DragEnter, _
     txtSakasamaNgKbn.DragEnter, _
     txtNamamonoKbn.DragEnter, _
     txtShitadumiNgKbn.DragEnter, _
     txtBinruiKbn.DragEnter, _
     txtWaremonoKbn.DragEnter, _
     txtHaitatsushiteiYmd.DragEnter, _
     txtSongaiyosyoAmn.DragEnter, _
     txtHaitatsushiteiSbt.DragEnter, _
     txtSashidashiKbn.DragEnter, _
     txtHaitatsushiteiZonKbn.DragEnter, _
     txtFreeBiko01.DragEnter, _
     txtKiji1Nm.DragEnter, _
     txtYusoKosu.DragEnter, _
     txtSouKosu.DragEnter, _
     txtSetshohinCd.DragEnter, _
     txtSetshohinKbn.DragEnter, _
     txtKiji2Nm.DragEnter, _
     txtFreeBiko07.DragEnter, _
     txtFreeBiko04.DragEnter, _
     txtFreeBiko08.DragEnter, _
     txtFreeBiko05.DragEnter, _
     txtFreeBiko02.DragEnter, _
     txtFreeBiko06.DragEnter, _
     txtFreeBiko03.DragEnter, _
     txtKukoDelvrydaynumobscod.DragEnter, _
     txtFreeBiko10.DragEnter, _
     txtRiyobinNm.DragEnter, _
     txtKokusyaNm.DragEnter, _
     txtLeisureKbn.DragEnter, _
     txtKukoriyoKbn.DragEnter, _
     txtFreeBiko09.DragEnter, _
     txtFukurosyukaYmd.DragEnter, _
     txtPlayYmd.DragEnter, _
     txtClubHonsu.DragEnter, _
     txtPlayHh.DragEnter, _
     txtDaibikiShinadaiKingaku.DragEnter, _
     txtDaibikiShinashohizeiKingaku.DragEnter, _
     TxtOrderYMD.DragEnter, _
     TxtOrderYMD_2.DragEnter, _
     TxtOrderYMD_3.DragEnter, _
     TxtTaxRateKbn.DragEnter, _
     txtTeikeigaiKikakugaiFlg.DragEnter, _
     txtSyukaYmd.DragEnter, _
     txtSyukaZonKbn.DragEnter, _
     txtShohinNm.DragEnter, _
     txtShohinCd.DragEnter, _
     txtShohinBiko03.DragEnter, _
     txtShohinBiko04.DragEnter, _
     txtShohinBiko01.DragEnter, _
     txtShohinBiko02.DragEnter, _
     txtShohinKingaku.DragEnter, _
     txtShohinJyuryo.DragEnter, _
     txtShohinTanka.DragEnter, _
     txtShohinSuryo.DragEnter, _
     txtShohinBiko08.DragEnter, _
     txtShohinBiko09.DragEnter, _
     txtShohinBiko06.DragEnter, _
     txtShohinBiko10.DragEnter, _
     txtShohinBiko07.DragEnter, _
     txtShohinBiko05.DragEnter, _
     txtHaitatsuZonShiteiyubinSbt.DragEnter, _
     txtTodokeKyokudomeShitenNm.DragEnter, _
     txtTodokeKyokudomemailKbn.DragEnter, _
     txtSyukaRenkeiKbn.DragEnter, _
     txtLinShopCopCd.DragEnter, _
     txtYupackFukusuwariKbn.DragEnter, _
     txtYupackDoitsuwariKbn.DragEnter, _
     txtSyukaKibouKbn.DragEnter, _
     txtOkuriPrintYmd.DragEnter, _
     txtHaisoyoteiddYmd_2.DragEnter, _
     txtHaisoyoteiddYmd_3.DragEnter, _
     txtSyukkaKigenYmd_2.DragEnter, _
     txtSyukkaKigenYmd_3.DragEnter, _
     txtTochakuKigenYmd_2.DragEnter, _
     txtTochakuKigenYmd_3.DragEnter, _
     txtHaitatsushiteiYmd_2.DragEnter, _
     txtHaitatsushiteiYmd_3.DragEnter, _
     txtPlayYmd_2.DragEnter, _
     txtPlayYmd_3.DragEnter, _
     txtFukurosyukaYmd_2.DragEnter, _
     txtFukurosyukaYmd_3.DragEnter, _
     txtSyukaYmd_2.DragEnter, _
     txtOkuriPrintYmd_2.DragEnter


        ' Only drags carrying plain text are accepted. Files or other formats get the no-drop
        ' cursor, and the drop handler is not raised for them.
        If eventArgs.Data.GetDataPresent(DataFormats.Text) Then
            ' Copy rather than Move, so the drag source keeps its own text.
            eventArgs.Effect = DragDropEffects.Copy
        Else
            eventArgs.Effect = DragDropEffects.None
        End If

    End Sub


    ''' <summary>
    ''' ドラッグドロップイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles _
     txtYubinSbt.DragDrop, _
     txtPrintNo.DragDrop, _
     txtOkyakusamaKanriNo.DragDrop, _
     txtHoreiSbt.DragDrop, _
     txtKakitomeSecuritySbt.DragDrop, _
     txtMotochakuSbt.DragDrop, _
     txtSyukkaKigenYmd.DragDrop, _
     txtTochakuKigenYmd.DragDrop, _
     txtHaisoyoteiddYmd.DragDrop, _
     txtHaisoyoteitimeKbn.DragDrop, _
     txtDaihyoTsuisekiNo.DragDrop, _
     txtTsuisekiNo.DragDrop, _
     txtTodokeKokyakuAdr1.DragDrop, _
     txtTodokeKokyakuAdr2.DragDrop, _
     txtTodokeKokyakuAdr3.DragDrop, _
     txtTodokeKokyakuKeyCd_1.DragDrop, _
     txtTodokeKokyakuKeyCd_2.DragDrop, _
     txtTodokeKokyakuZip_1.DragDrop, _
     txtTodokeKokyakuZip_2.DragDrop, _
     txtTodokeKokyaku1Nm.DragDrop, _
     txtTodokeKokyaku2Nm.DragDrop, _
     txtTodokeKokyakuTel_1.DragDrop, _
     txtTodokeKokyakuTel_2.DragDrop, _
     txtTodokeKokyakuTel_3.DragDrop, _
     txtTodokeMail1Adr.DragDrop, _
     txtTodokeKyokudomeKbn.DragDrop, _
     txtTodokeKyokudomeZip_1.DragDrop, _
     txtTodokeKyokudomeZip_2.DragDrop, _
     txtTodokeHaitatsumailKbn.DragDrop, _
     txtTodokeKeishoKbn.DragDrop, _
     txtTodokeSaihaitatsumailKbn.DragDrop, _
     txtGoiraiKokyakuKeyCd.DragDrop, _
     txtGoiraiSyukaDoitsuKbn.DragDrop, _
     txtGoiraiKokyakuZip_1.DragDrop, _
     txtGoiraiKokyakuZip_2.DragDrop, _
     txtGoiraiKokyakuAdr1.DragDrop, _
     txtGoiraiKokyakuAdr2.DragDrop, _
     txtGoiraiKokyakuAdr3.DragDrop, _
     txtGoiraiKokyaku1Nm.DragDrop, _
     txtGoiraiKokyaku2Nm.DragDrop, _
     txtGoiraiKokyakuTel_1.DragDrop, _
     txtGoiraiKokyakuTel_2.DragDrop, _
     txtGoiraiKokyakuTel_3.DragDrop, _
     txtGoiraiMail1Adr.DragDrop, _
     txtSyukaIraisakiTenshoCd.DragDrop, _
     txtGoiraiTodokemailKbn.DragDrop, _
     txtGoiraiNiokurishijiKbn.DragDrop, _
     txtGoiraiKeishoKbn.DragDrop, _
     txtSyukaKokyakuKeyCd.DragDrop, _
     txtSyukaKokyakuzip_1.DragDrop, _
     txtSyukaKokyakuzip_2.DragDrop, _
     txtSyukaKokyakuAdr1.DragDrop, _
     txtSyukaKokyakuAdr2.DragDrop, _
     txtSyukaKokyakuAdr3.DragDrop, _
     txtSyukaKokyaku1Nm.DragDrop, _
     txtSyukaKokyaku2Nm.DragDrop, _
     txtSyukaKokyakuTel_1.DragDrop, _
     txtSyukaKokyakuTel_2.DragDrop, _
     txtSyukaKokyakuTel_3.DragDrop, _
     txtSyukaKeishoKbn.DragDrop, _
     txtShohinJyuryoAmn.DragDrop, _
     txtJyuchuNo.DragDrop, _
     txtField_yobi05.DragDrop, _
     txtSizeKbn.DragDrop, _
     txtSakasamaNgKbn.DragDrop, _
     txtNamamonoKbn.DragDrop, _
     txtShitadumiNgKbn.DragDrop, _
     txtBinruiKbn.DragDrop, _
     txtWaremonoKbn.DragDrop, _
     txtHaitatsushiteiYmd.DragDrop, _
     txtSongaiyosyoAmn.DragDrop, _
     txtHaitatsushiteiSbt.DragDrop, _
     txtSashidashiKbn.DragDrop, _
     txtHaitatsushiteiZonKbn.DragDrop, _
     txtFreeBiko01.DragDrop, _
     txtKiji1Nm.DragDrop, _
     txtYusoKosu.DragDrop, _
     txtSouKosu.DragDrop, _
     txtSetshohinCd.DragDrop, _
     txtSetshohinKbn.DragDrop, _
     txtKiji2Nm.DragDrop, _
     txtFreeBiko07.DragDrop, _
     txtFreeBiko04.DragDrop, _
     txtFreeBiko08.DragDrop, _
     txtFreeBiko05.DragDrop, _
     txtFreeBiko02.DragDrop, _
     txtFreeBiko06.DragDrop, _
     txtFreeBiko03.DragDrop, _
     txtKukoDelvrydaynumobscod.DragDrop, _
     txtFreeBiko10.DragDrop, _
     txtRiyobinNm.DragDrop, _
     txtKokusyaNm.DragDrop, _
     txtLeisureKbn.DragDrop, _
     txtKukoriyoKbn.DragDrop, _
     txtFreeBiko09.DragDrop, _
     txtFukurosyukaYmd.DragDrop, _
     txtPlayYmd.DragDrop, _
     txtClubHonsu.DragDrop, _
     txtPlayHh.DragDrop, _
     txtDaibikiShinadaiKingaku.DragDrop, _
     txtDaibikiShinashohizeiKingaku.DragDrop, _
     TxtOrderYMD.DragDrop, _
     TxtOrderYMD_2.DragDrop, _
     TxtOrderYMD_3.DragDrop, _
     TxtTaxRateKbn.DragDrop, _
     txtTeikeigaiKikakugaiFlg.DragDrop, _
     txtSyukaYmd.DragDrop, _
     txtSyukaZonKbn.DragDrop, _
     txtShohinNm.DragDrop, _
     txtShohinCd.DragDrop, _
     txtShohinBiko03.DragDrop, _
     txtShohinBiko04.DragDrop, _
     txtShohinBiko01.DragDrop, _
     txtShohinBiko02.DragDrop, _
     txtShohinKingaku.DragDrop, _
     txtShohinJyuryo.DragDrop, _
     txtShohinTanka.DragDrop, _
     txtShohinSuryo.DragDrop, _
     txtShohinBiko08.DragDrop, _
     txtShohinBiko09.DragDrop, _
     txtShohinBiko06.DragDrop, _
     txtShohinBiko10.DragDrop, _
     txtShohinBiko07.DragDrop, _
     txtShohinBiko05.DragDrop, _
     txtHaitatsuZonShiteiyubinSbt.DragDrop, _
     txtTodokeKyokudomeShitenNm.DragDrop, _
     txtTodokeKyokudomemailKbn.DragDrop, _
     txtSyukaRenkeiKbn.DragDrop, _
     txtLinShopCopCd.DragDrop, _
     txtYupackFukusuwariKbn.DragDrop, _
     txtYupackDoitsuwariKbn.DragDrop, _
     txtSyukaKibouKbn.DragDrop, _
     txtOkuriPrintYmd.DragDrop, _
     txtHaisoyoteiddYmd_2.DragDrop, _
     txtHaisoyoteiddYmd_3.DragDrop, _
     txtSyukkaKigenYmd_2.DragDrop, _
     txtSyukkaKigenYmd_3.DragDrop, _
     txtTochakuKigenYmd_2.DragDrop, _
     txtTochakuKigenYmd_3.DragDrop, _
     txtHaitatsushiteiYmd_2.DragDrop, _
     txtHaitatsushiteiYmd_3.DragDrop, _
     txtPlayYmd_2.DragDrop, _
     txtPlayYmd_3.DragDrop, _
     txtFukurosyukaYmd_2.DragDrop, _
     txtFukurosyukaYmd_3.DragDrop, _
     txtSyukaYmd_2.DragDrop, _
     txtSyukaYmd_3.DragDrop, _
     txtOkuriPrintYmd_2.DragDrop, _
     txtOkuriPrintYmd_3.DragDrop

        ' The dropped value goes into the box that raised DragDrop, the one under the cursor, not
        ' into whichever box currently has focus.
        Dim txtTarget As TextBox
        ' Holds the raw dropped text untrimmed. Each later step calls Trim on it again, so the
        ' index and the Substring both work on the same trimmed string.
        Dim strText As String
        ' Ends up as the number of trimmed characters to keep. It holds either the position of the
        ' first ASCII space or, when there is none, the full trimmed length.
        Dim iMaxLen As Integer

        ' Every control wired to this handler is a TextBox. Wiring a control of another type to it
        ' would make this cast throw.
        txtTarget = DirectCast(sender, TextBox)

        ' DragEnter accepts a drag only when text is present, so the text format is expected here.
        strText = e.Data.GetData(DataFormats.Text).ToString
        iMaxLen = strText.Trim.Length
        ' Raised before the Text assignment below and lowered after it, so the flag is True only
        ' while the dropped value is being written.
        blnChecked = True

        ' Trim runs first, so leading and trailing blanks never become the cut point. Only the
        ' ASCII space is searched; a full-width space inside the text does not split it. Example:
        ' "  12345 Tokyo " trims to "12345 Tokyo", the space is at index 5, and the cut length is
        ' 5.
        iMaxLen = strText.Trim.IndexOf(" ")

        ' IndexOf returns -1 when the trimmed text has no space. Example: "ABC-123" gives -1, so
        ' the cut length becomes 7 and the whole "ABC-123" is kept.
        If iMaxLen < 0 Then
            ' This also covers blank drops. "   " trims to "", IndexOf gives -1, the length is 0,
            ' and Substring(0, 0) writes an empty string, clearing the box.
            iMaxLen = strText.Trim.Length
        End If

        ' The dropped value replaces whatever the box held rather than being appended. With the
        ' example above, the box ends up holding "12345".
        txtTarget.Text = strText.Trim.Substring(0, iMaxLen)
        ' Setting Text raises TextChanged synchronously, so any handler fired by the assignment
        ' above runs before this line and sees blnChecked as True.
        blnChecked = False

    End Sub

#End Region

End Class
