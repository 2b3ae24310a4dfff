' Windows form that sets up a template entry screen from a set of user controls. The constructor
' checks the system context and creates service, a helper that does no UI work, and fnc.
' Initialize runs after the base setup. It gathers every child control into m_Controls, binds the
' template combo box, disables the tracking-number fields and wires change handlers. It also sets
' the state of each keep button and starts the address search engine. Initialize uses service, so
' the form only works once the constructor has got past the system context check.
Partial Public Class Frm420107M30P01V01_7
    Inherits BaseTempForm


#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' 処理区分
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property ProcessMode As Integer = 0
    ''' <summary>
    ''' 初期表示時グループID
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property GroupID As Integer = 0
    ''' <summary>
    ''' 処理区分の変更フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Public printNoSourceChangeFlg As Boolean = False
    Public ProcessMode1 As Integer = 0

    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        Dim strProcessMode As String = "0"  '起動引数から処理区分を取得します 

        ' GetCommandLineArgs() puts the executable path at index 0, so index 1 is the first real
        ' argument; with no argument the value stays "0".
        If System.Environment.GetCommandLineArgs().Length > 1 Then
            strProcessMode = System.Environment.GetCommandLineArgs()(1)
        End If

        ' If the shared system context fails to initialize, the constructor returns here, so
        ' ProcessMode, service and fnc are left unassigned.
        If Not Z01I01V01.Configuration.SystemContext.Initialize() Then
            Exit Sub
        End If
        ' ProcessMode is set to the fixed value 1 once the system context is ready.
        ProcessMode = 1

        'UI操作を行わないサービス
        service = New Svc420107M30P01V01_7(Me)

        '処理区分（前処理）
        '固有関数クラスの実行
        fnc = New Fnc420107M30P01V01_7(Me)

    End Sub


    ''' <summary>
    ''' パラメータ的にThisを渡すための処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub Initialize()
        ' The base setup runs first so the form's own control list and handlers are layered on top
        ' of it.
        MyBase.Initialize()
        ' The delivery-date control gets the form's service before its controls are added to
        ' m_Controls, so it can call the service from its own logic.
        Ucl420107M30P01V01_Value_041.OwnerService = service

        '画面名を表示
        Me.Text = FORM_NM

        'コンボボックスをコントロールリストに追加する処理
        Me.m_Controls.Add(Me.cmbTemplate)

        'テキスト、チェックボックスコントロールリストを取得し設定
        '作成者、作成日時、更新者、更新日時
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_121.m_Controls)
        '追跡番号、代表追跡番号
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_01_011.m_Controls)
        '備考項目
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_02_021.m_Controls)
        'テンプレート名、使用フラグ
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_031.m_Controls)
        '標準書留
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_131.m_Controls)
        '簡易書留
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_141.m_Controls)
        '配達日時指定
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_041.m_Controls)
        '取扱事業所（旧郵便物登録局）
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_05_021.m_Controls)
        '割引料金 
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_061.m_Controls)
        '配達通知
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_151.m_Controls)
        '保険種類
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_07_021.m_Controls)
        '置き場所
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_171.m_Controls)
        '差出人郵便番号
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_081.m_Controls)
        '差出人所属
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_091.m_Controls)
        '割引条件適用
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_161.m_Controls)

        'コンボボックス
        With cmbTemplate
            '表示項目の設定
            .ValueMember = "VALUE_MEMBER"
            ' These names must match column names in the DataTable from GetTemplateList, or the
            ' combo box cannot show or return the right values.
            .DisplayMember = "DISPLAY_MEMBER"
            'データソースの設定
            Dim templateDT As DataTable = Z01I01V01.Entity.T070DTplpcPlnTrxHer.GetTemplateList("1", "07")
            ' The template list is fetched with the fixed arguments "1" and "07" each time the
            ' form initializes.
            .DataSource = templateDT
            ' Binding a data source selects the first row by default; setting -1 afterwards leaves
            ' no template selected until the user picks one.
            .SelectedIndex = -1
        End With

        ' Both tracking-number labels and text boxes are disabled, so these values can be shown
        ' but not typed in.
        Me.Ucl420107M30P01V01_Value_01_011.lblTsuiseki_no.Enabled = False
        Me.Ucl420107M30P01V01_Value_01_011.lblDaihyo_tsuiseki_no.Enabled = False
        Me.Ucl420107M30P01V01_Value_01_011.txtTsuiseki_no.Enabled = False
        Me.Ucl420107M30P01V01_Value_01_011.txtDaihyo_tsuiseki_no.Enabled = False

        ' All six radio buttons, three here and three in the insurance control, share
        ' SetHikikaekin_syuyaku_kbn. Switching a radio button raises CheckedChanged on both the
        ' button losing the check and the one gaining it, so the handler runs twice per switch.
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoMoto_sbt.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn

        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn

        ' Only the first checkbox in the handling-office control gets a handler in this setup.
        AddHandler Me.Ucl420107M30P01V01_Value_05_021.chkGoirai_syuka_doitsu_kbn1.CheckedChanged, AddressOf chkGoirai_syuka_doitsu_kbn1_CheckedChanged

        ' Of the keep buttons set here, only the handling-office one starts enabled; every other
        ' one listed below starts as InputDisabled.
        Me.Ucl420107M30P01V01_Keep_05_021.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputEnabled)

        Me.Ucl420107M30P01V01_Keep_01_011.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_02_021.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_031.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_041.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_061.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_07_021.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_081.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_091.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_121.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_131.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_141.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_151.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_161.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)
        Me.Ucl420107M30P01V01_Keep_171.SetButtonToggleState(LabelPrintClient.Z01I01V01.Controls.ToggleState.InputDisabled)

        '配達希望日の入力結果をチェック
        AddHandler Me.Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.TextChanged, AddressOf txtYmdChanged

        Dim sck As Long
        ' ShrJIS_InitZip returns -1 on failure, and the exception stops Initialize before the JIS
        ' engine or the later steps run.
        sck = Z01I01V01.SearchJisBridge.ShrJIS_InitZip()
        If sck = -1 Then
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If
        ' The JIS engine starts only after the postal code engine has succeeded. A -1 here also
        ' throws, so service.ShiteibasyoCheck() at the end is reached only when both engines
        ' started.
        sck = Z01I01V01.SearchJisBridge.ShrJIS_InitJis()
        If sck = -1 Then
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If

        '★1 2012/02/03 設定２対応 Start
        service.ShiteibasyoCheck()
        '★1 2012/02/03 設定２対応 End

    End Sub

End Class
