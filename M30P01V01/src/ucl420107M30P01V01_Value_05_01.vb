' A user control that collects a requester customer's phone, postal code, three address lines, two
' name lines, honorific, two mail addresses and a mail-notice choice. On load it pairs each
' caption label with the inputs it governs and registers the inputs in m_Controls. The buttons
' fill these fields from one of several sources: a customer-master dialog, a postal-code lookup, a
' reverse address-to-code lookup, an address-picker dialog, or a phone lookup. Almost every write
' first checks that the target control is Enabled, so disabled fields keep their contents. After a
' lookup, two handlers move the cursor to the last non-empty name or address field.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070CliMst
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Value_05_01

    ''' <summary>
    ''' ローダーイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'デザインモードの場合は初期処理を行わずに終了
        If Me.DesignMode Then
            ' In the designer the method stops here, so none of the combo loading or control
            ' wiring below runs at design time.
            Return
        End If
        '敬称区分コンボの設定
        Me.cmbGoirai_keisho_kbn.SetItems(True)
        ' Index 1 is chosen only when the list has at least two items; setting SelectedIndex to 1
        ' on a shorter list would raise an out-of-range exception.
        If cmbGoirai_keisho_kbn.Items.Count > 1 Then
            Me.cmbGoirai_keisho_kbn.SelectedIndex = 1
        End If
        '制御関連項目の設定
        lblGoirai_kokyaku_key_cd.CommandControls.Add(txtGoirai_kokyaku_key_cd)
        lblGoirai_riyo_doitsu_kbn.CommandControls.Add(chkGoirai_riyo_doitsu_kbn)
        lblGoirai_kokyaku_tel.CommandControls.Add(txtGoirai_kokyaku_tel)
        lblGoirai_kokyaku_zip.CommandControls.Add(txtGoirai_kokyaku_zip)
        lblGoirai_kokyaku_zip.CommandControls.Add(Me.btnZipToAdr)
        lblGoirai_kokyaku_zip.CommandControls.Add(Me.btnAdrToZip)
        lblGoirai_kokyaku_adr.CommandControls.Add(txtGoirai_kokyaku_adr1)
        lblGoirai_kokyaku_adr.CommandControls.Add(txtGoirai_kokyaku_adr2)
        lblGoirai_kokyaku_adr.CommandControls.Add(txtGoirai_kokyaku_adr3)
        lblGoirai_kokyaku_adr.CommandControls.Add(btnGoirai_kokyaku_adr)
        lblGoirai_kokyaku_nm.CommandControls.Add(txtGoirai_kokyaku1_nm)
        lblGoirai_kokyaku_nm.CommandControls.Add(txtGoirai_kokyaku2_nm)
        lblGoirai_kokyaku_nm.CommandControls.Add(cmbGoirai_keisho_kbn)
        lblgoirai_mail1_adr.CommandControls.Add(txtGoirai_mail1_adr)
        lblgoirai_mail2_adr.CommandControls.Add(txtGoirai_mail2_adr)
        lblGoirai_todokemail_kbn.CommandControls.Add(rdoGoirai_todokemail_kbn0)
        lblGoirai_todokemail_kbn.CommandControls.Add(rdoGoirai_todokemail_kbn1)

        'クリアテキストクラスに設定
        Me.m_Controls.Add(Me.txtGoirai_kokyaku_key_cd)
        Me.m_Controls.Add(Me.chkGoirai_riyo_doitsu_kbn)
        Me.m_Controls.Add(Me.txtGoirai_kokyaku_tel)
        Me.m_Controls.Add(Me.txtGoirai_kokyaku_zip)
        Me.m_Controls.Add(Me.txtGoirai_kokyaku_adr1)
        Me.m_Controls.Add(Me.txtGoirai_kokyaku_adr2)
        Me.m_Controls.Add(Me.txtGoirai_kokyaku_adr3)
        Me.m_Controls.Add(Me.txtGoirai_kokyaku1_nm)
        Me.m_Controls.Add(Me.txtGoirai_kokyaku2_nm)
        Me.m_Controls.Add(Me.cmbGoirai_keisho_kbn)
        Me.m_Controls.Add(Me.txtGoirai_mail1_adr)
        Me.m_Controls.Add(Me.txtGoirai_mail2_adr)
        Me.m_Controls.Add(Me.rdoGoirai_todokemail_kbn0)
        Me.m_Controls.Add(Me.rdoGoirai_todokemail_kbn1)

    End Sub

    ''' <summary>
    ''' ご依頼主[顧客データ参照]ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnGoirai_kokyaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoirai_kokyaku.Click
        ' rowKokyaku starts as Nothing and is handed to showSubDialog; it is read only when the
        ' dialog returns OK.
        Dim subform = New SubCliMstForm("1")
        Dim rowKokyaku As Entity.T070CliMst.ProductRow
        If subform.showSubDialog(rowKokyaku) = Windows.Forms.DialogResult.OK Then
            SetKokyakuData(rowKokyaku)
        End If
    End Sub

    ''' <summary>
    ''' Copies each field of the given customer row into its matching control, skipping any control
    ''' that is disabled.
    ''' </summary>
    Public Sub SetKokyakuData(ByVal ProductRow As Entity.T070CliMst.ProductRow)

        If txtGoirai_kokyaku_key_cd.Enabled = True Then

            txtGoirai_kokyaku_key_cd.Text = ProductRow.kokyaku_key_cd
        End If

        If txtGoirai_kokyaku_tel.Enabled = True Then
            txtGoirai_kokyaku_tel.Text = ProductRow.kokyaku_tel
        End If

        If txtGoirai_kokyaku_zip.Enabled = True Then
            txtGoirai_kokyaku_zip.Text = ProductRow.kokyaku_zip
        End If

        If txtGoirai_kokyaku_adr1.Enabled = True Then
            txtGoirai_kokyaku_adr1.Text = ProductRow.kokyaku_adr1
        End If

        If txtGoirai_kokyaku_adr2.Enabled = True Then
            txtGoirai_kokyaku_adr2.Text = ProductRow.kokyaku_adr2
        End If

        If txtGoirai_kokyaku_adr3.Enabled = True Then
            txtGoirai_kokyaku_adr3.Text = ProductRow.kokyaku_adr3
        End If

        If txtGoirai_kokyaku1_nm.Enabled = True Then
            txtGoirai_kokyaku1_nm.Text = ProductRow.kokyaku1_nm
        End If

        If txtGoirai_kokyaku2_nm.Enabled = True Then
            txtGoirai_kokyaku2_nm.Text = ProductRow.kokyaku2_nm
        End If

        ' A blank keisho_kbn leaves the current selection in place, which after load is index 1,
        ' rather than clearing the combo.
        If cmbGoirai_keisho_kbn.Enabled = True And DBHelper.GetString(ProductRow.keisho_kbn) <> "" Then
            cmbGoirai_keisho_kbn.SelectedValue = ProductRow.keisho_kbn
        End If

        If txtGoirai_mail1_adr.Enabled = True Then
            txtGoirai_mail1_adr.Text = ProductRow.mail1_adr
        End If

        If txtGoirai_mail2_adr.Enabled = True Then
            txtGoirai_mail2_adr.Text = ProductRow.mail2_adr
        End If

        ' The radio pair is gated by the first button's Enabled state alone; only the value "1"
        ' selects kbn1, and any other value, blank included, selects kbn0.
        If rdoGoirai_todokemail_kbn0.Enabled = True Then

            If ProductRow.todokemail_kbn = "1" Then
                rdoGoirai_todokemail_kbn1.Checked = True
            Else
                rdoGoirai_todokemail_kbn0.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' ご依頼主[〒→住所]ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnZipToAdr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZipToAdr.Click
        ' Hyphens and underscores are stripped before the empty check, so "123-4567" becomes
        ' "1234567", while an unfilled "___-____" becomes empty, shows the error, returns focus to
        ' the zip box and stops.
        Dim zip As String = txtGoirai_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "")
        If zip = String.Empty Then
            MessageBox.Show(MessageManger.GetMessage("I0742010206"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtGoirai_kokyaku_zip.Focus()
            Return
        End If

        ' 郵便番号マスタを検索　誤差有
        Dim postalrow As Entity.T021PostalCodeList.PostalRow
        ' The same stripped value is computed again here as the lookup key.
        postalrow = Utility.JISUtility.ConvertZipToJis(txtGoirai_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))

        '見つからない場合はreturn
        If DBHelper.GetString(postalrow.AllPfcNme).Trim() = String.Empty Then
            Return
        End If

        ' The typed code is replaced by the code from the lookup, but only when the lookup
        ' returned one.
        If postalrow.PslNum <> String.Empty Then
            txtGoirai_kokyaku_zip.Text = postalrow.PslNum
        End If

        If txtGoirai_kokyaku_adr1.Enabled = True Then
            txtGoirai_kokyaku_adr1.Text = postalrow.AllPfcNme + postalrow.D20CtyDivWadTwnVlgNme
        End If

        If txtGoirai_kokyaku_adr2.Enabled = True Then
            txtGoirai_kokyaku_adr2.Text = postalrow.LclAdrNme
        End If

        If txtGoirai_kokyaku_adr3.Enabled = True Then
            txtGoirai_kokyaku_adr3.Text = postalrow.D62AzaChoumeNme
        End If

        '事業所名のセット処理
        If DBHelper.GetString(postalrow.LrgLotCliNme).Trim() <> String.Empty Then
            If txtGoirai_kokyaku1_nm.Enabled = True Then
                txtGoirai_kokyaku1_nm.Text = postalrow.LrgLotCliNme
            End If
            If txtGoirai_kokyaku2_nm.Enabled = True Then
                txtGoirai_kokyaku2_nm.Text = String.Empty
            End If
        End If

        If cmbGoirai_keisho_kbn.Enabled = True Then
            ' Any index of 1 or less is moved to 1, including 0 and -1 (nothing selected), as long
            ' as the list has two or more items; for example, 0 becomes 1 while 3 is kept.
            If cmbGoirai_keisho_kbn.Items.Count > 1 And cmbGoirai_keisho_kbn.SelectedIndex <= 1 Then
                cmbGoirai_keisho_kbn.SelectedIndex = 1
            End If
        End If

        Dim SysControlRow As DataRow = Entity.T070SysControl.FindByPrimaryKey()
        If Not SysControlRow Is Nothing Then
            If txtGoirai_kokyaku1_nm.Text <> "" Or txtGoirai_kokyaku2_nm.Text <> "" Then
                If txtGoirai_kokyaku2_nm.Text <> "" Then
                    ServiceBase.SetCursor(txtGoirai_kokyaku2_nm, 2)
                Else
                    ServiceBase.SetCursor(txtGoirai_kokyaku1_nm, 2)
                End If
            Else
                If txtGoirai_kokyaku_adr3.Text <> "" Then
                    ServiceBase.SetCursor(txtGoirai_kokyaku_adr3, 2)
                Else
                    If txtGoirai_kokyaku_adr2.Text <> "" Then
                        ServiceBase.SetCursor(txtGoirai_kokyaku_adr2, 2)
                    Else
                        ServiceBase.SetCursor(txtGoirai_kokyaku_adr1, 2)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' ご依頼主[住所→〒]ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAdrToZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdrToZip.Click
        Dim AdrValue As String = Me.txtGoirai_kokyaku_adr1.Text.Trim + Me.txtGoirai_kokyaku_adr2.Text.Trim + Me.txtGoirai_kokyaku_adr3.Text.Trim
        Dim postalrow As Entity.T021PostalCodeList.PostalRow = New Entity.T021PostalCodeList.PostalRow()
        Dim strZip As String = String.Empty

        ' The phone number and the three trimmed address lines are passed to ShrJIS_GetZip; strZip
        ' is checked afterwards, so any postal code found comes back through it.
        Call SearchJisBridge.ShrJIS_GetZip(Me.txtGoirai_kokyaku_tel.Text.Trim, _
                                           Me.txtGoirai_kokyaku_adr1.Text.Trim, _
                                           Me.txtGoirai_kokyaku_adr2.Text.Trim, _
                                           Me.txtGoirai_kokyaku_adr3.Text.Trim, _
                                           strZip)
        '郵便番号が取得できた場合
        If strZip.Trim <> String.Empty Then
            ' On success the zip box is written without an Enabled check, the cursor is placed in
            ' the same order as in btnZipToAdr, and the Return skips the fallback below.
            Me.txtGoirai_kokyaku_zip.Text = strZip
            '事業所名のセット処理
            If Me.txtGoirai_kokyaku1_nm.Text <> "" Or Me.txtGoirai_kokyaku2_nm.Text <> "" Then
                If Me.txtGoirai_kokyaku2_nm.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku2_nm, 2)
                Else
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku1_nm, 2)
                End If
            Else
                If Me.txtGoirai_kokyaku_adr3.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku_adr3, 2)
                Else
                    If Me.txtGoirai_kokyaku_adr2.Text <> "" Then
                        ServiceBase.SetCursor(Me.txtGoirai_kokyaku_adr2, 2)
                    Else
                        ServiceBase.SetCursor(Me.txtGoirai_kokyaku_adr1, 2)
                    End If
                End If
            End If
            Return
        Else
            '郵便番号が取得できなかった場合
            Me.txtGoirai_kokyaku_zip.Text = String.Empty
        End If
        ' Fallback lookup from the three address lines, run after the zip box has been cleared.
        postalrow = JISUtility.ConvertJisToZip(Me.txtGoirai_kokyaku_adr1.Text.Trim(), Me.txtGoirai_kokyaku_adr2.Text.Trim(), Me.txtGoirai_kokyaku_adr3.Text.Trim())
        If Me.txtGoirai_kokyaku_zip.Enabled = True AndAlso DBHelper.GetString(postalrow.PslNum) <> "" Then
            Me.txtGoirai_kokyaku_zip.Text = postalrow.PslNum
            Me.txtGoirai_kokyaku_adr1.Text = postalrow.AllPfcNme.Trim
            Me.txtGoirai_kokyaku_adr2.Text = postalrow.D20CtyDivWadTwnVlgNme.Trim
            Me.txtGoirai_kokyaku_adr3.Text = postalrow.LclAdrNme.Trim + postalrow.D62AzaChoumeNme.Trim
        End If

        Dim isread As Boolean = False

        If DBHelper.GetString(postalrow.Kokyaku_adr1) & DBHelper.GetString(postalrow.Kokyaku_adr2) & DBHelper.GetString(postalrow.Kokyaku_adr3) <> String.Empty Then
            isread = True
        End If

        If Me.txtGoirai_kokyaku_adr1.Enabled = True Then
            If isread = True Then
                Me.txtGoirai_kokyaku_adr1.Text = DBHelper.GetString(postalrow.Kokyaku_adr1)
            End If
        End If

        If Me.txtGoirai_kokyaku_adr2.Enabled = True Then
            If isread = True Then
                Me.txtGoirai_kokyaku_adr2.Text = DBHelper.GetString(postalrow.Kokyaku_adr2)
            End If
        End If

        If Me.txtGoirai_kokyaku_adr3.Enabled = True Then
            If isread = True Then
                Me.txtGoirai_kokyaku_adr3.Text = DBHelper.GetString(postalrow.Kokyaku_adr3)
            End If
        End If

        '事業所名のセット処理
        If DBHelper.GetString(postalrow.LrgLotCliNme).Trim() <> String.Empty Then
            If txtGoirai_kokyaku1_nm.Enabled = True Then
                txtGoirai_kokyaku1_nm.Text = postalrow.LrgLotCliNme
            End If
            If txtGoirai_kokyaku2_nm.Enabled = True Then
                txtGoirai_kokyaku2_nm.Text = String.Empty
            End If
        End If

    End Sub

    ''' <summary>
    ''' ご依頼主[住所選択]ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnGoirai_kokyaku_adr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoirai_kokyaku_adr.Click
        '郵便番号住所選択
        Dim rowyubinbango As Entity.T021PostalCodeList.PostalRow = New Entity.T021PostalCodeList.PostalRow()

        ' The picker is opened with the requester search type, and the current phone and address
        ' text serve as its starting criteria.
        Dim form As New SubJyusyoForm(SubJyusyoForm.SEARCH_TYPE.TYPE_GOIRAISAKI _
                                      , txtGoirai_kokyaku_tel.Text _
                                      , txtGoirai_kokyaku_adr1.Text _
                                      , txtGoirai_kokyaku_adr2.Text _
                                      , txtGoirai_kokyaku_adr3.Text)
        If form.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            rowyubinbango = form.JISData
            ' Fields are written only if at least one of the four address parts is non-empty; the
            ' zip box then takes PslNum even when that value is blank.
            If rowyubinbango.AllPfcNme & rowyubinbango.D20CtyDivWadTwnVlgNme & rowyubinbango.LclAdrNme & rowyubinbango.D62AzaChoumeNme <> String.Empty Then
                If Me.txtGoirai_kokyaku_zip.Enabled = True Then
                    Me.txtGoirai_kokyaku_zip.Text = rowyubinbango.PslNum
                End If
                If Me.txtGoirai_kokyaku_adr1.Enabled = True Then
                    Me.txtGoirai_kokyaku_adr1.Text = rowyubinbango.AllPfcNme & rowyubinbango.D20CtyDivWadTwnVlgNme
                End If
                If Me.txtGoirai_kokyaku_adr2.Enabled = True Then
                    Me.txtGoirai_kokyaku_adr2.Text = rowyubinbango.LclAdrNme
                End If
                If Me.txtGoirai_kokyaku_adr3.Enabled = True Then
                    Me.txtGoirai_kokyaku_adr3.Text = rowyubinbango.D62AzaChoumeNme
                End If
            End If

            '事業所名のセット処理
            If DBHelper.GetString(rowyubinbango.LrgLotCliNme).Trim() <> String.Empty Then
                If txtGoirai_kokyaku1_nm.Enabled = True Then
                    txtGoirai_kokyaku1_nm.Text = rowyubinbango.LrgLotCliNme
                End If
                If txtGoirai_kokyaku2_nm.Enabled = True Then
                    txtGoirai_kokyaku2_nm.Text = String.Empty
                End If
            End If

        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released
        ' explicitly here.
        form.Dispose()
    End Sub

    ''' <summary>
    ''' ご依頼主[電話住所選択]ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnGoirai_kokyaku_tel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The lookup takes the phone text with branch "0" and returns its result in OutData.
        Dim InData As New TelCodeUtility.IN_REC_TYPE_AXS_STR()
        Dim OutData As New TelCodeUtility.OUT_REC_TYPE_AXS_STR()

        InData.Telno = Me.txtGoirai_kokyaku_tel.Text
        InData.Tel_Eda = "0"

        TelCodeUtility.TELCDCALL(InData, OutData)
        '結果を戻す

        If Me.txtGoirai_kokyaku_zip.Enabled = True Then
            Me.txtGoirai_kokyaku_zip.Text = OutData.Post_No

        End If
        If Me.txtGoirai_kokyaku1_nm.Enabled = True Then
            Me.txtGoirai_kokyaku1_nm.Text = OutData.Name_Kj
        End If
        If Me.txtGoirai_kokyaku_adr1.Enabled = True Then
            Me.txtGoirai_kokyaku_adr1.Text = OutData.Adrs1_Kj
        End If
        If Me.txtGoirai_kokyaku_adr2.Enabled = True Then
            Me.txtGoirai_kokyaku_adr2.Text = OutData.Adrs2_Kj
        End If
    End Sub


End Class
