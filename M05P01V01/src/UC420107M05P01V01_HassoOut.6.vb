' Lets the user fill a set of date text boxes from a shared date-picker dialog and restricts one
' customer-management-number text box to single-byte letters, digits, symbols and spaces. Each
' date button's click handler passes its paired text box to SetYmdData, which shows the dialog and
' writes the chosen date back only on OK. The TextChanged handler runs only while the box's IME is
' disabled. It clears the box when the text mixes full-width characters or fails the Validator
' check, and it swallows any exception from those checks.
Option Explicit On
Option Strict On

Imports System.Text
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Dao

Partial Public Class UC420107M05P01V01_HassoOut
    Inherits jp.pelrora.LabelPrintClient.M05P01V01.UC420107M05P01V01_Base

    '==================================================
    '日付入力共通処理
    '==================================================
    Private Sub SetYmdData(ByVal ymdControl As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx)
        ' The Using block disposes the modal date dialog on every path, including when the user
        ' cancels or closes it.
        Using frm As New jp.pelrora.LabelPrintClient.Z01I01V01.SubDateForm

            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Only an OK result writes the picked date through the IControlEx Value property;
                ' on cancel the target control keeps whatever value it already had.
                ymdControl.Value = frm.SelectDate
            End If
        End Using
    End Sub

#Region "日付ボタン押下時処理"

    ''' <summary>
    ''' Each handler in this region pairs one date button with its own text box and delegates to
    ''' SetYmdData, so adding a date field needs only another handler of this same shape.
    ''' </summary>
    Private Sub btnUketsukeYmd_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                              Handles btnUketsukeYmd.Click

        SetYmdData(txtUketsukeYmdFix)

    End Sub

    Private Sub btnHaisoyoteiddYmdFix_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                   Handles btnHaisoyoteiddYmdFix.Click

        SetYmdData(txtHaisoyoteiddYmdFix)

    End Sub

    Private Sub btntxtHassouYmd_Click(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) _
                               Handles btntxtHassouYmd.Click

        SetYmdData(txtHassouYmdFix)

    End Sub

    Private Sub btnSyukkaKigenYmd_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                 Handles btnSyukkaKigenYmd.Click

        SetYmdData(txtSyukkaKigenYmdFix)

    End Sub

    Private Sub btnTochakuKigenYmd_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                  Handles btnTochakuKigenYmd.Click

        SetYmdData(txtTochakuKigenYmdFix)

    End Sub

    Private Sub btnHaitatsushiteiYmd_Click(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) _
                               Handles btnHaitatsushiteiYmd.Click

        SetYmdData(txtHaitatsushiteiYmdFix)

    End Sub

    Private Sub btnPlayYmd_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                    Handles btnPlayYmd.Click

        SetYmdData(txtPlayYmdFix)

    End Sub

    Private Sub btnFukurosyukaYmd_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                 Handles btnFukurosyukaYmd.Click

        SetYmdData(txtFukurosyukaYmdFix)

    End Sub

    Private Sub btnSyukaYmd_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
                                 Handles btnSyukaYmd.Click

        SetYmdData(txtSyukaYmdFix)

    End Sub

    Private Sub btnMatomeKakikomiYmd_Click(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                                        Handles btnMatomeKakikomiYmd.Click

        SetYmdData(txtMatomeKakikomiYmdFix)

    End Sub

    Private Sub btnMatomeNyukinYmd_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                      Handles btnMatomeNyukinYmd.Click

        SetYmdData(txtMatomeNyukinYmdFix)

    End Sub

    Private Sub btnMatomeKeiriYmd_Click(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) _
                                   Handles btnMatomeKeiriYmd.Click

        SetYmdData(txtMatomeKeiriYmdFix)

    End Sub
    Private Sub btnOkuriprintYmd_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                      Handles btnOkuriprintYmd.Click

        SetYmdData(txtOkuriprintYmdFix)

    End Sub

    Private Sub btnTsuisekiNoYmd_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                  Handles btnTsuisekiNoYmd.Click

        SetYmdData(txtTsuisekiNoYmdFix)

    End Sub

#End Region

    ''' <summary>
    ''' Declared outside the region but follows the same button-to-text-box pattern, sending the
    ''' dialog's date into TxtOrderYMDFix.
    ''' </summary>
    Private Sub BtnOrderYMDFix_Click(sender As Object, ByVal e As System.EventArgs) _
                                    Handles BtnOrderYMDFix.Click
        SetYmdData(TxtOrderYMDFix)
    End Sub

    'TXTボックスの値変化イベント
    Private Sub txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOkyakusamaKanriNoFix.TextChanged

        'キャスト
        Dim txt As TextBox = DirectCast(sender, TextBox)

        ' Any exception raised by the checks below is caught and ignored, so this handler never
        ' surfaces an input error to the user.
        Try
            'モード判定
            If txt.ImeMode <> System.Windows.Forms.ImeMode.Disable Then
                '全角のみの場合該当処理なし
                Return
            End If

            ' Under Shift_JIS a half-width character takes one byte and a full-width one takes
            ' two, so the character count equals the byte count only when every character is
            ' single-byte; for example "AB1" gives 3 characters and 3 bytes and is kept, while
            ' "Aあ" gives 2 characters against 3 bytes and is cleared.
            Dim tmp As String = txt.Text

            '入力値の桁数チェック(現在の値のバイト数と比較し、値が異なる (=半角と全角が混在している場合)場合はクリア)
            If tmp.Length <> Encoding.GetEncoding("Shift_JIS").GetByteCount(tmp) Then
                '値クリア
                txt.Text = String.Empty
                ' Returning here skips the character-class check; clearing Text raises TextChanged
                ' again with an empty string, whose length of zero matches its byte count of zero.
                Return
            End If

            '半角英数 & 記号 &空白
            If Validator.IsDigitOrLetterOrSymbolOrHalfSpace(tmp) = False Then
                '値クリア
                txt.Text = String.Empty
            End If


        Catch ex As Exception
            'エラーの場合該当処理を行わない
        End Try
    End Sub

End Class
