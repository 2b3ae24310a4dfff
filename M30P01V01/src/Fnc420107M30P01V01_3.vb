' Sets which controls are enabled on a template-editing form, and styles that form's field buttons
' according to a template header row. The class keeps the form passed to its constructor and works
' directly on that form's controls and nested user controls. SetGroupStatus switches between two
' states. In group 1 the user picks or creates a template and the editing buttons are off. In
' group 2 template choice is locked and clear, delete and submit are on, unless the delete
' button's Parameter is "B". SetTemplateViewFont sets each field button to bold italic when the
' row holds a value for it, and to regular when it does not.
Option Strict On
Option Explicit On 

Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Const

''' <summary>
''' Fnc420107M30P01V01_3
''' </summary>
Public Class Fnc420107M30P01V01_3
    ''' <summary>
    ''' The form whose controls every method here reads and writes. It is set once in the
    ''' constructor and never replaced, so one instance always serves the same form.
    ''' </summary>
    Dim m_form As Frm420107M30P01V01_3

    ''' <summary>
    ''' Fnc420107M30P01V01_3の新しいインスタンスを初期化します。
    ''' </summary>
    ''' <param name="argForm">フォーム</param>
    Public Sub New(ByVal argForm As Frm420107M30P01V01_3)

        ' No check is made here. If Nothing is passed, the first member access through m_form in a
        ' later call raises a NullReferenceException rather than failing at construction.
        m_form = argForm
    End Sub

    ''' <summary>
    ''' 処理モードからコントロールの使用可・不可を設定
    ''' </summary>
    ''' <param name="ProcessMode">処理モード</param>
    Public Sub SetControlStatus(ByVal ProcessMode As Integer)
    End Sub

    ''' <summary>
    ''' グループから使用可否を設定
    ''' </summary>
    ''' <param name="argGroup">グループ名</param>
    Public Sub SetGroupStatus(ByVal argGroup As Integer)
        ' Only 1 and 2 are handled. Any other value matches no Case, so every control keeps
        ' whatever Enabled state it already had.
        Select Case argGroup
            '使用可否グループ１
            Case 1
                ' Group 1 is the template-selection state. The combo and the new-template button
                ' open, while delete, clear and submit close, so nothing can be changed or saved
                ' before a template is chosen.
                With m_form
                    'テンプレート
                    .cmbTemplate.Enabled = True
                    ' This stays in step with cmbTemplate: the two are enabled together here and
                    ' disabled together in group 2.
                    .btnNewTemplate.Enabled = True
                    ' Focus is requested only after the combo has been enabled, because a disabled
                    ' control cannot take focus. Moving this call above the Enabled line would
                    ' leave focus where it was.
                    .cmbTemplate.Focus()
                    '削除ボタン
                    .btnDelete.Enabled = False
                    '確定ボタン
                    .btnClear.Enabled = False
                    '登録ボタン
                    .btnSubmit.Enabled = False
                End With

                '使用可否グループ２
            Case 2
                ' Group 2 is the reverse of group 1. Template choice is locked while a template is
                ' being edited, and clear is always on so the user can leave this state.
                With m_form
                    'テンプレート
                    .cmbTemplate.Enabled = False
                    ' The new-template button is disabled together with the combo, so a second
                    ' template cannot be started over the one being edited.
                    .btnNewTemplate.Enabled = False
                    ' When Parameter is "B", delete and submit are both held off, leaving clear as
                    ' the only action. Any other value enables both. Because VB string "=" treats
                    ' Nothing as an empty string, a Parameter of Nothing also counts as not "B"
                    ' and enables them.
                    If .btnDelete.Parameter = "B" Then
                        '削除ボタン
                        .btnDelete.Enabled = False
                        '登録ボタン
                        .btnSubmit.Enabled = False
                    Else
                        '削除ボタン
                        .btnDelete.Enabled = True
                        '登録ボタン
                        .btnSubmit.Enabled = True
                    End If
                    '確定ボタン
                    .btnClear.Enabled = True
                End With
        End Select
    End Sub

    ''' <summary>
    ''' ページング状態設定
    ''' </summary>
    ''' <param name="AllCnt">総件数</param>
    ''' <param name="NowPage">現在のページ</param>
    Public Sub SetNavigationStatus(ByVal AllCnt As Integer, ByVal NowPage As Integer)
    End Sub

    ''' <summary>
    ''' テンプレート表示部分のフォント
    ''' </summary>
    ''' <param name="ProductRow">商品行</param>
    Public Overloads Sub SetTemplateViewFont(ByVal ProductRow As T070DTplpcPlnTrxHer.HeadRow)
        ' Despite its name, this font has no style flags and draws in regular type. It marks
        ' fields that take no value from the template. Both fonts are created on the first call and
        ' shared by every button below.
        Static argFontBold As New Drawing.Font("MS UI Gothic", 9.0F)
        ' This is the font for fields that do have a value. Static locals in an instance method
        ' belong to the instance, so each object of this class creates its own pair of fonts once
        ' and reuses them on later calls.
        Static argFontBoldItalic As New Drawing.Font("MS UI Gothic", 9.0F, FontStyle.Bold Or FontStyle.Italic)
        ' Each check below follows one rule: a non-empty field gives its button bold italic, and
        ' an empty one gives regular. VB's "<>" treats Nothing as equal to String.Empty, so a
        ' field holding Nothing also gives regular. For example, jyuchu_no = "" gives regular and
        ' jyuchu_no = "A1" gives bold italic.
        With m_form.Ucl420107M30P01V01_Keep_01_011

            '配送予定日
            If ProductRow.haisoyoteidd_ymd <> String.Empty Then .btnHaisoyoteidd_ymd.Font = argFontBoldItalic _
            Else .btnHaisoyoteidd_ymd.Font = argFontBold
            '出荷期限日
            If ProductRow.syukka_kigen_ymd <> String.Empty Then .btnSyukka_kigen_ymd.Font = argFontBoldItalic _
            Else .btnSyukka_kigen_ymd.Font = argFontBold
            '到着期限日
            If ProductRow.tochaku_kigen_ymd <> String.Empty Then .btnTochaku_kigen_ymd.Font = argFontBoldItalic _
            Else .btnTochaku_kigen_ymd.Font = argFontBold
            'お客様管理番号
            If ProductRow.okyakusama_kanri_no <> String.Empty Then .btnOkyakusama_kanri_no.Font = argFontBoldItalic _
            Else .btnOkyakusama_kanri_no.Font = argFontBold
            '受注№
            If ProductRow.jyuchu_no <> String.Empty Then .btnJyuchu_no.Font = argFontBoldItalic _
            Else .btnJyuchu_no.Font = argFontBold
            '追跡№
            If ProductRow.tsuiseki_no <> String.Empty Then .btnTsuiseki_no.Font = argFontBoldItalic _
            Else .btnTsuiseki_no.Font = argFontBold
            '代表追跡番号
            If ProductRow.daihyo_tsuiseki_no <> String.Empty Then .btnDaihyo_tsuiseki_no.Font = argFontBoldItalic _
            Else .btnDaihyo_tsuiseki_no.Font = argFontBold
        End With
        ' Some buttons here stand for more than one field. For motochaku_sbt = "" and daibiki_sbt
        ' = "1", the Or is True and btnMotochaku_sbt becomes bold italic. btnJyuryo_sbt is driven
        ' by field_yobi05, not by a field of its own name.
        With m_form.Ucl420107M30P01V01_Keep_02_021
            '元着払種別
            '代引種別
            If ProductRow.motochaku_sbt <> String.Empty _
               Or ProductRow.daibiki_sbt <> String.Empty Then .btnMotochaku_sbt.Font = argFontBoldItalic _
            Else .btnMotochaku_sbt.Font = argFontBold
            '書留・簡易書留区分
            If ProductRow.kakitome_security_sbt <> String.Empty Then .btnKakitome_security_sbt.Font = argFontBoldItalic _
            Else .btnKakitome_security_sbt.Font = argFontBold
            'プリント整理番号
            If ProductRow.print_no <> String.Empty Then .btnPrint_no.Font = argFontBoldItalic _
            Else .btnPrint_no.Font = argFontBold
            '送り状発行枚数
            If ProductRow.songaiyosyo_amn <> String.Empty Then .btnSongaiyosyo_amn.Font = argFontBoldItalic _
            Else .btnSongaiyosyo_amn.Font = argFontBold
            '重量サイズ区分
            If ProductRow.field_yobi05 <> String.Empty Then .btnJyuryo_sbt.Font = argFontBoldItalic _
            Else .btnJyuryo_sbt.Font = argFontBold
        End With
        ' The two cash-on-delivery amount buttons are each tied to a single field and are checked
        ' independently of each other.
        With m_form.Ucl420107M30P01V01_Keep_031
            '代引商品代金
            If ProductRow.daibiki_shinadai_kingaku <> String.Empty Then .btnDaibiki_shinadai_kingaku.Font = argFontBoldItalic _
            Else .btnDaibiki_shinadai_kingaku.Font = argFontBold
            '代引商品消費税額
            If ProductRow.daibiki_shinashohizei_kingaku <> String.Empty Then .btnDaibiki_shinashohizei_kingaku.Font = argFontBoldItalic _
            Else .btnDaibiki_shinashohizei_kingaku.Font = argFontBold
        End With
        ' The airport fare button is bold italic when any one of its three fields is non-empty,
        ' and regular only when all three are empty. The other buttons in this panel each follow
        ' one field.
        With m_form.Ucl420107M30P01V01_Keep_131
            '空港利用区分
            If ProductRow.kukoriyo_kbn <> String.Empty Then .btnKukoriyo_kbn.Font = argFontBoldItalic _
            Else .btnKukoriyo_kbn.Font = argFontBold
            '空港個別運賃
            If ProductRow.kuko_delvrydaynumutlmapIds <> String.Empty _
                Or ProductRow.kuko_delvrydaynumpslnum <> String.Empty _
                Or ProductRow.kuko_delvrydaynumobscod <> String.Empty Then .btnKuko_delvrydaynumutlmapIds.Font = argFontBoldItalic _
            Else .btnKuko_delvrydaynumutlmapIds.Font = argFontBold
            '利用便名
            If ProductRow.riyobin_nm <> String.Empty Then .btnRiyobin_nm.Font = argFontBoldItalic _
            Else .btnRiyobin_nm.Font = argFontBold
            'レジャー区分
            If ProductRow.leisure_kbn <> String.Empty Then .btnLeisure_kbn.Font = argFontBoldItalic _
            Else .btnLeisure_kbn.Font = argFontBold
            'プレー日
            If ProductRow.play_ymd <> String.Empty Then .btnPlay_ymd.Font = argFontBoldItalic _
            Else .btnPlay_ymd.Font = argFontBold
            'プレー時
            If ProductRow.play_hh <> String.Empty Then .btnPlay_hh.Font = argFontBoldItalic _
            Else .btnPlay_hh.Font = argFontBold
            '本数
            If ProductRow.club_honsu <> String.Empty Then .btnClub_honsu.Font = argFontBoldItalic _
            Else .btnClub_honsu.Font = argFontBold
            '代理店出荷日
            If ProductRow.fukurosyuka_ymd <> String.Empty Then .btnFukurosyuka_ymd.Font = argFontBoldItalic _
            Else .btnFukurosyuka_ymd.Font = argFontBold
        End With
        With m_form.Ucl420107M30P01V01_Keep_141
            '集荷／届けグループ
            If ProductRow.todoke_group_cd <> String.Empty Then .btnTodoke_group_cd.Font = argFontBoldItalic _
            Else .btnTodoke_group_cd.Font = argFontBold
        End With
        ' Delivery-side fields. The address button combines adr1 to adr3 and the name button
        ' combines the two name fields, each with Or. So a row holding only adr3 = "X" still makes
        ' btnTodoke_kokyaku_adr bold italic.
        With m_form.Ucl420107M30P01V01_Keep_041
            '顧客郵便番号（ハイフンあり）
            If ProductRow.todoke_kokyaku_zip <> String.Empty Then .btnTodoke_kokyaku_zip.Font = argFontBoldItalic _
            Else .btnTodoke_kokyaku_zip.Font = argFontBold
            '顧客住所１～３（スペース区切り）
            If ProductRow.todoke_kokyaku_adr1 <> String.Empty _
                Or ProductRow.todoke_kokyaku_adr2 <> String.Empty _
                Or ProductRow.todoke_kokyaku_adr3 <> String.Empty Then .btnTodoke_kokyaku_adr.Font = argFontBoldItalic _
            Else .btnTodoke_kokyaku_adr.Font = argFontBold
            '顧客名１～２（スペース区切り）
            If ProductRow.todoke_kokyaku1_nm <> String.Empty _
                Or ProductRow.todoke_kokyaku2_nm <> String.Empty Then .btnTodoke_kokyaku_nm.Font = argFontBoldItalic _
            Else .btnTodoke_kokyaku_nm.Font = argFontBold
            '敬称区分
            If ProductRow.todoke_keisho_kbn <> String.Empty Then .btnTodoke_keisho_kbn.Font = argFontBoldItalic _
            Else .btnTodoke_keisho_kbn.Font = argFontBold
            '顧客コード
            If ProductRow.todoke_kokyaku_key_cd <> String.Empty Then .btnTodoke_kokyaku_key_cd.Font = argFontBoldItalic _
            Else .btnTodoke_kokyaku_key_cd.Font = argFontBold
            '顧客電話番号
            If ProductRow.todoke_kokyaku_tel <> String.Empty Then .btnTodoke_kokyaku_tel.Font = argFontBoldItalic _
            Else .btnTodoke_kokyaku_tel.Font = argFontBold
            'メールアドレス
            If ProductRow.todoke_mail1_adr <> String.Empty Then .btnTodoke_mail1_adr.Font = argFontBoldItalic _
            Else .btnTodoke_mail1_adr.Font = argFontBold
            '配達凍結区分
            If ProductRow.todoke_kyokudomemail_kbn <> String.Empty Then .btnTodoke_kyokudomemail_kbn.Font = argFontBoldItalic _
            Else .btnTodoke_kyokudomemail_kbn.Font = argFontBold
            '局留区分
            If ProductRow.todoke_kyokudome_kbn <> String.Empty Then .btnTodoke_kyokudome_kbn.Font = argFontBoldItalic _
            Else .btnTodoke_kyokudome_kbn.Font = argFontBold
            '局留郵便番号
            If ProductRow.todoke_kyokudome_zip <> String.Empty Then .btnTodoke_kyokudome_zip.Font = argFontBoldItalic _
            Else .btnTodoke_kyokudome_zip.Font = argFontBold
            '配達完了メール送信区分
            If ProductRow.todoke_haitatsumail_kbn <> String.Empty Then .btnTodoke_haitatsumail_kbn.Font = argFontBoldItalic _
            Else .btnTodoke_haitatsumail_kbn.Font = argFontBold
            '再配達お知らせメール送信区分
            If ProductRow.todoke_saihaitatsumail_kbn <> String.Empty Then .btnTodoke_saihaitatsumail_kbn.Font = argFontBoldItalic _
            Else .btnTodoke_saihaitatsumail_kbn.Font = argFontBold
        End With
        ' This mirrors the delivery-side panel for the goirai_ fields, with the same three-field
        ' address and two-field name rules. It adds further buttons for the second mail address
        ' and the notification flags.
        With m_form.Ucl420107M30P01V01_Keep_051
            'ご依頼主利用同一区分
            If ProductRow.goirai_riyo_doitsu_kbn <> String.Empty Then .btnGoirai_riyo_doitsu_kbn.Font = argFontBoldItalic _
            Else .btnGoirai_riyo_doitsu_kbn.Font = argFontBold
            '顧客郵便番号（ハイフンあり）
            If ProductRow.goirai_kokyaku_zip <> String.Empty Then .btnGoirai_kokyaku_zip.Font = argFontBoldItalic _
            Else .btnGoirai_kokyaku_zip.Font = argFontBold
            '顧客住所１～３（スペース区切り）
            If ProductRow.goirai_kokyaku_adr1 <> String.Empty _
                Or ProductRow.goirai_kokyaku_adr2 <> String.Empty _
                Or ProductRow.goirai_kokyaku_adr3 <> String.Empty Then .btnGoirai_kokyaku_adr.Font = argFontBoldItalic _
            Else .btnGoirai_kokyaku_adr.Font = argFontBold
            '顧客名１～２（スペース区切り）
            If ProductRow.goirai_kokyaku1_nm <> String.Empty _
                Or ProductRow.goirai_kokyaku2_nm <> String.Empty Then .btnGoirai_kokyaku_nm.Font = argFontBoldItalic _
            Else .btnGoirai_kokyaku_nm.Font = argFontBold
            '集取敬称区分
            If ProductRow.goirai_keisho_kbn <> String.Empty Then .btngoirai_keisho_kbn.Font = argFontBoldItalic _
            Else .btngoirai_keisho_kbn.Font = argFontBold
            '顧客コード
            If ProductRow.goirai_kokyaku_key_cd <> String.Empty Then .btnGoirai_kokyaku_key_cd.Font = argFontBoldItalic _
            Else .btnGoirai_kokyaku_key_cd.Font = argFontBold
            '顧客電話番号
            If ProductRow.goirai_kokyaku_tel <> String.Empty Then .btnGoirai_kokyaku_tel.Font = argFontBoldItalic _
            Else .btnGoirai_kokyaku_tel.Font = argFontBold
            'メールアドレス
            If ProductRow.goirai_mail1_adr <> String.Empty Then .btnGoirai_mail1_adr.Font = argFontBoldItalic _
            Else .btnGoirai_mail1_adr.Font = argFontBold
            '携帯電話メールアドレス
            If ProductRow.goirai_mail2_adr <> String.Empty Then .btnGoirai_mail2_adr.Font = argFontBoldItalic _
            Else .btnGoirai_mail2_adr.Font = argFontBold
            'ご依頼主メール送信区分
            If ProductRow.goirai_todokemail_kbn <> String.Empty Then .btnGoirai_todokemail_kbn.Font = argFontBoldItalic _
            Else .btnGoirai_todokemail_kbn.Font = argFontBold
            'ご依頼主は書簡区分
            If ProductRow.goirai_todokehagaki_kbn <> String.Empty Then .btnGoirai_todokehagaki_kbn.Font = argFontBoldItalic _
            Else .btnGoirai_todokehagaki_kbn.Font = argFontBold
        End With
        ' Each of the two article buttons follows its own kiji field, with no combining.
        With m_form.Ucl420107M30P01V01_Keep_061
            'お知らせメール記事1
            If ProductRow.kiji1_nm <> String.Empty Then .btnKiji1_nm.Font = argFontBoldItalic _
            Else .btnKiji1_nm.Font = argFontBold
            'お知らせメール記事2
            If ProductRow.kiji2_nm <> String.Empty Then .btnKiji2_nm.Font = argFontBoldItalic _
            Else .btnKiji2_nm.Font = argFontBold
        End With
        ' Here btnSetshohin_cd follows the header field setshohin_cd. The button of the same name
        ' on Keep_171 further down follows the row's detail count instead.
        With m_form.Ucl420107M30P01V01_Keep_151
            'セット商品コード
            If ProductRow.setshohin_cd <> String.Empty Then .btnSetshohin_cd.Font = argFontBoldItalic _
            Else .btnSetshohin_cd.Font = argFontBold
            'セット商品区分
            If ProductRow.setshohin_kbn <> String.Empty Then .btnSetshohin_kbn.Font = argFontBoldItalic _
            Else .btnSetshohin_kbn.Font = argFontBold
        End With
        ' Besides fonts, this panel also changes the visibility of one button and its label.
        With m_form.Ucl420107M30P01V01_Keep_07_021
            '割れ物注意区分
            If ProductRow.waremono_kbn <> String.Empty Then .btnWaremono_kbn.Font = argFontBoldItalic _
            Else .btnWaremono_kbn.Font = argFontBold
            '便乱区分
            If ProductRow.binrui_kbn <> String.Empty Then .btnBinrui_kbn.Font = argFontBoldItalic _
            Else .btnBinrui_kbn.Font = argFontBold
            '下積み厳禁区分
            If ProductRow.shitadumi_ng_kbn <> String.Empty Then .btnShitadumi_ng_kbn.Font = argFontBoldItalic _
            Else .btnShitadumi_ng_kbn.Font = argFontBold
            '生者注意区分
            If ProductRow.namamono_kbn <> String.Empty Then .btnnamamono_kbn.Font = argFontBoldItalic _
            Else .btnnamamono_kbn.Font = argFontBold
            '逆さま厳禁区分
            If ProductRow.sakasama_ng_kbn <> String.Empty Then .btnSakasama_ng_kbn.Font = argFontBoldItalic _
            Else .btnSakasama_ng_kbn.Font = argFontBold
            'ｻｲｽﾞ区分
            If ProductRow.size_kbn <> String.Empty Then .btnSize_kbn.Font = argFontBoldItalic _
            Else .btnSize_kbn.Font = argFontBold
            '制限超区分
            If ProductRow.over_25kg_kbn <> String.Empty Then .btnOver_25kg_kbn.Font = argFontBoldItalic _
            Else .btnOver_25kg_kbn.Font = argFontBold
            '保冷剤種別
            If ProductRow.horei_sbt <> String.Empty Then .btnHorei_sbt.Font = argFontBoldItalic _
            Else .btnHorei_sbt.Font = argFontBold
            '輸送個数
            If ProductRow.yuso_kosu <> String.Empty Then .btnYuso_kosu.Font = argFontBoldItalic _
            Else .btnYuso_kosu.Font = argFontBold
            '引換金表示区分
            If ProductRow.hikikaekin_syuyaku_kbn <> String.Empty Then .btnHikikaekin_syuyaku_kbn.Font = argFontBoldItalic _
            Else .btnHikikaekin_syuyaku_kbn.Font = argFontBold
            ' Visibility here does not depend on ProductRow. It copies a Boolean from the
            ' Value_07_021 control. The font line above runs either way, so the button already has
            ' the right style if it is shown later.
            If m_form.Ucl420107M30P01V01_Value_07_021.chkHikikaekin_syuyaku_kbnVisible = True Then
                ' The button and its label are shown together so that neither appears without the
                ' other.
                .btnHikikaekin_syuyaku_kbn.Visible = True
                ' This line shows the label alongside the button it belongs to.
                .lblHikikaekin_syuyaku_kbn.Visible = True
            Else
                ' The button and its label are hidden as a pair. Hiding only one would leave a
                ' caption with no button, or a button with no caption.
                .btnHikikaekin_syuyaku_kbn.Visible = False
                ' This line hides the label together with the button.
                .lblHikikaekin_syuyaku_kbn.Visible = False
            End If
            '受注日（任意項目7）
            If ProductRow.field_yobi07 <> String.Empty Then .BtnOrderYmd.Font = argFontBoldItalic _
            Else .BtnOrderYmd.Font = argFontBold
        End With
        ' This panel looks at detail rows rather than a header field. Any Detail count of at least
        ' 1 gives bold italic, and a count of 0 gives regular. Note that the button under
        ' BtnOrderYmd above follows field_yobi07.
        With m_form.Ucl420107M30P01V01_Keep_171
            'セット商品コード
            If ProductRow.Detail.Count > 0 Then .btnSetshohin_cd.Font = argFontBoldItalic _
            Else .btnSetshohin_cd.Font = argFontBold
        End With
        ' The date, period and designated-place flag buttons follow their own fields.
        With m_form.Ucl420107M30P01V01_Keep_081
            '配達指定日
            If ProductRow.haitatsushitei_ymd <> String.Empty Then .btnHaitatsushitei_ymd.Font = argFontBoldItalic _
            Else .btnHaitatsushitei_ymd.Font = argFontBold
            '配達指定日時帯区分
            If ProductRow.haitatsushitei_zon_kbn <> String.Empty Then .btnHaitatsushitei_zon_kbn.Font = argFontBoldItalic _
            Else .btnHaitatsushitei_zon_kbn.Font = argFontBold
            '留置期間
            If ProductRow.tomeoki_kikan <> String.Empty Then .btnTomeoki_kikan.Font = argFontBoldItalic _
            Else .btnTomeoki_kikan.Font = argFontBold
            '指定場所フラグ
            If ProductRow.cvs_hanbetsu_cd <> String.Empty Then .btnShiteibasyo_flg.Font = argFontBoldItalic _
            Else .btnShiteibasyo_flg.Font = argFontBold
        End With
        ' The wari button is bold italic when either of the two kbn fields holds a value, and
        ' regular only when both are empty.
        With m_form.Ucl420107M30P01V01_Keep_091
            '割合（区分）
            If ProductRow.yupack_doitsuwari_kbn <> String.Empty _
                Or ProductRow.yupack_fukusuwari_kbn <> String.Empty Then .btnWari_kbn.Font = argFontBoldItalic _
                Else .btnWari_kbn.Font = argFontBold
        End With
        ' The ten free-remark buttons map one to one onto free_biko01 through free_biko10. Each is
        ' styled on its own, so any mix of filled and empty remarks shows up button by button.
        With m_form.Ucl420107M30P01V01_Keep_161
            'フリー備考欄1
            If ProductRow.free_biko01 <> String.Empty Then .btnFree_biko01.Font = argFontBoldItalic _
            Else .btnFree_biko01.Font = argFontBold
            'フリー備考欄2
            If ProductRow.free_biko02 <> String.Empty Then .btnFree_biko02.Font = argFontBoldItalic _
            Else .btnFree_biko02.Font = argFontBold
            'フリー備考欄3
            If ProductRow.free_biko03 <> String.Empty Then .btnFree_biko03.Font = argFontBoldItalic _
            Else .btnFree_biko03.Font = argFontBold
            'フリー備考欄4
            If ProductRow.free_biko04 <> String.Empty Then .btnFree_biko04.Font = argFontBoldItalic _
            Else .btnFree_biko04.Font = argFontBold
            'フリー備考欄5
            If ProductRow.free_biko05 <> String.Empty Then .btnFree_biko05.Font = argFontBoldItalic _
            Else .btnFree_biko05.Font = argFontBold
            'フリー備考欄6
            If ProductRow.free_biko06 <> String.Empty Then .btnFree_biko06.Font = argFontBoldItalic _
            Else .btnFree_biko06.Font = argFontBold
            'フリー備考欄7
            If ProductRow.free_biko07 <> String.Empty Then .btnFree_biko07.Font = argFontBoldItalic _
            Else .btnFree_biko07.Font = argFontBold
            'フリー備考欄8
            If ProductRow.free_biko08 <> String.Empty Then .btnFree_biko08.Font = argFontBoldItalic _
            Else .btnFree_biko08.Font = argFontBold
            'フリー備考欄9
            If ProductRow.free_biko09 <> String.Empty Then .btnFree_biko09.Font = argFontBoldItalic _
            Else .btnFree_biko09.Font = argFontBold
            'フリー備考欄10
            If ProductRow.free_biko10 <> String.Empty Then .btnFree_biko10.Font = argFontBoldItalic _
            Else .btnFree_biko10.Font = argFontBold
        End With

    End Sub

End Class
