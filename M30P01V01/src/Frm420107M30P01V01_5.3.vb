' Sets up one label-entry form: the constructor prepares the system context and creates the
' service and function helpers, and the overridden Initialize wires up the controls. Initialize
' depends on the constructor having assigned service, because it hands that object to one of the
' user controls. It gathers each section user control's inputs into m_Controls and binds the
' template list. It also sets the starting enabled and toggle states, and hooks the change events
' that recalculate the aggregation category. Finally it starts the address search engine and
' throws if that fails.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Common
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity


Partial Public Class Frm420107M30P01V01_5

    Inherits BaseTempForm

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

#Region "メンバ変数　"

    ''' <summary>
    ''' Stays 0 if SystemContext.Initialize fails in the constructor; otherwise the constructor sets
    ''' it to 1 (new).
    ''' </summary>
    Friend ProcessMode As Integer = 0    '処理モード 0:未定義　1:新規　2:編集
    Public GroupID As Integer = 0

#End Region

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Element 0 of GetCommandLineArgs is the executable path, so a length above 1 means an
        ' argument was passed; without one, param keeps "0".
        Dim param As String = "0"
        If 1 < Environment.GetCommandLineArgs().Length Then
            param = Environment.GetCommandLineArgs()(1)
        End If

        '___ システムコンテキストの初期化 ________________________
        If Not SystemContext.Initialize() Then
            ' Returning here skips the following assignments, so ProcessMode stays 0 and service
            ' and fnc are not assigned by this constructor.
            Return
        End If

        ProcessMode = 1
        ' Both helpers receive this form instance, and Initialize later passes service on to a
        ' user control.
        service = New Svc420107M30P01V01_5(Me)
        fnc = New Fnc420107M30P01V01_5(Me)

    End Sub

    ''' <summary>
    ''' オーバーライドされた初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub Initialize()
        ' Base initialization runs first, before this form adds anything to m_Controls.
        MyBase.Initialize()

        '依存サービスのセット
        Me.Ucl420107M30P01V01_Value_041.OwnerService = service

        Me.Text = FORM_NM

        'm_Controlsへのコントロール貼り付け
        Me.m_Controls.Add(Me.cmbTemplate)
        ' Each user control's own m_Controls list is appended after cmbTemplate, so the combined
        ' collection follows the order of these calls.
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_101.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_11_011.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_01_011.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_02_021.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_031.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_131.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_141.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_041.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_051.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_061.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_151.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_07_021.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_171.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_081.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_091.m_Controls)
        Me.m_Controls.AddRange(Me.Ucl420107M30P01V01_Value_161.m_Controls)

        'テンプレート
        Me.cmbTemplate.ValueMember = "VALUE_MEMBER"
        Me.cmbTemplate.DisplayMember = "DISPLAY_MEMBER"
        Dim setumei_tbl As DataTable = T070DTplpcPlnTrxHer.GetTemplateList("1", "05")
        Me.cmbTemplate.DataSource = setumei_tbl
        ' Binding a DataSource normally selects the first row, so resetting the index to -1 leaves
        ' no template chosen at load.
        Me.cmbTemplate.SelectedIndex = -1

        '追跡番号項目の入力制御を行うため、ロード時の初期状態として使用不能とする

        Me.Ucl420107M30P01V01_Value_01_011.lblTsuiseki_no.Enabled = False
        Me.Ucl420107M30P01V01_Value_01_011.lblDaihyo_tsuiseki_no.Enabled = False
        Me.Ucl420107M30P01V01_Value_01_011.txtTsuiseki_no.Enabled = False
        Me.Ucl420107M30P01V01_Value_01_011.txtDaihyo_tsuiseki_no.Enabled = False

        '集約区分の自動設定用のイベント設定
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoMoto_sbt.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        ' CheckedChanged fires for both the radio being checked and the one being unchecked, so
        ' switching within a group calls SetHikikaekin_syuyaku_kbn twice.
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.CheckedChanged, AddressOf SetHikikaekin_syuyaku_kbn
        AddHandler Me.Ucl420107M30P01V01_Value_11_011.cmbSaki_com_member_id.SelectedIndexChanged, AddressOf SetHikikaekin_syuyaku_kbn   '決済口座がプルダウンで変更されたとき
        ' The print-label check runs when the date box loses focus, not on every keystroke.
        AddHandler Me.Ucl420107M30P01V01_Value_131.txtFukurosyuka_ymd.LostFocus, AddressOf CheckPrintLabel

        ' Only the Keep_051 toggle starts on; every other Keep toggle below starts off.
        Me.Ucl420107M30P01V01_Keep_051.SetButtonToggleState(ToggleState.IsOn)

        Me.Ucl420107M30P01V01_Keep_01_011.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_02_021.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_031.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_041.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_061.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_07_021.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_081.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_091.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_101.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_11_011.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_131.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_141.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_151.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_161.SetButtonToggleState(ToggleState.IsOff)
        Me.Ucl420107M30P01V01_Keep_171.SetButtonToggleState(ToggleState.IsOff)


        ' Every text change in this date box calls txtYmdChanged, including changes made by code.
        AddHandler Me.Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.TextChanged, AddressOf txtYmdChanged

        '住所検索UIを初期化する
        If SearchJisBridge.ShrJIS_InitZip() = -1 Then
            ' Zip initialization runs before JIS initialization, and a -1 from either aborts
            ' Initialize with an exception, so the JIS step is never attempted if the zip step
            ' fails.
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If
        If SearchJisBridge.ShrJIS_InitJis() = -1 Then
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If
    End Sub

#Region "印刷番号、印刷日時の変更に伴う払込票の再出力確認"


    ''' <summary>
    ''' Starts False for each new form instance.
    ''' </summary>
    Private printNoSourceChangeFlg As Boolean = False

#End Region

    ''' <summary>
    ''' Kept separately from ProcessMode; the constructor assigns only ProcessMode, so this field
    ''' stays 0 unless other code sets it.
    ''' </summary>
    Friend ProcessMode1 As Integer = 0

End Class
