' Sets up a label-entry form in three stages: the constructor initializes the system context and
' creates the service and fnc helpers, each given the form itself; Initialize registers the input
' controls, binds the template list, sets the keep toggles and starts the address search engine;
' InitializeForm clears the screen, applies header and default settings through service and fnc,
' and wires the event handlers. Initialize and InitializeForm both use the service created in the
' constructor. Several controls get two handlers for one event, and these run in the order they
' were added.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Base
Imports jp.pelrora.LabelPrintClient.Z01I01V01.SearchJisBridge
Imports Priralor.Connection

Partial Public Class Frm420107M30P01V01_4
    Inherits BaseTempForm

    ''' <summary>
    ''' Declared with Dim at class level, so it is private. It stays 0 unless the constructor gets
    ''' past system context initialization, and is then set to 1.
    ''' </summary>
    Dim ProcessMode As Integer = 0
    ''' <summary>
    ''' InitializeForm sets this to 1 and passes it to fnc.SetGroupStatus to enable or disable the
    ''' related controls.
    ''' </summary>
    Public GroupID As Integer = 0 'タブ1:0、タブ2:1
    Public ProcessMode1 As Integer = 0

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '引数取得
        Dim command As String = "0"
        ' Element 0 of GetCommandLineArgs is the executable path, so the first real argument is at
        ' index 1. With no arguments, command keeps "0".
        If System.Environment.GetCommandLineArgs.Length > 1 Then
            command = System.Environment.GetCommandLineArgs(1)
        End If

        'システムコンテキストの初期化
        Dim isOK As Boolean = Z01I01V01.Configuration.SystemContext.Initialize()
        ' On failure the constructor returns here, leaving ProcessMode at 0 and service and fnc
        ' unassigned.
        If Not isOK Then
            Exit Sub
        End If


        ProcessMode = 1 '新規

        ' 初期化処理
        service = New Svc420107M30P01V01_4(Me)
        ' Both helpers receive the form instance so they can read and set its controls.
        fnc = New Fnc420107M30P01V01_4(Me)

    End Sub
#End Region

#Region "初期処理"
    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub Initialize()
        ' Base setup runs first, before this form registers its own controls.
        MyBase.Initialize()

        ''ヘッダーからService変数を操作するための入力Serviceをセット
        Ucl420107M30P01V01_Value_041.OwnerService = Me.service

        '画面タイトル編集
        Me.Text = FORM_NM

        '入力コントロール登録
        m_Controls.Add(Me.cmbTemplate) 'テンプレート
        ' Each user control exposes its own m_Controls list. Appending them here places them in
        ' the form's list after cmbTemplate, in this call order.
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


        'コンボボックス
        cmbTemplate.ValueMember = "VALUE_MEMBER"
        ' The bound table must supply columns named VALUE_MEMBER and DISPLAY_MEMBER for the combo
        ' to resolve its values and display text.
        cmbTemplate.DisplayMember = "DISPLAY_MEMBER"

        'コンボボックスデータセット
        Dim dt As DataTable = Z01I01V01.Entity.T070DTplpcPlnTrxHer.GetTemplateList("1", "04")
        cmbTemplate.DataSource = dt
        ' Binding a DataSource selects the first row, so resetting to -1 leaves no template
        ' chosen. The template-change handler is attached only later, in InitializeForm, so
        ' neither assignment triggers it.
        cmbTemplate.SelectedIndex = -1


        '追跡No　非活性
        Me.Ucl420107M30P01V01_Value_01_021.lblTsuiseki_no.Enabled = False
        ' The tracking number label and textbox start disabled, so the value cannot be typed on
        ' this screen.
        Me.Ucl420107M30P01V01_Value_01_021.txtTsuiseki_no.Enabled = False

        'キープチェックボックス　⇒初期OFF
        ucl420107M30P01V01_Keep_05_031.SetButtonToggleState(Z01I01V01.Controls.ToggleState.Off)

        '初期値キープチェックON
        Ucl420107M30P01V01_Keep_01_021.SetButtonToggleState(Z01I01V01.Controls.ToggleState.On)
        ' Each keep toggle from here down starts On. The 05_031 toggle, set Off just above, is the
        ' only one here that starts Off.
        Ucl420107M30P01V01_Keep_02_031.SetButtonToggleState(Z01I01V01.Controls.ToggleState.On)
        Ucl420107M30P01V01_Keep_031.SetButtonToggleState(Z01I01V01.Controls.ToggleState.On)
        Ucl420107M30P01V01_Keep_041.SetButtonToggleState(Z01I01V01.Controls.ToggleState.On)
        Ucl420107M30P01V01_Keep_061.SetButtonToggleState(Z01I01V01.Controls.ToggleState.On)
        Ucl420107M30P01V01_Keep_07_031.SetButtonToggleState(Z01I01V01.Controls.ToggleState.On)
        Ucl420107M30P01V01_Keep_08_021.SetButtonToggleState(Z01I01V01.Controls.ToggleState.On)
        Ucl420107M30P01V01_Keep_09_011.SetButtonToggleState(Z01I01V01.Controls.ToggleState.On)
        Ucl420107M30P01V01_Keep_141.SetButtonToggleState(Z01I01V01.Controls.ToggleState.On)
        Ucl420107M30P01V01_Keep_151.SetButtonToggleState(Z01I01V01.Controls.ToggleState.On)
        Ucl420107M30P01V01_Keep_161.SetButtonToggleState(Z01I01V01.Controls.ToggleState.On)

        '配送予定日の変更イベント
        AddHandler Ucl420107M30P01V01_Value_01_021.txtHaisoyoteidd_ymd.TextChanged, AddressOf Me.txtYmdChanged

        '住所検索ライブラリ初期化
        If ShrJIS_InitZip() = -1 Then
            ' If either library initializer returns -1, Initialize aborts with an exception. Any
            ' other return value is accepted, and the JIS initializer runs only after the zip
            ' initializer succeeds.
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If

        If ShrJIS_InitJis() = -1 Then
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If


    End Sub
#End Region


#Region "フォーム表示処理後の処理"
    ''' <summary>
    ''' フォーム表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitializeForm()
        ' Base form setup runs first. The screen is then cleared before the template
        ' SelectedIndexChanged handler is attached, so clearing cannot run a template switch.
        MyBase.InitializeForm()

        '画面クリア
        Call ClearControlsValue()

        '選択テンプレート切り替え
        AddHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged


        'ヘッダーデフォルトセット
        Call service.SetHeadData()

        'グループインデックスセット
        GroupID = 1

        '関連するコントロールをtrue falseに
        Call fnc.SetGroupStatus(GroupID)


        '初期化処理　共通
        Call service.SetDefaultSetting(False)

        ' ****付加サービスの変更イベント***

        ' 郵便物種別StatusUpdate 
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt1.CheckedChanged, AddressOf Me.SetPrintNoControl
        ' Each postal type radio also gets RadioYubinChanged further down. Handlers run in
        ' registration order, so for one change SetPrintNoControl runs before RadioYubinChanged.
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt2.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt3.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt5.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt6.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt7.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt8.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt9.CheckedChanged, AddressOf Me.SetPrintNoControl

        ' 代引き区分、書留セキュリティ区分StatusUpdate
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoDaibiki_sbt0.CheckedChanged, AddressOf Me.SetPrintNoControl
        ' The cash-on-delivery radios also get RadioMotochakuCheckChanged further down, which runs
        ' after SetPrintNoControl for the same change.
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoDaibiki_sbt1.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt0.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt1.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt2.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt3.CheckedChanged, AddressOf Me.SetPrintNoControl

        ' 付加サービス2
        AddHandler Ucl420107M30P01V01_Value_08_021.CmbAddService.SelectedIndexChanged, AddressOf Me.SetPrintNoControl

        '商品コード
        AddHandler Ucl420107M30P01V01_Value_151.btnSetshohin_cd.Click, AddressOf btnSetshohin_cd_Click

        '届け先区分コード
        AddHandler Ucl420107M30P01V01_Value_141.btnTodoke_group_cd.Click, AddressOf btnTodoke_group_cd_Click

        ' Leave fires when focus exits the delivery group code box. It is separate from the lookup
        ' button's Click handler registered just above.
        AddHandler Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Leave, AddressOf Ucl420107M30P01V01_Value_14_txtTodoke_group_cd_Leave


        '届け先ボタン
        AddHandler Ucl420107M30P01V01_Value_041.btnTodoke_kokyaku.Click, AddressOf btnTodoke_kokyaku_Click

        '御依頼主ボタン
        AddHandler ucl420107M30P01V01_Value_05_031.btnGoirai_kokyaku.Click, AddressOf btnGoirai_kokyaku_Click


        '損害要償額の有効化
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt0.CheckedChanged, AddressOf Me.SettxtSongaiyosyo_amn_Enabled
        ' The same four security radios were given SetPrintNoControl earlier, so that handler runs
        ' first and this enablement handler runs second.
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt1.CheckedChanged, AddressOf Me.SettxtSongaiyosyo_amn_Enabled
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt2.CheckedChanged, AddressOf Me.SettxtSongaiyosyo_amn_Enabled
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt3.CheckedChanged, AddressOf Me.SettxtSongaiyosyo_amn_Enabled

        'ラジオボタン選択時の処理
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt1.CheckedChanged, AddressOf Me.RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt2.CheckedChanged, AddressOf Me.RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt3.CheckedChanged, AddressOf Me.RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt5.CheckedChanged, AddressOf Me.RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt6.CheckedChanged, AddressOf Me.RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt7.CheckedChanged, AddressOf Me.RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt8.CheckedChanged, AddressOf Me.RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt9.CheckedChanged, AddressOf Me.RadioYubinChanged

        '商品選択ボタン
        AddHandler Ucl420107M30P01V01_Value_07_031.btnShohin_nm.Click, AddressOf btnShohin_nm_Click


        '印字番号関連の有効化・無効化
        AddHandler Ucl420107M30P01V01_Value_02_031.cmbPrint_no.SelectedIndexChanged, AddressOf Me.RadioPrintNoCheckChanged
        ' Print number selection and the cash-on-delivery radios share the print-number enablement
        ' logic. The radios already have SetPrintNoControl attached, which runs before this
        ' handler.
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoDaibiki_sbt0.CheckedChanged, AddressOf Me.RadioMotochakuCheckChanged
        AddHandler Ucl420107M30P01V01_Value_02_031.rdoDaibiki_sbt1.CheckedChanged, AddressOf Me.RadioMotochakuCheckChanged


        '厚さ区分の変更時の処理
        AddHandler Ucl420107M30P01V01_Value_07_031.cmbAtsusa_kbn.SelectedIndexChanged, AddressOf Me.cmbAtsusa_kbnChanged

        '指定場所　イベント

        AddHandler Ucl420107M30P01V01_Value_08_021.chkShiteibasyo_Flg.CheckedChanged, AddressOf Me.chkShiteibasyo_FlgChanged

        ' The checkbox was registered to chkShiteibasyo_FlgChanged just above, so that handler
        ' runs before SetPrintNoControl on each change.
        AddHandler Ucl420107M30P01V01_Value_08_021.chkShiteibasyo_Flg.CheckedChanged, AddressOf Me.SetPrintNoControl

        '指定場所チェック
        service.ShiteibasyoCheck()

    End Sub
#End Region


End Class
