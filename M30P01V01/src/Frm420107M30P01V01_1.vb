Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M11P01V01

''' <summary>
''' Template edit screen. GroupID 1 means only the template name is editable and GroupID 2 means the
''' body is open. ProcessMode 1 inserts and 2 updates. ProcessMode1 records which action asked
''' CheckItem to accept the template name.
''' </summary>
Public Class Frm420107M30P01V01_1
    Inherits BaseTempForm

#Region "定数・変数定義"
    '機能ID
    Public Const FORM_ID As String = "420107M30P01V01"
    '機能名
    Public Const FORM_NM As String = "[かんたんモード]発送予定データテンプレート（ゆうパック）"

    ''' <summary>
    ''' Created in the constructor once SystemContext.Initialize succeeds, and used by the handlers
    ''' below for loading, saving, defaults, print-number lists and the designated-place state. It
    ''' stays Nothing when the constructor returns early. Initialize hands this same instance to the
    ''' recipient panel, so panel code and form code work through one service object.
    ''' </summary>
    Private service As Svc420107M30P01V01_1 = Nothing
    ''' <summary>
    ''' Helper created next to service. The form uses it for SetGroupStatus, called with the current
    ''' GroupID, and for SetTemplateViewFont when the repeat-entry tab is opened.
    ''' </summary>
    Private fnc As Fnc420107M30P01V01_1 = Nothing
    ''' <summary>
    ''' Read by btnSubmit_Click to pick InsertData for 1 or UpdateData for 2. CheckItem rewrites it
    ''' each time a template is accepted. In that same call it also decides whether stored page data
    ''' or default data fills the screen.
    ''' </summary>
    Dim ProcessMode As Integer = 0
    ''' <summary>
    ''' The template-name case of CheckItem acts only while this is 1. It becomes 2 once a template
    ''' is accepted. InitializeForm and btnClear_Click set it back to 1, so the name is always
    ''' settled before the body is opened.
    ''' </summary>
    Dim GroupID As Integer = 0
    ''' <summary>
    ''' Non-zero only during a single CheckItem call made by btnNewTemplate_Click or
    ''' cmbTemplate_SelectedIndexChanged. Both set it just before the call and put it back to 0 just
    ''' after, whatever the call returned.
    ''' </summary>
    Dim ProcessMode1 As Integer = 0
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '   2011/09/28 新OSフォームチェック対応 START   '
        '引数設定
        Dim formType As String
        formType = "0"
        ' GetCommandLineArgs puts the executable path at index 0, so a length above 1 means at
        ' least one real argument was given; without one, formType keeps "0".
        If (System.Environment.GetCommandLineArgs().Length > 1) Then
            formType = System.Environment.GetCommandLineArgs(1)
        End If

        'フォームロード前にシステム環境設定が完了していない場合
        If Not SystemContext.Initialize() Then
            ' Returning here leaves ProcessMode at 0 and service and fnc unset.
            Return
        End If
        '   2011/09/28 新OSフォームチェック対応 END   '

        '   2011/10/06 新OSフォームチェック対応 START   '
        ProcessMode = 1
        '   2011/10/06 新OSフォームチェック対応 END   '

        service = New Svc420107M30P01V01_1(Me)
        ' The form starts in insert mode. CheckItem resets ProcessMode from ProcessMode1 each time
        ' a template is accepted.
        fnc = New Fnc420107M30P01V01_1(Me)
    End Sub
#End Region

#Region "初期化処理"
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub Initialize()
        ' The base class runs its own setup first. Everything below registers this form's
        ' controls, list data and toggle states on top of it.
        Call MyBase.Initialize()

        ' The recipient panel is given the form's service instance. No other panel is given it
        ' here.
        Ucl420107M30P01V01_Value_041.OwnerService = service

        'フォーム名称設定
        Me.Text = FORM_NM

        'DropDownをコレクションに登録
        Me.m_Controls.Add(cmbTemplate)

        ' Only the default-value panels join m_Controls, so CheckItem and the base form's checks
        ' never see the repeat-entry panels.
        Me.m_Controls.AddRange(Ucl420107M30P01V01_Value_011.m_Controls)
        Me.m_Controls.AddRange(Ucl420107M30P01V01_Value_021.m_Controls)
        Me.m_Controls.AddRange(Ucl420107M30P01V01_Value_031.m_Controls)
        Me.m_Controls.AddRange(Ucl420107M30P01V01_Value_041.m_Controls)
        Me.m_Controls.AddRange(Ucl420107M30P01V01_Value_051.m_Controls)
        Me.m_Controls.AddRange(Ucl420107M30P01V01_Value_061.m_Controls)
        Me.m_Controls.AddRange(Ucl420107M30P01V01_Value_071.m_Controls)
        Me.m_Controls.AddRange(Ucl420107M30P01V01_Value_081.m_Controls)
        Me.m_Controls.AddRange(Ucl420107M30P01V01_Value_091.m_Controls)

        'テンプレート一覧をコンボボックスにロード
        cmbTemplate.ValueMember = "VALUE_MEMBER"
        cmbTemplate.DisplayMember = "DISPLAY_MEMBER"
        ' The template list is queried with the same two arguments in btnClear_Click, so a change
        ' to them has to be made in both places. The returned table must carry the VALUE_MEMBER
        ' and DISPLAY_MEMBER columns bound just above.
        Dim dt As DataTable = Entity.T070DTplpcPlnTrxHer.GetTemplateList("1", "01")
        ' Binding a non-empty table to a ComboBox normally selects its first row, which is why the
        ' selection is cleared straight after.
        cmbTemplate.DataSource = dt

        ' cmbTemplate_SelectedIndexChanged exits on -1, so clearing the selection never loads a
        ' template.
        cmbTemplate.SelectedIndex = -1
        ' The requester panel starts in the None toggle state; all other repeat-entry panels start
        ' in No.
        Ucl420107M30P01V01_Keep_051.SetButtonToggleState(Z01I01V01.Controls.ToggleState.None)
        Ucl420107M30P01V01_Keep_011.SetButtonToggleState(Z01I01V01.Controls.ToggleState.No)
        Ucl420107M30P01V01_Keep_021.SetButtonToggleState(Z01I01V01.Controls.ToggleState.No)
        Ucl420107M30P01V01_Keep_031.SetButtonToggleState(Z01I01V01.Controls.ToggleState.No)
        Ucl420107M30P01V01_Keep_041.SetButtonToggleState(Z01I01V01.Controls.ToggleState.No)
        Ucl420107M30P01V01_Keep_061.SetButtonToggleState(Z01I01V01.Controls.ToggleState.No)
        Ucl420107M30P01V01_Keep_071.SetButtonToggleState(Z01I01V01.Controls.ToggleState.No)
        Ucl420107M30P01V01_Keep_081.SetButtonToggleState(Z01I01V01.Controls.ToggleState.No)
        Ucl420107M30P01V01_Keep_091.SetButtonToggleState(Z01I01V01.Controls.ToggleState.No)

        ' txtYmdChanged runs CheckItem only when the date control has set IsTextChange.
        AddHandler CType(Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd, System.Windows.Forms.Control).TextChanged _
            , AddressOf txtYmdChanged

        '住所検索モジュール初期化
        If SearchJisBridge.ShrJIS_InitZip() = -1 Then
            ' A -1 from either start-up call throws out of Initialize, so no later step of
            ' Initialize runs. FormClosed releases what is started here.
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If

        ' The JIS side starts only after the postcode side has started. The registration dialogs
        ' in CheckItem and FormClosed shut both down, and CheckItem restarts them in this same
        ' order.
        If SearchJisBridge.ShrJIS_InitJis() = -1 Then
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If


    End Sub

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitializeForm()
        ' InitializeForm runs the base setup, resets the registered controls and then wires
        ' handlers. The order matters because a value changed before a handler is attached never
        ' reaches that handler.
        Call MyBase.InitializeForm()

        Call MyBase.ClearControlsValue()

        ' Attached with AddHandler rather than Handles so btnClear_Click can detach it while
        ' rebinding the list.
        AddHandler CType(cmbTemplate, System.Windows.Forms.ComboBox).SelectedIndexChanged _
            , AddressOf cmbTemplate_SelectedIndexChanged
        ' Switching from one of these three radios to another raises CheckedChanged on the radio
        ' being unchecked and on the one being checked, so this handler runs twice per switch. It
        ' reads only the current Checked states, so both runs end in the same result.
        AddHandler CType(Ucl420107M30P01V01_Value_021.rdoMoto_sbt, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf RadioMotochakuCheckChanged
        AddHandler CType(Ucl420107M30P01V01_Value_021.rdoChaku_sbt, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf RadioMotochakuCheckChanged
        AddHandler CType(Ucl420107M30P01V01_Value_021.rdoDaibiki_sbt, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf RadioMotochakuCheckChanged

        ' The form opens in group 1 with defaults applied, before the handlers below are attached.
        service.SetHeadData()
        GroupID = 1
        ' The body is locked before SetDefaultSetting runs, which matches the state that
        ' btnClear_Click restores later.
        fnc.SetGroupStatus(GroupID)

        ' Called here with False. CheckItem calls it again without an argument for every accepted
        ' template, and once more with True for a new template after SetDefaultData.
        service.SetDefaultSetting(False)

        ' Attached after SetDefaultSetting, so radio changes made by it do not run
        ' SetPrintNoControl. RadioMotochakuCheckChanged was attached earlier and does run.
        AddHandler CType(Ucl420107M30P01V01_Value_021.rdoMoto_sbt, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf SetPrintNoControl
        AddHandler CType(Ucl420107M30P01V01_Value_021.rdoChaku_sbt, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf SetPrintNoControl
        AddHandler CType(Ucl420107M30P01V01_Value_021.rdoDaibiki_sbt, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf SetPrintNoControl
        ' The two security radios also feed SetPrintNoControl. Their Ids match no rdoHorei Id, so
        ' for them only the print-number list is rebuilt.
        AddHandler CType(Ucl420107M30P01V01_Value_021.rdoKakitome_security_sbt0, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf SetPrintNoControl
        AddHandler CType(Ucl420107M30P01V01_Value_021.rdoKakitome_security_sbt2, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf SetPrintNoControl

        ' Handlers run in subscription order, so for these radios SetPrintNoControl runs before
        ' RadioHoreiCheckChanged.
        AddHandler CType(Ucl420107M30P01V01_Value_071.rdoHorei_sbt0, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf SetPrintNoControl
        AddHandler CType(Ucl420107M30P01V01_Value_071.rdoHorei_sbt1, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf SetPrintNoControl
        AddHandler CType(Ucl420107M30P01V01_Value_071.rdoHorei_sbt2, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf SetPrintNoControl
        ' The recipient button opens the customer picker with "2", the same kind value that the
        ' recipient-code lookup in CheckItem passes to GetKokyakuData. The requester button below
        ' uses "1" in both places.
        AddHandler CType(Ucl420107M30P01V01_Value_041.btnTodoke_kokyaku, System.Windows.Forms.Control).Click, AddressOf btnTodoke_kokyaku_Click
        AddHandler Ucl420107M30P01V01_Value_051.btnGoirai_kokyaku.Click, AddressOf btnGoirai_kokyaku_Click
        ' Only the first security radio is subscribed. Checking another radio in the same group
        ' unchecks this one, which raises its CheckedChanged.
        AddHandler CType(Ucl420107M30P01V01_Value_021.rdoKakitome_security_sbt0, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf RadioSecurityCheckChanged
        ' Any change of selected index in the print-number combo, whether made by the user or by
        ' code, reaches service.SetPrintNoCheck through RadioPrintNoCheckChanged.
        AddHandler CType(Ucl420107M30P01V01_Value_021.cmbPrint_no, System.Windows.Forms.ComboBox).SelectedIndexChanged _
            , AddressOf RadioPrintNoCheckChanged
        AddHandler CType(Ucl420107M30P01V01_Value_071.btnShohin_nm, System.Windows.Forms.Control).Click, AddressOf btnShohin_nm_Click

        ' The handler takes no parameters. Visual Basic relaxed delegate conversion lets AddressOf
        ' bind it to the event.
        AddHandler CType(Ucl420107M30P01V01_Value_021.rdo_Jyuryo_sbt0, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf RadioJyuryoCheckChenged
        ' Both weight radios are subscribed, so switching between them runs the handler twice. It
        ' reads only the current Checked states.
        AddHandler CType(Ucl420107M30P01V01_Value_021.rdo_Jyuryo_sbt1, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf RadioJyuryoCheckChenged

        AddHandler CType(Ucl420107M30P01V01_Value_071.rdoHorei_sbt0, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf RadioHoreiCheckChanged
        AddHandler CType(Ucl420107M30P01V01_Value_071.rdoHorei_sbt1, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf RadioHoreiCheckChanged
        AddHandler CType(Ucl420107M30P01V01_Value_071.rdoHorei_sbt2, System.Windows.Forms.RadioButton).CheckedChanged _
            , AddressOf RadioHoreiCheckChanged

        ' The checkbox first updates the designated-place state, and then SetPrintNoControl
        ' rebuilds the print-number list. The checkbox's Id matches no rdoHorei Id, so the size
        ' logic there is skipped.
        AddHandler CType(Ucl420107M30P01V01_Value_081.chkShiteibasyo_Flg, System.Windows.Forms.CheckBox).CheckedChanged _
            , AddressOf chkShiteibasyo_FlgChanged
        AddHandler CType(Ucl420107M30P01V01_Value_081.chkShiteibasyo_Flg, System.Windows.Forms.CheckBox).CheckedChanged _
            , AddressOf SetPrintNoControl

        ' Applies the initial state of the designated-place controls.
        service.ShiteibasyoCheck()
    End Sub
    ''' <summary>
    ''' Keeps the weight and security radios consistent with the rdoHorei choice. While FrzUtlPbyFlg
    ''' is "0", rdoHorei_sbt2 is kept disabled in the other branches.
    ''' </summary>
    Private Sub RadioHoreiCheckChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' RadioJyuryoCheckChenged and RadioSecurityCheckChanged write the same Enabled flags as
        ' this handler, and whichever ran last decides the screen state. A rule changed here
        ' usually has to be mirrored in those two.
        With Ucl420107M30P01V01_Value_071
            If CType(.rdoHorei_sbt1, System.Windows.Forms.RadioButton).Checked = True Then
                Ucl420107M30P01V01_Value_021.rdo_Jyuryo_sbt0.Enabled = False
                Ucl420107M30P01V01_Value_021.rdo_Jyuryo_sbt1.Enabled = False
                Ucl420107M30P01V01_Value_021.lbl_Jyuryo_sbt.Enabled = False
                Ucl420107M30P01V01_Value_021.rdoKakitome_security_sbt0.Enabled = True
                Ucl420107M30P01V01_Value_021.rdoKakitome_security_sbt2.Enabled = True
                Ucl420107M30P01V01_Value_021.lblKakitome_security_sbt.Enabled = True

                ' FrzUtlPbyFlg is read from SystemContext.MemberDic on every call, so the rule
                ' follows the current member's setting each time the radios change.
                If SystemContext.MemberDic.FrzUtlPbyFlg = "0" Then
                    .rdoHorei_sbt2.Enabled = False
                End If


            ElseIf CType(.rdoHorei_sbt2, System.Windows.Forms.RadioButton).Checked = True Then

                ' The rdoHorei_sbt2 branch closes both the weight and the security choices. It
                ' leaves rdoHorei_sbt2 itself as it is, so the FrzUtlPbyFlg rule is not applied in
                ' this branch.
                Ucl420107M30P01V01_Value_021.rdo_Jyuryo_sbt0.Enabled = False
                Ucl420107M30P01V01_Value_021.rdo_Jyuryo_sbt1.Enabled = False
                Ucl420107M30P01V01_Value_021.lbl_Jyuryo_sbt.Enabled = False
                Ucl420107M30P01V01_Value_021.rdoKakitome_security_sbt0.Enabled = False
                Ucl420107M30P01V01_Value_021.rdoKakitome_security_sbt2.Enabled = False
                Ucl420107M30P01V01_Value_021.lblKakitome_security_sbt.Enabled = False
            Else
                ' With neither rdoHorei_sbt1 nor rdoHorei_sbt2 checked, weight radios are enabled
                ' only under security option 0, and security radios only under weight option 0.
                If CType(Ucl420107M30P01V01_Value_021.rdoKakitome_security_sbt0, System.Windows.Forms.RadioButton).Checked = True Then
                    Ucl420107M30P01V01_Value_021.rdo_Jyuryo_sbt0.Enabled = True
                    Ucl420107M30P01V01_Value_021.rdo_Jyuryo_sbt1.Enabled = True
                    Ucl420107M30P01V01_Value_021.lbl_Jyuryo_sbt.Enabled = True

                End If

                ' Neither test in this branch disables anything. A weight or security control
                ' closed by an earlier state stays closed until the other group's option 0 is
                ' checked. Example: with security option sbt2 and weight option sbt1 both checked,
                ' neither test passes and every Enabled flag stays as it was.
                If CType(Ucl420107M30P01V01_Value_021.rdo_Jyuryo_sbt0, System.Windows.Forms.RadioButton).Checked = True Then
                    Ucl420107M30P01V01_Value_021.rdoKakitome_security_sbt0.Enabled = True
                    Ucl420107M30P01V01_Value_021.rdoKakitome_security_sbt2.Enabled = True
                    Ucl420107M30P01V01_Value_021.lblKakitome_security_sbt.Enabled = True
                End If

                If SystemContext.MemberDic.FrzUtlPbyFlg = "0" Then
                    .rdoHorei_sbt2.Enabled = False
                End If

            End If

        End With

        ' Each radio handler ends by recomputing the designated-place state, so that state is
        ' current after any of them runs.
        service.ShiteibasyoCheck()

    End Sub
    ''' <summary>
    ''' Opens the two cash-on-delivery amounts only while rdoDaibiki_sbt is checked, and closes the
    ''' discount radios while rdoChaku_sbt is checked. It ignores sender and e, which lets CheckItem
    ''' call it with Nothing to resync after a template is loaded.
    ''' </summary>
    Private Sub RadioMotochakuCheckChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        With Ucl420107M30P01V01_Value_031
            If CType(Ucl420107M30P01V01_Value_021.rdoDaibiki_sbt, System.Windows.Forms.RadioButton).Checked = True Then
                ' The enable branch leaves both amount texts unchanged, so a value loaded from a
                ' template or typed earlier is kept.
                .txtDaibiki_shinadai_kingaku.Enabled = True
                .lblDaibiki_shinadai_kingaku.Enabled = True
                .txtDaibiki_shinashohizei_kingaku.Enabled = True
                .lblDaibiki_shinashohizei_kingaku.Enabled = True
            Else
                ' When cash on delivery is not chosen, both amounts are disabled and reset to "0",
                ' which satisfies the amount checks in CheckItem.
                .lblDaibiki_shinadai_kingaku.IsTemplateEnable = False
                .txtDaibiki_shinadai_kingaku.Enabled = False
                .lblDaibiki_shinadai_kingaku.Enabled = False
                .lblDaibiki_shinashohizei_kingaku.IsTemplateEnable = False
                .txtDaibiki_shinashohizei_kingaku.Enabled = False
                .lblDaibiki_shinashohizei_kingaku.Enabled = False
                .txtDaibiki_shinadai_kingaku.Text = "0"
                .txtDaibiki_shinashohizei_kingaku.Text = "0"
            End If

        End With

        '料金/運賃情報===========================================================

        If CType(Ucl420107M30P01V01_Value_021.rdoChaku_sbt, System.Windows.Forms.RadioButton).Checked = True Then
            ' Only availability changes here. Which discount radio is checked is left as it was.
            Ucl420107M30P01V01_Value_091.lblWari_kbn.IsTemplateEnable = False
            Ucl420107M30P01V01_Value_091.lblWari_kbn.Enabled = False
            Ucl420107M30P01V01_Value_091.rdoWari_kbn0.Enabled = False
            Ucl420107M30P01V01_Value_091.rdoYupack_doitsuwari_kbn.Enabled = False
            Ucl420107M30P01V01_Value_091.rdoYupack_fukusuwari_kbn.Enabled = False
        Else
            Ucl420107M30P01V01_Value_091.lblWari_kbn.Enabled = True
            Ucl420107M30P01V01_Value_091.rdoWari_kbn0.Enabled = True
            Ucl420107M30P01V01_Value_091.rdoYupack_doitsuwari_kbn.Enabled = True
            Ucl420107M30P01V01_Value_091.rdoYupack_fukusuwari_kbn.Enabled = True
        End If

        service.ShiteibasyoCheck()

    End Sub
    ''' <summary>
    ''' Only rdoKakitome_security_sbt0.Checked is tested, so every other security option takes the
    ''' Else branch. It ignores sender and e, so CheckItem can call it with Nothing after a template
    ''' is loaded.
    ''' </summary>
    Private Sub RadioSecurityCheckChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        With Ucl420107M30P01V01_Value_021
            ' Security option 0 clears and disables the insured amount, so the required-amount
            ' check cannot fire.
            If CType(.rdoKakitome_security_sbt0, System.Windows.Forms.RadioButton).Checked = True Then
                .lblSongaiyosyo_amn.Enabled = False
                .txtSongaiyosyo_amn.Enabled = False
                ' rdoHorei_sbt2 is enabled first and disabled again just below when FrzUtlPbyFlg
                ' is "0". Under security option 0 it therefore ends up enabled exactly for members
                ' whose flag is not "0".
                Ucl420107M30P01V01_Value_071.rdoHorei_sbt2.Enabled = True

                If CType(Ucl420107M30P01V01_Value_071.rdoHorei_sbt2, System.Windows.Forms.RadioButton).Checked = True OrElse _
                    CType(Ucl420107M30P01V01_Value_071.rdoHorei_sbt1, System.Windows.Forms.RadioButton).Checked = True Then
                    .rdo_Jyuryo_sbt0.Enabled = False
                    .rdo_Jyuryo_sbt1.Enabled = False
                    .lbl_Jyuryo_sbt.Enabled = False
                Else
                    .rdo_Jyuryo_sbt0.Enabled = True
                    .rdo_Jyuryo_sbt1.Enabled = True
                    .lbl_Jyuryo_sbt.Enabled = True
                End If

                If SystemContext.MemberDic.FrzUtlPbyFlg = "0" Then
                    Ucl420107M30P01V01_Value_071.rdoHorei_sbt2.Enabled = False

                    ' When rdoHorei_sbt2 is not allowed for this member, a checked rdoHorei_sbt2
                    ' is moved to rdoHorei_sbt0. That change raises the rdoHorei handlers again.
                    If CType(Ucl420107M30P01V01_Value_071.rdoHorei_sbt2, System.Windows.Forms.RadioButton).Checked = True Then
                        CType(Ucl420107M30P01V01_Value_071.rdoHorei_sbt0, System.Windows.Forms.RadioButton).Checked = True
                    End If
                End If

                .txtSongaiyosyo_amn.Text = ""
            Else
                .lblSongaiyosyo_amn.Enabled = True
                .txtSongaiyosyo_amn.Enabled = True
                ' Under any other security option, rdoHorei_sbt2 is closed whatever the member
                ' flag. A checked rdoHorei_sbt2 moves to rdoHorei_sbt0, which raises the rdoHorei
                ' handlers, and the weight choice is closed.
                Ucl420107M30P01V01_Value_071.rdoHorei_sbt2.Enabled = False
                If CType(Ucl420107M30P01V01_Value_071.rdoHorei_sbt2, System.Windows.Forms.RadioButton).Checked = True Then
                    CType(Ucl420107M30P01V01_Value_071.rdoHorei_sbt0, System.Windows.Forms.RadioButton).Checked = True
                End If
                .rdo_Jyuryo_sbt0.Enabled = False
                .rdo_Jyuryo_sbt1.Enabled = False
                .lbl_Jyuryo_sbt.Enabled = False
            End If

        End With

        service.ShiteibasyoCheck()


    End Sub
    ''' <summary>
    ''' Calls the service with no argument. CheckItem calls the same service method with True after
    ''' a template is accepted.
    ''' </summary>
    Public Sub RadioPrintNoCheckChanged(ByVal sender As Object, ByVal e As EventArgs)
        service.SetPrintNoCheck()
    End Sub
    ''' <summary>
    ''' Raised by the rdoHorei radios, the two security radios, rdoMoto_sbt, rdoChaku_sbt,
    ''' rdoDaibiki_sbt and the designated-place checkbox. CheckItem also calls it with Nothing for
    ''' new templates. The argument given to setSize depends only on which rdoHorei radio has Value
    ''' True, and the print-number list is rebuilt on every call.
    ''' </summary>
    Public Sub SetPrintNoControl(ByVal sender As Object, ByVal e As System.EventArgs)

        ' A Nothing sender skips the size logic and only refreshes the print-number list.
        Dim ctrl As Controls.IControlEx = CType(sender, Controls.IControlEx)

        If ctrl IsNot Nothing Then
            ' Controls are matched by Id, not by reference. Example: if rdoHorei_sbt1 changes and
            ' is now checked, setSize("02") is called and Panel2 is opened. If the change came
            ' from rdoHorei_sbt0 being unchecked, the same test runs on the new states.
            If ctrl.Id = Ucl420107M30P01V01_Value_071.rdoHorei_sbt0.Id _
                OrElse ctrl.Id = Ucl420107M30P01V01_Value_071.rdoHorei_sbt1.Id _
                OrElse ctrl.Id = Ucl420107M30P01V01_Value_071.rdoHorei_sbt2.Id Then
                If Ucl420107M30P01V01_Value_071.rdoHorei_sbt1.Value = True Then
                    Ucl420107M30P01V01_Value_071.setSize("02")
                    Ucl420107M30P01V01_Value_021.Panel2.Enabled = True
                    Ucl420107M30P01V01_Value_021.lblKakitome_security_sbt.Enabled = True
                ElseIf Ucl420107M30P01V01_Value_071.rdoHorei_sbt2.Value = True Then
                    Ucl420107M30P01V01_Value_071.setSize("03")
                    Ucl420107M30P01V01_Value_021.Panel2.Enabled = False
                    Ucl420107M30P01V01_Value_021.lblKakitome_security_sbt.Enabled = False
                    ' rdoHorei_sbt2 forces security option 0, which in turn runs
                    ' RadioSecurityCheckChanged.
                    Ucl420107M30P01V01_Value_021.rdoKakitome_security_sbt0.Checked = True
                Else
                    Ucl420107M30P01V01_Value_071.setSize("01")
                    Ucl420107M30P01V01_Value_021.Panel2.Enabled = True
                    Ucl420107M30P01V01_Value_021.lblKakitome_security_sbt.Enabled = True
                End If
            End If
        End If

        Dim drPrintNo As Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData = New Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData

        drPrintNo = service.GetDataForPrintNo

        ' SetPrintNoControl_Ittai fills cmbPrint_no from drPrintNo. If that moves the combo's
        ' selected index, RadioPrintNoCheckChanged also runs SetPrintNoCheck.
        service.SetPrintNoControl_Ittai(drPrintNo, Ucl420107M30P01V01_Value_021.cmbPrint_no)

    End Sub

    ''' <summary>
    ''' Opens the customer picker. Only on OK are the recipient panel filled and the picked
    ''' customer's two memo values passed to SetKiji; Cancel changes nothing. The row read
    ''' afterwards is the same variable that was handed to showSubDialog.
    ''' </summary>
    Private Sub btnTodoke_kokyaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' 顧客マスタ自動表示対応
        Dim subForm As SubCliMstForm = New SubCliMstForm("2")

        Dim _subOut As Entity.T070CliMst.ProductRow = New Entity.T070CliMst.ProductRow

        ' サブフォームを開く
        If subForm.showSubDialog(_subOut) = DialogResult.OK Then
            ' データ設定
            Ucl420107M30P01V01_Value_041.SetKokyakuData(_subOut)
            '記事設定
            Call service.SetKiji(_subOut.kiji1, _subOut.kiji2)

        End If
    End Sub
    ''' <summary>
    ''' Same flow as the recipient button, but it fills the requester panel from a customer picked
    ''' with kind "1".
    ''' </summary>
    Private Sub btnGoirai_kokyaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' 顧客マスタ自動表示対応
        Dim subForm As SubCliMstForm = New SubCliMstForm("1")

        Dim _subOut As Entity.T070CliMst.ProductRow = New Entity.T070CliMst.ProductRow

        ' サブフォームを開く
        If subForm.showSubDialog(_subOut) = DialogResult.OK Then
            ' データ設定
            Ucl420107M30P01V01_Value_051.SetKokyakuData(_subOut)
            '記事設定
            Call service.SetKiji(_subOut.kiji1, _subOut.kiji2)

        End If
    End Sub
    ''' <summary>
    ''' On OK the picked product is written into the product panel and then passed to InitShohinNm.
    ''' Cancel leaves the panel as it was.
    ''' </summary>
    Private Sub btnShohin_nm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim subForm As SubPdtMstForm = New SubPdtMstForm()

        Dim _subOut As Entity.T070PdtMst.ProductRow = New Entity.T070PdtMst.ProductRow

        ' サブフォームを開く
        If subForm.showSubDialog(_subOut) = DialogResult.OK Then
            ' データ設定
            Ucl420107M30P01V01_Value_071.SetValue(_subOut)
            Call service.InitShohinNm(_subOut)
        End If

    End Sub

    ''' <summary>
    ''' Weight option 0 opens the security and rdoHorei choices, and option 1 closes them. With
    ''' neither checked, nothing changes apart from the FrzUtlPbyFlg rule. It also runs for the
    ''' radio being unchecked, and the same current states decide there.
    ''' </summary>
    Private Sub RadioJyuryoCheckChenged()

        Dim v As ucl420107M30P01V01_Value_02 = Ucl420107M30P01V01_Value_021

        If v.rdo_Jyuryo_sbt0.Checked = True Then
            v.rdoKakitome_security_sbt0.Enabled = True
            v.rdoKakitome_security_sbt2.Enabled = True
            v.lblKakitome_security_sbt.Enabled = True
            Ucl420107M30P01V01_Value_071.rdoHorei_sbt0.Enabled = True
            Ucl420107M30P01V01_Value_071.rdoHorei_sbt1.Enabled = True
            Ucl420107M30P01V01_Value_071.rdoHorei_sbt2.Enabled = True
            Ucl420107M30P01V01_Value_071.lblHorei_sbt.Enabled = True


        ElseIf v.rdo_Jyuryo_sbt1.Checked = True Then
            v.rdoKakitome_security_sbt0.Enabled = False
            v.rdoKakitome_security_sbt2.Enabled = False
            v.lblKakitome_security_sbt.Enabled = False
            Ucl420107M30P01V01_Value_071.rdoHorei_sbt0.Enabled = False
            Ucl420107M30P01V01_Value_071.rdoHorei_sbt1.Enabled = False
            Ucl420107M30P01V01_Value_071.rdoHorei_sbt2.Enabled = False
            Ucl420107M30P01V01_Value_071.lblHorei_sbt.Enabled = False

        End If
        ' Applied after both branches, so an rdoHorei_sbt2 just enabled by weight option 0 is
        ' closed again for members whose FrzUtlPbyFlg is "0".
        If SystemContext.MemberDic.FrzUtlPbyFlg = "0" Then
            Ucl420107M30P01V01_Value_071.rdoHorei_sbt2.Enabled = False
        End If

        service.ShiteibasyoCheck()
    End Sub

    ''' <summary>
    ''' タブコントロールのタブ変更時に発生するイベント
    ''' </summary>
    ''' <param name="sender">tbTemplateコントロール</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub TabControlEx1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TabControlEx1.SelectedIndexChanged

        ' Index 1 is the repeat-entry tab. Its fonts are refreshed from the current template
        ' header each time it opens.
        If Me.TabControlEx1.SelectedIndex = 1 Then
            ' The header row is fetched from the service on every switch to this tab rather than
            ' kept from an earlier switch.
            Dim drHead As Entity.T070DTplpcPlnTrxHer.HeadRow = service.GetData()
            fnc.SetTemplateViewFont(drHead)
        End If

    End Sub
#End Region

#Region "クリアボタン押下処理"
    ''' <summary>
    ''' クリアボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Also called directly with Nothing arguments after a successful delete or save; it reads
        ' neither argument. ClearView empties the screen, and the form then returns to group 1
        ' with a fresh template list on the first tab.
        service.ClearView()
        GroupID = 1
        fnc.SetGroupStatus(GroupID)
        ' Queried again rather than reused, so a template inserted, updated or deleted just before
        ' shows its new state in the list.
        Dim dt As DataTable = Entity.T070DTplpcPlnTrxHer.GetTemplateList("1", "01")

        ' Detached while rebinding so a new DataSource cannot fire a template load.
        RemoveHandler CType(cmbTemplate, System.Windows.Forms.ComboBox).SelectedIndexChanged _
            , AddressOf cmbTemplate_SelectedIndexChanged
        cmbTemplate.DataSource = dt
        AddHandler CType(cmbTemplate, System.Windows.Forms.ComboBox).SelectedIndexChanged _
            , AddressOf cmbTemplate_SelectedIndexChanged

        '選択されていた値を削除
        TabControlEx1.SelectTab(0)
        ' The first tab is selected before AcceptHeader is cleared. Selecting cancels only moves
        ' to tab 1, so the move to tab 0 goes through and the user is not left on the locked tab.
        AcceptHeader = False

        ' The handler is attached again by now, but cmbTemplate_SelectedIndexChanged returns at
        ' once for -1, so this only clears the selection.
        cmbTemplate.SelectedIndex = -1

        ScrollToControl(Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd)
    End Sub
#End Region

#Region "削除ボタン押下処理"
    ''' <summary>
    ''' 削除ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim kid As String = "I0742010008"

        ' Cancel is the default button, so pressing Enter does not delete.
        Dim result As DialogResult = MessageBox.Show(MessageManger.GetMessage(kid, "入力テンプレートデータ"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If result = DialogResult.OK Then
            ' DeleteData reports success as a Boolean. btnDelete_Click does not itself look at
            ' which template is loaded.
            Dim deleted As Boolean = service.DeleteData()
            If deleted Then
                ' The form is reset only after a successful delete, so a failed delete keeps the
                ' loaded template on screen.
                btnClear_Click(Nothing, Nothing)
            End If
        End If
    End Sub
#End Region


    ''' <summary>
    ''' 登録ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        'グループのチェック
        If CheckGroup() = False Then
            ' The save-time group check runs CheckItem with m_IsCheckGroup set. In that mode the
            ' customer-code cases pass without a lookup, and the product-name case asks about
            ' names missing from the master. Any failure stops here, before any prompt.
            Exit Sub
        End If

        Dim IsConfirm As Boolean = False
        ' With confirmation turned off, the save goes ahead without any prompt.
        If Configuration.SystemContext.AllowConfirmMsg = True Then
            ' A ProcessMode other than 1 or 2 shows no prompt and, below, saves nothing.
            Select Case ProcessMode
                Case 1
                    IsConfirm = MessageBox.Show(MessageManger.GetMessage("I0742010009", "入力テンプレートデータ"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK
                Case 2
                    IsConfirm = MessageBox.Show(MessageManger.GetMessage("I0742010010", "入力テンプレートデータ"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK
            End Select
        Else
            IsConfirm = True
        End If

        If IsConfirm Then
            ' Stays False when ProcessMode is neither 1 nor 2, which keeps the screen as it is.
            Dim result As Boolean = False         '該当データ有無フラグ

            Select Case ProcessMode
                Case 1
                    result = service.InsertData()
                Case 2
                    result = service.UpdateData()
            End Select
            ' The form is reset only after a successful save; on failure the entered values stay
            ' for correction.
            If result Then
                btnClear_Click(Nothing, Nothing)
            End If
        End If
    End Sub
    ''' <summary>
    ''' キャンセルボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing raises FormClosed, which releases the address engine.
        Call Me.Close()
    End Sub

#Region "入力チェック"
    ''' <summary>
    ''' 個別チェック処理
    ''' </summary>
    ''' <param name="argControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function CheckItem(ByVal argControl As Controls.IControlEx) As Boolean

        '引数設定
        Dim Checked As Boolean

        ' Each Case matches the Id of one control. Return False fails the check that asked for it.
        ' Every path that leaves the Select without returning reaches the final Return True.
        Select Case argControl.Id
            Case cmbTemplate.Id

                ' Once the body is open in group 2, the name is locked, so checking the combo
                ' again passes without reloading.
                If GroupID <> 1 Then
                    Return True
                End If

                ' Reached only from the new-template button (ProcessMode1 = 1) or from picking a
                ' list entry (ProcessMode1 = 2). Both callers reset ProcessMode1 to 0 afterwards,
                ' so ordinary focus-leave checks of the combo pass here without loading anything.
                If ProcessMode1 = 0 Then
                    Return True
                End If

                ' A blank name stops the accept before ProcessMode, GroupID or the screen change,
                ' so the form stays in group 1.
                If cmbTemplate.Text.Trim() = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019030", "テンプレート名称"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                    Return False
                End If

                ' Example: typing a new name and pressing the new-template button gives
                ' ProcessMode1 = 1 and so ProcessMode = 1. Picking an existing entry from the list
                ' gives 2.
                If ProcessMode1 = 1 Then
                    ProcessMode = 1
                Else
                    ProcessMode = 2
                End If

                If ProcessMode = 1 Then
                    ' Items holds DataRowView objects because the DataSource is a DataTable.
                    For Each row As DataRowView In cmbTemplate.Items
                        ' The typed name is compared with column 0 of every list row using exact,
                        ' case-sensitive Equals on the untrimmed Text, so a name that differs only
                        ' by surrounding spaces or letter case is not treated as a duplicate.
                        If DBHelper.GetString(row(0)).Equals(cmbTemplate.Text) Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019007"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                            Return False
                        End If
                    Next
                End If

                ' With no list entry selected, SelectedValue is Nothing. No record is then looked
                ' up, and ProcessMode keeps the value set above.
                If cmbTemplate.SelectedValue IsNot Nothing Then
                    ' The key is the current member ID, the PC ID and the selected value. A result
                    ' that is not Nothing means a stored template exists.
                    Checked = Entity.T070DTplpcPlnTrxHer.FindByPrimaryKey(Configuration.SystemContext.ComMemberID, _
                                                                      Configuration.SystemContext.ComPcID, _
                                                                       DBHelper.GetString(cmbTemplate.SelectedValue)) _
                                                                      IsNot Nothing

                    ' A stored record for the selected value always means update, even when the
                    ' new-template button started this check.
                    If Checked Then
                        ProcessMode = 2
                    End If
                    If ProcessMode = 2 Then
                        ' Stored data is loaded only in update mode, and before SetDefaultSetting
                        ' runs below.
                        service.SetPageData()
                    End If
                End If

                ' Runs in both modes. In insert mode, SetDefaultData then fills default values and
                ' SetDefaultSetting runs again with True.
                service.SetDefaultSetting()
                If ProcessMode = 1 Then
                    service.SetDefaultData()
                    service.SetDefaultSetting(True)
                End If
                ' Group 2 unlocks the body fields; btnClear_Click puts the form back to group 1.
                GroupID = 2
                fnc.SetGroupStatus(GroupID)

                If ProcessMode = 2 Then
                    ' A template that CheckDefaultTemplate reports as the default cannot be
                    ' deleted.
                    If service.CheckDefaultTemplate("01", DBHelper.GetString(cmbTemplate.SelectedValue)) Then
                        ' btnDelete.Enabled is changed here only when CheckDefaultTemplate returns
                        ' True for the selected value.
                        btnDelete.Enabled = False
                    End If
                End If

                ' Values loaded above may leave a radio button in the state it already had, and
                ' then no CheckedChanged event fires. These calls recompute the dependent enabled
                ' states directly. With a Nothing sender, SetPrintNoControl only refreshes the
                ' print-number list.
                RadioMotochakuCheckChanged(Nothing, Nothing)
                ' In update mode the print-number list is not rebuilt at this point.
                If ProcessMode = 1 Then
                    SetPrintNoControl(Nothing, Nothing)
                End If

                RadioSecurityCheckChanged(Nothing, Nothing)
                service.SetMailEnable()
                Ucl420107M30P01V01_Value_041.CheckKyokudome()
                Call service.SetPrintNoCheck(True)
                CType(Ucl420107M30P01V01_Value_081.LabelEx2, Label).Text = String.Empty
                ' Focus moves to the shipping date field, the same field that btnClear_Click
                ' scrolls to.
                Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.SetFocus()

                ' Until this is True, TabControlEx1_Selecting refuses the second tab, so
                ' repeat-entry settings cannot be edited before a template is chosen or created.
                AcceptHeader = True

            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Id

                With Ucl420107M30P01V01_Value_031
                    ' And evaluates both comparisons. That has no side effect here, because both
                    ' sides are plain Text reads.
                    If .txtDaibiki_shinadai_kingaku.Text = String.Empty And .txtDaibiki_shinashohizei_kingaku.Text = String.Empty Then
                        Return True
                    Else
                        Dim daibiki_shinadai_kingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                        Dim daibiki_shinashohizei_kingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)

                        If daibiki_shinadai_kingaku = 0 And daibiki_shinashohizei_kingaku = 0 Then
                            Return True
                        Else
                            ' Only when the product amount field is checked does a zero amount
                            ' pass on its own. Example: amount 0 and tax 500 passes here but fails
                            ' when the tax field is checked, because 500 > 0. Amount 1000 and tax
                            ' 1200 fails in both cases.
                            If daibiki_shinadai_kingaku = 0 Then
                                Return True
                            End If
                            If daibiki_shinashohizei_kingaku > daibiki_shinadai_kingaku Then
                                MessageBox.Show(MessageManger.GetMessage("E0742019024"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                                Return False
                            End If
                        End If
                    End If

                End With

            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Id

                With Ucl420107M30P01V01_Value_031
                    If .txtDaibiki_shinadai_kingaku.Text = String.Empty And .txtDaibiki_shinashohizei_kingaku.Text = String.Empty Then
                        Return True
                    Else
                        Dim daibiki_shinadai_kingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                        Dim daibiki_shinashohizei_kingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)

                        If daibiki_shinadai_kingaku = 0 And daibiki_shinashohizei_kingaku = 0 Then
                            Return True
                        Else
                            ' Tax may equal the amount but must not exceed it. Non-numeric text is
                            ' read through DBHelper.GetInt.
                            If daibiki_shinashohizei_kingaku > daibiki_shinadai_kingaku Then
                                MessageBox.Show(MessageManger.GetMessage("E0742019024"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                                Return False
                            End If
                        End If
                    End If

                End With

                '商品情報項目チェック対応
            Case Ucl420107M30P01V01_Value_071.txtShohin_nm.Id

                With Ucl420107M30P01V01_Value_071
                    If CType(.txtShohin_nm, Windows.Forms.TextBox).Text.Trim() = String.Empty Then
                        ' A blank product name calls the panel's ClearView and passes, so emptying
                        ' the name also empties the panel.
                        .ClearView()
                        Return True
                    End If

                    ' m_IsCheckGroup is False for a single field leaving focus and True during the
                    ' group check before saving. Only the group path asks the user to accept a
                    ' name that is not in the product master.
                    If Not m_IsCheckGroup Then
                        'データ存在時、商品値を返します
                        Dim dt As DataTable = Entity.T070PdtMst.GetShohinDataFromName(CType(.txtShohin_nm, Windows.Forms.TextBox).Text)

                        ' With no match in the master, the panel values are cleared and the typed
                        ' text is written back to shohin_nm. The name is kept as free text and the
                        ' check passes.
                        If dt.Rows.Count <= 0 Then
                            .ClearValue()
                            .shohin_nm = CType(.txtShohin_nm, Windows.Forms.TextBox).Text

                        End If

                        If dt.Rows.Count > 0 Then
                            Dim row As Entity.T070PdtMst.ProductRow = Nothing

                            'データレコード数が1件の場合
                            If dt.Rows.Count = 1 Then

                                'データを取得
                                row = Entity.T070PdtMst.GetPostRow(dt.Rows(0))
                                ' A single matching name whose code has no record here only copies
                                ' the name and skips SetValue, the amount check and InitShohinNm.
                                Dim _Controltrx As DataRow = Entity.T070PdtMst.FindByPrimaryKeyNotSetShohin(row.shohin_cd, Nothing)
                                If _Controltrx Is Nothing Then
                                    Ucl420107M30P01V01_Value_071.shohin_nm = row.shohin_nm
                                    Return True
                                Else
                                    ' SetValue runs before the limit check. A product rejected by
                                    ' the limit therefore leaves its values in the panel while the
                                    ' check fails, and InitShohinNm runs only when the limit is
                                    ' met.
                                    .SetValue(row)
                                    Dim GengakuKingaku As Decimal = DBHelper.GetDecimal(row.shohin_tanka) * DBHelper.GetDecimal(row.shohin_suryo)
                                    ' The product is worked out in Decimal, so it cannot overflow
                                    ' before the comparison. 2147483647 is Int32.MaxValue.
                                    ' Example: 50,000 × 50,000 = 2,500,000,000, which is rejected.
                                    If DBHelper.GetDecimal(GengakuKingaku) > 2147483647 Then
                                        MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Return False

                                    End If
                                    service.InitShohinNm(row)
                                End If

                            Else

                                'データレコード数が2件以上の場合

                                If .shohin_cd <> String.Empty Then
                                    ' With several matches and a product code already set, the
                                    ' check passes without a dialog, so a product chosen earlier
                                    ' is not asked for again.
                                    Return True
                                End If

                                Dim subForm As SubPdtMstForm = New SubPdtMstForm()

                                ' row starts as Nothing and is filled by the picker. Cancel skips
                                ' SetValue, and the check falls through to the final Return True.
                                If subForm.showSubDialog(row, CType(.txtShohin_nm, Windows.Forms.TextBox).Text) = DialogResult.OK Then
                                    .SetValue(row)
                                    Dim GengakuKingaku As Decimal = DBHelper.GetDecimal(row.shohin_tanka) * DBHelper.GetDecimal(row.shohin_suryo)
                                    If DBHelper.GetDecimal(GengakuKingaku) > 2147483647 Then
                                        MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Return False

                                    End If
                                    service.InitShohinNm(row)
                                End If

                            End If
                        End If
                    Else
                        'データ存在時、商品値を返します
                        Dim dt As DataTable = Entity.T070PdtMst.GetShohinDataFromName(CType(.txtShohin_nm, Windows.Forms.TextBox).Text)

                        ' The group branch does the same name lookup with three differences. A
                        ' missing name needs the user's consent. A single match is applied with
                        ' SetValue and the limit check only, without FindByPrimaryKeyNotSetShohin.
                        ' No path in this branch calls InitShohinNm.
                        If dt.Rows.Count <= 0 Then
                            .ClearValue()
                            .shohin_nm = CType(.txtShohin_nm, Windows.Forms.TextBox).Text

                            ' OK accepts the typed name as free text with the product values
                            ' cleared. Cancel blocks the group check.
                            If MessageBox.Show(Utility.MessageManger.GetMessage("I0742010207"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                                Return True
                            Else
                                Return False
                            End If
                        End If

                        If dt.Rows.Count > 0 Then
                            Dim row As Entity.T070PdtMst.ProductRow = Nothing

                            'データレコード数が1件の場合
                            If dt.Rows.Count = 1 Then

                                'データを取得
                                row = Entity.T070PdtMst.GetPostRow(dt.Rows(0))
                                '商品マスタ読み込みのコントロール反映処理

                                .SetValue(row)

                                Dim GengakuKingaku As Decimal = DBHelper.GetDecimal(row.shohin_tanka) * DBHelper.GetDecimal(row.shohin_suryo)
                                If DBHelper.GetDecimal(GengakuKingaku) > 2147483647 Then
                                    MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                End If

                            Else

                                'データレコード数が2件以上の場合

                                If .shohin_cd <> String.Empty Then
                                    Return True
                                End If

                                Dim subForm As SubPdtMstForm = New SubPdtMstForm()

                                If subForm.showSubDialog(row, DirectCast(.txtShohin_nm, Windows.Forms.TextBox).Text) = DialogResult.OK Then
                                    '商品マスタ読み込みのコントロール反映処理
                                    .SetValue(row)
                                    Dim GengakuKingaku As Decimal = DBHelper.GetDecimal(row.shohin_tanka) * DBHelper.GetDecimal(row.shohin_suryo)
                                    If DBHelper.GetDecimal(GengakuKingaku) > 2147483647 Then
                                        MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Return False

                                    End If
                                End If
                            End If
                        End If
                    End If
                End With

            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_key_cd.Id
                With Ucl420107M30P01V01_Value_041
                    ' 顧客マスタ自動表示対応
                    '送り先情報顧客コードNULLスルー
                    If .txtTodoke_kokyaku_key_cd.Text.Trim() = String.Empty Then
                        Return True
                    End If
                    ' The save-time group check skips the lookup, so no registration dialog opens
                    ' while saving.
                    If m_IsCheckGroup = True Then
                        Return True
                    End If
                    Dim dt As DataTable = Entity.T070CliMst.GetKokyakuData(CType(.txtTodoke_kokyaku_key_cd, System.Windows.Forms.TextBox).Text.Trim(), "2")

                    ' The control row is read on every lookup but used only when the code is not a
                    ' known customer. Its field flags decide whether the phone fallback and
                    ' registration are allowed.
                    Dim dr As DataRow = Entity.T070SysControl.FindByPrimaryKey()
                    If dt.Rows.Count <= 0 Then


                        ' Without a control row, neither fallback is possible and an unknown code
                        ' is rejected.
                        If dr Is Nothing Then
                            MessageBox.Show(Utility.MessageManger.GetMessage("E0742019212", "お届け先の顧客コードは顧客マスタメンテナンス"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                            Return False
                        Else

                            Dim SaveFlg As Boolean = False

                            'テレコード処理フラグを退避(テレコード処理実施済みの場合、"It"を格納する
                            Dim DrCom As DataRow = Entity.T070MemberDic.GetCurrentComMemberInfo()
                            Dim strFlg As String = DBHelper.GetString(DrCom.Item("tel_dic_use_kbn"))

                            ' When there is no customer match, the code is tried as a phone
                            ' number. This happens only when the control row flag is "1" and the
                            ' member's tel_dic_use_kbn is also "1". Example: "(03)1234-5678" is
                            ' sent as "0312345678".
                            If DBHelper.GetString(dr("field5")) = "1" And strFlg = "1" Then

                                Dim IN_REC_TYPE_AXS As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim OUT_REC_TYPE_AXS As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

                                '2014/12/05 ダッシュをトリムする修正
                                IN_REC_TYPE_AXS.Telno = CType(.txtTodoke_kokyaku_key_cd, System.Windows.Forms.TextBox).Text.Trim().Replace("(", "").Replace(")", "").Replace("-", "")

                                IN_REC_TYPE_AXS.Tel_Eda = ""


                                ' Only a return value of 0 counts as success. On any other value
                                ' SaveFlg stays False, and the registration path below is tried.
                                If TelCodeUtility.TELCDCALL(IN_REC_TYPE_AXS, OUT_REC_TYPE_AXS) = 0 Then


                                    CType(.txtTodoke_kokyaku_zip, Windows.Forms.MaskedTextBox).Text = OUT_REC_TYPE_AXS.Post_No
                                    CType(.txtTodoke_kokyaku1_nm, Windows.Forms.TextBox).Text = OUT_REC_TYPE_AXS.Name_Kj
                                    CType(.txtTodoke_kokyaku_adr1, Windows.Forms.TextBox).Text = OUT_REC_TYPE_AXS.Adrs1_Kj
                                    CType(.txtTodoke_kokyaku_adr2, Windows.Forms.TextBox).Text = OUT_REC_TYPE_AXS.Adrs2_Kj

                                    ' A successful phone lookup fills the fields and then falls
                                    ' through to return True without a customer master row.
                                    SaveFlg = True
                                End If
                            End If


                            'voiceテレコード連携（挙動により補正）
                            If SaveFlg = False Then
                                '住所
                                If DBHelper.GetString(dr("field13")) = "1" Then
                                Else
                                    ' Registration is offered only when field13 of the control row
                                    ' is "1". Any other value rejects the unknown code here.
                                    MessageBox.Show(MessageManger.GetMessage("E0742019212", "お届け先の顧客コードは顧客マスタメンテナンス"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                                    Return False
                                End If

                                ' Cancel on this prompt fails the check and leaves the typed code
                                ' in place.
                                Dim result As DialogResult = MessageBox.Show(MessageManger.GetMessage("I0742010009", "お届け先"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

                                If result = Windows.Forms.DialogResult.Cancel Then
                                    Return False
                                End If

                                ' The registration form is pre-filled from the recipient panel as
                                ' it stands, so the user starts from what is already typed.
                                Dim subForm1 As Frm420107M11P01V01 = New Frm420107M11P01V01(1)
                                subForm1.Kokyaku_otodoke_sbt = True
                                subForm1.Kokyaku_key_cd = CType(.txtTodoke_kokyaku_key_cd, System.Windows.Forms.TextBox).Text
                                subForm1.Kokyaku1_nm = CType(.txtTodoke_kokyaku1_nm, System.Windows.Forms.TextBox).Text
                                subForm1.Kokyaku2_nm = CType(.txtTodoke_kokyaku2_nm, System.Windows.Forms.TextBox).Text
                                subForm1.Keisho_kbn = DBHelper.GetString(CType(.cmbTodoke_keisho_kbn, System.Windows.Forms.ComboBox).SelectedValue)
                                subForm1.Kokyaku_zip = CType(.txtTodoke_kokyaku_zip, System.Windows.Forms.MaskedTextBox).Text
                                subForm1.Kokyaku_adr1 = CType(.txtTodoke_kokyaku_adr1, System.Windows.Forms.TextBox).Text
                                subForm1.Kokyaku_adr2 = CType(.txtTodoke_kokyaku_adr2, System.Windows.Forms.TextBox).Text
                                subForm1.Kokyaku_adr3 = CType(.txtTodoke_kokyaku_adr3, System.Windows.Forms.TextBox).Text
                                subForm1.Kokyaku_tel = CType(.txtTodoke_kokyaku_tel, System.Windows.Forms.TextBox).Text
                                subForm1.Mail1_adr = CType(.txtTodoke_mail1_adr, System.Windows.Forms.TextBox).Text
                                subForm1.Kokyaku_sbt_Enabled = False

                                ' The address engine is shut down before the registration dialog
                                ' opens and started again after it closes, whatever the dialog
                                ' returned. A failed restart throws instead of returning False.
                                SearchJisBridge.ShrJIS_FinZip()
                                SearchJisBridge.ShrJIS_FinJis()
                                SearchJisBridge.ShrJIS_EndZip()

                                Dim dt1 As DataTable = New DataTable()
                                ' dt1 is handed to the dialog, and only its first row is read
                                ' below.
                                Dim subDR As DialogResult = subForm1.showSubDialog(dt1)

                                If SearchJisBridge.ShrJIS_InitZip() = -1 Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If

                                If SearchJisBridge.ShrJIS_InitJis() = -1 Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If

                                'キャンセル時の処理
                                If subDR = DialogResult.Cancel Then
                                    ' Cancelling registration still passes the check and leaves
                                    ' the typed code in place.
                                    Return True
                                End If

                                If dt1.Rows.Count > 0 Then

                                    ' Example: if the dialog returns a row with a non-empty
                                    ' Kokyaku_key_cd, that code replaces the typed one and the
                                    ' master is queried again, and the shared block after the If
                                    ' fills the panel from that query. If the code is empty, the
                                    ' panel is filled from the dialog row itself.
                                    CType(.txtTodoke_kokyaku_key_cd, System.Windows.Forms.TextBox).Text = DBHelper.GetString(dt1.Rows(0)("Kokyaku_key_cd"))

                                    '登録ボタンコントロール処理
                                    If CType(.txtTodoke_kokyaku_key_cd, System.Windows.Forms.TextBox).Text = String.Empty Then
                                        Dim row As Entity.T070CliMst.ProductRow = Nothing
                                        row = Entity.T070CliMst.ConvertDrToStructure(dt1.Rows(0))
                                        .SetKokyakuData(row)
                                    Else
                                        ' The second query uses kind "2" and the trimmed code, the
                                        ' same arguments as the first lookup.
                                        dt = Entity.T070CliMst.GetKokyakuData(CType(.txtTodoke_kokyaku_key_cd, System.Windows.Forms.TextBox).Text.Trim(), "2")
                                    End If
                                Else
                                    ' The dialog closed without Cancel but returned no row, so the
                                    ' check fails.
                                    Return False
                                End If
                            End If
                        End If

                    End If
                    ' dt is either the first lookup or the re-query after registration. Only the
                    ' first row is used.
                    If dt.Rows.Count > 0 Then
                        Dim row As Entity.T070CliMst.ProductRow = Nothing
                        row = Entity.T070CliMst.ConvertDrToStructure(dt.Rows(0))
                        .SetKokyakuData(row)
                    End If

                End With

            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_tel.Id
                With Ucl420107M30P01V01_Value_041

                    '添付資料に記載されているテレコード処理項目のフラグ
                    'フラグが立っている時のみ処理を実行し、そうでない時はそのまま抜ける(Return True)
                    Dim dr As DataRow = Entity.T070SysControl.FindByPrimaryKey()
                    If dr Is Nothing Then
                        ' Exit Select here reaches the final Return True, so without a control row
                        ' the phone field passes untouched.
                        Exit Select
                    End If

                    'テレコード処理フラグを退避(テレコード処理実施済みの場合、"It"を格納する
                    Dim DrCom As DataRow = Entity.T070MemberDic.GetCurrentComMemberInfo()
                    Dim strFlg As String = DBHelper.GetString(DrCom.Item("tel_dic_use_kbn"))

                    '送り先情報・電話番号
                    If DBHelper.GetString(dr("field6")) = "1" And strFlg = "1" Then
                    Else
                        ' The phone lookup runs only when field6 of the control row and the
                        ' member's tel_dic_use_kbn are both "1".
                        Exit Select
                    End If

                    '値が設定されている時は付加情報を取得
                    If CType(.txtTodoke_kokyaku_tel, System.Windows.Forms.TextBox).Text.Trim() = String.Empty Then
                        Exit Select
                    End If

                    ' Skipped during the save-time group check, so saving does not overwrite the
                    ' address from a phone lookup.
                    If m_IsCheckGroup Then
                        Exit Select
                    End If

                    'TELCDCALL
                    'TELNO,TEL_EDAに入力。

                    Dim IN_REC_TYPE_AXS As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                    Dim OUT_REC_TYPE_AXS As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

                    '2014/12/05 ダッシュをトリムする修正
                    IN_REC_TYPE_AXS.Telno = CType(.txtTodoke_kokyaku_tel, System.Windows.Forms.TextBox).Text.Trim().Replace("(", "").Replace(")", "").Replace("-", "")

                    IN_REC_TYPE_AXS.Tel_Eda = ""


                    ' On success, the postcode, name and both address lines are overwritten from
                    ' the lookup, whatever was typed. A failed lookup changes nothing and still
                    ' passes.
                    If TelCodeUtility.TELCDCALL(IN_REC_TYPE_AXS, OUT_REC_TYPE_AXS) = 0 Then
                        CType(.txtTodoke_kokyaku_zip, Windows.Forms.MaskedTextBox).Text = OUT_REC_TYPE_AXS.Post_No

                        CType(.txtTodoke_kokyaku1_nm, Windows.Forms.TextBox).Text = OUT_REC_TYPE_AXS.Name_Kj
                        CType(.txtTodoke_kokyaku_adr1, Windows.Forms.TextBox).Text = OUT_REC_TYPE_AXS.Adrs1_Kj
                        CType(.txtTodoke_kokyaku_adr2, Windows.Forms.TextBox).Text = OUT_REC_TYPE_AXS.Adrs2_Kj
                    End If

                End With
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_zip.Id

                'グループのチェック
                If m_IsCheckGroup Then
                    Return True
                End If

                With Ucl420107M30P01V01_Value_041

                    ' Mask characters "-" and "_" are removed before testing. Example: "12_-____"
                    ' becomes "12", which has length 2 and fails the three-digit minimum below. An
                    ' empty recipient postcode is always an error.
                    If CType(.txtTodoke_kokyaku_zip, Windows.Forms.MaskedTextBox).Text.Trim().Replace("-", "").Replace("_", "") = String.Empty Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", "郵便番号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                        Return False
                    End If

                    If .txtTodoke_kokyaku_zip.Enabled = True And CType(.txtTodoke_kokyaku_zip, Windows.Forms.MaskedTextBox).Text.Trim().Replace("-", "").Replace("_", "").Length < 3 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019041", "郵便番号", "3"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                        Return False
                    End If

                    ' Only a full seven-digit code is checked against the postal code list. Three
                    ' to six digits go straight to ConvertZipToJis.
                    If m_IsCheckGroup = True OrElse .txtTodoke_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "").Length = 7 Then
                        ' The control's Value, with mask characters removed, is what the postal
                        ' code list is queried with.
                        Dim dt As DataTable = Entity.T021PostalCodeList.SelectDataFromPostalCode(.txtTodoke_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))

                        If (dt.Rows.Count = 0 And CType(.txtTodoke_kokyaku_zip, Windows.Forms.MaskedTextBox).Text.Trim().Replace("-", "").Replace("_", "") <> String.Empty) Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "郵便番号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                            Return False
                        End If
                    End If

                    Dim ZipValue As String = .txtTodoke_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "")


                    Dim data As Entity.T021PostalCodeList.PostalRow = New Entity.T021PostalCodeList.PostalRow

                    If ZipValue = String.Empty Then
                        Return True
                    End If

                    ' ConvertZipToJis receives the same stripped value. Its PslNum decides whether
                    ' the box is rewritten, and its name fields decide which filling branch runs.
                    data = Utility.JISUtility.ConvertZipToJis(.txtTodoke_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))

                    ' The box is overwritten with the normalised code only when the conversion
                    ' returned one.
                    If data.PslNum <> String.Empty Then
                        CType(.txtTodoke_kokyaku_zip, System.Windows.Forms.MaskedTextBox).Text = data.PslNum
                    End If

                    ' Nothing is filled while the first address line is disabled.
                    If .txtTodoke_kokyaku_adr1.Enabled Then
                        ' Address fields are filled only when all three are blank, so typed
                        ' addresses are never overwritten. When LrgLotCliNme or
                        ' LrgLotCliSglBytKanNme is set, both name boxes must also be blank, and
                        ' name 1 is filled as well.
                        If (data.LrgLotCliNme + data.LrgLotCliSglBytKanNme).Equals(String.Empty) Then

                            If (CType(.txtTodoke_kokyaku_adr1, System.Windows.Forms.TextBox).Text.Trim() + CType(.txtTodoke_kokyaku_adr2, System.Windows.Forms.TextBox).Text.Trim() + CType(.txtTodoke_kokyaku_adr3, System.Windows.Forms.TextBox).Text.Trim()).Equals(String.Empty) Then
                                ' adr1 receives AllPfcNme followed directly by
                                ' D20CtyDivWadTwnVlgNme; adr2 gets LclAdrNme and adr3 gets
                                ' D62AzaChoumeNme.
                                CType(.txtTodoke_kokyaku_adr1, System.Windows.Forms.TextBox).Text = data.AllPfcNme & data.D20CtyDivWadTwnVlgNme
                                CType(.txtTodoke_kokyaku_adr2, System.Windows.Forms.TextBox).Text = data.LclAdrNme
                                CType(.txtTodoke_kokyaku_adr3, System.Windows.Forms.TextBox).Text = data.D62AzaChoumeNme
                            End If

                        Else
                            If (CType(.txtTodoke_kokyaku_adr1, System.Windows.Forms.TextBox).Text.Trim() + CType(.txtTodoke_kokyaku_adr2, System.Windows.Forms.TextBox).Text.Trim() + CType(.txtTodoke_kokyaku_adr3, System.Windows.Forms.TextBox).Text.Trim()).Equals(String.Empty) And _
                               (CType(.txtTodoke_kokyaku1_nm, System.Windows.Forms.TextBox).Text.Trim() + CType(.txtTodoke_kokyaku2_nm, System.Windows.Forms.TextBox).Text.Trim()).Equals(String.Empty) Then
                                CType(.txtTodoke_kokyaku_adr1, System.Windows.Forms.TextBox).Text = data.AllPfcNme & data.D20CtyDivWadTwnVlgNme
                                CType(.txtTodoke_kokyaku_adr2, System.Windows.Forms.TextBox).Text = data.LclAdrNme
                                CType(.txtTodoke_kokyaku_adr3, System.Windows.Forms.TextBox).Text = data.D62AzaChoumeNme
                                ' In this branch, name 1 gets LrgLotCliNme. LrgLotCliSglBytKanNme
                                ' only helps choose the branch.
                                CType(.txtTodoke_kokyaku1_nm, System.Windows.Forms.TextBox).Text = data.LrgLotCliNme
                            End If
                        End If

                    End If
                End With

            Case Ucl420107M30P01V01_Value_041.txtTodoke_kyokudome_zip.Id

                With Ucl420107M30P01V01_Value_041
                    ' A blank post-office postcode clears the stored office data and passes.
                    If CType(.txtTodoke_kyokudome_zip, System.Windows.Forms.TextBox).Text.Trim() = String.Empty Then

                        .ClearkyokudomeData()
                        Return True

                    End If

                    If .todoke_kyokudome_zip = "" Then
                        Dim dr1 As Entity.T021Office.OfficeRow = Utility.JISUtility.GetYubingyoJis(CType(.txtTodoke_kyokudome_zip, System.Windows.Forms.TextBox).Text)

                        ' An empty OBsNme means no office was found. The stored office data is
                        ' cleared before the error, so no stale office remains.
                        If Priralor.Connection.DBHelper.GetString(dr1.OBsNme).Trim() = String.Empty Then
                            .ClearkyokudomeData()
                            MessageBox.Show(Utility.MessageManger.GetMessage("E0742019004", "郵便局"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                            Return False
                        End If
                        ' A found office is stored on the panel through SetkyokudomeData.
                        .SetkyokudomeData(dr1)
                    End If
                End With


            ' Same flow as the recipient code, with customer kind "1", the requester panel
            ' controls, and the requester's own prompts and registration flags.
            Case Ucl420107M30P01V01_Value_051.txtGoirai_kokyaku_key_cd.Id
                With Ucl420107M30P01V01_Value_051

                    ' 顧客マスタ自動表示対応
                    If DirectCast(.txtGoirai_kokyaku_key_cd, Windows.Forms.TextBox).Text.Trim() = String.Empty Then
                        Return True
                    End If

                    If m_IsCheckGroup = True Then
                        Return True
                    End If
                    Dim dt As DataTable = Entity.T070CliMst.GetKokyakuData(CType(.txtGoirai_kokyaku_key_cd, System.Windows.Forms.TextBox).Text.Trim(), "1")

                    Dim dr As DataRow = Entity.T070SysControl.FindByPrimaryKey()
                    If dt.Rows.Count <= 0 Then
                        If dr Is Nothing Then
                            MessageBox.Show(Utility.MessageManger.GetMessage("E0742019212", "ご依頼主の顧客コードは顧客マスタメンテナンス"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                            Return False
                        Else
                            Dim SaveFlg As Boolean = False

                            'テレコード処理フラグを退避(テレコード処理実施済みの場合、"It"を格納する
                            Dim DrCom As DataRow = Entity.T070MemberDic.GetCurrentComMemberInfo()
                            Dim strFlg As String = DBHelper.GetString(DrCom.Item("tel_dic_use_kbn"))

                            ' Same phone-number fallback as the recipient code, but using the
                            ' requester flags field2 and field12 and customer kind "1".
                            If DBHelper.GetString(dr("field2")) = "1" And strFlg = "1" Then

                                Dim IN_REC_TYPE_AXS As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim OUT_REC_TYPE_AXS As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

                                '2014/12/05 ダッシュをトリムする修正
                                IN_REC_TYPE_AXS.Telno = CType(.txtGoirai_kokyaku_key_cd, System.Windows.Forms.TextBox).Text.Trim().Replace("(", "").Replace(")", "").Replace("-", "")

                                IN_REC_TYPE_AXS.Tel_Eda = ""

                                If TelCodeUtility.TELCDCALL(IN_REC_TYPE_AXS, OUT_REC_TYPE_AXS) = 0 Then


                                    CType(.txtGoirai_kokyaku_zip, Windows.Forms.MaskedTextBox).Text = OUT_REC_TYPE_AXS.Post_No
                                    CType(.txtGoirai_kokyaku1_nm, Windows.Forms.TextBox).Text = OUT_REC_TYPE_AXS.Name_Kj
                                    CType(.txtGoirai_kokyaku_adr1, Windows.Forms.TextBox).Text = OUT_REC_TYPE_AXS.Adrs1_Kj
                                    CType(.txtGoirai_kokyaku_adr2, Windows.Forms.TextBox).Text = OUT_REC_TYPE_AXS.Adrs2_Kj

                                    SaveFlg = True
                                End If
                            End If

                            'voiceテレコード連携（挙動により補正）
                            If SaveFlg = False Then

                                If DBHelper.GetString(dr("field12")) = "1" Then
                                Else
                                    ' field12 plays the part that field13 plays for the recipient:
                                    ' only "1" lets an unknown requester code go on to
                                    ' registration.
                                    MessageBox.Show(Utility.MessageManger.GetMessage("E0742019212", "ご依頼主の顧客コードは顧客マスタメンテナンス"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                                    Return False
                                End If

                                Dim result As DialogResult = MessageBox.Show(Utility.MessageManger.GetMessage("I0742010009", "ご依頼主"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

                                If result = Windows.Forms.DialogResult.Cancel Then
                                    Return False
                                End If

                                ' Kokyaku_goirai_sbt is set instead of Kokyaku_otodoke_sbt. The
                                ' rest of the pre-fill mirrors the recipient case.
                                Dim subForm1 As Frm420107M11P01V01 = New Frm420107M11P01V01(1)
                                subForm1.Kokyaku_goirai_sbt = True
                                subForm1.Kokyaku_key_cd = CType(.txtGoirai_kokyaku_key_cd, System.Windows.Forms.TextBox).Text
                                subForm1.Kokyaku1_nm = CType(.txtGoirai_kokyaku1_nm, System.Windows.Forms.TextBox).Text
                                subForm1.Kokyaku2_nm = CType(.txtGoirai_kokyaku2_nm, System.Windows.Forms.TextBox).Text
                                subForm1.Keisho_kbn = DBHelper.GetString(CType(.cmbGoirai_keisho_kbn, System.Windows.Forms.ComboBox).SelectedValue)
                                subForm1.Kokyaku_zip = CType(.txtGoirai_kokyaku_zip, System.Windows.Forms.MaskedTextBox).Text
                                subForm1.Kokyaku_adr1 = CType(.txtGoirai_kokyaku_adr1, System.Windows.Forms.TextBox).Text
                                subForm1.Kokyaku_adr2 = CType(.txtGoirai_kokyaku_adr2, System.Windows.Forms.TextBox).Text
                                subForm1.Kokyaku_adr3 = CType(.txtGoirai_kokyaku_adr3, System.Windows.Forms.TextBox).Text
                                subForm1.Kokyaku_tel = CType(.txtGoirai_kokyaku_tel, System.Windows.Forms.TextBox).Text
                                subForm1.Mail1_adr = CType(.txtGoirai_mail1_adr, System.Windows.Forms.TextBox).Text
                                subForm1.Kokyaku_sbt_Enabled = False

                                ' The address engine is shut down and restarted around this dialog
                                ' in the same order as in the recipient case.
                                SearchJisBridge.ShrJIS_FinZip()

                                SearchJisBridge.ShrJIS_FinJis()

                                SearchJisBridge.ShrJIS_EndZip()

                                Dim dt1 As DataTable = New DataTable()
                                Dim subDR As DialogResult = subForm1.showSubDialog(dt1)

                                If SearchJisBridge.ShrJIS_InitZip() = -1 Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If

                                If SearchJisBridge.ShrJIS_InitJis() = -1 Then
                                    Throw New ApplicationException("住所検索エンジン起動エラー")
                                End If

                                'キャンセル時の処理
                                If subDR = DialogResult.Cancel Then
                                    Return True
                                End If

                                If dt1.Rows.Count > 0 Then

                                    CType(.txtGoirai_kokyaku_key_cd, System.Windows.Forms.TextBox).Text = DBHelper.GetString(dt1.Rows(0)("Kokyaku_key_cd"))
                                    '登録ボタンコントロール処理
                                    If CType(.txtGoirai_kokyaku_key_cd, System.Windows.Forms.TextBox).Text = String.Empty Then
                                        Dim row As Entity.T070CliMst.ProductRow = Nothing
                                        row = Entity.T070CliMst.ConvertDrToStructure(dt1.Rows(0))
                                        .SetKokyakuData(row)
                                    Else
                                        dt = Entity.T070CliMst.GetKokyakuData(CType(.txtGoirai_kokyaku_key_cd, System.Windows.Forms.TextBox).Text.Trim(), "1")
                                    End If
                                Else
                                    Return False
                                End If

                            End If
                        End If
                    End If
                    If dt.Rows.Count > 0 Then
                        Dim row As Entity.T070CliMst.ProductRow = Nothing
                        row = Entity.T070CliMst.ConvertDrToStructure(dt.Rows(0))
                        .SetKokyakuData(row)
                    End If

                End With

            ' Example: an empty requester postcode skips the length test, is not seven digits, and
            ' leaves ZipValue empty, so it passes. The recipient postcode, by contrast, is
            ' required.
            Case Ucl420107M30P01V01_Value_051.txtGoirai_kokyaku_zip.Id


                If m_IsCheckGroup Then
                    Return True
                End If

                With Ucl420107M30P01V01_Value_051

                    '読込失敗のエラーメッセージ表示対応
                    If .txtGoirai_kokyaku_zip.Enabled = True And CType(.txtGoirai_kokyaku_zip, Windows.Forms.MaskedTextBox).Text.Trim().Replace("-", "").Replace("_", "").Length < 3 And CType(.txtGoirai_kokyaku_zip, Windows.Forms.MaskedTextBox).Text.Trim().Replace("-", "").Replace("_", "") <> "" Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019041", "郵便番号", "3"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                        Return False
                    End If


                    If m_IsCheckGroup = True OrElse .txtGoirai_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "").Length = 7 Then

                        Dim dt As DataTable = Entity.T021PostalCodeList.SelectDataFromPostalCode(.txtGoirai_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))

                        If dt.Rows.Count = 0 And Not CType(.txtGoirai_kokyaku_zip, Windows.Forms.MaskedTextBox).Text.Trim().Replace("-", "").Replace("_", "") = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "郵便番号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                            Return False
                        End If

                    End If

                    Dim ZipValue As String = .txtGoirai_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "")


                    Dim data As Entity.T021PostalCodeList.PostalRow = New Entity.T021PostalCodeList.PostalRow

                    If ZipValue = String.Empty Then
                        Return True
                    End If

                    ' Normalising the code and filling the address below mirror the recipient
                    ' postcode case.
                    data = Utility.JISUtility.ConvertZipToJis(.txtGoirai_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))
                    If data.PslNum <> String.Empty Then
                        CType(.txtGoirai_kokyaku_zip, System.Windows.Forms.MaskedTextBox).Text = data.PslNum
                    End If


                    If .txtGoirai_kokyaku_adr1.Enabled Then

                        If (data.LrgLotCliNme + data.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                            If (CType(.txtGoirai_kokyaku_adr1, System.Windows.Forms.TextBox).Text.Trim() + CType(.txtGoirai_kokyaku_adr2, System.Windows.Forms.TextBox).Text.Trim() + CType(.txtGoirai_kokyaku_adr3, System.Windows.Forms.TextBox).Text.Trim()).Equals(String.Empty) Then
                                CType(.txtGoirai_kokyaku_adr1, System.Windows.Forms.TextBox).Text = data.AllPfcNme & data.D20CtyDivWadTwnVlgNme
                                CType(.txtGoirai_kokyaku_adr2, System.Windows.Forms.TextBox).Text = data.LclAdrNme
                                CType(.txtGoirai_kokyaku_adr3, System.Windows.Forms.TextBox).Text = data.D62AzaChoumeNme
                            End If

                        Else
                            If (CType(.txtGoirai_kokyaku_adr1, System.Windows.Forms.TextBox).Text.Trim() + CType(.txtGoirai_kokyaku_adr2, System.Windows.Forms.TextBox).Text.Trim() + CType(.txtGoirai_kokyaku_adr3, System.Windows.Forms.TextBox).Text.Trim()).Equals(String.Empty) And _
                               (CType(.txtGoirai_kokyaku1_nm, System.Windows.Forms.TextBox).Text.Trim() + CType(.txtGoirai_kokyaku2_nm, System.Windows.Forms.TextBox).Text.Trim()).Equals(String.Empty) Then
                                CType(.txtGoirai_kokyaku_adr1, System.Windows.Forms.TextBox).Text = data.AllPfcNme & data.D20CtyDivWadTwnVlgNme
                                CType(.txtGoirai_kokyaku_adr2, System.Windows.Forms.TextBox).Text = data.LclAdrNme
                                CType(.txtGoirai_kokyaku_adr3, System.Windows.Forms.TextBox).Text = data.D62AzaChoumeNme
                                CType(.txtGoirai_kokyaku1_nm, System.Windows.Forms.TextBox).Text = data.LrgLotCliNme
                            End If
                        End If

                    End If

                End With


            Case Ucl420107M30P01V01_Value_051.txtGoirai_kokyaku_tel.Id

                'TELCDCALL
                'TELNO,TEL_EDAに入力。
                With Ucl420107M30P01V01_Value_051

                    '添付資料に記載されているテレコード処理項目のフラグ
                    'フラグが立っている時のみ処理を実行し、そうでない時はそのまま抜ける(Return True)
                    Dim dr As DataRow = Entity.T070SysControl.FindByPrimaryKey()
                    If dr Is Nothing Then
                        Exit Select
                    End If
                    'テレコード処理フラグを退避(テレコード処理実施済みの場合、"It"を格納する
                    Dim DrCom As DataRow = Entity.T070MemberDic.GetCurrentComMemberInfo()
                    Dim strFlg As String = DBHelper.GetString(DrCom.Item("tel_dic_use_kbn"))
                    'ご依頼主情報・電話番号
                    If DBHelper.GetString(dr("field3")) = "1" And strFlg = "1" Then

                    Else
                        ' The requester phone lookup is gated by field3 together with the member's
                        ' tel_dic_use_kbn.
                        Exit Select
                    End If

                    '値が設定されている時は付加情報を取得
                    If CType(.txtGoirai_kokyaku_tel, System.Windows.Forms.TextBox).Text.Trim() = String.Empty Then
                        Exit Select
                    End If
                    If m_IsCheckGroup Then
                        Exit Select
                    End If


                    Dim IN_REC_TYPE_AXS As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                    Dim OUT_REC_TYPE_AXS As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

                    '2014/12/05 ダッシュをトリムする修正
                    IN_REC_TYPE_AXS.Telno = CType(.txtGoirai_kokyaku_tel, System.Windows.Forms.TextBox).Text.Trim().Replace("(", "").Replace(")", "").Replace("-", "")

                    IN_REC_TYPE_AXS.Tel_Eda = ""


                    ' A successful lookup overwrites the requester postcode, name and first two
                    ' address lines. A failed one passes unchanged.
                    If TelCodeUtility.TELCDCALL(IN_REC_TYPE_AXS, OUT_REC_TYPE_AXS) = 0 Then

                        CType(.txtGoirai_kokyaku_zip, Windows.Forms.MaskedTextBox).Text = OUT_REC_TYPE_AXS.Post_No
                        CType(.txtGoirai_kokyaku1_nm, Windows.Forms.TextBox).Text = OUT_REC_TYPE_AXS.Name_Kj
                        CType(.txtGoirai_kokyaku_adr1, Windows.Forms.TextBox).Text = OUT_REC_TYPE_AXS.Adrs1_Kj
                        CType(.txtGoirai_kokyaku_adr2, Windows.Forms.TextBox).Text = OUT_REC_TYPE_AXS.Adrs2_Kj


                    End If
                End With

            ' Both date fields share this case, so the delivery-date comparison below runs
            ' whichever of the two is checked. The range test on the shipping date runs only when
            ' that field is the one checked and is not blank.
            Case Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.Id, _
                 Ucl420107M30P01V01_Value_081.txtHaitatsushitei_ymd.Id
                If argControl.Id = Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.Id() _
                     And Not Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.Text.Trim() = "" Then

                    '無料保管期間超過チェック

                    'システム制御マスター参照
                    Dim dr As DataRow = Entity.T070SigStgMst.FindByPrimaryKey("59", "1")

                    ' Without the settings row, the range test is skipped entirely.
                    If Not dr Is Nothing Then
                        ' CONSTANT01 is the largest allowed distance in days between the shipping
                        ' date and today, counted in either direction because of Math.Abs.
                        ' Example: with 30, a date 31 whole days ahead or behind is rejected.
                        Dim Value As Integer = DBHelper.GetInt(dr("CONSTANT01"))
                        '
                        Dim haiso As Date
                        If Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.Text.Trim() <> String.Empty Then
                            With Ucl420107M30P01V01_Value_011
                                If .txtHaisoyoteidd_ymd.Text.Contains("/") Then
                                    haiso = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                                Else
                                    Dim ymd As Integer = DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value)
                                    ' An input without "/" is read as an eight-digit number and
                                    ' split 4/2/2 into year, month and day before parsing.
                                    haiso = DBHelper.GetDateTime(ymd.ToString("####/##/##"))
                                End If
                            End With
                        End If
                        ' Both sides are whole dates, so TimeSpan.Days is the distance in days.
                        Dim dtm As TimeSpan = haiso.Date - Date.Today
                        If Math.Abs(dtm.Days) > Value Then
                            ' The message shows the limit in both of its placeholders.
                            MessageBox.Show(MessageManger.GetMessage("E0742019046", Value.ToString(), Value.ToString()), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                            Return False
                        End If

                    End If

                End If

                ' Runs when either date field is checked. An empty delivery date ends the check
                ' here.
                If Ucl420107M30P01V01_Value_081.txtHaitatsushitei_ymd.Text.Trim() = "" Then
                    Return True
                End If

                ' Both dates are parsed the same way: text containing "/" is read directly, and
                ' otherwise the eight-digit value is formatted first.
                Dim HaisoyoteiDay As Date
                With Ucl420107M30P01V01_Value_011
                    If .txtHaisoyoteidd_ymd.Text.Contains("/") Then
                        HaisoyoteiDay = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                    Else
                        Dim ymd As Integer = DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value)
                        HaisoyoteiDay = DBHelper.GetDateTime(ymd.ToString("####/##/##"))
                    End If
                End With

                Dim HaitatsuShiteiDay As Date
                With Ucl420107M30P01V01_Value_081
                    If .txtHaitatsushitei_ymd.Text.Contains("/") Then
                        HaitatsuShiteiDay = DBHelper.GetDateTime(.txtHaitatsushitei_ymd.Value)
                    Else
                        Dim ymd As Integer = DBHelper.GetInt(.txtHaitatsushitei_ymd.Value)
                        HaitatsuShiteiDay = DBHelper.GetDateTime(ymd.ToString("####/##/##"))
                    End If
                End With

                ' CompareTo returns a negative value when the delivery date is the earlier one.
                ' Example: shipping on the 10th with delivery on the 9th is rejected, while
                ' delivery on the 10th passes.
                Dim value1 As Integer = HaitatsuShiteiDay.CompareTo(HaisoyoteiDay)

                ' The delivery date may equal the shipping date but must not be earlier.
                If value1 < 0 Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019205", "配達希望日", "発送予定日"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                    ' Focus goes to the delivery date field even when the shipping date was the
                    ' field being checked.
                    Ucl420107M30P01V01_Value_081.txtHaitatsushitei_ymd.Focus()
                    Return False
                End If

            ' Listed with an empty body, so both memo fields pass with no check.
            Case Ucl420107M30P01V01_Value_061.txtKiji1_nm.Id, _
                 Ucl420107M30P01V01_Value_061.txtKiji2_nm.Id
            Case Ucl420107M30P01V01_Value_021.txtSongaiyosyo_amn.Id
                With Ucl420107M30P01V01_Value_021
                    ' An amount is required only when rdoKakitome_security_sbt2 is selected.
                    If (.rdoKakitome_security_sbt2.Checked = True And .txtSongaiyosyo_amn.Text.Trim() = "") Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", "損害要償額"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                        Return False
                    End If
                    '損害ようしょう額上限チェック'
                    Dim dr As DataRow = Entity.T070SigStgMst.FindByPrimaryKey("56", "1")
                    Dim SpYousyo As Decimal = 0

                    ' With no settings row the cap stays 0, so any positive amount is rejected.
                    ' Example: with a cap of 500000, an entry of 600000 fails.
                    If Not dr Is Nothing Then
                        SpYousyo = DBHelper.GetDecimal(dr("CONSTANT01"))
                    End If
                    ' The entered text is converted with DBHelper.GetDecimal before the
                    ' comparison, and an amount equal to the cap passes.
                    If DBHelper.GetDecimal(.txtSongaiyosyo_amn.Text) > SpYousyo Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019218"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                        Return False
                    End If
                End With
        End Select

        ' Controls not listed above, and every Exit Select, pass.
        Return True

    End Function
    Private Sub TabControlEx1_Selecting(sender As Object, e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControlEx1.Selecting

        ' Blocks the repeat-entry tab until a template is accepted.
        If AcceptHeader = False Then
            ' AcceptHeader becomes True in CheckItem when a template is accepted, and False again
            ' in btnClear_Click.
            If e.TabPageIndex = 1 Then
                e.Cancel = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Releases the address engine in the same order used around the registration dialogs.
    ''' </summary>
    Private Sub Frm420107M30P01V01_1_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '住所検索モジュール解放
        SearchJisBridge.ShrJIS_FinZip()
        SearchJisBridge.ShrJIS_FinJis()
        SearchJisBridge.ShrJIS_EndZip()
    End Sub
#End Region

    Private Sub cmbTemplate_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbTemplate.KeyDown

        ' Left and Right are explicitly marked unhandled so they keep their default behaviour in
        ' the name box.
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Attached in InitializeForm, and detached in btnClear_Click while the list is bound again.
    ''' </summary>
    Private Sub cmbTemplate_SelectedIndexChanged(sender As Object, e As EventArgs)

        If cmbTemplate.SelectedIndex = -1 Then
            Exit Sub
        End If

        ' Set before CheckItem so the template case treats this as a selection rather than a plain
        ' field check, and cleared right after so later checks of the combo do nothing.
        ProcessMode1 = 2
        If CheckItem(cmbTemplate) = False Then
            ' On failure, focus returns to the combo so the name can be corrected. ProcessMode1 is
            ' reset in either case.
            cmbTemplate.SetFocus()
        End If
        ProcessMode1 = 0
    End Sub

    Private Sub btnNewTemplate_Click(sender As Object, e As EventArgs) Handles btnNewTemplate.Click

        ' Marks the call as a new-template request, so CheckItem starts in insert mode and runs
        ' the duplicate-name check.
        ProcessMode1 = 1
        ' The text currently in the combo is the proposed new name. A blank or duplicate name
        ' fails, and focus goes back to the combo.
        If CheckItem(cmbTemplate) = False Then
            cmbTemplate.SetFocus()
        End If
        ProcessMode1 = 0

    End Sub

    Public Sub txtYmdChanged(sender As Object, e As EventArgs)

        ' Only the shipping date is handled here; any other sender leaves the Select untouched.
        Select Case CType(sender, Controls.IControlEx).Id
            Case Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.Id
                With Ucl420107M30P01V01_Value_011
                    If .IsTextChange Then
                        ' The flag is cleared first so each flagged change is checked once. The
                        ' result is ignored, so an invalid date only shows the message.
                        .IsTextChange = False
                        ' sender is an Object passed to a parameter of type IControlEx. This uses
                        ' an implicit narrowing conversion, which Visual Basic allows only with
                        ' Option Strict Off.
                        CheckItem(sender)
                    End If
                End With
        End Select


    End Sub
    ''' <summary>
    ''' Called from the checkbox's CheckedChanged before SetPrintNoControl, which is subscribed to
    ''' the same event after it.
    ''' </summary>
    Public Sub chkShiteibasyo_FlgChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        service.ShiteibasyoCheck()
    End Sub

End Class
