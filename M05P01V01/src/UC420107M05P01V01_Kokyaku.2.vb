' Lets users drag text onto the customer entry text boxes and drop it in, keeping only the first
' space-separated token. The drag-enter handler decides whether a drop is allowed by checking that
' the data is plain text. Windows Forms runs the drag-drop handler only for a drop whose effect is
' not None; that handler reads the text and writes it to the target box. Both handlers are wired
' to the same set of boxes, so a box added to one Handles list must also be added to the other.
Partial Public Class UC420107M05P01V01_Kokyaku
    Inherits UC420107M05P01V01_Base

#Region "Windows フォーム デザイナで生成されたコード "

#End Region 

    Private Sub txt_DragEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DragEventArgs) Handles _
    txtKokyakuGoiraiSbt.DragEnter, _
    txtKokyaku1Nm.DragEnter, _
    txtKokyaku2Nm.DragEnter, _
    txtKokyakuAdr1.DragEnter, _
    txtKokyakuAdr2.DragEnter, _
    txtKokyakuAdr3.DragEnter, _
    txtKokyakuBiko01.DragEnter, _
    txtKokyakuBiko02.DragEnter, _
    txtKokyakuBiko03.DragEnter, _
    txtKokyakuBiko04.DragEnter, _
    txtKokyakuBiko05.DragEnter, _
    txtKokyakuBiko06.DragEnter, _
    txtKokyakuBiko07.DragEnter, _
    txtKokyakuBiko08.DragEnter, _
    txtKokyakuBiko09.DragEnter, _
    txtKokyakuBiko10.DragEnter, _
    txtKokyakuFax_1.DragEnter, _
    txtKokyakuFax_2.DragEnter, _
    txtKokyakuFax_3.DragEnter, _
    txtKokyakuIntel.DragEnter, _
    txtKokyakuJis.DragEnter, _
    txtKokyakuKeyCd.DragEnter, _
    txtKokyakuOtodokeSbt.DragEnter, _
    txtKokyakuSyukaSbt.DragEnter, _
    txtKokyakuTel_1.DragEnter, _
    txtKokyakuTel_2.DragEnter, _
    txtKokyakuTel_3.DragEnter, _
    txtKokyakuZip_1.DragEnter, _
    txtKokyakuZip_2.DragEnter, _
    txtKokyakukana1Kn.DragEnter, _
    txtKokyakukana2Kn.DragEnter, _
    txtMail1Adr.DragEnter, _
    txtNiokurishijiKbn.DragEnter, _
    txtHaitatsumailKbn.DragEnter, _
    txtHaitatsudomeKbn.DragEnter, _
    txtHaitatsujikanKbn.DragEnter, _
    txtKeishoKbn.DragEnter, _
    txtKyokudomeKbn.DragEnter, _
    txtMotochakuSbt.DragEnter, _
    txtPrintNo.DragEnter, _
    txtSaihaitatsumailKbn.DragEnter, _
    txtSakiComMemberId.DragEnter, _
    txtSakiLoginUserId.DragEnter, _
    txtSyukajikanKbn.DragEnter, _
    txtTodokemailKbn.DragEnter, _
    txtYubinSbt.DragEnter, _
    txtHoreiSbt.DragEnter, _
    txtkiji1.DragEnter, _
    txtKiji2.DragEnter


        ' Only data offered as text is accepted. Copy leaves the drag source unchanged, while None
        ' shows the no-drop cursor and keeps the drop handler from running.
        If eventArgs.Data.GetDataPresent(DataFormats.Text) Then
            eventArgs.Effect = DragDropEffects.Copy
        Else
            eventArgs.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub txt_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles _
    txtKokyakuGoiraiSbt.DragDrop, _
    txtKokyaku1Nm.DragDrop, _
    txtKokyaku2Nm.DragDrop, _
    txtKokyakuAdr1.DragDrop, _
    txtKokyakuAdr2.DragDrop, _
    txtKokyakuAdr3.DragDrop, _
    txtKokyakuBiko01.DragDrop, _
    txtKokyakuBiko02.DragDrop, _
    txtKokyakuBiko03.DragDrop, _
    txtKokyakuBiko04.DragDrop, _
    txtKokyakuBiko05.DragDrop, _
    txtKokyakuBiko06.DragDrop, _
    txtKokyakuBiko07.DragDrop, _
    txtKokyakuBiko08.DragDrop, _
    txtKokyakuBiko09.DragDrop, _
    txtKokyakuBiko10.DragDrop, _
    txtKokyakuFax_1.DragDrop, _
    txtKokyakuFax_2.DragDrop, _
    txtKokyakuFax_3.DragDrop, _
    txtKokyakuIntel.DragDrop, _
    txtKokyakuJis.DragDrop, _
    txtKokyakuKeyCd.DragDrop, _
    txtKokyakuOtodokeSbt.DragDrop, _
    txtKokyakuSyukaSbt.DragDrop, _
    txtKokyakuTel_1.DragDrop, _
    txtKokyakuTel_2.DragDrop, _
    txtKokyakuTel_3.DragDrop, _
    txtKokyakuZip_1.DragDrop, _
    txtKokyakuZip_2.DragDrop, _
    txtKokyakukana1Kn.DragDrop, _
    txtKokyakukana2Kn.DragDrop, _
    txtMail1Adr.DragDrop, _
    txtNiokurishijiKbn.DragDrop, _
    txtHaitatsumailKbn.DragDrop, _
    txtHaitatsudomeKbn.DragDrop, _
    txtHaitatsujikanKbn.DragDrop, _
    txtKeishoKbn.DragDrop, _
    txtKyokudomeKbn.DragDrop, _
    txtMotochakuSbt.DragDrop, _
    txtPrintNo.DragDrop, _
    txtSaihaitatsumailKbn.DragDrop, _
    txtSakiComMemberId.DragDrop, _
    txtSakiLoginUserId.DragDrop, _
    txtSyukajikanKbn.DragDrop, _
    txtTodokemailKbn.DragDrop, _
    txtYubinSbt.DragDrop, _
    txtHoreiSbt.DragDrop, _
    txtkiji1.DragDrop, _
    txtKiji2.DragDrop

        Dim p1 As System.Windows.Forms.TextBox
        Dim text As String
        Dim splitIndex As Integer
        ' The sender is cast directly, so every control in the Handles clause must be a TextBox or
        ' the cast throws.
        p1 = CType(sender, System.Windows.Forms.TextBox)
        text = e.Data.GetData(DataFormats.Text).ToString
        splitIndex = text.Trim.Length

        '半角スペース区切りのため、半角スペースでsplitに変更
        blnChecked = True
        ' Trimming before the search stops leading spaces from producing an empty token: "  12345
        ' Tokyo " trims to "12345 Tokyo", the first space is at index 5, and "12345" is kept.
        splitIndex = text.Trim.IndexOf(" ")
        ' IndexOf returns -1 when there is no space, so the whole trimmed text is used: "ABC"
        ' gives index 3 and keeps "ABC".
        If splitIndex < 0 Then
            splitIndex = text.Trim.Length
        End If
        ' Substring works on the same trimmed string the index came from, so the index always
        ' falls within it. The assignment replaces the box's entire content rather than inserting
        ' at the caret. blnChecked is True only while this assignment runs, so code triggered
        ' synchronously by the Text change sees it set, and it is cleared immediately afterwards.
        p1.Text = text.Trim.Substring(0, splitIndex)
        blnChecked = False


    End Sub

    
End Class
