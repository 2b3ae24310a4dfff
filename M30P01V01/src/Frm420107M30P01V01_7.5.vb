Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.M11P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports Priralor.Connection

Partial Public Class Frm420107M30P01V01_7
    Inherits BaseTempForm

#Region " Original Code "

#Region "項目チェック"
    ''' <summary>
    ''' Overrides the base form's item check. Each Case either returns early or falls through to the
    ''' final Return True, so only an explicit Return False rejects the control. Any
    ''' ApplicationException thrown while the address engine restarts leaves the method instead of
    ''' becoming False. Side effects happen even when True is returned, so callers cannot treat this
    ''' as a pure test.
    ''' </summary>
    Protected Overrides Function CheckItem(ByVal argControl As Z01I01V01.Controls.IControlEx) As Boolean
        Dim dt As DataTable
        Dim dtKokyaku As DataTable
        Dim dr As DataRow
        Dim ret As Integer
        ' These two phone-book records are shared by the three telephone cases. Each case replaces
        ' them with new instances before calling TELCDCALL, so a result from an earlier call is
        ' never read back into a later one.
        Dim poInRecTypeTelphone As New Z01I01V01.TelCodeUtility.IN_REC_TYPE_AXS_STR
        Dim poOutRecTypeTelphone As New Z01I01V01.TelCodeUtility.OUT_REC_TYPE_AXS_STR

        ' Cases are matched by control Id. The first matching Case runs, and a control that
        ' matches no Case drops straight to Return True.
        Select Case argControl.Id
            Case cmbTemplate.Id
                '追加、更新モードの場合はの必須項目チェックをしない
                If Me.GroupID <> 1 Then
                    Return True
                End If
                ' When ProcessMode1 is the main-template mode, the whole setup below is skipped
                ' and the choice is accepted as it stands.
                If Me.ProcessMode1 = ProcessKbn.MODE_MAIN_TEMPLATE Then '基本テンプレートの場合はチェックをしない
                    Return True
                End If

                '必須項目チェック
                If Me.cmbTemplate.Text.Trim = String.Empty Then
                    ' A template name that is blank after trimming is rejected before any mode is
                    ' set. GroupID then stays 1, so the setup is tried again on the next check.
                    MessageBox.Show(MessageManger.GetMessage("E0742019030", "テンプレート名称"), _
                    "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

                ' ProcessMode comes from ProcessMode1. Only free-add carries over, and every other
                ' value becomes the user-template mode. The lookup further down can still switch
                ' free-add to user-template when the selected entry already exists.
                If Me.ProcessMode1 = ProcessKbn.MODE_FREE_ADD Then
                    Me.ProcessMode = ProcessKbn.MODE_FREE_ADD
                Else
                    Me.ProcessMode = ProcessKbn.MODE_USER_TEMPLATE
                End If
                If Me.ProcessMode = ProcessKbn.MODE_FREE_ADD Then
                    ' In free-add mode the typed name is compared with column 0 of every row bound
                    ' to the combo. Equals is an exact, case-sensitive match on the untrimmed
                    ' text, so "ABC" clashes with "ABC" but not with "abc". Any clash rejects the
                    ' name before anything is loaded.
                    For Each templateRow As DataRowView In Me.cmbTemplate.Items
                        '新規作成時 画面のテンプレート一覧にテンプレート名称が存在する場合
                        If DBHelper.GetString(templateRow(0)).Equals(Me.cmbTemplate.Text) Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019007"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    Next
                End If

                ' Value_121 gets its view set before any template data is loaded, so SetPageData
                ' and the default-setting calls below work on a panel that is already prepared.
                Me.Ucl420107M30P01V01_Value_121.SetView()

                ' When the combo has a selected value, T070DTplpcPlnTrxHer is searched by the
                ' current member ID, PC ID and that value. A found row forces user-template mode,
                ' and only in that mode does SetPageData load the stored page. With no selection,
                ' ProcessMode stays as derived above.
                If Not Me.cmbTemplate.SelectedValue Is Nothing Then
                    dr = T070DTplpcPlnTrxHer.FindByPrimaryKey(SystemContext.ComMemberID, _
                        SystemContext.ComPcID, _
                        DBHelper.GetString(Me.cmbTemplate.SelectedValue))

                    If Not dr Is Nothing Then
                        Me.ProcessMode = ProcessKbn.MODE_USER_TEMPLATE
                    End If
                    '２７．テンプレート選択
                    If Me.ProcessMode = ProcessKbn.MODE_USER_TEMPLATE Then
                        Me.service.SetPageData()
                    End If

                End If

                ' SetDefaultSetting runs in every mode. Free-add then also calls SetDefaultData,
                ' followed by SetDefaultSetting(True), and this order puts the data defaults in
                ' place before the second settings pass runs.
                Me.service.SetDefaultSetting() 'テーブル「T070SetttingMaster」デフォルト表示項目を取得
                If ProcessMode = ProcessKbn.MODE_FREE_ADD Then
                    Me.service.SetDefaultData()
                    Me.service.SetDefaultSetting(True)
                End If
                ' GroupID moves to 2 here, which is what makes the template step one-shot. The new
                ' value is handed to fnc.SetGroupStatus straight away.
                Me.GroupID = 2
                fnc.SetGroupStatus(Me.GroupID)

                ' For a user template, btnDelete is disabled when CheckDefaultTemplate reports the
                ' selected value under code "07". Nothing in this method enables it again.
                If Me.ProcessMode = ProcessKbn.MODE_USER_TEMPLATE Then
                    If Me.service.CheckDefaultTemplate("07", DBHelper.GetString(Me.cmbTemplate.SelectedValue)) Then
                        btnDelete.Enabled = False
                    End If
                End If

                ' The radio handlers here and further down are called directly with Nothing as
                ' sender and arguments, so that dependent controls follow the state just loaded.
                ' These handlers therefore must not dereference their parameters.
                Me.RadioMotochakuCheckChanged(Nothing, Nothing)

                '２３．テンプレート選択
                If Me.ProcessMode = ProcessKbn.MODE_FREE_ADD Then
                    ' The print-number control setup runs only for a new free-add template. A
                    ' loaded user template keeps whatever state SetPageData gave it.
                    Me.SetPrintNoControl(Nothing, Nothing)
                End If

                ' The print-number combo is pinned to "SHITENRENKEI" before SetBiz32 is called and
                ' is disabled afterwards, so the user cannot change it on this form.
                With Me.Ucl420107M30P01V01_Value_02_021
                    .cmbPrint_no.SelectedValue = "SHITENRENKEI"
                    Me.SetBiz32()
                    .cmbPrint_no.Enabled = False
                End With
                ' Each Value panel below has a matching Keep panel. Whatever is hidden or fixed in
                ' the Value panel has its counterpart control hidden in the Keep panel, so the two
                ' stay in step.
                With Me.Ucl420107M30P01V01_Keep_02_021
                    .btnPrint_no.Visible = False
                End With
                ' cmbTodoke_keisho_kbn is fixed to "0" and locked. All of the kyokudome controls,
                ' plus Panel6 and GroupBox1, are hidden on this form.
                With Me.Ucl420107M30P01V01_Value_041
                    .cmbTodoke_keisho_kbn.SelectedValue = "0"
                    .cmbTodoke_keisho_kbn.Enabled = False
                    .lblTodoke_kyokudome_kbn.Visible = False
                    .chkTodoke_kyokudome_kbn.Visible = False
                    .lblTodoke_kyokudome_zip.Visible = False
                    .txtTodoke_kyokudome_zip.Visible = False
                    .btnSearch.Visible = False
                    .LinkLabel1.Visible = False
                    .lblTodoke_kyokudomemail_kbn.Visible = False
                    .Panel6.Visible = False
                    .GroupBox1.Visible = False
                End With
                With Me.Ucl420107M30P01V01_Keep_041
                    .lblTodoke_kyokudome_kbn.Visible = False
                    .btnTodoke_kyokudome_kbn.Visible = False
                    .lblTodoke_kyokudome_zip.Visible = False
                    .btnTodoke_kyokudome_zip.Visible = False
                    .lblTodoke_kyokudomemail_kbn.Visible = False
                    .btnTodoke_kyokudomemail_kbn.Visible = False
                    .btnTodoke_keisho_kbn.Visible = False
                End With
                With Me.Ucl420107M30P01V01_Value_05_021
                    .cmbGoirai_keisho_kbn.SelectedValue = "0"
                    .cmbGoirai_keisho_kbn.Enabled = False
                    .lblGoirai_todokehagaki_kbn.Visible = False
                    .Panel1.Visible = False
                End With
                With Me.Ucl420107M30P01V01_Keep_05_021
                    .lblGoirai_todokehagaki_kbn.Visible = False
                    .btnGoirai_todokehagaki_kbn.Visible = False
                    .btnGoirai_keisho_kbn.Visible = False
                End With
                ' All five handling check boxes on Value_07_021 (waremono, namamono, binrui,
                ' sakasama_ng, shitadumi_ng) are hidden, together with their labels and lblNote.
                ' The Keep panel below hides the same set.
                With Me.Ucl420107M30P01V01_Value_07_021
                    .lblNote.Visible = False
                    .chkWaremono_kbn.Visible = False
                    .lblWaremono_kbn.Visible = False
                    .chkNamamono_kbn.Visible = False
                    .lblNamamono_kbn.Visible = False
                    .chkBinrui_kbn.Visible = False
                    .lblBinrui_kbn.Visible = False
                    .chkSakasama_ng_kbn.Visible = False
                    .lblSakasama_ng_kbn.Visible = False
                    .chkShitadumi_ng_kbn.Visible = False
                    .lblShitadumi_ng_kbn.Visible = False
                End With
                With Me.Ucl420107M30P01V01_Keep_07_021
                    .lblNote.Visible = False
                    .btnWaremono_kbn.Visible = False
                    .lblWaremono_kbn.Visible = False
                    .btnnamamono_kbn.Visible = False
                    .lblNamamono_kbn.Visible = False
                    .btnBinrui_kbn.Visible = False
                    .lblBinrui_kbn.Visible = False
                    .btnSakasama_ng_kbn.Visible = False
                    .lblSakasama_ng_kbn.Visible = False
                    .btnShitadumi_ng_kbn.Visible = False
                    .lblShitadumi_ng_kbn.Visible = False
                End With
                ' The tomeoki_kikan label, combo and Label6 are hidden, and the Keep panel hides
                ' its button and label to match.
                With Me.Ucl420107M30P01V01_Value_081
                    .lblTomeoki_kikan.Visible = False
                    .cmbTomeoki_kikan.Visible = False
                    .Label6.Visible = False
                End With
                With Me.Ucl420107M30P01V01_Keep_081
                    .lblTomeoki_kikan.Visible = False
                    .btnTomeoki_kikan.Visible = False
                End With
                ' cmbSyuka_keisho_kbn is set to "0" as well as disabled and hidden, so any later
                ' read of its SelectedValue (for example by the same-as-pickup copy) gets "0".
                With Me.Ucl420107M30P01V01_Value_121
                    .cmbSyuka_zon_kbn.Visible = False
                    .cmbSyuka_keisho_kbn.Enabled = False
                    .cmbSyuka_keisho_kbn.SelectedValue = "0"
                    .cmbSyuka_keisho_kbn.Visible = False

                End With
                With Me.Ucl420107M30P01V01_Keep_121
                    .btnSyuka_keisho_kbn.Visible = False
                End With
                ' The whole 131 and 141 panel pairs are hidden. Their controls still exist, so the
                ' cases for cmbKuko_delvrydaynumutlmapIds and txtTodoke_group_cd below can still
                ' be reached if those controls are checked.
                Me.Ucl420107M30P01V01_Value_131.Visible = False
                Me.Ucl420107M30P01V01_Keep_131.Visible = False
                Me.Ucl420107M30P01V01_Value_141.Visible = False
                Me.Ucl420107M30P01V01_Keep_141.Visible = False
                ' The six free-remark captions are overwritten with fixed Japanese text. The Keep
                ' panel below gets identical text, so both panels label the same six fields the
                ' same way.
                With Me.Ucl420107M30P01V01_Value_161
                    .lblFree_biko01.Text = "記事名３"
                    .lblFree_biko02.Text = "記事名４"
                    .lblFree_biko03.Text = "のし指定"
                    .lblFree_biko04.Text = "集荷指示"
                    .lblFree_biko05.Text = "備考１"
                    .lblFree_biko06.Text = "備考２"
                End With
                With Me.Ucl420107M30P01V01_Keep_161
                    .lblFree_biko01.Text = "記事名３"
                    .lblFree_biko02.Text = "記事名４"
                    .lblFree_biko03.Text = "のし指定"
                    .lblFree_biko04.Text = "集荷指示"
                    .lblFree_biko05.Text = "備考１"
                    .lblFree_biko06.Text = "備考２"
                End With

                ' The set-product panel view is refreshed and SetSetShohin runs after all the
                ' visibility changes, so it sees the final layout.
                Me.Ucl420107M30P01V01_Value_151.SetView()
                Me.service.SetSetShohin()

                '２０．暗号キー 
                Me.RadioSecurityCheckChanged(Nothing, Nothing)

                '２１．番号種別 
                Me.RadioPrintNoCheckChanged(Nothing, Nothing)

                'メール送付
                Me.service.SetMailEnable()

                '２９．お届け先区分 
                Me.Ucl420107M30P01V01_Value_041.CheckKyokudome()

                '５７．引受金額詳細種別
                Me.SetHikikaekin_syuyaku_kbn(Nothing, Nothing)
                ' Focus moves to cmbLin_shop_cop_cd, and AcceptHeader is set last. If any call
                ' above throws, AcceptHeader keeps its previous value.
                Me.Ucl420107M30P01V01_Value_121.cmbLin_shop_cop_cd.SetFocus()
                Me.AcceptHeader = True

            Case Ucl420107M30P01V01_Value_01_011.txtOkyakusama_kanri_no.Id
                ' The management number is trimmed in place and never rejected. This case always
                ' ends at the final Return True.
                Dim okyakusamaKanriNo As String = Me.Ucl420107M30P01V01_Value_01_011.txtOkyakusama_kanri_no.Text
                Me.Ucl420107M30P01V01_Value_01_011.txtOkyakusama_kanri_no.Text = okyakusamaKanriNo.Trim()

            '出荷期限日  ＜＝＞   到着期限日
            Case Ucl420107M30P01V01_Value_01_011.txtSyukka_kigen_ymd.Id, Ucl420107M30P01V01_Value_01_011.txtTochaku_kigen_ymd.Id
                ' The deadline comparison needs both fields. If either one is blank, the check
                ' passes whichever of the two is being left.
                With Me.Ucl420107M30P01V01_Value_01_011
                    Dim chusyutsuSyukkaKesenDate As Date
                    Dim chusyutsuTochakuKesenDate As Date
                    If (.txtSyukka_kigen_ymd.Text.Trim = "" Or .txtTochaku_kigen_ymd.Text.Trim = "") Then
                        Return True
                    End If
                    ' The parse test runs only when the ship-deadline box is left. Slashes are
                    ' removed and the digits are formatted with "####/##/##", so 12345678 becomes
                    ' "1234/56/78". Date.Parse then throws on month 56, and that shows the
                    ' warning. Leaving the arrival-deadline box skips this test.
                    Try
                        If argControl.Id = Ucl420107M30P01V01_Value_01_011.txtSyukka_kigen_ymd.Id Then
                            Date.Parse(DBHelper.GetInt(.txtSyukka_kigen_ymd.Text.Replace("/", "")).ToString("####/##/##"))
                        End If
                    Catch ex As Exception
                        MessageBox.Show("正しい日付を入力して下さい。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End Try
                    ' Text that already contains "/" is converted from Value as it is. Bare digits
                    ' are first given slashes by the same format, for example 20001231 becomes
                    ' "2000/12/31". The arrival deadline below is converted in the same way.
                    If (.txtSyukka_kigen_ymd.Text.Contains("/")) Then
                        chusyutsuSyukkaKesenDate = DBHelper.GetDateTime(.txtSyukka_kigen_ymd.Value)
                    Else
                        chusyutsuSyukkaKesenDate = DBHelper.GetDateTime(DBHelper.GetInt(.txtSyukka_kigen_ymd.Value).ToString("####/##/##"))
                    End If
                    If (.txtTochaku_kigen_ymd.Text.Contains("/")) Then
                        chusyutsuTochakuKesenDate = DBHelper.GetDateTime(.txtTochaku_kigen_ymd.Value)
                    Else
                        chusyutsuTochakuKesenDate = DBHelper.GetDateTime(DBHelper.GetInt(.txtTochaku_kigen_ymd.Value).ToString("####/##/##"))
                    End If
                    '出荷期限日 to 到着期限日カウンタを比較し、＞であれば
                    If chusyutsuSyukkaKesenDate.CompareTo(chusyutsuTochakuKesenDate) > 0 Then
                        ' Only a ship deadline strictly later than the arrival deadline fails.
                        ' Equal dates pass, because CompareTo must be greater than zero.
                        MessageBox.Show(MessageManger.GetMessage("E0742019206", "出荷期限日", "到着期限日"), _
                        "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With
            ' The delivery group code is checked in two ways. When IsEnterAction is set, only the
            ' blank case does anything and a non-blank code is accepted with no lookup. When
            ' leaving by other means, the code is also looked up.
            Case Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Id
                If Me.IsEnterAction Then
                    With Me.Ucl420107M30P01V01_Value_141
                        If CType(.txtTodoke_group_cd, TextBox).Text.Trim = String.Empty Then
                            '自由項目名を解除する
                            .lblTodoke_group_nm.Text = String.Empty
                            ' Clearing the group code blanks its name label and calls
                            ' SetControls(True) on Value_041. A valid code further down calls
                            ' SetControls(False), so these two calls toggle that panel between the
                            ' two states.
                            Me.Ucl420107M30P01V01_Value_041.SetControls(True)
                            Return True
                        End If
                        Return True
                    End With
                Else
                    With Me.Ucl420107M30P01V01_Value_141
                        If CType(.txtTodoke_group_cd, TextBox).Text.Trim = String.Empty Then
                            '自由項目名を解除する
                            .lblTodoke_group_nm.Text = String.Empty
                            Me.Ucl420107M30P01V01_Value_041.SetControls(True)
                            Return True
                        End If

                        ' An empty name returned from T070GrpDlivryPlcMst means the code was not
                        ' found. The label is cleared and the code is rejected, and SetControls is
                        ' left as it was.
                        Dim strTodokeGroupNm As String = T070GrpDlivryPlcMst.GetTodokeGroupNm(CType(.txtTodoke_group_cd, TextBox).Text)
                        If strTodokeGroupNm = String.Empty Then

                            .lblTodoke_group_nm.Text = String.Empty
                            MessageBox.Show(MessageManger.GetMessage("E0742019004", "お届け先グループコード"), _
                            "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        Else
                            .lblTodoke_group_nm.Text = T070GrpDlivryPlcMst.GetTodokeGroupNm(CType(.txtTodoke_group_cd, TextBox).Text)
                            Me.Ucl420107M30P01V01_Value_041.SetControls(False)
                        End If
                    End With
                End If

            ' The set-product code has three outcomes. Blank clears the name, refreshes both views
            ' and calls SetView(True) on Value_171. An unknown code calls SetView(True) and is
            ' rejected. A known code fills the name, calls SetView(False) and loads the product
            ' grid.
            Case Ucl420107M30P01V01_Value_151.txtSetshohin_cd.Id
                With Me.Ucl420107M30P01V01_Value_151
                    If CType(.txtSetshohin_cd, TextBox).Text.Trim = String.Empty Then
                        .lblSetshohin_nm.Text = String.Empty
                        .SetView()
                        Me.Ucl420107M30P01V01_Value_171.SetView(True)
                        Return True
                    End If

                    Dim strSetShohinNm As String = T070GrpPdtMst.GetSetShohinNm(CType(.txtSetshohin_cd, TextBox).Text)
                    If strSetShohinNm = String.Empty Then

                        .lblSetshohin_nm.Text = String.Empty
                        Me.Ucl420107M30P01V01_Value_171.SetView(True)
                        MessageBox.Show(MessageManger.GetMessage("E0742019004", "セット商品コード"), _
                        "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    Else
                        .lblSetshohin_nm.Text = T070GrpPdtMst.GetSetShohinNm(CType(.txtSetshohin_cd, TextBox).Text)
                        .SetView()
                        Me.Ucl420107M30P01V01_Value_171.SetView(False)

                        ' Product rows whose tax_rate_kbn is null or blank get the first key of
                        ' the grid column's DataMap. If the keys are "1" and "2", a blank row gets
                        ' "1". This needs the DataMap to hold at least one key.
                        dt = T070GrpPdtMst.GetSetShohinData(CType(.txtSetshohin_cd, TextBox).Text)
                        For Each shohinRow As Object In dt.Rows
                            If Core.ReplaceNullValueAsString(shohinRow.Item("tax_rate_kbn"), "").Trim = "" Then
                                shohinRow.Item("tax_rate_kbn") = Core.ReplaceNullValueAsString(Me.Ucl420107M30P01V01_Value_171.frgGrid.Cols("tax_rate_kbn").DataMap.Keys(0), "")
                            End If
                        Next
                        ' The grid is bound to the table only after the defaults are written, so
                        ' every displayed row already has a tax_rate_kbn value.
                        Me.Ucl420107M30P01V01_Value_171.frgGrid.DataSource = dt
                    End If
                End With

            '代引商品額 and 代引商品消費税額
            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Id
                ' This check runs on leaving the goods-amount box. Both boxes blank passes. After
                ' conversion to Integer, a zero goods amount passes whatever the tax is. Otherwise
                ' tax greater than goods fails: goods 1000 with tax 1200 is rejected, and tax 1000
                ' passes.
                With Ucl420107M30P01V01_Value_031
                    Dim ShinadaKingaku As Integer
                    Dim ShinaSyohizeiGaku As Integer

                    Dim strShinadaiKingaku As String = .txtDaibiki_shinadai_kingaku.Text
                    Dim strShinaSyohizeiGaku As String = .txtDaibiki_shinashohizei_kingaku.Text
                    If strShinadaiKingaku = String.Empty And strShinaSyohizeiGaku = String.Empty Then
                        Return True
                    End If

                    '商品代金額に0を入力時、チェックしない
                    ShinadaKingaku = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                    ShinaSyohizeiGaku = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)
                    If ShinadaKingaku = 0 And ShinaSyohizeiGaku = 0 Then
                        Return True
                    End If

                    If ShinadaKingaku = 0 Then
                        Return True
                    End If

                    If ShinaSyohizeiGaku > ShinadaKingaku Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019024"), _
                                   "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With

            ' This check runs on leaving the tax box. It has no separate exit for a zero goods
            ' amount, so goods 0 with tax 50 fails here (50 > 0), while the same values pass when
            ' the goods box is left.
            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Id
                With Ucl420107M30P01V01_Value_031
                    Dim ShinadaKingaku As Integer
                    Dim ShinaSyohizeiGaku As Integer

                    Dim strShinadaiKingaku As String = .txtDaibiki_shinadai_kingaku.Text
                    Dim strShinaSyohizeiGaku As String = .txtDaibiki_shinashohizei_kingaku.Text
                    If strShinadaiKingaku = String.Empty And strShinaSyohizeiGaku = String.Empty Then
                        Return True
                    End If

                    '商品代金額に0を入力時、チェックしない
                    ShinadaKingaku = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                    ShinaSyohizeiGaku = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)
                    If ShinadaKingaku = 0 And ShinaSyohizeiGaku = 0 Then
                        Return True
                    End If

                    If ShinaSyohizeiGaku > ShinadaKingaku Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019024"), _
                                   "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With
            ' Delivery-customer key flow: blank or group-driven checks pass. A master hit (lookup
            ' type "2") is applied at the end. On a miss, the phone book is tried, then the
            ' customer-registration dialog, each behind its own system-control flag.
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_key_cd.Id

                With Ucl420107M30P01V01_Value_041

                    If CType(.txtTodoke_kokyaku_key_cd, TextBox).Text.Trim = String.Empty Then
                        '顧客コードが空の場合、何もしないで抜ける
                        Return True
                    End If

                    If m_IsCheckGroup = True Then
                        'グループコード入力によるフォーカスアウトの場合、何もしないで抜ける
                        Return True
                    End If

                    ' 検索を行う
                    dtKokyaku = T070CliMst.GetKokyakuData(CType(.txtTodoke_kokyaku_key_cd, TextBox).Text.Trim, "2")

                    ' The system-control row is read before the outcome is known. On a master miss
                    ' with no such row, the code is rejected at once, because the flags below
                    ' cannot be read.
                    dr = T070SysControl.FindByPrimaryKey()
                    '顧客住所情報インタフェース 2012/03/13 Start

                    If dtKokyaku.Rows.Count <= 0 Then
                        If dr Is Nothing Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019212", "お届け先の顧客コードは顧客マスタメンテナンス"), _
                            "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        ' workstopFlg records a phone-book hit. When it is set, the registration
                        ' dialog is skipped and dtKokyaku stays empty, so the final SetKokyakuData
                        ' block does not overwrite the values the phone book just filled in.
                        Dim workstopFlg As Boolean = False
                        Dim drMemberMst As DataRow
                        Dim telno_dic_sbt As String
                        drMemberMst = T070MemberDic.GetCurrentComMemberInfo

                        telno_dic_sbt = DBHelper.GetString(drMemberMst.Item("tel_dic_use_kbn"))
                        ' The phone book is used only when the row's field5 and the member's
                        ' tel_dic_use_kbn are both "1". The customer key itself is sent as the
                        ' phone number.
                        If DBHelper.GetString(dr.Item("field5")) = "1" And telno_dic_sbt = "1" Then
                            Dim InRecTypeTelphone As New Z01I01V01.TelCodeUtility.IN_REC_TYPE_AXS_STR
                            Dim OutRecTypeTelphone As New Z01I01V01.TelCodeUtility.OUT_REC_TYPE_AXS_STR
                            ' Parentheses and hyphens are stripped before the call, so
                            ' "(012)345-6789" is sent as "0123456789", with an empty branch
                            ' number. A TELCDCALL result of 0 counts as a hit.
                            InRecTypeTelphone.Telno = CType(.txtTodoke_kokyaku_key_cd, TextBox).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                            InRecTypeTelphone.Tel_Eda = ""
                            '電話帳検索エンジンよりレコードを取得する
                            If Z01I01V01.TelCodeUtility.TELCDCALL(InRecTypeTelphone, OutRecTypeTelphone) = 0 Then
                                '顧客検索結果をプレースホルダに格納する
                                CType(.txtTodoke_kokyaku_zip, MaskedTextBox).Text = OutRecTypeTelphone.Post_No	'郵便番号
                                ' On a hit, zip, first name and the first two address lines are
                                ' overwritten whatever they held. The second name line and the
                                ' third address line are left unchanged.
                                CType(.txtTodoke_kokyaku1_nm, TextBox).Text = OutRecTypeTelphone.Name_Kj      	'顧客名１
                                CType(.txtTodoke_kokyaku_adr1, TextBox).Text = OutRecTypeTelphone.Adrs1_Kj  	'顧客住所１
                                CType(.txtTodoke_kokyaku_adr2, TextBox).Text = OutRecTypeTelphone.Adrs2_Kj  	'顧客住所２
                                workstopFlg = True
                            End If
                        End If
                        If workstopFlg = False Then
                            ' With no phone-book hit, field13 must be "1" for registration to be
                            ' offered. Otherwise, or if the user presses Cancel on the
                            ' confirmation box, the key is rejected.
                            If DBHelper.GetString(dr.Item("field13")) <> "1" Then
                                MessageBox.Show(MessageManger.GetMessage("E0742019212", "お届け先の顧客コードは顧客マスタメンテナンス"), _
                                "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Return False
                            Else
                                Dim result As System.Windows.Forms.DialogResult
                                'メッセージパラメータ設定
                                result = MessageBox.Show(MessageManger.GetMessage("I0742010009", "お届け先"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                                If result = Windows.Forms.DialogResult.Cancel Then
                                    Return False
                                End If
                                ' The registration dialog opens prefilled with every
                                ' delivery-customer value currently on screen, marked as the
                                ' delivery kind through Kokyaku_otodoke_sbt, with its kind
                                ' selector disabled.
                                Dim frmM11P01V01 As New Frm420107M11P01V01(1)
                                frmM11P01V01.Kokyaku_otodoke_sbt = True
                                frmM11P01V01.Kokyaku_key_cd = CType(.txtTodoke_kokyaku_key_cd, TextBox).Text
                                frmM11P01V01.Kokyaku1_nm = CType(.txtTodoke_kokyaku1_nm, TextBox).Text
                                frmM11P01V01.Kokyaku2_nm = CType(.txtTodoke_kokyaku2_nm, TextBox).Text
                                frmM11P01V01.Keisho_kbn = DBHelper.GetString(CType(.cmbTodoke_keisho_kbn, ComboBox).SelectedValue)
                                frmM11P01V01.Kokyaku_zip = CType(.txtTodoke_kokyaku_zip, MaskedTextBox).Text
                                frmM11P01V01.Kokyaku_adr1 = CType(.txtTodoke_kokyaku_adr1, TextBox).Text
                                frmM11P01V01.Kokyaku_adr2 = CType(.txtTodoke_kokyaku_adr2, TextBox).Text
                                frmM11P01V01.Kokyaku_adr3 = CType(.txtTodoke_kokyaku_adr3, TextBox).Text
                                frmM11P01V01.Kokyaku_tel = CType(.txtTodoke_kokyaku_tel, TextBox).Text
                                frmM11P01V01.Mail1_adr = CType(.txtTodoke_mail1_adr, TextBox).Text
                                frmM11P01V01.Kokyaku_sbt_Enabled = False
                                'グローバル変数のクローズ
                                SearchJisBridge.ShrJIS_FinZip()
                                SearchJisBridge.ShrJIS_FinJis()
                                SearchJisBridge.ShrJIS_EndZip()
                                Dim dtInputKey As New DataTable
                                Dim dr_result As System.Windows.Forms.DialogResult
                                ' The address engine's global state is released before the modal
                                ' dialog and reinitialised after it, whichever button was pressed.
                                ' A -1 from either Init call throws ApplicationException out of
                                ' CheckItem instead of returning False.
                                dr_result = frmM11P01V01.showSubDialog(dtInputKey)
                                'グローバル変数の初期化
                                If -1 = SearchJisBridge.ShrJIS_InitZip Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If
                                '郵便番号、JISコード簡易住所検索
                                If -1 = SearchJisBridge.ShrJIS_InitJis Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If
                                ' Cancelling the dialog accepts the key as typed, unlike Cancel on
                                ' the confirmation box, which rejects it. OK with an empty result
                                ' table rejects it.
                                If dr_result = Windows.Forms.DialogResult.Cancel Then
                                    Return True
                                Else
                                    If dtInputKey.Rows.Count > 0 Then
                                        ' The first result row's key is written back. An empty key
                                        ' means the data is applied straight from that row. A
                                        ' non-empty key is queried again with type "2", and the
                                        ' block after the If applies the master row.
                                        CType(.txtTodoke_kokyaku_key_cd, TextBox).Text = DBHelper.GetString(dtInputKey.Rows(0).Item("Kokyaku_key_cd"))
                                        If CType(.txtTodoke_kokyaku_key_cd, TextBox).Text = String.Empty Then
                                            Dim kokyakuData As New Z01I01V01.Entity.T070CliMst.ProductRow
                                            kokyakuData = Z01I01V01.Entity.T070CliMst.ConvertDrToStructure(dtInputKey.Rows(0))
                                            .SetKokyakuData(kokyakuData)
                                        Else
                                            dtKokyaku = T070CliMst.GetKokyakuData(CType(.txtTodoke_kokyaku_key_cd, TextBox).Text.Trim, "2")
                                        End If
                                    Else
                                        Return False
                                    End If
                                End If

                            End If
                        End If
                    End If
                    '顧客住所情報インタフェース 2012/03/13 End

                    If dtKokyaku.Rows.Count > 0 Then
                        ' Only the first master row is used. When the phone book filled the
                        ' fields, or the dialog's row was already applied, dtKokyaku is empty and
                        ' this block is skipped.
                        Dim kokyakuData As New Z01I01V01.Entity.T070CliMst.ProductRow
                        kokyakuData = Z01I01V01.Entity.T070CliMst.ConvertDrToStructure(dtKokyaku.Rows(0))
                        .SetKokyakuData(kokyakuData)
                    End If
                End With

            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_zip.Id
                ' A group-driven exit skips every zip check, the postal lookup and the address
                ' fill.
                If m_IsCheckGroup = True Then
                    Return True
                End If

                With Ucl420107M30P01V01_Value_041
                    ' On the delivery side a zip is required. Mask hyphens and "_" prompt
                    ' characters are removed first, so an untouched mask "___-____" counts as
                    ' empty and is rejected.
                    If CType(.txtTodoke_kokyaku_zip, MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "") = String.Empty Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", "郵便番号"), _
                        "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    ' The three-digit minimum applies only while the box is enabled. "12_-____"
                    ' reduces to "12", length 2, and is rejected.
                    If CType(.txtTodoke_kokyaku_zip, MaskedTextBox).Enabled _
                        And CType(.txtTodoke_kokyaku_zip, MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "").Length < 3 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019041", "郵便番号", "3"), _
                        "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    ' The postal table is searched only when seven digits remain. "123-45__"
                    ' reduces to "12345" and skips this search, but it still reaches the
                    ' conversion below.
                    If m_IsCheckGroup OrElse .txtTodoke_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "").Length = 7 Then
                        Dim dtJis As DataTable = T021PostalCodeList.SelectDataFromPostalCode(.txtTodoke_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))
                        If dtJis.Rows.Count = 0 And CType(.txtTodoke_kokyaku_zip, MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "") <> String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "郵便番号"), _
                            "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                    ' An empty value ends the check here with True. Otherwise ConvertZipToJis
                    ' runs, and a non-empty PslNum replaces the typed zip, so the box ends up
                    ' showing the converted form.
                    Dim str_zip As String = .txtTodoke_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "")
                    Dim drJis As New Z01I01V01.Entity.T021PostalCodeList.PostalRow
                    '特殊対応
                    If str_zip = String.Empty Then
                        Return True
                    End If

                    drJis = Z01I01V01.Utility.JISUtility.ConvertZipToJis(.txtTodoke_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))
                    If drJis.PslNum <> String.Empty Then
                        CType(.txtTodoke_kokyaku_zip, MaskedTextBox).Text = drJis.PslNum
                    End If

                    ' The address is filled only while adr1 is enabled. When the postal row has no
                    ' large-lot client name, the three address lines are filled only if all three
                    ' are blank.
                    If CType(.txtTodoke_kokyaku_adr1, TextBox).Enabled Then
                        If (drJis.LrgLotCliNme & drJis.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                            If (CType(.txtTodoke_kokyaku_adr1, TextBox).Text.Trim & CType(.txtTodoke_kokyaku_adr2, TextBox).Text.Trim & CType(.txtTodoke_kokyaku_adr3, TextBox).Text.Trim).Equals(String.Empty) Then
                                CType(.txtTodoke_kokyaku_adr1, TextBox).Text = drJis.AllPfcNme & drJis.D20CtyDivWadTwnVlgNme
                                CType(.txtTodoke_kokyaku_adr2, TextBox).Text = drJis.LclAdrNme
                                CType(.txtTodoke_kokyaku_adr3, TextBox).Text = drJis.D62AzaChoumeNme
                            End If
                        Else
                            If (CType(.txtTodoke_kokyaku_adr1, TextBox).Text.Trim & CType(.txtTodoke_kokyaku_adr2, TextBox).Text.Trim & CType(.txtTodoke_kokyaku_adr3, TextBox).Text.Trim).Equals(String.Empty) _
                                And (CType(.txtTodoke_kokyaku1_nm, TextBox).Text.Trim & CType(.txtTodoke_kokyaku2_nm, TextBox).Text.Trim).Equals(String.Empty) Then
                                ' When the postal row does carry a large-lot client name, both
                                ' name lines must also be blank. The address lines are then
                                ' filled, and LrgLotCliNme goes into the first name line. Text the
                                ' user typed is never overwritten in either branch.
                                CType(.txtTodoke_kokyaku_adr1, TextBox).Text = drJis.AllPfcNme & drJis.D20CtyDivWadTwnVlgNme
                                CType(.txtTodoke_kokyaku_adr2, TextBox).Text = drJis.LclAdrNme
                                CType(.txtTodoke_kokyaku_adr3, TextBox).Text = drJis.D62AzaChoumeNme
                                'kakikae
                                CType(.txtTodoke_kokyaku1_nm, TextBox).Text = drJis.LrgLotCliNme

                            End If
                        End If

                    End If
                End With
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_tel.Id
                With Ucl420107M30P01V01_Value_041
                    ' Leaving the delivery phone box uses field6 (not field5) and the member's
                    ' tel_dic_use_kbn. Both must be "1", the phone text must be non-blank, and the
                    ' check must not be group-driven.
                    dr = T070SysControl.FindByPrimaryKey()
                    If Not dr Is Nothing Then
                        Dim drMemberMst As DataRow
                        Dim telno_dic_sbt As String
                        drMemberMst = T070MemberDic.GetCurrentComMemberInfo
                        telno_dic_sbt = DBHelper.GetString(drMemberMst.Item("tel_dic_use_kbn"))
                        'システム制御マスタの「電話帳検索有無区分」と
                        '契約者マスタの「電話帳検索区分」=1の場合
                        If DBHelper.GetString(dr.Item("field6")) = "1" And telno_dic_sbt = "1" Then
                            If CType(.txtTodoke_kokyaku_tel, TextBox).Text.Trim <> String.Empty Then
                                If Not m_IsCheckGroup = True Then

                                    poInRecTypeTelphone = New Z01I01V01.TelCodeUtility.IN_REC_TYPE_AXS_STR
                                    poOutRecTypeTelphone = New Z01I01V01.TelCodeUtility.OUT_REC_TYPE_AXS_STR
                                    poInRecTypeTelphone.Telno = CType(.txtTodoke_kokyaku_tel, TextBox).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                    poInRecTypeTelphone.Tel_Eda = ""
                                    ret = Z01I01V01.TelCodeUtility.TELCDCALL(poInRecTypeTelphone, poOutRecTypeTelphone)
                                    '取得出来た場合
                                    If ret = 0 Then
                                        '顧客検索結果をプレースホルダに格納する
                                        CType(.txtTodoke_kokyaku_zip, MaskedTextBox).Text = poOutRecTypeTelphone.Post_No	'郵便番号
                                        ' A hit (ret 0) overwrites zip, first name and address
                                        ' lines one and two. A miss changes nothing, and the phone
                                        ' number is still accepted.
                                        CType(.txtTodoke_kokyaku1_nm, TextBox).Text = poOutRecTypeTelphone.Name_Kj      	'顧客名１
                                        CType(.txtTodoke_kokyaku_adr1, TextBox).Text = poOutRecTypeTelphone.Adrs1_Kj  	'顧客住所１
                                        CType(.txtTodoke_kokyaku_adr2, TextBox).Text = poOutRecTypeTelphone.Adrs2_Kj  	'顧客住所２
                                    End If
                                End If
                            End If
                        End If
                    End If
                End With

            Case Ucl420107M30P01V01_Value_041.txtTodoke_kyokudome_zip.Id
                With Ucl420107M30P01V01_Value_041
                    Dim yubing As T021Office.OfficeRow
                    ' A blank kyokudome zip clears the stored kyokudome data through
                    ' ClearkyokudomeData and passes.
                    If CType(.txtTodoke_kyokudome_zip, TextBox).Text.Trim = String.Empty Then
                        .ClearkyokudomeData()
                        Return True
                    End If

                    If .todoke_kyokudome_zip <> "" Then
                        Return True
                    End If

                    ' GetYubingyoJis finds the office for the zip. A blank OBsNme means no match:
                    ' the data is cleared and the zip rejected. A match is handed to
                    ' SetkyokudomeData.
                    yubing = JISUtility.GetYubingyoJis(CType(.txtTodoke_kyokudome_zip, TextBox).Text)
                    If DBHelper.GetString(yubing.OBsNme).Trim = String.Empty Then
                        .ClearkyokudomeData()
                        MessageBox.Show(MessageManger.GetMessage("E0742019004", "郵便局"), _
                        "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    .SetkyokudomeData(yubing)
                End With
            Case Ucl420107M30P01V01_Value_05_021.txtGoirai_kokyaku_key_cd.Id
                ' Requester-customer key: the same flow as the delivery key, but with lookup type
                ' "1", field2 for the phone book and field12 for registration, and
                ' Kokyaku_goirai_sbt marking the dialog kind.
                With Me.Ucl420107M30P01V01_Value_05_021
                    If CType(.txtGoirai_kokyaku_key_cd, TextBox).Text.Trim = String.Empty Then
                        '顧客コードが空の場合、何もしないで抜ける
                        Return True
                    End If

                    If m_IsCheckGroup = True Then
                        'グループコード入力によるフォーカスアウトの場合、何もしないで抜ける
                        Return True
                    End If

                    ' 検索を行う
                    dtKokyaku = T070CliMst.GetKokyakuData(CType(.txtGoirai_kokyaku_key_cd, TextBox).Text.Trim, "1")
                    '顧客住所情報インタフェース 2012/03/13 Start
                    dr = T070SysControl.FindByPrimaryKey()
                    If dtKokyaku.Rows.Count <= 0 Then
                        If dr Is Nothing Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019212", "ご依頼主の顧客コードは顧客マスタメンテナンス"), _
                            "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        Dim workstopFlg As Boolean = False
                        Dim drMemberMst As DataRow
                        Dim telno_dic_sbt As String
                        drMemberMst = T070MemberDic.GetCurrentComMemberInfo

                        telno_dic_sbt = DBHelper.GetString(drMemberMst.Item("tel_dic_use_kbn"))
                        If DBHelper.GetString(dr.Item("field2")) = "1" And telno_dic_sbt = "1" Then
                            Dim InRecTypeTelphone As New Z01I01V01.TelCodeUtility.IN_REC_TYPE_AXS_STR
                            Dim OutRecTypeTelphone As New Z01I01V01.TelCodeUtility.OUT_REC_TYPE_AXS_STR
                            ' The phone-book call gets the requester key with parentheses and
                            ' hyphens removed. A hit overwrites zip, first name and address lines
                            ' one and two, and sets workstopFlg.
                            InRecTypeTelphone.Telno = CType(.txtGoirai_kokyaku_key_cd, TextBox).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                            InRecTypeTelphone.Tel_Eda = ""
                            '電話帳検索エンジンよりレコードを取得する
                            If Z01I01V01.TelCodeUtility.TELCDCALL(InRecTypeTelphone, OutRecTypeTelphone) = 0 Then
                                '顧客検索結果をプレースホルダに格納する
                                CType(.txtGoirai_kokyaku_zip, MaskedTextBox).Text = OutRecTypeTelphone.Post_No	'郵便番号
                                CType(.txtGoirai_kokyaku1_nm, TextBox).Text = OutRecTypeTelphone.Name_Kj      	'顧客名１
                                CType(.txtGoirai_kokyaku_adr1, TextBox).Text = OutRecTypeTelphone.Adrs1_Kj  	'顧客住所１
                                CType(.txtGoirai_kokyaku_adr2, TextBox).Text = OutRecTypeTelphone.Adrs2_Kj  	'顧客住所２
                                workstopFlg = True
                            End If
                        End If
                        If workstopFlg = False Then
                            ' field12 gates registration for the requester side. A value other
                            ' than "1", or Cancel on the confirmation box, rejects the key.
                            If DBHelper.GetString(dr.Item("field12")) <> "1" Then
                                MessageBox.Show(MessageManger.GetMessage("E0742019212", "ご依頼主の顧客コードは顧客マスタメンテナンス"), _
                                "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Return False
                            Else
                                Dim result As System.Windows.Forms.DialogResult
                                'メッセージパラメータ設定
                                result = MessageBox.Show(MessageManger.GetMessage("I0742010009", "ご依頼主"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                                If result = Windows.Forms.DialogResult.Cancel Then
                                    Return False
                                End If
                                Dim frmM11P01V01 As New Frm420107M11P01V01(1)
                                frmM11P01V01.Kokyaku_goirai_sbt = True
                                frmM11P01V01.Kokyaku_key_cd = CType(.txtGoirai_kokyaku_key_cd, TextBox).Text
                                frmM11P01V01.Kokyaku1_nm = CType(.txtGoirai_kokyaku1_nm, TextBox).Text
                                frmM11P01V01.Kokyaku2_nm = CType(.txtGoirai_kokyaku2_nm, TextBox).Text
                                frmM11P01V01.Keisho_kbn = DBHelper.GetString(CType(.cmbGoirai_keisho_kbn, ComboBox).SelectedValue)
                                frmM11P01V01.Kokyaku_zip = CType(.txtGoirai_kokyaku_zip, MaskedTextBox).Text
                                frmM11P01V01.Kokyaku_adr1 = CType(.txtGoirai_kokyaku_adr1, TextBox).Text
                                frmM11P01V01.Kokyaku_adr2 = CType(.txtGoirai_kokyaku_adr2, TextBox).Text
                                frmM11P01V01.Kokyaku_adr3 = CType(.txtGoirai_kokyaku_adr3, TextBox).Text
                                frmM11P01V01.Kokyaku_tel = CType(.txtGoirai_kokyaku_tel, TextBox).Text
                                frmM11P01V01.Mail1_adr = CType(.txtGoirai_mail1_adr, TextBox).Text
                                frmM11P01V01.Kokyaku_sbt_Enabled = False
                                'グローバル変数のクローズ
                                SearchJisBridge.ShrJIS_FinZip()
                                SearchJisBridge.ShrJIS_FinJis()
                                SearchJisBridge.ShrJIS_EndZip()
                                Dim dtInputKey As New DataTable
                                Dim dr_result As System.Windows.Forms.DialogResult
                                ' The same release-then-reinitialise order around the dialog
                                ' applies here. The engine must be back up before any zip lookup
                                ' that follows.
                                dr_result = frmM11P01V01.showSubDialog(dtInputKey)
                                'グローバル変数の初期化
                                If -1 = SearchJisBridge.ShrJIS_InitZip Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If
                                '郵便番号、JISコード簡易住所検索
                                If -1 = SearchJisBridge.ShrJIS_InitJis Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If
                                If dr_result = Windows.Forms.DialogResult.Cancel Then
                                    Return True
                                Else
                                    If dtInputKey.Rows.Count > 0 Then
                                        ' The dialog's key is written back. Empty means the
                                        ' dialog's row is applied directly. Non-empty means the
                                        ' master is queried again with type "1" and applied by the
                                        ' block after.
                                        CType(.txtGoirai_kokyaku_key_cd, TextBox).Text = DBHelper.GetString(dtInputKey.Rows(0).Item("Kokyaku_key_cd"))
                                        If CType(.txtGoirai_kokyaku_key_cd, TextBox).Text = String.Empty Then
                                            Dim kokyakuData As New Z01I01V01.Entity.T070CliMst.ProductRow
                                            kokyakuData = Z01I01V01.Entity.T070CliMst.ConvertDrToStructure(dtInputKey.Rows(0))
                                            .SetKokyakuData(kokyakuData)
                                        Else
                                            dtKokyaku = T070CliMst.GetKokyakuData(CType(.txtGoirai_kokyaku_key_cd, TextBox).Text.Trim, "1")
                                        End If
                                    Else
                                        Return False
                                    End If
                                End If

                            End If
                        End If
                    End If
                    '顧客住所情報インタフェース 2012/03/13 End

                    If dtKokyaku.Rows.Count > 0 Then
                        Dim kokyakuData As New Z01I01V01.Entity.T070CliMst.ProductRow
                        kokyakuData = Z01I01V01.Entity.T070CliMst.ConvertDrToStructure(dtKokyaku.Rows(0))
                        .SetKokyakuData(kokyakuData)
                    End If
                End With

            ' Requester zip: group-driven exits skip everything. Unlike the delivery zip, an empty
            ' value is allowed, because the length error needs non-empty text.
            Case Ucl420107M30P01V01_Value_05_021.txtGoirai_kokyaku_zip.Id
                If m_IsCheckGroup = True Then
                    Return True
                End If

                With Ucl420107M30P01V01_Value_05_021
                    ' "12_-____" reduces to "12" and fails the three-digit minimum while enabled.
                    ' "___-____" reduces to "" and passes, then returns True at the empty test
                    ' below.
                    If CType(.txtGoirai_kokyaku_zip, MaskedTextBox).Enabled And CType(.txtGoirai_kokyaku_zip, MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "").Length < 3 _
                        And CType(.txtGoirai_kokyaku_zip, MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "") <> "" Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019041", "郵便番号", "3"), _
                        "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    ' Seven remaining digits trigger the postal-table search, and a miss is
                    ' rejected. Shorter codes of three to six digits go on to ConvertZipToJis
                    ' without that check.
                    If m_IsCheckGroup OrElse .txtGoirai_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "").Length = 7 Then
                        dt = T021PostalCodeList.SelectDataFromPostalCode(.txtGoirai_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))
                        If dt.Rows.Count = 0 And CType(.txtGoirai_kokyaku_zip, MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "") <> String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "郵便番号"), _
                            "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                    Dim str_zip As String = .txtGoirai_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "")
                    Dim drJis As New Z01I01V01.Entity.T021PostalCodeList.PostalRow
                    '特殊対応
                    If str_zip = String.Empty Then
                        Return True
                    End If
                    drJis = Z01I01V01.Utility.JISUtility.ConvertZipToJis(.txtGoirai_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))
                    If drJis.PslNum <> String.Empty Then
                        CType(.txtGoirai_kokyaku_zip, MaskedTextBox).Text = drJis.PslNum
                    End If

                    ' The requester address is filled in the same way as the delivery side: the
                    ' address lines only when all are blank, and the first name line too only for
                    ' a large-lot postal row with both name lines blank.
                    If CType(.txtGoirai_kokyaku_adr1, TextBox).Enabled Then
                        If (drJis.LrgLotCliNme & drJis.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                            If (CType(.txtGoirai_kokyaku_adr1, TextBox).Text.Trim & CType(.txtGoirai_kokyaku_adr2, TextBox).Text.Trim & CType(.txtGoirai_kokyaku_adr3, TextBox).Text.Trim).Equals(String.Empty) Then
                                CType(.txtGoirai_kokyaku_adr1, TextBox).Text = drJis.AllPfcNme & drJis.D20CtyDivWadTwnVlgNme
                                CType(.txtGoirai_kokyaku_adr2, TextBox).Text = drJis.LclAdrNme
                                CType(.txtGoirai_kokyaku_adr3, TextBox).Text = drJis.D62AzaChoumeNme
                            End If
                        Else
                            If (CType(.txtGoirai_kokyaku_adr1, TextBox).Text.Trim & CType(.txtGoirai_kokyaku_adr2, TextBox).Text.Trim & CType(.txtGoirai_kokyaku_adr3, TextBox).Text.Trim).Equals(String.Empty) _
                                And (CType(.txtGoirai_kokyaku1_nm, TextBox).Text.Trim & CType(.txtGoirai_kokyaku2_nm, TextBox).Text.Trim).Equals(String.Empty) Then
                                CType(.txtGoirai_kokyaku_adr1, TextBox).Text = drJis.AllPfcNme & drJis.D20CtyDivWadTwnVlgNme
                                CType(.txtGoirai_kokyaku_adr2, TextBox).Text = drJis.LclAdrNme
                                '住所３は住所３（字丁目）をとる
                                CType(.txtGoirai_kokyaku_adr3, TextBox).Text = drJis.D62AzaChoumeNme

                                'kakikae
                                CType(.txtGoirai_kokyaku1_nm, TextBox).Text = drJis.LrgLotCliNme

                            End If
                        End If

                    End If
                End With
            Case Ucl420107M30P01V01_Value_05_021.txtGoirai_kokyaku_tel.Id
                With Ucl420107M30P01V01_Value_05_021
                    ' The requester phone box is gated by field3 together with the member's
                    ' tel_dic_use_kbn. A hit fills zip, first name and address lines one and two.
                    ' A miss leaves the fields and accepts the number.
                    dr = T070SysControl.FindByPrimaryKey()
                    If Not dr Is Nothing Then
                        Dim drMemberMst As DataRow
                        Dim telno_dic_sbt As String
                        drMemberMst = T070MemberDic.GetCurrentComMemberInfo
                        telno_dic_sbt = DBHelper.GetString(drMemberMst.Item("tel_dic_use_kbn"))
                        'システム制御マスタの「電話帳検索有無区分」と
                        '契約者マスタの「電話帳検索区分」=1の場合
                        If DBHelper.GetString(dr.Item("field3")) = "1" And telno_dic_sbt = "1" Then
                            If CType(.txtGoirai_kokyaku_tel, TextBox).Text.Trim <> String.Empty Then
                                If Not m_IsCheckGroup = True Then

                                    poInRecTypeTelphone = New Z01I01V01.TelCodeUtility.IN_REC_TYPE_AXS_STR
                                    poOutRecTypeTelphone = New Z01I01V01.TelCodeUtility.OUT_REC_TYPE_AXS_STR
                                    poInRecTypeTelphone.Telno = CType(.txtGoirai_kokyaku_tel, TextBox).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                    poInRecTypeTelphone.Tel_Eda = ""
                                    ret = Z01I01V01.TelCodeUtility.TELCDCALL(poInRecTypeTelphone, poOutRecTypeTelphone)
                                    '取得出来た場合
                                    If ret = 0 Then
                                        '顧客検索結果をプレースホルダに格納する
                                        CType(.txtGoirai_kokyaku_zip, MaskedTextBox).Text = poOutRecTypeTelphone.Post_No	'郵便番号
                                        CType(.txtGoirai_kokyaku1_nm, TextBox).Text = poOutRecTypeTelphone.Name_Kj      	'顧客名１
                                        CType(.txtGoirai_kokyaku_adr1, TextBox).Text = poOutRecTypeTelphone.Adrs1_Kj  	'顧客住所１
                                        CType(.txtGoirai_kokyaku_adr2, TextBox).Text = poOutRecTypeTelphone.Adrs2_Kj  	'顧客住所２
                                    End If
                                End If
                            End If
                        End If
                    End If
                End With

            ' Pickup-customer key: the same flow with lookup type "3", field8 for the phone book
            ' and field14 for registration. Mail1_adr is not passed to the dialog for this side.
            Case Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_key_cd.Id
                With Ucl420107M30P01V01_Value_121
                    If CType(.txtSyuka_kokyaku_key_cd, TextBox).Text.Trim = String.Empty Then
                        '顧客コードが空の場合、何もしないで抜ける
                        Return True
                    End If

                    If m_IsCheckGroup = True Then
                        'グループコード入力によるフォーカスアウトの場合、何もしないで抜ける
                        Return True
                    End If

                    dtKokyaku = T070CliMst.GetKokyakuData(CType(.txtSyuka_kokyaku_key_cd, TextBox).Text.Trim, "3")
                    '顧客住所情報インタフェース 2012/03/13 Start
                    dr = T070SysControl.FindByPrimaryKey()
                    If dtKokyaku.Rows.Count <= 0 Then
                        If dr Is Nothing Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019212", "集荷先の顧客コードは顧客マスタメンテナンス"), _
                            "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                        Dim workstopFlg As Boolean = False
                        Dim drMemberMst As DataRow
                        Dim telno_dic_sbt As String
                        drMemberMst = T070MemberDic.GetCurrentComMemberInfo

                        telno_dic_sbt = DBHelper.GetString(drMemberMst.Item("tel_dic_use_kbn"))
                        If DBHelper.GetString(dr.Item("field8")) = "1" And telno_dic_sbt = "1" Then
                            Dim InRecTypeTelphone As New Z01I01V01.TelCodeUtility.IN_REC_TYPE_AXS_STR
                            Dim OutRecTypeTelphone As New Z01I01V01.TelCodeUtility.OUT_REC_TYPE_AXS_STR
                            ' The pickup key is sent to the phone book with parentheses and
                            ' hyphens stripped. A hit skips registration and leaves dtKokyaku
                            ' empty, so the values filled here stay.
                            InRecTypeTelphone.Telno = CType(.txtSyuka_kokyaku_key_cd, TextBox).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                            InRecTypeTelphone.Tel_Eda = ""
                            '電話帳検索エンジンよりレコードを取得する
                            If Z01I01V01.TelCodeUtility.TELCDCALL(InRecTypeTelphone, OutRecTypeTelphone) = 0 Then
                                '顧客検索結果をプレースホルダに格納する
                                CType(.txtSyuka_kokyaku_zip, MaskedTextBox).Text = OutRecTypeTelphone.Post_No	'郵便番号
                                CType(.txtSyuka_kokyaku1_nm, TextBox).Text = OutRecTypeTelphone.Name_Kj      	'顧客名１
                                CType(.txtSyuka_kokyaku_adr1, TextBox).Text = OutRecTypeTelphone.Adrs1_Kj  	'顧客住所１
                                CType(.txtSyuka_kokyaku_adr2, TextBox).Text = OutRecTypeTelphone.Adrs2_Kj  	'顧客住所２
                                workstopFlg = True
                            End If
                        End If
                        If workstopFlg = False Then
                            ' Registration on the pickup side needs field14 to be "1". Without it,
                            ' or after Cancel on the confirmation box, the key is rejected.
                            If DBHelper.GetString(dr.Item("field14")) <> "1" Then
                                MessageBox.Show(MessageManger.GetMessage("E0742019212", "集荷先の顧客コードは顧客マスタメンテナンス"), _
                                "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Return False
                            Else
                                Dim result As System.Windows.Forms.DialogResult
                                'メッセージパラメータ設定
                                result = MessageBox.Show(MessageManger.GetMessage("I0742010009", "集荷先"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                                If result = Windows.Forms.DialogResult.Cancel Then
                                    Return False
                                End If
                                Dim frmM11P01V01 As New Frm420107M11P01V01(1)
                                frmM11P01V01.Kokyaku_syuka_sbt = True
                                frmM11P01V01.Kokyaku_key_cd = CType(.txtSyuka_kokyaku_key_cd, TextBox).Text
                                frmM11P01V01.Kokyaku1_nm = CType(.txtSyuka_kokyaku1_nm, TextBox).Text
                                frmM11P01V01.Kokyaku2_nm = CType(.txtSyuka_kokyaku2_nm, TextBox).Text
                                frmM11P01V01.Keisho_kbn = DBHelper.GetString(CType(.cmbSyuka_keisho_kbn, ComboBox).SelectedValue)
                                frmM11P01V01.Kokyaku_zip = CType(.txtSyuka_kokyaku_zip, MaskedTextBox).Text
                                frmM11P01V01.Kokyaku_adr1 = CType(.txtSyuka_kokyaku_adr1, TextBox).Text
                                frmM11P01V01.Kokyaku_adr2 = CType(.txtSyuka_kokyaku_adr2, TextBox).Text
                                frmM11P01V01.Kokyaku_adr3 = CType(.txtSyuka_kokyaku_adr3, TextBox).Text
                                frmM11P01V01.Kokyaku_tel = CType(.txtSyuka_kokyaku_tel, TextBox).Text
                                frmM11P01V01.Kokyaku_sbt_Enabled = False
                                'グローバル変数のクローズ
                                SearchJisBridge.ShrJIS_FinZip()
                                SearchJisBridge.ShrJIS_FinJis()
                                SearchJisBridge.ShrJIS_EndZip()
                                Dim dtInputKey As New DataTable
                                Dim dr_result As System.Windows.Forms.DialogResult
                                ' The dialog for the pickup side is also bracketed by the engine
                                ' release and reinitialisation. A -1 from either Init throws
                                ' instead of returning a result.
                                dr_result = frmM11P01V01.showSubDialog(dtInputKey)
                                'グローバル変数の初期化
                                If -1 = SearchJisBridge.ShrJIS_InitZip Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If
                                '郵便番号、JISコード簡易住所検索
                                If -1 = SearchJisBridge.ShrJIS_InitJis Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If
                                If dr_result = Windows.Forms.DialogResult.Cancel Then
                                    Return True
                                Else
                                    If dtInputKey.Rows.Count > 0 Then
                                        ' The first returned row's key replaces the typed key.
                                        ' Empty applies that row as it is. Otherwise the master is
                                        ' queried again with type "3" for the final block.
                                        CType(.txtSyuka_kokyaku_key_cd, TextBox).Text = DBHelper.GetString(dtInputKey.Rows(0).Item("Kokyaku_key_cd"))
                                        If CType(.txtSyuka_kokyaku_key_cd, TextBox).Text = String.Empty Then
                                            Dim kokyakuData As New Z01I01V01.Entity.T070CliMst.ProductRow
                                            kokyakuData = Z01I01V01.Entity.T070CliMst.ConvertDrToStructure(dtInputKey.Rows(0))
                                            .SetKokyakuData(kokyakuData)
                                        Else
                                            dtKokyaku = T070CliMst.GetKokyakuData(CType(.txtSyuka_kokyaku_key_cd, TextBox).Text.Trim, "3")
                                        End If
                                    Else
                                        Return False
                                    End If
                                End If

                            End If
                        End If
                    End If
                    '顧客住所情報インタフェース 2012/03/13 End
                    If dtKokyaku.Rows.Count > 0 Then
                        Dim kokyakuData As New Z01I01V01.Entity.T070CliMst.ProductRow
                        kokyakuData = Z01I01V01.Entity.T070CliMst.ConvertDrToStructure(dtKokyaku.Rows(0))
                        .SetKokyakuData(kokyakuData)
                    End If
                End With
            ' Pickup zip: group-driven exits skip everything, and an empty zip passes, as on the
            ' requester side.
            Case Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_zip.Id
                If m_IsCheckGroup = True Then
                    Return True
                End If

                With Ucl420107M30P01V01_Value_121
                    If CType(.txtSyuka_kokyaku_zip, MaskedTextBox).Enabled And CType(.txtSyuka_kokyaku_zip, MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "").Length < 3 _
                        And CType(.txtSyuka_kokyaku_zip, MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "") <> "" Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019041", "郵便番号", "3"), _
                        "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    ' Seven digits are required before the postal-table search runs. A miss on a
                    ' non-empty code is rejected with the not-found message.
                    If m_IsCheckGroup OrElse .txtSyuka_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "").Length = 7 Then
                        dt = T021PostalCodeList.SelectDataFromPostalCode(.txtSyuka_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))
                        If dt.Rows.Count = 0 And CType(.txtSyuka_kokyaku_zip, MaskedTextBox).Text.Trim.Replace("-", "").Replace("_", "") <> String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "郵便番号"), _
                            "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                    Dim str_zip As String = .txtSyuka_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "")
                    Dim drJis As New Z01I01V01.Entity.T021PostalCodeList.PostalRow
                    '特殊対応
                    If str_zip = String.Empty Then
                        Return True
                    End If
                    ' The converted PslNum replaces the typed zip when present. The address and,
                    ' for a large-lot row, the first name line are then filled only into blank
                    ' fields while adr1 is enabled.
                    drJis = Z01I01V01.Utility.JISUtility.ConvertZipToJis(.txtSyuka_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))
                    If drJis.PslNum <> String.Empty Then
                        CType(.txtSyuka_kokyaku_zip, MaskedTextBox).Text = drJis.PslNum
                    End If
                    If CType(.txtSyuka_kokyaku_adr1, TextBox).Enabled Then
                        If (drJis.LrgLotCliNme & drJis.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                            If (CType(.txtSyuka_kokyaku_adr1, TextBox).Text.Trim & CType(.txtSyuka_kokyaku_adr2, TextBox).Text.Trim & CType(.txtSyuka_kokyaku_adr3, TextBox).Text.Trim).Equals(String.Empty) Then
                                CType(.txtSyuka_kokyaku_adr1, TextBox).Text = drJis.AllPfcNme & drJis.D20CtyDivWadTwnVlgNme
                                CType(.txtSyuka_kokyaku_adr2, TextBox).Text = drJis.LclAdrNme
                                CType(.txtSyuka_kokyaku_adr3, TextBox).Text = drJis.D62AzaChoumeNme
                            End If
                        Else
                            If (CType(.txtSyuka_kokyaku_adr1, TextBox).Text.Trim & CType(.txtSyuka_kokyaku_adr2, TextBox).Text.Trim & CType(.txtSyuka_kokyaku_adr3, TextBox).Text.Trim).Equals(String.Empty) _
                                And (CType(.txtSyuka_kokyaku1_nm, TextBox).Text.Trim & CType(.txtSyuka_kokyaku2_nm, TextBox).Text.Trim).Equals(String.Empty) Then
                                CType(.txtSyuka_kokyaku_adr1, TextBox).Text = drJis.AllPfcNme & drJis.D20CtyDivWadTwnVlgNme
                                CType(.txtSyuka_kokyaku_adr2, TextBox).Text = drJis.LclAdrNme
                                '住所３は住所３（字丁目）をとる
                                CType(.txtSyuka_kokyaku_adr3, TextBox).Text = drJis.D62AzaChoumeNme

                                'kakikae
                                CType(.txtSyuka_kokyaku1_nm, TextBox).Text = drJis.LrgLotCliNme
                            End If
                        End If

                    End If
                End With
            Case Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_tel.Id
                With Ucl420107M30P01V01_Value_121
                    ' The pickup phone box is gated by field9 and tel_dic_use_kbn. Here the
                    ' TELCDCALL result is tested inline rather than kept in ret.
                    dr = T070SysControl.FindByPrimaryKey()
                    If Not dr Is Nothing Then
                        Dim drMemberMst As DataRow
                        Dim telno_dic_sbt As String
                        drMemberMst = T070MemberDic.GetCurrentComMemberInfo
                        telno_dic_sbt = DBHelper.GetString(drMemberMst.Item("tel_dic_use_kbn"))
                        'システム制御マスタの「電話帳検索有無区分」と
                        '契約者マスタの「電話帳検索区分」=1の場合
                        If DBHelper.GetString(dr.Item("field9")) = "1" And telno_dic_sbt = "1" Then
                            If CType(.txtSyuka_kokyaku_tel, TextBox).Text.Trim <> String.Empty Then
                                If Not m_IsCheckGroup = True Then
                                    poInRecTypeTelphone = New Z01I01V01.TelCodeUtility.IN_REC_TYPE_AXS_STR
                                    poOutRecTypeTelphone = New Z01I01V01.TelCodeUtility.OUT_REC_TYPE_AXS_STR
                                    poInRecTypeTelphone.Telno = CType(.txtSyuka_kokyaku_tel, TextBox).Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                    poInRecTypeTelphone.Tel_Eda = ""
                                    If Z01I01V01.TelCodeUtility.TELCDCALL(poInRecTypeTelphone, poOutRecTypeTelphone) = 0 Then
                                        '顧客検索結果をプレースホルダに格納する
                                        CType(.txtSyuka_kokyaku_zip, MaskedTextBox).Text = poOutRecTypeTelphone.Post_No	'郵便番号
                                        ' The hit fills only zip, first name and address lines one
                                        ' and two on the pickup panel. The number is accepted
                                        ' whether or not the lookup found anything.
                                        CType(.txtSyuka_kokyaku1_nm, TextBox).Text = poOutRecTypeTelphone.Name_Kj      	'顧客名１
                                        CType(.txtSyuka_kokyaku_adr1, TextBox).Text = poOutRecTypeTelphone.Adrs1_Kj  	'顧客住所１
                                        CType(.txtSyuka_kokyaku_adr2, TextBox).Text = poOutRecTypeTelphone.Adrs2_Kj  	'顧客住所２
                                    End If
                                End If
                            End If
                        End If
                    End If
                End With
            ' One case serves both the ship-plan date and the delivery date. The range test runs
            ' only for the ship-plan box, and the ordering test below runs whichever box was left.
            Case Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Id, Ucl420107M30P01V01_Value_081.txtHaitatsushitei_ymd.Id

                '配送予定日の場合、システム制御マスタを取得
                If argControl.Id = Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Id And _
                    Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Text.Trim <> "" Then

                    ' The day limit is CONSTANT01 of the T070SigStgMst row keyed "59", "1". With
                    ' no such row, the range test is skipped entirely.
                    dr = T070SigStgMst.FindByPrimaryKey("59", "1")

                    'システム制御マスタの「システム」は設定された日数より大きい場合
                    If Not dr Is Nothing Then
                        Dim daysSub As Integer = DBHelper.GetInt(dr.Item("CONSTANT01"))

                        Dim chusyutsuHaisoyoteidd_ymd As Date

                        ' The outer condition already requires non-blank text, so this conversion
                        ' always runs before the interval is taken.
                        If Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Text.Trim() <> String.Empty Then
                            With Ucl420107M30P01V01_Value_01_011
                                If (.txtHaisoyoteidd_ymd.Text.Contains("/")) Then
                                    chusyutsuHaisoyoteidd_ymd = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                                Else
                                    chusyutsuHaisoyoteidd_ymd = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value).ToString("####/##/##"))
                                End If

                            End With
                        End If
                        '出荷予定日-処理日付（システム日付）＞登録した日付の場合、エラー終了
                        Dim dayInterval As TimeSpan = chusyutsuHaisoyoteidd_ymd.Date - DateTime.Today
                        ' Both sides are whole dates, so TimeSpan.Days is the exact distance in
                        ' days and the window is the same size ahead and back. With 30 days set,
                        ' an entry 31 days ahead or 31 days back fails.
                        If Math.Abs(dayInterval.Days) > daysSub Then
                            ' The same limit is passed twice into the message, one for each side
                            ' of the window.
                            MessageBox.Show(MessageManger.GetMessage("E0742019046", daysSub.ToString(), daysSub.ToString()), _
                            "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If


                    End If
                End If
                ' With no delivery date there is nothing to order, so both boxes pass here.
                If Ucl420107M30P01V01_Value_081.txtHaitatsushitei_ymd.Text.Trim() = "" Then
                    Return True
                End If
                ' haisoHadouyoteiDate keeps Date's default value when the ship-plan date is blank.
                ' No delivery date is earlier than that, so the comparison below can fail only
                ' when a ship-plan date is present.
                Dim haisoHadouyoteiDate As Date
                Dim strHadouyoteidd_ymd As String = ""
                If Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Text.Trim() <> String.Empty Then
                    With Ucl420107M30P01V01_Value_01_011
                        If (.txtHaisoyoteidd_ymd.Text.Contains("/")) Then
                            haisoHadouyoteiDate = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                        Else
                            haisoHadouyoteiDate = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value).ToString("####/##/##"))
                        End If
                    End With
                    ' The label text is set only alongside a real ship-plan date. It fills the
                    ' message and also controls whether focus is moved afterwards.
                    strHadouyoteidd_ymd = "発送予定日"
                End If

                With Ucl420107M30P01V01_Value_081
                    Dim chusyutsuhaitatsushitei_ymd As Date

                    If (.txtHaitatsushitei_ymd.Text.Contains("/")) Then
                        chusyutsuhaitatsushitei_ymd = DBHelper.GetDateTime(.txtHaitatsushitei_ymd.Value)
                    Else
                        chusyutsuhaitatsushitei_ymd = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaitatsushitei_ymd.Value).ToString("####/##/##"))
                    End If

                    ' A delivery date strictly earlier than the ship-plan date fails, and the same
                    ' day passes. Focus is sent back to the delivery box only when a ship-plan
                    ' date was present.
                    If chusyutsuhaitatsushitei_ymd.CompareTo(haisoHadouyoteiDate) < 0 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019205", "配達希望日", strHadouyoteidd_ymd), _
                        "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                        If strHadouyoteidd_ymd = "発送予定日" Then
                            Ucl420107M30P01V01_Value_081.txtHaitatsushitei_ymd.Focus()
                        End If

                        Return False
                    End If
                End With

            ' Leaving either of these two name boxes matches this case, which does nothing, so the
            ' value is accepted without reaching any later Case.
            Case Ucl420107M30P01V01_Value_061.txtKiji1_nm.Id, Ucl420107M30P01V01_Value_061.txtKiji2_nm.Id

            Case Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.Id
                With Ucl420107M30P01V01_Value_131
                    ' The airport combo is checked only while enabled. SelectedIndex 0 (the first
                    ' entry) and -1 (no selection) are both rejected.
                    If .cmbKuko_delvrydaynumutlmapIds.Enabled Then
                        If .cmbKuko_delvrydaynumutlmapIds.SelectedIndex <= 0 Then
                            MessageBox.Show(MessageManger.GetMessage("I0742010211", "空港・カウンター名"), _
                            "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If
                End With
            Case Ucl420107M30P01V01_Value_05_021.chkGoirai_syuka_doitsu_kbn1.Id
                With Ucl420107M30P01V01_Value_05_021
                    ' Checking the box disables the requester controls through
                    ' SetControlEnableForSyuka(False) and copies the nine pickup values into them,
                    ' including the pickup honorific, which the template step fixed to "0".
                    If .chkGoirai_syuka_doitsu_kbn1.Checked Then
                        .SetControlEnableForSyuka(False)

                        .txtGoirai_kokyaku_key_cd.Text = Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_key_cd.Text
                        .txtGoirai_kokyaku_tel.Text = Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_tel.Text
                        .txtGoirai_kokyaku_zip.Text = Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_zip.Text
                        .txtGoirai_kokyaku_adr1.Text = Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_adr1.Text
                        .txtGoirai_kokyaku_adr2.Text = Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_adr2.Text
                        .txtGoirai_kokyaku_adr3.Text = Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_adr3.Text
                        .txtGoirai_kokyaku1_nm.Text = Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku1_nm.Text
                        .txtGoirai_kokyaku2_nm.Text = Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku2_nm.Text
                        .cmbGoirai_keisho_kbn.SelectedValue = Ucl420107M30P01V01_Value_121.cmbSyuka_keisho_kbn.SelectedValue
                    Else
                        ' Unchecking re-enables the requester controls, but the values copied
                        ' earlier stay in place until the user edits them.
                        .SetControlEnableForSyuka(True)
                    End If
                End With
            Case Ucl420107M30P01V01_Value_02_021.txtSongaiyosyo_amn.Id
                With Ucl420107M30P01V01_Value_02_021
                    ' The damages amount is required only while rdoKakitome_security_sbt2 is
                    ' checked. Blank text with that radio unchecked goes on to the limit test.
                    If .rdoKakitome_security_sbt2.Checked And .txtSongaiyosyo_amn.Text.Trim = "" Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", "損害要償額"), _
                        "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    '損害要償額は「システム制御マスタ」の「システム」より大きい場合
                    dr = T070SigStgMst.FindByPrimaryKey("56", "1")
                    ' The limit comes from CONSTANT01 of the row keyed "56", "1" and stays 0 when
                    ' that row is missing, so any positive amount is then rejected. With a limit
                    ' of 500000, 500000 passes and 500001 fails.
                    Dim constant1 As Decimal = 0
                    If Not dr Is Nothing Then
                        constant1 = DBHelper.GetDecimal(dr.Item("CONSTANT01"))
                    End If
                    If DBHelper.GetDecimal(.txtSongaiyosyo_amn.Text) > constant1 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019218"), _
                        "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With


        End Select

        ' Every Case that did not return False ends here, as does any control with no Case, so
        ' True means no check rejected the value.
        Return True

    End Function
#End Region

#End Region

End Class
