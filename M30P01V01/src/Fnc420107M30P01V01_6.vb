''' --------------------------------------------------------------------------------
''' <summary>
''' 画面ファンクションクラス
''' </summary>
''' <remarks></remarks>
''' <history>
''' 2011/05/30 新規作成
''' </history>
''' --------------------------------------------------------------------------------
Public Class Fnc420107M30P01V01_6

#Region "フィールド"
    ''' <summary>
    ''' Form whose controls SetGroupStatus and SetTemplateViewFont read and change. It is assigned
    ''' only in the constructor and never replaced, so every call on one instance of this class acts
    ''' on the same form. If Nothing was passed in, the first member access in either method throws
    ''' a NullReferenceException.
    ''' </summary>
    Private m_form As Frm420107M30P01V01_6

#End Region

#Region "コンストラクタ"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="argForm">画面オブジェクト</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/05/30 新規作成
    ''' </history>
    ''' --------------------------------------------------------------------------------
    Public Sub New(ByVal argForm As Frm420107M30P01V01_6)
        ' argForm is stored as given, with no check. A bad argument therefore shows up only when
        ' one of the public methods first uses it, not at construction.
        m_form = argForm
    End Sub
#End Region

#Region "公開関数"

#Region "SetControlStatus"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 画面の表示モードによって各コントロールのステータスを設定します。
    ''' </summary>
    ''' <param name="ProcessMode"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/05/30 新規作成
    ''' </history>
    ''' --------------------------------------------------------------------------------
    Public Sub SetControlStatus(ByVal ProcessMode As Integer)
    End Sub
#End Region

#Region "SetGroupStatus"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' グループ属性が変化
    ''' </summary>
    ''' <param name="argGroup"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/06/13 作成
    ''' </history>
    ''' --------------------------------------------------------------------------------
    Public Sub SetGroupStatus(ByVal argGroup As Integer)
        ' argGroup picks one of two fixed button layouts. Only 1 and 2 have a Case. Any other
        ' value, such as 0 or 3, matches nothing and leaves every control as a previous call set
        ' it.
        Select Case argGroup
            ' The template chooser and the new-template button are enabled, and Delete, Clear and
            ' Submit are disabled, so the user can only pick a template. The combo box is enabled
            ' before Focus is called because a disabled control cannot receive focus in Windows
            ' Forms. If a Case 2 call had disabled the combo box and this order were reversed, the
            ' Focus call would have no effect.
            Case 1
                '処理モードが「新規作成」の時

                'テンプレート選択ステータスの設定
                m_form.cmbTemplate.Enabled = True
                'テンプレート選択ボタンステータスの設定
                m_form.btnNewTemplate.Enabled = True
                'テンプレート選択にフォーカスを設定
                m_form.cmbTemplate.Focus()
                '削除ボタンステータスの設定
                m_form.btnDelete.Enabled = False
                'クリアボタンステータスの設定
                m_form.btnClear.Enabled = False
                '実行ボタンステータスの設定
                m_form.btnSubmit.Enabled = False

            ' This branch mirrors Case 1: the template controls are locked and Clear is always
            ' enabled. Delete and Submit are switched together from the value held in
            ' btnDelete.Parameter. No Focus call is made here, so focus is not moved on purpose.
            Case 2
                '処理モードが「編集」（新規データを含む）の時

                'テンプレート選択ステータスの設定
                m_form.cmbTemplate.Enabled = False
                'テンプレート選択ボタンステータスの設定
                m_form.btnNewTemplate.Enabled = False
                '削除ボタンステータスの設定
                If m_form.btnDelete.Parameter = "B" Then    '編集じゃない
                    ' Only the exact string "B" takes this branch. It leaves Delete and Submit
                    ' both off, so the user can neither delete nor run the action, while Clear is
                    ' still enabled below.
                    m_form.btnDelete.Enabled = False
                    '実行ボタンステータスの設定
                    m_form.btnSubmit.Enabled = False
                Else
                    ' Any other Parameter value, for example "A" or an empty string, enables both
                    ' Delete and Submit. The two buttons therefore always end a Case 2 call in the
                    ' same state.
                    m_form.btnDelete.Enabled = True
                    '実行ボタンステータスの設定
                    m_form.btnSubmit.Enabled = True
                End If

                'クリアボタンステータスの設定
                m_form.btnClear.Enabled = True

        End Select
    End Sub
#End Region

#Region "SetNavigationStatus"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' ページングコントロールの設定を行います。
    ''' </summary>
    ''' <param name="AllCnt">総件数</param>
    ''' <param name="NowPage">現在のページ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/05/30 新規作成
    ''' </history>
    ''' --------------------------------------------------------------------------------
    Public Sub SetNavigationStatus(ByVal AllCnt As Integer, ByVal NowPage As Integer)
    End Sub
#End Region

#Region "SetTemplateViewFont"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' テンプレート画面のフォント設定
    ''' </summary>
    ''' <param name="ProductRow"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/05/30 新規作成
    ''' </history>
    ''' --------------------------------------------------------------------------------
    Public Sub SetTemplateViewFont(ByVal ProductRow As jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer.HeadRow)

        ' Every button below is set on each call to either this plain font or the bold italic
        ' one, so the result reflects only this ProductRow. A field that is Nothing
        ' counts as empty, because VB string comparison treats Nothing as an empty string. The
        ' same two Font objects are shared by every button, so they must stay undisposed while
        ' the buttons show them. They are created on the first call.
        Static shohinFont As New System.Drawing.Font("MS UI Gothic", 9)
        ' Static locals declared in an instance method belong to each instance of this class, so
        ' separate instances keep separate Font pairs. Visual Basic runs each Static initializer
        ' once per instance, and later calls reuse the same two objects instead of allocating new
        ' fonts.
        Static shohinFontInput As New System.Drawing.Font("MS UI Gothic", 9, Drawing.FontStyle.Bold Or Drawing.FontStyle.Italic)   'テンプレートで固定の商品であり入力済みの場合

        'ヘッダー
        With m_form.Ucl420107M30P01V01_Keep_101
            'ご依頼主ID
            If ProductRow.moto_commember_id <> String.Empty Or ProductRow.moto_pc_id <> String.Empty Or ProductRow.moto_login_user_id <> String.Empty Or ProductRow.moto_login_user_nm <> String.Empty Then
                ' The Or operator evaluates all four comparisons rather than stopping at the first
                ' true one, so every property is read. Example: moto_pc_id = "P1" with the other
                ' three empty gives True, and the button turns bold italic.
                .btnMoto_commember_id.Font = shohinFontInput
            Else
                .btnMoto_commember_id.Font = shohinFont
            End If
        End With

        ' In this destination and shipping header, the ID button stands for four saki fields, the
        ' shipping-date button for two and the shipping-wish button for one.
        With m_form.Ucl420107M30P01V01_Keep_11_011
            'お届け先ID
            If ProductRow.saki_com_member_id <> String.Empty Or ProductRow.saki_com_pc_id <> String.Empty Or ProductRow.saki_login_user_id <> String.Empty Or ProductRow.saki_login_user_nm <> String.Empty Then
                .btnSaki_com_member_id.Font = shohinFontInput
            Else
                .btnSaki_com_member_id.Font = shohinFont
            End If
            '出荷希望区分
            If ProductRow.syuka_kibou_kbn <> String.Empty Then
                .btnSyuka_kibou_kbn.Font = shohinFontInput
            Else
                .btnSyuka_kibou_kbn.Font = shohinFont
            End If
            '出荷年月日
            If ProductRow.syuka_ymd <> String.Empty Or ProductRow.syuka_zon_kbn <> String.Empty Then
                ' Either field alone is enough. With syuka_ymd empty and syuka_zon_kbn = "1" the
                ' result is still bold italic; only both empty gives the plain font.
                .btnSyuka_ymd.Font = shohinFontInput
            Else
                .btnSyuka_ymd.Font = shohinFont
            End If
        End With

        ' Each of these four buttons follows exactly one field of the row. A button's font changes
        ' only when its own field moves between empty and non-empty.
        With m_form.Ucl420107M30P01V01_Keep_01_021
            'ヘッダー 商品毎情報（上）一行目
            'お届け予定年月日
            If ProductRow.haisoyoteidd_ymd <> String.Empty Then
                .btnHaisoyoteidd_ymd.Font = shohinFontInput
            Else
                .btnHaisoyoteidd_ymd.Font = shohinFont
            End If

            'お客様管理番号
            If ProductRow.okyakusama_kanri_no <> String.Empty Then
                .btnOkyakusama_kanri_no.Font = shohinFontInput
            Else
                .btnOkyakusama_kanri_no.Font = shohinFont
            End If

            'ヘッダー 商品毎情報（上）二行目
            '受注番号
            If ProductRow.jyuchu_no <> String.Empty Then
                .btnJyuchu_no.Font = shohinFontInput
            Else
                .btnJyuchu_no.Font = shohinFont
            End If

            '追跡番号
            If ProductRow.tsuiseki_no <> String.Empty Then
                .btnTsuiseki_no.Font = shohinFontInput
            Else
                .btnTsuiseki_no.Font = shohinFont
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_02_031

            'ヘッダー 商品毎情報（中）一行目

            '郵便種別
            If ProductRow.yubin_sbt <> String.Empty Then
                ' This button turns bold italic when yubin_sbt is non-empty, whatever
                ' daibiki_sbt holds. Like every other button in this method, it needs just
                ' one of its fields filled.
                .btnYubin_sbt.Font = shohinFontInput
            Else
                .btnYubin_sbt.Font = shohinFont
            End If

            '印字NO
            If ProductRow.print_no <> String.Empty Then
                .btnPrint_no.Font = shohinFontInput
            Else
                .btnPrint_no.Font = shohinFont
            End If

            '代引種別
            If ProductRow.daibiki_sbt <> String.Empty Then
                ' daibiki_sbt does not feed the condition on btnYubin_sbt above. A filled
                ' daibiki_sbt on its own therefore marks this button but not btnYubin_sbt.
                .btnDaibiki_sbt.Font = shohinFontInput
            Else
                .btnDaibiki_sbt.Font = shohinFont
            End If

            '書留セキリュティ種別
            If ProductRow.kakitome_security_sbt <> String.Empty Then
                .btnKakitome_security_sbt.Font = shohinFontInput
            Else
                .btnKakitome_security_sbt.Font = shohinFont
            End If

            '損害要償金額
            If ProductRow.songaiyosyo_amn <> String.Empty Then
                ' Only emptiness is tested, never the numeric value. An amount string of "0"
                ' counts as filled and shows bold italic, the same as "10000".
                .btnSongaiyosyo_amn.Font = shohinFontInput
            Else
                .btnSongaiyosyo_amn.Font = shohinFont
            End If

        End With

        ' The two amount buttons are judged separately. A filled tax amount with an empty goods
        ' amount marks only btnDaibiki_shinashohizei_kingaku.
        With m_form.Ucl420107M30P01V01_Keep_031

            'ヘッダー 商品毎（中）二行目
            '代引品代金額
            If ProductRow.daibiki_shinadai_kingaku <> String.Empty Then
                .btnDaibiki_shinadai_kingaku.Font = shohinFontInput
            Else
                .btnDaibiki_shinadai_kingaku.Font = shohinFont
            End If

            '代引品消費税額
            If ProductRow.daibiki_shinashohizei_kingaku <> String.Empty Then
                .btnDaibiki_shinashohizei_kingaku.Font = shohinFontInput
            Else
                .btnDaibiki_shinashohizei_kingaku.Font = shohinFont
            End If

        End With

        With m_form.Ucl420107M30P01V01_Keep_141
            '届け先グループCD（Ｆ）
            If ProductRow.todoke_group_cd <> String.Empty Then
                .btnTodoke_group_cd.Font = shohinFontInput
            Else
                .btnTodoke_group_cd.Font = shohinFont
            End If
        End With

        ' In this destination block, the address and name buttons each stand for several row
        ' fields, and every other button stands for one.
        With m_form.Ucl420107M30P01V01_Keep_041
            'お届け先郵便番号 （原本 上段 左） 
            If ProductRow.todoke_kokyaku_zip <> String.Empty Then
                .btnTodoke_kokyaku_zip.Font = shohinFontInput
            Else
                .btnTodoke_kokyaku_zip.Font = shohinFont
            End If

            'お届け先住所 （原本 上段 右2行）
            If ProductRow.todoke_kokyaku_adr1 <> String.Empty Or ProductRow.todoke_kokyaku_adr2 <> String.Empty Or ProductRow.todoke_kokyaku_adr3 <> String.Empty Then
                ' Three address lines feed one button. Example: adr1 and adr2 empty with adr3 =
                ' "Bldg 5" gives bold italic; all three empty gives plain.
                .btnTodoke_kokyaku_adr.Font = shohinFontInput
            Else
                .btnTodoke_kokyaku_adr.Font = shohinFont
            End If

            'お届け先名 （原本 上段 右3行）
            If ProductRow.todoke_kokyaku1_nm <> String.Empty Or ProductRow.todoke_kokyaku2_nm <> String.Empty Then
                ' The two name fields combine the same way, so a second name line on its own is
                ' enough to mark the button.
                .btnTodoke_kokyaku_nm.Font = shohinFontInput
            Else
                .btnTodoke_kokyaku_nm.Font = shohinFont
            End If

            '敬称
            If ProductRow.todoke_keisho_kbn <> String.Empty Then
                .btnTodoke_keisho_kbn.Font = shohinFontInput
            Else
                .btnTodoke_keisho_kbn.Font = shohinFont
            End If

            'お届け先会社部課CD （原本 上段 右下）
            If ProductRow.todoke_kokyaku_key_cd <> String.Empty Then
                .btnTodoke_kokyaku_key_cd.Font = shohinFontInput
            Else
                .btnTodoke_kokyaku_key_cd.Font = shohinFont
            End If

            'お届け先電話番号 （原本 上段 右最下部）
            If ProductRow.todoke_kokyaku_tel <> String.Empty Then
                .btnTodoke_kokyaku_tel.Font = shohinFontInput
            Else
                .btnTodoke_kokyaku_tel.Font = shohinFont
            End If

            'お届け先メールアドレス
            If ProductRow.todoke_mail1_adr <> String.Empty Then
                .btnTodoke_mail1_adr.Font = shohinFontInput
            Else
                .btnTodoke_mail1_adr.Font = shohinFont
            End If

            'お届け先極渡メール通知区分
            If ProductRow.todoke_kyokudomemail_kbn <> String.Empty Then
                .btnTodoke_kyokudomemail_kbn.Font = shohinFontInput
            Else
                .btnTodoke_kyokudomemail_kbn.Font = shohinFont
            End If

            'お届け先極渡区分
            If ProductRow.todoke_kyokudome_kbn <> String.Empty Then
                .btnTodoke_kyokudome_kbn.Font = shohinFontInput
            Else
                .btnTodoke_kyokudome_kbn.Font = shohinFont
            End If

            'お届け先郵便局名
            If ProductRow.todoke_kyokudome_shiten_nm <> String.Empty Then
                .btnTodoke_kyokudome_zip.Font = shohinFontInput
            Else
                .btnTodoke_kyokudome_zip.Font = shohinFont
            End If

            'お届け先配達メール情報区分
            If ProductRow.todoke_haitatsumail_kbn <> String.Empty Then
                .btnTodoke_haitatsumail_kbn.Font = shohinFontInput
            Else
                .btnTodoke_haitatsumail_kbn.Font = shohinFont
            End If

            'お届け先再配達メール充填区分
            If ProductRow.todoke_saihaitatsumail_kbn <> String.Empty Then
                .btnTodoke_saihaitatsumail_kbn.Font = shohinFontInput
            Else
                .btnTodoke_saihaitatsumail_kbn.Font = shohinFont
            End If

        End With

        ' This requester block follows the destination block's pattern, with multi-field address
        ' and name buttons. Unlike that block, it has two mail-address buttons and no kyokudome or
        ' haitatsumail buttons.
        With m_form.ucl420107M30P01V01_Keep_05_031
            'ご依頼主利用統一区分 （ご依頼主 上段 左）
            If ProductRow.goirai_riyo_doitsu_kbn <> String.Empty Then
                .btnGoirai_riyo_doitsu_kbn.Font = shohinFontInput
            Else
                .btnGoirai_riyo_doitsu_kbn.Font = shohinFont
            End If

            'ご依頼主郵便番号 （ご依頼主 上段 左下）
            If ProductRow.goirai_kokyaku_zip <> String.Empty Then
                .btnGoirai_kokyaku_zip.Font = shohinFontInput
            Else
                .btnGoirai_kokyaku_zip.Font = shohinFont
            End If

            'ご依頼主住所 （ご依頼主 上段 右2行）
            If ProductRow.goirai_kokyaku_adr1 <> String.Empty Or ProductRow.goirai_kokyaku_adr2 <> String.Empty Or ProductRow.goirai_kokyaku_adr3 <> String.Empty Then
                ' The same three-line rule as the destination address applies: any one of
                ' goirai_kokyaku_adr1 to adr3 being non-empty marks btnGoirai_kokyaku_adr.
                .btnGoirai_kokyaku_adr.Font = shohinFontInput
            Else
                .btnGoirai_kokyaku_adr.Font = shohinFont
            End If

            'ご依頼主名 （ご依頼主 上段 右3行）
            If ProductRow.goirai_kokyaku1_nm <> String.Empty Or ProductRow.goirai_kokyaku2_nm <> String.Empty Then
                .btnGoirai_kokyaku_nm.Font = shohinFontInput
            Else
                .btnGoirai_kokyaku_nm.Font = shohinFont
            End If

            '敬称
            If ProductRow.goirai_keisho_kbn <> String.Empty Then
                .btngoirai_keisho_kbn.Font = shohinFontInput
            Else
                .btngoirai_keisho_kbn.Font = shohinFont
            End If

            'ご依頼主会社部課CD （ご依頼主 上段 右下）
            If ProductRow.goirai_kokyaku_key_cd <> String.Empty Then
                .btnGoirai_kokyaku_key_cd.Font = shohinFontInput
            Else
                .btnGoirai_kokyaku_key_cd.Font = shohinFont
            End If

            'ご依頼主電話番号 （ご依頼主 上段 右最下部）
            If ProductRow.goirai_kokyaku_tel <> String.Empty Then
                .btnGoirai_kokyaku_tel.Font = shohinFontInput
            Else
                .btnGoirai_kokyaku_tel.Font = shohinFont
            End If

            'ご依頼主メール１アドレス テキスト
            If ProductRow.goirai_mail1_adr <> String.Empty Then
                .btnGoirai_mail1_adr.Font = shohinFontInput
            Else
                .btnGoirai_mail1_adr.Font = shohinFont
            End If

            'ご依頼主メール２アドレス
            If ProductRow.goirai_mail2_adr <> String.Empty Then
                ' mail2 is judged apart from mail1. A row with only a second address marks
                ' btnGoirai_mail2_adr and leaves btnGoirai_mail1_adr plain.
                .btnGoirai_mail2_adr.Font = shohinFontInput
            Else
                .btnGoirai_mail2_adr.Font = shohinFont
            End If

            'ご依頼主お届け先メール区分
            If ProductRow.goirai_todokemail_kbn <> String.Empty Then
                .btnGoirai_todokemail_kbn.Font = shohinFontInput
            Else
                .btnGoirai_todokemail_kbn.Font = shohinFont
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_061
            '記事1名
            If ProductRow.kiji1_nm <> String.Empty Then
                ' kiji1_nm and kiji2_nm drive their own buttons, so filling one never changes the
                ' other's font.
                .btnKiji1_nm.Font = shohinFontInput
            Else
                .btnKiji1_nm.Font = shohinFont
            End If

            '記事2名
            If ProductRow.kiji2_nm <> String.Empty Then
                .btnKiji2_nm.Font = shohinFontInput
            Else
                .btnKiji2_nm.Font = shohinFont
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_151
            'セット商品コード
            If ProductRow.setshohin_cd <> String.Empty Then
                ' The set product code and set product kbn are checked separately; a code without
                ' a kbn marks only btnSetshohin_cd.
                .btnSetshohin_cd.Font = shohinFontInput
            Else
                .btnSetshohin_cd.Font = shohinFont
            End If

            'セット商品区分
            If ProductRow.setshohin_kbn <> String.Empty Then
                .btnSetshohin_kbn.Font = shohinFontInput
            Else
                .btnSetshohin_kbn.Font = shohinFont
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_07_031
            '商品名
            If ProductRow.Detail.Count > 0 Then
                ' DirectCast throws InvalidCastException if the first entry is not a
                ' T070TplDpcPlnTrxBDw, so Detail must hold that type. Example: a first entry with
                ' an empty shohin_nm and a second with "Apple" gives the plain font.
                If DirectCast(ProductRow.Detail.Item(0), jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070TplDpcPlnTrxBDw).m_Detail.shohin_nm <> String.Empty Then
                    .btnShohin_nm.Font = shohinFontInput
                Else
                    .btnShohin_nm.Font = shohinFont
                End If
            Else
                .btnShohin_nm.Font = shohinFont
            End If

            '商品重量額
            If ProductRow.Shohin_jyuryo_amn <> String.Empty Then
                .btnShohin_jyuryo_amn.Font = shohinFontInput
            Else
                .btnShohin_jyuryo_amn.Font = shohinFont
            End If

            '調査項目（注文日時）
            If ProductRow.field_yobi07 <> String.Empty Then
                .BtnOrderYmd.Font = shohinFontInput
            Else
                .BtnOrderYmd.Font = shohinFont
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_08_021
            'ヘッダー 商品毎情報（下）一行目左
            '配達指定種別
            If ProductRow.haitatsushitei_sbt <> String.Empty Then
                ' Each of the three delivery-specification buttons is tied to one field. A date
                ' filled without a type marks only btnHaitatsushitei_ymd.
                .btnHaitatsushitei_sbt.Font = shohinFontInput
            Else
                .btnHaitatsushitei_sbt.Font = shohinFont
            End If

            '配達指定年月日
            If ProductRow.haitatsushitei_ymd <> String.Empty Then
                .btnHaitatsushitei_ymd.Font = shohinFontInput
            Else
                .btnHaitatsushitei_ymd.Font = shohinFont
            End If

            '配達指定時間帯区分
            If ProductRow.haitatsushitei_zon_kbn <> String.Empty Then
                .btnHaitatsushitei_zon_kbn.Font = shohinFontInput
            Else
                .btnHaitatsushitei_zon_kbn.Font = shohinFont
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_09_011
        End With

        ' Ten free-remark fields map one to one onto ten buttons by matching number, from
        ' free_biko01 to btnFree_biko01 through free_biko10 to btnFree_biko10. A filled
        ' free_biko05 changes only btnFree_biko05.
        With m_form.Ucl420107M30P01V01_Keep_161
            'フリー備考01
            If ProductRow.free_biko01 <> String.Empty Then
                .btnFree_biko01.Font = shohinFontInput
            Else
                .btnFree_biko01.Font = shohinFont
            End If

            'フリー備考02
            If ProductRow.free_biko02 <> String.Empty Then
                .btnFree_biko02.Font = shohinFontInput
            Else
                .btnFree_biko02.Font = shohinFont
            End If

            'フリー備考03
            If ProductRow.free_biko03 <> String.Empty Then
                .btnFree_biko03.Font = shohinFontInput
            Else
                .btnFree_biko03.Font = shohinFont
            End If

            'フリー備考04
            If ProductRow.free_biko04 <> String.Empty Then
                .btnFree_biko04.Font = shohinFontInput
            Else
                .btnFree_biko04.Font = shohinFont
            End If

            'フリー備考05
            If ProductRow.free_biko05 <> String.Empty Then
                .btnFree_biko05.Font = shohinFontInput
            Else
                .btnFree_biko05.Font = shohinFont
            End If

            'フリー備考06
            If ProductRow.free_biko06 <> String.Empty Then
                .btnFree_biko06.Font = shohinFontInput
            Else
                .btnFree_biko06.Font = shohinFont
            End If

            'フリー備考07
            If ProductRow.free_biko07 <> String.Empty Then
                .btnFree_biko07.Font = shohinFontInput
            Else
                .btnFree_biko07.Font = shohinFont
            End If

            'フリー備考08
            If ProductRow.free_biko08 <> String.Empty Then
                .btnFree_biko08.Font = shohinFontInput
            Else
                .btnFree_biko08.Font = shohinFont
            End If

            'フリー備考09
            If ProductRow.free_biko09 <> String.Empty Then
                .btnFree_biko09.Font = shohinFontInput
            Else
                .btnFree_biko09.Font = shohinFont
            End If

            'フリー備考10
            If ProductRow.free_biko10 <> String.Empty Then
                .btnFree_biko10.Font = shohinFontInput
            Else
                .btnFree_biko10.Font = shohinFont
            End If
        End With

    End Sub
#End Region

#End Region

End Class
