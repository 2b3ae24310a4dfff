' Field-level validation for the template entry form: the base form passes in the control being
' checked, and the method runs the branch for that control's Id, returning False to reject the
' value or True to accept it. The template-combo branch moves the form from template selection
' into editing. It decides between a new template (ProcessMode 1) and an existing one (ProcessMode
' 2), loads or defaults the page through service, switches GroupID from 1 to 2 and refreshes
' dependent controls. The other branches check dates, amounts and codes against master tables,
' fill customer and address fields from the customer master, the postal-code list or a
' phone-number dictionary, and share state with the rest of the form through ProcessMode, GroupID,
' printNoSourceChangeFlg and m_IsCheckGroup. Errors are shown in a message box before False is
' returned, so each branch both reports and rejects.
Imports System.Text
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.EntityController
Imports jp.pelrora.LabelPrintClient.M30P01V01.Logic
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Const
Imports jp.pelrora.LabelPrintClient.M11P01V01
Partial Public Class Frm420107M30P01V01_5
    Inherits BaseTempForm

    '**************************************************
    ' 概  要 : 入力チェック処理
    ' 戻り値 : Boolean 
    '          True :エラーなし False :エラーあり
    '**************************************************
    Protected Overrides Function CheckItem(ByVal argControl As Controls.IControlEx) As Boolean

        ' Each branch either returns early or falls through to the final Return True, so any
        ' control Id without a case, and any case that ends without returning, is accepted.
        Select Case argControl.Id

            ' Template name combo: this is the step that leaves the template-selection group, so
            ' it only does work while GroupID is still 1.
            Case cmbTemplate.Id

                ' Once GroupID has moved to 2, rechecking the combo must not rerun the page setup
                ' below.
                If GroupID <> 1 Then
                    Return True
                End If
                ' ProcessMode1 = 0 means no mode has been chosen yet, so the name is neither
                ' checked nor acted on.
                If ProcessMode1 = 0 Then
                    Return True
                End If
                ' A name is required in both modes; ProcessMode1 = 1 maps to ProcessMode 1 (new)
                ' and any other nonzero value maps to ProcessMode 2.
                If cmbTemplate.Text.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019030", "テンプレート名称"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                Else
                    If ProcessMode1 = 1 Then
                        ProcessMode = 1
                    Else
                        ProcessMode = 2
                    End If
                End If


                ' For a new template, the typed text must not equal the first column of any item
                ' already in the combo list. The comparison is exact and case-sensitive, and the
                ' list is compared untrimmed.
                If ProcessMode = 1 Then
                    For Each dv As DataRowView In cmbTemplate.Items
                        If DBHelper.GetString(dv.Item(0)).Equals(cmbTemplate.Text) Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019007"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    Next
                End If
                ' Even in new mode, a selected value that already has a stored row for the current
                ' member and PC forces ProcessMode 2, and the stored page data is loaded instead
                ' of defaults.
                If cmbTemplate.SelectedValue IsNot Nothing Then
                    Dim dr As DataRow = T070DTplpcPlnTrxHer.FindByPrimaryKey(SystemContext.ComMemberID, _
                          SystemContext.ComPcID, _
                          DBHelper.GetString(cmbTemplate.SelectedValue))
                    If Not dr Is Nothing Then
                        ProcessMode = 2
                    End If
                    If ProcessMode = 2 Then
                        service.SetPageData()
                    End If

                End If

                ' SetDefaultSetting runs in both modes. New mode then also writes default data and
                ' calls SetDefaultSetting(True), so the order of these calls matters if either is
                ' changed.
                service.SetDefaultSetting()

                If ProcessMode = 1 Then
                    service.SetDefaultData()
                    service.SetDefaultSetting(True)
                End If
                ' Moving to group 2 and applying its status must come before the control refreshes
                ' below, because they act on the controls of the editing group.
                GroupID = 2

                fnc.SetGroupStatus(GroupID)

                ' The delete button is disabled when service reports the selected value as a
                ' default template for kind "05"; otherwise its state is left as SetGroupStatus
                ' set it.
                If ProcessMode = 2 Then
                    If service.CheckDefaultTemplate("05", DBHelper.GetString(cmbTemplate.SelectedValue)) = True Then
                        btnDelete.Enabled = False
                    End If

                End If

                ' The handlers are called directly with Nothing arguments so that dependent
                ' controls match the data just loaded, without waiting for a user click.
                RadioMotochakuCheckChanged(Nothing, Nothing)
                '新規登録の場合は印字NOを自動挿入
                If ProcessMode = 1 Then
                    SetPrintNoControl(Nothing, Nothing)
                End If

                ' The set-product view is refreshed before service.SetSetShohin, and the security
                ' radio handler runs after both.
                Ucl420107M30P01V01_Value_151.SetView()
                service.SetSetShohin()
                RadioSecurityCheckChanged(Nothing, Nothing)
                ' printNoSourceChangeFlg is set True by the bag shipping date branch further down.
                ' While it is True, the header is not reloaded here, so a print number chosen
                ' there is not overwritten.
                If printNoSourceChangeFlg = False Then
                    Dim head As T070DTplpcPlnTrxHer.HeadRow = Nothing
                    head = service.GetData()
                    Ucl420107M30P01V01_Value_07_021.SetView(head)
                End If

                ' Mail, delivery group, post-office hold and collection settings are refreshed,
                ' and the print-number check runs with True.
                service.SetMailEnable()
                service.SetTodokeGroup()


                Ucl420107M30P01V01_Value_041.CheckKyokudome()
                SetHikikaekin_syuyaku_kbn(Nothing, Nothing)
                service.SetPrintNoCheck(True)

                'Ura
                Ucl420107M30P01V01_Value_081.LabelEx2.Text = String.Empty

                ' Focus goes to the first editing field, and AcceptHeader is set to True.
                Ucl420107M30P01V01_Value_11_011.cmbSaki_com_member_id.SetFocus()

                Me.AcceptHeader = True
            ' Customer management number: trimmed in place and always accepted.
            Case Ucl420107M30P01V01_Value_01_011.txtOkyakusama_kanri_no.Id

                Dim Str As String = DirectCast(Ucl420107M30P01V01_Value_01_011.txtOkyakusama_kanri_no, Controls.TextBox).Text
                DirectCast(Ucl420107M30P01V01_Value_01_011.txtOkyakusama_kanri_no, Controls.TextBox).Text = Str.Trim

            ' Shipping deadline and arrival deadline share one branch, so editing either one
            ' re-runs the comparison between them.
            Case Ucl420107M30P01V01_Value_01_011.txtSyukka_kigen_ymd.Id, Ucl420107M30P01V01_Value_01_011.txtTochaku_kigen_ymd.Id

                With Ucl420107M30P01V01_Value_01_011
                    Dim bf_date As Date
                    Dim af_date As Date
                    ' If either date is blank there is nothing to compare, and the value is
                    ' accepted.
                    If .txtSyukka_kigen_ymd.Text.Trim = "" Or .txtTochaku_kigen_ymd.Text.Trim = "" Then
                        Return True
                    End If
                    Try

                        ' Only the shipping date is test-parsed, and only when it is the control
                        ' being checked. Slashes are removed, the digits are taken as an integer
                        ' and reformatted as ####/##/##; for example 12345678 becomes 1234/56/78,
                        ' which Date.Parse rejects, so the catch shows the warning.
                        If argControl.Id = Ucl420107M30P01V01_Value_01_011.txtSyukka_kigen_ymd.Id Then
                            Date.Parse(DBHelper.GetInt(.txtSyukka_kigen_ymd.Text.Replace("/", "")).ToString("####/##/##"))
                        End If
                    Catch ex As Exception
                        MessageBox.Show("正しい日付を入力して下さい。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End Try
                    '出荷/到着期限日比較
                    If .txtSyukka_kigen_ymd.Text.Contains("/") Then
                        ' Text that already has slashes is converted as is; otherwise digits are
                        ' reformatted first, so 7 digits such as 1234567 format as 123/45/67.
                        bf_date = DBHelper.GetDateTime(.txtSyukka_kigen_ymd.Value)
                    Else
                        bf_date = DBHelper.GetDateTime(DBHelper.GetInt(.txtSyukka_kigen_ymd.Value).ToString("####/##/##"))
                    End If
                    If .txtTochaku_kigen_ymd.Text.Contains("/") Then
                        af_date = DBHelper.GetDateTime(.txtTochaku_kigen_ymd.Value)
                    Else
                        af_date = DBHelper.GetDateTime(DBHelper.GetInt(.txtTochaku_kigen_ymd.Value).ToString("####/##/##"))
                    End If
                    ' Only a shipping deadline later than the arrival deadline fails; equal dates
                    ' pass.
                    If bf_date.CompareTo(af_date) > 0 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019206", "出荷期限日", "到着期限日"), _
                                                                    "エラー", MessageBoxButtons.OK, _
                                                                    MessageBoxIcon.Error)
                        Return False
                    End If
                End With

            ' Delivery-group code. The Enter key path never looks up the master: a blank code
            ' clears the group name and re-enables the delivery-address controls, and any other
            ' code is accepted unchecked.
            Case Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Id
                'Enterｷｰ
                If IsEnterAction = True Then
                    ' Blank on Enter resets the delivery fields through SetControls(True) and
                    ' re-runs the print-number check before accepting.
                    If DirectCast(Ucl420107M30P01V01_Value_141.txtTodoke_group_cd, Controls.TextBox).Text.Trim = String.Empty Then
                        Ucl420107M30P01V01_Value_141.lblTodoke_group_nm.Text = String.Empty
                        Ucl420107M30P01V01_Value_041.SetControls(True)
                        service.SetPrintNoCheck(True)
                        Return True
                    Else
                        Return True
                    End If
                End If

                ' Non-Enter path: a blank code resets the delivery fields in the same way as the
                ' Enter path.
                With Ucl420107M30P01V01_Value_141
                    If DirectCast(.txtTodoke_group_cd, Controls.TextBox).Text.Trim = String.Empty Then
                        .lblTodoke_group_nm.Text = String.Empty
                        Ucl420107M30P01V01_Value_041.SetControls(True)
                        service.SetPrintNoCheck(True)
                        Return True
                    End If
                    ' The group name doubles as an existence check. An empty name means the code
                    ' is not in the group master, so the label is cleared and the value rejected.
                    Dim Todoke_group_nm As String = T070GrpDlivryPlcMst.GetTodokeGroupNm(DirectCast(.txtTodoke_group_cd, Controls.TextBox).Text)
                    'お届け先グループ　マスタに存在しない場合は終了
                    If Todoke_group_nm = String.Empty Then
                        .lblTodoke_group_nm.Text = String.Empty
                        MessageBox.Show(MessageManger.GetMessage("E0742019004", "お届け先グループコード"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    Else
                        ' A known group shows its name and calls SetControls(False) on the
                        ' delivery-address panel.
                        .lblTodoke_group_nm.Text = T070GrpDlivryPlcMst.GetTodokeGroupNm(DirectCast(.txtTodoke_group_cd, Controls.TextBox).Text)
                        Ucl420107M30P01V01_Value_041.SetControls(False)
                    End If
                End With

            ' Set-product code: the name label, the panel view and the detail grid are updated
            ' together, so clearing or rejecting the code also resets the grid panel with
            ' SetView(True).
            Case Ucl420107M30P01V01_Value_151.txtSetshohin_cd.Id

                With Ucl420107M30P01V01_Value_151

                    ' A blank code is accepted after clearing the name and resetting both views.
                    If DirectCast(.txtSetshohin_cd, Controls.TextBox).Text.Trim = String.Empty Then
                        .lblSetshohin_nm.Text = String.Empty
                        .SetView()
                        Ucl420107M30P01V01_Value_171.SetView(True)
                        Return True
                    End If


                    ' An empty name from the product master means the code does not exist, so the
                    ' name and grid panel are reset and the value rejected.
                    Dim Setboonho As String = T070GrpPdtMst.GetSetShohinNm(DirectCast(.txtSetshohin_cd, Controls.TextBox).Text)
                    If Setboonho = String.Empty Then
                        .lblSetshohin_nm.Text = String.Empty
                        Ucl420107M30P01V01_Value_171.SetView(True)
                        MessageBox.Show(MessageManger.GetMessage("E0742019004", "セット商品コード"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    ' A known code shows its name and calls the grid panel's SetView with False
                    ' before the grid is filled.
                    .lblSetshohin_nm.Text = T070GrpPdtMst.GetSetShohinNm(DirectCast(.txtSetshohin_cd, Controls.TextBox).Text)
                    .SetView()

                    Ucl420107M30P01V01_Value_171.SetView(False)
                    ' The component rows for the set are loaded and bound to the grid as the
                    ' grid's DataSource.
                    Dim dtSetShohin As DataTable = T070GrpPdtMst.GetSetShohinData(DirectCast(.txtSetshohin_cd, Controls.TextBox).Text)

                    ' Rows with a blank tax_rate_kbn get the first key of the grid column's
                    ' DataMap. For example, if the map's keys start with "1", a row holding
                    ' Nothing or "  " is stored as "1" before binding.
                    For Each obj As Object In dtSetShohin.Rows()
                        If Core.ReplaceNullValueAsString(obj.item("tax_rate_kbn"), "").Trim = "" Then
                            obj.item("tax_rate_kbn") = Core.ReplaceNullValueAsString(Ucl420107M30P01V01_Value_171.frgGrid.Cols.Item("tax_rate_kbn").DataMap.Keys(0), "")
                        End If
                    Next

                    Ucl420107M30P01V01_Value_171.frgGrid.DataSource = dtSetShohin
                End With

            ' COD goods amount: consumption tax may not exceed the goods amount. When both fields
            ' are blank, or both parse to 0, there is nothing to check.
            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Id
                With Ucl420107M30P01V01_Value_031
                    If .txtDaibiki_shinadai_kingaku.Text = String.Empty And .txtDaibiki_shinashohizei_kingaku.Text = String.Empty Then
                        Return True
                    End If

                    ' DBHelper.GetInt turns each field into an Integer; the zero checks below
                    ' assume text that does not parse comes back as 0.
                    Dim Daibiki_shinadai_kingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                    Dim Daibiki_shinashohizei_kingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)

                    If Daibiki_shinadai_kingaku = 0 And Daibiki_shinashohizei_kingaku = 0 Then
                        Return True
                    End If

                    ' A goods amount of 0 is accepted from this field. With goods 1000 and tax
                    ' 1200 the value fails; with goods 1000 and tax 800 it passes.
                    If Daibiki_shinadai_kingaku = 0 Then
                        Return True
                    ElseIf Daibiki_shinashohizei_kingaku > Daibiki_shinadai_kingaku Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019024"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With

            ' COD tax field: the same rule without the goods-is-zero exemption. For example, goods
            ' 0 and tax 500 passes in the goods field but fails here because 500 > 0.
            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Id

                With Ucl420107M30P01V01_Value_031
                    If .txtDaibiki_shinadai_kingaku.Text = String.Empty And .txtDaibiki_shinashohizei_kingaku.Text = String.Empty Then
                        Return True
                    End If
                    Dim Daibiki_shinadai_kingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                    Dim Daibiki_shinashohizei_kingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)

                    If Daibiki_shinadai_kingaku = 0 And Daibiki_shinashohizei_kingaku = 0 Then
                        Return True
                    End If

                    If Daibiki_shinashohizei_kingaku > Daibiki_shinadai_kingaku Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019024"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With

            ' Delivery customer code: looked up in the customer master with kind "2"; a hit fills
            ' the delivery fields at the end of the branch.
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_key_cd.Id

                With Ucl420107M30P01V01_Value_041

                    '顧客コード入力有
                    If DirectCast(.txtTodoke_kokyaku_key_cd, Controls.TextBox).Text.Trim = String.Empty Then
                        Return True
                    End If

                    ' While the whole group is being checked (m_IsCheckGroup), no lookup, phone
                    ' dictionary call or dialog is run.
                    If m_IsCheckGroup Then
                        Return True
                    End If

                    Dim dtKokyaku As DataTable = T070CliMst.GetKokyakuData(DirectCast(.txtTodoke_kokyaku_key_cd, Controls.TextBox).Text.Trim(), "2")

                    ' The system control row decides the fallback when the code is not found. If
                    ' the row is missing, an unknown code is simply rejected.
                    Dim drSysControl As DataRow = T070SysControl.FindByPrimaryKey()

                    If dtKokyaku.Rows.Count <= 0 Then
                        If drSysControl Is Nothing Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019212", "お届け先の顧客コードは顧客マスタメンテナンス"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        Else
                            ' ignoreXYK records whether the phone dictionary filled the address,
                            ' in which case the unknown code is accepted without offering
                            ' registration.
                            Dim ignoreXYK As Boolean = False
                            Dim dr As DataRow = T070MemberDic.GetCurrentComMemberInfo()
                            Dim tel_dic_use_kbn As String = DBHelper.GetString(dr.Item("tel_dic_use_kbn"))
                            ' The dictionary is tried only when the control flag field5 and the
                            ' current member's tel_dic_use_kbn are both "1".
                            If DBHelper.GetString(drSysControl.Item("field5")) = "1" And tel_dic_use_kbn = "1" Then
                                Dim msXYK As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim msXYKRsp As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

                                ' The code is treated as a phone number, with brackets and hyphens
                                ' stripped; for example (012)345-6789 is sent as 0123456789 with
                                ' an empty branch number.
                                msXYK.Telno = DirectCast(.txtTodoke_kokyaku_key_cd, Controls.TextBox).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                msXYK.Tel_Eda = ""

                                If TelCodeUtility.TELCDCALL(msXYK, msXYKRsp) = 0 Then
                                    DirectCast(.txtTodoke_kokyaku_zip, Controls.MaskedTextBox).Text = msXYKRsp.Post_No
                                    DirectCast(.txtTodoke_kokyaku1_nm, Controls.TextBox).Text = msXYKRsp.Name_Kj
                                    DirectCast(.txtTodoke_kokyaku_adr1, Controls.TextBox).Text = msXYKRsp.Adrs1_Kj
                                    DirectCast(.txtTodoke_kokyaku_adr2, Controls.TextBox).Text = msXYKRsp.Adrs2_Kj

                                    ignoreXYK = True
                                End If
                            End If
                            If ignoreXYK = False Then
                                ' Without a dictionary hit, control flag field13 decides between a
                                ' plain rejection and an offer to register the customer.
                                If DBHelper.GetString(drSysControl.Item("field13")) <> "1" Then
                                    MessageBox.Show(MessageManger.GetMessage("E0742019212", "お届け先の顧客コードは顧客マスタメンテナンス"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                Else
                                    ' Cancelling the confirmation rejects the value. OK opens the
                                    ' customer registration form in kind 1, prefilled with every
                                    ' delivery field and with the customer type locked.
                                    Dim res As DialogResult = MessageBox.Show(MessageManger.GetMessage("I0742010009", "お届け先"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                                    If res = Windows.Forms.DialogResult.Cancel Then
                                        Return False
                                    End If
                                    Dim frmM30 As New Frm420107M11P01V01(1)
                                    frmM30.Kokyaku_otodoke_sbt = True
                                    frmM30.Kokyaku_key_cd = DirectCast(.txtTodoke_kokyaku_key_cd, Controls.TextBox).Text
                                    frmM30.Kokyaku1_nm = DirectCast(.txtTodoke_kokyaku1_nm, Controls.TextBox).Text
                                    frmM30.Kokyaku2_nm = DirectCast(.txtTodoke_kokyaku2_nm, Controls.TextBox).Text
                                    frmM30.Keisho_kbn = DBHelper.GetString(.cmbTodoke_keisho_kbn.SelectedValue)
                                    frmM30.Kokyaku_zip = DirectCast(.txtTodoke_kokyaku_zip, Controls.MaskedTextBox).Text
                                    frmM30.Kokyaku_adr1 = DirectCast(.txtTodoke_kokyaku_adr1, Controls.TextBox).Text
                                    frmM30.Kokyaku_adr2 = DirectCast(.txtTodoke_kokyaku_adr2, Controls.TextBox).Text
                                    frmM30.Kokyaku_adr3 = DirectCast(.txtTodoke_kokyaku_adr3, Controls.TextBox).Text
                                    frmM30.Kokyaku_tel = DirectCast(.txtTodoke_kokyaku_tel, Controls.TextBox).Text
                                    frmM30.Mail1_adr = DirectCast(.txtTodoke_mail1_adr, Controls.TextBox).Text
                                    frmM30.Kokyaku_sbt_Enabled = False

                                    ' The address engine is finalised before the registration
                                    ' dialog opens. It is restarted right after the dialog closes,
                                    ' before the result is checked, so Cancel leaves it running
                                    ' too.
                                    SearchJisBridge.ShrJIS_FinZip()
                                    SearchJisBridge.ShrJIS_FinJis()
                                    SearchJisBridge.ShrJIS_EndZip()

                                    Dim dt As New DataTable
                                    ' showSubDialog fills dt with the registered row; if the zip
                                    ' or JIS engine cannot be reinitialised (return -1), an
                                    ' ApplicationException ends validation.
                                    Dim dr1 As DialogResult = frmM30.showSubDialog(dt)
                                    '住所辞書エンジン情報を初期化する
                                    If SearchJisBridge.ShrJIS_InitZip() = -1 Then
                                        Throw New ApplicationException("住所検索エンジン起動エラー")
                                    End If
                                    '住所検索エンジン辞書を初期化する
                                    If SearchJisBridge.ShrJIS_InitJis() = -1 Then
                                        Throw New ApplicationException("住所検索エンジン起動エラー")
                                    End If
                                    ' Cancelling registration accepts the field as typed, without
                                    ' filling anything.
                                    If dr1 = Windows.Forms.DialogResult.Cancel Then
                                        Return True
                                    End If
                                    ' No returned row counts as a failed registration, and the
                                    ' value is rejected.
                                    If dt.Rows.Count > 0 Then
                                        DirectCast(.txtTodoke_kokyaku_key_cd, Controls.TextBox).Text = DBHelper.GetString(dt.Rows(0).Item("Kokyaku_key_cd"))
                                        ' The code field is overwritten with the key from the
                                        ' returned row. An empty key means the row is applied
                                        ' directly; otherwise the master is queried again so the
                                        ' common fill below uses the stored record.
                                        If DirectCast(.txtTodoke_kokyaku_key_cd, Controls.TextBox).Text = String.Empty Then
                                            Dim dr_1 As New T070CliMst.ProductRow
                                            dr_1 = T070CliMst.ConvertDrToStructure(dt.Rows(0))
                                            .SetKokyakuData(dr_1)
                                        Else
                                            dtKokyaku = T070CliMst.GetKokyakuData(DirectCast(.txtTodoke_kokyaku_key_cd, Controls.TextBox).Text.Trim(), "2")
                                        End If
                                    Else
                                        Return False
                                    End If

                                End If
                            End If

                        End If
                    End If

                    ' Common exit of the lookup: only the first matching customer row is applied
                    ' to the panel.
                    If dtKokyaku.Rows.Count > 0 Then
                        Dim dr As New T070CliMst.ProductRow
                        dr = T070CliMst.ConvertDrToStructure(dtKokyaku.Rows(0))
                        .SetKokyakuData(dr)
                    End If

                End With
            ' Delivery zip: required, at least 3 digits, checked against the postal list at 7
            ' digits, and then used to fill the address.
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_zip.Id

                If m_IsCheckGroup Then
                    Return True
                End If

                With Ucl420107M30P01V01_Value_041
                    ' The mask's hyphen and its unfilled "_" placeholders are removed before
                    ' testing, so an untouched mask counts as empty and fails.
                    If DirectCast(.txtTodoke_kokyaku_zip, Controls.MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "") = String.Empty Then

                        MessageBox.Show(MessageManger.GetMessage("E0742019030", "郵便番号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    ' With the field enabled, fewer than 3 digits fails; for example "12_-____"
                    ' strips to "12", length 2, and is rejected.
                    If .txtTodoke_kokyaku_zip.Enabled = True And DirectCast(.txtTodoke_kokyaku_zip, Controls.MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "").Length < 3 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019041", "郵便番号", "3"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                    ' The postal table is checked only for a full 7 digits, so a partial code such
                    ' as "1234" skips this check and goes straight to the JIS conversion below.
                    If m_IsCheckGroup OrElse .txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "").Length = 7 Then
                        Dim dtPostal As DataTable = T021PostalCodeList.SelectDataFromPostalCode(.txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
                        If dtPostal.Rows.Count = 0 And Not DirectCast(.txtTodoke_kokyaku_zip, Controls.MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "") = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "郵便番号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                    ' An empty stripped Value ends the check here.
                    Dim zipcode As String = .txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")
                    Dim dr As New T021PostalCodeList.PostalRow
                    If zipcode = String.Empty Then
                        Return True
                    End If
                    ' ConvertZipToJis returns a postal row; a non-empty PslNum replaces the zip
                    ' field text.
                    dr = JISUtility.ConvertZipToJis(.txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))

                    If dr.PslNum <> String.Empty Then
                        DirectCast(.txtTodoke_kokyaku_zip, Controls.MaskedTextBox).Text = dr.PslNum
                    End If

                    ' Address fields are only filled while enabled, and never over text the user
                    ' already typed.
                    If .txtTodoke_kokyaku_adr1.Enabled = True Then
                        If (dr.LrgLotCliNme + dr.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                            If (DirectCast(.txtTodoke_kokyaku_adr1, Controls.TextBox).Text.Trim + DirectCast(.txtTodoke_kokyaku_adr2, Controls.TextBox).Text.Trim + DirectCast(.txtTodoke_kokyaku_adr3, Controls.TextBox).Text.Trim).Equals(String.Empty) Then
                                DirectCast(.txtTodoke_kokyaku_adr1, Controls.TextBox).Text = dr.AllPfcNme + dr.D20CtyDivWadTwnVlgNme
                                DirectCast(.txtTodoke_kokyaku_adr2, Controls.TextBox).Text = dr.LclAdrNme
                                DirectCast(.txtTodoke_kokyaku_adr3, Controls.TextBox).Text = dr.D62AzaChoumeNme
                            End If
                        Else
                            ' With a large-lot client name, both the address lines and the two
                            ' name fields must be blank; the large-lot client name then goes into
                            ' name 1.
                            If (DirectCast(.txtTodoke_kokyaku_adr1, Controls.TextBox).Text.Trim + DirectCast(.txtTodoke_kokyaku_adr2, Controls.TextBox).Text.Trim + DirectCast(.txtTodoke_kokyaku_adr3, Controls.TextBox).Text.Trim).Equals(String.Empty) And _
                                (DirectCast(.txtTodoke_kokyaku1_nm, Controls.TextBox).Text.Trim + DirectCast(.txtTodoke_kokyaku2_nm, Controls.TextBox).Text.Trim).Equals(String.Empty) Then
                                DirectCast(.txtTodoke_kokyaku_adr1, Controls.TextBox).Text = dr.AllPfcNme + dr.D20CtyDivWadTwnVlgNme
                                DirectCast(.txtTodoke_kokyaku_adr2, Controls.TextBox).Text = dr.LclAdrNme
                                DirectCast(.txtTodoke_kokyaku_adr3, Controls.TextBox).Text = dr.D62AzaChoumeNme
                                DirectCast(.txtTodoke_kokyaku1_nm, Controls.TextBox).Text = dr.LrgLotCliNme
                            End If
                        End If
                    End If
                End With
            ' Delivery phone: never rejects. It only tries a dictionary fill when control flag
            ' field6 and the member's tel_dic_use_kbn are both "1" and the phone is not blank.
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_tel.Id

                With Ucl420107M30P01V01_Value_041

                    Dim drSysControl As DataRow = T070SysControl.FindByPrimaryKey()
                    If Not drSysControl Is Nothing Then

                        Dim dr As DataRow = T070MemberDic.GetCurrentComMemberInfo()
                        Dim tel_dic_use_kbn As String = DBHelper.GetString(dr.Item("tel_dic_use_kbn"))
                        ' This depends on both the system control row and the member info row. The
                        ' dictionary is skipped during group checks, so a full check does not
                        ' overwrite fields.
                        If DBHelper.GetString(drSysControl.Item("field6")) = "1" And tel_dic_use_kbn = "1" Then
                            If Not DirectCast(.txtTodoke_kokyaku_tel, Controls.TextBox).Text.Trim = String.Empty Then
                                If Not m_IsCheckGroup Then

                                    Dim msXYK As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                    Dim msXYKRsp As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

                                    msXYK.Telno = DirectCast(.txtTodoke_kokyaku_tel, Controls.TextBox).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                    msXYK.Tel_Eda = ""

                                    If TelCodeUtility.TELCDCALL(msXYK, msXYKRsp) = 0 Then
                                        DirectCast(.txtTodoke_kokyaku_zip, Controls.MaskedTextBox).Text = msXYKRsp.Post_No
                                        DirectCast(.txtTodoke_kokyaku1_nm, Controls.TextBox).Text = msXYKRsp.Name_Kj
                                        DirectCast(.txtTodoke_kokyaku_adr1, Controls.TextBox).Text = msXYKRsp.Adrs1_Kj
                                        DirectCast(.txtTodoke_kokyaku_adr2, Controls.TextBox).Text = msXYKRsp.Adrs2_Kj
                                    End If

                                End If

                            End If

                        End If
                    End If
                End With
            ' Post-office hold zip: a blank value clears all hold data and is accepted.
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kyokudome_zip.Id

                With Ucl420107M30P01V01_Value_041

                    If DirectCast(.txtTodoke_kyokudome_zip, Controls.TextBox).Text.Trim = String.Empty Then
                        .ClearkyokudomeData()
                        Return True
                    End If

                    'Construction_Date:2013/01/23
                    If .todoke_kyokudome_zip <> "" Then
                        Return True
                    End If

                    ' The office is looked up by the typed zip. A blank office name means no
                    ' office was found, so the hold data is cleared and the value rejected.
                    Dim obsinf As T021Office.OfficeRow = JISUtility.GetYubingyoJis(DirectCast(.txtTodoke_kyokudome_zip, Controls.TextBox).Text)

                    If DBHelper.GetString(obsinf.OBsNme).Trim = String.Empty Then
                        .ClearkyokudomeData()
                        MessageBox.Show(MessageManger.GetMessage("E0742019004", "郵便局"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                    ' A found office is stored in the panel through SetkyokudomeData.
                    .SetkyokudomeData(obsinf)

                End With
            ' Requester customer code: the same flow as the delivery code, with master kind "1",
            ' dictionary flag field2 and registration flag field12, and the registration form
            ' opened in requester mode.
            Case Ucl420107M30P01V01_Value_051.txtGoirai_kokyaku_key_cd.Id

                With Ucl420107M30P01V01_Value_051

                    ' 顧客コード入力有
                    If DirectCast(.txtGoirai_kokyaku_key_cd, Controls.TextBox).Text.Trim = String.Empty Then
                        Return True
                    End If

                    If m_IsCheckGroup Then
                        Return True
                    End If

                    ' Kind "1" selects the requester side in the customer master lookup.
                    Dim dtKokyaku As DataTable = T070CliMst.GetKokyakuData(DirectCast(.txtGoirai_kokyaku_key_cd, Controls.TextBox).Text.Trim(), "1")

                    Dim drSysControl As DataRow = T070SysControl.FindByPrimaryKey()

                    If dtKokyaku.Rows.Count <= 0 Then
                        If drSysControl Is Nothing Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019212", "ご依頼主の顧客コードは顧客マスタメンテナンス"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        Else
                            Dim ignoreXYK As Boolean = False
                            Dim dr As DataRow = T070MemberDic.GetCurrentComMemberInfo()
                            Dim tel_dic_use_kbn As String = DBHelper.GetString(dr.Item("tel_dic_use_kbn"))
                            ' The requester dictionary lookup is controlled by field2, not field5.
                            If DBHelper.GetString(drSysControl.Item("field2")) = "1" And tel_dic_use_kbn = "1" Then
                                Dim msXYK As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim msXYKRsp As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

                                msXYK.Telno = DirectCast(.txtGoirai_kokyaku_key_cd, Controls.TextBox).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                msXYK.Tel_Eda = ""

                                If TelCodeUtility.TELCDCALL(msXYK, msXYKRsp) = 0 Then
                                    DirectCast(.txtGoirai_kokyaku_zip, Controls.MaskedTextBox).Text = msXYKRsp.Post_No
                                    DirectCast(.txtGoirai_kokyaku1_nm, Controls.TextBox).Text = msXYKRsp.Name_Kj
                                    DirectCast(.txtGoirai_kokyaku_adr1, Controls.TextBox).Text = msXYKRsp.Adrs1_Kj
                                    DirectCast(.txtGoirai_kokyaku_adr2, Controls.TextBox).Text = msXYKRsp.Adrs2_Kj

                                    ignoreXYK = True
                                End If
                            End If
                            If ignoreXYK = False Then
                                ' field12 allows registration for requesters, just as field13 does
                                ' for delivery.
                                If DBHelper.GetString(drSysControl.Item("field12")) <> "1" Then
                                    MessageBox.Show(MessageManger.GetMessage("E0742019212", "ご依頼主の顧客コードは顧客マスタメンテナンス"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                Else
                                    Dim res As DialogResult = MessageBox.Show(MessageManger.GetMessage("I0742010009", "ご依頼主"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                                    If res = Windows.Forms.DialogResult.Cancel Then
                                        Return False
                                    End If
                                    Dim frmM30 As New Frm420107M11P01V01(1)
                                    frmM30.Kokyaku_goirai_sbt = True
                                    frmM30.Kokyaku_key_cd = DirectCast(.txtGoirai_kokyaku_key_cd, Controls.TextBox).Text
                                    frmM30.Kokyaku1_nm = DirectCast(.txtGoirai_kokyaku1_nm, Controls.TextBox).Text
                                    frmM30.Kokyaku2_nm = DirectCast(.txtGoirai_kokyaku2_nm, Controls.TextBox).Text
                                    frmM30.Keisho_kbn = DBHelper.GetString(.cmbGoirai_keisho_kbn.SelectedValue)
                                    frmM30.Kokyaku_zip = DirectCast(.txtGoirai_kokyaku_zip, Controls.MaskedTextBox).Text
                                    frmM30.Kokyaku_adr1 = DirectCast(.txtGoirai_kokyaku_adr1, Controls.TextBox).Text
                                    frmM30.Kokyaku_adr2 = DirectCast(.txtGoirai_kokyaku_adr2, Controls.TextBox).Text
                                    frmM30.Kokyaku_adr3 = DirectCast(.txtGoirai_kokyaku_adr3, Controls.TextBox).Text
                                    frmM30.Kokyaku_tel = DirectCast(.txtGoirai_kokyaku_tel, Controls.TextBox).Text
                                    frmM30.Mail1_adr = DirectCast(.txtGoirai_mail1_adr, Controls.TextBox).Text
                                    frmM30.Kokyaku_sbt_Enabled = False

                                    SearchJisBridge.ShrJIS_FinZip()
                                    SearchJisBridge.ShrJIS_FinJis()
                                    SearchJisBridge.ShrJIS_EndZip()

                                    Dim dt As New DataTable
                                    Dim dr1 As DialogResult = frmM30.showSubDialog(dt)
                                    '住所辞書エンジン情報を初期化する
                                    If SearchJisBridge.ShrJIS_InitZip() = -1 Then
                                        Throw New ApplicationException("住所検索エンジン起動エラー")
                                    End If
                                    '住所検索エンジン辞書を初期化する
                                    If SearchJisBridge.ShrJIS_InitJis() = -1 Then
                                        Throw New ApplicationException("住所検索エンジン起動エラー")
                                    End If
                                    If dr1 = Windows.Forms.DialogResult.Cancel Then
                                        Return True
                                    End If
                                    If dt.Rows.Count > 0 Then
                                        DirectCast(.txtGoirai_kokyaku_key_cd, Controls.TextBox).Text = DBHelper.GetString(dt.Rows(0).Item("Kokyaku_key_cd"))
                                        If DirectCast(.txtGoirai_kokyaku_key_cd, Controls.TextBox).Text = String.Empty Then
                                            Dim dr_1 As New T070CliMst.ProductRow
                                            dr_1 = T070CliMst.ConvertDrToStructure(dt.Rows(0))
                                            .SetKokyakuData(dr_1)
                                        Else
                                            dtKokyaku = T070CliMst.GetKokyakuData(DirectCast(.txtGoirai_kokyaku_key_cd, Controls.TextBox).Text.Trim(), "1")
                                        End If
                                    Else
                                        Return False
                                    End If

                                End If
                            End If

                        End If
                    End If

                    If dtKokyaku.Rows.Count > 0 Then
                        Dim dr As New T070CliMst.ProductRow
                        dr = T070CliMst.ConvertDrToStructure(dtKokyaku.Rows(0))
                        .SetKokyakuData(dr)
                    End If

                End With
            ' Requester zip: unlike the delivery zip, a blank value is allowed, because the
            ' 3-digit check applies only to non-empty text.
            Case Ucl420107M30P01V01_Value_051.txtGoirai_kokyaku_zip.Id

                If m_IsCheckGroup Then
                    Return True
                End If

                With Ucl420107M30P01V01_Value_051

                    ' For example, "12" is rejected, while an untouched mask that strips to ""
                    ' passes.
                    If .txtGoirai_kokyaku_zip.Enabled = True And DirectCast(.txtGoirai_kokyaku_zip, Controls.MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "").Length < 3 Then
                        If DirectCast(.txtGoirai_kokyaku_zip, Controls.MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "") <> "" Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019041", "郵便番号", "3"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                    ' At 7 digits the code must exist in the postal list; the non-empty test here
                    ' always holds for a 7-digit value.
                    If m_IsCheckGroup OrElse .txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "").Length = 7 Then
                        Dim dtPostal As DataTable = T021PostalCodeList.SelectDataFromPostalCode(.txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
                        If dtPostal.Rows.Count = 0 And Not DirectCast(.txtGoirai_kokyaku_zip, Controls.MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "") = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "郵便番号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If
                    ' Mod Start 2013.5.28 郵便番号に「0000000」が入力された時JIS情報を取得できないため
                    Dim zipcode As String = .txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")
                    ' Mod End 2013.5.28
                    Dim dr As New T021PostalCodeList.PostalRow
                    ' A blank zip stops here, so no conversion or address fill happens for it.
                    If zipcode = String.Empty Then
                        Return True
                    End If
                    dr = JISUtility.ConvertZipToJis(.txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))

                    If dr.PslNum <> String.Empty Then
                        DirectCast(.txtGoirai_kokyaku_zip, Controls.MaskedTextBox).Text = dr.PslNum
                    End If

                    If .txtGoirai_kokyaku_adr1.Enabled = True Then
                        If (dr.LrgLotCliNme + dr.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                            If (DirectCast(.txtGoirai_kokyaku_adr1, Controls.TextBox).Text.Trim + DirectCast(.txtGoirai_kokyaku_adr2, Controls.TextBox).Text.Trim + DirectCast(.txtGoirai_kokyaku_adr3, Controls.TextBox).Text.Trim).Equals(String.Empty) Then
                                DirectCast(.txtGoirai_kokyaku_adr1, Controls.TextBox).Text = dr.AllPfcNme + dr.D20CtyDivWadTwnVlgNme
                                DirectCast(.txtGoirai_kokyaku_adr2, Controls.TextBox).Text = dr.LclAdrNme
                                DirectCast(.txtGoirai_kokyaku_adr3, Controls.TextBox).Text = dr.D62AzaChoumeNme
                            End If
                        Else
                            If (DirectCast(.txtGoirai_kokyaku_adr1, Controls.TextBox).Text.Trim + DirectCast(.txtGoirai_kokyaku_adr2, Controls.TextBox).Text.Trim + DirectCast(.txtGoirai_kokyaku_adr3, Controls.TextBox).Text.Trim).Equals(String.Empty) And _
                                (DirectCast(.txtGoirai_kokyaku1_nm, Controls.TextBox).Text.Trim + DirectCast(.txtGoirai_kokyaku2_nm, Controls.TextBox).Text.Trim).Equals(String.Empty) Then
                                DirectCast(.txtGoirai_kokyaku_adr1, Controls.TextBox).Text = dr.AllPfcNme + dr.D20CtyDivWadTwnVlgNme
                                DirectCast(.txtGoirai_kokyaku_adr2, Controls.TextBox).Text = dr.LclAdrNme
                                DirectCast(.txtGoirai_kokyaku_adr3, Controls.TextBox).Text = dr.D62AzaChoumeNme
                                DirectCast(.txtGoirai_kokyaku1_nm, Controls.TextBox).Text = dr.LrgLotCliNme
                            End If
                        End If
                    End If
                End With
            ' Requester phone: same fill-only dictionary behaviour as the delivery phone,
            ' controlled by field3.
            Case Ucl420107M30P01V01_Value_051.txtGoirai_kokyaku_tel.Id

                With Ucl420107M30P01V01_Value_051

                    Dim drSysControl As DataRow = T070SysControl.FindByPrimaryKey()
                    If Not drSysControl Is Nothing Then
                        Dim dr As DataRow = T070MemberDic.GetCurrentComMemberInfo()
                        Dim tel_dic_use_kbn As String = DBHelper.GetString(dr.Item("tel_dic_use_kbn"))
                        ' Both field3 and the member flag must be "1", and the phone must not be
                        ' blank.
                        If DBHelper.GetString(drSysControl.Item("field3")) = "1" And tel_dic_use_kbn = "1" Then
                            If Not DirectCast(.txtGoirai_kokyaku_tel, Controls.TextBox).Text.Trim = String.Empty Then
                                If Not m_IsCheckGroup Then

                                    Dim msXYK As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                    Dim msXYKRsp As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

                                    msXYK.Telno = DirectCast(.txtGoirai_kokyaku_tel, Controls.TextBox).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                    msXYK.Tel_Eda = ""

                                    If TelCodeUtility.TELCDCALL(msXYK, msXYKRsp) = 0 Then
                                        DirectCast(.txtGoirai_kokyaku_zip, Controls.MaskedTextBox).Text = msXYKRsp.Post_No
                                        DirectCast(.txtGoirai_kokyaku1_nm, Controls.TextBox).Text = msXYKRsp.Name_Kj
                                        DirectCast(.txtGoirai_kokyaku_adr1, Controls.TextBox).Text = msXYKRsp.Adrs1_Kj
                                        DirectCast(.txtGoirai_kokyaku_adr2, Controls.TextBox).Text = msXYKRsp.Adrs2_Kj
                                    End If

                                End If

                            End If

                        End If
                    End If

                End With
            ' Scheduled shipping date and requested delivery date share one branch. The shipping
            ' date is range-checked against today, and then the delivery date must not come before
            ' it.
            Case Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Id, Ucl420107M30P01V01_Value_081.txtHaitatsushitei_ymd.Id
                ' The range check runs only when the shipping date is the control being checked
                ' and is not blank.
                If argControl.Id = Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Id Then
                    If Not Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Text.Trim = "" Then
                        '発送予定日の操作制限チェック
                        Dim drSgh_Ymd As DataRow = T070SigStgMst.FindByPrimaryKey("59", "1")
                        ' The allowed day count comes from CONSTANT01 of the setting row with keys
                        ' "59" and "1"; if that row is missing, there is no range limit.
                        If Not drSgh_Ymd Is Nothing Then
                            Dim int_Ymd As Integer = DBHelper.GetInt(drSgh_Ymd("CONSTANT01"))
                            Dim hatsu_date As Date
                            If Not Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Text.Trim = String.Empty Then
                                With Ucl420107M30P01V01_Value_01_011
                                    ' Slash-free input is reformatted as ####/##/## before
                                    ' conversion, as with the other date fields.
                                    If .txtHaisoyoteidd_ymd.Text.Contains("/") Then
                                        hatsu_date = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                                    Else
                                        hatsu_date = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value).ToString("####/##/##"))
                                    End If
                                End With
                            End If
                            ' Both sides are whole dates. With a limit of 30, a date 31 days ahead
                            ' or 31 days back fails.
                            Dim dt As TimeSpan = hatsu_date.Date - Date.Today
                            ' The message receives the limit twice, once for each direction.
                            If Math.Abs(dt.Days) > int_Ymd Then
                                MessageBox.Show(MessageManger.GetMessage("E0742019046", int_Ymd.ToString, int_Ymd.ToString), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Return False
                            End If

                        End If
                    End If
                End If

                ' A blank delivery date has nothing to compare against and is accepted.
                If Ucl420107M30P01V01_Value_081.txtHaitatsushitei_ymd.Text.Trim = "" Then
                    Return True
                End If
                Dim err As String = ""
                Dim hd_ymd As Date
                ' When the shipping date is blank, hd_ymd keeps the Date default (its minimum
                ' value) and err stays "", so the comparison below cannot fail.
                If Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Text.Trim = "" Then
                Else
                    With Ucl420107M30P01V01_Value_01_011
                        If .txtHaisoyoteidd_ymd.Text.Contains("/") Then
                            hd_ymd = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                        Else
                            hd_ymd = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value).ToString("####/##/##"))
                        End If
                    End With
                    err = "発送予定日"
                End If
                ' The delivery date is converted the same way, with or without slashes.
                Dim hndd_ymd As Date
                With Ucl420107M30P01V01_Value_081
                    If .txtHaitatsushitei_ymd.Text.Contains("/") Then
                        hndd_ymd = DBHelper.GetDateTime(.txtHaitatsushitei_ymd.Value)
                    Else
                        hndd_ymd = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaitatsushitei_ymd.Value).ToString("####/##/##"))
                    End If
                End With

                ' A delivery date earlier than the shipping date fails; the same day passes.
                If hndd_ymd.CompareTo(hd_ymd) < 0 Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019205", "配達希望日", err), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Focus moves to the delivery date only when a shipping date was actually
                    ' compared.
                    If err = "発送予定日" Then
                        Ucl420107M30P01V01_Value_081.txtHaitatsushitei_ymd.Focus()
                    End If
                    Return False
                End If
            ' The article name fields match a case but do nothing, so they are always accepted.
            Case Ucl420107M30P01V01_Value_061.txtKiji1_nm.Id

            Case Ucl420107M30P01V01_Value_061.txtKiji2_nm.Id

            ' Airport or counter selection: while the combo is enabled, SelectedIndex 0 or -1
            ' counts as no choice and is rejected; a disabled combo is never checked.
            Case Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.Id
                With Ucl420107M30P01V01_Value_131
                    'View3.15.4.13.2D  メンテ後　どちらかのコントロールにフォーカスがあたった場合のみチェック実行
                    If .cmbKuko_delvrydaynumutlmapIds.Enabled = True AndAlso .cmbKuko_delvrydaynumutlmapIds.SelectedIndex <= 0 Then
                        MessageBox.Show(MessageManger.GetMessage("I0742010211", "空港・カウンター名"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                End With

            ' Bag shipping date: skipped during group checks. Otherwise it rebuilds the
            ' print-number choices from the data service returns.
            Case Ucl420107M30P01V01_Value_131.txtFukurosyuka_ymd.Id

                If m_IsCheckGroup Then
                    Return True
                End If

                With Ucl420107M30P01V01_Value_131
                    ' Setting printNoSourceChangeFlg here stops the template branch from reloading
                    ' the header later.
                    printNoSourceChangeFlg = True
                    Dim pno As T070DpcPlnTrxHer.T070DpcPlnTrxData = Nothing
                    ' The data from GetDataForPrintNo is passed to SetPrintNoControl_Ittai
                    ' together with the print-number combo.
                    pno = service.GetDataForPrintNo
                    service.SetPrintNoControl_Ittai(pno, Ucl420107M30P01V01_Value_02_021.cmbPrint_no)

                End With


            ' Damage claim amount: required when the second registered-mail security option is
            ' selected, and capped by a master setting.
            Case Ucl420107M30P01V01_Value_02_021.txtSongaiyosyo_amn.Id
                'Ura Start 2012/03/05
                With Ucl420107M30P01V01_Value_02_021

                    ' A blank amount fails only with rdoKakitome_security_sbt2 checked; otherwise
                    ' a blank amount goes on to the cap check.
                    If .rdoKakitome_security_sbt2.Checked And .txtSongaiyosyo_amn.Text.Trim = "" Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", "損害要償額"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                    '入力値が損害要償額を超えていた場合はエラー
                    Dim drMstTado As DataRow = T070SigStgMst.FindByPrimaryKey("56", "1")
                    ' The cap is CONSTANT01 of the setting row with keys "56" and "1"; without
                    ' that row the cap stays 0, so any positive amount is rejected.
                    Dim val_MstTado As Decimal = 0
                    If Not drMstTado Is Nothing Then
                        val_MstTado = DBHelper.GetDecimal(drMstTado("CONSTANT01"))
                    End If
                    ' The amount is compared as a Decimal; for example, with a cap of 500000 an
                    ' entry of 500001 fails and 500000 passes.
                    If DBHelper.GetDecimal(.txtSongaiyosyo_amn.Text) > val_MstTado Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019218"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With

                'Ura End 2012/03/05
        End Select

        ' Reached by every branch that did not return, including controls with no case.
        Return True

    End Function

End Class
