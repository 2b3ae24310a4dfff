Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Public Class ucl420107M30P01V01_Value_05

    ''' <summary>
    ''' The setup runs only at run time: in the designer DesignMode is True, so no items are loaded
    ''' and nothing is registered.
    ''' </summary>
    Private Sub goirai_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If DesignMode = False Then

            '敬称コンボボックスをセット                
            cmbGoirai_keisho_kbn.SetItems(True)

            'グループ化
            lblGoirai_kokyaku_key_cd.CommandControls.Add(txtGoirai_kokyaku_key_cd)
            lblGoirai_riyo_doitsu_kbn.CommandControls.Add(chkGoirai_riyo_doitsu_kbn)
            lblGoirai_kokyaku_tel.CommandControls.Add(txtGoirai_kokyaku_tel)

            ' The zip label owns both lookup buttons as well as the zip box, and the address label
            ' owns the address picker button, so each button is grouped with the row it fills.
            lblGoirai_kokyaku_zip.CommandControls.Add(txtGoirai_kokyaku_zip)
            lblGoirai_kokyaku_zip.CommandControls.Add(btnZipToAdr)
            lblGoirai_kokyaku_zip.CommandControls.Add(btnAdrToZip)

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

            lblGoirai_todokehagaki_kbn.CommandControls.Add(rdoGoirai_todokehagaki_kbn0)
            lblGoirai_todokehagaki_kbn.CommandControls.Add(rdoGoirai_todokehagaki_kbn1)

            '各コントロールをリストに追加
            Me.m_Controls.Add(txtGoirai_kokyaku_key_cd)
            ' m_Controls receives only the sixteen inputs that carry values; none of the three
            ' buttons grouped above is added.
            Me.m_Controls.Add(chkGoirai_riyo_doitsu_kbn)
            Me.m_Controls.Add(txtGoirai_kokyaku_tel)
            Me.m_Controls.Add(txtGoirai_kokyaku_zip)
            Me.m_Controls.Add(txtGoirai_kokyaku_adr1)
            Me.m_Controls.Add(txtGoirai_kokyaku_adr2)
            Me.m_Controls.Add(txtGoirai_kokyaku_adr3)
            Me.m_Controls.Add(txtGoirai_kokyaku1_nm)
            Me.m_Controls.Add(txtGoirai_kokyaku2_nm)
            Me.m_Controls.Add(cmbGoirai_keisho_kbn)
            Me.m_Controls.Add(txtGoirai_mail1_adr)
            Me.m_Controls.Add(txtGoirai_mail2_adr)
            Me.m_Controls.Add(rdoGoirai_todokemail_kbn0)
            Me.m_Controls.Add(rdoGoirai_todokemail_kbn1)
            Me.m_Controls.Add(rdoGoirai_todokehagaki_kbn0)
            Me.m_Controls.Add(rdoGoirai_todokehagaki_kbn1)

        End If

    End Sub


    ''' <summary>
    '''  'ご依頼⼈の住所、顧客名称、郵便番号、ＴＥＬへの顧客情報セット
    ''' </summary>
    ''' <param name="ProductRow"></param>
    ''' <remarks></remarks>
    Public Sub SetKokyakuData(ByVal ProductRow As T070CliMst.ProductRow)


        'ご依頼⼈情報セット
        If txtGoirai_kokyaku_key_cd.Enabled = True Then txtGoirai_kokyaku_key_cd.Text = ProductRow.kokyaku_key_cd
        ' Each field is copied only when its control is enabled, so a disabled field keeps its
        ' current text instead of taking the row's value.
        If txtGoirai_kokyaku_tel.Enabled = True Then txtGoirai_kokyaku_tel.Text = ProductRow.kokyaku_tel
        If txtGoirai_kokyaku_zip.Enabled = True Then txtGoirai_kokyaku_zip.Text = ProductRow.kokyaku_zip
        If txtGoirai_kokyaku_adr1.Enabled = True Then txtGoirai_kokyaku_adr1.Text = ProductRow.kokyaku_adr1
        If txtGoirai_kokyaku_adr2.Enabled = True Then txtGoirai_kokyaku_adr2.Text = ProductRow.kokyaku_adr2
        If txtGoirai_kokyaku_adr3.Enabled = True Then txtGoirai_kokyaku_adr3.Text = ProductRow.kokyaku_adr3
        If txtGoirai_kokyaku1_nm.Enabled = True Then txtGoirai_kokyaku1_nm.Text = ProductRow.kokyaku1_nm
        If txtGoirai_kokyaku2_nm.Enabled = True Then txtGoirai_kokyaku2_nm.Text = ProductRow.kokyaku2_nm
        ' VB's And evaluates both sides, so GetString always runs; the string test against Nothing
        ' is also true for an empty string in VB, so an empty or null keisho_kbn leaves the
        ' current honorific selected.
        If cmbGoirai_keisho_kbn.Enabled = True And DBHelper.GetString(ProductRow.keisho_kbn) <> Nothing Then cmbGoirai_keisho_kbn.SelectedValue = ProductRow.keisho_kbn
        If txtGoirai_mail1_adr.Enabled = True Then txtGoirai_mail1_adr.Text = ProductRow.mail1_adr
        If txtGoirai_mail2_adr.Enabled = True Then txtGoirai_mail2_adr.Text = ProductRow.mail2_adr

        ' Only the first radio's Enabled state gates the pair. The value "1" checks button 1, and
        ' any other value, including an empty one, checks button 0, so an enabled pair always ends
        ' with one button set.
        If rdoGoirai_todokemail_kbn0.Enabled Then
            If ProductRow.todokemail_kbn = "1" Then
                rdoGoirai_todokemail_kbn1.Checked = True
            Else
                rdoGoirai_todokemail_kbn0.Checked = True
            End If
        End If

        ' Postcard notification pair, using the same rule: "1" checks button 1, and anything else
        ' checks button 0.
        If rdoGoirai_todokehagaki_kbn0.Enabled Then
            If ProductRow.todokehagaki_kbn = "1" Then
                rdoGoirai_todokehagaki_kbn1.Checked = True
            Else
                rdoGoirai_todokehagaki_kbn0.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' ご依頼主の郵便番号から住所検索する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnZipToAdr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZipToAdr.Click

        Dim TmpZipCode As String
        Dim RowExists As DataRow
        Dim Postal As T021PostalCodeList.PostalRow

        ' Hyphens and underscores from the masked input are removed before the empty check, so
        ' "123-4567" becomes "1234567" and a mask holding only placeholders becomes empty.
        TmpZipCode = txtGoirai_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "")

        Postal = New T021PostalCodeList.PostalRow

        ' An empty code shows the message, puts focus back on the zip box and leaves every other
        ' field untouched.
        If TmpZipCode = String.Empty Then
            MessageBox.Show(MessageManger.GetMessage("I0742010206"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            txtGoirai_kokyaku_zip.Focus()
            Exit Sub
        Else
            ' The same normalized digits are sent again to the zip-to-JIS conversion, which
            ' returns a postal row.
            Postal = JISUtility.ConvertZipToJis(txtGoirai_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))
        End If

        ' A blank prefecture name counts as "not found": the handler exits quietly, without a
        ' message and without moving the cursor.
        If DBHelper.GetString(Postal.AllPfcNme).Trim = String.Empty Then
            Exit Sub
        Else

            ' The zip box is overwritten with the code the lookup returned, so the normalized form
            ' replaces what was typed.
            If Not Postal.PslNum = String.Empty Then
                txtGoirai_kokyaku_zip.Text = Postal.PslNum
            End If

            If txtGoirai_kokyaku_adr1.Enabled = True Then txtGoirai_kokyaku_adr1.Text = Postal.AllPfcNme & Postal.D20CtyDivWadTwnVlgNme
            If txtGoirai_kokyaku_adr2.Enabled = True Then txtGoirai_kokyaku_adr2.Text = Postal.LclAdrNme
            If txtGoirai_kokyaku_adr3.Enabled = True Then txtGoirai_kokyaku_adr3.Text = Postal.D62AzaChoumeNme

            ' The large-lot client name replaces the customer name only when it is present;
            ' otherwise the typed names stay.
            If DBHelper.GetString(Postal.LrgLotCliNme).Trim <> String.Empty Then
                If txtGoirai_kokyaku1_nm.Enabled = True Then
                    txtGoirai_kokyaku1_nm.Text = Postal.LrgLotCliNme
                End If
                If txtGoirai_kokyaku2_nm.Enabled = True Then
                    txtGoirai_kokyaku2_nm.Text = String.Empty
                End If
            End If

            ' The cursor moves only when a system control row exists; without one the lookup still
            ' fills the fields but focus stays where it was.
            RowExists = Entity.T070SysControl.FindByPrimaryKey()

            If RowExists IsNot Nothing Then

                If txtGoirai_kokyaku1_nm.Text <> "" Or txtGoirai_kokyaku2_nm.Text <> "" Then
                    If txtGoirai_kokyaku2_nm.Text <> "" Then
                        ServiceBase.SetCursor(txtGoirai_kokyaku2_nm, 2)
                    Else
                        ServiceBase.SetCursor(txtGoirai_kokyaku1_nm, 2)
                    End If
                Else
                    'カーソル移動
                    If txtGoirai_kokyaku_adr3.Text <> "" Then
                        ServiceBase.SetCursor(txtGoirai_kokyaku_adr3, 2)
                    ElseIf txtGoirai_kokyaku_adr2.Text <> "" Then
                        ServiceBase.SetCursor(txtGoirai_kokyaku_adr2, 2)
                    Else
                        ServiceBase.SetCursor(txtGoirai_kokyaku_adr1, 2)
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' ご依頼主の住所から郵便番号検索する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAdrToZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdrToZip.Click
        Dim Postal As T021PostalCodeList.PostalRow
        Dim bAdr As Boolean
        Dim strIn As String
        Dim strZip As String

        strIn = Me.txtGoirai_kokyaku_adr1.Text.Trim() + Me.txtGoirai_kokyaku_adr2.Text.Trim() + Me.txtGoirai_kokyaku_adr3.Text.Trim()

        Postal = New T021PostalCodeList.PostalRow
        strZip = String.Empty
        ' strZip starts empty and is read back after the call, so a lookup that writes nothing to
        ' it sends control to the fallback branch below.
        SearchJisBridge.ShrJIS_GetZip(Me.txtGoirai_kokyaku_tel.Text.Trim, _
                                      Me.txtGoirai_kokyaku_adr1.Text.Trim, _
                                      Me.txtGoirai_kokyaku_adr2.Text.Trim, _
                                      Me.txtGoirai_kokyaku_adr3.Text.Trim, _
                                        strZip)


        ' When the lookup returns a code, only the zip box changes; the address and name fields
        ' keep the user's text, and then the cursor follows the same priority as the
        ' zip-to-address search.
        If strZip.Trim <> String.Empty Then
            'ファンクションで郵便番号検索した場合
            Me.txtGoirai_kokyaku_zip.Text = strZip

            If txtGoirai_kokyaku1_nm.Text <> "" Or txtGoirai_kokyaku2_nm.Text <> "" Then
                If txtGoirai_kokyaku2_nm.Text <> "" Then
                    ServiceBase.SetCursor(txtGoirai_kokyaku2_nm, 2)
                Else
                    ServiceBase.SetCursor(txtGoirai_kokyaku1_nm, 2)
                End If
            Else
                'カーソル移動
                If txtGoirai_kokyaku_adr3.Text <> "" Then
                    ServiceBase.SetCursor(txtGoirai_kokyaku_adr3, 2)
                ElseIf txtGoirai_kokyaku_adr2.Text <> "" Then
                    ServiceBase.SetCursor(txtGoirai_kokyaku_adr2, 2)
                Else
                    ServiceBase.SetCursor(txtGoirai_kokyaku_adr1, 2)
                End If
            End If


        Else
            'ファンクションで郵便番号検索できない場合

            Me.txtGoirai_kokyaku_zip.Text = String.Empty
            ' Fallback path: the zip box has just been cleared, so if this conversion also finds
            ' nothing the zip stays empty.
            Postal = JISUtility.ConvertJisToZip(Me.txtGoirai_kokyaku_adr1.Text.Trim, Me.txtGoirai_kokyaku_adr2.Text.Trim, Me.txtGoirai_kokyaku_adr3.Text.Trim)

            If txtGoirai_kokyaku_zip.Enabled Then
                If DBHelper.GetString(Postal.PslNum) <> "" Then
                    Me.txtGoirai_kokyaku_zip.Text = Postal.PslNum
                    Me.txtGoirai_kokyaku_adr1.Text = Postal.AllPfcNme.Trim
                    Me.txtGoirai_kokyaku_adr2.Text = Postal.D20CtyDivWadTwnVlgNme.Trim
                    Me.txtGoirai_kokyaku_adr3.Text = Postal.LclAdrNme.Trim + Postal.D62AzaChoumeNme.Trim
                End If
            End If

            '住所変換後の住所と、入力された住所が異なった場合は変換後の住所に上書きする
            '⼊⼒された住所に対して有効な郵便番号がない場合には、 ⼊⼒された住所をそのまま登録する必要がある。
            '郵便番号が変換できない場合でも、住所の再検索をする必要がある。
            bAdr = False
            ' bAdr becomes True when any of the three returned address parts is non-empty. In that
            ' case those parts override the address lines below, even text just written from the
            ' postal number, and an address the conversion does not return is kept as typed.
            If DBHelper.GetString(Postal.Kokyaku_adr1) & DBHelper.GetString(Postal.Kokyaku_adr2) & DBHelper.GetString(Postal.Kokyaku_adr3) <> "" Then
                bAdr = True
            End If

            If Me.txtGoirai_kokyaku_adr1.Enabled Then
                If bAdr = True Then
                    Me.txtGoirai_kokyaku_adr1.Text = DBHelper.GetString(Postal.Kokyaku_adr1)
                End If
            End If
            If Me.txtGoirai_kokyaku_adr2.Enabled Then
                If bAdr = True Then
                    Me.txtGoirai_kokyaku_adr2.Text = DBHelper.GetString(Postal.Kokyaku_adr2)

                End If
            End If
            If Me.txtGoirai_kokyaku_adr3.Enabled Then
                If bAdr = True Then
                    Me.txtGoirai_kokyaku_adr3.Text = DBHelper.GetString(Postal.Kokyaku_adr3)
                End If
            End If

            ' The large-lot name check runs whether or not a postal number was found.
            If DBHelper.GetString(Postal.LrgLotCliNme).Trim <> String.Empty Then

                If txtGoirai_kokyaku1_nm.Enabled = True Then
                    txtGoirai_kokyaku1_nm.Text = Postal.LrgLotCliNme
                End If
                If txtGoirai_kokyaku2_nm.Enabled = True Then
                    txtGoirai_kokyaku2_nm.Text = String.Empty
                End If

            End If
        End If

    End Sub


    ''' <summary>
    ''' ご依頼主の住所選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnGoirai_kokyaku_adr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoirai_kokyaku_adr.Click

        Dim Postal As T021PostalCodeList.PostalRow
        Postal = New T021PostalCodeList.PostalRow

        ' The picker opens in JIS search mode, pre-filled with the current telephone and address
        ' text, so the user starts from what is already entered.
        Dim Form As New SubJyusyoForm(SubJyusyoForm.SEARCH_TYPE.JIS, Me.txtGoirai_kokyaku_tel.Text, Me.txtGoirai_kokyaku_adr1.Text, Me.txtGoirai_kokyaku_adr2.Text, Me.txtGoirai_kokyaku_adr3.Text)

        ' Fields change only when the dialog returns OK; any other result leaves the section
        ' unchanged.
        If Form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Postal = Form.JISData
            ' The address is applied only if at least one of its four parts is non-empty. The zip
            ' box is then set to PslNum even when that value is empty.
            If Postal.AllPfcNme & Postal.D20CtyDivWadTwnVlgNme & Postal.LclAdrNme & Postal.D62AzaChoumeNme <> "" Then
                If txtGoirai_kokyaku_zip.Enabled = True Then txtGoirai_kokyaku_zip.Text = Postal.PslNum
                If txtGoirai_kokyaku_adr1.Enabled = True Then txtGoirai_kokyaku_adr1.Text = Postal.AllPfcNme & Postal.D20CtyDivWadTwnVlgNme
                If txtGoirai_kokyaku_adr2.Enabled = True Then txtGoirai_kokyaku_adr2.Text = Postal.LclAdrNme
                If txtGoirai_kokyaku_adr3.Enabled = True Then txtGoirai_kokyaku_adr3.Text = Postal.D62AzaChoumeNme
            End If

            ' The name check runs independently of the address check above, so a selection with a
            ' large-lot name but no address parts still replaces the name.
            If DBHelper.GetString(Postal.LrgLotCliNme).Trim <> String.Empty Then
                If txtGoirai_kokyaku1_nm.Enabled = True Then
                    txtGoirai_kokyaku1_nm.Text = Postal.LrgLotCliNme
                End If
                If txtGoirai_kokyaku2_nm.Enabled = True Then
                    txtGoirai_kokyaku2_nm.Text = String.Empty
                End If
            End If
        End If

        ' A form shown with ShowDialog is not disposed when it closes, so it is released here on
        ' both the OK and the cancel path.
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' ご依頼主の電話番号からデータ取得する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnGoirai_kokyaku_tel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim INREC_DATA As TelCodeUtility.IN_REC_TYPE_AXS_STR
        Dim OUTREC_DATA As TelCodeUtility.OUT_REC_TYPE_AXS_STR
        INREC_DATA = New TelCodeUtility.IN_REC_TYPE_AXS_STR
        OUTREC_DATA = New TelCodeUtility.OUT_REC_TYPE_AXS_STR
        INREC_DATA.Telno = Me.txtGoirai_kokyaku_tel.Text
        INREC_DATA.Tel_Eda = "0" '枝番は0固定'

        TelCodeUtility.TELCDCALL(INREC_DATA, OUTREC_DATA)

        If txtGoirai_kokyaku_zip.Enabled = True Then txtGoirai_kokyaku_zip.Text = OUTREC_DATA.Post_No
        If txtGoirai_kokyaku1_nm.Enabled = True Then txtGoirai_kokyaku1_nm.Text = OUTREC_DATA.Name_Kj
        If txtGoirai_kokyaku_adr1.Enabled = True Then txtGoirai_kokyaku_adr1.Text = OUTREC_DATA.Adrs1_Kj
        If txtGoirai_kokyaku_adr2.Enabled = True Then txtGoirai_kokyaku_adr2.Text = OUTREC_DATA.Adrs2_Kj

    End Sub
End Class
