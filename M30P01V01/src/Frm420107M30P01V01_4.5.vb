Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.M11P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Partial Public Class Frm420107M30P01V01_4
    Inherits BaseTempForm

    ''' <summary>
    ''' Validates one control as it is left or entered. Each branch shows its own message, and
    ''' False rejects the entry.
    ''' </summary>
    Protected Overrides Function CheckItem(argControl As IControlEx) As Boolean
        ' Dispatches on the Id of the control being checked. The Case list is tried in order and
        ' the first matching Id wins. An Id listed nowhere leaves the block and reaches the Return
        ' True at the end.
        Select Case argControl.Id
            ' This case accepts the template header. On success it loads or defaults the page
            ' data, moves GroupID from 1 to 2 and sets AcceptHeader to True. btnClear_Click sets
            ' the reverse: GroupID 1 and AcceptHeader False.
            Case cmbTemplate.Id
                ' The template header is validated only while group 1 is active and
                ' ProcessMode1 is nonzero. Otherwise it passes.
                If GroupID <> 1 Then
                    ' Whenever GroupID is not 1, for example after this case has moved it to 2,
                    ' checking the combo again passes at once. The loading sequence below does not
                    ' run a second time until GroupID is 1 again, as btnClear_Click sets it.
                    Return True
                End If
                If ProcessMode1 = 0 Then
                    ' With ProcessMode1 at 0 the header is neither validated nor loaded, and
                    ' GroupID stays 1.
                    Return True
                End If
                ' Trim makes a name made only of spaces count as blank. Rejecting here returns
                ' before GroupID, ProcessMode or AcceptHeader are touched.
                If cmbTemplate.Text.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019030", "テンプレート名称"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
                ' Any nonzero ProcessMode1 other than 1 is treated as edit mode.
                If ProcessMode1 = 1 Then
                    ProcessMode = 1
                Else
                    ProcessMode = 2
                End If
                ' Only a new template is checked for a clashing name. In edit mode the typed text
                ' may equal a listed entry.
                If ProcessMode = 1 Then
                    ' New names are compared with column 0 of every listed template. Equals is
                    ' exact: ordinal, case-sensitive and untrimmed.
                    For Each drv As DataRowView In cmbTemplate.Items
                        ' The items are the DataRowView rows of the combo's data source, which
                        ' btnClear_Click binds to the table from GetTemplateList("1", "04"). Only
                        ' column 0 of each row is compared, so a match in any other column does
                        ' not count as a clash.
                        If DBHelper.GetString(drv(0)).Equals(cmbTemplate.Text) Then
                            ' The loop stops at the first clash. ProcessMode has already been set
                            ' to 1, but none of the loading steps below has run.
                            MessageBox.Show(MessageManger.GetMessage("E0742019007"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    Next
                End If
                ' With nothing selected in the combo, both the stored-template lookup and
                ' SetPageData are skipped. ProcessMode then stays as it was derived from
                ' ProcessMode1 above.
                If cmbTemplate.SelectedValue IsNot Nothing Then
                    ' The key is the current member ID, the PC ID and the selected value read as a
                    ' string. A template saved under another member or PC is not found, so it does
                    ' not force edit mode.
                    Dim drTemplate As DataRow = T070DTplpcPlnTrxHer.FindByPrimaryKey(SystemContext.ComMemberID, SystemContext.ComPcID, DBHelper.GetString(cmbTemplate.SelectedValue))
                    If drTemplate IsNot Nothing Then
                        ' A selected value that matches a stored template for this member and
                        ' PC forces edit mode (2), even when ProcessMode1 asked for a new one.
                        ProcessMode = 2
                    End If
                    ' SetPageData is reached only inside this block. Edit mode with no selected
                    ' item therefore goes on to the settings calls without loading page data.
                    If ProcessMode = 2 Then
                        Me.service.SetPageData()
                    End If
                End If
                ' Settings are reset first in both modes. A new template then gets default
                ' data and a second SetDefaultSetting(True) on top.
                Me.service.SetDefaultSetting()
                If ProcessMode = 1 Then
                    Me.service.SetDefaultData()
                    Me.service.SetDefaultSetting(True)
                End If
                ' Moving to group 2 happens only after the header is accepted. The calls below
                ' refresh dependent controls for the loaded or defaulted data.
                GroupID = 2
                ' btnClear_Click makes the same call with GroupID 1. Here it switches the group
                ' enable states to the detail group before the dependent controls are refreshed.
                fnc.SetGroupStatus(GroupID)
                If ProcessMode = 2 Then
                    ' Template "04"'s default cannot be deleted, so the delete button is
                    ' turned off for it.
                    If Me.service.CheckDefaultTemplate("04", DBHelper.GetString(cmbTemplate.SelectedValue)) Then
                        ' Nothing in this method turns the delete button back on. A non-default
                        ' template leaves it in whatever state it already had.
                        btnDelete.Enabled = False
                    End If
                End If
                ' The handlers are called directly with Nothing for sender and e, which they never
                ' read, so each one replays its enable rules against the values just loaded or
                ' defaulted. This one sets the cash-on-delivery amount fields and kakitome sbt3
                ' from the daibiki radio and then runs ShiteibasyoCheck.
                RadioMotochakuCheckChanged(Nothing, Nothing)
                If ProcessMode = 1 Then
                    ' The print-count combo is rebuilt from GetDataForPrintNo only for a new
                    ' template. In edit mode this rebuild is skipped.
                    SetPrintNoControl(Nothing, Nothing)
                End If
                ' Refreshes the set-product group from its code before SetSetShohin runs further
                ' down.
                Ucl420107M30P01V01_Value_151.SetView()
                ' Unless kakitome sbt2 is checked, this disables and empties txtSongaiyosyo_amn,
                ' so a loaded insured amount is kept only together with that choice.
                SettxtSongaiyosyo_amn_Enabled(Nothing, Nothing)
                Me.service.SetSetShohin()
                ' This runs after RadioMotochakuCheckChanged. Every postal-type branch also sets
                ' kakitome sbt3, and types 5 to 9 force daibiki back to sbt0, so this later call
                ' decides the final state of those radios and runs ShiteibasyoCheck a second time.
                RadioYubinChanged(Nothing, Nothing)
                Me.service.SetMailEnable()
                Me.service.SetTodokeGroup()
                Ucl420107M30P01V01_Value_041.CheckKyokudome()
                ' Focus moves to the shipping date. Its own case further down limits that date to
                ' a configured number of days from today.
                Ucl420107M30P01V01_Value_01_021.txtHaisoyoteidd_ymd.SetFocus()
                ' AcceptHeader is set last, so it becomes True only after every refresh call above
                ' has returned. An exception in any of them leaves it as it was.
                AcceptHeader = True

            ' Only trims the management number. It never rejects.
            Case Ucl420107M30P01V01_Value_01_021.txtOkyakusama_kanri_no.Id
                ' Surrounding spaces are removed from the management number in place. The case
                ' then falls through to the final Return True.
                Dim sKaki As String = Ucl420107M30P01V01_Value_01_021.txtOkyakusama_kanri_no.Text
                Ucl420107M30P01V01_Value_01_021.txtOkyakusama_kanri_no.Text = sKaki.Trim

            Case Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Id
                ' This variable is filled and read only in the leave path below. The Enter path
                ' never looks the code up.
                Dim strTodokeGroupName As String

                ' On Enter a blank code clears the name and re-enables the recipient controls.
                ' A nonblank code is not looked up on Enter and falls to True.
                If IsEnterAction Then
                    If Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Text.Trim = String.Empty Then
                        Ucl420107M30P01V01_Value_141.lblTodoke_group_nm.Text = String.Empty
                        Ucl420107M30P01V01_Value_041.SetControls(True)
                        Return True
                    End If
                Else

                    With Ucl420107M30P01V01_Value_141
                        ' When the field is left, a blank code is handled as on Enter: the name is
                        ' cleared and SetControls(True) re-enables the recipient controls.
                        If .txtTodoke_group_cd.Text.Trim = String.Empty Then
                            .lblTodoke_group_nm.Text = String.Empty
                            Ucl420107M30P01V01_Value_041.SetControls(True)
                            Return True
                        End If
                        ' The code is passed as typed, untrimmed, to the group master lookup.
                        strTodokeGroupName = T070GrpDlivryPlcMst.GetTodokeGroupNm(.txtTodoke_group_cd.Text)
                        ' An empty name from the master means the group code does not exist.
                        If strTodokeGroupName = String.Empty Then
                            .lblTodoke_group_nm.Text = String.Empty
                            Dim message As String = MessageManger.GetMessage("E0742019004", "お届け先グループコード")
                            MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            ' The name label is cleared before the rejection, so a name from an
                            ' earlier valid code is not left beside an unknown one.
                            Return False
                        Else
                            ' The master is queried a second time with the same code instead of
                            ' reusing strTodokeGroupName. The SetControls(False) that follows is
                            ' the same call btnTodoke_group_cd_Click makes after a group is
                            ' picked.
                            .lblTodoke_group_nm.Text = T070GrpDlivryPlcMst.GetTodokeGroupNm(.txtTodoke_group_cd.Text)
                            Ucl420107M30P01V01_Value_041.SetControls(False)
                        End If
                    End With

                End If
                ' Both the Enter path with a nonblank code and a successful lookup end here.
                Return True
            Case Ucl420107M30P01V01_Value_151.txtSetshohin_cd.Id
                With Ucl420107M30P01V01_Value_151
                    ' A blank set code clears its name and calls SetView(True) on the product
                    ' group. A valid one calls SetView(False) on it.
                    If .txtSetshohin_cd.Text.Trim = String.Empty Then
                        .lblSetshohin_nm.Text = String.Empty
                        ' Value_151's SetView is called without an argument. The product group is
                        ' made visible again with SetView(True), which reverses the SetView(False)
                        ' applied for a valid code.
                        .SetView()
                        Ucl420107M30P01V01_Value_07_031.SetView(True)
                        Return True
                    End If
                    ' An empty name from the set-product master means the code is unknown.
                    Dim strSetshohin_nm As String = T070GrpPdtMst.GetSetShohinNm(.txtSetshohin_cd.Text)
                    If strSetshohin_nm = String.Empty Then
                        .lblSetshohin_nm.Text = String.Empty
                        ' The product group is restored before the error box appears, so a
                        ' rejected set code does not leave it hidden.
                        Ucl420107M30P01V01_Value_07_031.SetView(True)
                        Dim message As String = MessageManger.GetMessage("E0742019004", "セット商品コード")
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                    ' The master is read again for the label instead of reusing strSetshohin_nm.
                    ' Unlike btnSetshohin_cd_Click, this path hides Value_07_03 without calling
                    ' ClearView on it, so its current values are kept.
                    .lblSetshohin_nm.Text = T070GrpPdtMst.GetSetShohinNm(.txtSetshohin_cd.Text)
                    .SetView()
                    Ucl420107M30P01V01_Value_07_031.SetView(False)
                End With
            ' The goods amount and the tax amount are checked as a pair, whichever of the two
            ' fields is being left.
            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Id
                With Ucl420107M30P01V01_Value_031
                    ' Both blank means no cash-on-delivery amount, so the field is accepted
                    ' without parsing.
                    If .txtDaibiki_shinadai_kingaku.Text = String.Empty And .txtDaibiki_shinashohizei_kingaku.Text = String.Empty Then
                        Return True
                    End If
                    ' When daibiki is off, RadioMotochakuCheckChanged has set both texts to "0".
                    ' They then convert to 0 and pass at the next check.
                    Dim iDaibikiShinadai_kingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                    Dim iDaibikiShinashohizei_kingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)

                    If iDaibikiShinadai_kingaku = 0 And iDaibikiShinashohizei_kingaku = 0 Then
                        Return True
                    End If

                    ' A zero goods amount passes on this field even when tax is set. Goods 0 with
                    ' tax 50 passes here, but the same pair fails when the tax field is checked.
                    If iDaibikiShinadai_kingaku = 0 Then
                        Return True
                    End If

                    ' Tax may equal the goods amount but not exceed it. Goods 1000 with tax
                    ' 1000 passes; tax 1001 fails.
                    If iDaibikiShinashohizei_kingaku > iDaibikiShinadai_kingaku Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019024"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With
            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Id
                With Ucl420107M30P01V01_Value_031
                    ' Mirrors the goods-amount check, except that goods 0 with nonzero tax is
                    ' compared here and fails.
                    If .txtDaibiki_shinadai_kingaku.Text = String.Empty And .txtDaibiki_shinashohizei_kingaku.Text = String.Empty Then
                        Return True
                    End If
                    Dim iDaibikiShinadai_kingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                    Dim iDaibikiShinashohizei_kingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)

                    If iDaibikiShinadai_kingaku = 0 And iDaibikiShinashohizei_kingaku = 0 Then
                        Return True
                    End If

                    ' Goods 800 with tax 80 passes. Goods 0 with tax 50 fails because 50 is
                    ' greater than 0.
                    If iDaibikiShinashohizei_kingaku > iDaibikiShinadai_kingaku Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019024"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With
            ' The product name is resolved against the product master in one of two paths chosen
            ' by m_IsCheckGroup. The paths differ in whether InitShohinNm runs and in how an
            ' unmatched name is treated.
            Case Ucl420107M30P01V01_Value_07_031.txtShohin_nm.Id
                With Ucl420107M30P01V01_Value_07_031
                    ' During a group pass, a name that still equals the stored shohin_nm is
                    ' not looked up again.
                    If m_IsCheckGroup Then
                        ' The comparison is exact, so a name that differs only in spaces or case
                        ' is looked up again.
                        If .shohin_nm = Ucl420107M30P01V01_Value_07_031.txtShohin_nm.Text Then
                            Return True
                        End If
                    End If

                    ' A blank name empties the whole product view with ClearView and passes
                    ' without a lookup.
                    If Ucl420107M30P01V01_Value_07_031.txtShohin_nm.Text.Trim = String.Empty Then
                        Ucl420107M30P01V01_Value_07_031.ClearView()
                        Return True
                    End If

                    If Not m_IsCheckGroup Then
                        ' The typed name goes to the master lookup untrimmed.
                        Dim dtTptmst As DataTable = T070PdtMst.GetShohinDataFromName(Ucl420107M30P01V01_Value_07_031.txtShohin_nm.Text)

                        ' An unmatched name is kept as free text: the values are cleared and
                        ' the typed name is stored in shohin_nm.
                        If dtTptmst.Rows.Count <= 0 Then
                            Ucl420107M30P01V01_Value_07_031.ClearValue()
                            Ucl420107M30P01V01_Value_07_031.shohin_nm = Ucl420107M30P01V01_Value_07_031.txtShohin_nm.Text
                        End If

                        If dtTptmst.Rows.Count > 0 Then
                            Dim drfoundData As T070PdtMst.ProductRow = Nothing
                            ' Exactly one match is applied at once, without showing a picker.
                            If dtTptmst.Rows.Count = 1 Then
                                drfoundData = T070PdtMst.GetPostRow(dtTptmst.Rows(0))
                                ' SetValue runs before the limit check, so a product rejected for
                                ' its total is already on screen when False is returned.
                                Ucl420107M30P01V01_Value_07_031.SetValue(drfoundData)
                                Dim d_suryo As Decimal = DBHelper.GetDecimal(drfoundData.shohin_tanka) * DBHelper.GetDecimal(drfoundData.shohin_suryo)

                                ' 2147483647 is Integer.MaxValue. Unit price times quantity
                                ' above it is rejected, for example 100000 × 30000 =
                                ' 3,000,000,000. The product is formed in Decimal so the
                                ' multiply itself does not overflow.
                                If DBHelper.GetDecimal(d_suryo) > 2147483647 Then
                                    MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    ' Returning here skips InitShohinNm, so the service is not
                                    ' given the rejected product.
                                    Return False
                                End If
                                ' InitShohinNm runs only outside a group pass. The group-pass
                                ' branch below sets values without it.
                                Me.service.InitShohinNm(drfoundData)
                            Else
                                ' With several matches and a product code already set, the
                                ' current product is kept and no picker is shown.
                                If Ucl420107M30P01V01_Value_07_031.shohin_cd <> String.Empty Then
                                    Return True
                                End If
                                ' The picker is seeded with the typed name. On OK, drfoundData is
                                ' then used as the chosen product.
                                Dim frm As SubPdtMstForm = New SubPdtMstForm
                                Dim rst As DialogResult = frm.showSubDialog(drfoundData, Ucl420107M30P01V01_Value_07_031.txtShohin_nm.Text)
                                ' On Cancel nothing is applied and the case ends in the final
                                ' Return True, so the typed name is accepted as it stands.
                                If rst = Windows.Forms.DialogResult.OK Then
                                    Ucl420107M30P01V01_Value_07_031.SetValue(drfoundData)
                                    Dim d_suryo As Decimal = DBHelper.GetDecimal(drfoundData.shohin_tanka) * DBHelper.GetDecimal(drfoundData.shohin_suryo)

                                    If DBHelper.GetDecimal(d_suryo) > 2147483647 Then
                                        MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Return False
                                    End If
                                    Me.service.InitShohinNm(drfoundData)
                                End If
                            End If
                        End If
                    Else
                        ' The group-pass path repeats the lookup and the limit checks but never
                        ' calls InitShohinNm.
                        Dim dtTptmst As DataTable = T070PdtMst.GetShohinDataFromName(Ucl420107M30P01V01_Value_07_031.txtShohin_nm.Text)
                        If dtTptmst.Rows.Count <= 0 Then
                            Ucl420107M30P01V01_Value_07_031.ClearValue()
                            Ucl420107M30P01V01_Value_07_031.shohin_nm = Ucl420107M30P01V01_Value_07_031.txtShohin_nm.Text
                            ' In a group pass an unmatched name asks for confirmation. OK
                            ' accepts the free-text name and Cancel rejects the field.
                            Dim rest As DialogResult = MessageBox.Show(MessageManger.GetMessage("I0742010207"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                            If rest = Windows.Forms.DialogResult.OK Then
                                Return True
                            Else
                                ' On Cancel, ClearValue and the stored shohin_nm have already been
                                ' applied. Only the result of the field check changes.
                                Return False
                            End If
                        End If

                        If dtTptmst.Rows.Count > 0 Then
                            Dim drfoundData As T070PdtMst.ProductRow = Nothing
                            If dtTptmst.Rows.Count = 1 Then
                                drfoundData = T070PdtMst.GetPostRow(dtTptmst.Rows(0))
                                Ucl420107M30P01V01_Value_07_031.SetValue(drfoundData)
                                Dim d_suryo As Decimal = DBHelper.GetDecimal(drfoundData.shohin_tanka) * DBHelper.GetDecimal(drfoundData.shohin_suryo)

                                If DBHelper.GetDecimal(d_suryo) > 2147483647 Then
                                    MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                End If
                            Else
                                ' The rule is the same as outside a group pass: several matches
                                ' with a product code already set keep the current product.
                                If Ucl420107M30P01V01_Value_07_031.shohin_cd <> String.Empty Then
                                    Return True
                                End If
                                Dim frm As SubPdtMstForm = New SubPdtMstForm
                                Dim rst As DialogResult = frm.showSubDialog(drfoundData, Ucl420107M30P01V01_Value_07_031.txtShohin_nm.Text)
                                ' Cancel in the picker again falls through to acceptance, leaving
                                ' the product values unchanged.
                                If rst = Windows.Forms.DialogResult.OK Then
                                    Ucl420107M30P01V01_Value_07_031.SetValue(drfoundData)
                                    Dim d_suryo As Decimal = DBHelper.GetDecimal(drfoundData.shohin_tanka) * DBHelper.GetDecimal(drfoundData.shohin_suryo)

                                    If DBHelper.GetDecimal(d_suryo) > 2147483647 Then
                                        MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Return False
                                    End If
                                End If
                            End If
                        End If
                    End If
                End With

            ' The recipient customer key is resolved in order: first against the customer master,
            ' then as a phone number, then by offering to register a new customer.
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_key_cd.Id
                With Ucl420107M30P01V01_Value_041
                    ' A blank key is accepted with no lookup, and the recipient fields are left as
                    ' they are.
                    If .txtTodoke_kokyaku_key_cd.Text.Trim = String.Empty Then
                        Return True
                    End If

                    Dim dtKokyaku As DataTable
                    ' During a group pass the key is not looked up at all.
                    If m_IsCheckGroup Then
                        Return True
                    End If
                    ' Kind "2" is the same argument btnTodoke_kokyaku_Click passes to
                    ' SubCliMstForm for the recipient dialog. The sender case uses "1".
                    dtKokyaku = T070CliMst.GetKokyakuData(.txtTodoke_kokyaku_key_cd.Text.Trim, "2")
                    ' The system-control row is read before the master result is known. It is used
                    ' only when the master has no match.
                    Dim syscont As DataRow = T070SysControl.FindByPrimaryKey()
                    If dtKokyaku.Rows.Count <= 0 Then
                        ' With no system-control row there is no phone retry and no offer to
                        ' register.
                        If syscont Is Nothing Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019212", "お届け先の顧客コードは顧客マスタメンテナンス"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If

                        Dim dtTel As Boolean = False
                        Dim row1 As DataRow = T070MemberDic.GetCurrentComMemberInfo()
                        Dim Telkbn1 As String = DBHelper.GetString(row1("tel_dic_use_kbn"))
                        ' When both the system flag field5 and the member's tel_dic_use_kbn
                        ' are "1", an unknown code is retried as a phone number. Parentheses
                        ' and hyphens are stripped, so "(12)345-678" becomes "12345678".
                        ' TELCDCALL returning 0 means a hit.
                        If DBHelper.GetString(syscont("field5")) = "1" And Telkbn1 = "1" Then
                            Dim telinput As TelCodeUtility.IN_REC_TYPE_AXS_STR = Nothing
                            Dim teloutput As TelCodeUtility.OUT_REC_TYPE_AXS_STR = Nothing
                            telinput.Telno = .txtTodoke_kokyaku_key_cd.Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                            telinput.Tel_Eda = ""
                            If TelCodeUtility.TELCDCALL(telinput, teloutput) = 0 Then
                                .txtTodoke_kokyaku_zip.Text = teloutput.Post_No
                                .txtTodoke_kokyaku1_nm.Text = teloutput.Name_Kj
                                .txtTodoke_kokyaku_adr1.Text = teloutput.Adrs1_Kj
                                .txtTodoke_kokyaku_adr2.Text = teloutput.Adrs2_Kj
                                dtTel = True
                            End If
                        End If
                        If dtTel = False Then
                            ' Without field13 set to "1", an unknown code is an error with no
                            ' offer to register it.
                            If DBHelper.GetString(syscont("field13")) <> "1" Then
                                MessageBox.Show(MessageManger.GetMessage("E0742019212", "お届け先の顧客コードは顧客マスタメンテナンス"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Return False
                            End If
                            ' The registration offer names the recipient side. OK opens the
                            ' customer form, and Cancel rejects the field.
                            Dim rest As DialogResult = MessageBox.Show(MessageManger.GetMessage("I0742010009", "お届け先"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                            If rest = Windows.Forms.DialogResult.Cancel Then
                                Return False
                            End If
                            ' The customer form is seeded with everything typed so far. The
                            ' customer type is locked because this entry is for the delivery
                            ' side.
                            Dim frm As New Frm420107M11P01V01(Enm11P0101.JigyoshaSentaku)
                            frm.Kokyaku_otodoke_sbt = True
                            frm.Kokyaku_key_cd = .txtTodoke_kokyaku_key_cd.Text
                            frm.Kokyaku1_nm = .txtTodoke_kokyaku1_nm.Text
                            frm.Kokyaku2_nm = .txtTodoke_kokyaku2_nm.Text
                            ' The honorific is passed as the combo's selected value, converted
                            ' with DBHelper.GetString.
                            frm.Keisho_kbn = DBHelper.GetString(.cmbTodoke_keisho_kbn.SelectedValue)
                            frm.Kokyaku_zip = .txtTodoke_kokyaku_zip.Text
                            frm.Kokyaku_adr1 = .txtTodoke_kokyaku_adr1.Text
                            frm.Kokyaku_adr2 = .txtTodoke_kokyaku_adr2.Text
                            frm.Kokyaku_adr3 = .txtTodoke_kokyaku_adr3.Text
                            frm.Kokyaku_tel = .txtTodoke_kokyaku_tel.Text
                            frm.Mail1_adr = .txtTodoke_mail1_adr.Text
                            frm.Kokyaku_sbt_Enabled = False
                            ' The address search engine is shut down (FinZip, FinJis, EndZip)
                            ' before the customer dialog opens and started again after it
                            ' closes. The restart runs before the Cancel check, so the engine
                            ' is back up however the dialog ended. Keep this order if the
                            ' dialog call moves.
                            SearchJisBridge.ShrJIS_FinZip()
                            SearchJisBridge.ShrJIS_FinJis()
                            SearchJisBridge.ShrJIS_EndZip()
                            Dim dtKokyakuData As DataTable = New DataTable
                            ' dtKokyakuData is read below for the customer that the form hands
                            ' back.
                            Dim rest1 As DialogResult = frm.showSubDialog(dtKokyakuData)

                            ' A return of -1 from either init is fatal. The exception leaves
                            ' this check and leaves the address engine down.
                            If SearchJisBridge.ShrJIS_InitZip() = -1 Then
                                Throw New ApplicationException("住所検索エンジン起動エラー")
                            End If

                            If SearchJisBridge.ShrJIS_InitJis() = -1 Then
                                Throw New ApplicationException("住所検索エンジン起動エラー")
                            End If

                            '住所検索から戻ってくる

                            If rest1 = Windows.Forms.DialogResult.Cancel Then
                                ' Cancel in the customer form accepts the key as typed and leaves
                                ' the recipient fields unchanged.
                                Return True
                            End If

                            If dtKokyakuData.Rows.Count > 0 Then
                                ' The key field is overwritten with the Kokyaku_key_cd of the
                                ' returned row, which may be blank.
                                .txtTodoke_kokyaku_key_cd.Text = DBHelper.GetString(dtKokyakuData.Rows(0)("Kokyaku_key_cd"))
                                ' With a blank returned key, the row is converted and applied
                                ' directly from the form's data. A nonblank key is looked up in
                                ' the master again with kind "2" and applied by the block at the
                                ' end of this case.
                                If .txtTodoke_kokyaku_key_cd.Text = String.Empty Then
                                    Dim drfoundData As T070CliMst.ProductRow = Nothing
                                    drfoundData = T070CliMst.ConvertDrToStructure(dtKokyakuData.Rows(0))
                                    .SetKokyakuData(drfoundData)
                                Else
                                    dtKokyaku = T070CliMst.GetKokyakuData(.txtTodoke_kokyaku_key_cd.Text.Trim, "2")
                                End If
                            Else
                                ' OK with no returned row counts as a rejected entry.
                                Return False
                            End If
                        End If
                    End If
                    ' Applies the first master row, taken either from the first lookup or from the
                    ' lookup after registration. When several rows match, only row 0 is used.
                    If dtKokyaku.Rows.Count > 0 Then
                        Dim drfoundData As T070CliMst.ProductRow = Nothing
                        drfoundData = T070CliMst.ConvertDrToStructure(dtKokyaku.Rows(0))
                        .SetKokyakuData(drfoundData)
                    End If
                End With

            ' The recipient zip is required and must have at least 3 digits, and a full 7-digit
            ' code must exist in the postal list. A zip that passes is then normalized and may
            ' fill in the address.
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_zip.Id
                With Ucl420107M30P01V01_Value_041
                    ' A group pass returns here before any check, so the required-zip rule applies
                    ' only outside a group pass.
                    If m_IsCheckGroup Then
                        Return True
                    End If
                    ' The recipient zip is required. "-" and "_" are removed first, so a mask
                    ' with only separators or placeholders counts as blank.
                    If .txtTodoke_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "") = String.Empty Then
                        Dim strMsg As String = "郵便番号"
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", strMsg), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    Else
                        ' Fewer than 3 digits is rejected only while the field is enabled.
                        If .txtTodoke_kokyaku_zip.Enabled And .txtTodoke_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "").Length < 3 Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019041", "郵便番号", "3"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                    ' Only a full 7-digit code must exist in the postal list. Shorter codes of
                    ' 3 to 6 digits go straight to the JIS conversion.
                    If m_IsCheckGroup OrElse .txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "").Length = 7 Then
                        ' For the postal list lookup, dashes and underscores are removed from
                        ' Value, not from Text.
                        Dim dtSquareStamp As DataTable = T021PostalCodeList.SelectDataFromPostalCode(.txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
                        ' A 7-digit code that has no row in the postal list is rejected here.
                        If dtSquareStamp.Rows.Count = 0 And .txtTodoke_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "") <> String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "郵便番号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If


                    ' An empty stripped Value ends the check with True before any conversion.
                    Dim strZip As String = .txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")
                    Dim drFoundDataMailRecipientsPostal As T021PostalCodeList.PostalRow = Nothing
                    If strZip = String.Empty Then
                        Return True
                    End If
                    ' The conversion result supplies the normalized zip and the address parts used
                    ' below.
                    drFoundDataMailRecipientsPostal = JISUtility.ConvertZipToJis(.txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))

                    ' The zip text is replaced with the normalized postal number only when the
                    ' conversion returned one.
                    If drFoundDataMailRecipientsPostal.PslNum <> String.Empty Then
                        .txtTodoke_kokyaku_zip.Text = drFoundDataMailRecipientsPostal.PslNum
                    End If
                    If .txtTodoke_kokyaku_adr1.Enabled Then
                        ' A result with no LrgLotCliNme or LrgLotCliSglBytKanNme fills the address
                        ' only when all three address lines are blank, so typed address text is
                        ' not overwritten.
                        If (drFoundDataMailRecipientsPostal.LrgLotCliNme + drFoundDataMailRecipientsPostal.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                            If (.txtTodoke_kokyaku_adr1.Text.Trim + .txtTodoke_kokyaku_adr2.Text.Trim + .txtTodoke_kokyaku_adr3.Text.Trim).Equals(String.Empty) Then
                                .txtTodoke_kokyaku_adr1.Text = drFoundDataMailRecipientsPostal.AllPfcNme + drFoundDataMailRecipientsPostal.D20CtyDivWadTwnVlgNme
                                .txtTodoke_kokyaku_adr2.Text = drFoundDataMailRecipientsPostal.LclAdrNme
                                .txtTodoke_kokyaku_adr3.Text = drFoundDataMailRecipientsPostal.D62AzaChoumeNme
                            End If
                        Else
                            ' When LrgLotCliNme or LrgLotCliSglBytKanNme is present, the address
                            ' and name 1 are written only if all address lines and both names are
                            ' blank.
                            If (.txtTodoke_kokyaku_adr1.Text.Trim + .txtTodoke_kokyaku_adr2.Text.Trim + .txtTodoke_kokyaku_adr3.Text.Trim).Equals(String.Empty) And _
                               (.txtTodoke_kokyaku1_nm.Text.Trim + .txtTodoke_kokyaku2_nm.Text.Trim).Equals(String.Empty) Then
                                .txtTodoke_kokyaku_adr1.Text = drFoundDataMailRecipientsPostal.AllPfcNme + drFoundDataMailRecipientsPostal.D20CtyDivWadTwnVlgNme
                                .txtTodoke_kokyaku_adr2.Text = drFoundDataMailRecipientsPostal.LclAdrNme
                                .txtTodoke_kokyaku_adr3.Text = drFoundDataMailRecipientsPostal.D62AzaChoumeNme
                                ' Only LrgLotCliNme goes into name 1. LrgLotCliSglBytKanNme is not
                                ' written to any field.
                                .txtTodoke_kokyaku1_nm.Text = drFoundDataMailRecipientsPostal.LrgLotCliNme
                            End If
                        End If
                    End If
                End With

            ' The recipient phone may fill the recipient address from the phone dictionary. This
            ' case never rejects.
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_tel.Id
                With Ucl420107M30P01V01_Value_041
                    ' With no system-control row the lookup is skipped and the field passes.
                    Dim syscont As DataRow = T070SysControl.FindByPrimaryKey()
                    If Not syscont Is Nothing Then
                        Dim row1 As DataRow = T070MemberDic.GetCurrentComMemberInfo()
                        Dim Telkbn As String = DBHelper.GetString(row1("tel_dic_use_kbn"))
                        ' Phone lookup on the recipient phone field needs system flag field6
                        ' and the member flag both "1".
                        If DBHelper.GetString(syscont("field6")) = "1" And Telkbn = "1" Then
                            If .txtTodoke_kokyaku_tel.Text.Trim <> String.Empty Then
                                ' The lookup runs only when the field itself is left, not during a
                                ' group pass.
                                If Not m_IsCheckGroup Then
                                    Dim telinput As TelCodeUtility.IN_REC_TYPE_AXS_STR = Nothing
                                    Dim teloutput As TelCodeUtility.OUT_REC_TYPE_AXS_STR = Nothing
                                    telinput.Telno = Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_tel.Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                    telinput.Tel_Eda = ""
                                    If TelCodeUtility.TELCDCALL(telinput, teloutput) = 0 Then
                                        .txtTodoke_kokyaku_zip.Text = teloutput.Post_No
                                        .txtTodoke_kokyaku1_nm.Text = teloutput.Name_Kj
                                        .txtTodoke_kokyaku_adr1.Text = teloutput.Adrs1_Kj
                                        .txtTodoke_kokyaku_adr2.Text = teloutput.Adrs2_Kj
                                    End If
                                End If
                            End If
                        End If
                    End If
                End With
            ' The kyokudome zip is either cleared, accepted as already set, or resolved to a post
            ' office through JISUtility.GetYubingyoJis.
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kyokudome_zip.Id
                With Ucl420107M30P01V01_Value_041
                    ' A blank zip clears the kyokudome data and passes.
                    If .txtTodoke_kyokudome_zip.Text.Trim = String.Empty Then
                        .ClearkyokudomeData()
                        Return True
                    End If
                    If .todoke_kyokudome_zip <> "" Then
                        Return True
                    End If

                    ' The zip text is passed as typed, with no separators removed.
                    Dim postoff As T021Office.OfficeRow = JISUtility.GetYubingyoJis(.txtTodoke_kyokudome_zip.Text)
                    ' An empty office name means no post office matched the zip. The pickup
                    ' data is cleared before the error.
                    If DBHelper.GetString(postoff.OBsNme).Trim = String.Empty Then
                        .ClearkyokudomeData()
                        Dim message As String = MessageManger.GetMessage("E0742019004", "郵便局")
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    ' On a match the office row is handed to SetkyokudomeData.
                    .SetkyokudomeData(postoff)
                End With

            ' The sender customer key follows the recipient flow. It uses kind "1" and the sender
            ' flags, and sets Kokyaku_goirai_sbt on the customer form.
            Case Ucl420107M30P01V01_Value_05_031.txtGoirai_kokyaku_key_cd.Id
                With Ucl420107M30P01V01_Value_05_031
                    If .txtGoirai_kokyaku_key_cd.Text.Trim = String.Empty Then
                        Return True
                    End If

                    Dim dtKokyaku As DataTable
                    If m_IsCheckGroup Then
                        Return True
                    End If
                    ' Kind "1" matches the SubCliMstForm("1") dialog in btnGoirai_kokyaku_Click.
                    dtKokyaku = T070CliMst.GetKokyakuData(.txtGoirai_kokyaku_key_cd.Text.Trim, "1")
                    Dim syscont As DataRow = T070SysControl.FindByPrimaryKey()
                    If dtKokyaku.Rows.Count <= 0 Then
                        If syscont Is Nothing Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019212", "ご依頼主の顧客コードは顧客マスタメンテナンス"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        Else
                            Dim dtTel As Boolean = False
                            Dim row1 As DataRow = T070MemberDic.GetCurrentComMemberInfo()
                            Dim Telkbn As String = DBHelper.GetString(row1("tel_dic_use_kbn"))

                            ' The sender side uses its own flags: field2 for the phone retry
                            ' and field12 for registration. The recipient side uses field5 and
                            ' field13.
                            If DBHelper.GetString(syscont("field2")) = "1" And Telkbn = "1" Then
                                Dim telinput As TelCodeUtility.IN_REC_TYPE_AXS_STR = Nothing
                                Dim teloutput As TelCodeUtility.OUT_REC_TYPE_AXS_STR = Nothing
                                telinput.Telno = .txtGoirai_kokyaku_key_cd.Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                telinput.Tel_Eda = ""
                                If TelCodeUtility.TELCDCALL(telinput, teloutput) = 0 Then
                                    .txtGoirai_kokyaku_zip.Text = teloutput.Post_No
                                    .txtGoirai_kokyaku1_nm.Text = teloutput.Name_Kj
                                    .txtGoirai_kokyaku_adr1.Text = teloutput.Adrs1_Kj
                                    .txtGoirai_kokyaku_adr2.Text = teloutput.Adrs2_Kj
                                    dtTel = True
                                End If
                            End If
                            If dtTel = False Then
                                If DBHelper.GetString(syscont("field12")) <> "1" Then
                                    MessageBox.Show(MessageManger.GetMessage("E0742019212", "ご依頼主の顧客コードは顧客マスタメンテナンス"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                End If
                                ' The registration offer names the sender side. Cancel rejects the
                                ' field.
                                Dim rest As DialogResult = MessageBox.Show(MessageManger.GetMessage("I0742010009", "ご依頼主"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                                If rest = Windows.Forms.DialogResult.Cancel Then
                                    Return False
                                End If
                                Dim frm As New Frm420107M11P01V01(Enm11P0101.JigyoshaSentaku)
                                ' Kokyaku_goirai_sbt marks the form for the sender side. The
                                ' recipient case sets Kokyaku_otodoke_sbt instead.
                                frm.Kokyaku_goirai_sbt = True
                                frm.Kokyaku_key_cd = .txtGoirai_kokyaku_key_cd.Text
                                frm.Kokyaku1_nm = .txtGoirai_kokyaku1_nm.Text
                                frm.Kokyaku2_nm = .txtGoirai_kokyaku2_nm.Text
                                frm.Keisho_kbn = DBHelper.GetString(.cmbGoirai_keisho_kbn.SelectedValue)
                                frm.Kokyaku_zip = .txtGoirai_kokyaku_zip.Text
                                frm.Kokyaku_adr1 = .txtGoirai_kokyaku_adr1.Text
                                frm.Kokyaku_adr2 = .txtGoirai_kokyaku_adr2.Text
                                frm.Kokyaku_adr3 = .txtGoirai_kokyaku_adr3.Text
                                frm.Kokyaku_tel = .txtGoirai_kokyaku_tel.Text
                                frm.Mail1_adr = .txtGoirai_mail1_adr.Text
                                frm.Kokyaku_sbt_Enabled = False
                                ' Same shutdown and restart around the customer dialog as on
                                ' the recipient side. The restart must run before any early
                                ' return.
                                SearchJisBridge.ShrJIS_FinZip()
                                SearchJisBridge.ShrJIS_FinJis()
                                SearchJisBridge.ShrJIS_EndZip()
                                Dim dtKokyakuData As DataTable = New DataTable
                                Dim rest1 As DialogResult = frm.showSubDialog(dtKokyakuData)

                                If SearchJisBridge.ShrJIS_InitZip() = -1 Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If

                                If SearchJisBridge.ShrJIS_InitJis() = -1 Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If

                                '住所検索から戻ってくる

                                If rest1 = Windows.Forms.DialogResult.Cancel Then
                                    ' Cancel accepts the typed key and leaves the sender fields as
                                    ' they are.
                                    Return True
                                End If
                                ' Same handling as the recipient: a blank key applies the
                                ' returned row, a nonblank key is looked up again in the
                                ' master.
                                If dtKokyakuData.Rows.Count > 0 Then
                                    .txtGoirai_kokyaku_key_cd.Text = DBHelper.GetString(dtKokyakuData.Rows(0)("Kokyaku_key_cd"))
                                    If .txtGoirai_kokyaku_key_cd.Text = String.Empty Then
                                        Dim drfoundData As T070CliMst.ProductRow = Nothing
                                        drfoundData = T070CliMst.ConvertDrToStructure(dtKokyakuData.Rows(0))
                                        .SetKokyakuData(drfoundData)
                                    Else
                                        dtKokyaku = T070CliMst.GetKokyakuData(.txtGoirai_kokyaku_key_cd.Text.Trim, "1")
                                    End If
                                Else
                                    ' OK with no returned row rejects the field without showing a
                                    ' message box.
                                    Return False
                                End If
                            End If
                        End If
                    End If
                    ' Applies row 0 of the master lookup, from either the first query or the
                    ' repeated one.
                    If dtKokyaku.Rows.Count > 0 Then
                        Dim drfoundData As T070CliMst.ProductRow = Nothing
                        drfoundData = T070CliMst.ConvertDrToStructure(dtKokyaku.Rows(0))
                        .SetKokyakuData(drfoundData)
                    End If
                End With
            Case Ucl420107M30P01V01_Value_05_031.txtGoirai_kokyaku_zip.Id
                ' A group pass skips every sender zip check, as on the recipient side.
                If m_IsCheckGroup Then
                    Return True
                End If
                With Ucl420107M30P01V01_Value_05_031
                    ' Unlike the recipient zip, a blank sender zip is allowed; only 1 or 2
                    ' digits are rejected.
                    If .txtGoirai_kokyaku_zip.Enabled And .txtGoirai_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "").Length < 3 Then
                        If Not .txtGoirai_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "") = "" Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019041", "郵便番号", "3"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                    ' A 7-digit sender zip must exist in the postal list. A zip of 3 to 6 digits
                    ' goes straight to the conversion.
                    If m_IsCheckGroup OrElse .txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "").Length = 7 Then
                        Dim dtSquareStamp As DataTable = T021PostalCodeList.SelectDataFromPostalCode(.txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
                        If dtSquareStamp.Rows.Count = 0 And .txtGoirai_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "") <> String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "郵便番号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                    Dim strZip As String = .txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")
                    Dim drFoundDataMailRecipientsPostal As T021PostalCodeList.PostalRow = Nothing
                    ' A blank sender zip ends here with True, a case the recipient zip rejects
                    ' earlier.
                    If strZip = String.Empty Then
                        Return True
                    End If
                    drFoundDataMailRecipientsPostal = JISUtility.ConvertZipToJis(.txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))

                    If drFoundDataMailRecipientsPostal.PslNum <> String.Empty Then
                        .txtGoirai_kokyaku_zip.Text = drFoundDataMailRecipientsPostal.PslNum
                    End If
                    ' Address and name filling follow the same rules as for the recipient zip,
                    ' applied to the sender fields.
                    If .txtGoirai_kokyaku_adr1.Enabled Then
                        If (drFoundDataMailRecipientsPostal.LrgLotCliNme + drFoundDataMailRecipientsPostal.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                            If (.txtGoirai_kokyaku_adr1.Text.Trim + .txtGoirai_kokyaku_adr2.Text.Trim + .txtGoirai_kokyaku_adr3.Text.Trim).Equals(String.Empty) Then
                                .txtGoirai_kokyaku_adr1.Text = drFoundDataMailRecipientsPostal.AllPfcNme + drFoundDataMailRecipientsPostal.D20CtyDivWadTwnVlgNme
                                .txtGoirai_kokyaku_adr2.Text = drFoundDataMailRecipientsPostal.LclAdrNme
                                .txtGoirai_kokyaku_adr3.Text = drFoundDataMailRecipientsPostal.D62AzaChoumeNme
                            End If
                        Else
                            If (.txtGoirai_kokyaku_adr1.Text.Trim + .txtGoirai_kokyaku_adr2.Text.Trim + .txtGoirai_kokyaku_adr3.Text.Trim).Equals(String.Empty) And _
                               (.txtGoirai_kokyaku1_nm.Text.Trim + .txtGoirai_kokyaku2_nm.Text.Trim).Equals(String.Empty) Then
                                .txtGoirai_kokyaku_adr1.Text = drFoundDataMailRecipientsPostal.AllPfcNme + drFoundDataMailRecipientsPostal.D20CtyDivWadTwnVlgNme
                                .txtGoirai_kokyaku_adr2.Text = drFoundDataMailRecipientsPostal.LclAdrNme
                                .txtGoirai_kokyaku_adr3.Text = drFoundDataMailRecipientsPostal.D62AzaChoumeNme
                                .txtGoirai_kokyaku1_nm.Text = drFoundDataMailRecipientsPostal.LrgLotCliNme
                            End If
                        End If
                    End If

                End With
            Case Ucl420107M30P01V01_Value_05_031.txtGoirai_kokyaku_tel.Id
                With Ucl420107M30P01V01_Value_05_031
                    Dim syscont As DataRow = T070SysControl.FindByPrimaryKey()
                    If Not syscont Is Nothing Then
                        Dim row1 As DataRow = T070MemberDic.GetCurrentComMemberInfo()
                        Dim Telkbn As String = DBHelper.GetString(row1("tel_dic_use_kbn"))
                        ' The sender phone lookup needs system flag field3 and the member flag
                        ' both set to "1". The recipient phone uses field6.
                        If DBHelper.GetString(syscont("field3")) = "1" And Telkbn = "1" Then
                            If .txtGoirai_kokyaku_tel.Text.Trim <> String.Empty Then
                                If Not m_IsCheckGroup Then
                                    Dim telinput As TelCodeUtility.IN_REC_TYPE_AXS_STR = Nothing
                                    Dim teloutput As TelCodeUtility.OUT_REC_TYPE_AXS_STR = Nothing
                                    telinput.Telno = .txtGoirai_kokyaku_tel.Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                    telinput.Tel_Eda = ""
                                    If TelCodeUtility.TELCDCALL(telinput, teloutput) = 0 Then
                                        .txtGoirai_kokyaku_zip.Text = teloutput.Post_No
                                        .txtGoirai_kokyaku1_nm.Text = teloutput.Name_Kj
                                        .txtGoirai_kokyaku_adr1.Text = teloutput.Adrs1_Kj
                                        .txtGoirai_kokyaku_adr2.Text = teloutput.Adrs2_Kj
                                    End If
                                End If
                            End If
                        End If
                    End If
                End With

            ' Listed without a body: these fields pass with True, the same as any unmatched
            ' Id.
            Case Ucl420107M30P01V01_Value_061.txtKiji1_nm.Id, Ucl420107M30P01V01_Value_061.txtKiji2_nm.Id

            ' The insured amount is required for kakitome sbt2 and is capped by a configured
            ' limit.
            Case Ucl420107M30P01V01_Value_02_031.txtSongaiyosyo_amn.Id
                With Ucl420107M30P01V01_Value_02_031
                    ' The insured amount is required when rdoKakitome_security_sbt2 is
                    ' selected.
                    If .rdoKakitome_security_sbt2.Checked = True Then
                        If .txtSongaiyosyo_amn.Text.Trim = "" Then
                            Dim strMsg As String = "損害要償額"
                            MessageBox.Show(MessageManger.GetMessage("E0742019030", strMsg), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If
                    ' The upper limit comes from setting 56/2 CONSTANT01. If the row is
                    ' missing the limit stays 0, so any positive amount is rejected. With a
                    ' limit of 500000, 500000 passes and 500001 fails.
                    Dim dr As DataRow = T070SigStgMst.FindByPrimaryKey("56", "2")
                    Dim d_amn As Decimal = 0
                    If Not dr Is Nothing Then
                        d_amn = DBHelper.GetDecimal(dr("CONSTANT01"))
                    End If
                    ' The cap check runs whether or not sbt2 is checked, on the amount converted
                    ' with DBHelper.GetDecimal.
                    If DBHelper.GetDecimal(.txtSongaiyosyo_amn.Text) > d_amn Then
                        Dim message As String = MessageManger.GetMessage("E0742019218")
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With

            ' The shipping date must lie within a configured number of days of today, before or
            ' after.
            Case Ucl420107M30P01V01_Value_01_021.txtHaisoyoteidd_ymd.Id
                ' A blank shipping date passes with no check.
                If argControl.Id = Ucl420107M30P01V01_Value_01_021.txtHaisoyoteidd_ymd.Id AndAlso Ucl420107M30P01V01_Value_01_021.txtHaisoyoteidd_ymd.Text.Trim <> "" Then
                    Dim drTOU As DataRow
                    ' The allowed distance in days comes from setting 59/2 CONSTANT01. If that
                    ' row is missing, no limit is checked at all.
                    drTOU = T070SigStgMst.FindByPrimaryKey("59", "2")
                    If Not drTOU Is Nothing Then
                        Dim daysAdd As Integer
                        ' CONSTANT01 is converted with DBHelper.GetInt, so the limit is a whole
                        ' number of days.
                        daysAdd = DBHelper.GetInt(drTOU("CONSTANT01"))
                        Dim y1 As DateTime
                        If Ucl420107M30P01V01_Value_01_021.txtHaisoyoteidd_ymd.Text.Trim <> String.Empty Then
                            With Ucl420107M30P01V01_Value_01_021
                                If .txtHaisoyoteidd_ymd.Text.Contains("/") Then
                                    ' Text that contains slashes is read from the control's Value.
                                    y1 = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                                Else
                                    ' Digits typed without slashes are read as an integer and
                                    ' then reshaped. 12345678 formats as "1234/56/78" before
                                    ' it is parsed as a date.
                                    y1 = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value).ToString("####/##/##"))

                                End If
                            End With

                        End If
                        ' Both sides are whole dates, so with daysAdd 30 a date 31 days ahead
                        ' fails. Math.Abs applies the same limit to past and future dates.
                        Dim daysDiff As Integer = Math.Abs((y1.Date - DateTime.Today).Days)
                        If daysDiff > daysAdd Then
                            ' The message takes daysAdd for both of its placeholders.
                            Dim strMsg As String = MessageManger.GetMessage("E0742019046", daysAdd.ToString, daysAdd.ToString)
                            MessageBox.Show(strMsg, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If
                End If
            ' The delivery date is checked against a base date. The base is the shipping date when
            ' one is given; otherwise it is today's server date, and only for type 9.
            Case Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Id
                ' A blank delivery date passes.
                If Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Text.Trim = "" Then
                    Return True
                End If
                Dim dtWorksheetStage1 As DateTime
                ' With no shipping date, only rdoYubin_sbt9 is checked, and it uses the server
                ' date from SqlHelper.GetNowDate. Other types skip the range check.
                If Ucl420107M30P01V01_Value_01_021.txtHaisoyoteidd_ymd.Text.Trim = "" Then
                    If Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt9.Checked Then
                        dtWorksheetStage1 = SqlHelper.GetNowDate()
                    Else
                        Return True
                    End If
                Else
                    With Ucl420107M30P01V01_Value_01_021
                        If .txtHaisoyoteidd_ymd.Text.Contains("/") Then
                            ' The shipping date is parsed in the same two ways as in its own case
                            ' above.
                            dtWorksheetStage1 = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                        Else
                            dtWorksheetStage1 = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value).ToString("####/##/##"))

                        End If

                    End With
                End If


                Dim dtWorksheetStage2 As DateTime
                With Ucl420107M30P01V01_Value_08_021
                    ' The delivery date is parsed the same way: from Value when it contains
                    ' slashes, otherwise from its digits reshaped with "####/##/##".
                    If .txtHaitatsushitei_ymd.Text.Contains("/") Then
                        dtWorksheetStage2 = DBHelper.GetDateTime(.txtHaitatsushitei_ymd.Value)
                    Else
                        dtWorksheetStage2 = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaitatsushitei_ymd.Value).ToString("####/##/##"))

                    End If

                End With

                If Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt9.Checked Then
                    ' For rdoYubin_sbt9 the delivery date must fall from base+2 to base+11
                    ' days, both ends included. A base on day 10 allows days 12 through 21.
                    If (dtWorksheetStage2.CompareTo(dtWorksheetStage1.AddDays(2)) < 0) OrElse (dtWorksheetStage2.CompareTo(dtWorksheetStage1.AddDays(11)) > 0) Then
                        ' E0742019085 takes no arguments, so the message does not name the allowed
                        ' dates.
                        MessageBox.Show(MessageManger.GetMessage("E0742019085"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ' Focus is sent back to the delivery date so the user corrects that
                        ' field, even when the base date came from the shipping date.
                        Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Focus()
                        Return False
                    End If
                Else
                    ' For every other mail type the delivery date only has to be on or after
                    ' the base date. The same day is accepted.
                    If dtWorksheetStage2.CompareTo(dtWorksheetStage1) < 0 Then
                        ' The message names the delivery date and the shipping date as the two
                        ' items being compared.
                        MessageBox.Show(MessageManger.GetMessage("E0742019205", "配達希望日", "発送予定日"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Focus()
                        Return False
                    End If
                End If


        End Select
        ' Branches that do not return fall through to acceptance.
        Return True
    End Function
End Class
