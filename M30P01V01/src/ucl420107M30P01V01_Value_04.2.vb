' Hosts the delivery-customer input fields inside a collapsible group box. The constructor clears
' OwnerService, and the Load handler sets the honorific combo's items and default choice. It then
' adds each input control, and the buttons tied to it, to its caption label's CommandControls.
' Finally it appends the data-entry controls to m_Controls.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Libs.Z01I01V01_001.Util
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Libs.Z01I01V01_001.SharedArea
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Libs.Z01I01V01_001.App
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Libs

Partial Public Class ucl420107M30P01V01_Value_04
    Inherits Z01I01V01.Controls.CollapseGroupBox

    ''' <summary>
    ''' Created when the field initializes, so it exists before InitializeComponent runs in the
    ''' constructor; WithEvents lets Handles clauses bind to it.
    ''' </summary>
    Friend WithEvents btnTodoke_kokyaku As Z01I01V01.Controls.FunctionButton = New Z01I01V01.Controls.FunctionButton()

#Region "プロパティ"
    ''' <summary>
    ''' 所属するサービス
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property OwnerService As ServiceBase
#End Region

#Region "品代処理区分"
    ''' <summary>
    ''' ユーマメール与件一括操作モード
    ''' </summary>
    ''' <remarks>ユーマメール与件一括操作モード</remarks>
    Dim YuMailMatomeMode As Boolean = False

#End Region

#Region " コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.OwnerService = Nothing
    End Sub
#End Region

#Region " フォームロードイベント"
    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub otodoke_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Skips all population while hosted in the designer, so no items or control groupings are
        ' set up at design time.
        If DesignMode Then Return


        '敬称区分
        Me.cmbTodoke_keisho_kbn.SetItems(True)
        '初期値設定
        If Me.cmbTodoke_keisho_kbn.Items.Count > 1 Then
            ' Index 1 is the second item. With exactly one item this index would be out of range,
            ' so the guard leaves the selection unchanged in that case.
            Me.cmbTodoke_keisho_kbn.SelectedIndex = 1
        End If

        ' Every label below receives the controls laid out beside it, in screen order.
        lblTodoke_kokyaku_key_cd.CommandControls.Add(txtTodoke_kokyaku_key_cd)

        '電話番号
        lblTodoke_kokyaku_tel.CommandControls.Add(txtTodoke_kokyaku_tel)

        '郵便番号
        lblTodoke_kokyaku_zip.CommandControls.Add(txtTodoke_kokyaku_zip)
        ' The zip label groups the zip text box with both buttons for converting between zip code
        ' and address.
        lblTodoke_kokyaku_zip.CommandControls.Add(btnZipToAdr)
        lblTodoke_kokyaku_zip.CommandControls.Add(btnAdrToZip)

        '住所
        lblTodoke_kokyaku_adr.CommandControls.Add(txtTodoke_kokyaku_adr1)
        lblTodoke_kokyaku_adr.CommandControls.Add(txtTodoke_kokyaku_adr2)
        lblTodoke_kokyaku_adr.CommandControls.Add(txtTodoke_kokyaku_adr3)
        lblTodoke_kokyaku_adr.CommandControls.Add(btnTodoke_kokyaku_adr)

        '名称
        lblTodoke_kokyaku_nm.CommandControls.Add(txtTodoke_kokyaku1_nm)
        lblTodoke_kokyaku_nm.CommandControls.Add(txtTodoke_kokyaku2_nm)
        ' The honorific combo joins the name group after the two name boxes.
        lblTodoke_kokyaku_nm.CommandControls.Add(Me.cmbTodoke_keisho_kbn)

        'メールアドレス
        lblTodoke_mail1_adr.CommandControls.Add(txtTodoke_mail1_adr)

        '局留め
        lblTodoke_kyokudome_kbn.CommandControls.Add(chkTodoke_kyokudome_kbn)

        '郵便番号（郵便局名前・番号用）
        lblTodoke_kyokudome_zip.CommandControls.Add(txtTodoke_kyokudome_zip)
        ' The post-office zip group holds the text box, the search button and LinkLabel1.
        lblTodoke_kyokudome_zip.CommandControls.Add(btnSearch)
        lblTodoke_kyokudome_zip.CommandControls.Add(LinkLabel1)

        'メールサービス
        lblTodoke_kyokudomemail_kbn.CommandControls.Add(rdoTodoke_kyokudomemail_kbn0)
        ' Each mail-option label takes its pair of radio buttons, kbn0 then kbn1.
        lblTodoke_kyokudomemail_kbn.CommandControls.Add(rdoTodoke_kyokudomemail_kbn1)

        '配達通知（はがき郵便で使用）
        lblTodoke_haitatsumail_kbn.CommandControls.Add(rdoTodoke_haitatsumail_kbn0)
        lblTodoke_haitatsumail_kbn.CommandControls.Add(rdoTodoke_haitatsumail_kbn1)

        '再配達メールサービス
        lblTodoke_saihaitatsumail_kbn.CommandControls.Add(rdoTodoke_saihaitatsumail_kbn0)
        lblTodoke_saihaitatsumail_kbn.CommandControls.Add(rdoTodoke_saihaitatsumail_kbn1)

        ' Only the 18 data-entry controls go into m_Controls: text boxes, the combo, the checkbox
        ' and the radio buttons. No button or link label is added.
        m_Controls.Add(txtTodoke_kokyaku_key_cd)
        m_Controls.Add(txtTodoke_kokyaku_tel)
        m_Controls.Add(txtTodoke_kokyaku_zip)
        m_Controls.Add(txtTodoke_kokyaku_adr1)
        m_Controls.Add(txtTodoke_kokyaku_adr2)
        m_Controls.Add(txtTodoke_kokyaku_adr3)
        m_Controls.Add(txtTodoke_kokyaku1_nm)
        m_Controls.Add(txtTodoke_kokyaku2_nm)
        m_Controls.Add(cmbTodoke_keisho_kbn)
        m_Controls.Add(txtTodoke_mail1_adr)
        m_Controls.Add(chkTodoke_kyokudome_kbn)
        m_Controls.Add(txtTodoke_kyokudome_zip)
        m_Controls.Add(rdoTodoke_kyokudomemail_kbn0)
        m_Controls.Add(rdoTodoke_kyokudomemail_kbn1)
        m_Controls.Add(rdoTodoke_haitatsumail_kbn0)
        m_Controls.Add(rdoTodoke_haitatsumail_kbn1)
        m_Controls.Add(rdoTodoke_saihaitatsumail_kbn0)
        m_Controls.Add(rdoTodoke_saihaitatsumail_kbn1)

    End Sub

#End Region


End Class
