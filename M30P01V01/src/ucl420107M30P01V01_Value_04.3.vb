' Fills the delivery-recipient fields of a collapsible group box from several sources: a product
' row passed in by the caller, a postal-code lookup, an address-to-zip lookup, an address search
' dialog, a history dialog and a phone-number lookup. Each source writes into the same set of
' controls (key code, phone, zip, three address lines, two name lines, keisho combo, mail address,
' kyokudome check and three mail radio pairs), and the controls are the only state the methods
' share. Nearly every write is guarded by the target control's Enabled flag, so a disabled field
' keeps whatever it already shows. The lookup handlers also share one rule: a non-blank
' LrgLotCliNme goes into the first name line and clears the second.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity


Partial Public Class ucl420107M30P01V01_Value_04
    Inherits CollapseGroupBox

#Region "メンバー変数"

#End Region


#Region "メソッド"

    ''' <summary>
    ''' Copies customer data from ProductRow into every enabled recipient field; disabled fields are
    ''' left untouched, so the caller can lock individual fields against overwriting.
    ''' </summary>
    Public Sub SetKokyakuData(ByVal ProductRow As T070CliMst.ProductRow)
        If txtTodoke_kokyaku_key_cd.Enabled Then
            txtTodoke_kokyaku_key_cd.Text = ProductRow.kokyaku_key_cd
        End If
        If txtTodoke_kokyaku_tel.Enabled Then
            txtTodoke_kokyaku_tel.Text = ProductRow.kokyaku_tel
        End If
        If txtTodoke_kokyaku_zip.Enabled Then
            txtTodoke_kokyaku_zip.Text = ProductRow.kokyaku_zip
        End If
        If txtTodoke_kokyaku_adr1.Enabled Then
            txtTodoke_kokyaku_adr1.Text = ProductRow.kokyaku_adr1
        End If
        If txtTodoke_kokyaku_adr2.Enabled Then
            txtTodoke_kokyaku_adr2.Text = ProductRow.kokyaku_adr2
        End If
        If txtTodoke_kokyaku_adr3.Enabled Then
            txtTodoke_kokyaku_adr3.Text = ProductRow.kokyaku_adr3
        End If
        If txtTodoke_kokyaku1_nm.Enabled Then
            txtTodoke_kokyaku1_nm.Text = ProductRow.kokyaku1_nm
        End If
        If txtTodoke_kokyaku2_nm.Enabled Then
            txtTodoke_kokyaku2_nm.Text = ProductRow.kokyaku2_nm
        End If
        ' An empty keisho_kbn leaves the current combo selection as it is instead of selecting
        ' nothing.
        If cmbTodoke_keisho_kbn.Enabled And DBHelper.GetString(ProductRow.keisho_kbn) <> "" Then
            cmbTodoke_keisho_kbn.SelectedValue = ProductRow.keisho_kbn
        End If
        If txtTodoke_mail1_adr.Enabled Then
            txtTodoke_mail1_adr.Text = ProductRow.mail1_adr
        End If
        If chkTodoke_kyokudome_kbn.Enabled Then
            ' Only "1" ticks the box; any other value, including an empty one, clears it.
            If ProductRow.kyokudome_kbn = "1" Then
                chkTodoke_kyokudome_kbn.Checked = True
            Else
                chkTodoke_kyokudome_kbn.Checked = False
            End If
        End If
        ' The Enabled check looks only at the kbn0 button, but either button of the pair may be
        ' set. "1" selects kbn1 and every other value selects kbn0, so an empty value gives kbn0
        ' here, while btnRireki_Click maps the same empty value to kbn1.
        If rdoTodoke_kyokudomemail_kbn0.Enabled Then
            If ProductRow.kyokudomemail_kbn = "1" Then
                rdoTodoke_kyokudomemail_kbn1.Checked = True
            Else
                rdoTodoke_kyokudomemail_kbn0.Checked = True
            End If
        End If

        ' Same mapping as the kyokudomemail pair: "1" selects kbn1, anything else selects kbn0.
        If rdoTodoke_haitatsumail_kbn0.Enabled Then
            If ProductRow.haitatsumail_kbn = "1" Then
                rdoTodoke_haitatsumail_kbn1.Checked = True
            Else
                rdoTodoke_haitatsumail_kbn0.Checked = True
            End If
        End If
        ' Same mapping again: "1" selects kbn1, anything else selects kbn0.
        If rdoTodoke_saihaitatsumail_kbn0.Enabled Then
            If ProductRow.saihaitatsumail_kbn = "1" Then
                rdoTodoke_saihaitatsumail_kbn1.Checked = True
            Else
                rdoTodoke_saihaitatsumail_kbn0.Checked = True
            End If
        End If
    End Sub


#End Region


#Region "イベント"

    ''' <summary>
    ''' 郵便番号から住所検索
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnZipToAdr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZipToAdr.Click

        ' Strips hyphens and underscores from the zip value before lookup, so "123-4567" becomes
        ' "1234567".
        Dim strPSL_NUM As String = txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")
        Dim DrJYUSYO As T021PostalCodeList.PostalRow = New T021PostalCodeList.PostalRow
        ' A zip that is empty after stripping shows an error, returns focus to the zip box and
        ' skips the lookup.
        If strPSL_NUM = String.Empty Then
            MessageBox.Show(MessageManger.GetMessage("I0742010206"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtTodoke_kokyaku_zip.Focus()
            Exit Sub
        End If

        'JISコードへ変換
        DrJYUSYO = JISUtility.ConvertZipToJis(txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
        'テーブルに住所情報が存在しない場合は終了
        If DBHelper.GetString(DrJYUSYO.AllPfcNme).Trim = String.Empty Then
            ' A blank AllPfcNme means no row was found, so the fields are left as typed.
            Exit Sub
        End If

        ' The zip box is rewritten from PslNum only when PslNum is non-empty, and this write
        ' ignores the box's Enabled flag.
        If DrJYUSYO.PslNum <> String.Empty Then
            txtTodoke_kokyaku_zip.Text = DrJYUSYO.PslNum
        End If
        ' The first address line gets AllPfcNme joined with D20CtyDivWadTwnVlgNme, the second
        ' LclAdrNme and the third D62AzaChoumeNme. The address search dialog handler uses this
        ' same split.
        If txtTodoke_kokyaku_adr1.Enabled Then
            txtTodoke_kokyaku_adr1.Text = DrJYUSYO.AllPfcNme + DrJYUSYO.D20CtyDivWadTwnVlgNme
        End If
        If txtTodoke_kokyaku_adr2.Enabled Then
            txtTodoke_kokyaku_adr2.Text = DrJYUSYO.LclAdrNme
        End If
        If txtTodoke_kokyaku_adr3.Enabled Then
            txtTodoke_kokyaku_adr3.Text = DrJYUSYO.D62AzaChoumeNme
        End If

        '大口事業所名が存在する場合は顧客１に表示
        If DBHelper.GetString(DrJYUSYO.LrgLotCliNme).Trim <> String.Empty Then
            ' The second name line is cleared so that a name left over from earlier input is not
            ' shown together with the looked-up LrgLotCliNme.
            If txtTodoke_kokyaku1_nm.Enabled Then
                txtTodoke_kokyaku1_nm.Text = DrJYUSYO.LrgLotCliNme
            End If
            If txtTodoke_kokyaku2_nm.Enabled Then
                txtTodoke_kokyaku2_nm.Text = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' 住所から郵便番号検索
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAdrToZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdrToZip.Click
        ' DrDpc only gates the cursor placement at the end of the fallback path.
        Dim DrDpc As DataRow
        Dim blnSetAdr As Boolean
        Dim SEARCH As String
        SEARCH = txtTodoke_kokyaku_adr1.Text.Trim + txtTodoke_kokyaku_adr2.Text.Trim + txtTodoke_kokyaku_adr3.Text.Trim
        Dim DrJYUSYO As T021PostalCodeList.PostalRow = New T021PostalCodeList.PostalRow
        Dim strZip As String = String.Empty

        ' Passes the phone number and the three trimmed address lines. The result is read back
        ' from strZip, which starts empty, so if the call leaves it blank the fallback lookup
        ' below runs.
        SearchJisBridge.ShrJIS_GetZip(txtTodoke_kokyaku_tel.Text.Trim _
                                            , txtTodoke_kokyaku_adr1.Text.Trim _
                                            , txtTodoke_kokyaku_adr2.Text.Trim _
                                            , txtTodoke_kokyaku_adr3.Text.Trim, strZip)

        '取得した郵便番号をテキストにセット
        If strZip.Trim <> String.Empty Then
            ' On success the zip is written whatever its Enabled state, and the cursor goes to the
            ' most specific non-empty field. Example: both names empty, adr3 empty and adr2 filled
            ' puts the cursor in adr2. A non-empty second name always wins over the first.
            txtTodoke_kokyaku_zip.Text = strZip
            If txtTodoke_kokyaku1_nm.Text <> "" Or txtTodoke_kokyaku2_nm.Text <> "" Then
                If txtTodoke_kokyaku2_nm.Text <> "" Then
                    ServiceBase.SetCursor(txtTodoke_kokyaku2_nm, 2)
                Else
                    ServiceBase.SetCursor(txtTodoke_kokyaku1_nm, 2)
                End If
            Else
                If txtTodoke_kokyaku_adr3.Text <> "" Then
                    ServiceBase.SetCursor(txtTodoke_kokyaku_adr3, 2)
                ElseIf txtTodoke_kokyaku_adr2.Text <> "" Then
                    ServiceBase.SetCursor(txtTodoke_kokyaku_adr2, 2)
                Else
                    ServiceBase.SetCursor(txtTodoke_kokyaku_adr1, 2)
                End If
            End If
            ' Returning here skips the fallback path, which would otherwise blank the zip.
            Exit Sub
        End If


        '*****郵便番号が取得できない場合*****
        '>>郵便番号ブランク
        txtTodoke_kokyaku_zip.Text = String.Empty

        'ＤＰＣのみの検索の事
        DrJYUSYO = JISUtility.ConvertJisToZip(txtTodoke_kokyaku_adr1.Text.Trim, txtTodoke_kokyaku_adr2.Text.Trim, txtTodoke_kokyaku_adr3.Text.Trim)

        ' The zip box was already blanked above, even if disabled, so a failed lookup leaves it
        ' empty. On a hit, the three address lines are rewritten without checking their own
        ' Enabled flags. The split differs from btnZipToAdr_Click: the second line gets
        ' D20CtyDivWadTwnVlgNme and the third gets LclAdrNme plus D62AzaChoumeNme.
        If txtTodoke_kokyaku_zip.Enabled AndAlso DBHelper.GetString(DrJYUSYO.PslNum) <> "" Then
            txtTodoke_kokyaku_zip.Text = DrJYUSYO.PslNum
            txtTodoke_kokyaku_adr1.Text = DrJYUSYO.AllPfcNme.Trim
            txtTodoke_kokyaku_adr2.Text = DrJYUSYO.D20CtyDivWadTwnVlgNme.Trim
            txtTodoke_kokyaku_adr3.Text = DrJYUSYO.LclAdrNme.Trim + DrJYUSYO.D62AzaChoumeNme.Trim
        End If

        '取得した住所に差出人情報を設定
        blnSetAdr = False
        ' If any of Kokyaku_adr1 to Kokyaku_adr3 is non-empty, all three enabled lines are
        ' overwritten, so an empty part clears its field. For example, adr1 "A" with adr2 and adr3
        ' empty leaves only "A" in the first line.
        If DBHelper.GetString(DrJYUSYO.Kokyaku_adr1) & DBHelper.GetString(DrJYUSYO.Kokyaku_adr2) & DBHelper.GetString(DrJYUSYO.Kokyaku_adr3) <> String.Empty Then
            blnSetAdr = True
        End If
        If txtTodoke_kokyaku_adr1.Enabled Then
            If blnSetAdr Then
                txtTodoke_kokyaku_adr1.Text = DBHelper.GetString(DrJYUSYO.Kokyaku_adr1)
            End If
        End If
        If txtTodoke_kokyaku_adr2.Enabled Then
            If blnSetAdr Then
                txtTodoke_kokyaku_adr2.Text = DBHelper.GetString(DrJYUSYO.Kokyaku_adr2)
            End If
        End If
        If txtTodoke_kokyaku_adr3.Enabled Then
            If blnSetAdr Then
                txtTodoke_kokyaku_adr3.Text = DBHelper.GetString(DrJYUSYO.Kokyaku_adr3)
            End If
        End If
        '大口事業所名が存在する場合は顧客１に表示
        If DBHelper.GetString(DrJYUSYO.LrgLotCliNme).Trim <> String.Empty Then
            ' Same LrgLotCliNme rule as the other lookups: the name goes into the first line and
            ' the second line is cleared.
            If txtTodoke_kokyaku1_nm.Enabled Then
                txtTodoke_kokyaku1_nm.Text = DrJYUSYO.LrgLotCliNme
            End If
            If txtTodoke_kokyaku2_nm.Enabled Then
                txtTodoke_kokyaku2_nm.Text = String.Empty
            End If
        End If

        ' The cursor is positioned only when FindByPrimaryKey returns a row; with Nothing, focus
        ' stays where it was.
        DrDpc = T070SysControl.FindByPrimaryKey()
        If Not (DrDpc Is Nothing) Then

            ' Same priority as the success path: second name, first name, then adr3, adr2 and
            ' adr1.
            If txtTodoke_kokyaku1_nm.Text <> "" Or txtTodoke_kokyaku2_nm.Text <> "" Then
                If txtTodoke_kokyaku2_nm.Text <> "" Then
                    ServiceBase.SetCursor(txtTodoke_kokyaku2_nm, 2)
                Else
                    ServiceBase.SetCursor(txtTodoke_kokyaku1_nm, 2)
                End If
            Else
                If txtTodoke_kokyaku_adr3.Text <> "" Then
                    ServiceBase.SetCursor(txtTodoke_kokyaku_adr3, 2)
                ElseIf txtTodoke_kokyaku_adr2.Text <> "" Then
                    ServiceBase.SetCursor(txtTodoke_kokyaku_adr2, 2)
                Else
                    ServiceBase.SetCursor(txtTodoke_kokyaku_adr1, 2)
                End If
            End If
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' JIS検索実行
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnTodoke_kokyaku_adr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTodoke_kokyaku_adr.Click
        Dim DrJYUSYO As T021PostalCodeList.PostalRow = New T021PostalCodeList.PostalRow
        ' Opens the search dialog in ADR_SEARCH mode, seeded with the current phone number and the
        ' raw, untrimmed address lines.
        Dim frmJyusyo As SubJyusyoForm = New SubJyusyoForm(SubJyusyoForm.SEARCH_TYPE.ADR_SEARCH, txtTodoke_kokyaku_tel.Text, txtTodoke_kokyaku_adr1.Text, txtTodoke_kokyaku_adr2.Text, txtTodoke_kokyaku_adr3.Text)
        ' Any result other than OK leaves every field unchanged.
        If frmJyusyo.ShowDialog() = Windows.Forms.DialogResult.OK Then
            DrJYUSYO = frmJyusyo.JISData
            ' The address and zip are applied when any of the four name parts is non-empty; the
            ' zip is then overwritten even if PslNum is empty.
            If DrJYUSYO.AllPfcNme & DrJYUSYO.D20CtyDivWadTwnVlgNme & DrJYUSYO.LclAdrNme & DrJYUSYO.D62AzaChoumeNme <> String.Empty Then
                If txtTodoke_kokyaku_zip.Enabled Then txtTodoke_kokyaku_zip.Text = DrJYUSYO.PslNum
                If txtTodoke_kokyaku_adr1.Enabled Then txtTodoke_kokyaku_adr1.Text = DrJYUSYO.AllPfcNme + DrJYUSYO.D20CtyDivWadTwnVlgNme
                If txtTodoke_kokyaku_adr2.Enabled Then txtTodoke_kokyaku_adr2.Text = DrJYUSYO.LclAdrNme
                If txtTodoke_kokyaku_adr3.Enabled Then txtTodoke_kokyaku_adr3.Text = DrJYUSYO.D62AzaChoumeNme
            End If

            ' This check is independent of the address test above, so a dialog row that has only
            ' LrgLotCliNme still fills the first name line.
            If DBHelper.GetString(DrJYUSYO.LrgLotCliNme).Trim <> String.Empty Then
                If txtTodoke_kokyaku1_nm.Enabled Then
                    txtTodoke_kokyaku1_nm.Text = DrJYUSYO.LrgLotCliNme
                End If
                If txtTodoke_kokyaku2_nm.Enabled Then
                    txtTodoke_kokyaku2_nm.Text = String.Empty
                End If
            End If
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        frmJyusyo.Dispose()
    End Sub

    ''' <summary>
    ''' 履歴共通画面
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRireki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRireki.Click
        ' The history dialog takes no input; the chosen row comes back through RirekiData.
        Dim frmRireki As New SubTodokesakiForm
        Dim DrRireki As T070DpcPlnTrxHer.HeadRow = New T070DpcPlnTrxHer.HeadRow

        If frmRireki.ShowDialog() = Windows.Forms.DialogResult.OK Then
            DrRireki = frmRireki.RirekiData
            If txtTodoke_kokyaku_key_cd.Enabled Then
                txtTodoke_kokyaku_key_cd.Text = DrRireki.todoke_kokyaku_key_cd
            End If
            If txtTodoke_kokyaku_tel.Enabled Then
                txtTodoke_kokyaku_tel.Text = DrRireki.todoke_kokyaku_tel
            End If
            If txtTodoke_kokyaku_zip.Enabled Then
                txtTodoke_kokyaku_zip.Text = DrRireki.todoke_kokyaku_zip
            End If
            If txtTodoke_kokyaku_adr1.Enabled Then
                txtTodoke_kokyaku_adr1.Text = DrRireki.todoke_kokyaku_adr1
            End If
            If txtTodoke_kokyaku_adr2.Enabled Then
                txtTodoke_kokyaku_adr2.Text = DrRireki.todoke_kokyaku_adr2
            End If
            If txtTodoke_kokyaku_adr3.Enabled Then
                txtTodoke_kokyaku_adr3.Text = DrRireki.todoke_kokyaku_adr3
            End If
            If txtTodoke_kokyaku1_nm.Enabled Then
                txtTodoke_kokyaku1_nm.Text = DrRireki.todoke_kokyaku1_nm
            End If
            If txtTodoke_kokyaku2_nm.Enabled Then
                txtTodoke_kokyaku2_nm.Text = DrRireki.todoke_kokyaku2_nm
            End If
            ' Unlike SetKokyakuData, the combo is set even when the stored value is empty.
            If cmbTodoke_keisho_kbn.Enabled Then
                cmbTodoke_keisho_kbn.SelectedValue = DrRireki.todoke_keisho_kbn
            End If
            If txtTodoke_mail1_adr.Enabled Then
                txtTodoke_mail1_adr.Text = DrRireki.todoke_mail1_adr
            End If
            ' Only "1" ticks the box; any other value clears it.
            If chkTodoke_kyokudome_kbn.Enabled Then
                If DrRireki.todoke_kyokudome_kbn = "1" Then
                    chkTodoke_kyokudome_kbn.Checked = True
                Else
                    chkTodoke_kyokudome_kbn.Checked = False
                End If
            End If
            '要件無し　郵便番号は変更支店名DBに戻して表示
            If txtTodoke_kyokudome_zip.Enabled Then txtTodoke_kyokudome_zip.Text = DrRireki.todoke_kyokudome_shiten_nm
            ' The test is against "0": "0" selects kbn0 and anything else, including empty,
            ' selects kbn1. This is the reverse default of SetKokyakuData.
            If rdoTodoke_kyokudomemail_kbn0.Enabled Then
                If DrRireki.todoke_kyokudomemail_kbn = "0" Then
                    rdoTodoke_kyokudomemail_kbn0.Checked = True
                Else
                    rdoTodoke_kyokudomemail_kbn1.Checked = True
                End If
            End If

            ' Same rule: only "0" selects kbn0, anything else selects kbn1.
            If rdoTodoke_haitatsumail_kbn0.Enabled Then
                If DrRireki.todoke_haitatsumail_kbn = "0" Then
                    rdoTodoke_haitatsumail_kbn0.Checked = True
                Else
                    rdoTodoke_haitatsumail_kbn1.Checked = True
                End If
            End If
            ' Same rule: only "0" selects kbn0, anything else selects kbn1.
            If rdoTodoke_saihaitatsumail_kbn0.Enabled Then
                If DrRireki.todoke_saihaitatsumail_kbn = "0" Then
                    rdoTodoke_saihaitatsumail_kbn0.Checked = True
                Else
                    rdoTodoke_saihaitatsumail_kbn1.Checked = True
                End If
            End If
        End If
        ' Disposed here for the same reason as the address search dialog.
        frmRireki.Dispose()
    End Sub

    ''' <summary>
    ''' 受領人情報 電話番号検索
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>表示項目指定対応</remarks>
    Private Sub btnTodoke_kokyaku_tel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The request record is filled from the phone box, and TELCDCALL then fills TelResult.
        Dim strDpTelno As TelCodeUtility.IN_REC_TYPE_AXS_STR = New TelCodeUtility.IN_REC_TYPE_AXS_STR
        Dim TelResult As TelCodeUtility.OUT_REC_TYPE_AXS_STR = New TelCodeUtility.OUT_REC_TYPE_AXS_STR

        strDpTelno.Telno = txtTodoke_kokyaku_tel.Text
        ' Tel_Eda is always sent as "0".
        strDpTelno.Tel_Eda = "0"
        TelCodeUtility.TELCDCALL(strDpTelno, TelResult)
        ' Only zip, first name and the first two address lines are written. The second name and
        ' the third address line keep their earlier values, so text from a previous recipient can
        ' remain next to the looked-up data.
        If txtTodoke_kokyaku_zip.Enabled Then txtTodoke_kokyaku_zip.Text = TelResult.Post_No
        If txtTodoke_kokyaku1_nm.Enabled Then txtTodoke_kokyaku1_nm.Text = TelResult.Name_Kj
        If txtTodoke_kokyaku_adr1.Enabled Then txtTodoke_kokyaku_adr1.Text = TelResult.Adrs1_Kj
        If txtTodoke_kokyaku_adr2.Enabled Then txtTodoke_kokyaku_adr2.Text = TelResult.Adrs2_Kj
    End Sub

#End Region

End Class
