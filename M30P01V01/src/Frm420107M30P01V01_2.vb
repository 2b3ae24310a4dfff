' Runs the entry form for postal shipment templates. The user picks an existing template or names
' a new one, fills the shipment fields spread over several user controls, and then saves, updates
' or deletes the template. The form owns a Svc420107M30P01V01_2 instance for loading, defaulting,
' checks and persistence, and a Fnc420107M30P01V01_2 instance for group enabling and template-tab
' fonts; both are created in the constructor and used throughout. GroupID and ProcessMode carry
' the state: group 1 until CheckItem accepts the template combo, then group 2 with ProcessMode 1
' (insert) or 2 (update), while AcceptHeader gates the second tab. The address search engine is
' started in Initialize, released and restarted around the customer sub dialog, and released when
' the form closes.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DpcPlnTrxHer
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070MemberDic
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070CliMst
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T021PostalCodeList
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070SysControl
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.M11P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070PdtMst
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070MemberTuisekiNoWaku
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070SigStgMst

Public Class Frm420107M30P01V01_2
    Inherits BaseTempForm

#Region "定数"

    ''' <summary>
    ''' 帳票ID
    ''' </summary>
    Public Const FORM_ID As String = "420107M30P01V01"

    ''' <summary>
    ''' 帳票名
    ''' </summary>
    Public Const FORM_NM As String = "[かんたんモード]発送予定データテンプレート（郵便）"


#End Region

#Region "変数"

    ''' <summary>
    ''' The constructor creates both helpers, and only after SystemContext.Initialize succeeds.
    ''' service loads and saves template data, applies defaults and runs the print-number,
    ''' designated-place and thickness checks. fnc switches control groups and sets template-view
    ''' fonts. Almost every handler below dereferences one of them.
    ''' </summary>
    Private service As Svc420107M30P01V01_2 = Nothing
    Private fnc As Fnc420107M30P01V01_2 = Nothing

    ''' <summary>
    ''' 処理モード
    ''' テンプレート名称は既に登録しているかチェックのため
    ''' </summary>
    ''' <remarks></remarks>
    Private ProcessMode As Integer = 0

    ''' <summary>
    ''' テンプレート登録ボタンのグループ
    ''' </summary>
    ''' <remarks></remarks>
    Private GroupID As Integer = 0

    ''' <summary>
    ''' Tells CheckItem who triggered the template-combo check: 1 from btnNewTemplate_Click, 2 from
    ''' cmbTemplate_SelectedIndexChanged, 0 otherwise. Both triggers set it just before calling
    ''' CheckItem and reset it to 0 right after. A group-wide check therefore meets 0 and skips the
    ''' template logic.
    ''' </summary>
    Private ProcessMode1 As Integer = 0

#End Region

#Region "初期処理"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        Dim strResolution As String = "0"

        If Environment.GetCommandLineArgs.Length > 1 Then
            strResolution = Environment.GetCommandLineArgs(1)
        End If

        ' If the shared system context cannot be set up, the constructor returns here, before
        ' ProcessMode is set and before service and fnc are created.
        If Not Z01I01V01.Configuration.SystemContext.Initialize() Then
            Exit Sub
        End If

        ' New-template mode is the starting assumption. CheckItem later sets ProcessMode from
        ' ProcessMode1 and moves it to 2 when the selected template exists by primary key.
        ProcessMode = 1

        service = New Svc420107M30P01V01_2(Me)
        fnc = New Fnc420107M30P01V01_2(Me)

    End Sub

    ''' <summary>
    ''' フォーム初期化
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub Initialize()

        ' Base initialisation runs first. The address panel then gets the service as OwnerService
        ' before any control list is built from the panels.
        MyBase.Initialize()
        Dim dtTemplateList As Data.DataTable
        Ucl420107M30P01V01_Value_04_011.OwnerService = Me.service
        Me.Text = FORM_NM

        '----------------------------------------------------------
        ' コントロールを追加
        m_Controls.Add(cmbTemplate)
        ' m_Controls collects the controls the base form works with: the template combo first,
        ' then each panel's own m_Controls list, appended in this order.
        m_Controls.AddRange(Ucl420107M30P01V01_Value_011.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_02_011.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_031.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_04_011.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_05_011.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_07_011.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_08_011.m_Controls)
        m_Controls.AddRange(Ucl420107M30P01V01_Value_09_011.m_Controls)

        '----------------------------------------------------------
        ' デフォルトテンプレートNoコンボボックス用データ取得
        cmbTemplate.ValueMember = "VALUE_MEMBER"
        ' ValueMember and DisplayMember are set before DataSource, so the binding picks up the
        ' column names when the table is attached.
        cmbTemplate.DisplayMember = "DISPLAY_MEMBER"
        ' The same literal arguments are used when btnClear_Click rebinds the list. The "02" kind
        ' also goes to CheckDefaultTemplate, so these values have to change together.
        dtTemplateList = T070DTplpcPlnTrxHer.GetTemplateList("1", "02")
        cmbTemplate.DataSource = dtTemplateList
        ' Clearing the selection leaves the combo empty at start-up.
        ' cmbTemplate_SelectedIndexChanged exits at once on index -1.
        cmbTemplate.SelectedIndex = -1

        '----------------------------------------------------------
        '連続作成動作を設定
        Ucl420107M30P01V01_Keep_05_011.SetButtonToggleState(Z01I01V01.Controls.ToggleState.Disable)
        ' Every keep toggle starts Normal except the one on panel 05, which starts Disabled.
        Ucl420107M30P01V01_Keep_011.SetButtonToggleState(Z01I01V01.Controls.ToggleState.Normal)
        Ucl420107M30P01V01_Keep_02_011.SetButtonToggleState(Z01I01V01.Controls.ToggleState.Normal)
        Ucl420107M30P01V01_Keep_031.SetButtonToggleState(Z01I01V01.Controls.ToggleState.Normal)
        Ucl420107M30P01V01_Keep_04_011.SetButtonToggleState(Z01I01V01.Controls.ToggleState.Normal)
        Ucl420107M30P01V01_Keep_07_011.SetButtonToggleState(Z01I01V01.Controls.ToggleState.Normal)
        Ucl420107M30P01V01_Keep_08_011.SetButtonToggleState(Z01I01V01.Controls.ToggleState.Normal)
        Ucl420107M30P01V01_Keep_09_011.SetButtonToggleState(Z01I01V01.Controls.ToggleState.Normal)

        'テキストボックスのテキストが変わった時にテキストチェック
        AddHandler Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.TextChanged, AddressOf txtYmdChanged

        ' Both the zip engine and the JIS engine must start. A return value of -1 from either
        ' throws ApplicationException, so form initialisation does not finish without them.
        ' FormClosed releases them.
        If SearchJisBridge.ShrJIS_InitZip() = -1 Then
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If
        If SearchJisBridge.ShrJIS_InitJis() = -1 Then
            Throw New ApplicationException("住所検索エンジン起動エラー")
        End If


    End Sub

    ''' <summary>
    ''' 画面初期化
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitializeForm()
    
        ' Order matters here: the controls are cleared first, then header data is loaded, then
        ' group 1 is enabled, then defaults are applied. Only after that are the change handlers
        ' attached, so loading values does not fire them.
        MyBase.InitializeForm()

        '----------------------------------------------------------
        ' 画面の項目を初期化
        ClearControlsValue()


        ' This handler is attached with AddHandler rather than Handles so btnClear_Click can
        ' detach it while the combo is rebound.
        AddHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged

        '----------------------------------------------------------
        ' テンプレートヘッダデータ取得、コントロールへの値セット
        service.SetHeadData()

        '----------------------------------------------------------
        ' グループ制御
        GroupID = 1
        ' Group 1 is the template-selection stage. CheckItem raises it to 2 once a template is
        ' accepted, and btnClear_Click drops it back to 1.
        fnc.SetGroupStatus(GroupID)

        '----------------------------------------------------------
        ' サービス初期データセット
        ' 追加or更新モードに関わらず、初期値は初期データセットにて設定
        service.SetDefaultSetting(False)

        '----------------------------------------------------------
        ' 変更イベント
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt1.CheckedChanged, AddressOf SetPrintNoControl
        ' A radio raises CheckedChanged both when it is unchecked and when it is checked, so
        ' switching postal type runs SetPrintNoControl twice. Handlers on one event run in the
        ' order they were added, so the print-number refresh runs before RadioYubinChanged for the
        ' same radio.
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt2.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt3.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt5.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt6.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt7.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt8.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt9.CheckedChanged, AddressOf SetPrintNoControl

        ' Changing the identity-check radios also refreshes the print-number choices.
        ' RadioMotochakuCheckChanged is added later, so it runs after the refresh.
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoDaibiki_sbt0.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoDaibiki_sbt1.CheckedChanged, AddressOf SetPrintNoControl

        '印字時の給付無無でテンプレートにて再設定される挙動の修正
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt0.CheckedChanged, AddressOf SetPrintNoControl
        ' Every security-option radio refreshes the print numbers, and so does the add-service
        ' combo. RadioYubinChanged and RadioMotochakuCheckChanged change these controls, so those
        ' changes trigger the refresh as well.
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt1.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt2.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt3.CheckedChanged, AddressOf SetPrintNoControl
        ' This combo is also set from code (SelectedIndex -1 or SelectedValue "0") in
        ' RadioYubinChanged, and that can raise this handler again.
        AddHandler Ucl420107M30P01V01_Value_08_011.CmbAddService.SelectedIndexChanged, AddressOf SetPrintNoControl

        ' 添付書類
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt0.CheckedChanged, AddressOf SettxtSongaiyosyo_amn_Enabled
        ' Added after SetPrintNoControl on the same radios, so the damage-amount box is enabled or
        ' cleared after the print numbers are refreshed.
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt1.CheckedChanged, AddressOf SettxtSongaiyosyo_amn_Enabled
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt2.CheckedChanged, AddressOf SettxtSongaiyosyo_amn_Enabled
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt3.CheckedChanged, AddressOf SettxtSongaiyosyo_amn_Enabled

        ' 「郵便種別」変更時
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt1.CheckedChanged, AddressOf RadioYubinChanged
        ' RadioYubinChanged enables, forces or clears the dependent fields for each postal type.
        ' It runs after SetPrintNoControl for the same radio change.
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt2.CheckedChanged, AddressOf RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt3.CheckedChanged, AddressOf RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt5.CheckedChanged, AddressOf RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt6.CheckedChanged, AddressOf RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt7.CheckedChanged, AddressOf RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt8.CheckedChanged, AddressOf RadioYubinChanged
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt9.CheckedChanged, AddressOf RadioYubinChanged

        ' The product and recipient buttons open master-selection dialogs and copy the chosen row
        ' into their panel.
        AddHandler Ucl420107M30P01V01_Value_07_011.btnShohin_nm.Click, AddressOf btnShohin_nm_Click
        AddHandler Ucl420107M30P01V01_Value_04_011.btnTodoke_kokyaku.Click, AddressOf btnTodoke_kokyaku_Click

        '同時に印字チェック
        AddHandler Ucl420107M30P01V01_Value_02_011.cmbPrint_no.SelectedIndexChanged, AddressOf RadioPrintNoCheckChanged

        '本人確認チェック
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoDaibiki_sbt0.CheckedChanged, AddressOf RadioMotochakuCheckChanged
        ' Both identity-check radios call the same handler. It reads rdoDaibiki_sbt1 itself, so it
        ' does not matter which radio raised the event.
        AddHandler Ucl420107M30P01V01_Value_02_011.rdoDaibiki_sbt1.CheckedChanged, AddressOf RadioMotochakuCheckChanged


        '厚さ区分変更時
        AddHandler Ucl420107M30P01V01_Value_07_011.cmbAtsusa_kbn.SelectedIndexChanged, AddressOf cmbAtsusa_kbnChanged

        '指定場所の公表フラグ変更時
        AddHandler Ucl420107M30P01V01_Value_08_011.chkShiteibasyo_Flg.CheckedChanged, AddressOf chkShiteibasyo_FlgChanged
        ' A change of the public-place flag first runs the designated-place check and then
        ' refreshes the print numbers.
        AddHandler Ucl420107M30P01V01_Value_08_011.chkShiteibasyo_Flg.CheckedChanged, AddressOf SetPrintNoControl

        '指定場所項目チェック
        service.ShiteibasyoCheck()

    End Sub

    ''' <summary>
    ''' 本人確認変更時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RadioMotochakuCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        '本人限定受取の場合
        If Ucl420107M30P01V01_Value_02_011.rdoDaibiki_sbt1.Checked = True Then

            '署名＋印鑑を選択できない。
            Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt3.Enabled = False

            '署名＋印鑑が選択されていた場合、署名を選択状態にする。
            If Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt3.Checked = True Then
                ' Moving the check to option 0 raises CheckedChanged on the security radios, which
                ' reruns SetPrintNoControl and SettxtSongaiyosyo_amn_Enabled.
                Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt0.Checked = True
            End If

            '商品代金を入力可能にする
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Enabled = True
            ' With restricted receipt chosen, the product price and tax fields become editable,
            ' and CheckItem then applies the tax-not-above-price rule to them.
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinadai_kingaku.Enabled = True
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Enabled = True
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinashohizei_kingaku.Enabled = True

        Else

            '署名＋印鑑を選択できるようにする。
            Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt3.Enabled = True

            'テンプレートのフィールドを編集不可にする
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinadai_kingaku.IsTemplateEnable = False

            '商品代金を入力不可にする
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Enabled = False
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinadai_kingaku.Enabled = False

            'テンプレートのフィールドを編集不可にする
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinashohizei_kingaku.IsTemplateEnable = False

            '商品消費税代金を入力不可にする
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Enabled = False
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinashohizei_kingaku.Enabled = False

            ' Both amounts are reset to "0" when disabled. CheckItem accepts a pair of zeros, so a
            ' stale value cannot fail validation later.
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Text = "0"
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Text = "0"

        End If

        ' Runs in both branches, so the designated-place fields are re-checked after every
        ' identity-check change.
        service.ShiteibasyoCheck()

    End Sub

    ''' <summary>
    ''' 印字Noコントロール表示を設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetPrintNoControl(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Builds a data snapshot of the current screen through the service and hands it, with the
        ' print-number combo, back to the service to fill the allowed print numbers. It is wired
        ' to many controls and also called directly from CheckItem in new mode.
        Dim printData As T070DpcPlnTrxData = New T070DpcPlnTrxData()
        printData = service.GetDataForPrintNo()
        '印字No表示セット
        service.SetPrintNoControl(printData, Ucl420107M30P01V01_Value_02_011.cmbPrint_no)

    End Sub

    ''' <summary>
    ''' Opens the product master dialog. On OK, the returned product row fills the product panel and
    ''' the service rebuilds the product quantity list from it. Cancel leaves everything unchanged.
    ''' </summary>
    Private Sub btnShohin_nm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim subForm As New SubPdtMstForm()
        Dim pr As T070PdtMst.ProductRow = New T070PdtMst.ProductRow()
        If subForm.showSubDialog(pr) = Windows.Forms.DialogResult.OK Then
            Ucl420107M30P01V01_Value_07_011.SetValue(pr)
            service.InitShohinNm(pr)
        End If
    End Sub

    ''' <summary>
    ''' When tab 1 (the template view) becomes active, the current screen data is read through the
    ''' service and fnc applies the template-view fonts to match it. Tab 1 can only be reached once
    ''' AcceptHeader is True.
    ''' </summary>
    Private Sub TabControlEx1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlEx1.SelectedIndexChanged
        '現在の文字設定の再設定
        If TabControlEx1.SelectedIndex = 1 Then
            '初期表示値からテンプレート値用にフォント設定をする
            Dim ht As Entity.T070DTplpcPlnTrxHer.HeadRow = service.GetData() '画面データの取得
            fnc.SetTemplateViewFont(ht)
        End If
    End Sub

    ''' <summary>
    ''' Only security option 2 enables the damage-amount box. Any other option disables it and
    ''' empties the text, so CheckItem's required-amount rule applies only while option 2 is
    ''' checked.
    ''' </summary>
    Private Sub SettxtSongaiyosyo_amn_Enabled(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With Ucl420107M30P01V01_Value_02_011
            If .rdoKakitome_security_sbt2.Checked Then
                '添付書類種別＝記録付郵便物（付加給付あり）
                .txtSongaiyosyo_amn.Enabled = True
                .lblSongaiyosyo_amn.Enabled = True
            Else
                .txtSongaiyosyo_amn.Enabled = False
                .lblSongaiyosyo_amn.Enabled = False
                .txtSongaiyosyo_amn.Text = ""

            End If
        End With
    End Sub

    ''' <summary>
    ''' Enables, forces or clears the dependent controls for the checked postal type in four
    ''' branches: 5 or 6, 7 or 8, 9, and everything else, including no type checked. Forced checks
    ''' and cleared combos raise their own change events. The method ends with the designated-place
    ''' check.
    ''' </summary>
    Private Sub RadioYubinChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim isTuisekiUp As Boolean
        With Ucl420107M30P01V01_Value_02_011
            ' Types 5 and 6 lock the security, delivery-type and identity-check options to their
            ' first choice. They also disable weight, delivery date and zone, thickness,
            ' add-service and the non-standard flag.
            If (.rdoYubin_sbt5.Checked = True) Or (.rdoYubin_sbt6.Checked = True) Then
                .lblKakitome_security_sbt.Enabled = False
                .lblKakitome_security_sbt.IsTemplateEnable = False
                .rdoKakitome_security_sbt0.Checked = True
                .rdoKakitome_security_sbt0.Enabled = False
                .rdoKakitome_security_sbt1.Enabled = False
                .rdoKakitome_security_sbt2.Enabled = False
                .rdoKakitome_security_sbt3.Enabled = False

                Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_sbt.Enabled = False
                Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_sbt.IsTemplateEnable = False
                Ucl420107M30P01V01_Value_08_011.chkHaitatsushitei_sbt.Checked = False
                Ucl420107M30P01V01_Value_08_011.chkHaitatsushitei_sbt.Enabled = False

                .lblDaibiki_sbt.Enabled = False
                .lblDaibiki_sbt.IsTemplateEnable = False
                .rdoDaibiki_sbt0.Checked = True
                .rdoDaibiki_sbt0.Enabled = False
                .rdoDaibiki_sbt1.Enabled = False

                Ucl420107M30P01V01_Value_07_011.lblShohin_jyuryo_amn.Enabled = False
                Ucl420107M30P01V01_Value_07_011.lblShohin_jyuryo_amn.IsTemplateEnable = False
                Ucl420107M30P01V01_Value_07_011.txtShohin_jyuryo_amn.Enabled = False

                ' Type 5 sets the weight to "1000" and keeps panel 09's button enabled. Type 6
                ' empties the weight and disables that button. The weight box stays disabled
                ' either way.
                If .rdoYubin_sbt5.Checked Then
                    Ucl420107M30P01V01_Value_07_011.txtShohin_jyuryo_amn.Text = "1000"
                    Ucl420107M30P01V01_Value_09_011.btn.Enabled = True
                End If
                If .rdoYubin_sbt6.Checked = True Then
                    Ucl420107M30P01V01_Value_07_011.txtShohin_jyuryo_amn.Text = ""
                    Ucl420107M30P01V01_Value_09_011.btn.Enabled = False
                End If

                ' Delivery date and zone are emptied as well as disabled, so no hidden value is
                ' left for CheckItem's delivery-date checks.
                Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_zon_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_011.txtHaitatsushitei_ymd.Text = ""
                Ucl420107M30P01V01_Value_08_011.txtHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_011.btnHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_011.cmbHaitatsushitei_zon_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_011.cmbHaitatsushitei_zon_kbn.Enabled = False

                Ucl420107M30P01V01_Value_07_011.lblAtsusa_kbn.Enabled = False
                Ucl420107M30P01V01_Value_07_011.cmbAtsusa_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_07_011.cmbAtsusa_kbn.Enabled = False

                Ucl420107M30P01V01_Value_08_011.lblAddService.Enabled = False
                Ucl420107M30P01V01_Value_08_011.CmbAddService.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_011.CmbAddService.Enabled = False
                ' The non-standard flag is unchecked before it is disabled, so a disabled flag
                ' never stays checked.
                Ucl420107M30P01V01_Value_07_011.chkTeikeigaiKikakugai_Flg.Checked = False
                Ucl420107M30P01V01_Value_07_011.chkTeikeigaiKikakugai_Flg.Enabled = False
                Ucl420107M30P01V01_Value_07_011.lblTeikeigaiKikakugai_Flg.Enabled = False


            ElseIf (.rdoYubin_sbt7.Checked = True) Or (.rdoYubin_sbt8.Checked = True) Then
                ' Types 7 and 8 allow only security options 0 and 2, lock identity check to its
                ' first option, and open delivery date and zone. The delivery-type checkbox is
                ' cleared and disabled.
                .rdoKakitome_security_sbt0.Enabled = True
                .rdoKakitome_security_sbt1.Enabled = False
                .rdoKakitome_security_sbt2.Enabled = True
                .rdoKakitome_security_sbt3.Enabled = False

                .rdoDaibiki_sbt0.Checked = True
                .rdoDaibiki_sbt0.Enabled = False
                .rdoDaibiki_sbt1.Enabled = False

                Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_ymd.Enabled = True
                Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_zon_kbn.Enabled = True
                Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_sbt.Enabled = False
                Ucl420107M30P01V01_Value_08_011.chkHaitatsushitei_sbt.Checked = False
                Ucl420107M30P01V01_Value_08_011.chkHaitatsushitei_sbt.Enabled = False
                Ucl420107M30P01V01_Value_08_011.txtHaitatsushitei_ymd.Enabled = True
                Ucl420107M30P01V01_Value_08_011.btnHaitatsushitei_ymd.Enabled = True
                Ucl420107M30P01V01_Value_08_011.cmbHaitatsushitei_zon_kbn.Enabled = True

                Ucl420107M30P01V01_Value_07_011.lblShohin_jyuryo_amn.Enabled = True
                ' The weight is emptied only if the box was disabled just before. Switching from
                ' type 5 to 7 drops the forced "1000"; switching from 7 to 8 keeps what the user
                ' typed.
                If Ucl420107M30P01V01_Value_07_011.txtShohin_jyuryo_amn.Enabled = False Then Ucl420107M30P01V01_Value_07_011.txtShohin_jyuryo_amn.Text = ""
                Ucl420107M30P01V01_Value_07_011.txtShohin_jyuryo_amn.Enabled = True
                Ucl420107M30P01V01_Value_09_011.btn.Enabled = True

                Ucl420107M30P01V01_Value_07_011.lblAtsusa_kbn.Enabled = False
                Ucl420107M30P01V01_Value_07_011.cmbAtsusa_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_07_011.cmbAtsusa_kbn.Enabled = False

                Ucl420107M30P01V01_Value_08_011.lblAddService.Enabled = False
                Ucl420107M30P01V01_Value_08_011.CmbAddService.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_011.CmbAddService.Enabled = False

                ' Of the 7 and 8 pair, only type 8 allows the non-standard flag. Type 7 unchecks
                ' and disables it.
                If .rdoYubin_sbt8.Checked = True Then
                    Ucl420107M30P01V01_Value_07_011.chkTeikeigaiKikakugai_Flg.Enabled = True
                    Ucl420107M30P01V01_Value_07_011.lblTeikeigaiKikakugai_Flg.Enabled = True
                Else
                    Ucl420107M30P01V01_Value_07_011.chkTeikeigaiKikakugai_Flg.Checked = False
                    Ucl420107M30P01V01_Value_07_011.chkTeikeigaiKikakugai_Flg.Enabled = False
                    Ucl420107M30P01V01_Value_07_011.lblTeikeigaiKikakugai_Flg.Enabled = False
                End If

            ElseIf (.rdoYubin_sbt9.Checked = True) Then

                ' Type 9 locks the security and identity-check options to their first choice. It
                ' opens weight and thickness, and decides add-service availability from a rate
                ' check and the member's tracking-number allowance.
                .rdoKakitome_security_sbt0.Checked = True
                .rdoKakitome_security_sbt0.Enabled = False
                .rdoKakitome_security_sbt1.Enabled = False
                .rdoKakitome_security_sbt2.Enabled = False
                .rdoKakitome_security_sbt3.Enabled = False

                .rdoDaibiki_sbt0.Checked = True
                .rdoDaibiki_sbt0.Enabled = False
                .rdoDaibiki_sbt1.Enabled = False
                Ucl420107M30P01V01_Value_07_011.lblShohin_jyuryo_amn.Enabled = True
                If Ucl420107M30P01V01_Value_07_011.txtShohin_jyuryo_amn.Enabled = False Then Ucl420107M30P01V01_Value_07_011.txtShohin_jyuryo_amn.Text = ""
                Ucl420107M30P01V01_Value_07_011.txtShohin_jyuryo_amn.Enabled = True
                Ucl420107M30P01V01_Value_07_011.lblAtsusa_kbn.Enabled = True
                Ucl420107M30P01V01_Value_07_011.cmbAtsusa_kbn.Enabled = True

                ' The add-service combo is enabled only if the snapshot, with haitatsushitei_sbt
                ' set to "6", passes ServiceBase.CheckUnchinKahi and the member tracking row
                ' fetched with ("2", "105") has tsuiseki_no_kosu above 0. A missing row or a null
                ' count (read as 0) keeps it disabled.
                isTuisekiUp = False
                Dim printData As T070DpcPlnTrxData = New T070DpcPlnTrxData()
                printData = service.GetDataForPrintNo()
                printData.Head.haitatsushitei_sbt = "6"

                If ServiceBase.CheckUnchinKahi(printData) Then
                    Dim dt As Data.DataTable
                    dt = T070MemberTuisekiNoWaku.SelectRecord("2", "105")
                    If dt IsNot Nothing AndAlso dt.Rows.Count > 0 AndAlso Core.ReplaceNullValueAsInteger(DBHelper.GetInt(dt.Rows(0).Item("tsuiseki_no_kosu")), 0) > 0 Then
                        isTuisekiUp = True
                    End If
                End If

                ' When add-service is not allowed, its value is set to "0" before disabling. That
                ' makes the "6" test below fail, so the delivery date is cleared.
                If isTuisekiUp Then
                    Ucl420107M30P01V01_Value_08_011.lblAddService.Enabled = True
                    Ucl420107M30P01V01_Value_08_011.CmbAddService.Enabled = True
                Else
                    '追跡加算オプションの表示値を「なし」にする
                    Ucl420107M30P01V01_Value_08_011.CmbAddService.SelectedValue = "0"
                    Ucl420107M30P01V01_Value_08_011.lblAddService.Enabled = False
                    Ucl420107M30P01V01_Value_08_011.CmbAddService.Enabled = False
                End If
                Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_zon_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_011.cmbHaitatsushitei_zon_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_011.cmbHaitatsushitei_zon_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_sbt.Enabled = False
                Ucl420107M30P01V01_Value_08_011.chkHaitatsushitei_sbt.Checked = False
                Ucl420107M30P01V01_Value_08_011.chkHaitatsushitei_sbt.Enabled = False

                ' Only add-service value "6", compared after trimming, opens the delivery date.
                ' Any other value, including "0" or no selection, empties and disables it. The
                ' delivery zone is always closed for type 9.
                If DBHelper.GetString(Ucl420107M30P01V01_Value_08_011.CmbAddService.SelectedValue).Trim() = "6" Then
                    '追跡加算オプションが速達郵便物の場合
                    Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_ymd.Enabled = True
                    Ucl420107M30P01V01_Value_08_011.txtHaitatsushitei_ymd.Enabled = True
                    Ucl420107M30P01V01_Value_08_011.btnHaitatsushitei_ymd.Enabled = True
                Else
                    Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_ymd.Enabled = False
                    Ucl420107M30P01V01_Value_08_011.txtHaitatsushitei_ymd.Text = ""
                    Ucl420107M30P01V01_Value_08_011.txtHaitatsushitei_ymd.Enabled = False
                    Ucl420107M30P01V01_Value_08_011.btnHaitatsushitei_ymd.Enabled = False
                End If
                Ucl420107M30P01V01_Value_09_011.btn.Enabled = True
                Ucl420107M30P01V01_Value_07_011.chkTeikeigaiKikakugai_Flg.Checked = False
                Ucl420107M30P01V01_Value_07_011.chkTeikeigaiKikakugai_Flg.Enabled = False
                Ucl420107M30P01V01_Value_07_011.lblTeikeigaiKikakugai_Flg.Enabled = False

            Else
                ' Covers types 1, 2 and 3 and the case where no type is checked. All four security
                ' options are reopened, subject to the identity-check rule below, together with
                ' the delivery-type flag and the identity-check radios.
                .lblKakitome_security_sbt.Enabled = True
                .rdoKakitome_security_sbt0.Enabled = True
                .rdoKakitome_security_sbt1.Enabled = True
                .rdoKakitome_security_sbt2.Enabled = True
                ' This applies the same rule as RadioMotochakuCheckChanged: security option 3 is
                ' available only while identity-check option 0 is checked.
                If .rdoDaibiki_sbt0.Checked = True Then
                    .rdoKakitome_security_sbt3.Enabled = True
                Else
                    .rdoKakitome_security_sbt3.Enabled = False
                End If
                Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_sbt.Enabled = True
                Ucl420107M30P01V01_Value_08_011.chkHaitatsushitei_sbt.Enabled = True

                .lblDaibiki_sbt.Enabled = True
                .rdoDaibiki_sbt0.Enabled = True
                .rdoDaibiki_sbt1.Enabled = True

                Ucl420107M30P01V01_Value_07_011.lblShohin_jyuryo_amn.Enabled = True
                If Ucl420107M30P01V01_Value_07_011.txtShohin_jyuryo_amn.Enabled = False Then Ucl420107M30P01V01_Value_07_011.txtShohin_jyuryo_amn.Text = ""
                Ucl420107M30P01V01_Value_07_011.txtShohin_jyuryo_amn.Enabled = True
                Ucl420107M30P01V01_Value_09_011.btn.Enabled = True
                Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_011.lblHaitatsushitei_zon_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_011.txtHaitatsushitei_ymd.Text = ""
                Ucl420107M30P01V01_Value_08_011.txtHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_011.btnHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_011.cmbHaitatsushitei_zon_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_011.cmbHaitatsushitei_zon_kbn.Enabled = False

                Ucl420107M30P01V01_Value_07_011.lblAtsusa_kbn.Enabled = False
                Ucl420107M30P01V01_Value_07_011.cmbAtsusa_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_07_011.cmbAtsusa_kbn.Enabled = False

                Ucl420107M30P01V01_Value_08_011.lblAddService.Enabled = False
                Ucl420107M30P01V01_Value_08_011.CmbAddService.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_011.CmbAddService.Enabled = False
                ' Only type 3 allows the non-standard flag in this branch. Other types uncheck and
                ' disable it.
                If .rdoYubin_sbt3.Checked = True Then
                    Ucl420107M30P01V01_Value_07_011.chkTeikeigaiKikakugai_Flg.Enabled = True
                    Ucl420107M30P01V01_Value_07_011.lblTeikeigaiKikakugai_Flg.Enabled = True
                Else
                    Ucl420107M30P01V01_Value_07_011.chkTeikeigaiKikakugai_Flg.Checked = False
                    Ucl420107M30P01V01_Value_07_011.chkTeikeigaiKikakugai_Flg.Enabled = False
                    Ucl420107M30P01V01_Value_07_011.lblTeikeigaiKikakugai_Flg.Enabled = False
                End If
            End If
        End With
        ' Runs after every branch, so the designated-place fields follow the new postal type.
        service.ShiteibasyoCheck()
    End Sub

    ''' <summary>
    ''' Returns the form to its start state: values cleared through the service, group 1, a freshly
    ''' loaded template list, tab 0, no selection and AcceptHeader False. Delete and submit both
    ''' call it after a successful save.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        '----------------------------------------------------------
        ' 画面項目初期化
        service.ClearView()

        '----------------------------------------------------------
        ' グループ制御
        GroupID = 1
        fnc.SetGroupStatus(GroupID)

        '------------------------------------------------------
        'テンプレート一覧をリセット
        Dim dtTemplateList As Data.DataTable
        dtTemplateList = T070DTplpcPlnTrxHer.GetTemplateList("1", "02")
        ' The handler is detached while DataSource is replaced, so rebinding cannot select a row
        ' and run CheckItem, which would load a template.
        RemoveHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged
        cmbTemplate.DataSource = dtTemplateList
        AddHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged

        '-------------------------------------------------------
        '初期表示値を初期表示
        TabControlEx1.SelectTab(0)

        '-------------------------------------------------
        'テンプレート一覧を初期化
        AcceptHeader = False
        ' Setting index -1 after the handler is reattached raises the event, but the handler exits
        ' at once on -1.
        cmbTemplate.SelectedIndex = -1

        '初期表示にする
        Me.ScrollToControl(Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd)

    End Sub

#End Region

#Region "削除"

    ''' <summary>
    ''' 削除
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' Asks for confirmation and, on OK, deletes through the service. A successful delete
        ' resets the screen through btnClear_Click; a failed one leaves it as it is.
        Dim msgId As String = "I0742010008"
        Dim ret As DialogResult
        Dim replacements(0) As String
        replacements(0) = "入力テンプレートデータ"

        ' Button2 (Cancel) is the default, so pressing Enter does not delete.
        ret = MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If ret = DialogResult.OK Then
            Dim isSuccess As Boolean = service.DeleteData()
            If isSuccess Then
                ' 「やり直し」イベントを実行
                btnClear_Click(Nothing, Nothing)
            End If
        End If
    End Sub

#End Region

#Region "登録"

    ''' <summary>
    ''' 登録ボタンクリック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        ' The base group check must pass before anything is saved. CheckItem runs with
        ' m_IsCheckGroup set during it, which changes several of its branches.
        If Not CheckGroup() Then
            Exit Sub
        End If

        ' 登録確認メッセージ
        Dim result As Boolean = False
        Dim msgId As String
        Dim replacements(0) As String
        ' The confirmation prompt is shown only when system settings allow it; otherwise the save
        ' goes ahead as if OK had been chosen. ProcessMode 1 and 2 use different message ids.
        If Z01I01V01.Configuration.SystemContext.AllowConfirmMsg() Then

            Select Case ProcessMode

                Case 1
                    msgId = "I0742010009"
                    replacements(0) = "入力テンプレートデータ"
                    result = (MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "情報", _
                        MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK)
                Case 2
                    msgId = "I0742010010"
                    replacements(0) = "入力テンプレートデータ"
                    result = (MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "情報", _
                            MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK)
            End Select
        Else
            result = True
        End If

        ' メッセージ結果：OKの場合
        If result Then

            Dim isSuccess As Boolean = False

            ' ProcessMode picks insert (1) or update (2), as decided when CheckItem accepted the
            ' template combo.
            Select Case ProcessMode
                Case 1
                    isSuccess = service.InsertData()
                Case 2
                    isSuccess = service.UpdateData()
            End Select


            ' After a successful save, the screen is reset like the clear button. On failure the
            ' entered values stay for correction.
            If isSuccess Then
                btnClear_Click(Nothing, Nothing)
            End If

        End If

    End Sub
#End Region

#Region "キャンセル"

    ''' <summary>
    ''' キャンセル
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

#End Region

#Region "入力チェック"

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <param name="argControl"></param>
    ''' <remarks></remarks>
    Protected Overrides Function CheckItem(ByVal argControl As Controls.IControlEx) As Boolean
        ' Validates one control, chosen by its Id. Returning False rejects the input, usually
        ' after an error box. For the template combo it also loads or defaults the template and
        ' moves the form to group 2. Several cases behave differently while m_IsCheckGroup is
        ' True.
        Select Case argControl.Id
            Case cmbTemplate.Id
                ' The template logic runs only in group 1 and only when called from the combo or
                ' the new-template button (ProcessMode1 not 0). A group-wide check skips it.
                If GroupID <> 1 Then Return True
                If ProcessMode1 = 0 Then
                    Return True
                End If
                If cmbTemplate.Text.Trim = String.Empty Then
                    Dim msgId As String = "E0742019030"
                    Dim replacements(0) As String
                    replacements(0) = "テンプレート名称"
                    MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
                ' The trigger decides the mode: the new-template button means insert, a selection
                ' means update. The primary-key lookup below can still switch insert to update.
                If ProcessMode1 = 1 Then
                    ProcessMode = 1
                Else
                    ProcessMode = 2
                End If
                If ProcessMode = 1 Then
                    ' In insert mode, the typed name is compared with column 0 of every listed
                    ' template. An exact match rejects it as a duplicate before anything is
                    ' loaded.
                    For Each drvTemplate As Data.DataRowView In cmbTemplate.Items
                        If DBHelper.GetString(drvTemplate(0)).Equals(cmbTemplate.Text) Then
                            Dim msgId As String = "E0742019007"
                            MessageBox.Show(MessageManger.GetMessage(msgId), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    Next
                End If

                '----------------------------------------------------------
                ' テンプレートデータ取得
                If Not cmbTemplate.SelectedValue Is Nothing Then
                    ' The selected value is looked up by member, PC and template key. If the row
                    ' exists the mode becomes update and its values are loaded onto the screen; if
                    ' no value is selected, no lookup happens.
                    Dim CountTemp As DataRow = Nothing
                    CountTemp = T070DTplpcPlnTrxHer.FindByPrimaryKey(Z01I01V01.Configuration.SystemContext.ComMemberID, _
                        Z01I01V01.Configuration.SystemContext.ComPcID, DBHelper.GetString(cmbTemplate.SelectedValue))

                    '----------------------------------------------------------
                    ' モードチェック：新規（1）／更新（2）
                    If CountTemp IsNot Nothing Then
                        ProcessMode = 2
                    End If

                    If ProcessMode = 2 Then
                        ' 画面項目へ値セット
                        service.SetPageData()
                    End If
                End If

                ' サービス初期データセット
                service.SetDefaultSetting()

                ' After the general defaults, insert mode loads default screen data and then
                ' applies the defaults again with True, so a new template starts from those
                ' values.
                If ProcessMode = 1 Then
                    '----------------------------------------------------------
                    ' 画面項目へ値セット
                    service.SetDefaultData()

                    ' サービス初期データセット
                    ' 追加or更新モードに関わらず、初期値は初期データセットにて設定
                    service.SetDefaultSetting(True)
                End If

                '----------------------------------------------------------
                ' グループ制御
                GroupID = 2
                fnc.SetGroupStatus(GroupID)

                If ProcessMode = 2 Then
                    ' A template the service reports as a default one for kind "02" cannot be
                    ' deleted, so the delete button is disabled for it.
                    If service.CheckDefaultTemplate("02", DBHelper.GetString(cmbTemplate.SelectedValue)) Then
                        btnDelete.Enabled = False
                    End If
                End If

                ' 本人確認項目
                RadioMotochakuCheckChanged(Nothing, Nothing)

                ' The radio handlers are called directly after values are loaded, so each
                ' dependent field's enabled state matches the loaded data. The print numbers are
                ' refreshed here only in insert mode.
                If ProcessMode = 1 Then
                    SetPrintNoControl(Nothing, Nothing)
                End If

                ' 添付書類
                SettxtSongaiyosyo_amn_Enabled(Nothing, Nothing)

                ' 郵便種別項目
                RadioYubinChanged(Nothing, Nothing)

                ' 項目初期制御
                service.SetMailEnable()

                ' 同時に印字チェック
                service.SetPrintNoCheck()

                ' 営業所局留めを初期化
                Ucl420107M30P01V01_Value_04_011.CheckKyokudome()

                ' 配送予定日にフォーカス
                Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.SetFocus()

                ' Setting AcceptHeader to True lets TabControlEx1_Selecting allow tab 1.
                ' btnClear_Click sets it back to False.
                AcceptHeader = True

            ' Price field: two empty boxes pass. Otherwise both are read as integers. A zero pair
            ' passes, a zero price passes, and a tax above the price fails. For example, price
            ' 1000 with tax 1100 fails, and price 1000 with tax 1000 passes.
            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Id
                With Ucl420107M30P01V01_Value_031
                    If .txtDaibiki_shinadai_kingaku.Text = String.Empty And .txtDaibiki_shinashohizei_kingaku.Text = String.Empty Then
                        Return True
                    End If

                    Dim intNum1 As Integer = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                    Dim intNum2 As Integer = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)

                    If (intNum1 = 0 And intNum2 = 0) Then

                    ElseIf (intNum1 = 0) Then

                    ElseIf (intNum2 > intNum1) Then
                        '商品消費税額は商品代金額以下にて入力して下さい。
                        MessageBox.Show(MessageManger.GetMessage("E0742019024"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                End With

            ' Tax field: unlike the price case, a zero price is not exempt. Price 0 with tax 500
            ' passes when checked from the price box but fails here, because 500 > 0.
            Case Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Id
                With Ucl420107M30P01V01_Value_031
                    If .txtDaibiki_shinadai_kingaku.Text = String.Empty And .txtDaibiki_shinashohizei_kingaku.Text = String.Empty Then
                        Return True
                    End If

                    Dim intNum1 As Integer = DBHelper.GetInt(.txtDaibiki_shinadai_kingaku.Text)
                    Dim intNum2 As Integer = DBHelper.GetInt(.txtDaibiki_shinashohizei_kingaku.Text)

                    If (intNum1 = 0 And intNum2 = 0) Then

                    ElseIf (intNum2 > intNum1) Then
                        '商品消費税額は商品代金額以下にて入力して下さい。
                        MessageBox.Show(MessageManger.GetMessage("E0742019024"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With

            ' While m_IsCheckGroup is True and the text still equals the stored product name, the
            ' product is taken as already resolved. Clearing the text clears the whole product
            ' panel and passes.
            Case Ucl420107M30P01V01_Value_07_011.txtShohin_nm.Id

                If m_IsCheckGroup Then
                    With Ucl420107M30P01V01_Value_07_011
                        If .shohin_nm = .txtShohin_nm.Text Then
                            Return True
                        End If
                    End With
                End If

                '商品チェック
                With Ucl420107M30P01V01_Value_07_011
                    ' 入力チェック
                    If .txtShohin_nm.Text.Trim = String.Empty Then
                        .ClearView()
                        Return True
                    End If
                    ' Interactive path: the product master is searched by name prefix. No hit
                    ' keeps the typed name as a free-text product with the other values cleared.
                    ' One hit is applied directly. Several hits open the product dialog unless a
                    ' product code is already set.
                    If Not m_IsCheckGroup Then
                        '前方一致でマスタを取得
                        Dim dt As DataTable = GetShohinDataFromName(.txtShohin_nm.Text)
                        If dt.Rows.Count <= 0 Then
                            .ClearValue()
                            .shohin_nm = .txtShohin_nm.Text
                        End If

                        If dt.Rows.Count > 0 Then
                            Dim pr As T070PdtMst.ProductRow = New T070PdtMst.ProductRow()
                            '取得件数が1件の場合は、値セットして返却
                            If dt.Rows.Count = 1 Then
                                pr = GetPostRow(dt.Rows(0))
                                ' Even with a single hit, the panel is filled only if
                                ' FindByPrimaryKeyNotSetShohin returns a row for that code.
                                ' Otherwise only the name is recorded and the check passes.
                                Dim drShohin As DataRow = FindByPrimaryKeyNotSetShohin(pr.shohin_cd, Nothing)
                                If drShohin Is Nothing Then
                                    Ucl420107M30P01V01_Value_07_011.shohin_nm = pr.shohin_nm
                                    Return True
                                End If
                                .SetValue(pr)
                                Dim decShohin_kakaku As Decimal
                                decShohin_kakaku = Decimal.Multiply(DBHelper.GetDecimal(pr.shohin_tanka) _
                                           , DBHelper.GetDecimal(pr.shohin_suryo))
                                ' Unit price times quantity must fit in a 32-bit Integer (at most
                                ' 2,147,483,647). For example, 100000 × 30000 = 3,000,000,000
                                ' fails. SetValue has already run by then, so the panel holds the
                                ' product even when the check fails.
                                If decShohin_kakaku > 2147483647 Then
                                    MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                End If
                                '商品数量一覧をセットする
                                service.InitShohinNm(pr)
                            Else
                                '取得件数が1件ではない場合、かつ、既に値セットしている場合、処理終了
                                If .shohin_cd <> String.Empty Then Return True
                                'サブ商品マスタ画面を起動し、その結果をコントロールに表示
                                Dim dlg As SubPdtMstForm = New SubPdtMstForm()
                                ' The dialog starts with the typed text as its search term. On OK
                                ' the chosen row fills the panel and the quantity list is rebuilt.
                                ' Cancel passes the check with the panel unchanged.
                                If dlg.showSubDialog(pr, .txtShohin_nm.Text) = Windows.Forms.DialogResult.OK Then
                                    .SetValue(pr)
                                    Dim decShohin_kakaku As Decimal
                                    decShohin_kakaku = Decimal.Multiply(DBHelper.GetDecimal(pr.shohin_tanka) _
                                                               , DBHelper.GetDecimal(pr.shohin_suryo))
                                    If decShohin_kakaku > 2147483647 Then
                                        MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Return False
                                    End If
                                    '商品数量一覧をセットする
                                    service.InitShohinNm(pr)
                                End If
                            End If
                        End If
                    Else
                        ' Group-check path: no hit asks whether to keep the name as entered (OK
                        ' passes, Cancel fails). One hit is applied without the key re-check or
                        ' the quantity-list rebuild that the interactive path performs.
                        Dim dt As DataTable = GetShohinDataFromName(.txtShohin_nm.Text)
                        If dt.Rows.Count <= 0 Then
                            .ClearValue()
                            .shohin_nm = .txtShohin_nm.Text
                            If MessageBox.Show(MessageManger.GetMessage("I0742010207"), "情報", _
                                MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                                Return True
                            Else
                                Return False
                            End If
                        End If

                        If dt.Rows.Count > 0 Then
                            Dim pr As T070PdtMst.ProductRow = New T070PdtMst.ProductRow()
                            '取得件数が1件の場合は、値セットして返却
                            If dt.Rows.Count = 1 Then
                                pr = GetPostRow(dt.Rows(0))
                                .SetValue(pr)
                                Dim decShohin_kakaku As Decimal
                                decShohin_kakaku = Decimal.Multiply(DBHelper.GetDecimal(pr.shohin_tanka) _
                                                           , DBHelper.GetDecimal(pr.shohin_suryo))
                                If decShohin_kakaku > 2147483647 Then
                                    MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                End If
                            Else
                                '取得件数が1件ではない場合、かつ、既に値セットしている場合、処理終了
                                If .shohin_cd <> String.Empty Then Return True
                                'サブ商品マスタ画面を起動し、その結果をコントロールに表示
                                Dim dlg As SubPdtMstForm = New SubPdtMstForm()
                                If dlg.showSubDialog(pr, .txtShohin_nm.Text) = Windows.Forms.DialogResult.OK Then
                                    .SetValue(pr)
                                    Dim decShohin_kakaku As Decimal
                                    decShohin_kakaku = Decimal.Multiply(DBHelper.GetDecimal(pr.shohin_tanka) _
                                                               , DBHelper.GetDecimal(pr.shohin_suryo))
                                    If decShohin_kakaku > 2147483647 Then
                                        MessageBox.Show(MessageManger.GetMessage("E0742019217"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Return False
                                    End If
                                End If
                            End If
                        End If

                    End If
                End With
            ' Recipient code: blank passes, and a group check passes without a lookup. Otherwise
            ' the customer master is searched with kind "2". A miss falls back to the phone book
            ' and then to the customer registration dialog, each allowed by system-control
            ' settings.
            Case Ucl420107M30P01V01_Value_04_011.txtTodoke_kokyaku_key_cd.Id
                With Ucl420107M30P01V01_Value_04_011
                    If .txtTodoke_kokyaku_key_cd.Text.Trim = String.Empty Then
                        'データがない場合処理終了
                        Return True
                    End If
                    If m_IsCheckGroup Then
                        Return True
                    End If

                    Dim dt As Data.DataTable = GetKokyakuData(.txtTodoke_kokyaku_key_cd.Text.Trim, "2")
                    Dim SysControlrow As DataRow = T070SysControl.FindByPrimaryKey()
                    If dt.Rows.Count <= 0 Then
                        ' Without a system-control row there is no fallback, so an unknown code is
                        ' rejected.
                        If SysControlrow Is Nothing Then
                            Dim msgId As String = "E0742019212"
                            Dim replacements(0) As String
                            replacements(0) = "お届け先の顧客コードは顧客マスタメンテナンス"
                            MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            '基本設定にない場合、エラーとする。
                            Return False
                        Else

                            'お届け先顧客コードで電話帳からの取得
                            Dim blnSearch As Boolean = False

                            Dim drMemInfo As DataRow = GetCurrentComMemberInfo()
                            Dim strKbn As String = DBHelper.GetString(drMemInfo.Item("tel_dic_use_kbn"))
                            ' The phone-book lookup runs only when system-control field5 is "1"
                            ' and the member's tel_dic_use_kbn is "1". A return value of 0 from
                            ' TELCDCALL fills zip, name and two address lines. dt stays empty in
                            ' that case, so the customer-master copy at the end does not overwrite
                            ' them.
                            If DBHelper.GetString(SysControlrow.Item("field5")) = "1" And strKbn = "1" Then
                                Dim iCrec As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim oCRec As New TelCodeUtility.OUT_REC_TYPE_AXS_STR
                                ' The code is treated as a phone number with parentheses and
                                ' hyphens removed; for example "(012)345-6789" becomes
                                ' "0123456789". The branch number is left empty.
                                iCrec.Telno = .txtTodoke_kokyaku_key_cd.Text.Trim().Replace("(", "").Replace(")", "").Replace("-", "")
                                iCrec.Tel_Eda = ""
                                If TelCodeUtility.TELCDCALL(iCrec, oCRec) = 0 Then
                                    .txtTodoke_kokyaku_zip.Text = oCRec.Post_No
                                    .txtTodoke_kokyaku1_nm.Text = oCRec.Name_Kj
                                    .txtTodoke_kokyaku_adr1.Text = oCRec.Adrs1_Kj
                                    .txtTodoke_kokyaku_adr2.Text = oCRec.Adrs2_Kj
                                    blnSearch = True
                                End If
                            End If

                            ' When the phone book gives nothing, field13 decides: any value other
                            ' than "1" rejects the code. "1" asks whether to register a new
                            ' recipient through the customer dialog.
                            If Not blnSearch Then

                                'パラメータ13項目の判定
                                If DBHelper.GetString(SysControlrow.Item("field13")) <> "1" Then
                                    Dim msgId As String = "E0742019212"
                                    Dim replacements(0) As String
                                    replacements(0) = "お届け先の顧客コードは顧客マスタメンテナンス"
                                    MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                Else
                                    Dim msgId As String = "I0742010009"
                                    Dim replacements(0) As String
                                    replacements(0) = "お届け先"
                                    Dim result As DialogResult = MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "情報", _
                                        MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                                    If result = Windows.Forms.DialogResult.Cancel Then
                                        Return False
                                    Else
                                        ' The dialog opens in recipient mode, prefilled from the
                                        ' current recipient fields, with the customer-kind
                                        ' selector disabled.
                                        Dim dlg As New Frm420107M11P01V01(1)
                                        '管理データを使用して設定
                                        dlg.Kokyaku_otodoke_sbt = True
                                        dlg.Kokyaku_key_cd = .txtTodoke_kokyaku_key_cd.Text
                                        dlg.Kokyaku1_nm = .txtTodoke_kokyaku1_nm.Text
                                        dlg.Kokyaku2_nm = .txtTodoke_kokyaku2_nm.Text
                                        dlg.Keisho_kbn = DBHelper.GetString(.cmbTodoke_keisho_kbn.SelectedValue)
                                        dlg.Kokyaku_zip = .txtTodoke_kokyaku_zip.Text
                                        dlg.Kokyaku_adr1 = .txtTodoke_kokyaku_adr1.Text
                                        dlg.Kokyaku_adr2 = .txtTodoke_kokyaku_adr2.Text
                                        dlg.Kokyaku_adr3 = .txtTodoke_kokyaku_adr3.Text
                                        dlg.Kokyaku_tel = .txtTodoke_kokyaku_tel.Text
                                        dlg.Mail1_adr = .txtTodoke_mail1_adr.Text
                                        dlg.Kokyaku_sbt_Enabled = False

                                        ' The address engines are shut down before the modal
                                        ' dialog opens and restarted after it closes, in this
                                        ' order.
                                        SearchJisBridge.ShrJIS_FinZip()
                                        SearchJisBridge.ShrJIS_FinJis()

                                        SearchJisBridge.ShrJIS_EndZip()

                                        Dim dtResult As New DataTable
                                        Dim ret As DialogResult = dlg.showSubDialog(dtResult)

                                        ' A failed restart throws rather than returning False, so
                                        ' the form cannot continue without the engines.
                                        If SearchJisBridge.ShrJIS_InitZip() = -1 Then
                                            Throw New ApplicationException("住所検索エンジン起動エラー")
                                        End If
                                        If SearchJisBridge.ShrJIS_InitJis() = -1 Then
                                            Throw New ApplicationException("住所検索エンジン起動エラー")
                                        End If

                                        ' If the dialog is cancelled, the check passes and the
                                        ' fields stay as typed.
                                        If ret = Windows.Forms.DialogResult.Cancel Then
                                            Return True
                                        End If

                                        ' The first result row supplies the code. An empty code
                                        ' means the row is applied directly; otherwise the master
                                        ' is queried again and the copy below applies it. A result
                                        ' with no rows fails the check.
                                        If dtResult.Rows.Count > 0 Then
                                            .txtTodoke_kokyaku_key_cd.Text = DBHelper.GetString(dtResult.Rows(0).Item("Kokyaku_key_cd"))
                                            If .txtTodoke_kokyaku_key_cd.Text = String.Empty Then
                                                Dim pr As T070CliMst.ProductRow = New T070CliMst.ProductRow
                                                pr = T070CliMst.ConvertDrToStructure(dtResult.Rows(0))
                                                .SetKokyakuData(pr)
                                            Else
                                                dt = GetKokyakuData(.txtTodoke_kokyaku_key_cd.Text.Trim, "2")
                                            End If
                                        Else
                                            Return False
                                        End If

                                    End If

                                End If

                            End If
                        End If
                    End If

                    '顧客コードよりデータを取得し、コントロールへ値をセット
                    If dt.Rows.Count > 0 Then
                        ' Whichever lookup produced rows, the first row is converted and copied
                        ' into the recipient fields.
                        Dim pr As T070CliMst.ProductRow = New T070CliMst.ProductRow
                        pr = T070CliMst.ConvertDrToStructure(dt.Rows(0))
                        .SetKokyakuData(pr)
                    End If
                End With

            ' Recipient zip: skipped during group checks. Mask characters "-" and "_" are removed
            ' before every length test. A blank zip is rejected, because a recipient zip is
            ' required.
            Case Ucl420107M30P01V01_Value_04_011.txtTodoke_kokyaku_zip.Id

                If m_IsCheckGroup Then
                    Return True
                End If
                '郵便番号表示
                With Ucl420107M30P01V01_Value_04_011


                    '入力チェック（郵便番号)
                    If (.txtTodoke_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "")) = String.Empty Then
                        Dim msgId As String = "E0742019030"
                        Dim replacements(0) As String
                        replacements(0) = "郵便番号"
                        MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    Else
                        ' A zip with 1 or 2 digits is rejected while the box is enabled. Three to
                        ' six digits are allowed and are not checked against the postal table.
                        If (.txtTodoke_kokyaku_zip.Enabled = True And .txtTodoke_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "").Length < 3) Then
                            Dim msgId As String = "E0742019041"
                            Dim replacements(1) As String
                            replacements(0) = "郵便番号"
                            replacements(1) = "3"
                            MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            '「数字３桁以上入力してください」メッセージ
                            Return False
                        End If
                    End If

                    ' Once seven digits are present, the code must exist in the postal table, or
                    ' it is rejected.
                    If m_IsCheckGroup OrElse .txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "").Length = 7 Then
                        Dim dtPostal As Data.DataTable = SelectDataFromPostalCode(.txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
                        If dtPostal.Rows.Count = 0 And Not (.txtTodoke_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "") = String.Empty) Then
                            Dim msgId As String = "E0742019216"
                            Dim replacements(0) As String
                            replacements(0) = "郵便番号"
                            MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                    '郵便番号より項目を取得

                    Dim strZip As String = .txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")
                    Dim row As T021PostalCodeList.PostalRow = New T021PostalCodeList.PostalRow
                    If strZip = String.Empty Then
                        Return True
                    End If
                    ' The digits are converted to a postal row. If the row has a formatted number,
                    ' that number replaces the text.
                    row = JISUtility.ConvertZipToJis(.txtTodoke_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))

                    '郵便番号表示
                    If row.PslNum <> String.Empty Then
                        .txtTodoke_kokyaku_zip.Text = row.PslNum
                    End If

                    '住所1、住所2、住所3、会社名の入力が無い場合自動セット
                    If .txtTodoke_kokyaku_adr1.Enabled Then
                        If (row.LrgLotCliNme + row.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                            If (.txtTodoke_kokyaku_adr1.Text.Trim + .txtTodoke_kokyaku_adr2.Text.Trim + .txtTodoke_kokyaku_adr3.Text.Trim).Equals(String.Empty) Then
                                .txtTodoke_kokyaku_adr1.Text = row.AllPfcNme + row.D20CtyDivWadTwnVlgNme
                                .txtTodoke_kokyaku_adr2.Text = row.LclAdrNme
                                .txtTodoke_kokyaku_adr3.Text = row.D62AzaChoumeNme
                            End If
                        Else
                            '大口事業所の郵便番号の場合会社名の項目も自動セット
                            If (.txtTodoke_kokyaku_adr1.Text.Trim + .txtTodoke_kokyaku_adr2.Text.Trim + .txtTodoke_kokyaku_adr3.Text.Trim).Equals(String.Empty) _
                            And (.txtTodoke_kokyaku1_nm.Text.Trim + .txtTodoke_kokyaku2_nm.Text.Trim).Equals(String.Empty) Then
                                .txtTodoke_kokyaku_adr1.Text = row.AllPfcNme + row.D20CtyDivWadTwnVlgNme
                                .txtTodoke_kokyaku_adr2.Text = row.LclAdrNme
                                .txtTodoke_kokyaku_adr3.Text = row.D62AzaChoumeNme
                                .txtTodoke_kokyaku1_nm.Text = row.LrgLotCliNme
                            End If
                        End If
                    End If
                End With
            ' Recipient phone: never rejects. When field6 and the member's tel_dic_use_kbn are
            ' both "1" and this is not a group check, a phone-book hit overwrites zip, name and
            ' two address lines.
            Case Ucl420107M30P01V01_Value_04_011.txtTodoke_kokyaku_tel.Id
                With Ucl420107M30P01V01_Value_04_011

                    'お届け先電話番号
                    Dim SysControlrow As DataRow = T070SysControl.FindByPrimaryKey()
                    If Not SysControlrow Is Nothing Then
                        Dim strKbn As String
                        Dim drMemInfo As DataRow = GetCurrentComMemberInfo()
                        strKbn = DBHelper.GetString(drMemInfo.Item("tel_dic_use_kbn"))
                        If DBHelper.GetString(SysControlrow.Item("field6")) = "1" And strKbn = "1" Then
                            If Not (.txtTodoke_kokyaku_tel.Text.Trim = String.Empty) AndAlso Not m_IsCheckGroup Then
                                Dim iCrec As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim oCRec As New TelCodeUtility.OUT_REC_TYPE_AXS_STR
                                iCrec.Telno = .txtTodoke_kokyaku_tel.Text.Trim().Replace("(", "").Replace(")", "").Replace("-", "")
                                iCrec.Tel_Eda = ""
                                If TelCodeUtility.TELCDCALL(iCrec, oCRec) = 0 Then
                                    .txtTodoke_kokyaku_zip.Text = oCRec.Post_No
                                    .txtTodoke_kokyaku1_nm.Text = oCRec.Name_Kj
                                    .txtTodoke_kokyaku_adr1.Text = oCRec.Adrs1_Kj
                                    .txtTodoke_kokyaku_adr2.Text = oCRec.Adrs2_Kj
                                End If
                            End If
                        End If
                    End If

                End With
                ' ご依頼主顧客コード
            Case Ucl420107M30P01V01_Value_05_011.txtGoirai_kokyaku_key_cd.Id
                ' Requester code: follows the recipient code logic with customer kind "1", using
                ' field2 for the phone-book switch and field12 for the registration fallback.
                With Ucl420107M30P01V01_Value_05_011
                    If .txtGoirai_kokyaku_key_cd.Text.Trim = String.Empty Then
                        'データがない場合処理終了
                        Return True
                    End If
                    If m_IsCheckGroup Then
                        Return True
                    End If

                    Dim dt As Data.DataTable = GetKokyakuData(.txtGoirai_kokyaku_key_cd.Text.Trim, "1")
                    Dim SysControlrow As DataRow = T070SysControl.FindByPrimaryKey()

                    ' An unknown requester code is rejected outright when no system-control row
                    ' exists.
                    If dt.Rows.Count <= 0 Then
                        If SysControlrow Is Nothing Then
                            Dim msgId As String = "E0742019212"
                            Dim replacements(0) As String
                            replacements(0) = "ご依頼主の顧客コードは顧客マスタメンテナンス"
                            MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            '基本設定にない場合、エラーとする。
                            Return False
                        Else

                            'ご依頼主の顧客コードで電話帳からの取得
                            Dim blnSearch As Boolean = False
                            Dim drMemInfo As DataRow = GetCurrentComMemberInfo()
                            Dim strKbn As String = DBHelper.GetString(drMemInfo.Item("tel_dic_use_kbn"))
                            ' A phone-book hit fills the requester's zip, name and two address
                            ' lines, and dt stays empty.
                            If DBHelper.GetString(SysControlrow.Item("field2")) = "1" And strKbn = "1" Then
                                Dim iCrec As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim oCRec As New TelCodeUtility.OUT_REC_TYPE_AXS_STR
                                iCrec.Telno = .txtGoirai_kokyaku_key_cd.Text.Trim().Replace("(", "").Replace(")", "").Replace("-", "")
                                iCrec.Tel_Eda = ""
                                If TelCodeUtility.TELCDCALL(iCrec, oCRec) = 0 Then
                                    .txtGoirai_kokyaku_zip.Text = oCRec.Post_No
                                    .txtGoirai_kokyaku1_nm.Text = oCRec.Name_Kj
                                    .txtGoirai_kokyaku_adr1.Text = oCRec.Adrs1_Kj
                                    .txtGoirai_kokyaku_adr2.Text = oCRec.Adrs2_Kj
                                    blnSearch = True
                                End If
                            End If

                            ' field12 = "1" allows registering the requester through the dialog in
                            ' requester mode. Any other value rejects the code.
                            If Not blnSearch Then

                                'パラメータ12項目の判定
                                If DBHelper.GetString(SysControlrow.Item("field12")) <> "1" Then
                                    Dim msgId As String = "E0742019212"
                                    Dim replacements(0) As String
                                    replacements(0) = "ご依頼主の顧客コードは顧客マスタメンテナンス"
                                    MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                Else
                                    Dim msgId As String = "I0742010009"
                                    Dim replacements(0) As String
                                    replacements(0) = "ご依頼主"
                                    Dim result As DialogResult = MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "情報", _
                                        MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                                    If result = Windows.Forms.DialogResult.Cancel Then
                                        Return False
                                    Else
                                        Dim dlg As New Frm420107M11P01V01(1)
                                        '管理データを使用して設定
                                        dlg.Kokyaku_goirai_sbt = True
                                        dlg.Kokyaku_key_cd = .txtGoirai_kokyaku_key_cd.Text
                                        dlg.Kokyaku1_nm = .txtGoirai_kokyaku1_nm.Text
                                        dlg.Kokyaku2_nm = .txtGoirai_kokyaku2_nm.Text
                                        dlg.Keisho_kbn = DBHelper.GetString(.cmbGoirai_keisho_kbn.SelectedValue)
                                        dlg.Kokyaku_zip = .txtGoirai_kokyaku_zip.Text
                                        dlg.Kokyaku_adr1 = .txtGoirai_kokyaku_adr1.Text
                                        dlg.Kokyaku_adr2 = .txtGoirai_kokyaku_adr2.Text
                                        dlg.Kokyaku_adr3 = .txtGoirai_kokyaku_adr3.Text
                                        dlg.Kokyaku_tel = .txtGoirai_kokyaku_tel.Text
                                        dlg.Mail1_adr = .txtGoirai_mail1_adr.Text
                                        dlg.Kokyaku_sbt_Enabled = False

                                        SearchJisBridge.ShrJIS_FinZip()
                                        SearchJisBridge.ShrJIS_FinJis()

                                        SearchJisBridge.ShrJIS_EndZip()

                                        Dim dtResult As New DataTable
                                        Dim ret As DialogResult = dlg.showSubDialog(dtResult)

                                        If SearchJisBridge.ShrJIS_InitZip() = -1 Then
                                            Throw New ApplicationException("住所検索エンジン起動エラー")
                                        End If
                                        If SearchJisBridge.ShrJIS_InitJis() = -1 Then
                                            Throw New ApplicationException("住所検索エンジン起動エラー")
                                        End If

                                        If ret = Windows.Forms.DialogResult.Cancel Then
                                            Return True
                                        End If

                                        If dtResult.Rows.Count > 0 Then
                                            .txtGoirai_kokyaku_key_cd.Text = DBHelper.GetString(dtResult.Rows(0).Item("Kokyaku_key_cd"))
                                            If .txtGoirai_kokyaku_key_cd.Text = String.Empty Then
                                                Dim pr As T070CliMst.ProductRow = New T070CliMst.ProductRow
                                                pr = T070CliMst.ConvertDrToStructure(dtResult.Rows(0))
                                                .SetKokyakuData(pr)
                                            Else
                                                dt = GetKokyakuData(.txtGoirai_kokyaku_key_cd.Text.Trim, "1")
                                            End If
                                        Else
                                            Return False
                                        End If
                                    End If

                                End If

                            End If

                        End If
                    End If

                    '顧客コードよりデータを取得し、コントロールへ値をセット
                    If dt.Rows.Count > 0 Then
                        Dim pr As T070CliMst.ProductRow = New T070CliMst.ProductRow
                        pr = T070CliMst.ConvertDrToStructure(dt.Rows(0))
                        .SetKokyakuData(pr)
                    End If
                End With

            Case Ucl420107M30P01V01_Value_04_011.txtTodoke_kyokudome_zip.Id
                With Ucl420107M30P01V01_Value_04_011
                    'データがない場合はクリア
                    If .txtTodoke_kyokudome_zip.Text.Trim = String.Empty Then
                        .ClearkyokudomeData()
                        Return True
                    End If
                    If .todoke_kyokudome_zip <> "" Then
                        Return True
                    End If

                    '郵便番号
                    Dim zrowTK As T021Office.OfficeRow = JISUtility.GetYubingyoJis(.txtTodoke_kyokudome_zip.Text)
                    ' A blank office name from the post-office lookup clears the hold fields and
                    ' rejects the zip. Otherwise the office data fills them.
                    If DBHelper.GetString(zrowTK.OBsNme).Trim = String.Empty Then
                        .ClearkyokudomeData()
                        Dim msgId As String = "E0742019004"
                        Dim replacements(0) As String
                        replacements(0) = "郵便局"
                        MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    Else
                        .SetkyokudomeData(zrowTK)
                    End If
                End With

            ' Requester zip differs from the recipient one: blank is allowed here. Only a
            ' non-blank value with 1 or 2 digits is rejected for length.
            Case Ucl420107M30P01V01_Value_05_011.txtGoirai_kokyaku_zip.Id

                If m_IsCheckGroup Then
                    Return True
                End If
                'ご依頼主郵便番号
                With Ucl420107M30P01V01_Value_05_011
                    '入力チェック（郵便番号)
                    If (.txtGoirai_kokyaku_zip.Enabled = True And .txtGoirai_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "").Length < 3 And Not .txtGoirai_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "") = "") Then
                        Dim msgId As String = "E0742019041"
                        Dim replacements(1) As String
                        replacements(0) = "郵便番号"
                        replacements(1) = "3"
                        MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        '「数字３桁以上入力してください」メッセージ
                        Return False
                    End If

                    ' A seven-digit requester zip must exist in the postal table. The address fill
                    ' that follows uses the same ordinary and large-office rules as the recipient.
                    If m_IsCheckGroup OrElse .txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "").Length = 7 Then
                        Dim dtPostal As Data.DataTable = SelectDataFromPostalCode(.txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
                        If dtPostal.Rows.Count = 0 And Not (.txtGoirai_kokyaku_zip.Text.Trim.Replace("-", "").Replace("_", "") = String.Empty) Then
                            Dim msgId As String = "E0742019216"
                            Dim replacements(0) As String
                            replacements(0) = "郵便番号"
                            MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If


                    Dim strZip As String = .txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")
                    Dim row As T021PostalCodeList.PostalRow = New T021PostalCodeList.PostalRow
                    If strZip = String.Empty Then
                        Return True
                    End If
                    row = JISUtility.ConvertZipToJis(.txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))

                    '郵便番号表示
                    If row.PslNum <> String.Empty Then
                        .txtGoirai_kokyaku_zip.Text = row.PslNum
                    End If

                    '住所1、住所2、住所3の入力が無い場合自動セット
                    If .txtGoirai_kokyaku_adr1.Enabled Then
                        If (row.LrgLotCliNme + row.LrgLotCliSglBytKanNme).Equals(String.Empty) Then
                            If (.txtGoirai_kokyaku_adr1.Text.Trim + .txtGoirai_kokyaku_adr2.Text.Trim + .txtGoirai_kokyaku_adr3.Text.Trim).Equals(String.Empty) Then
                                .txtGoirai_kokyaku_adr1.Text = row.AllPfcNme + row.D20CtyDivWadTwnVlgNme
                                .txtGoirai_kokyaku_adr2.Text = row.LclAdrNme
                                .txtGoirai_kokyaku_adr3.Text = row.D62AzaChoumeNme
                            End If
                        Else
                            '大口事業所の郵便番号の場合会社名の項目も自動セット
                            If (.txtGoirai_kokyaku_adr1.Text.Trim + .txtGoirai_kokyaku_adr2.Text.Trim + .txtGoirai_kokyaku_adr3.Text.Trim).Equals(String.Empty) _
                            And (.txtGoirai_kokyaku1_nm.Text.Trim + .txtGoirai_kokyaku2_nm.Text.Trim).Equals(String.Empty) Then
                                .txtGoirai_kokyaku_adr1.Text = row.AllPfcNme + row.D20CtyDivWadTwnVlgNme
                                .txtGoirai_kokyaku_adr2.Text = row.LclAdrNme
                                .txtGoirai_kokyaku_adr3.Text = row.D62AzaChoumeNme
                                .txtGoirai_kokyaku1_nm.Text = row.LrgLotCliNme
                            End If
                        End If
                    End If
                End With
            ' Requester phone: uses field3 as the switch. Like the recipient phone, it only fills
            ' fields and never rejects.
            Case Ucl420107M30P01V01_Value_05_011.txtGoirai_kokyaku_tel.Id
                With Ucl420107M30P01V01_Value_05_011

                    'ご依頼主電話番号
                    Dim SysControlrow As DataRow = T070SysControl.FindByPrimaryKey()
                    If Not SysControlrow Is Nothing Then
                        Dim drMemInfo As DataRow = GetCurrentComMemberInfo()
                        Dim strKbn As String = DBHelper.GetString(drMemInfo.Item("tel_dic_use_kbn"))
                        If DBHelper.GetString(SysControlrow.Item("field3")) = "1" And strKbn = "1" Then
                            If Not (.txtGoirai_kokyaku_tel.Text.Trim = String.Empty) AndAlso Not m_IsCheckGroup Then
                                Dim iCrec As New TelCodeUtility.IN_REC_TYPE_AXS_STR
                                Dim oCRec As New TelCodeUtility.OUT_REC_TYPE_AXS_STR
                                iCrec.Telno = .txtGoirai_kokyaku_tel.Text.Trim().Replace("(", "").Replace(")", "").Replace("-", "")
                                iCrec.Tel_Eda = ""
                                If TelCodeUtility.TELCDCALL(iCrec, oCRec) = 0 Then
                                    .txtGoirai_kokyaku_zip.Text = oCRec.Post_No
                                    .txtGoirai_kokyaku1_nm.Text = oCRec.Name_Kj
                                    .txtGoirai_kokyaku_adr1.Text = oCRec.Adrs1_Kj
                                    .txtGoirai_kokyaku_adr2.Text = oCRec.Adrs2_Kj
                                End If
                            End If
                        End If
                    End If

                End With
                '書留／簡易書留の損害要償額
            Case Ucl420107M30P01V01_Value_02_011.txtSongaiyosyo_amn.Id
                ' With security option 2, a damage amount is required. For every option, the
                ' amount must not exceed CONSTANT01 of setting ("56", "2").
                With Ucl420107M30P01V01_Value_02_011
                    If .rdoKakitome_security_sbt2.Checked Then
                        If .txtSongaiyosyo_amn.Text.Trim = "" Then
                            Dim msgId As String = "E0742019030"
                            Dim replacements(0) As String
                            replacements(0) = "損害要償額"
                            MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If

                    ' If that setting row is missing, the limit stays 0, so any amount above 0 is
                    ' rejected.
                    Dim drSigStg As DataRow = T070SigStgMst.FindByPrimaryKey("56", "2")
                    Dim intChk56 As Decimal = 0
                    If drSigStg IsNot Nothing Then
                        intChk56 = DBHelper.GetDecimal(drSigStg("CONSTANT01"))
                    End If

                    If DBHelper.GetDecimal(.txtSongaiyosyo_amn.Text) > intChk56 Then
                        Dim msgId As String = "E0742019218"
                        MessageBox.Show(MessageManger.GetMessage(msgId), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End With

            ' Ship date: a blank date passes. The allowed distance from today comes from
            ' CONSTANT01 of setting ("59", "2"); if that row is missing, no range check is made.
            Case Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.Id

                If argControl.Id = Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.Id _
                And Not Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.Text.Trim = "" Then
                    ' 発送予定日が当日からシグマスターシス日数を範囲外の場合エラー
                    Dim ds As DataRow = T070SigStgMst.FindByPrimaryKey("59", "2")

                    If ds IsNot Nothing Then

                        ' シグマスター数取得
                        Dim iNumY As Integer = DBHelper.GetInt(ds.Item("CONSTANT01"))

                        ' 発送予定日取得
                        Dim dtYohi As DateTime

                        If Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.Text.Trim <> String.Empty Then
                            With Ucl420107M30P01V01_Value_011

                                ' A value with "/" is parsed as is. Eight digits YYYYMMDD are
                                ' formatted with "####/##/##" into YYYY/MM/DD before parsing.
                                If .txtHaisoyoteidd_ymd.Text.Contains("/") Then
                                    dtYohi = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                                Else
                                    dtYohi = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value).ToString("####/##/##"))
                                End If

                            End With
                        End If

                        '↑発送予定日取得
                        If Math.Abs((dtYohi.Date - DateTime.Today).Days) > iNumY Then
                            ' The range is measured in whole calendar days in both directions.
                            ' With a limit of 3, a date 4 days ahead or 4 days back is rejected.
                            Dim msgId As String = "E0742019046"
                            Dim replacements(1) As String
                            replacements(0) = iNumY.ToString()
                            replacements(1) = iNumY.ToString()
                            MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If

                    End If

                End If

            ' Delivery date: blank passes. The comparison base is the ship date, or the current
            ' date from SqlHelper when the ship date is blank and type 9 is checked. With a blank
            ' ship date and any other type, the check passes.
            Case Ucl420107M30P01V01_Value_08_011.txtHaitatsushitei_ymd.Id
                If Ucl420107M30P01V01_Value_08_011.txtHaitatsushitei_ymd.Text.Trim = "" Then
                    Return True
                End If
                Dim dtHaisoyotei As Date

                If Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.Text.Trim = "" Then
                    If Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt9.Checked Then
                        dtHaisoyotei = SqlHelper.GetNowDate()
                    Else
                        Return True
                    End If
                Else
                    With Ucl420107M30P01V01_Value_011
                        If .txtHaisoyoteidd_ymd.Text.Contains("/") Then
                            dtHaisoyotei = DBHelper.GetDateTime(.txtHaisoyoteidd_ymd.Value)
                        Else
                            dtHaisoyotei = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaisoyoteidd_ymd.Value).ToString("####/##/##"))
                        End If
                    End With
                End If

                Dim dtHaitatsushitei As Date
                With Ucl420107M30P01V01_Value_08_011

                    If .txtHaitatsushitei_ymd.Text.Contains("/") Then
                        dtHaitatsushitei = DBHelper.GetDateTime(.txtHaitatsushitei_ymd.Value)
                    Else
                        dtHaitatsushitei = DBHelper.GetDateTime(DBHelper.GetInt(.txtHaitatsushitei_ymd.Value).ToString("####/##/##"))
                    End If
                End With

                ' For type 9, the delivery date must fall between the base date plus 2 days and
                ' plus 11 days, both ends included. For a base day D, D+1 and D+12 are rejected.
                ' On failure, focus returns to the delivery date.
                If Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt9.Checked Then
                    If dtHaitatsushitei.CompareTo(dtHaisoyotei.AddDays(2)) < 0 OrElse dtHaitatsushitei.CompareTo(dtHaisoyotei.AddDays(11)) > 0 Then
                        '配達指定日が不正です。
                        MessageBox.Show(MessageManger.GetMessage("E0742019085"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Ucl420107M30P01V01_Value_08_011.txtHaitatsushitei_ymd.Focus()
                        Return False
                    End If
                Else
                    ' For other types, only a delivery date before the ship date is rejected; the
                    ' same day is allowed.
                    If dtHaitatsushitei.CompareTo(dtHaisoyotei) < 0 Then
                        Dim msgId As String = "E0742019205"
                        Dim replacements(1) As String
                        replacements(0) = "配達希望日"
                        replacements(1) = "発送予定日"
                        MessageBox.Show(MessageManger.GetMessage(msgId, replacements), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Ucl420107M30P01V01_Value_08_011.txtHaitatsushitei_ymd.Focus()
                        Return False
                    End If
                End If


        End Select

        ' Any control without its own case, and any case that does not return early, passes.
        Return True
    End Function

    ''' <summary>
    ''' お届け先表示
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnTodoke_kokyaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the customer master dialog for kind "2". On OK, the chosen row fills the recipient
        ' fields; Cancel changes nothing.
        Dim rec As New SubCliMstForm("2")
        Dim dr As T070CliMst.ProductRow = New T070CliMst.ProductRow
        If rec.showSubDialog(dr) = Windows.Forms.DialogResult.OK Then
            Ucl420107M30P01V01_Value_04_011.SetKokyakuData(dr)
        End If
    End Sub


    Private Sub TabControlEx1_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControlEx1.Selecting

        ' Tab 1 cannot be selected until a template has been accepted (AcceptHeader True). Tab 0
        ' is always allowed.
        If AcceptHeader = False AndAlso e.TabPageIndex = 1 Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Releases the zip and JIS engines with the same three calls used before the customer dialog,
    ''' pairing with their start-up in Initialize.
    ''' </summary>
    Private Sub Frm420107M30P01V01_2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SearchJisBridge.ShrJIS_FinZip()
        SearchJisBridge.ShrJIS_FinJis()
        SearchJisBridge.ShrJIS_EndZip()
    End Sub

    Private Sub cmbTemplate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbTemplate.KeyDown
        ' Resets Handled to False for the Left and Right arrows only. Other keys keep the Handled
        ' value they arrive with.
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' テンプレートコンボボックスの選択変更時に呼ばれるメソッド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Index -1 comes from clearing or rebinding and is ignored, so no template is loaded then.
        If cmbTemplate.SelectedIndex = -1 Then Exit Sub
        ' Marks the check as selection-triggered for CheckItem. If the check fails, focus returns
        ' to the combo, and the flag is reset either way.
        ProcessMode1 = 2
        If Not CheckItem(cmbTemplate) Then
            cmbTemplate.SetFocus()
        End If
        ProcessMode1 = 0
    End Sub

    Private Sub btnNewTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewTemplate.Click
        ' Marks the check as a new-template request, so CheckItem looks for duplicate names before
        ' creating defaults. The flag is reset afterwards.
        ProcessMode1 = 1
        If Not CheckItem(cmbTemplate) Then
            cmbTemplate.SetFocus()
        End If
        ProcessMode1 = 0
    End Sub

    Public Sub txtYmdChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '発送予定日テキストボックスのテキストに変更があった時にテキストチェック
        Select Case (CType(sender, Controls.IControlEx).Id)
            Case Ucl420107M30P01V01_Value_011.txtHaisoyoteidd_ymd.Id
                ' The ship-date check runs only when the panel reports a real text change. The
                ' flag is cleared before CheckItem runs, so a change made during the check does
                ' not trigger it again.
                If Ucl420107M30P01V01_Value_011.IsTextChange Then
                    Ucl420107M30P01V01_Value_011.IsTextChange = False
                    CheckItem(CType(sender, Controls.IControlEx))
                End If

        End Select
    End Sub


    ''' <summary>
    ''' 同時に印字チェックのチェック状態により、印字No、宛名印字、封筒印字を再設定する
    ''' </summary>
    Public Sub RadioPrintNoCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        '項目初期制御
        service.SetPrintNoCheck()


    End Sub

    ''' <summary>
    ''' 指定場所の公表フラグ変更時の処理
    ''' </summary>
    Public Sub chkShiteibasyo_FlgChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        '指定場所項目チェック
        service.ShiteibasyoCheck()

    End Sub

    ''' <summary>
    ''' 厚さ区分変更時の処理
    ''' </summary>
    Public Sub cmbAtsusa_kbnChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        '厚さチェック
        service.AtsusaCheck()

    End Sub

#End Region

End Class
