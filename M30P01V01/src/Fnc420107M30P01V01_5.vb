''' <summary>
''' Sets which template controls on the form passed to the constructor are enabled and focused, and
''' marks the settings buttons on that form's user controls whose header-row fields hold values. The
''' constructor stores the form, and the methods with bodies reach every control through that stored
''' reference. SetGroupStatus switches the screen between group 1 (choosing or creating a template)
''' and group 2 (capture, where delete, submit and clear apply), with the combo box and new-template
''' button on one side and the action buttons on the other. SetTemplateViewFont goes through the
''' form's Keep user controls one after another, giving each button a bold italic font when at least
''' one of the header fields mapped to it is non-empty and the regular font otherwise, so set items
''' stand out. Both fonts are Static locals, created on the first call for each instance and then
''' shared by all the buttons on every later call.
''' </summary>
Public Class Fnc420107M30P01V01_5

    'フォーム
    Private m_form As Frm420107M30P01V01_5

    ''' <summary>
    '''   コンストラクタです。
    ''' </summary>
    ''' <param name="argForm">Frm420107M30P01V01_5フォーム</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal argForm As Frm420107M30P01V01_5)
        ' Later calls reach controls only through this field, so passing Nothing here makes the
        ' first control access in SetGroupStatus or SetTemplateViewFont throw a
        ' NullReferenceException rather than failing at construction.
        m_form = argForm
    End Sub

    ''' <summary>
    '''   コントロールの状態を設定します。
    ''' </summary>
    ''' <param name="ProcessMode">処理モード 　0: 新規　1:変更　2：複製</param>
    ''' <remarks></remarks>
    Public Sub SetControlStatus(ByVal ProcessMode As Integer)

    End Sub
    ''' <summary>
    '''   グループ別のコントロールの状態を設定します。
    ''' </summary>
    ''' <param name="argGroup">グループ番号： 1 = 入力項目　2 = キャプチャ　</param>
    ''' <remarks></remarks>
    Public Sub SetGroupStatus(ByVal argGroup As Integer)
        ' Only 1 and 2 are handled; any other group number leaves every control exactly as it was,
        ' with no error raised.
        If argGroup = 1 Then
            '入力項目
            m_form.cmbTemplate.Enabled = True
            ' Both template controls are enabled before the Focus call below, because a disabled
            ' combo box cannot take focus and the call would have no effect.
            m_form.btnNewTemplate.Enabled = True

            ' Focus lands on the template combo box so the user can pick a template straight away
            ' after returning to group 1.
            m_form.cmbTemplate.Focus()
            ' With no template chosen yet, delete, clear and submit are all turned off, so none of
            ' them can act before group 2 is entered.
            m_form.btnDelete.Enabled = False
            m_form.btnClear.Enabled = False
            m_form.btnSubmit.Enabled = False

        ElseIf argGroup = 2 Then
            'キャプチャ
            m_form.cmbTemplate.Enabled = False
            ' In group 2 the template selection is locked, so the template cannot be changed or
            ' replaced while data is being captured.
            m_form.btnNewTemplate.Enabled = False
            ' The Parameter value on the delete button decides the action buttons: with "B",
            ' delete and submit both stay disabled; with any other value, including empty, both
            ' are enabled together.
            If m_form.btnDelete.Parameter = "B" Then
                m_form.btnDelete.Enabled = False
                m_form.btnSubmit.Enabled = False
            Else
                m_form.btnDelete.Enabled = True
                m_form.btnSubmit.Enabled = True
            End If
            ' Clear is enabled in group 2 whatever the Parameter value, so the user can always
            ' leave the capture state even when delete and submit are off.
            m_form.btnClear.Enabled = True
        End If
    End Sub

    ''' <summary>
    '''   ナビゲーションの状態を設定します。
    ''' </summary>
    ''' <param name="AllCnt">カウント すべて</param>
    ''' <param name="NowPage">カウント　現在</param>
    ''' <remarks></remarks>
    Public Sub SetNavigationStatus(ByVal AllCnt As Integer, ByVal NowPage As Integer)

    End Sub

    ''' <summary>
    '''   「ユーザー定義」用フォントをセットする処理です。
    ''' </summary>
    ''' <param name="ProductRow">中継データ(H)（授受情報・請求情報）１行分</param>
    ''' <remarks></remarks>
    Public Sub SetTemplateViewFont(ByVal ProductRow As jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer.HeadRow)

        'ユーザー定義デフォルト
        Static UsFontMincho As Font = New Font("MS UI Gothic", 9)
        'ユーザー定義太字斜体（変更あり）
        Static UsFontBoldItaric As Font = New Font("MS UI Gothic", 9, FontStyle.Italic Or FontStyle.Bold)

        ' Each With block binds one Keep user control, so the dotted button names below refer to
        ' that control's buttons. Every If in this method assigns a font on both branches, so a
        ' second call with another row fully replaces the marks left by the first.
        With m_form.Ucl420107M30P01V01_Keep_101
            ' Four source fields share one button, which turns bold italic if any one of them is
            ' set. VB string comparison treats Nothing as equal to String.Empty, so a Nothing
            ' field counts as empty. For example, moto_pc_id = "PC01" with the other three empty
            ' still marks the button. Or evaluates all four operands without short-circuiting.
            If (ProductRow.moto_commember_id <> String.Empty) Or _
                (ProductRow.moto_pc_id <> String.Empty) Or _
                (ProductRow.moto_login_user_id <> String.Empty) Or _
                (ProductRow.moto_login_user_nm <> String.Empty) Then
                .btnMoto_commember_id.Font = UsFontBoldItaric
            Else
                ' The regular font is used only when all four fields are empty or Nothing.
                .btnMoto_commember_id.Font = UsFontMincho
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_11_011
            ' The same any-of-four rule as the block above, applied to the four saki fields and
            ' their single button.
            If (ProductRow.saki_com_member_id <> String.Empty) Or _
                (ProductRow.saki_com_pc_id <> String.Empty) Or _
                (ProductRow.saki_login_user_id <> String.Empty) Or _
                (ProductRow.saki_login_user_nm <> String.Empty) Then
                .btnSaki_com_member_id.Font = UsFontBoldItaric
            Else
                .btnSaki_com_member_id.Font = UsFontMincho
            End If

            ' A single field drives a single button here, and this one-field pattern is used for
            ' most of the buttons that follow.
            If (ProductRow.syuka_kibou_kbn <> String.Empty) Then
                .btnSyuka_kibou_kbn.Font = UsFontBoldItaric
            Else
                .btnSyuka_kibou_kbn.Font = UsFontMincho
            End If

            ' Either the date or its zone code is enough; for example, syuka_ymd empty with
            ' syuka_zon_kbn = "1" still gives the date button the bold italic font.
            If (ProductRow.syuka_ymd <> String.Empty) Or (ProductRow.syuka_zon_kbn <> String.Empty) Then
                .btnSyuka_ymd.Font = UsFontBoldItaric
            Else
                .btnSyuka_ymd.Font = UsFontMincho
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_01_011
            ' Each field in this block has its own button, so the seven checks are independent and
            ' their order does not matter.
            If (ProductRow.haisoyoteidd_ymd <> String.Empty) Then
                .btnHaisoyoteidd_ymd.Font = UsFontBoldItaric
            Else
                .btnHaisoyoteidd_ymd.Font = UsFontMincho
            End If

            If (ProductRow.syukka_kigen_ymd <> String.Empty) Then
                .btnSyukka_kigen_ymd.Font = UsFontBoldItaric
            Else
                .btnSyukka_kigen_ymd.Font = UsFontMincho
            End If

            If (ProductRow.tochaku_kigen_ymd <> String.Empty) Then
                .btnTochaku_kigen_ymd.Font = UsFontBoldItaric
            Else
                .btnTochaku_kigen_ymd.Font = UsFontMincho
            End If

            If (ProductRow.okyakusama_kanri_no <> String.Empty) Then
                .btnOkyakusama_kanri_no.Font = UsFontBoldItaric
            Else
                .btnOkyakusama_kanri_no.Font = UsFontMincho
            End If

            If (ProductRow.jyuchu_no <> String.Empty) Then
                .btnJyuchu_no.Font = UsFontBoldItaric
            Else
                .btnJyuchu_no.Font = UsFontMincho
            End If

            If (ProductRow.tsuiseki_no <> String.Empty) Then
                .btnTsuiseki_no.Font = UsFontBoldItaric
            Else
                .btnTsuiseki_no.Font = UsFontMincho
            End If

            If (ProductRow.daihyo_tsuiseki_no <> String.Empty) Then
                .btnDaihyo_tsuiseki_no.Font = UsFontBoldItaric
            Else
                .btnDaihyo_tsuiseki_no.Font = UsFontMincho
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_02_021
            ' motochaku_sbt and daibiki_sbt both feed btnMotochaku_sbt, so setting either one
            ' marks that button.
            If (ProductRow.motochaku_sbt <> String.Empty) Or _
                (ProductRow.daibiki_sbt <> String.Empty) Then
                .btnMotochaku_sbt.Font = UsFontBoldItaric
            Else
                .btnMotochaku_sbt.Font = UsFontMincho
            End If

            If (ProductRow.kakitome_security_sbt <> String.Empty) Then
                .btnKakitome_security_sbt.Font = UsFontBoldItaric
            Else
                .btnKakitome_security_sbt.Font = UsFontMincho
            End If

            If (ProductRow.print_no <> String.Empty) Then
                .btnPrint_no.Font = UsFontBoldItaric
            Else
                .btnPrint_no.Font = UsFontMincho
            End If

            If (ProductRow.songaiyosyo_amn <> String.Empty) Then
                .btnSongaiyosyo_amn.Font = UsFontBoldItaric
            Else
                .btnSongaiyosyo_amn.Font = UsFontMincho
            End If

            ' btnJyuryo_sbt is marked from field_yobi05, and no other field in this method affects
            ' that button.
            If (ProductRow.field_yobi05 <> String.Empty) Then
                .btnJyuryo_sbt.Font = UsFontBoldItaric
            Else
                .btnJyuryo_sbt.Font = UsFontMincho
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_031
            ' The two amount fields are tested as strings, so only emptiness matters; a stored
            ' value such as "0" is non-empty and still marks its button.
            If (ProductRow.daibiki_shinadai_kingaku <> String.Empty) Then
                .btnDaibiki_shinadai_kingaku.Font = UsFontBoldItaric
            Else
                .btnDaibiki_shinadai_kingaku.Font = UsFontMincho
            End If

            If (ProductRow.daibiki_shinashohizei_kingaku <> String.Empty) Then
                .btnDaibiki_shinashohizei_kingaku.Font = UsFontBoldItaric
            Else
                .btnDaibiki_shinashohizei_kingaku.Font = UsFontMincho
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_131

            If (ProductRow.kukoriyo_kbn <> String.Empty) Then
                .btnKukoriyo_kbn.Font = UsFontBoldItaric
            Else
                .btnKukoriyo_kbn.Font = UsFontMincho
            End If

            ' The three kuko_delvrydaynum fields all map to the one button named after the first
            ' of them; it goes bold italic if any of the three is non-empty.
            If (ProductRow.kuko_delvrydaynumutlmapIds <> String.Empty) Or _
                (ProductRow.kuko_delvrydaynumpslnum <> String.Empty) Or _
                (ProductRow.kuko_delvrydaynumobscod <> String.Empty) Then
                .btnKuko_delvrydaynumutlmapIds.Font = UsFontBoldItaric
            Else
                .btnKuko_delvrydaynumutlmapIds.Font = UsFontMincho
            End If

            If (ProductRow.riyobin_nm <> String.Empty) Then
                .btnRiyobin_nm.Font = UsFontBoldItaric
            Else
                .btnRiyobin_nm.Font = UsFontMincho
            End If

            If (ProductRow.leisure_kbn <> String.Empty) Then
                .btnLeisure_kbn.Font = UsFontBoldItaric
            Else
                .btnLeisure_kbn.Font = UsFontMincho
            End If

            If (ProductRow.play_ymd <> String.Empty) Then
                .btnPlay_ymd.Font = UsFontBoldItaric
            Else
                .btnPlay_ymd.Font = UsFontMincho
            End If

            If (ProductRow.play_hh <> String.Empty) Then
                .btnPlay_hh.Font = UsFontBoldItaric
            Else
                .btnPlay_hh.Font = UsFontMincho
            End If

            If (ProductRow.club_honsu <> String.Empty) Then
                .btnClub_honsu.Font = UsFontBoldItaric
            Else
                .btnClub_honsu.Font = UsFontMincho
            End If

            If (ProductRow.fukurosyuka_ymd <> String.Empty) Then
                .btnFukurosyuka_ymd.Font = UsFontBoldItaric
            Else
                .btnFukurosyuka_ymd.Font = UsFontMincho
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_141
            If (ProductRow.todoke_group_cd <> String.Empty) Then
                .btnTodoke_group_cd.Font = UsFontBoldItaric
            Else
                .btnTodoke_group_cd.Font = UsFontMincho
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_041
            If (ProductRow.todoke_kokyaku_zip <> String.Empty) Then
                .btnTodoke_kokyaku_zip.Font = UsFontBoldItaric
            Else
                .btnTodoke_kokyaku_zip.Font = UsFontMincho
            End If

            If (ProductRow.todoke_kokyaku_adr1 <> String.Empty) Or _
                (ProductRow.todoke_kokyaku_adr2 <> String.Empty) Or _
                (ProductRow.todoke_kokyaku_adr3 <> String.Empty) Then
                .btnTodoke_kokyaku_adr.Font = UsFontBoldItaric
            Else
                .btnTodoke_kokyaku_adr.Font = UsFontMincho
            End If

            ' The two name fields share one name button in the same any-of rule.
            If (ProductRow.todoke_kokyaku1_nm <> String.Empty) Or _
                (ProductRow.todoke_kokyaku2_nm <> String.Empty) Then
                .btnTodoke_kokyaku_nm.Font = UsFontBoldItaric
            Else
                .btnTodoke_kokyaku_nm.Font = UsFontMincho
            End If

            If (ProductRow.todoke_keisho_kbn <> String.Empty) Then
                .btnTodoke_keisho_kbn.Font = UsFontBoldItaric
            Else
                .btnTodoke_keisho_kbn.Font = UsFontMincho
            End If

            If (ProductRow.todoke_kokyaku_key_cd <> String.Empty) Then
                .btnTodoke_kokyaku_key_cd.Font = UsFontBoldItaric
            Else
                .btnTodoke_kokyaku_key_cd.Font = UsFontMincho
            End If

            If (ProductRow.todoke_kokyaku_tel <> String.Empty) Then
                .btnTodoke_kokyaku_tel.Font = UsFontBoldItaric
            Else
                .btnTodoke_kokyaku_tel.Font = UsFontMincho
            End If

            If (ProductRow.todoke_mail1_adr <> String.Empty) Then
                .btnTodoke_mail1_adr.Font = UsFontBoldItaric
            Else
                .btnTodoke_mail1_adr.Font = UsFontMincho
            End If

            If (ProductRow.todoke_kyokudomemail_kbn <> String.Empty) Then
                .btnTodoke_kyokudomemail_kbn.Font = UsFontBoldItaric
            Else
                .btnTodoke_kyokudomemail_kbn.Font = UsFontMincho
            End If

            If (ProductRow.todoke_kyokudome_kbn <> String.Empty) Then
                .btnTodoke_kyokudome_kbn.Font = UsFontBoldItaric
            Else
                .btnTodoke_kyokudome_kbn.Font = UsFontMincho
            End If

            If (ProductRow.todoke_kyokudome_shiten_nm <> String.Empty) Then
                .btnTodoke_kyokudome_zip.Font = UsFontBoldItaric
            Else
                .btnTodoke_kyokudome_zip.Font = UsFontMincho
            End If

            If (ProductRow.todoke_haitatsumail_kbn <> String.Empty) Then
                .btnTodoke_haitatsumail_kbn.Font = UsFontBoldItaric
            Else
                .btnTodoke_haitatsumail_kbn.Font = UsFontMincho
            End If

            If (ProductRow.todoke_saihaitatsumail_kbn <> String.Empty) Then
                .btnTodoke_saihaitatsumail_kbn.Font = UsFontBoldItaric
            Else
                .btnTodoke_saihaitatsumail_kbn.Font = UsFontMincho
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_051
            If (ProductRow.goirai_riyo_doitsu_kbn <> String.Empty) Then
                .btnGoirai_riyo_doitsu_kbn.Font = UsFontBoldItaric
            Else
                .btnGoirai_riyo_doitsu_kbn.Font = UsFontMincho
            End If

            If (ProductRow.goirai_kokyaku_zip <> String.Empty) Then
                .btnGoirai_kokyaku_zip.Font = UsFontBoldItaric
            Else
                .btnGoirai_kokyaku_zip.Font = UsFontMincho
            End If

            ' Any one of the three goirai address lines marks the shared address button.
            If (ProductRow.goirai_kokyaku_adr1 <> String.Empty) Or _
                (ProductRow.goirai_kokyaku_adr2 <> String.Empty) Or _
                (ProductRow.goirai_kokyaku_adr3 <> String.Empty) Then
                .btnGoirai_kokyaku_adr.Font = UsFontBoldItaric
            Else
                .btnGoirai_kokyaku_adr.Font = UsFontMincho
            End If

            If (ProductRow.goirai_kokyaku1_nm <> String.Empty) Or _
                (ProductRow.goirai_kokyaku2_nm <> String.Empty) Then
                .btnGoirai_kokyaku_nm.Font = UsFontBoldItaric
            Else
                .btnGoirai_kokyaku_nm.Font = UsFontMincho
            End If

            If (ProductRow.goirai_keisho_kbn <> String.Empty) Then
                .btngoirai_keisho_kbn.Font = UsFontBoldItaric
            Else
                .btngoirai_keisho_kbn.Font = UsFontMincho
            End If

            If (ProductRow.goirai_kokyaku_key_cd <> String.Empty) Then
                .btnGoirai_kokyaku_key_cd.Font = UsFontBoldItaric
            Else
                .btnGoirai_kokyaku_key_cd.Font = UsFontMincho
            End If

            If (ProductRow.goirai_kokyaku_tel <> String.Empty) Then
                .btnGoirai_kokyaku_tel.Font = UsFontBoldItaric
            Else
                .btnGoirai_kokyaku_tel.Font = UsFontMincho
            End If

            If (ProductRow.goirai_mail1_adr <> String.Empty) Then
                .btnGoirai_mail1_adr.Font = UsFontBoldItaric
            Else
                .btnGoirai_mail1_adr.Font = UsFontMincho
            End If

            If (ProductRow.goirai_mail2_adr <> String.Empty) Then
                .btnGoirai_mail2_adr.Font = UsFontBoldItaric
            Else
                .btnGoirai_mail2_adr.Font = UsFontMincho
            End If

            If (ProductRow.goirai_todokemail_kbn <> String.Empty) Then
                .btnGoirai_todokemail_kbn.Font = UsFontBoldItaric
            Else
                .btnGoirai_todokemail_kbn.Font = UsFontMincho
            End If

            If (ProductRow.goirai_todokehagaki_kbn <> String.Empty) Then
                .btnGoirai_todokehagaki_kbn.Font = UsFontBoldItaric
            Else
                .btnGoirai_todokehagaki_kbn.Font = UsFontMincho
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_061
            ' Each of the two kiji fields drives its own button.
            If (ProductRow.kiji1_nm <> String.Empty) Then
                .btnKiji1_nm.Font = UsFontBoldItaric
            Else
                .btnKiji1_nm.Font = UsFontMincho
            End If

            If (ProductRow.kiji2_nm <> String.Empty) Then
                .btnKiji2_nm.Font = UsFontBoldItaric
            Else
                .btnKiji2_nm.Font = UsFontMincho
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_151
            ' This btnSetshohin_cd belongs to Keep_151 and follows setshohin_cd; the button of the
            ' same name on Keep_171 further down is set separately from the detail rows.
            If (ProductRow.setshohin_cd <> String.Empty) Then
                .btnSetshohin_cd.Font = UsFontBoldItaric
            Else
                .btnSetshohin_cd.Font = UsFontMincho
            End If

            If (ProductRow.setshohin_kbn <> String.Empty) Then
                .btnSetshohin_kbn.Font = UsFontBoldItaric
            Else
                .btnSetshohin_kbn.Font = UsFontMincho
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_07_021
            ' The handling-flag fields in this block each drive their own button with the same
            ' one-field test.
            If (ProductRow.waremono_kbn <> String.Empty) Then
                .btnWaremono_kbn.Font = UsFontBoldItaric
            Else
                .btnWaremono_kbn.Font = UsFontMincho
            End If

            If (ProductRow.binrui_kbn <> String.Empty) Then
                .btnBinrui_kbn.Font = UsFontBoldItaric
            Else
                .btnBinrui_kbn.Font = UsFontMincho
            End If

            If (ProductRow.shitadumi_ng_kbn <> String.Empty) Then
                .btnShitadumi_ng_kbn.Font = UsFontBoldItaric
            Else
                .btnShitadumi_ng_kbn.Font = UsFontMincho
            End If

            If (ProductRow.namamono_kbn <> String.Empty) Then
                .btnnamamono_kbn.Font = UsFontBoldItaric
            Else
                .btnnamamono_kbn.Font = UsFontMincho
            End If

            If (ProductRow.sakasama_ng_kbn <> String.Empty) Then
                .btnSakasama_ng_kbn.Font = UsFontBoldItaric
            Else
                .btnSakasama_ng_kbn.Font = UsFontMincho
            End If

            If (ProductRow.size_kbn <> String.Empty) Then
                .btnSize_kbn.Font = UsFontBoldItaric
            Else
                .btnSize_kbn.Font = UsFontMincho
            End If

            If (ProductRow.over_25kg_kbn <> String.Empty) Then
                .btnOver_25kg_kbn.Font = UsFontBoldItaric
            Else
                .btnOver_25kg_kbn.Font = UsFontMincho
            End If

            If (ProductRow.horei_sbt <> String.Empty) Then
                .btnHorei_sbt.Font = UsFontBoldItaric
            Else
                .btnHorei_sbt.Font = UsFontMincho
            End If

            If (ProductRow.yuso_kosu <> String.Empty) Then
                .btnYuso_kosu.Font = UsFontBoldItaric
            Else
                .btnYuso_kosu.Font = UsFontMincho
            End If

            If (ProductRow.hikikaekin_syuyaku_kbn <> String.Empty) Then
                .btnHikikaekin_syuyaku_kbn.Font = UsFontBoldItaric
            Else
                .btnHikikaekin_syuyaku_kbn.Font = UsFontMincho
            End If

            ' Visibility here does not come from the header row but from a flag on the
            ' Value_07_021 user control, so that flag must already hold the wanted state before
            ' this method runs. The button and its label are always shown or hidden together.
            If (m_form.Ucl420107M30P01V01_Value_07_021.chkHikikaekin_syuyaku_kbnVisible = True) Then
                .btnHikikaekin_syuyaku_kbn.Visible = True
                .lblHikikaekin_syuyaku_kbn.Visible = True
            Else
                .btnHikikaekin_syuyaku_kbn.Visible = False
                .lblHikikaekin_syuyaku_kbn.Visible = False
            End If


            ' BtnOrderYmd is marked from field_yobi07.
            If (ProductRow.field_yobi07 <> String.Empty) Then
                .BtnOrderYmd.Font = UsFontBoldItaric
            Else
                .BtnOrderYmd.Font = UsFontMincho
            End If

        End With

        With m_form.Ucl420107M30P01V01_Keep_171
            ' This check counts the row's Detail child rows instead of testing a string: one or
            ' more detail rows gives bold italic, zero gives the regular font.
            If (ProductRow.Detail.Count > 0) Then
                .btnSetshohin_cd.Font = UsFontBoldItaric
            Else
                .btnSetshohin_cd.Font = UsFontMincho
            End If
        End With

        With m_form.Ucl420107M30P01V01_Keep_081
            ' The date and the zone code each mark their own button here, unlike the shipping date
            ' earlier, where either field marked one shared button.
            If (ProductRow.haitatsushitei_ymd <> String.Empty) Then
                .btnHaitatsushitei_ymd.Font = UsFontBoldItaric
            Else
                .btnHaitatsushitei_ymd.Font = UsFontMincho
            End If

            If (ProductRow.haitatsushitei_zon_kbn <> String.Empty) Then
                .btnHaitatsushitei_zon_kbn.Font = UsFontBoldItaric
            Else
                .btnHaitatsushitei_zon_kbn.Font = UsFontMincho
            End If

            If (ProductRow.tomeoki_kikan <> String.Empty) Then
                .btnTomeoki_kikan.Font = UsFontBoldItaric
            Else
                .btnTomeoki_kikan.Font = UsFontMincho
            End If

            ' btnShiteibasyo_flg is marked from cvs_hanbetsu_cd.
            If (ProductRow.cvs_hanbetsu_cd <> String.Empty) Then
                .btnShiteibasyo_flg.Font = UsFontBoldItaric
            Else
                .btnShiteibasyo_flg.Font = UsFontMincho
            End If

        End With

        With m_form.Ucl420107M30P01V01_Keep_091
            ' The two yupack discount fields share btnWari_kbn, so either one being set marks it.
            If (ProductRow.yupack_doitsuwari_kbn <> String.Empty) Or _
                (ProductRow.yupack_fukusuwari_kbn <> String.Empty) Then
                .btnWari_kbn.Font = UsFontBoldItaric
            Else
                .btnWari_kbn.Font = UsFontMincho
            End If
        End With


        With m_form.Ucl420107M30P01V01_Keep_161
            ' The ten free_biko fields map one to one onto the ten buttons with matching numbers,
            ' each tested on its own.
            If (ProductRow.free_biko01 <> String.Empty) Then
                .btnFree_biko01.Font = UsFontBoldItaric
            Else
                .btnFree_biko01.Font = UsFontMincho
            End If

            If (ProductRow.free_biko02 <> String.Empty) Then
                .btnFree_biko02.Font = UsFontBoldItaric
            Else
                .btnFree_biko02.Font = UsFontMincho
            End If

            If (ProductRow.free_biko03 <> String.Empty) Then
                .btnFree_biko03.Font = UsFontBoldItaric
            Else
                .btnFree_biko03.Font = UsFontMincho
            End If

            If (ProductRow.free_biko04 <> String.Empty) Then
                .btnFree_biko04.Font = UsFontBoldItaric
            Else
                .btnFree_biko04.Font = UsFontMincho
            End If

            If (ProductRow.free_biko05 <> String.Empty) Then
                .btnFree_biko05.Font = UsFontBoldItaric
            Else
                .btnFree_biko05.Font = UsFontMincho
            End If

            If (ProductRow.free_biko06 <> String.Empty) Then
                .btnFree_biko06.Font = UsFontBoldItaric
            Else
                .btnFree_biko06.Font = UsFontMincho
            End If

            If (ProductRow.free_biko07 <> String.Empty) Then
                .btnFree_biko07.Font = UsFontBoldItaric
            Else
                .btnFree_biko07.Font = UsFontMincho
            End If

            If (ProductRow.free_biko08 <> String.Empty) Then
                .btnFree_biko08.Font = UsFontBoldItaric
            Else
                .btnFree_biko08.Font = UsFontMincho
            End If

            If (ProductRow.free_biko09 <> String.Empty) Then
                .btnFree_biko09.Font = UsFontBoldItaric
            Else
                .btnFree_biko09.Font = UsFontMincho
            End If

            ' The tenth remark is the last check, so when the method returns every button it
            ' touches holds a font that reflects this row.
            If (ProductRow.free_biko10 <> String.Empty) Then
                .btnFree_biko10.Font = UsFontBoldItaric
            Else
                .btnFree_biko10.Font = UsFontMincho
            End If

        End With

    End Sub
End Class
