' Lets the product text boxes on this control accept text dragged in from elsewhere. The enter
' handler offers a copy only when the drag carries plain text. Windows Forms raises DragDrop only
' when the last effect was not None, so the drop handler can rely on text being present. On drop,
' the text is trimmed and cut at its first space, and only that first word replaces the box's
' content. The class's blnChecked flag is held True while that assignment runs.
Partial Public Class UC420107M05P01V01_Shohin
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    'チェックフラグ

    '商品
#Region "商品のドラッグドロップイベント"
    Private Sub txt_DragEnter(ByVal eventSender As System.Object, _
                          ByVal eventArgs As System.Windows.Forms.DragEventArgs) _
                          Handles txtShohinCd.DragEnter, _
                                      txtShohinNm.DragEnter, _
                                      txtShohinKn.DragEnter, _
                                      txtShohinSuryo.DragEnter, _
                                      txtShohinJyuryo.DragEnter, _
                                      txtSizeKbn.DragEnter, _
                                      txtHoreiSbt.DragEnter, _
                                      txtWaremonoKbn.DragEnter, _
                                      txtNamamonoKbn.DragEnter, _
                                      txtBinruiKbn.DragEnter, _
                                      txtSakasamaNgKbn.DragEnter, _
                                      txtShitadumiNgKbn.DragEnter, _
                                      txtShohinTanka.DragEnter, _
                                      txtKakitomeSecuritySbt.DragEnter, _
                                      txtTransYusoKosu.DragEnter, _
                                      txtTransShohinSuryo.DragEnter, _
                                      txtSakiLoginUserId.DragEnter, _
                                      txtSakiComMemberId.DragEnter, _
                                      txtShohinBiko01.DragEnter, _
                                      txtShohinBiko02.DragEnter, _
                                      txtShohinBiko03.DragEnter, _
                                      txtShohinBiko04.DragEnter, _
                                      txtShohinBiko05.DragEnter, _
                                      txtShohinBiko06.DragEnter, _
                                      txtShohinBiko07.DragEnter, _
                                      txtShohinBiko08.DragEnter, _
                                      txtShohinBiko09.DragEnter, _
                                      txtShohinBiko10.DragEnter, _
                                      TxtTaxRateKbn.DragEnter

        ' One handler serves every listed text box. Each drag entering any of them is checked only
        ' for the text format, so files or other data show the no-drop cursor and never reach the
        ' drop handler.
        If (eventArgs.Data.GetDataPresent(DataFormats.Text)) Then
            eventArgs.Effect = DragDropEffects.Copy
        Else
            eventArgs.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub txt_DragDrop(ByVal sender As System.Object, _
                          ByVal e As System.Windows.Forms.DragEventArgs) _
                          Handles txtShohinCd.DragDrop, _
                                      txtShohinNm.DragDrop, _
                                      txtShohinKn.DragDrop, _
                                      txtShohinSuryo.DragDrop, _
                                      txtShohinJyuryo.DragDrop, _
                                      txtSizeKbn.DragDrop, _
                                      txtHoreiSbt.DragDrop, _
                                      txtWaremonoKbn.DragDrop, _
                                      txtNamamonoKbn.DragDrop, _
                                      txtBinruiKbn.DragDrop, _
                                      txtSakasamaNgKbn.DragDrop, _
                                      txtShitadumiNgKbn.DragDrop, _
                                      txtShohinTanka.DragDrop, _
                                      txtKakitomeSecuritySbt.DragDrop, _
                                      txtTransYusoKosu.DragDrop, _
                                      txtTransShohinSuryo.DragDrop, _
                                      txtSakiLoginUserId.DragDrop, _
                                      txtSakiComMemberId.DragDrop, _
                                      txtShohinBiko01.DragDrop, _
                                      txtShohinBiko02.DragDrop, _
                                      txtShohinBiko03.DragDrop, _
                                      txtShohinBiko04.DragDrop, _
                                      txtShohinBiko05.DragDrop, _
                                      txtShohinBiko06.DragDrop, _
                                      txtShohinBiko07.DragDrop, _
                                      txtShohinBiko08.DragDrop, _
                                      txtShohinBiko09.DragDrop, _
                                      txtShohinBiko10.DragDrop, _
                                      TxtTaxRateKbn.DragDrop

        ' sender is whichever of the listed boxes received the drop; it is converted implicitly to
        ' TextBox.
        Dim textBox As System.Windows.Forms.TextBox = sender
        ' Text is present here because the enter handler refused any drag without it.
        Dim TextBoxVal As String = e.Data.GetData(DataFormats.Text).ToString
        Dim startPosition As Integer = TextBoxVal.Trim.Length

        ' blnChecked is True only while the Text assignment below runs, so handlers that the
        ' assignment triggers synchronously, such as TextChanged, see it set. It goes back to
        ' False once the value is in place.
        blnChecked = True
        ' Find the first space in the trimmed text. For example, "  A123 Widget " trims to "A123
        ' Widget", where the space is at index 4, so "A123" is kept. Only the space character
        ' splits the text, not tabs or line breaks.
        startPosition = TextBoxVal.Trim.IndexOf(" ")
        ' No space means the trimmed text is one word, so all of it is kept: "  A123 " gives
        ' length 4 and "A123". An empty or all-blank drop gives length 0 and leaves the box empty.
        If startPosition < 0 Then
            startPosition = TextBoxVal.Trim.Length
        End If

        textBox.Text = TextBoxVal.Trim.Substring(0, startPosition)

        blnChecked = False

    End Sub
#End Region

End Class
