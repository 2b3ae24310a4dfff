' Validates one input control at a time for this form. The Select Case on the control's Id decides
' which checks run; an error shows a message box and returns False, and anything else reaches
' True. The template combo case moves the form from header group 1 to group 2: it sets
' ProcessMode, loads or defaults data through service, then calls the dependent change handlers in
' a fixed order. The customer-code cases look up the client master, fall back to the phone
' directory, and then to a modal registration dialog, pausing the address search engine around it.
' GroupID, ProcessMode, m_IsCheckGroup and printNoSourceChangeFlg are form state shared with the
' other partial parts.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.M11P01V01
Imports Priralor.Connection
Imports C1.Win.C1FlexGrid
Imports Priralor

Partial Public Class Frm420107M30P01V01_3 : Inherits BaseTempForm

    ''' <summary>
    ''' コントロールの入力チェック
    ''' </summary>
    ''' <param name="argControl">コントロール</param>
    ''' <returns>True:正常、False：異常</returns>
    ''' <remarks></remarks>
    Protected Overrides Function CheckItem(ByVal argControl As Z01I01V01.Controls.IControlEx) As Boolean

        ' Each case matches one control Id. Controls that match no case, and cases that do not
        ' return early, fall through to the final Return True, so unknown controls are always
        ' accepted.
        Select Case argControl.Id
            Case cmbTemplate.Id
                ' The template check only runs while GroupID is 1. Further down it sets GroupID to
                ' 2, so a later pass over the combo returns here without reloading anything.
                If GroupID <> 1 Then Return True
                ' When ProcessMode1 is 0 the template is accepted without any checks or loading.
                If ProcessMode1 = 0 Then Return True
                ' A blank or whitespace-only template name is rejected with message E0742019030,
                ' using the template-name label as its argument.
                If CType(cmbTemplate, Priralor.Connection.ControlEx.ComboBoxEx).Text.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019030", {"テンプレート名称"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

                ' ProcessMode1 is mapped onto ProcessMode: 1 stays 1, and any other non-zero value
                ' becomes 2.
                If ProcessMode1 = 1 Then
                    ProcessMode = 1
                Else
                    ProcessMode = 2
                End If

                ' In mode 1 the typed text is compared with column 0 of every list item. An exact,
                ' case-sensitive match against the untrimmed Text rejects the name with
                ' E0742019007.
                If ProcessMode = 1 Then
                    For Each Item As DataRowView In CType(cmbTemplate, Priralor.Connection.ControlEx.ComboBoxEx).Items
                        If DBHelper.GetString(Item.Item(0)).Equals(CType(cmbTemplate, Priralor.Connection.ControlEx.ComboBoxEx).Text) Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019007"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    Next
                End If

                ' When an item is selected, its stored record is looked up by member id, PC id and
                ' the selected value. Finding a row forces mode 2 even if mode 1 was requested,
                ' and mode 2 then loads the page data from that record.
                If CType(cmbTemplate, Priralor.Connection.ControlEx.ComboBoxEx).SelectedValue IsNot Nothing Then
                    Dim dr As DataRow = Entity.T070DTplpcPlnTrxHer.FindByPrimaryKey(SystemContext.ComMemberID _
                                                          , SystemContext.ComPcID _
                                                          , DBHelper.GetString(CType(cmbTemplate, Priralor.Connection.ControlEx.ComboBoxEx).SelectedValue))
                    If dr IsNot Nothing Then
                        ProcessMode = 2
                    End If

                    If ProcessMode = 2 Then
                        service.SetPageData()
                    End If
                End If

                ' The general settings are applied in both modes. Mode 1 then fills default data
                ' and reapplies the settings with True, so the defaults are written after the
                ' general settings.
                service.SetDefaultSetting()

                If ProcessMode = 1 Then
                    service.SetDefaultData()
                    service.SetDefaultSetting(True)
                End If
                ' Moving to group 2 through fnc.SetGroupStatus is what makes the guard at the top
                ' of this case skip later calls.
                GroupID = 2
                fnc.SetGroupStatus(GroupID)
                ' In mode 2 the delete button is disabled when CheckDefaultTemplate returns True
                ' for "03" and the selected value. Otherwise the button's state is not changed
                ' here.
                If ProcessMode = 2 Then
                    If service.CheckDefaultTemplate("03", DBHelper.GetString(CType(cmbTemplate, Priralor.Connection.ControlEx.ComboBoxEx).SelectedValue)) Then
                        btnDelete.Enabled = False
                    End If
                End If
                ' The change handlers are called with Nothing arguments to reapply dependent
                ' control states after the data load. The print-number setup runs only in mode 1,
                ' before the set-product view and the security radio are refreshed.
                RadioMotochakuCheckChanged(Nothing, Nothing)
                If ProcessMode = 1 Then
                    SetPrintNoControl(Nothing, Nothing)
                End If

                Ucl420107M30P01V01_Value_151.SetView()
                service.SetSetShohin()
                RadioSecurityCheckChanged(Nothing, Nothing)

                ' printNoSourceChangeFlg is set to True by the txtFukurosyuka_ymd case further
                ' down. Until that happens, Ucl420107M30P01V01_Value_07_021 is refreshed from
                ' service.GetData here.
                If printNoSourceChangeFlg = False Then
                    Dim info As Entity.T070DTplpcPlnTrxHer.HeadRow = Nothing
                    info = service.GetData()
                    Ucl420107M30P01V01_Value_07_021.SetView(info)
                End If

                service.SetMailEnable()
                service.SetTodokeGroup()
                Ucl420107M30P01V01_Value_041.CheckKyokudome()
                SetHikikaekin_syuyaku_kbn(Nothing, Nothing)
                ' The final steps refresh the print-number check and clear LabelEx2. They move
                ' focus to the shipping date field and set AcceptHeader to True, marking the
                ' header as accepted.
                service.SetPrintNoCheck(True)
                Ucl420107M30P01V01_Value_081.LabelEx2.Text = String.Empty
                Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.SetFocus()
                AcceptHeader = True
            ' The customer management number is trimmed in place and is always accepted.
            Case Ucl420107M30P01V01_Value_01_011.txtOkyakusama_kanri_no.Id
                Dim value As String = Ucl420107M30P01V01_Value_01_011.txtOkyakusama_kanri_no.Text
                Ucl420107M30P01V01_Value_01_011.txtOkyakusama_kanri_no.Text = value.Trim
            ' This case is shared by both deadline fields. When either field is blank, nothing is
            ' compared and the input is accepted.
            Case Ucl420107M30P01V01_Value_01_011.txtSyukka_kigen_ymd.Id, Ucl420107M30P01V01_Value_01_011.txtTochaku_kigen_ymd.Id
                With Ucl420107M30P01V01_Value_01_011
                    If .txtSyukka_kigen_ymd.Text.Trim = "" Or .txtTochaku_kigen_ymd.Text.Trim = "" Then Return True
                    ' Only when the shipment deadline field triggered the check is its text
                    ' parsed. Slashes are removed, the digits are read as an integer and formatted
                    ' as ####/##/##, so eight digits YYYYMMDD become YYYY/MM/DD. Any exception
                    ' shows a warning and rejects the input.
                    Try
                        If argControl.Id = Ucl420107M30P01V01_Value_01_011.txtSyukka_kigen_ymd.Id Then
                            Date.Parse(DBHelper.GetInt(.txtSyukka_kigen_ymd.Text.Replace("/", "")).ToString("####/##/##"))
                        End If
                    Catch
                        MessageBox.Show("正しい日付を入力して下さい。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End Try

                    ' Each field is turned into a Date the same way. Text that contains a slash
                    ' uses Value directly; otherwise the digits are reformatted with slashes
                    ' first.
                    Dim syuka_kigen_date As Date
                    If .txtSyukka_kigen_ymd.Text.Contains("/") Then
                        syuka_kigen_date = DBHelper.GetDateTime(.txtSyukka_kigen_ymd.Value)
                    Else
                        syuka_kigen_date = DBHelper.GetDateTime(DBHelper.GetInt(.txtSyukka_kigen_ymd.Value).ToString("####/##/##"))
                    End If


                    Dim tyaku_kigen_date As Date
                    If .txtTochaku_kigen_ymd.Text.Contains("/") Then
                        tyaku_kigen_date = DBHelper.GetDateTime(.txtTochaku_kigen_ymd.Value)
                    Else
                        tyaku_kigen_date = DBHelper.GetDateTime(DBHelper.GetInt(.txtTochaku_kigen_ymd.Value).ToString("####/##/##"))
                    End If

                    ' A shipment deadline later than the arrival deadline is rejected with
                    ' E0742019206. Equal dates pass.
                    If syuka_kigen_date.CompareTo(tyaku_kigen_date) > 0 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019206", {"出荷期限日", "到着期限日"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With
            ' On an Enter action no master lookup is done. A blank code clears the group name,
            ' calls SetControls(True) on Value_041 and refreshes the print-number check. A
            ' non-blank code is accepted as it is.
            Case Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Id
                If IsEnterAction Then
                    If DirectCast(Ucl420107M30P01V01_Value_141.txtTodoke_group_cd, ControlEx.TextBoxEx).Text.Trim = String.Empty Then
                        Ucl420107M30P01V01_Value_141.lblTodoke_group_nm.Text = String.Empty
                        Ucl420107M30P01V01_Value_041.SetControls(True)
                        service.SetPrintNoCheck(True)
                        Return True
                    End If
                    Return True
                End If
                ' Outside the Enter action, a blank code gets the same reset as above before being
                ' accepted.
                With Ucl420107M30P01V01_Value_141
                    If DirectCast(.txtTodoke_group_cd, ControlEx.TextBoxEx).Text.Trim = String.Empty Then
                        .lblTodoke_group_nm.Text = String.Empty
                        Ucl420107M30P01V01_Value_041.SetControls(True)
                        service.SetPrintNoCheck(True)
                        Return True
                    End If

                    ' An empty name from the delivery-group master is treated as an unknown code.
                    ' The label is cleared and the input is rejected.
                    Dim todokeNm As String = Entity.T070GrpDlivryPlcMst.GetTodokeGroupNm(DirectCast(.txtTodoke_group_cd, ControlEx.TextBoxEx).Text)
                    If todokeNm = String.Empty Then
                        .lblTodoke_group_nm.Text = String.Empty
                        MessageBox.Show(MessageManger.GetMessage("E0742019004", {"お届け先グループコード"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    ' For a known code, the name is shown and SetControls(False) is called, the
                    ' opposite of the blank-code path.
                    .lblTodoke_group_nm.Text = Entity.T070GrpDlivryPlcMst.GetTodokeGroupNm(DirectCast(.txtTodoke_group_cd, ControlEx.TextBoxEx).Text)
                    Ucl420107M30P01V01_Value_041.SetControls(False)
                End With

            ' The set-product code drives two views. A blank code clears the name and calls
            ' SetView(True) on Value_171. An unknown code does the same and shows an error.
            Case Ucl420107M30P01V01_Value_151.txtSetshohin_cd.Id
                With Ucl420107M30P01V01_Value_151
                    If DirectCast(.txtSetshohin_cd, ControlEx.TextBoxEx).Text.Trim = String.Empty Then
                        .lblSetshohin_nm.Text = String.Empty
                        .SetView()
                        Ucl420107M30P01V01_Value_171.SetView(True)
                        Return True
                    End If

                    Dim todokeNm As String = Entity.T070GrpPdtMst.GetSetShohinNm(DirectCast(.txtSetshohin_cd, ControlEx.TextBoxEx).Text)
                    If todokeNm = String.Empty Then
                        .lblSetshohin_nm.Text = String.Empty
                        Ucl420107M30P01V01_Value_171.SetView(True)
                        MessageBox.Show(MessageManger.GetMessage("E0742019004", {"セット商品コード"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    ' For a known code, the name is shown and Value_171 is switched with
                    ' SetView(False) before its grid is loaded.
                    .lblSetshohin_nm.Text = Entity.T070GrpPdtMst.GetSetShohinNm(DirectCast(.txtSetshohin_cd, ControlEx.TextBoxEx).Text)
                    .SetView()
                    Ucl420107M30P01V01_Value_171.SetView(False)

                    ' The set-product rows are bound to frgGrid. Any row with a blank tax_rate_kbn
                    ' first gets the first key of that grid column's DataMap, or an empty string
                    ' if the map has no keys.
                    Dim ds As DataTable = Entity.T070GrpPdtMst.GetSetShohinData(DirectCast(.txtSetshohin_cd, ControlEx.TextBoxEx).Text)
                    For Each dr In ds.Rows
                        If Utility.Core.ReplaceNullValueAsString(dr.Item("tax_rate_kbn"), "").Trim = "" Then
                            dr.Item("tax_rate_kbn") = Utility.Core.ReplaceNullValueAsString(Ucl420107M30P01V01_Value_171.frgGrid.Cols("tax_rate_kbn").DataMap.Keys.Cast(Of Object)().ElementAtOrDefault(0), "")
                        End If
                    Next

                    Ucl420107M30P01V01_Value_171.frgGrid.DataSource = ds
                End With
            ' Amount field check. Both fields empty, both zero, or a zero amount are all accepted
            ' whatever the tax is. Otherwise a tax above the amount is rejected: amount 1000 with
            ' tax 1200 fails, and amount 1000 with tax 80 passes.
            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Id
                With Ucl420107M30P01V01_Value_031
                    If .txtDaibiki_shinadai_kingaku.Text = String.Empty And .txtDaibiki_shinashohizei_kingaku.Text = String.Empty Then
                        Return True
                    End If
                    Dim dblShohizei As Integer = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                    Dim dblShohizei_zei As Integer = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)
                    If dblShohizei = 0 And dblShohizei_zei = 0 Then
                        Return True
                    Else
                        If dblShohizei = 0 Then
                            Return True 'Add Start 2014/2/24 E0742019021
                        End If
                    End If
                    If dblShohizei_zei > dblShohizei Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019024"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With
            ' Tax field check. Only both-empty or both-zero skip the comparison, so amount 0 with
            ' tax 50 fails here because 50 > 0, while the same values pass the amount field's
            ' check above.
            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Id
                With Ucl420107M30P01V01_Value_031
                    If .txtDaibiki_shinadai_kingaku.Text = String.Empty And .txtDaibiki_shinashohizei_kingaku.Text = String.Empty Then
                        Return True
                    End If
                    Dim dblShohizei As Integer = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                    Dim dblShohizei_zei As Integer = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)
                    If dblShohizei = 0 And dblShohizei_zei = 0 Then
                        Return True
                    End If
                    If dblShohizei_zei > dblShohizei Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019024"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With

            ' Delivery customer code. Blank input, or a run inside a group check (m_IsCheckGroup),
            ' is accepted at once. Otherwise the client master is searched with type "2", and the
            ' system control row decides the fallbacks when nothing is found.
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_key_cd.Id
                With Ucl420107M30P01V01_Value_041
                    If DirectCast(.txtTodoke_kokyaku_key_cd, ControlEx.TextBoxEx).Text.Trim = String.Empty Then Return True
                    If m_IsCheckGroup Then Return True
                    Dim ds As DataTable = Entity.T070CliMst.GetKokyakuData(DirectCast(.txtTodoke_kokyaku_key_cd, ControlEx.TextBoxEx).Text.Trim, "2")
                    Dim drComAcOtserv As DataRow = Entity.T070SysControl.FindByPrimaryKey()
                    If ds.Rows.Count <= 0 Then
                        ' With no system control row, an unmatched code is rejected outright.
                        If drComAcOtserv Is Nothing Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019212", {"お届け先の顧客コードは顧客マスタメンテナンス"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        Else
                            Dim flgYouBinNo As Boolean = False
                            Dim drMemberInfo As DataRow = Entity.T070MemberDic.GetCurrentComMemberInfo
                            Dim currentMemberTelDic As String = DBHelper.GetString(drMemberInfo("tel_dic_use_kbn"))
                            ' The phone directory is tried only when field5 of the control row and
                            ' the member's tel_dic_use_kbn are both "1". The code is treated as a
                            ' phone number with parentheses and hyphens removed.
                            If DBHelper.GetString(drComAcOtserv("field5")) = "1" And currentMemberTelDic = "1" Then

                                Dim inRecTypeAxsStr As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim outRecTypeAxsStr As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

                                inRecTypeAxsStr.Telno = DirectCast(.txtTodoke_kokyaku_key_cd, ControlEx.TextBoxEx).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                inRecTypeAxsStr.Tel_Eda = ""

                                ' A TELCDCALL result of 0 overwrites zip, name and the first two
                                ' address lines. In that case ds still has no rows, so the master
                                ' fill at the end of the case is skipped and these values stay.
                                If TelCodeUtility.TELCDCALL(inRecTypeAxsStr, outRecTypeAxsStr) = 0 Then

                                    .txtTodoke_kokyaku_zip.Text = outRecTypeAxsStr.Post_No
                                    .txtTodoke_kokyaku1_nm.Text = outRecTypeAxsStr.Name_Kj
                                    .txtTodoke_kokyaku_adr1.Text = outRecTypeAxsStr.Adrs1_Kj
                                    .txtTodoke_kokyaku_adr2.Text = outRecTypeAxsStr.Adrs2_Kj
                                    flgYouBinNo = True
                                End If

                            End If
                            ' With no directory hit, registration is offered only when field13 is
                            ' "1". Otherwise the code is rejected. Cancelling the confirmation
                            ' also rejects it.
                            If flgYouBinNo = False Then
                                If DBHelper.GetString(drComAcOtserv("field13")) <> "1" Then
                                    MessageBox.Show(MessageManger.GetMessage("E0742019212", {"お届け先の顧客コードは顧客マスタメンテナンス"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                End If
                                Dim f As DialogResult = MessageBox.Show(MessageManger.GetMessage("I0742010009", {"お届け先"}), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                                If f = Windows.Forms.DialogResult.Cancel Then Return False

                                ' The registration dialog is built with argument 1, flagged for a
                                ' delivery customer, pre-filled from the current delivery fields,
                                ' and with the customer type locked.
                                Dim frmM11P01V01 As New Frm420107M11P01V01(1)
                                frmM11P01V01.Kokyaku_otodoke_sbt = True
                                frmM11P01V01.Kokyaku_key_cd = .txtTodoke_kokyaku_key_cd.Text
                                frmM11P01V01.Kokyaku1_nm = .txtTodoke_kokyaku1_nm.Text
                                frmM11P01V01.Kokyaku2_nm = .txtTodoke_kokyaku2_nm.Text
                                frmM11P01V01.Keisho_kbn = DBHelper.GetString(.cmbTodoke_keisho_kbn.SelectedValue)
                                frmM11P01V01.Kokyaku_zip = .txtTodoke_kokyaku_zip.Text
                                frmM11P01V01.Kokyaku_adr1 = .txtTodoke_kokyaku_adr1.Text
                                frmM11P01V01.Kokyaku_adr2 = .txtTodoke_kokyaku_adr2.Text
                                frmM11P01V01.Kokyaku_adr3 = .txtTodoke_kokyaku_adr3.Text
                                frmM11P01V01.Kokyaku_tel = .txtTodoke_kokyaku_tel.Text
                                frmM11P01V01.Mail1_adr = .txtTodoke_mail1_adr.Text
                                frmM11P01V01.Kokyaku_sbt_Enabled = False
                                ' The address search engine is shut down before the modal dialog
                                ' opens. It is restarted afterwards, whatever the dialog result; a
                                ' -1 from either init call throws ApplicationException instead of
                                ' returning False.
                                SearchJisBridge.ShrJIS_FinZip()
                                SearchJisBridge.ShrJIS_FinJis()
                                SearchJisBridge.ShrJIS_EndZip()
                                Dim ds2 As New DataTable
                                Dim dret As DialogResult = frmM11P01V01.showSubDialog(ds2)
                                If SearchJisBridge.ShrJIS_InitZip() = -1 Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If

                                If SearchJisBridge.ShrJIS_InitJis() = -1 Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If
                                ' Cancelling the dialog accepts the field as it is. This check
                                ' comes after the engine restart, so the engine is running again
                                ' on this path too.
                                If dret = Windows.Forms.DialogResult.Cancel Then
                                    Return True
                                End If
                                ' When the dialog returns a row, its key is copied into the field.
                                ' A blank key fills the fields straight from the returned row. A
                                ' non-blank key re-queries the master into ds, which then feeds
                                ' the fill below. No returned row rejects the input.
                                If ds2.Rows.Count > 0 Then
                                    .txtTodoke_kokyaku_key_cd.Text = DBHelper.GetString(ds2.Rows(0).Item("Kokyaku_key_cd"))
                                    If .txtTodoke_kokyaku_key_cd.Text = String.Empty Then
                                        Dim dr As Entity.T070CliMst.ProductRow = Nothing
                                        dr = Entity.T070CliMst.ConvertDrToStructure(ds2.Rows(0))
                                        .SetKokyakuData(dr)
                                    Else
                                        ds = Entity.T070CliMst.GetKokyakuData(DirectCast(.txtTodoke_kokyaku_key_cd, ControlEx.TextBoxEx).Text.Trim, "2")
                                    End If

                                Else
                                    Return False
                                End If
                            End If
                        End If
                    End If
                    ' Any master row, found at first or after registration, fills the delivery
                    ' fields from the first row through SetKokyakuData.
                    If ds.Rows.Count > 0 Then
                        Dim dr As Entity.T070CliMst.ProductRow = Nothing
                        dr = Entity.T070CliMst.ConvertDrToStructure(ds.Rows(0))
                        .SetKokyakuData(dr)
                    End If
                End With


            ' Delivery zip. Hyphens and underscores are removed before every check, so a masked
            ' entry of "123-45__" counts as the five digits "12345". Empty is rejected as
            ' required, and fewer than 3 digits is rejected while the field is enabled.
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_zip.Id
                If m_IsCheckGroup Then Return True
                With Ucl420107M30P01V01_Value_041
                    If DirectCast(.txtTodoke_kokyaku_zip, ControlEx.MaskedTextBoxEx).Text.Trim.Replace("-", "").Replace("_", "") = String.Empty Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", {"郵便番号"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                    If .txtTodoke_kokyaku_zip.Enabled And DirectCast(.txtTodoke_kokyaku_zip, ControlEx.MaskedTextBoxEx).Text.Trim.Replace("-", "").Replace("_", "").Length() < 3 Then

                        MessageBox.Show(MessageManger.GetMessage("E0742019041", {"郵便番号", "3"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False

                    End If
                    ' The postal code list is only checked when Value holds exactly 7 digits.
                    ' Shorter partial codes such as the five-digit example skip the existence
                    ' check.
                    If m_IsCheckGroup = True OrElse .txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "").Length = 7 Then
                        Dim ds As DataTable = Entity.T021PostalCodeList.SelectDataFromPostalCode(.txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
                        If ds.Rows.Count = 0 And DirectCast(.txtTodoke_kokyaku_zip, ControlEx.MaskedTextBoxEx).Text.Trim.Replace("-", "").Replace("_", "") <> String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", {"郵便番号"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                    Dim postalno As String = .txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")
                    Dim jisDr As Entity.T021PostalCodeList.PostalRow = Nothing
                    If postalno = String.Empty Then
                        Return True
                    End If
                    ' ConvertZipToJis supplies the normalized zip and address parts. A non-empty
                    ' PslNum replaces the typed zip.
                    jisDr = Utility.JISUtility.ConvertZipToJis(.txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
                    If jisDr.PslNum <> String.Empty Then
                        .txtTodoke_kokyaku_zip.Text = jisDr.PslNum
                    End If
                    ' Addresses are only filled while adr1 is enabled, and never over typed text.
                    ' Without a large-lot name, all three address lines must be blank. With one,
                    ' the lines and both name fields must be blank, and then name 1 is also set
                    ' from LrgLotCliNme.
                    If .txtTodoke_kokyaku_adr1.Enabled Then
                        If (jisDr.LrgLotCliNme + jisDr.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                            If (.txtTodoke_kokyaku_adr1.Text.Trim + .txtTodoke_kokyaku_adr2.Text.Trim + .txtTodoke_kokyaku_adr3.Text.Trim).Equals(String.Empty) Then
                                .txtTodoke_kokyaku_adr1.Text = jisDr.AllPfcNme + jisDr.D20CtyDivWadTwnVlgNme
                                .txtTodoke_kokyaku_adr2.Text = jisDr.LclAdrNme
                                .txtTodoke_kokyaku_adr3.Text = jisDr.D62AzaChoumeNme
                            End If

                        Else
                            If (.txtTodoke_kokyaku_adr1.Text.Trim + .txtTodoke_kokyaku_adr2.Text.Trim + .txtTodoke_kokyaku_adr3.Text.Trim).Equals(String.Empty) And (.txtTodoke_kokyaku1_nm.Text.Trim + .txtTodoke_kokyaku2_nm.Text.Trim).Equals(String.Empty) Then
                                .txtTodoke_kokyaku_adr1.Text = jisDr.AllPfcNme + jisDr.D20CtyDivWadTwnVlgNme
                                .txtTodoke_kokyaku_adr2.Text = jisDr.LclAdrNme
                                .txtTodoke_kokyaku_adr3.Text = jisDr.D62AzaChoumeNme
                                'Start Add 2014/4/16 E0742012042
                                .txtTodoke_kokyaku1_nm.Text = jisDr.LrgLotCliNme
                                'End Add 2014/4/16 E0742012042
                            End If
                        End If
                    End If

                End With
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kyokudome_zip.Id
                With Ucl420107M30P01V01_Value_041
                    If .txtTodoke_kyokudome_zip.Text.Trim = String.Empty Then
                        .ClearkyokudomeData()
                        Return True
                    End If
                    If .todoke_kyokudome_zip <> "" Then
                        Return True
                    End If

                    ' The office is looked up from the zip. A blank office name clears the data
                    ' and rejects the input; otherwise SetkyokudomeData fills the fields from the
                    ' row.
                    Dim OBsDr As Entity.T021Office.OfficeRow = Utility.JISUtility.GetYubingyoJis(.txtTodoke_kyokudome_zip.Text)

                    If DBHelper.GetString(OBsDr.OBsNme).Trim = String.Empty Then
                        .ClearkyokudomeData()
                        MessageBox.Show(MessageManger.GetMessage("E0742019004", {"郵便局"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                    .SetkyokudomeData(OBsDr)
                End With
            ' Delivery phone number. A directory lookup runs only with a system control row,
            ' field6 and the member's tel_dic_use_kbn both "1", a non-blank number, and no group
            ' check in progress.
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_tel.Id
                With Ucl420107M30P01V01_Value_041


                    Dim dtControl As DataRow = Entity.T070SysControl.FindByPrimaryKey()
                    If dtControl Is Nothing Then
                    Else
                        Dim drMemberInfo As DataRow = Entity.T070MemberDic.GetCurrentComMemberInfo
                        Dim currentMemberTelDic As String = DBHelper.GetString(drMemberInfo("tel_dic_use_kbn"))


                        If DBHelper.GetString(dtControl("field6")) = "1" And currentMemberTelDic = "1" Then
                            If DirectCast(.txtTodoke_kokyaku_tel, ControlEx.TextBoxEx).Text.Trim <> String.Empty AndAlso m_IsCheckGroup = False Then
                                Dim inRecTypeAxsStr As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim outRecTypeAxsStr As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

                                inRecTypeAxsStr.Telno = DirectCast(.txtTodoke_kokyaku_tel, ControlEx.TextBoxEx).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                inRecTypeAxsStr.Tel_Eda = ""

                                ' A result of 0 overwrites zip, name and the first two address
                                ' lines. Any other result changes nothing, and this case always
                                ' accepts the input.
                                If TelCodeUtility.TELCDCALL(inRecTypeAxsStr, outRecTypeAxsStr) = 0 Then


                                    .txtTodoke_kokyaku_zip.Text = outRecTypeAxsStr.Post_No
                                    .txtTodoke_kokyaku1_nm.Text = outRecTypeAxsStr.Name_Kj
                                    .txtTodoke_kokyaku_adr1.Text = outRecTypeAxsStr.Adrs1_Kj
                                    .txtTodoke_kokyaku_adr2.Text = outRecTypeAxsStr.Adrs2_Kj

                                End If
                            End If
                        End If
                    End If
                End With
            ' Requester customer code. It follows the delivery customer path, but searches with
            ' type "1", uses field2 to allow the directory lookup and field12 to allow
            ' registration, and flags the dialog for a requester.
            Case Ucl420107M30P01V01_Value_051.txtGoirai_kokyaku_key_cd.Id
                With Ucl420107M30P01V01_Value_051
                    If DirectCast(.txtGoirai_kokyaku_key_cd, ControlEx.TextBoxEx).Text.Trim = String.Empty Then Return True
                    If m_IsCheckGroup Then Return True
                    Dim ds As DataTable = Entity.T070CliMst.GetKokyakuData(DirectCast(.txtGoirai_kokyaku_key_cd, ControlEx.TextBoxEx).Text.Trim, "1")
                    Dim drComAcOtserv As DataRow = Entity.T070SysControl.FindByPrimaryKey()
                    If ds.Rows.Count <= 0 Then
                        If drComAcOtserv Is Nothing Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019212", {"ご依頼主の顧客コードは顧客マスタメンテナンス"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        Else
                            Dim flgYouBinNo As Boolean = False
                            Dim drMemberInfo As DataRow = Entity.T070MemberDic.GetCurrentComMemberInfo
                            Dim currentMemberTelDic As String = DBHelper.GetString(drMemberInfo("tel_dic_use_kbn"))
                            If DBHelper.GetString(drComAcOtserv("field2")) = "1" And currentMemberTelDic = "1" Then

                                Dim inRecTypeAxsStr As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim outRecTypeAxsStr As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

                                inRecTypeAxsStr.Telno = DirectCast(.txtGoirai_kokyaku_key_cd, ControlEx.TextBoxEx).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                inRecTypeAxsStr.Tel_Eda = ""

                                If TelCodeUtility.TELCDCALL(inRecTypeAxsStr, outRecTypeAxsStr) = 0 Then

                                    .txtGoirai_kokyaku_zip.Text = outRecTypeAxsStr.Post_No
                                    .txtGoirai_kokyaku1_nm.Text = outRecTypeAxsStr.Name_Kj
                                    .txtGoirai_kokyaku_adr1.Text = outRecTypeAxsStr.Adrs1_Kj
                                    .txtGoirai_kokyaku_adr2.Text = outRecTypeAxsStr.Adrs2_Kj
                                    flgYouBinNo = True
                                End If

                            End If
                            If flgYouBinNo = False Then
                                If DBHelper.GetString(drComAcOtserv("field12")) <> "1" Then
                                    MessageBox.Show(MessageManger.GetMessage("E0742019212", {"ご依頼主の顧客コードは顧客マスタメンテナンス"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                End If
                                Dim f As DialogResult = MessageBox.Show(MessageManger.GetMessage("I0742010009", {"ご依頼主"}), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                                If f = Windows.Forms.DialogResult.Cancel Then Return False

                                Dim frmM11P01V01 As New Frm420107M11P01V01(1)
                                frmM11P01V01.Kokyaku_goirai_sbt = True
                                frmM11P01V01.Kokyaku_key_cd = .txtGoirai_kokyaku_key_cd.Text
                                frmM11P01V01.Kokyaku1_nm = .txtGoirai_kokyaku1_nm.Text
                                frmM11P01V01.Kokyaku2_nm = .txtGoirai_kokyaku2_nm.Text
                                frmM11P01V01.Keisho_kbn = DBHelper.GetString(.cmbGoirai_keisho_kbn.SelectedValue)
                                frmM11P01V01.Kokyaku_zip = .txtGoirai_kokyaku_zip.Text
                                frmM11P01V01.Kokyaku_adr1 = .txtGoirai_kokyaku_adr1.Text
                                frmM11P01V01.Kokyaku_adr2 = .txtGoirai_kokyaku_adr2.Text
                                frmM11P01V01.Kokyaku_adr3 = .txtGoirai_kokyaku_adr3.Text
                                frmM11P01V01.Kokyaku_tel = .txtGoirai_kokyaku_tel.Text
                                frmM11P01V01.Mail1_adr = .txtGoirai_mail1_adr.Text
                                frmM11P01V01.Kokyaku_sbt_Enabled = False
                                ' As in the delivery path, the address engine is stopped around
                                ' the modal dialog and restarted before the result is looked at.
                                SearchJisBridge.ShrJIS_FinZip()
                                SearchJisBridge.ShrJIS_FinJis()
                                SearchJisBridge.ShrJIS_EndZip()
                                Dim ds2 As New DataTable
                                Dim dret As DialogResult = frmM11P01V01.showSubDialog(ds2)
                                If SearchJisBridge.ShrJIS_InitZip() = -1 Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If

                                If SearchJisBridge.ShrJIS_InitJis() = -1 Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If
                                If dret = Windows.Forms.DialogResult.Cancel Then
                                    Return True
                                End If
                                ' The returned row is handled as in the delivery path: a blank key
                                ' fills from the row, a non-blank key re-queries the master with
                                ' type "1", and no row rejects the input.
                                If ds2.Rows.Count > 0 Then
                                    .txtGoirai_kokyaku_key_cd.Text = DBHelper.GetString(ds2.Rows(0).Item("Kokyaku_key_cd"))
                                    If .txtGoirai_kokyaku_key_cd.Text = String.Empty Then
                                        Dim dr As Entity.T070CliMst.ProductRow = Nothing
                                        dr = Entity.T070CliMst.ConvertDrToStructure(ds2.Rows(0))
                                        .SetKokyakuData(dr)
                                    Else
                                        ds = Entity.T070CliMst.GetKokyakuData(DirectCast(.txtGoirai_kokyaku_key_cd, ControlEx.TextBoxEx).Text.Trim, "1")
                                    End If
                                Else
                                    Return False
                                End If
                            End If
                        End If

                    End If
                    If ds.Rows.Count > 0 Then
                        Dim dr As Entity.T070CliMst.ProductRow = Nothing
                        dr = Entity.T070CliMst.ConvertDrToStructure(ds.Rows(0))
                        .SetKokyakuData(dr)
                    End If
                End With
            ' Requester zip. Unlike the delivery zip, a blank value is allowed. The 3-digit
            ' minimum only applies when something has been typed, and a blank field returns True
            ' at the empty postal number check.
            Case Ucl420107M30P01V01_Value_051.txtGoirai_kokyaku_zip.Id
                If m_IsCheckGroup Then Return True
                With Ucl420107M30P01V01_Value_051
                    If .txtGoirai_kokyaku_zip.Enabled And DirectCast(.txtGoirai_kokyaku_zip, ControlEx.MaskedTextBoxEx).Text.Trim.Replace("-", "").Replace("_", "").Length() < 3 And DirectCast(.txtGoirai_kokyaku_zip, ControlEx.MaskedTextBoxEx).Text.Trim.Replace("-", "").Replace("_", "") <> "" Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019041", {"郵便番号", "3"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                    If m_IsCheckGroup = True OrElse .txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "").Length = 7 Then
                        Dim ds As DataTable = Entity.T021PostalCodeList.SelectDataFromPostalCode(.txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
                        If ds.Rows.Count = 0 And DirectCast(.txtGoirai_kokyaku_zip, ControlEx.MaskedTextBoxEx).Text.Trim.Replace("-", "").Replace("_", "") <> String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", {"郵便番号"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                    Dim postalno As String = .txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")
                    Dim jisDr As Entity.T021PostalCodeList.PostalRow = Nothing
                    If postalno = String.Empty Then
                        Return True
                    End If
                    ' The address fill rules match the delivery zip: the normalized zip replaces
                    ' the typed one, and fields are only filled when the relevant address and name
                    ' fields are blank.
                    jisDr = Utility.JISUtility.ConvertZipToJis(.txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
                    If jisDr.PslNum <> String.Empty Then
                        .txtGoirai_kokyaku_zip.Text = jisDr.PslNum
                    End If
                    If .txtGoirai_kokyaku_adr1.Enabled Then
                        If (jisDr.LrgLotCliNme + jisDr.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                            If (.txtGoirai_kokyaku_adr1.Text.Trim + .txtGoirai_kokyaku_adr2.Text.Trim + .txtGoirai_kokyaku_adr3.Text.Trim).Equals(String.Empty) Then
                                .txtGoirai_kokyaku_adr1.Text = jisDr.AllPfcNme + jisDr.D20CtyDivWadTwnVlgNme
                                .txtGoirai_kokyaku_adr2.Text = jisDr.LclAdrNme
                                .txtGoirai_kokyaku_adr3.Text = jisDr.D62AzaChoumeNme
                            End If

                        Else
                            If (.txtGoirai_kokyaku_adr1.Text.Trim + .txtGoirai_kokyaku_adr2.Text.Trim + .txtGoirai_kokyaku_adr3.Text.Trim).Equals(String.Empty) And (.txtGoirai_kokyaku1_nm.Text.Trim + .txtGoirai_kokyaku2_nm.Text.Trim).Equals(String.Empty) Then
                                .txtGoirai_kokyaku_adr1.Text = jisDr.AllPfcNme + jisDr.D20CtyDivWadTwnVlgNme
                                .txtGoirai_kokyaku_adr2.Text = jisDr.LclAdrNme
                                .txtGoirai_kokyaku_adr3.Text = jisDr.D62AzaChoumeNme
                                'Start Add 2014/4/16 E0742012042
                                .txtGoirai_kokyaku1_nm.Text = jisDr.LrgLotCliNme
                                'End Add 2014/4/16 E0742012042
                            End If
                        End If
                    End If
                End With
            ' Requester phone number. Same as the delivery phone case, but gated by field3 of the
            ' system control row. Failed lookups are ignored.
            Case Ucl420107M30P01V01_Value_051.txtGoirai_kokyaku_tel.Id
                With Ucl420107M30P01V01_Value_051
                    Dim dtControl As DataRow = Entity.T070SysControl.FindByPrimaryKey()
                    If dtControl Is Nothing Then
                    Else
                        Dim drMemberInfo As DataRow = Entity.T070MemberDic.GetCurrentComMemberInfo
                        Dim currentMemberTelDic As String = DBHelper.GetString(drMemberInfo("tel_dic_use_kbn"))
                        If DBHelper.GetString(dtControl("field3")) = "1" And currentMemberTelDic = "1" Then
                            If DirectCast(.txtGoirai_kokyaku_tel, ControlEx.TextBoxEx).Text.Trim <> String.Empty AndAlso m_IsCheckGroup = False Then

                                Dim inRecTypeAxsStr As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim outRecTypeAxsStr As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

                                inRecTypeAxsStr.Telno = DirectCast(.txtGoirai_kokyaku_tel, ControlEx.TextBoxEx).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                inRecTypeAxsStr.Tel_Eda = ""

                                If TelCodeUtility.TELCDCALL(inRecTypeAxsStr, outRecTypeAxsStr) = 0 Then


                                    .txtGoirai_kokyaku_zip.Text = outRecTypeAxsStr.Post_No
                                    .txtGoirai_kokyaku1_nm.Text = outRecTypeAxsStr.Name_Kj
                                    .txtGoirai_kokyaku_adr1.Text = outRecTypeAxsStr.Adrs1_Kj
                                    .txtGoirai_kokyaku_adr2.Text = outRecTypeAxsStr.Adrs2_Kj

                                End If
                            End If
                        End If
                    End If
                End With

            ' This case is shared by the shipping date and the delivery request date. The range
            ' check below applies only when the shipping date triggered it and is non-blank.
            Case Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Id,
                Ucl420107M30P01V01_Value_081.txtHaitatsushitei_ymd.Id
                Dim maxDiffYMD As Integer
                If argControl.Id = Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Id _
                    And Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Text.Trim <> "" Then
                    Dim sigStgMst As DataRow
                    ' The allowed day range is CONSTANT01 of setting row "59","1". When that row
                    ' is missing, the range check is skipped entirely.
                    sigStgMst = Entity.T070SigStgMst.FindByPrimaryKey("59", "1")
                    If sigStgMst IsNot Nothing Then
                        maxDiffYMD = DBHelper.GetInt(sigStgMst("CONSTANT01"))
                        Dim haisoyoteidd_ymd As Date
                        If Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Text.Trim <> String.Empty Then
                            With Ucl420107M30P01V01_Value_01_011
                                If .txtHaisoyoteidd_ymd.Text.Contains("/") Then
                                    haisoyoteidd_ymd = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                                Else
                                    haisoyoteidd_ymd = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value).ToString("####/##/##"))
                                End If
                            End With
                        End If
                        ' The range is measured in whole calendar days from today. With a
                        ' maximum of 30, a date 31 days ahead or 31 days back fails.
                        Dim diff As TimeSpan = haisoyoteidd_ymd.Date - Date.Today
                        If Math.Abs(diff.Days()) > maxDiffYMD Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019046", {maxDiffYMD.ToString, maxDiffYMD.ToString}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                End If

                Dim haisoyoteidd_ymdC As Date
                Dim haitatsushitei_ymd As Date

                ' A blank delivery date needs no ordering check, so the input is accepted.
                If Ucl420107M30P01V01_Value_081.txtHaitatsushitei_ymd.Text.Trim = "" Then
                    Return True
                End If
                Dim strTitle As String = ""
                ' strTitle is set to the shipping date label only when a shipping date exists.
                ' When the shipping date is blank, haisoyoteidd_ymdC keeps its default Date value
                ' for the comparison.
                If Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Text.Trim = "" Then
                Else
                    With Ucl420107M30P01V01_Value_01_011
                        If .txtHaisoyoteidd_ymd.Text.Contains("/") Then
                            haisoyoteidd_ymdC = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                        Else
                            haisoyoteidd_ymdC = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value).ToString("####/##/##"))
                        End If
                    End With
                    strTitle = "発送予定日"
                End If

                With Ucl420107M30P01V01_Value_081
                    If .txtHaitatsushitei_ymd.Text.Contains("/") Then
                        haitatsushitei_ymd = DBHelper.GetDateTime(.txtHaitatsushitei_ymd.Value)
                    Else
                        haitatsushitei_ymd = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaitatsushitei_ymd.Value).ToString("####/##/##"))
                    End If
                End With

                ' A delivery date earlier than the shipping date is rejected with E0742019205.
                ' Focus goes to the delivery date field only when a shipping date was present.
                If haitatsushitei_ymd.CompareTo(haisoyoteidd_ymdC) < 0 Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019205", {"配達希望日", strTitle}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    If strTitle = "発送予定日" Then
                        Ucl420107M30P01V01_Value_081.txtHaitatsushitei_ymd.Focus()
                    End If
                    Return False
                End If


            ' The two article name fields match this case so that no other branch runs. They
            ' always reach Return True.
            Case Ucl420107M30P01V01_Value_061.txtKiji1_nm.Id,
                Ucl420107M30P01V01_Value_061.txtKiji2_nm.Id

            ' While the airport combo is enabled, a SelectedIndex of 0 or less, meaning the first
            ' entry or no selection, is rejected.
            Case Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.Id
                With Ucl420107M30P01V01_Value_131
                    If CType(.cmbKuko_delvrydaynumutlmapIds, Priralor.Connection.ControlEx.ComboBoxEx).Enabled Then
                        If CType(.cmbKuko_delvrydaynumutlmapIds, Priralor.Connection.ControlEx.ComboBoxEx).SelectedIndex <= 0 Then
                            MessageBox.Show(MessageManger.GetMessage("I0742010211", {"空港・カウンター名"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If

                    End If
                End With

            ' Skipped during a group check. Otherwise it sets printNoSourceChangeFlg, which stops
            ' the template case from refreshing Value_07_021. It then rebuilds the cmbPrint_no
            ' choices from GetDataForPrintNo.
            Case Ucl420107M30P01V01_Value_131.txtFukurosyuka_ymd.Id
                If m_IsCheckGroup Then Return True
                With Ucl420107M30P01V01_Value_131
                    printNoSourceChangeFlg = True
                    Dim info As Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData = Nothing
                    info = service.GetDataForPrintNo()
                    service.SetPrintNoControl(info, Ucl420107M30P01V01_Value_02_021.cmbPrint_no)
                End With
            ' The damage compensation amount is required only while rdoKakitome_security_sbt2 is
            ' checked.
            Case Ucl420107M30P01V01_Value_02_021.txtSongaiyosyo_amn.Id

                With Ucl420107M30P01V01_Value_02_021
                    If .rdoKakitome_security_sbt2.Checked = True And .txtSongaiyosyo_amn.Text.Trim = "" Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", {"損害要償額"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    ' The upper limit is CONSTANT01 of setting row "56","1". Without that row the
                    ' limit stays 0, so any positive amount is rejected. With a limit of 100, 100
                    ' passes and 101 fails.
                    Dim sigstgmsk As DataRow = Entity.T070SigStgMst.FindByPrimaryKey("56", "1")
                    Dim sonaigaku As Decimal = 0
                    If sigstgmsk IsNot Nothing Then
                        sonaigaku = DBHelper.GetDecimal(sigstgmsk("CONSTANT01"))
                    End If
                    If DBHelper.GetDecimal(.txtSongaiyosyo_amn.Text) > sonaigaku Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019218"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With

        End Select
        ' Reached by every case that did not return early, and by controls that match no case.
        Return True

    End Function

End Class
