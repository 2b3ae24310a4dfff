' Sets up a data-entry form that gathers the key handling, event wiring and initial state of
' several nested value and keep user controls. The constructor reads the command line, initializes
' the shared system context and only then creates the service and function objects bound to this
' form. Initialize runs the base setup first and then hands the service object to one value
' control. It registers every child control for key handling, fills the template dropdown, sets
' the starting enabled and toggle states, attaches change and focus handlers, and starts the
' address search engine.
Partial Public Class Frm420107M30P01V01_3
    Inherits BaseTempForm

    ''' <summary>
    ''' Starts False, and nothing in this file changes it.
    ''' </summary>
    Protected printNoSourceChangeFlg As Boolean = False

    ''' <summary>
    ''' コンストラクタ_3
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '(開発中　規定で処理モード＝１（正式は０）)
        Dim strProcessMode As String = "0"
        'コマンドライン引数を取得
        If 2 <= System.Environment.GetCommandLineArgs().Length Then
            strProcessMode = System.Environment.GetCommandLineArgs()(1)
        End If

        'アプリケーション共通情報の初期化
        If Not Z01I01V01.Configuration.SystemContext.Initialize() Then
            ' If the system context fails to initialize, the constructor returns here, so service
            ' and fnc are never assigned and anything that uses them later finds them unset.
            Return
        End If

        '***サービスとファンクションは、システムコンテキスト初期化後に実施***
        ProcessMode = 1
        ' ProcessMode is set to 1 here, whatever value was read from the command line above.
        service = New Svc420107M30P01V01_3(Me)
        fnc = New Fnc420107M30P01V01_3(Me)

    End Sub

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub Initialize()

        MyBase.Initialize()

        ' This relies on the constructor having already created service, so Initialize must run
        ' after construction finishes.
        Ucl420107M30P01V01_Value_041.OwnerService = Me.service

        '画面の内部コードを指定します
        Me.Text = FORM_NM

        'フォームのKeyイベントの代わりにすべてのコントロールに追加
        m_Controls.Add(cmbTemplate)
        ' Each user control's own m_Controls list is merged into the form's list so the form's key
        ' handling reaches the nested inputs too.
        m_Controls.AddRange(Ucl420107M30P01V01_Value_01_011.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_02_021.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_031.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_131.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_141.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_041.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_051.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_061.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_151.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_07_021.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_171.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_081.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_091.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_161.m_Controls)

        '処理区分ドロップダウンの初期化
        cmbTemplate.ValueMember = "VALUE_MEMBER"
        cmbTemplate.DisplayMember = "DISPLAY_MEMBER"

        ' The list is loaded with the fixed arguments "1" and "03", and its columns must be named
        ' VALUE_MEMBER and DISPLAY_MEMBER to match the bindings above.
        Dim templateDt As DataTable = Z01I01V01.Entity.T070DTplpcPlnTrxHer.GetTemplateList("1", "03")
        cmbTemplate.DataSource = templateDt
        ' Setting the index to -1 after binding leaves the dropdown with no selection, so no
        ' template is applied until the user picks one.
        cmbTemplate.SelectedIndex = -1

        '画面初期状態
        Ucl420107M30P01V01_Value_01_011.lblTsuiseki_no.Enabled = False
        Ucl420107M30P01V01_Value_01_011.lblDaihyo_tsuiseki_no.Enabled = False
        Ucl420107M30P01V01_Value_01_011.txtTsuiseki_no.Enabled = False
        Ucl420107M30P01V01_Value_01_011.txtDaihyo_tsuiseki_no.Enabled = False

        ' All six radio buttons share one handler, so changing either the shipping type group or
        ' the legal type group runs the same recalculation.
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoMoto_sbt.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn


        ' Keep control 051 alone starts in ON1, and every other keep control starts in ON2.
        Ucl420107M30P01V01_Keep_051.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON1)
        Ucl420107M30P01V01_Keep_01_011.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2)
        Ucl420107M30P01V01_Keep_02_021.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2)
        Ucl420107M30P01V01_Keep_031.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2)
        Ucl420107M30P01V01_Keep_041.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2)
        Ucl420107M30P01V01_Keep_061.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2)
        Ucl420107M30P01V01_Keep_07_021.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2)
        Ucl420107M30P01V01_Keep_081.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2)
        Ucl420107M30P01V01_Keep_091.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2)
        Ucl420107M30P01V01_Keep_131.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2) '引受業務区分>=10の場合は付けられない
        Ucl420107M30P01V01_Keep_141.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2)
        Ucl420107M30P01V01_Keep_151.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2)
        Ucl420107M30P01V01_Keep_161.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2)
        Ucl420107M30P01V01_Keep_171.SetButtonToggleState(Z01I01V01.Controls.ToggleState.ON2)

        '再印字区分=０（再印字）の場合にラベルを発行する
        AddHandler Ucl420107M30P01V01_Value_131.txtFukurosyuka_ymd.LostFocus, AddressOf CheckPrintLabel

        '配達予定日時のテキストボックスに値が入力された時、再印字実行ボタンを押せるようにする
        AddHandler Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.TextChanged, AddressOf txtYmdChanged

        ' Both address search initializations must succeed. A return value of -1 from either one
        ' throws, so form initialization stops with an exception.
        If Z01I01V01.SearchJisBridge.ShrJIS_InitZip() = -1 Then
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If
        If Z01I01V01.SearchJisBridge.ShrJIS_InitJis() = -1 Then
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If

    End Sub

End Class
