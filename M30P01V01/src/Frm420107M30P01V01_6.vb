' Drives an editing screen for stored input templates. The user either picks an existing template
' from cmbTemplate or types a new name and presses btnNewTemplate. The form then loads defaults or
' saved values into its grouped user controls, checks each field as it is left, and saves, updates
' or deletes through the service object. GroupID tracks the two screen stages: choosing a
' template, then editing it. ProcessMode decides between insert and update on submit. ProcessMode1
' is set by the two template handlers only for the length of their CheckItem call. Radio and combo
' handlers keep dependent controls consistent, and the address lookup engines are started in
' Initialize and shut down when the form closes.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

''' <summary>
''' Inherits BaseTempForm, which supplies the overridden Initialize, InitializeForm and CheckItem
''' hooks, the m_Controls collection, the m_IsCheckGroup flag and CheckGroup, all used below.
''' </summary>
Public Class Frm420107M30P01V01_6
    Inherits BaseTempForm

    ''' <summary>
    ''' Identifier of this screen; it is not read anywhere in this class.
    ''' </summary>
    Public Const FORM_ID As String = "420107M30P01V01"
    ''' <summary>
    ''' Title text; Initialize copies it into Me.Text.
    ''' </summary>
    Public Const FORM_NM As String = "出荷先発行用発送予定データテンプレート（郵便用）"

    ''' <summary>
    ''' Service object built with a reference to this form. Data loading, defaults, print number
    ''' handling and the insert, update and delete calls all go through it.
    ''' </summary>
    Private service As Svc420107M30P01V01_6 = Nothing
    ''' <summary>
    ''' Helper built with this form. Here it applies group status for the current GroupID and fonts
    ''' for the second tab.
    ''' </summary>
    Private fnc As Fnc420107M30P01V01_6 = Nothing
    ''' <summary>
    ''' Save mode read by btnSubmit_Click: 1 calls InsertData and 2 calls UpdateData. The
    ''' constructor sets it to 1, and the template branch of CheckItem sets it again each time a
    ''' template is opened.
    ''' </summary>
    Private ProcessMode As Integer = 0
    ''' <summary>
    ''' Screen stage passed to fnc.SetGroupStatus: 1 while a template is being chosen, 2 once one
    ''' has been opened for editing. The template branch of CheckItem does its work only while this
    ''' is 1.
    ''' </summary>
    Private GroupID As Integer = 0
    ''' <summary>
    ''' Handshake flag for the template branch of CheckItem: 1 from btnNewTemplate_Click, 2 from the
    ''' combo's selection change, and 0 at all other times. At 0 that branch returns True at once,
    ''' so other calls to CheckItem never reload a template.
    ''' </summary>
    Private ProcessMode1 As Integer = 0

    ''' <summary>
    ''' Builds the service and helper only after SystemContext.Initialize succeeds. If it returns
    ''' False, the constructor leaves before ProcessMode is set and before either object exists.
    ''' </summary>
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        '引数取得
        Dim strTEST As String = "0"
        'コマンドライン引数をすべて取得する
        Dim cmds As String() = System.Environment.GetCommandLineArgs()

        ' The first command line element is the program path, so cmds(1) is the first real
        ' argument. strTEST keeps "0" when no argument is given.
        If cmds.Length > 1 Then
            strTEST = cmds(1)
        End If

        ' Everything below needs the system context, which is why this check comes before the
        ' service and helper are created.
        If Not SystemContext.Initialize() Then
            Exit Sub
        End If

        ' A fresh form starts in insert mode until a template is opened.
        ProcessMode = 1

        ' Both objects receive this form so they can read and write its controls directly.
        service = New Svc420107M30P01V01_6(Me)
        fnc = New Fnc420107M30P01V01_6(Me)

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

    '''--------------------------------------------------------------------------
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <remarks>初期化処理を行う</remarks>
    '''--------------------------------------------------------------------------
    Protected Overrides Sub Initialize()
        ' Base initialization comes first. The lines below add to m_Controls and set up controls
        ' that the base may already have prepared.
        MyBase.Initialize()
        '出荷元会員
        Me.Ucl420107M30P01V01_Value_041.OwnerService = service

        ' The window caption comes from FORM_NM rather than from the designer.
        Me.Text = FORM_NM

        'フォームのコントロールをディクショナリに追加する
        m_Controls.Add(cmbTemplate)

        'グループ毎のコントロールをディクショナリに追加する
        m_Controls.AddRange(Ucl420107M30P01V01_Value_101.m_Controls)
        ' Each group user control exposes its own m_Controls list. Appending them all to the
        ' form's list puts every child field under the form's per-control handling, including the
        ' CheckItem cases below.
        m_Controls.AddRange(Ucl420107M30P01V01_Value_11_011.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_01_021.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_02_031.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_031.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_141.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_041.m_Controls)
        m_Controls.AddRange(ucl420107M30P01V01_Value_05_031.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_061.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_151.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_07_031.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_08_021.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_09_011.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_161.m_Controls)

        'テンプレートコンボのコントロール設定
        cmbTemplate.ValueMember = "VALUE_MEMBER"
        ' The template list DataTable has to provide VALUE_MEMBER and DISPLAY_MEMBER columns.
        ' SelectedValue then carries the template key used by FindByPrimaryKey and
        ' CheckDefaultTemplate in CheckItem.
        cmbTemplate.DisplayMember = "DISPLAY_MEMBER"

        'テンプレートコンボの設定
        Dim dtTemplate As DataTable = T070DTplpcPlnTrxHer.GetTemplateList("1", "06")
        ' btnClear_Click requests the list with the same two arguments, so the combo always shows
        ' the same kind of template after a reset.
        cmbTemplate.DataSource = dtTemplate
        ' No template is selected at start. The selection handler is attached later in
        ' InitializeForm, so this assignment does not open any template.
        cmbTemplate.SelectedIndex = -1
        ' The tracking number label and box start disabled on this screen.
        Me.Ucl420107M30P01V01_Value_01_021.lblTsuiseki_no.Enabled = False
        Me.Ucl420107M30P01V01_Value_01_021.txtTsuiseki_no.Enabled = False

        ' Toggle states are fixed before InitializeForm runs: one Keep control starts as cancel
        ' and every other group's Keep control starts checked.
        ucl420107M30P01V01_Keep_05_031.SetButtonToggleState(ToggleState.ButtonCancel)

        '「グループ毎チェックボックスの初期化」
        Ucl420107M30P01V01_Keep_01_021.SetButtonToggleState(ToggleState.CheckboxChecked)
        Ucl420107M30P01V01_Keep_02_031.SetButtonToggleState(ToggleState.CheckboxChecked)
        Ucl420107M30P01V01_Keep_031.SetButtonToggleState(ToggleState.CheckboxChecked)
        Ucl420107M30P01V01_Keep_041.SetButtonToggleState(ToggleState.CheckboxChecked)
        Ucl420107M30P01V01_Keep_061.SetButtonToggleState(ToggleState.CheckboxChecked)
        Ucl420107M30P01V01_Keep_07_031.SetButtonToggleState(ToggleState.CheckboxChecked)
        Ucl420107M30P01V01_Keep_08_021.SetButtonToggleState(ToggleState.CheckboxChecked)
        Ucl420107M30P01V01_Keep_09_011.SetButtonToggleState(ToggleState.CheckboxChecked)

        Ucl420107M30P01V01_Keep_101.SetButtonToggleState(ToggleState.CheckboxChecked)
        Ucl420107M30P01V01_Keep_11_011.SetButtonToggleState(ToggleState.CheckboxChecked)
        Ucl420107M30P01V01_Keep_141.SetButtonToggleState(ToggleState.CheckboxChecked)
        Ucl420107M30P01V01_Keep_151.SetButtonToggleState(ToggleState.CheckboxChecked)
        Ucl420107M30P01V01_Keep_161.SetButtonToggleState(ToggleState.CheckboxChecked)

        'SJISデータ格納先ディレクトリ取得
        If SearchJisBridge.ShrJIS_InitZip() = -1 Then
            ' ディレクトリ取得に失敗した場合には、エラーダイアログを表示して終了する 
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If

        'SJISデータ格納先ディレクトリ取得
        If SearchJisBridge.ShrJIS_InitJis() = -1 Then
            ' ディレクトリ取得に失敗した場合には、エラーダイアログを表示して終了する 
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If
    End Sub

    '''--------------------------------------------------------------------------
    ''' <summary>
    ''' 画面の初期化
    ''' </summary>
    '''--------------------------------------------------------------------------
    Protected Overrides Sub InitializeForm()
        ' The order below matters. Values are cleared, the template handler is attached, head data
        ' and group status are set, defaults are applied, and only then are the dependent control
        ' handlers wired. The default settings therefore do not trigger those handlers.
        MyBase.InitializeForm()

        '画面の初項目をクリアする
        Call ClearControlsValue()

        'テンプレートコンボのイベント設定
        AddHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged

        '初期値の設定
        service.SetHeadData()

        'グループ内項目状態変更
        GroupID = 1
        ' Stage 1 is template selection. SetGroupStatus receives it here, and btnClear_Click sends
        ' the same value after a reset.
        fnc.SetGroupStatus(GroupID)

        '全てのコントロールに対してデフォルト値を設定する
        service.SetDefaultSetting()

        '料金入力状況区分関連
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt1.CheckedChanged, AddressOf Me.SetPrintNoControl
        ' Every postal type radio, both Daibiki radios, all Kakitome security radios and the
        ' CmbAddService selection refresh the print number choices. CheckedChanged fires on the
        ' radio that loses its check as well as the one that gains it, so a single click calls
        ' SetPrintNoControl twice.
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt2.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt3.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt5.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt6.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt7.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt8.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoDaibiki_sbt0.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoDaibiki_sbt1.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt0.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt1.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt2.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt3.CheckedChanged, AddressOf Me.SetPrintNoControl

        '速達サービス
        AddHandler Ucl420107M30P01V01_Value_08_021.CmbAddService.SelectedIndexChanged, AddressOf Me.SetPrintNoControl

        'セット商品コード
        AddHandler Ucl420107M30P01V01_Value_151.btnSetshohin_cd.Click, AddressOf Me.btnSetshohin_cd_Click
        'お届け先グループコード
        AddHandler Ucl420107M30P01V01_Value_141.btnTodoke_group_cd.Click, AddressOf Me.btnTodoke_group_cd_Click
        'お届け先顧客マスタ選択
        AddHandler Ucl420107M30P01V01_Value_041.btnTodoke_kokyaku.Click, AddressOf Me.btnTodoke_kokyaku_Click
        'ご依頼主顧客マスタ選択
        AddHandler ucl420107M30P01V01_Value_05_031.btnGoirai_kokyaku.Click, AddressOf Me.btnGoirai_kokyaku_Click

        '署名・捺印の選択を制御する
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt0.CheckedChanged, AddressOf Me.SettxtSongaiyosyo_amn_Enabled
        ' The four security radios also drive the damage amount field. Handlers on the same event
        ' run in the order they were added, so SetPrintNoControl runs before
        ' SettxtSongaiyosyo_amn_Enabled.
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt1.CheckedChanged, AddressOf Me.SettxtSongaiyosyo_amn_Enabled
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt2.CheckedChanged, AddressOf Me.SettxtSongaiyosyo_amn_Enabled
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt3.CheckedChanged, AddressOf Me.SettxtSongaiyosyo_amn_Enabled

        'メール配信の関連
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt1.CheckedChanged, AddressOf Me.RadioYubinChanged
        ' The postal type radios also run RadioYubinChanged after SetPrintNoControl.
        ' RadioYubinChanged sets other radios' Checked state, which in turn fires the handlers
        ' wired on those radios.
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt2.CheckedChanged, AddressOf Me.RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt3.CheckedChanged, AddressOf Me.RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt5.CheckedChanged, AddressOf Me.RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt6.CheckedChanged, AddressOf Me.RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt7.CheckedChanged, AddressOf Me.RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt8.CheckedChanged, AddressOf Me.RadioYubinChanged

        '代引状況のチェックボックスの関連
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoDaibiki_sbt0.CheckedChanged, AddressOf Me.RadioMotochakuCheckChanged
        ' Both Daibiki radios drive RadioMotochakuCheckChanged. RadioYubinChanged forces
        ' rdoDaibiki_sbt0 on for several postal types, so it reaches this handler too.
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoDaibiki_sbt1.CheckedChanged, AddressOf Me.RadioMotochakuCheckChanged

    End Sub

    ''' <summary>
    ''' Keeps the security options and the Daibiki amount fields in line with the Daibiki choice. It
    ''' reads only the current Checked state, so calling it twice per click or with Nothing
    ''' arguments from CheckItem gives the same result.
    ''' </summary>
    Private Sub RadioMotochakuCheckChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Ucl420107M30P01V01_Value_02_031.rdoDaibiki_sbt1.Checked = True Then

            ' With rdoDaibiki_sbt1 chosen, security option 3 is not available.
            Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt3.Enabled = False

            ' If option 3 was already selected, the choice moves to option 0 so that no disabled
            ' radio stays checked. Setting it fires the handlers wired on
            ' rdoKakitome_security_sbt0.
            If Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt3.Checked = True Then

                Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt0.Checked = True

            End If

            ' The price and tax amount fields can be edited only when rdoDaibiki_sbt1 is checked.
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Enabled = True
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinadai_kingaku.Enabled = True
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Enabled = True
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinashohizei_kingaku.Enabled = True

        Else

            ' In the other Daibiki state, option 3 is available again and both amount fields are
            ' locked. The lines that follow also set IsTemplateEnable to False on both labels.
            Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt3.Enabled = True

            Ucl420107M30P01V01_Value_031.lblDaibiki_shinadai_kingaku.IsTemplateEnable = False
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Enabled = False
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinadai_kingaku.Enabled = False
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinashohizei_kingaku.IsTemplateEnable = False
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Enabled = False
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinashohizei_kingaku.Enabled = False

            ' Both amounts go back to "0" rather than empty text. The amount checks in CheckItem
            ' accept a zero pair, so a locked pair never fails validation.
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Text = "0"
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Text = "0"

        End If
    End Sub

    ''' <summary>
    ''' Event handler that rebuilds the print number combo from current screen state. It reads the
    ''' data through service.GetDataForPrintNo and hands that data and cmbPrint_no back to the
    ''' service. CheckItem also calls it with Nothing arguments for new templates.
    ''' </summary>
    Public Sub SetPrintNoControl(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim PrintData As New T070DpcPlnTrxHer.T070DpcPlnTrxData

        ' The new instance created above is replaced by whatever the service returns.
        PrintData = service.GetDataForPrintNo()

        service.SetPrintNoControl(PrintData, Ucl420107M30P01V01_Value_02_031.cmbPrint_no)
    End Sub

    'セット商品マスタコード選択ボタン押下処理
    Private Sub btnSetshohin_cd_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' サブ画面を表示する。
        Dim subForm As New SubNameSelForm(SubNameSelForm.DIALOG_TYPE.SET_SHOHIN)

        ' セット商品コード
        With Ucl420107M30P01V01_Value_151
            ' 押下されたボタンによって処理を分ける。
            If subForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' 選択されたコードを設定する
                .txtSetshohin_cd.Text = subForm.RecodeData.Code
                ' A code chosen in the dialog makes the product section switch view mode and lose
                ' its values, which matches typing a known code into txtSetshohin_cd, apart from
                ' the clear.
                .lblSetshohin_nm.Text = subForm.RecodeData.Name
                ' SetView(False) on the product section pairs with a filled set product code.
                ' CheckItem calls SetView(True) when the code is emptied or not found.
                Ucl420107M30P01V01_Value_07_031.SetView(False)
                Ucl420107M30P01V01_Value_07_031.ClearView()
            End If

            ' Runs after both OK and cancel, so the set product control refreshes its own view
            ' either way.
            .SetView()
        End With
        ' Forms shown with ShowDialog are not disposed when closed, so the dialog is released here
        ' explicitly.
        subForm.Dispose()
    End Sub

    'お届け先グループコード選択ボタン押下処理
    Private Sub btnTodoke_group_cd_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' サブ画面を表示する。
        Dim subForm As New SubNameSelForm(SubNameSelForm.DIALOG_TYPE.TODOKE_GROUP)

        ' お届け先グループコード
        With Ucl420107M30P01V01_Value_141
            ' 押下されたボタンによって処理を分ける。
            If subForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' 選択されたコードを設定する
                .txtTodoke_group_cd.Text = subForm.RecodeData.Code
                ' The group name comes from the dialog record instead of a master lookup.
                .lblTodoke_group_nm.Text = subForm.RecodeData.Name

                ' Choosing a delivery group calls SetControls(False) on the delivery customer
                ' section. The txtTodoke_group_cd case in CheckItem makes the same call for a
                ' known code and calls SetControls(True) for an empty one.
                Ucl420107M30P01V01_Value_041.SetControls(False)
            End If

        End With
        ' The dialog is released here whether or not a group was chosen.
        subForm.Dispose()
    End Sub

    'お届け先顧客マスタ選択ボタン押下処理
    Private Sub btnTodoke_kokyaku_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' サブ画面を表示する。
        Dim subForm As New SubCliMstForm("2")

        ' The selected value of cmbSaki_com_member_id is a comma-joined string. For example
        ' "A,B,C" hands A, B and C to the dialog as member id, PC id and login user id. When
        ' nothing is selected, GetString gives an empty string and the dialog gets no ids.
        Dim moto_com_member_id As String = DBHelper.GetString(Ucl420107M30P01V01_Value_11_011.cmbSaki_com_member_id.SelectedValue)
        If Not moto_com_member_id.Equals(String.Empty) Then
            ' The three indexes used below require the value to contain at least two commas.
            Dim id As String() = moto_com_member_id.Split(","c)
            subForm.saki_com_member_id = id(0)
            subForm.saki_com_pc_id = id(1)
            subForm.saki_login_user_id = id(2)
        End If

        ' The empty record is passed to showSubDialog, which is expected to fill it when the user
        ' confirms.
        Dim data As T070CliMst.ProductRow = New T070CliMst.ProductRow

        ' Argument "2" here and "1" in the requester handler match the type codes that CheckItem
        ' passes to T070CliMst.GetKokyakuData for the same two sections.
        If subForm.showSubDialog(data) = Windows.Forms.DialogResult.OK Then
            ' 選択されたコードを設定する
            Ucl420107M30P01V01_Value_041.SetKokyakuData(data)
            ' Besides filling the customer fields, the two kiji values of the chosen customer go
            ' to the service.
            service.SetKiji(data.kiji1, data.kiji2)
        End If
    End Sub

    'ご依頼主顧客マスタ選択ボタン押下処理
    Private Sub btnGoirai_kokyaku_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' サブ画面を表示する。
        Dim subForm As New SubCliMstForm("1")
        ' Requester counterpart of btnTodoke_kokyaku_Click. It reads the same comma-joined value
        ' and needs the same three parts.
        Dim moto_com_member_id As String = DBHelper.GetString(Ucl420107M30P01V01_Value_11_011.cmbSaki_com_member_id.SelectedValue)
        If Not moto_com_member_id.Equals(String.Empty) Then
            Dim id As String() = moto_com_member_id.Split(","c)
            subForm.saki_com_member_id = id(0)
            subForm.saki_com_pc_id = id(1)
            subForm.saki_login_user_id = id(2)
        End If

        Dim data As T070CliMst.ProductRow = New T070CliMst.ProductRow
        ' On OK the requester section is filled and the record's kiji values are passed on, as for
        ' the delivery customer.
        If subForm.showSubDialog(data) = Windows.Forms.DialogResult.OK Then
            ' 選択されたコードを設定する
            ucl420107M30P01V01_Value_05_031.SetKokyakuData(data)
            service.SetKiji(data.kiji1, data.kiji2)

        End If

    End Sub

    ''' <summary>
    ''' The damage amount field is open only while security option 2 is checked. CheckItem's
    ''' txtSongaiyosyo_amn case makes the field required in that state.
    ''' </summary>
    Private Sub SettxtSongaiyosyo_amn_Enabled(ByVal sender As Object, ByVal e As System.EventArgs)
        'UCコントロールへの参照作成
        With Ucl420107M30P01V01_Value_02_031

            ' Checked is read, not sender, so the result depends only on which radio is on now.
            If .rdoKakitome_security_sbt2.Checked = True Then
                .txtSongaiyosyo_amn.Enabled = True
                .lblSongaiyosyo_amn.Enabled = True
            Else
                .txtSongaiyosyo_amn.Enabled = False
                .lblSongaiyosyo_amn.Enabled = False
                ' Leaving option 2 wipes the amount, so a locked field never keeps a stale value.
                .txtSongaiyosyo_amn.Text = ""
            End If

        End With
    End Sub

    ''' <summary>
    ''' Sets which security, delivery designation, Daibiki, weight and delivery date controls are
    ''' usable for the chosen postal type. Three cases are handled: 5 or 6, then 7 or 8, and every
    ''' other type. Most Checked changes made here fire the handlers wired on those radios.
    ''' </summary>
    Private Sub RadioYubinChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        With Ucl420107M30P01V01_Value_02_031

            ' Or evaluates both sides. The result is True when either type 5 or type 6 is
            ' selected.
            If .rdoYubin_sbt5.Checked Or .rdoYubin_sbt6.Checked Then

                .lblKakitome_security_sbt.Enabled = False
                .lblKakitome_security_sbt.IsTemplateEnable = False
                ' For types 5 and 6, security is locked to option 0. Setting it fires
                ' SetPrintNoControl and SettxtSongaiyosyo_amn_Enabled, which disables and clears
                ' the damage amount.
                .rdoKakitome_security_sbt0.Checked = True
                .rdoKakitome_security_sbt0.Enabled = False
                .rdoKakitome_security_sbt1.Enabled = False
                .rdoKakitome_security_sbt2.Enabled = False
                .rdoKakitome_security_sbt3.Enabled = False

                ' Delivery designation is cleared and locked for these two types.
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_sbt.Enabled = False
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_sbt.IsTemplateEnable = False
                Ucl420107M30P01V01_Value_08_021.chkHaitatsushitei_sbt.Checked = False
                Ucl420107M30P01V01_Value_08_021.chkHaitatsushitei_sbt.Enabled = False

                .lblDaibiki_sbt.Enabled = False
                .lblDaibiki_sbt.IsTemplateEnable = False
                ' Forcing rdoDaibiki_sbt0 fires RadioMotochakuCheckChanged, which locks the
                ' Daibiki amounts and resets them to "0".
                .rdoDaibiki_sbt0.Checked = True
                .rdoDaibiki_sbt0.Enabled = False
                .rdoDaibiki_sbt1.Enabled = False

                ' The weight field is locked for both types. The two checks below then decide its
                ' content and whether Value_09_011's button can be used.
                Ucl420107M30P01V01_Value_07_031.lblShohin_jyuryo_amn.Enabled = False
                Ucl420107M30P01V01_Value_07_031.lblShohin_jyuryo_amn.IsTemplateEnable = False
                Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Enabled = False

                ' Type 5 gets a fixed weight text of "1000" and keeps Value_09_011's button
                ' enabled.
                If .rdoYubin_sbt5.Checked Then
                    Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Text = "1000"
                    Ucl420107M30P01V01_Value_09_011.btn.Enabled = True
                End If

                ' Type 6 gets an empty weight.
                If .rdoYubin_sbt6.Checked Then
                    Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Text = ""
                    '料金・運賃情報のボタンが押せないようにする為常にdisabled
                    Ucl420107M30P01V01_Value_09_011.btn.Enabled = False
                End If

                ' For types 5 and 6, the delivery date is emptied and locked, and the zone combo
                ' is deselected with index -1 and locked.
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_zon_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Text = ""
                Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_021.btnHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_021.cmbHaitatsushitei_zon_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_021.cmbHaitatsushitei_zon_kbn.Enabled = False

            ' Types 7 and 8 allow only security options 0 and 2. Daibiki is locked to option 0,
            ' the delivery date, date button and zone combo open, and delivery designation is
            ' cleared and locked.
            ElseIf .rdoYubin_sbt7.Checked Or .rdoYubin_sbt8.Checked Then
                .rdoKakitome_security_sbt0.Enabled = True
                ' Options 1 and 3 are disabled, but this branch does not change which security
                ' radio is checked.
                .rdoKakitome_security_sbt1.Enabled = False
                .rdoKakitome_security_sbt2.Enabled = True
                .rdoKakitome_security_sbt3.Enabled = False
                ' Forcing Daibiki option 0 here also runs RadioMotochakuCheckChanged and resets
                ' the Daibiki amounts to "0".
                .rdoDaibiki_sbt0.Checked = True
                .rdoDaibiki_sbt0.Enabled = False
                .rdoDaibiki_sbt1.Enabled = False
                ' Only this branch enables the delivery date labels, box, button and zone combo.
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_ymd.Enabled = True
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_zon_kbn.Enabled = True
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_sbt.Enabled = False
                Ucl420107M30P01V01_Value_08_021.chkHaitatsushitei_sbt.Checked = False
                Ucl420107M30P01V01_Value_08_021.chkHaitatsushitei_sbt.Enabled = False
                Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Enabled = True
                Ucl420107M30P01V01_Value_08_021.btnHaitatsushitei_ymd.Enabled = True
                Ucl420107M30P01V01_Value_08_021.cmbHaitatsushitei_zon_kbn.Enabled = True
                Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Enabled = True
                Ucl420107M30P01V01_Value_09_011.btn.Enabled = True
            Else
                ' Any other postal type, including none selected, opens every security, delivery
                ' designation, Daibiki and weight control. The checked states stay as they are.
                .lblKakitome_security_sbt.Enabled = True
                .rdoKakitome_security_sbt0.Enabled = True
                .rdoKakitome_security_sbt1.Enabled = True
                .rdoKakitome_security_sbt2.Enabled = True
                .rdoKakitome_security_sbt3.Enabled = True
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_sbt.Enabled = True
                Ucl420107M30P01V01_Value_08_021.chkHaitatsushitei_sbt.Enabled = True
                .lblDaibiki_sbt.Enabled = True
                .rdoDaibiki_sbt0.Enabled = True
                .rdoDaibiki_sbt1.Enabled = True
                Ucl420107M30P01V01_Value_07_031.lblShohin_jyuryo_amn.Enabled = True
                Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Enabled = True
                Ucl420107M30P01V01_Value_09_011.btn.Enabled = True

                ' Outside types 7 and 8, the delivery date is emptied, the zone combo is
                ' deselected, and all of them are locked.
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_zon_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Text = ""
                Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_021.btnHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_021.cmbHaitatsushitei_zon_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_021.cmbHaitatsushitei_zon_kbn.Enabled = False

            End If
        End With
    End Sub

    ''' <summary>
    ''' タブ変更イベント追加
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub TabControlEx1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControlEx1.SelectedIndexChanged
        ' Only a switch to the tab at index 1 does anything. The head data is fetched fresh each
        ' time, so the fonts reflect current screen values.
        If TabControlEx1.SelectedIndex = 1 Then

            Dim headData As T070DTplpcPlnTrxHer.HeadRow = service.GetData()

            ' The helper receives the head row built from the screen by service.GetData.
            fnc.SetTemplateViewFont(headData)

        End If
    End Sub

    '''--------------------------------------------------------------------------
    ''' <summary>
    ''' ｸﾘｱ
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">発生したイベント</param>
    '''--------------------------------------------------------------------------
    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClear.Click
        'データを初期化する
        service.ClearView()

        ' Resets the stage to template selection, as InitializeForm does on first display.
        Me.GroupID = 1
        fnc.SetGroupStatus(Me.GroupID)

        'テンプレートコンボの再設定
        Dim dtTemplate As DataTable = T070DTplpcPlnTrxHer.GetTemplateList("1", "06")

        ' Rebinding the DataSource changes the combo's selection. With the handler attached, that
        ' change would call CheckItem and open a template, so the handler is detached for the
        ' rebind.
        RemoveHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged
        cmbTemplate.DataSource = dtTemplate
        ' Reattached so that a later user selection opens templates again.
        AddHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged

        ' Returns to the first tab.
        TabControlEx1.SelectTab(0)

        ' Clearing the selection fires cmbTemplate_SelectedIndexChanged. That handler returns at
        ' once for index -1.
        cmbTemplate.SelectedIndex = -1

        ' Brings the top of the form back into view after a reset.
        ScrollToControl(Ucl420107M30P01V01_Value_01_021.txtJyuchu_no)

    End Sub

    '''--------------------------------------------------------------------------
    ''' <summary>
    ''' 削除ボタン押下処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">発生したイベント</param>
    '''--------------------------------------------------------------------------
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click

        Dim result As DialogResult
        Dim delresult As Boolean

        ' Button2, Cancel, is the default, so pressing Enter on the prompt does not delete.
        result = MessageBox.Show(MessageManger.GetMessage("I0742010008", New String() {"入力テンプレートデータ"}), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        If result = DialogResult.OK Then
            ' The screen is reset only when DeleteData returns True. After a failure the current
            ' values stay for another try.
            delresult = service.DeleteData()

            If delresult Then
                '画面の初期化
                btnClear_Click(Nothing, Nothing)
            End If
        End If

    End Sub

    Private Sub btnSubmit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSubmit.Click

        ' CheckGroup from the base class has to pass before any prompt or save.
        If Not CheckGroup() Then
            Return
        End If

        Dim confirmresult As Boolean = False
        Dim result As DialogResult

        ' When confirmation prompts are turned off in the system context, the save goes ahead
        ' without asking.
        If SystemContext.AllowConfirmMsg() Then
            '確認メッセージ選択時
            Select Case ProcessMode
                ' The insert and update prompts use different message ids. If ProcessMode is
                ' neither 1 nor 2, neither case runs, confirmresult stays False and nothing is
                ' saved.
                Case 1
                    result = MessageBox.Show(MessageManger.GetMessage("I0742010009", New String() {"入力テンプレートデータ"}), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)

                    confirmresult = If(result = DialogResult.OK, True, False)
                Case 2
                    result = MessageBox.Show(MessageManger.GetMessage("I0742010010", New String() {"入力テンプレートデータ"}), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)

                    confirmresult = If(result = DialogResult.OK, True, False)
            End Select
        Else
            '確認メッセージ非選択時
            confirmresult = True
        End If
        ' The same ProcessMode value decides the prompt above and the save call below, so they
        ' always agree.
        If confirmresult Then

            Dim successFlg As Boolean = False

            ' A mode outside 1 and 2 leaves successFlg False.
            Select Case ProcessMode
                Case 1
                    successFlg = service.InsertData()
                Case 2
                    successFlg = service.UpdateData()
            End Select


            ' After a successful save the screen goes back to template selection through
            ' btnClear_Click.
            If successFlg Then
                '画面の初期化
                btnClear_Click(Nothing, Nothing)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Closing raises FormClosed, which shuts down the address lookup engines.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks one control identified by argControl.Id and returns False to reject its value.
    ''' Several cases also load data or change other controls. A control with no case, or a case
    ''' that runs to its end, falls through to the final Return True.
    ''' </summary>
    Protected Overrides Function CheckItem(ByVal argControl As IControlEx) As Boolean

        Dim id As String = argControl.Id

        ' Each case compares with the Id of a specific child control. The Kiji cases have no body,
        ' so those two Ids simply fall through as accepted.
        Select Case id
            Case cmbTemplate.Id
                ' The template branch acts only in stage 1. After a template is open, this control
                ' is accepted without reloading.
                If Me.GroupID <> 1 Then
                    Return True
                End If

                ' Only the two template handlers set ProcessMode1, so any other call to CheckItem,
                ' such as a group check, passes through here.
                If ProcessMode1 = 0 Then
                    Return True
                End If

                ' A blank template name is rejected for both a new template and a selection.
                If cmbTemplate.Text.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019030", New String() {"テンプレート名称"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

                Dim row As DataRow
                Dim rowView As DataRowView
                ' The new template button maps to insert mode and a combo selection maps to update
                ' mode. Update mode may still be confirmed or forced by the key lookup below.
                If ProcessMode1 = 1 Then
                    ProcessMode = 1
                Else
                    ProcessMode = 2
                End If

                ' For a new template, the typed name must not equal the first column of any listed
                ' row. For example, typing a name that already appears in the list shows
                ' E0742019007 and stops.
                If ProcessMode = 1 Then

                    For Each rowView In cmbTemplate.Items

                        ' Each item is a DataRowView over the bound table. rowView(0) is its first
                        ' column, compared exactly as text.
                        If DBHelper.GetString(rowView(0)).Equals(cmbTemplate.Text) Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019007"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    Next

                End If

                ' If a list entry is selected and its key exists for the current member and PC,
                ' the mode becomes 2, even after the new template button, and the saved values are
                ' loaded.
                If cmbTemplate.SelectedValue IsNot Nothing Then
                    row = T070DTplpcPlnTrxHer.FindByPrimaryKey(SystemContext.ComMemberID, SystemContext.ComPcID, DBHelper.GetString(cmbTemplate.SelectedValue))
                    If row IsNot Nothing Then
                        ProcessMode = 2
                    End If

                    If ProcessMode = 2 Then
                        ' SetPageData runs before SetDefaultSetting below, so the saved values are
                        ' on screen when the defaults are applied.
                        service.SetPageData()
                    End If
                End If

                '全てのコントロールに対してデフォルト値を設定する
                service.SetDefaultSetting()

                ' A new template gets default data, then SetDefaultSetting is called again with
                ' True.
                If ProcessMode = 1 Then
                    service.SetDefaultData()
                    service.SetDefaultSetting(True)
                End If

                'グループ内項目状態変更
                Me.GroupID = 2
                ' Stage 2 is editing. From here on the template branch above returns True at once.
                fnc.SetGroupStatus(Me.GroupID)
                If ProcessMode = 2 Then
                    ' For a template that CheckDefaultTemplate reports as the default one for
                    ' "06", the delete button is disabled.
                    If service.CheckDefaultTemplate("06", DBHelper.GetString(cmbTemplate.SelectedValue)) = True Then
                        btnDelete.Enabled = False
                    End If
                End If

                ' The dependent control handlers are replayed with Nothing arguments to fit the
                ' loaded values. RadioMotochakuCheckChanged runs before RadioYubinChanged, so a
                ' postal type that forces Daibiki option 0 has the last word.
                RadioMotochakuCheckChanged(Nothing, Nothing)

                ' The print number combo is rebuilt here only for a new template.
                If ProcessMode = 1 Then
                    Call SetPrintNoControl(Nothing, Nothing)
                End If

                ' The set product view is refreshed before SetSetShohin, then the damage amount
                ' state is synced from the security radios.
                Ucl420107M30P01V01_Value_151.SetView()

                SettxtSongaiyosyo_amn_Enabled(Nothing, Nothing)

                ' Applies the service's set product handling to the loaded values.
                service.SetSetShohin()

                ' The postal type rules run last among the radio handlers, then mail enabling and
                ' CheckKyokudome update their sections.
                RadioYubinChanged(Nothing, Nothing)

                service.SetMailEnable()

                Ucl420107M30P01V01_Value_041.CheckKyokudome()

                ' Focus moves to the first group's member combo once the template is open.
                Ucl420107M30P01V01_Value_101.cmbMoto_commember_id.SetFocus()

            Case Ucl420107M30P01V01_Value_01_021.txtOkyakusama_kanri_no.Id
                '顧客管理No
                Dim txt As String = Ucl420107M30P01V01_Value_01_021.txtOkyakusama_kanri_no.Text
                ' The customer management number is stored without leading or trailing spaces.
                ' This case never rejects.
                Ucl420107M30P01V01_Value_01_021.txtOkyakusama_kanri_no.Text = txt.Trim

            Case Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Id
                'お届け先グループコード
                With Ucl420107M30P01V01_Value_141

                    '空かどうか
                    If .txtTodoke_group_cd.Text.Trim = String.Empty Then
                        ' An empty group code clears the name and calls SetControls(True) on the
                        ' delivery customer section.
                        .lblTodoke_group_nm.Text = String.Empty
                        Ucl420107M30P01V01_Value_041.SetControls(True)
                        Return True
                    End If

                    ' An empty string from the master lookup means the code was not found.
                    Dim grp_dlivry_nm As String = T070GrpDlivryPlcMst.GetTodokeGroupNm(.txtTodoke_group_cd.Text)

                    ' An unknown code clears the name and rejects.
                    If grp_dlivry_nm = String.Empty Then
                        .lblTodoke_group_nm.Text = String.Empty
                        MessageBox.Show(MessageManger.GetMessage("E0742019004", New String() {"お届け先グループコード"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    Else
                        .lblTodoke_group_nm.Text = T070GrpDlivryPlcMst.GetTodokeGroupNm(.txtTodoke_group_cd.Text)
                        ' A known code shows its name and calls SetControls(False) on the delivery
                        ' customer section, the same call btnTodoke_group_cd_Click makes.
                        Ucl420107M30P01V01_Value_041.SetControls(False)
                    End If
                End With
            Case Ucl420107M30P01V01_Value_151.txtSetshohin_cd.Id
                'セット商品コード
                With Ucl420107M30P01V01_Value_151
                    '空かどうか
                    If .txtSetshohin_cd.Text.Trim = String.Empty Then
                        ' An empty set product code refreshes the set product view and calls
                        ' SetView(True) on the product section.
                        .lblSetshohin_nm.Text = String.Empty
                        .SetView()
                        Ucl420107M30P01V01_Value_07_031.SetView(True)
                        Return True
                    End If

                    Dim grp_pdt_nm As String = T070GrpPdtMst.GetSetShohinNm(.txtSetshohin_cd.Text)

                    ' An empty name from GetSetShohinNm means the code was not found.
                    If grp_pdt_nm = String.Empty Then
                        .lblSetshohin_nm.Text = String.Empty
                        ' Even when rejecting, the product section is set with SetView(True), as
                        ' for an empty code.
                        Ucl420107M30P01V01_Value_07_031.SetView(True)
                        MessageBox.Show(MessageManger.GetMessage("E0742019004", New String() {"セット商品コード"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    Else
                        .lblSetshohin_nm.Text = T070GrpPdtMst.GetSetShohinNm(.txtSetshohin_cd.Text)
                        .SetView()
                        ' A known code calls SetView(False) on the product section. Unlike the
                        ' dialog handler, this path does not clear the product values.
                        Ucl420107M30P01V01_Value_07_031.SetView(False)
                    End If
                End With

            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Id
                '代引情報-代引品代金
                With Ucl420107M30P01V01_Value_031
                    ' And evaluates both sides. The result is True only when both amounts are
                    ' empty text.
                    If .txtDaibiki_shinadai_kingaku.Text = String.Empty And
                       .txtDaibiki_shinashohizei_kingaku.Text = String.Empty Then

                        Return True

                    End If

                    ' Both texts go through GetInt, and the two values are compared as integers.
                    Dim DaibikiShinadaiKingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                    Dim DaibikiShinashohizeiKingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)

                    If DaibikiShinadaiKingaku = 0 And DaibikiShinashohizeiKingaku = 0 Then

                        Return True

                    End If

                    ' A zero price skips the comparison, so price 0 with any tax is accepted from
                    ' this field.
                    If DaibikiShinadaiKingaku = 0 Then

                        Return True

                    End If

                    ' Tax may equal the price but not exceed it. Price 1000 with tax 1000 passes,
                    ' and tax 1001 shows E0742019024.
                    If DaibikiShinashohizeiKingaku > DaibikiShinadaiKingaku Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019024"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                End With

            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Id
                '代引情報-代引品消費税額
                With Ucl420107M30P01V01_Value_031
                    ' Same empty and zero checks as the price case, but without the zero price
                    ' shortcut.
                    If .txtDaibiki_shinadai_kingaku.Text = String.Empty And
                       .txtDaibiki_shinashohizei_kingaku.Text = String.Empty Then

                        Return True

                    End If

                    Dim DaibikiShinadaiKingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                    Dim DaibikiShinashohizeiKingaku As Integer = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)

                    If DaibikiShinadaiKingaku = 0 And DaibikiShinashohizeiKingaku = 0 Then

                        Return True

                    End If

                    ' With price 0 and tax 80, this field is rejected because 80 is greater than
                    ' 0, while leaving the price field accepts the same pair.
                    If DaibikiShinashohizeiKingaku > DaibikiShinadaiKingaku Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019024"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                End With

            Case Ucl420107M30P01V01_Value_07_031.txtShohin_nm.Id
                '商品情報-商品名
                With Ucl420107M30P01V01_Value_07_031

                    ' An empty product name clears the whole product section.
                    If .txtShohin_nm.Text.Trim = String.Empty Then
                        .ClearView()
                        Return True
                    End If

                    '一括登録チェック中でなかったら
                    If Not m_IsCheckGroup Then
                        'メニューで呼ばれる場合の処理
                        Dim shohinInfo As DataTable = T070PdtMst.GetShohinDataFromName(.txtShohin_nm.Text)
                        ' When no product matches the name, the section is cleared and the typed
                        ' name is kept in shohin_nm, so free text survives.
                        If shohinInfo.Rows.Count <= 0 Then
                            .ClearValue()
                            .shohin_nm = .txtShohin_nm.Text
                        End If
                        '商品マスタ取得成功(該当データ有)
                        If shohinInfo.Rows.Count > 0 Then
                            Dim shohin As T070PdtMst.ProductRow = New T070PdtMst.ProductRow
                            ' Exactly one match fills the section from that row. The price times
                            ' quantity check follows.
                            If shohinInfo.Rows.Count = 1 Then
                                shohin = T070PdtMst.GetPostRow(shohinInfo.Rows(0))
                                .SetValue(shohin)

                                ' The product is computed in Decimal, so large values cannot
                                ' overflow before the comparison.
                                Dim Amount As Decimal = DBHelper.GetDecimal(shohin.shohin_tanka) * DBHelper.GetDecimal(shohin.shohin_suryo)

                                ' The total must fit in Integer. Unit price 300000 times quantity
                                ' 10000 gives 3000000000, which exceeds 2147483647 and is
                                ' rejected.
                                If Amount > Integer.MaxValue Then
                                    MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                End If

                            Else
                                '商品コードに何か入っている場合は１件一致でも複数件一致でも入力無視
                                If Not .shohin_cd = String.Empty Then
                                    ' With several matches and a product code already set, the
                                    ' name is accepted as is and no picker opens.
                                    Return True
                                End If

                                ' Otherwise a picker opens with the typed name. On OK the chosen
                                ' row is applied and the same total limit is checked. On cancel
                                ' nothing changes and the name is accepted.
                                Dim subForm As New SubPdtMstForm
                                If subForm.showSubDialog(shohin, .txtShohin_nm.Text) = Windows.Forms.DialogResult.OK Then
                                    .SetValue(shohin)

                                    Dim Amount As Decimal = DBHelper.GetDecimal(shohin.shohin_tanka) * DBHelper.GetDecimal(shohin.shohin_suryo)

                                    If Amount > Integer.MaxValue Then
                                        MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Return False
                                    End If

                                End If
                            End If
                        End If
                    Else
                        'コピペ新規登録用処理
                        Dim shohinInfo As DataTable = T070PdtMst.GetShohinDataFromName(.txtShohin_nm.Text)
                        ' During a group check, an unknown name asks for confirmation. OK accepts
                        ' the free text and Cancel rejects it. Apart from that, this branch
                        ' repeats the single and multiple match handling above.
                        If shohinInfo.Rows.Count <= 0 Then
                            .ClearValue()
                            .shohin_nm = .txtShohin_nm.Text

                            ' This is the only difference from the non-group branch above, where
                            ' an unknown name is accepted silently.
                            If MessageBox.Show(MessageManger.GetMessage("I0742010207"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.OK Then
                                Return True
                            Else
                                Return False
                            End If
                        End If
                        '商品マスタ取得成功(該当データ有)
                        If shohinInfo.Rows.Count > 0 Then
                            Dim shohin As T070PdtMst.ProductRow = New T070PdtMst.ProductRow
                            If shohinInfo.Rows.Count = 1 Then
                                shohin = T070PdtMst.GetPostRow(shohinInfo.Rows(0))
                                .SetValue(shohin)

                                Dim Amount As Decimal = DBHelper.GetDecimal(shohin.shohin_tanka) * DBHelper.GetDecimal(shohin.shohin_suryo)

                                If Amount > Integer.MaxValue Then
                                    MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                End If

                            Else
                                '商品コードに何か入っている場合は１件一致でも複数件一致でも入力無視
                                If Not .shohin_cd = String.Empty Then
                                    Return True
                                End If

                                Dim subForm As New SubPdtMstForm
                                If subForm.showSubDialog(shohin, .txtShohin_nm.Text) = Windows.Forms.DialogResult.OK Then
                                    .SetValue(shohin)

                                    Dim Amount As Decimal = DBHelper.GetDecimal(shohin.shohin_tanka) * DBHelper.GetDecimal(shohin.shohin_suryo)

                                    If Amount > Integer.MaxValue Then
                                        MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Return False
                                    End If
                                End If
                            End If
                        End If
                    End If

                End With

            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_key_cd.Id
                '顧客コード
                With Ucl420107M30P01V01_Value_041

                    ' An empty delivery customer code is accepted, and during a group check the
                    ' code is accepted without any lookup.
                    If .txtTodoke_kokyaku_key_cd.Text.Trim = String.Empty Then
                        Return True
                    End If

                    If m_IsCheckGroup Then
                        Return True
                    End If

                    '1 cliMstから顧客情報取得
                    Dim dr As DataTable = T070CliMst.GetKokyakuData(.txtTodoke_kokyaku_key_cd.Text.Trim, "2")

                    ' The system control row supplies the field flags that decide whether the
                    ' phone dictionary and customer registration can be used.
                    Dim sysControlRow As DataRow = Nothing
                    '3 cliMst_tel顧客コードから取得条件が満たされている場合
                    sysControlRow = T070SysControl.FindByPrimaryKey()

                    ' The fallback path below runs only when no customer matches the code with
                    ' type "2".
                    If dr.Rows.Count <= 0 Then

                        ' Without a system control row there is no fallback, so the code is
                        ' rejected with E0742019212.
                        If sysControlRow Is Nothing Then

                            MessageBox.Show(MessageManger.GetMessage("E0742019212", New String() {"お届け先の顧客コードは顧客マスタメンテナンス"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False

                        End If

                        ' Set only when the phone dictionary fills the fields. It decides whether
                        ' the registration step below is skipped.
                        Dim isSearchDicReady As Boolean = False

                        Dim recodeData As DataRow = T070MemberDic.GetCurrentComMemberInfo
                        ' The dictionary is used only when both the system control flag field5 and
                        ' the member's tel_dic_use_kbn are "1".
                        Dim tel_dic_use_kbn As String = DBHelper.GetString(recodeData("tel_dic_use_kbn"))

                        ' 4 TEL番号変換辞書取得が有効の場合
                        If DBHelper.GetString(sysControlRow("field5")) = "1" And tel_dic_use_kbn = "1" Then

                            Dim args As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                            Dim retVal As New TelCodeUtility.OUT_REC_TYPE_AXS_STR
                            ' The customer code is sent as a phone number with brackets and
                            ' hyphens removed, for example "(012)345-6789" becomes "0123456789".
                            args.Telno = .txtTodoke_kokyaku_key_cd.Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                            args.Tel_Eda = ""

                            '   「TEL番号→郵便番号等自動補てん共通処理」(42010005)呼び出し
                            ' 6 返却エラーコード : 0  -> 変換辞書取得成功
                            If TelCodeUtility.TELCDCALL(args, retVal) = 0 Then
                                '   取得した項目を自動セットした後、次の項目確認処理へ。
                                .txtTodoke_kokyaku_zip.Text = retVal.Post_No
                                .txtTodoke_kokyaku1_nm.Text = retVal.Name_Kj
                                .txtTodoke_kokyaku_adr1.Text = retVal.Adrs1_Kj
                                .txtTodoke_kokyaku_adr2.Text = retVal.Adrs2_Kj

                                ' On a dictionary hit, zip, name and the first two address lines
                                ' are filled. dr stays empty, so the final fill below does not
                                ' overwrite them.
                                isSearchDicReady = True
                            End If

                        End If

                        ' 4 TEL番号変換辞書取得が無効の場合(または変換辞書取得API呼び出しに失敗)
                        '   「お届け先情報が取得できない場合」を呼び出し
                        If Not isSearchDicReady Then
                            ' 7. お届け先情報が取得できない場合（T070_SYS_CONTROL.ア=0の場合）
                            '   　f.ア=0の場合、以降の処理を行わない
                            If DBHelper.GetString(sysControlRow("field13")) <> "1" Then
                                '   　　　　g. お届け先顧客マスタに追加できない旨のエラーメッセージを表示し
                                '    　　　　組み込まずにチェック処理を終了する。
                                MessageBox.Show(MessageManger.GetMessage("E0742019212", New String() {"お届け先の顧客コードは顧客マスタメンテナンス"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                ' When the dictionary is not used or has no hit, registration is
                                ' offered only if field13 is "1". Otherwise the code is rejected.
                                Return False
                            End If

                            '   「顧客マスタメンテナンス機能」呼出し処理へ
                            Dim result As DialogResult
                            ' Cancel on this prompt rejects the code without opening registration.
                            result = MessageBox.Show(MessageManger.GetMessage("I0742010009", New String() {"お届け先"}), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

                            If result = DialogResult.Cancel Then
                                Return False
                            End If

                            ' The customer maintenance screen opens in delivery mode, prefilled
                            ' from the current delivery fields, and its customer type choice is
                            ' locked.
                            Dim SubForm As New M11P01V01.Frm420107M11P01V01(1)

                            SubForm.Kokyaku_otodoke_sbt = True
                            SubForm.Kokyaku_key_cd = .txtTodoke_kokyaku_key_cd.Text
                            SubForm.Kokyaku1_nm = .txtTodoke_kokyaku1_nm.Text
                            SubForm.Kokyaku2_nm = .txtTodoke_kokyaku2_nm.Text
                            SubForm.Keisho_kbn = DBHelper.GetString(.cmbTodoke_keisho_kbn.SelectedValue)
                            SubForm.Kokyaku_zip = .txtTodoke_kokyaku_zip.Text
                            SubForm.Kokyaku_adr1 = .txtTodoke_kokyaku_adr1.Text
                            SubForm.Kokyaku_adr2 = .txtTodoke_kokyaku_adr2.Text
                            SubForm.Kokyaku_adr3 = .txtTodoke_kokyaku_adr3.Text
                            SubForm.Kokyaku_tel = .txtTodoke_kokyaku_tel.Text
                            SubForm.Mail1_adr = .txtTodoke_mail1_adr.Text

                            SubForm.Kokyaku_sbt_Enabled = False


                            ' The address lookup engines are shut down before the maintenance
                            ' dialog opens and started again after it closes. A failed restart
                            ' throws the same exception as Initialize.
                            SearchJisBridge.ShrJIS_FinZip()
                            SearchJisBridge.ShrJIS_FinJis()
                            SearchJisBridge.ShrJIS_EndZip()

                            Dim datas As New DataTable
                            ' The dialog fills datas with the saved customer row when one is
                            ' returned.
                            Dim result2 As DialogResult = SubForm.showSubDialog(datas)

                            'SJISデータ格納先ディレクトリ取得
                            If SearchJisBridge.ShrJIS_InitZip() = -1 Then
                                ' ディレクトリ取得に失敗した場合には、エラーダイアログを表示して終了する 
                                Throw New ApplicationException("住所検索エンジン起動エラー")
                            End If

                            'SJISデータ格納先ディレクトリ取得
                            If SearchJisBridge.ShrJIS_InitJis() = -1 Then
                                ' ディレクトリ取得に失敗した場合には、エラーダイアログを表示して終了する 
                                Throw New ApplicationException("住所検索エンジン起動エラー")
                            End If

                            ' Cancelling registration accepts the code as typed, with no customer
                            ' data loaded.
                            If result2 = Windows.Forms.DialogResult.Cancel Then
                                Return True
                            End If

                            If datas.Rows.Count > 0 Then
                                .txtTodoke_kokyaku_key_cd.Text = DBHelper.GetString(datas.Rows(0)("Kokyaku_key_cd"))
                                ' A returned row with an empty key code is applied to the section
                                ' directly. A non-empty key code is looked up again so the final
                                ' fill below uses the stored master row.
                                If .txtTodoke_kokyaku_key_cd.Text = String.Empty Then

                                    Dim pRec As New T070CliMst.ProductRow

                                    pRec = T070CliMst.ConvertDrToStructure(datas.Rows(0))
                                    .SetKokyakuData(pRec)
                                Else
                                    dr = T070CliMst.GetKokyakuData(.txtTodoke_kokyaku_key_cd.Text.Trim, "2")
                                End If
                            Else
                                ' The dialog closed without cancel but returned no rows, so the
                                ' code is rejected.
                                Return False
                            End If
                        End If
                    End If

                    ' A master row, found at first or after registration, fills the whole delivery
                    ' customer section.
                    If dr.Rows.Count > 0 Then

                        Dim pRec As New T070CliMst.ProductRow

                        pRec = T070CliMst.ConvertDrToStructure(dr.Rows(0))
                        .SetKokyakuData(pRec)

                    End If
                End With
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_zip.Id
                'コピペ新規データチェック中でなかったら
                If m_IsCheckGroup Then
                    ' During a group check the delivery zip is accepted without any check.
                    Return True
                End If

                With Ucl420107M30P01V01_Value_041

                    '郵便番号
                    '空かどうか
                    If .txtTodoke_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "") = String.Empty Then
                        ' Hyphens and underscores are stripped before testing, so a mask with no
                        ' digits such as "___-____" counts as empty. The delivery zip is required.
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", New String() {"郵便番号"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    '空の場合、文字数表示を出さない
                    If .txtTodoke_kokyaku_zip.Enabled = True And
                            .txtTodoke_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "").Length < 3 Then
                        ' While the box is enabled, fewer than three digits is rejected, for
                        ' example "12" shows E0742019041 with the minimum "3".
                        MessageBox.Show(MessageManger.GetMessage("E0742019041", New String() {"郵便番号", "3"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    'コピペ新規データチェック中、または桁数があってるなら
                    If m_IsCheckGroup OrElse .txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "").Length = 7 Then
                        '郵便番号マスタより該当データが取得できるかどうか
                        Dim dt As DataTable = T021PostalCodeList.SelectDataFromPostalCode _
                        (.txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))

                        ' Only a full seven digit zip is checked against the postal code master.
                        ' For example "100-0001" becomes "1000001" and must exist. Shorter partial
                        ' zips skip this check.
                        If dt.Rows.Count = 0 And Not .txtTodoke_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "") = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", New String() {"郵便番号"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If
                    '郵便番号に値が入っていて、かつ存在するならJIS変換を行う。
                    '郵便番号取得
                    Dim Zip As String = .txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")
                    Dim postal As T021PostalCodeList.PostalRow = New T021PostalCodeList.PostalRow
                    '郵便番号に入力がなかったらそのまま抜ける
                    If Zip = String.Empty Then
                        Return True
                    Else
                        ' The cleaned zip is converted to a postal record, and an empty PslNum
                        ' means nothing was found.
                        postal = JISUtility.ConvertZipToJis(.txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))

                        '郵便番号データがあるなら
                        If Not postal.PslNum = String.Empty Then
                            ' When the conversion returns a postal number, it replaces the typed
                            ' text.
                            .txtTodoke_kokyaku_zip.Text = postal.PslNum
                        End If

                        If .txtTodoke_kokyaku_adr1.Enabled Then
                            ' Without a large lot client name, the address is filled only when all
                            ' three address lines are empty, so typed addresses are never
                            ' overwritten.
                            If (postal.LrgLotCliNme + postal.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                                If (.txtTodoke_kokyaku_adr1.Text.Trim + .txtTodoke_kokyaku_adr2.Text.Trim + .txtTodoke_kokyaku_adr3.Text.Trim).Equals(String.Empty) Then
                                    .txtTodoke_kokyaku_adr1.Text = postal.AllPfcNme + postal.D20CtyDivWadTwnVlgNme
                                    .txtTodoke_kokyaku_adr2.Text = postal.LclAdrNme
                                    .txtTodoke_kokyaku_adr3.Text = postal.D62AzaChoumeNme
                                End If
                            Else
                                ' For a large lot client, address and name are filled only when
                                ' all address lines and both name lines are empty, and the client
                                ' name goes to the first name line.
                                If (.txtTodoke_kokyaku_adr1.Text.Trim + .txtTodoke_kokyaku_adr2.Text.Trim + .txtTodoke_kokyaku_adr3.Text.Trim).Equals(String.Empty) And (.txtTodoke_kokyaku1_nm.Text.Trim + .txtTodoke_kokyaku2_nm.Text.Trim).Equals(String.Empty) Then
                                    .txtTodoke_kokyaku_adr1.Text = postal.AllPfcNme + postal.D20CtyDivWadTwnVlgNme
                                    .txtTodoke_kokyaku_adr2.Text = postal.LclAdrNme
                                    .txtTodoke_kokyaku_adr3.Text = postal.D62AzaChoumeNme
                                    .txtTodoke_kokyaku1_nm.Text = postal.LrgLotCliNme
                                End If
                            End If
                        End If
                    End If
                End With
            Case Ucl420107M30P01V01_Value_041.txtTodoke_kokyaku_tel.Id
                '顧客電話番号のキーイベント
                With Ucl420107M30P01V01_Value_041
                    'カスタムマスタから顧客情報取得

                    '1.TEL番号変換辞書使用するがONであれば　T070_SYS_CONTROL.ア=1で取得してるか
                    Dim sysControlRow As DataRow = T070SysControl.FindByPrimaryKey()

                    ' Leaving the delivery phone field runs the dictionary only when field6 and
                    ' tel_dic_use_kbn are both "1" and the number is not blank. This case always
                    ' accepts.
                    If sysControlRow IsNot Nothing Then
                        Dim recodeData As DataRow = T070MemberDic.GetCurrentComMemberInfo
                        Dim tel_dic_use_kbn As String = DBHelper.GetString(recodeData("tel_dic_use_kbn"))

                        If DBHelper.GetString(sysControlRow("field6")) = "1" And tel_dic_use_kbn = "1" AndAlso
                                .txtTodoke_kokyaku_tel.Text.Trim <> String.Empty Then

                            ' During a group check the dictionary is skipped. A hit overwrites
                            ' zip, name and the first two address lines whether or not they
                            ' already held values.
                            If Not m_IsCheckGroup Then
                                'TEL番号変換辞書呼び出し
                                Dim args As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim retVal As New TelCodeUtility.OUT_REC_TYPE_AXS_STR
                                args.Telno = .txtTodoke_kokyaku_tel.Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                args.Tel_Eda = ""

                                '   「TEL番号→郵便番号等自動補てん共通処理」(42010005)呼び出し
                                ' 6 返却エラーコード : 0  -> 変換辞書取得成功
                                If TelCodeUtility.TELCDCALL(args, retVal) = 0 Then
                                    '   取得した項目を自動セットした後、次の項目確認処理へ。
                                    .txtTodoke_kokyaku_zip.Text = retVal.Post_No
                                    .txtTodoke_kokyaku1_nm.Text = retVal.Name_Kj
                                    .txtTodoke_kokyaku_adr1.Text = retVal.Adrs1_Kj
                                    .txtTodoke_kokyaku_adr2.Text = retVal.Adrs2_Kj
                                End If
                            End If

                        End If
                    End If

                End With

            Case Ucl420107M30P01V01_Value_041.txtTodoke_kyokudome_zip.Id
                'お届け先郵便番号が入力されたときの処理
                With Ucl420107M30P01V01_Value_041

                    '空かどうか
                    If .txtTodoke_kyokudome_zip.Text.Trim = String.Empty Then
                        ' An empty office zip clears the office data and is accepted.
                        .ClearkyokudomeData()
                        Return True
                    End If

                    'すでに値が取得されているか？
                    If .todoke_kyokudome_zip <> "" Then
                        '次のコントロールへ
                        Return True
                    End If


                    '郵便局マスタ検索
                    Dim yubin As T021Office.OfficeRow = JISUtility.GetYubingyoJis(.txtTodoke_kyokudome_zip.Text)

                    If DBHelper.GetString(yubin.OBsNme).Trim = String.Empty Then
                        .ClearkyokudomeData()
                        MessageBox.Show(MessageManger.GetMessage("E0742019004", New String() {"郵便局"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If


                    .SetkyokudomeData(yubin)
                End With

            Case ucl420107M30P01V01_Value_05_031.txtGoirai_kokyaku_key_cd.Id

                'ご依頼主顧客コード
                'コピペ新規データチェック中でなかったら
                With ucl420107M30P01V01_Value_05_031

                    '空かどうか
                    If .txtGoirai_kokyaku_key_cd.Text.Trim = String.Empty Then
                        Return True
                    End If

                    If m_IsCheckGroup Then
                        Return True
                    End If

                    '1 cliMstから顧客情報取得
                    Dim dr As DataTable = T070CliMst.GetKokyakuData(.txtGoirai_kokyaku_key_cd.Text.Trim, "1")

                    ' Requester counterpart of the delivery customer code case, using type "1",
                    ' dictionary flag field2 and registration flag field12, with the same
                    ' registration dialog and engine restart.
                    Dim sysControlRow As DataRow = Nothing
                    '3 cliMst_tel顧客コードから取得条件が満たされている場合
                    sysControlRow = T070SysControl.FindByPrimaryKey()

                    If dr.Rows.Count <= 0 Then

                        If sysControlRow Is Nothing Then

                            MessageBox.Show(MessageManger.GetMessage("E0742019212", New String() {"ご依頼主の顧客コードは顧客マスタメンテナンス"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False

                        End If

                        Dim isSearchDicReady As Boolean = False

                        Dim recodeData As DataRow = T070MemberDic.GetCurrentComMemberInfo
                        Dim tel_dic_use_kbn As String = DBHelper.GetString(recodeData("tel_dic_use_kbn"))

                        ' 4 TEL番号変換辞書取得が有効の場合
                        If DBHelper.GetString(sysControlRow("field2")) = "1" And tel_dic_use_kbn = "1" Then

                            Dim args As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                            Dim retVal As New TelCodeUtility.OUT_REC_TYPE_AXS_STR
                            args.Telno = .txtGoirai_kokyaku_key_cd.Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                            args.Tel_Eda = ""

                            '   「TEL番号→郵便番号等自動補てん共通処理」(42010005)呼び出し
                            ' 6 返却エラーコード : 0  -> 変換辞書取得成功
                            If TelCodeUtility.TELCDCALL(args, retVal) = 0 Then
                                '   取得した項目を自動セットした後、次の項目確認処理へ。
                                .txtGoirai_kokyaku_zip.Text = retVal.Post_No
                                .txtGoirai_kokyaku1_nm.Text = retVal.Name_Kj
                                .txtGoirai_kokyaku_adr1.Text = retVal.Adrs1_Kj
                                .txtGoirai_kokyaku_adr2.Text = retVal.Adrs2_Kj

                                isSearchDicReady = True
                            End If

                        End If

                        ' 4 TEL番号変換辞書取得が無効の場合(または変換辞書取得API呼び出しに失敗)
                        '   「お届け先情報が取得できない場合」を呼び出し
                        If Not isSearchDicReady Then
                            ' 7. お届け先情報が取得できない場合（T070_SYS_CONTROL.ア=0の場合）
                            '   　f.ア=0の場合、以降の処理を行わない
                            If DBHelper.GetString(sysControlRow("field12")) <> "1" Then
                                '   　　　　g. お届け先顧客マスタに追加できない旨のエラーメッセージを表示し
                                '    　　　　組み込まずにチェック処理を終了する。
                                MessageBox.Show(MessageManger.GetMessage("E0742019212", New String() {"ご依頼主の顧客コードは顧客マスタメンテナンス"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Return False
                            End If

                            '   「顧客マスタメンテナンス機能」呼出し処理へ
                            Dim result As DialogResult
                            result = MessageBox.Show(MessageManger.GetMessage("I0742010009", New String() {"ご依頼主"}), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

                            If result = DialogResult.Cancel Then
                                Return False
                            End If

                            Dim SubForm As New M11P01V01.Frm420107M11P01V01(1)

                            ' The maintenance screen opens in requester mode here, prefilled from
                            ' the requester fields.
                            SubForm.Kokyaku_goirai_sbt = True
                            SubForm.Kokyaku_key_cd = .txtGoirai_kokyaku_key_cd.Text
                            SubForm.Kokyaku1_nm = .txtGoirai_kokyaku1_nm.Text
                            SubForm.Kokyaku2_nm = .txtGoirai_kokyaku2_nm.Text
                            SubForm.Keisho_kbn = DBHelper.GetString(.cmbGoirai_keisho_kbn.SelectedValue)
                            SubForm.Kokyaku_zip = .txtGoirai_kokyaku_zip.Text
                            SubForm.Kokyaku_adr1 = .txtGoirai_kokyaku_adr1.Text
                            SubForm.Kokyaku_adr2 = .txtGoirai_kokyaku_adr2.Text
                            SubForm.Kokyaku_adr3 = .txtGoirai_kokyaku_adr3.Text
                            SubForm.Kokyaku_tel = .txtGoirai_kokyaku_tel.Text
                            SubForm.Mail1_adr = .txtGoirai_mail1_adr.Text

                            SubForm.Kokyaku_sbt_Enabled = False

                            ' The address lookup engines are shut down around the requester
                            ' registration dialog in the same way as for the delivery customer.
                            SearchJisBridge.ShrJIS_FinZip()
                            SearchJisBridge.ShrJIS_FinJis()
                            SearchJisBridge.ShrJIS_EndZip()

                            Dim datas As New DataTable
                            Dim result2 As DialogResult = SubForm.showSubDialog(datas)

                            'SJISデータ格納先ディレクトリ取得
                            If SearchJisBridge.ShrJIS_InitZip() = -1 Then
                                ' ディレクトリ取得に失敗した場合には、エラーダイアログを表示して終了する 
                                Throw New ApplicationException("住所検索エンジン起動エラー")
                            End If

                            'SJISデータ格納先ディレクトリ取得
                            If SearchJisBridge.ShrJIS_InitJis() = -1 Then
                                ' ディレクトリ取得に失敗した場合には、エラーダイアログを表示して終了する 
                                Throw New ApplicationException("住所検索エンジン起動エラー")
                            End If

                            If result2 = Windows.Forms.DialogResult.Cancel Then
                                Return True
                            End If

                            If datas.Rows.Count > 0 Then
                                .txtGoirai_kokyaku_key_cd.Text = DBHelper.GetString(datas.Rows(0)("Kokyaku_key_cd"))
                                If .txtGoirai_kokyaku_key_cd.Text = String.Empty Then

                                    Dim pRec As New T070CliMst.ProductRow

                                    pRec = T070CliMst.ConvertDrToStructure(datas.Rows(0))
                                    .SetKokyakuData(pRec)
                                Else
                                    ' Same rule as the delivery case: an empty returned key is
                                    ' applied directly, otherwise the master row is looked up
                                    ' again.
                                    dr = T070CliMst.GetKokyakuData(.txtGoirai_kokyaku_key_cd.Text.Trim, "1")
                                End If
                            Else
                                Return False
                            End If
                        End If
                    End If

                    If dr.Rows.Count > 0 Then

                        Dim pRec As New T070CliMst.ProductRow

                        pRec = T070CliMst.ConvertDrToStructure(dr.Rows(0))
                        .SetKokyakuData(pRec)
                    End If
                End With

            Case ucl420107M30P01V01_Value_05_031.txtGoirai_kokyaku_zip.Id


                'ご依頼主郵便番号が入力されたときの処理
                'コピペ新規データチェック中でなかったら
                If m_IsCheckGroup Then
                    Return True
                End If

                With ucl420107M30P01V01_Value_05_031

                    '空の場合、文字数表示を出さない
                    If .txtGoirai_kokyaku_zip.Enabled = True And
                            .txtGoirai_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "").Length < 3 And
                            Not .txtGoirai_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "") = "" Then
                        ' Unlike the delivery zip, an empty requester zip is allowed. Only one or
                        ' two digits is rejected here.
                        MessageBox.Show(MessageManger.GetMessage("E0742019041", New String() {"郵便番号", "3"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    'コピペ新規データチェック中、または桁数があってるなら
                    If m_IsCheckGroup OrElse .txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "").Length = 7 Then
                        '郵便番号マスタより該当データが取得できるかどうか
                        Dim dt As DataTable = T021PostalCodeList.SelectDataFromPostalCode _
                        (.txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))

                        If dt.Rows.Count = 0 And Not .txtGoirai_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "") = String.Empty Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", New String() {"郵便番号"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If
                    '郵便番号に値が入っていて、かつ存在するならJIS変換を行う。
                    '郵便番号取得
                    Dim Zip As String = .txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")
                    Dim postal As T021PostalCodeList.PostalRow = New T021PostalCodeList.PostalRow
                    '郵便番号に入力がなかったらそのまま抜ける
                    If Zip = String.Empty Then
                        ' An empty requester zip stops here and is accepted without conversion.
                        Return True
                    Else
                        postal = JISUtility.ConvertZipToJis(.txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))

                        '郵便番号データがあるなら
                        If Not postal.PslNum = String.Empty Then
                            .txtGoirai_kokyaku_zip.Text = postal.PslNum
                        End If

                        ' The address and name are filled under the same rules as the delivery
                        ' zip.
                        If .txtGoirai_kokyaku_adr1.Enabled Then
                            If (postal.LrgLotCliNme + postal.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                                If (.txtGoirai_kokyaku_adr1.Text.Trim + .txtGoirai_kokyaku_adr2.Text.Trim + .txtGoirai_kokyaku_adr3.Text.Trim).Equals(String.Empty) Then
                                    .txtGoirai_kokyaku_adr1.Text = postal.AllPfcNme + postal.D20CtyDivWadTwnVlgNme
                                    .txtGoirai_kokyaku_adr2.Text = postal.LclAdrNme
                                    .txtGoirai_kokyaku_adr3.Text = postal.D62AzaChoumeNme
                                End If
                            Else
                                If (.txtGoirai_kokyaku_adr1.Text.Trim + .txtGoirai_kokyaku_adr2.Text.Trim + .txtGoirai_kokyaku_adr3.Text.Trim).Equals(String.Empty) And (.txtGoirai_kokyaku1_nm.Text.Trim + .txtGoirai_kokyaku2_nm.Text.Trim).Equals(String.Empty) Then
                                    .txtGoirai_kokyaku_adr1.Text = postal.AllPfcNme + postal.D20CtyDivWadTwnVlgNme
                                    .txtGoirai_kokyaku_adr2.Text = postal.LclAdrNme
                                    .txtGoirai_kokyaku_adr3.Text = postal.D62AzaChoumeNme
                                    .txtGoirai_kokyaku1_nm.Text = postal.LrgLotCliNme
                                End If
                            End If
                        End If
                    End If
                End With

            Case ucl420107M30P01V01_Value_05_031.txtGoirai_kokyaku_tel.Id
                '顧客電話番号のキーイベント
                With ucl420107M30P01V01_Value_05_031
                    'カスタムマスタから顧客情報取得
                    '1.TEL番号変換辞書使用するがONであれば　T070_SYS_CONTROL.ア=1で取得してるか
                    Dim sysControlRow As DataRow = T070SysControl.FindByPrimaryKey()

                    If sysControlRow IsNot Nothing Then
                        Dim recodeData As DataRow = T070MemberDic.GetCurrentComMemberInfo
                        Dim tel_dic_use_kbn As String = DBHelper.GetString(recodeData("tel_dic_use_kbn"))

                        ' The requester phone dictionary uses flag field3 and, like the delivery
                        ' phone case, always accepts.
                        If DBHelper.GetString(sysControlRow("field3")) = "1" And tel_dic_use_kbn = "1" AndAlso
                                .txtGoirai_kokyaku_tel.Text.Trim <> String.Empty Then

                            If Not m_IsCheckGroup Then
                                'TEL番号変換辞書呼び出し
                                Dim args As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim retVal As New TelCodeUtility.OUT_REC_TYPE_AXS_STR
                                args.Telno = .txtGoirai_kokyaku_tel.Text.Trim.Replace("(", "").Replace(")", "").Replace("-", "")
                                args.Tel_Eda = ""

                                '   「TEL番号→郵便番号等自動補てん共通処理」(42010005)呼び出し
                                ' 6 返却エラーコード : 0  -> 変換辞書取得成功
                                If TelCodeUtility.TELCDCALL(args, retVal) = 0 Then
                                    '   取得した項目を自動セットした後、次の項目確認処理へ。
                                    .txtGoirai_kokyaku_zip.Text = retVal.Post_No
                                    .txtGoirai_kokyaku1_nm.Text = retVal.Name_Kj
                                    .txtGoirai_kokyaku_adr1.Text = retVal.Adrs1_Kj
                                    .txtGoirai_kokyaku_adr2.Text = retVal.Adrs2_Kj
                                End If
                            End If

                        End If
                    End If

                End With

            ' The two Kiji cases have no body, so those fields are always accepted.
            Case Ucl420107M30P01V01_Value_061.txtKiji1_nm.Id
                '記事１
            Case Ucl420107M30P01V01_Value_061.txtKiji2_nm.Id
                '記事２
            Case Ucl420107M30P01V01_Value_02_031.txtSongaiyosyo_amn.Id
                '損害要償額
                With Ucl420107M30P01V01_Value_02_031
                    '署名・捺印を要望する場合(2)
                    If .rdoKakitome_security_sbt2.Checked = True And
                        .txtSongaiyosyo_amn.Text.Trim = "" Then

                        ' A damage amount is required while security option 2 is checked.
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", New String() {"損害要償額"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    '損害要償額上限
                    Dim shogaiyosho As Decimal = 0
                    Dim sigstgData As DataRow

                    ' The upper limit comes from CONSTANT01 of the settings row for "56" and "2".
                    ' If the row is missing, the limit stays 0.
                    sigstgData = T070SigStgMst.FindByPrimaryKey("56", "2")

                    If sigstgData IsNot Nothing Then
                        shogaiyosho = DBHelper.GetDecimal(sigstgData("CONSTANT01"))
                    End If

                    '損害要償額チェック
                    If DBHelper.GetDecimal(.txtSongaiyosyo_amn.Text) > shogaiyosho Then
                        ' The amount may equal the limit but not exceed it. With a limit of
                        ' 500000, an amount of 500001 shows E0742019218.
                        MessageBox.Show(MessageManger.GetMessage("E0742019218"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                End With

            Case Ucl420107M30P01V01_Value_01_021.txtHaisoyoteidd_ymd.Id
                '発送予定日
                If argControl.Id = Ucl420107M30P01V01_Value_01_021.txtHaisoyoteidd_ymd.Id And
                        Not Ucl420107M30P01V01_Value_01_021.txtHaisoyoteidd_ymd.Text.Trim = "" Then

                    Dim daysRow As DataRow
                    Dim sendDays As Integer

                    ' The allowed day range comes from CONSTANT01 of the settings row for "59" and
                    ' "2". Without that row the shipping date is not checked.
                    daysRow = T070SigStgMst.FindByPrimaryKey("59", "2")
                    If daysRow IsNot Nothing Then
                        sendDays = DBHelper.GetInt(daysRow("CONSTANT01"))

                        Dim sendDate As DateTime
                        If Not Ucl420107M30P01V01_Value_01_021.txtHaisoyoteidd_ymd.Text.Trim = String.Empty Then
                            With Ucl420107M30P01V01_Value_01_021
                                ' Text containing "/" is parsed as it is. Otherwise the eight
                                ' digits are formatted with "####/##/##", so yyyyMMdd becomes
                                ' yyyy/MM/dd before parsing.
                                If .txtHaisoyoteidd_ymd.Text.Contains("/") Then
                                    sendDate = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                                Else
                                    sendDate = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value).ToString("####/##/##"))
                                End If
                            End With
                        End If

                        ' Both sides are whole dates, so with a limit of 10 a date 11 days ahead
                        ' or 11 days back fails.
                        If Math.Abs((sendDate.Date - Today).Days) > sendDays Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019046", New String() {sendDays.ToString, sendDays.ToString}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If

                    End If
                End If

            Case Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Id
                '配達指定日
                If Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Text.Trim = "" Then Return True

                ' The scheduled shipping date is parsed with the same two formats as above, for
                ' comparison with the delivery date.
                Dim sendDate As DateTime
                With Ucl420107M30P01V01_Value_01_021
                    If .txtHaisoyoteidd_ymd.Text.Contains("/") Then
                        sendDate = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                    Else
                        sendDate = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value).ToString("####/##/##"))
                    End If
                End With

                ' The requested delivery date is parsed in the same way.
                Dim collectDate As DateTime
                With Ucl420107M30P01V01_Value_08_021
                    If .txtHaitatsushitei_ymd.Text.Contains("/") Then
                        collectDate = DBHelper.GetDateTime(.txtHaitatsushitei_ymd.Value)
                    Else
                        collectDate = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaitatsushitei_ymd.Value).ToString("####/##/##"))
                    End If
                End With

                ' A delivery date before the shipping date is rejected and focus returns to it.
                ' The same day is accepted.
                If collectDate.CompareTo(sendDate) < 0 Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019205", New String() {"配達希望日", "発送予定日"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Focus()
                    Return False
                End If

        End Select

        ' Reached by every case that does not return earlier and by any control with no case.
        Return True

    End Function

    Private Sub Frm420107M30P01V01_6_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Ends the address lookup engines started in Initialize. The registration paths in
        ' CheckItem restart them while the form is open.
        SearchJisBridge.ShrJIS_FinZip()
        SearchJisBridge.ShrJIS_FinJis()
        SearchJisBridge.ShrJIS_EndZip()
    End Sub

    'テンプレート関連----------------------------------'
    Private Sub cmbTemplate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbTemplate.KeyDown
        ' Left and Right are marked as not handled, so the combo box processes them as ordinary
        ' keys.
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Then
            e.Handled = False
        End If
    End Sub

    Private Sub cmbTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Index -1 comes from resets in btnClear_Click and in Initialize, so no template is
        ' opened.
        If Me.cmbTemplate.SelectedIndex = -1 Then
            Return
        End If
        ' Marks this call as a selection, which CheckItem maps to update mode.
        ProcessMode1 = 2

        ' On rejection focus goes back to the combo. The flag is then cleared so later CheckItem
        ' calls skip the template branch.
        If CheckItem(cmbTemplate) = False Then
            Call cmbTemplate.SetFocus()
        End If

        ProcessMode1 = 0
    End Sub

    Private Sub btnNewTemplate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewTemplate.Click

        ' Marks this call as a new template, which turns on the duplicate name check in CheckItem
        ' and starts in insert mode.
        ProcessMode1 = 1
        If CheckItem(cmbTemplate) = False Then
            Call cmbTemplate.SetFocus()
        End If

        ProcessMode1 = 0
    End Sub

End Class
