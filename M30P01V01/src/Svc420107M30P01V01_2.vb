' Moves label-print template data between database rows, the form's user controls and the entity
' rows that get saved. SetPageData loads the head, detail and setting tables for the template
' chosen in cmbTemplate and pushes them into the controls through SetFormData. GetData and
' GetFormSetting read the controls back into a HeadRow and a SettingRow, which InsertData and
' UpdateData then pass to the overloads that take explicit arguments. The form held in m_form is
' the only state, and every method reads or writes its controls directly. ShiteibasyoCheck,
' AtsusaCheck, SetPrintNoCheck and SetMailEnable enable, disable or force dependent controls to
' fixed values as other choices change.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Dao
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Enumeration.Constants
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Properties.Resources
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
''' <summary>
''' Each public method works on the single form passed to the constructor. The Overloads methods
''' build their arguments from that form and delegate to same-named methods that take the data
''' explicitly.
''' </summary>
Public Class Svc420107M30P01V01_2
    Inherits ServiceBase

    ''' <summary>
    ''' Form whose user controls every method reads and writes. It is set once in the constructor
    ''' and never replaced, so one service instance always serves exactly one form.
    ''' </summary>
    Private m_form As Frm420107M30P01V01_2
    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal argForm As Frm420107M30P01V01_2)
        ' Stored without any check. Every other member dereferences this field, so a Nothing form
        ' surfaces only on the first later call.
        m_form = argForm
    End Sub

    ''' <summary>
    ''' フォームにデータ設定
    ''' </summary>
    ''' <param name="dtHead">設定するデータ</param>
    ''' <remarks></remarks>
    Private Sub SetFormData(ByVal dtHead As DataTable, ByVal dtDetail As DataTable)
        ' Only the first row of each table is used, so both tables must hold at least one row
        ' because Rows(0) on an empty table throws. SetPageData checks the head table before
        ' calling, but not the detail table.
        Dim dr As DataRow = dtHead.Rows(0)

        ' Column values pass through DBHelper.GetString before each comparison, so the radio and
        ' check choices below compare plain strings such as "1".
        With m_form.Ucl420107M30P01V01_Value_011
            'e).輸送票への印字 ＞ 配送予定日時 配達
            .txtHaisoyoteidd_ymd.Text = DBHelper.GetString(dr("haisoyoteidd_ymd"))
            ' 配送予定時間区分 
            If DBHelper.GetString(dr("haisoyoteitime_kbn")) = YUPACK_KANYI Then
                CType(.rdoHaisoyoteitime_kbn1, RadioButton).Checked = True
            Else
                CType(.rdoHaisoyoteitime_kbn2, RadioButton).Checked = True
            End If
        End With

        ' Mail type, cash-on-delivery choice, registered-mail type and the report amount are
        ' loaded into this control. Codes are matched one by one, and no Else resets the mail type
        ' or registered-mail groups.
        With m_form.Ucl420107M30P01V01_Value_02_011
            '郵便物種別
            If DBHelper.GetString(dr("yubin_sbt")) = "1" Then
                CType(.rdoYubin_sbt1, RadioButton).Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "2" Then
                CType(.rdoYubin_sbt2, RadioButton).Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "3" Then
                CType(.rdoYubin_sbt3, RadioButton).Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "5" Then
                CType(.rdoYubin_sbt5, RadioButton).Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "6" Then
                CType(.rdoYubin_sbt6, RadioButton).Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "7" Then
                CType(.rdoYubin_sbt7, RadioButton).Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "8" Then
                CType(.rdoYubin_sbt8, RadioButton).Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "9" Then
                CType(.rdoYubin_sbt9, RadioButton).Checked = True
            End If

            'e).代引の表示する or  しない
            If DBHelper.GetString(dr("daibiki_sbt")) = "0" Then
                CType(.rdoDaibiki_sbt0, RadioButton).Checked = True
            Else
                CType(.rdoDaibiki_sbt1, RadioButton).Checked = True
            End If

            ' 書留・セキュリティ種別
            If DBHelper.GetString(dr("kakitome_security_sbt")) = "0" Then
                CType(.rdoKakitome_security_sbt0, RadioButton).Checked = True
            End If
            If DBHelper.GetString(dr("kakitome_security_sbt")) = "1" Then
                CType(.rdoKakitome_security_sbt1, RadioButton).Checked = True
            End If
            If DBHelper.GetString(dr("kakitome_security_sbt")) = "2" Then
                CType(.rdoKakitome_security_sbt2, RadioButton).Checked = True
            End If
            If DBHelper.GetString(dr("kakitome_security_sbt")) = "3" Then
                CType(.rdoKakitome_security_sbt3, RadioButton).Checked = True
            End If

            'e).1.内容報告書の内容報告金額
            .txtSongaiyosyo_amn.Text = DBHelper.GetString(dr("songaiyosyo_amn"))
        End With

        ' Cash-on-delivery amount and tax are shown as stored, with no formatting. GetData strips
        ' grouping commas from both when saving.
        With m_form.Ucl420107M30P01V01_Value_031
            'e).2).代引品代金
            .txtDaibiki_shinadai_kingaku.Text = DBHelper.GetString(dr("daibiki_shinadai_kingaku"))
            'e).2).代引品消費税
            .txtDaibiki_shinashohizei_kingaku.Text = DBHelper.GetString(dr("daibiki_shinashohizei_kingaku"))
        End With

        ' Destination fields are copied one to one from same-named columns. The honorific combo is
        ' set through SelectedValue rather than its text, so the column must hold one of the
        ' combo's value codes for an item to be selected.
        With m_form.Ucl420107M30P01V01_Value_04_011
            '配送先お客様郵便番号
            CType(.txtTodoke_kokyaku_zip, MaskedTextBox).Text = DBHelper.GetString(dr("todoke_kokyaku_zip"))
            '配送先お客様住所１
            CType(.txtTodoke_kokyaku_adr1, TextBox).Text = DBHelper.GetString(dr("todoke_kokyaku_adr1"))
            '配送先お客様住所２
            CType(.txtTodoke_kokyaku_adr2, TextBox).Text = DBHelper.GetString(dr("todoke_kokyaku_adr2"))
            '配送先お客様住所３
            CType(.txtTodoke_kokyaku_adr3, TextBox).Text = DBHelper.GetString(dr("todoke_kokyaku_adr3"))
            '配送先お客様名称１
            CType(.txtTodoke_kokyaku1_nm, TextBox).Text = DBHelper.GetString(dr("todoke_kokyaku1_nm"))
            '配送先お客様名称２
            CType(.txtTodoke_kokyaku2_nm, TextBox).Text = DBHelper.GetString(dr("todoke_kokyaku2_nm"))
            '敬称区分
            CType(.cmbTodoke_keisho_kbn, ComboBox).SelectedValue = DBHelper.GetString(dr("todoke_keisho_kbn"))
            '配送先顧客コード
            CType(.txtTodoke_kokyaku_key_cd, TextBox).Text = DBHelper.GetString(dr("todoke_kokyaku_key_cd"))
            '配送先お客様電話番号
            CType(.txtTodoke_kokyaku_tel, TextBox).Text = DBHelper.GetString(dr("todoke_kokyaku_tel"))
            '配送先お客様メールアドレス１
            CType(.txtTodoke_mail1_adr, TextBox).Text = DBHelper.GetString(dr("todoke_mail1_adr"))

            '配送先営業所止め区分
            If DBHelper.GetString(dr("todoke_kyokudome_kbn")) = "1" Then
                CType(.chkTodoke_kyokudome_kbn, CheckBox).Checked = True
            Else
                CType(.chkTodoke_kyokudome_kbn, CheckBox).Checked = False
            End If
            '配送先営業所止め支店名
            CType(.txtTodoke_kyokudome_zip, TextBox).Text = DBHelper.GetString(dr("todoke_kyokudome_shiten_nm"))
            '配送先営業所止め住所
            .todoke_kyokudome_adr = DBHelper.GetString(dr("todoke_kyokudome_adr"))
            '配送先営業所止め郵便番号
            .todoke_kyokudome_zip = DBHelper.GetString(dr("todoke_kyokudome_zip"))
        End With

        ' Requester fields mirror the destination block. The only differences are the same-as-user
        ' check box and two mail addresses, of which only the first is trimmed on load.
        With m_form.Ucl420107M30P01V01_Value_05_011
            '依頼主利用区分
            If DBHelper.GetString(dr("goirai_riyo_doitsu_kbn")) = "1" Then
                ' Same rule as the station-stop box: only "1" checks the same-as-user box, and
                ' anything else clears it.
                CType(.chkGoirai_riyo_doitsu_kbn, CheckBox).Checked = True
            Else
                CType(.chkGoirai_riyo_doitsu_kbn, CheckBox).Checked = False
            End If
            '依頼主郵便番号
            CType(.txtGoirai_kokyaku_zip, MaskedTextBox).Text = DBHelper.GetString(dr("goirai_kokyaku_zip"))
            '依頼主お客様住所１
            CType(.txtGoirai_kokyaku_adr1, TextBox).Text = DBHelper.GetString(dr("goirai_kokyaku_adr1"))
            '依頼主お客様住所２
            CType(.txtGoirai_kokyaku_adr2, TextBox).Text = DBHelper.GetString(dr("goirai_kokyaku_adr2"))
            '依頼主お客様住所３
            CType(.txtGoirai_kokyaku_adr3, TextBox).Text = DBHelper.GetString(dr("goirai_kokyaku_adr3"))
            '依頼主お客様名称１
            CType(.txtGoirai_kokyaku1_nm, TextBox).Text = DBHelper.GetString(dr("goirai_kokyaku1_nm"))
            '依頼主お客様名称２
            CType(.txtGoirai_kokyaku2_nm, TextBox).Text = DBHelper.GetString(dr("goirai_kokyaku2_nm"))
            '敬称区分
            CType(.cmbGoirai_keisho_kbn, ComboBox).SelectedValue = DBHelper.GetString(dr("goirai_keisho_kbn"))
            '依頼主顧客コード
            CType(.txtGoirai_kokyaku_key_cd, TextBox).Text = DBHelper.GetString(dr("goirai_kokyaku_key_cd"))
            '依頼主お客様電話番号
            CType(.txtGoirai_kokyaku_tel, TextBox).Text = DBHelper.GetString(dr("goirai_kokyaku_tel"))
            '依頼主お客様メールアドレス１
            CType(.txtGoirai_mail1_adr, TextBox).Text = DBHelper.GetString(dr("goirai_mail1_adr")).Trim
            '依頼主お客様メールアドレス２
            CType(.txtGoirai_mail2_adr, TextBox).Text = DBHelper.GetString(dr("goirai_mail2_adr"))
            '依頼主送り状当ての依頼区分
            If DBHelper.GetString(dr("goirai_todokemail_kbn")) = "0" Then
                ' Only "0" picks rdoGoirai_todokemail_kbn0, and anything else selects kbn1.
                ' SetMailEnable and SetPrintNoCheck can later force kbn0 and disable both buttons,
                ' which overrides what is loaded here.
                CType(.rdoGoirai_todokemail_kbn0, RadioButton).Checked = True
            Else
                CType(.rdoGoirai_todokemail_kbn1, RadioButton).Checked = True
            End If
        End With

        ' Product values from the first detail row are kept in properties of the control rather
        ' than in visible inputs. The name is the exception: it also fills txtShohin_nm. GetData
        ' rebuilds the single detail entry from these properties, so a template keeps product
        ' code, quantity, unit price and amount even though this form does not edit them.
        With m_form.Ucl420107M30P01V01_Value_07_011
            '商品コード
            .shohin_cd = DBHelper.GetString(dtDetail.Rows(0)("shohin_cd"))
            '商品名
            .shohin_nm = DBHelper.GetString(dtDetail.Rows(0)("shohin_nm"))
            '商品数量
            .shohin_suryo = DBHelper.GetString(dtDetail.Rows(0)("shohin_suryo"))
            '商品重量
            .shohin_jyuryo = DBHelper.GetString(dtDetail.Rows(0)("shohin_jyuryo"))
            '商品単価
            .shohin_tanka = DBHelper.GetString(dtDetail.Rows(0)("shohin_tanka"))
            '商品金額
            .shohin_kingaku = DBHelper.GetString(dtDetail.Rows(0)("shohin_kingaku"))

            ' The name appears twice, in the property above and in the visible text box. GetData
            ' copies the text box back into the property before building the detail entry, so
            ' edits made on screen win.
            .txtShohin_nm.Text = DBHelper.GetString(dtDetail.Rows(0)("shohin_nm"))
            ' Order number and total weight come from the head row, not the detail row. Weight is
            ' shown as stored, and GetData strips commas from it.
            .txtJyuchu_no.Text = DBHelper.GetString(dr("jyuchu_no"))
            .txtShohin_jyuryo_amn.Text = DBHelper.GetString(dr("shohin_jyuryo_amn"))
            ' 厚さ区分
            CType(.cmbAtsusa_kbn, ComboBox).SelectedValue = DBHelper.GetString(dr("size_kbn"))
            ' 規格外?
            If DBHelper.GetString(dr("field_yobi03")) = "1" Then
                ' Only "1" in field_yobi03 checks the non-standard box. The request date that
                ' follows is loaded raw from field_yobi07, and GetData removes its slashes when
                ' saving.
                CType(.chkTeikeigaiKikakugai_Flg, CheckBox).Checked = True
            Else
                CType(.chkTeikeigaiKikakugai_Flg, CheckBox).Checked = False
            End If
            '配達希望日
            .txtOrderYmd.Text = DBHelper.GetString(dr("field_yobi07"))

        End With

        With m_form.Ucl420107M30P01V01_Value_08_011
            '配達指定_種別
            'チェックボックス
            If DBHelper.GetString(dr("haitatsushitei_sbt")) = "1" Then
                ' The check box stands for code "1" only. For any other code the box is cleared
                ' and the code is handed to CmbAddService. This is how "6", "7" or "8" come back
                ' as an add-on choice, while codes such as "0" or "3" are passed to that combo as
                ' well.
                CType(.chkHaitatsushitei_sbt, CheckBox).Checked = True
            Else
                CType(.chkHaitatsushitei_sbt, CheckBox).Checked = False
                ' GetData does not read code "3" from this combo. It produces "3" whenever the
                ' time-zone combo is enabled, so the saved code follows control state rather than
                ' the value set here.
                CType(.CmbAddService, ComboBox).SelectedValue = DBHelper.GetString(dr("haitatsushitei_sbt"))
            End If

            'e ) 配達日指定
            .txtHaitatsushitei_ymd.Text = DBHelper.GetString(dr("haitatsushitei_ymd"))
            'e)	配達指定_時間帯
            CType(.cmbHaitatsushitei_zon_kbn, ComboBox).SelectedValue = DBHelper.GetString(dr("haitatsushitei_zon_kbn"))

            'e)	指定場所
            'No. 51	＜区分値＞		※画面上のチェックボックスのONを「1」、OFFを「0」とする。郵便物種別＜区分値＞：9．コンビニATM後払いその他の場合のみ入力
            'No. 52	（00）		事業者コード＜区分値＞
            'No.53	（0000）		コンビニコード＜区分値＞
            'No.54	（00000）		店舗コード＜区分値＞
            If DBHelper.GetString(dr("cvs_hanbetsu_cd")) = "6" Then
                ' Only "6" checks the pickup-place box; other values leave it as it was. The three
                ' code combos below are set either way, so their values load even while the box is
                ' off. ShiteibasyoCheck empties them when it runs with the box off.
                CType(.chkShiteibasyo_Flg, CheckBox).Checked = True
            End If
            CType(.cmbShiteibasyo_Kibou1, ComboBox).SelectedValue = DBHelper.GetString(dr("cvs_gyosya_cd"))
            CType(.cmbShiteibasyo_Kibou2, ComboBox).SelectedValue = DBHelper.GetString(dr("cvs_cvs_cd"))
            CType(.cmbShiteibasyo_Chime, ComboBox).SelectedValue = DBHelper.GetString(dr("cvs_tenpo_cd"))

        End With

        With m_form.Ucl420107M30P01V01_Value_09_011

        End With

        'e).ｼｽﾃﾑ制御項目 ＞ プリント番号
        '  ※Viewのコントロールなのでこちらで設定する必要あり
        CType(m_form.Ucl420107M30P01V01_Value_02_011.cmbPrint_no, ComboBox).SelectedValue = DBHelper.GetString(dr("print_no")).Trim
    End Sub

    ''' <summary>
    ''' ヘッダ項目にデータ設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetHeadData()
        ' Fills the header label from Heads; no other header field is set here.
        With m_form
            .lblLogin_user_id.Text = Heads.login_user_id
        End With
    End Sub

    ''' <summary>
    ''' デフォルト値を設定する。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetDefaultData()

        'デフォルト値の設定
        With m_form.Ucl420107M30P01V01_Value_011
            'e).輸送票への印字 ＞ 配送予定時間区分
            CType(.rdoHaisoyoteitime_kbn2, RadioButton).Checked = True
        End With
    End Sub

    ''' <summary>
    ''' デフォルト設定を反映する
    ''' </summary>
    ''' <param name="argEnabled">反映可否</param>
    ''' <remarks></remarks>
    Public Sub SetDefaultSetting(ByVal argEnabled As Boolean)
        ' Passes the same flag to both tabs: the value-side helper gets TabPage1's controls and
        ' the keep-side helper gets TabPage2's. ClearView calls this with False, and SetPageData
        ' makes the same pair of calls with its input_kbn result.
        SetUclValueControlEnable(m_form.TabPage1.Controls, argEnabled)
        SetUclKeepControlEnable(m_form.TabPage2.Controls, argEnabled)
    End Sub

    ''' <summary>
    ''' デフォルト設定を反映する（画面再配置時）
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetDefaultSetting()

        With m_form.Ucl420107M30P01V01_Value_02_011
            ' When loading or clearing has left no mail-type button on (for example a stored code
            ' "4" or an empty column), rdoYubin_sbt2 becomes the default. And is used rather than
            ' AndAlso, so all eight Checked values are read each time. A button that is already
            ' selected is never changed.
            If .rdoYubin_sbt1.Checked = False _
                And .rdoYubin_sbt2.Checked = False _
                And .rdoYubin_sbt3.Checked = False _
                And .rdoYubin_sbt5.Checked = False _
                And .rdoYubin_sbt6.Checked = False _
                And .rdoYubin_sbt7.Checked = False _
                And .rdoYubin_sbt8.Checked = False _
                And .rdoYubin_sbt9.Checked = False Then

                CType(.rdoYubin_sbt2, RadioButton).Checked = True

            End If

        End With

    End Sub


    ''' <summary>
    ''' 画面内容をクリアする
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub ClearView()
        ' Order matters: the collection-level clears for both tabs run first, then the product
        ' control clears its own stored values, and only then are the fixed defaults below
        ' applied. Applying the defaults earlier would let the clears wipe them again.
        ClearView(m_form.TabPage1.Controls)
        ClearTemplateView(m_form.TabPage2.Controls)
        m_form.Ucl420107M30P01V01_Value_07_011.ClearView()

        '代引商品代金はデフォルト0
        m_form.Ucl420107M30P01V01_Value_031.deDaibiki_shinadai_kingaku = 0

        With m_form.Ucl420107M30P01V01_Value_04_011
            ' Only the label text is emptied. GetData never reads this label, so it affects the
            ' screen only.
            .lblTodoke_kyokudome.Text = String.Empty
        End With


        ' The buttons' Parameter carries the loaded template's input_kbn, set by SetPageData. Here
        ' it is reset to empty until SetPageData loads a head row again.
        CType(m_form.btnDelete, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ButtonBase).Parameter = String.Empty
        CType(m_form.btnSubmit, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ButtonBase).Parameter = String.Empty
        ' Passes False to both enable helpers, the same value SetPageData uses for input_kbn "B".
        SetDefaultSetting(False)
    End Sub

    ''' <summary>
    ''' ページにデータを設定する。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetPageData()

        Dim dtSetting As DataTable
        Ent.SelectHeadData(m_form.cmbTemplate.SelectedValue.ToString)
        ' All reads use cmbTemplate.SelectedValue.ToString, so a template must be selected,
        ' because a Nothing SelectedValue throws on ToString. Head, detail and setting tables are
        ' fetched independently using the same key.
        Dim dtHead As DataTable = Ent.SelectHeadData(m_form.cmbTemplate.SelectedValue.ToString)
        Dim dtDetail As DataTable = Ent.SelectDetailData(m_form.cmbTemplate.SelectedValue.ToString)
        dtSetting = Ent.SelectSettingData(m_form.cmbTemplate.SelectedValue.ToString)

        ' Setting rows drive the labels on TabPage1, the keep buttons on TabPage2 and the expanded
        ' or collapsed state of each group box. InitGroupPlusTable converts the setting table for
        ' SetGroupPlus. GetFormSetting is the writer of the matching setting fields, including one
        ' grp_ field per collapse box.
        If dtSetting.Rows.Count > 0 Then
            SetLabels(m_form.TabPage1.Controls, dtSetting)
            SetButtons(m_form.TabPage2.Controls, dtSetting)
            SetGroupPlus(m_form.TabPage1.Controls, InitGroupPlusTable(dtSetting))
        End If

        ' Without a head row nothing is filled and both buttons keep their previous Parameter.
        ' With a head row, the form is filled first and the enable state is applied afterwards.
        If dtHead.Rows.Count > 0 Then
            '画面上にデータ設定
            SetFormData(dtHead, dtDetail)

            '入力区分がB以外の場合は、コントロール制御を反映する
            Dim enabled As Boolean = IIf(DBHelper.GetString(dtHead.Rows(0)("input_kbn")) = "B", False, True)

            ' input_kbn "B" gives False, and any other code, empty included, gives True; for
            ' example "A" gives True. IIf returns Object, which is converted to Boolean when it is
            ' assigned.
            SetUclValueControlEnable(m_form.TabPage1.Controls, enabled)
            SetUclKeepControlEnable(m_form.TabPage2.Controls, enabled)

            ' Both buttons carry the raw input_kbn code, not the derived Boolean. ClearView resets
            ' them to empty.
            CType(m_form.btnDelete, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ButtonBase).Parameter = DBHelper.GetString(dtHead.Rows(0)("input_kbn"))
            CType(m_form.btnSubmit, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ButtonBase).Parameter = DBHelper.GetString(dtHead.Rows(0)("input_kbn"))
        End If
    End Sub

    ''' <summary>
    ''' パラメータの値を設定する。
    ''' </summary>
    ''' <returns>設定された値</returns>
    ''' <remarks></remarks>
    Public Function GetData() As Entity.T070DTplpcPlnTrxHer.HeadRow

        ' Builds a fresh HeadRow from current control state on every call. Nothing is cached, so
        ' each call reflects the screen at that moment.
        Dim head As New Entity.T070DTplpcPlnTrxHer.HeadRow
        ' The list must exist before the single detail entry is added further down.
        head.Detail = New ArrayList()
        ' The name comes from the combo's Text, which is what is typed or shown. UpdateData and
        ' DeleteData key on SelectedValue instead.
        head.tpl_nm = m_form.cmbTemplate.Text

        ' Slashes are stripped from the planned date, so "yyyy/MM/dd" is stored as "yyyyMMdd".
        With m_form.Ucl420107M30P01V01_Value_011
            'e).輸送票への印字 ＞ 配送予定日時 配達
            head.haisoyoteidd_ymd = .txtHaisoyoteidd_ymd.Text.Replace("/", "")
            'e).輸送票への印字 ＞ 配送予定時間区分 
            'チェック
            If CType(.rdoHaisoyoteitime_kbn1, RadioButton).Checked = True Then
                head.haisoyoteitime_kbn = YUPACK_KANYI
            Else
                head.haisoyoteitime_kbn = YUBIAN_KANYI
            End If
        End With

        With m_form.Ucl420107M30P01V01_Value_02_011
            '郵便物種別
            'チェック
            If CType(.rdoYubin_sbt1, RadioButton).Checked = True Then
                head.yubin_sbt = "1"
            End If
            If CType(.rdoYubin_sbt2, RadioButton).Checked = True Then
                head.yubin_sbt = "2"
            End If
            If CType(.rdoYubin_sbt3, RadioButton).Checked = True Then
                head.yubin_sbt = "3"
            End If
            If CType(.rdoYubin_sbt5, RadioButton).Checked = True Then
                head.yubin_sbt = "5"
            End If
            If CType(.rdoYubin_sbt6, RadioButton).Checked = True Then
                head.yubin_sbt = "6"
            End If
            If CType(.rdoYubin_sbt7, RadioButton).Checked = True Then
                head.yubin_sbt = "7"
            End If
            If CType(.rdoYubin_sbt8, RadioButton).Checked = True Then
                head.yubin_sbt = "8"
            End If
            If CType(.rdoYubin_sbt9, RadioButton).Checked = True Then
                head.yubin_sbt = "9"
            End If

            'e).代引　表示する　or　しない
            If CType(.rdoDaibiki_sbt0, RadioButton).Checked = True Then
                head.daibiki_sbt = "0"
            Else
                head.daibiki_sbt = "1"
            End If

            ' 書留・セキュリティ種別
            If CType(.rdoKakitome_security_sbt0, RadioButton).Checked = True Then
                head.kakitome_security_sbt = "0"
            End If
            If CType(.rdoKakitome_security_sbt1, RadioButton).Checked = True Then
                head.kakitome_security_sbt = "1"
            End If
            If CType(.rdoKakitome_security_sbt2, RadioButton).Checked = True Then
                head.kakitome_security_sbt = "2"
            End If
            If CType(.rdoKakitome_security_sbt3, RadioButton).Checked = True Then
                head.kakitome_security_sbt = "3"
            End If

            ' ＜プリント番号＞画面例：【１】
            head.print_no = DBHelper.GetString(.cmbPrint_no.SelectedValue)

            '- No. 	  内容
            '- No. 30	  ＜内容報告書の内容報告金額＞
            head.songaiyosyo_amn = .txtSongaiyosyo_amn.Text.Replace(",", "")

        End With

        ' Grouping commas are removed, so "12,345" is stored as "12345". The report amount above
        ' is cleaned the same way. The print number is read from cmbPrint_no's value, not its
        ' text.
        With m_form.Ucl420107M30P01V01_Value_031
            '- No. 37	 ＜代引品代金＞ チェックON時に設定。２．代引品代金欄
            head.daibiki_shinadai_kingaku = .txtDaibiki_shinadai_kingaku.Text.Replace(",", "")
            '- No. 42	 ＜代引品消費税＞ チェックON時に設定。３．代引品消費税欄
            head.daibiki_shinashohizei_kingaku = .txtDaibiki_shinashohizei_kingaku.Text.Replace(",", "")
        End With

        ' Mask prompt characters and hyphens are removed from the zip: a partly filled "123-4___"
        ' becomes "1234", and a full "123-4567" becomes "1234567". Other destination fields are
        ' saved as typed, with no trimming.
        With m_form.Ucl420107M30P01V01_Value_04_011

            'e).	配送先お客様郵便番号
            head.todoke_kokyaku_zip = CType(.txtTodoke_kokyaku_zip, MaskedTextBox).Text.Replace("_", "").Replace("-", "") 'No. 55
            'e).	配送先お客様住所１
            head.todoke_kokyaku_adr1 = CType(.txtTodoke_kokyaku_adr1, TextBox).Text  'No.56
            'e).	配送先お客様住所２
            head.todoke_kokyaku_adr2 = CType(.txtTodoke_kokyaku_adr2, TextBox).Text  'NO.57
            'e).	配送先お客様住所３
            head.todoke_kokyaku_adr3 = CType(.txtTodoke_kokyaku_adr3, TextBox).Text  'NO.58
            'e).	配送先お客様名称１
            head.todoke_kokyaku1_nm = CType(.txtTodoke_kokyaku1_nm, TextBox).Text  'No. 59
            'e).	配送先お客様名称２
            head.todoke_kokyaku2_nm = CType(.txtTodoke_kokyaku2_nm, TextBox).Text  'No. 60
            ' 敬称区分
            head.todoke_keisho_kbn = DBHelper.GetString(CType(.cmbTodoke_keisho_kbn, ComboBox).SelectedValue)
            'e).	配送先顧客コード
            head.todoke_kokyaku_key_cd = CType(.txtTodoke_kokyaku_key_cd, TextBox).Text  'No. 70
            'e).	配送先お客様電話番号
            head.todoke_kokyaku_tel = CType(.txtTodoke_kokyaku_tel, TextBox).Text 'No. 72

            'e).	配送先お客様メールアドレス１
            head.todoke_mail1_adr = CType(.txtTodoke_mail1_adr, TextBox).Text 'No.73

            'e).	 配送先営業所止め区分
            ' ＜配送先営業所止め区分＞チェックON時に設定
            head.todoke_kyokudome_kbn = DBHelper.GetString(IIf(CType(.chkTodoke_kyokudome_kbn, CheckBox).Checked, "1", "0")) 'No. 75　



            ' The stop office's zip and address come from the control's properties, and the branch
            ' name comes from the text box named txtTodoke_kyokudome_zip, mirroring SetFormData.
            ' The stop flag above is "1" when checked and "0" otherwise.
            head.todoke_kyokudome_zip = .todoke_kyokudome_zip
            '　＜配送先営業所止め支店名＞
            head.todoke_kyokudome_shiten_nm = CType(.txtTodoke_kyokudome_zip, TextBox).Text 'No. 77
            ' ＜配送先営業所止め住所＞
            head.todoke_kyokudome_adr = .todoke_kyokudome_adr 'No. 78

        End With

        ' Requester fields follow the destination pattern: the same-as-user flag becomes "1" or
        ' "0", the zip loses "_" and "-", and text fields are saved untrimmed even though mail
        ' address 1 is trimmed on load.
        With m_form.Ucl420107M30P01V01_Value_05_011

            'e).	依頼主利用区分
            head.goirai_riyo_doitsu_kbn = DBHelper.GetString(IIf(CType(.chkGoirai_riyo_doitsu_kbn, CheckBox).Checked, "1", "0"))
            'e).	依頼主郵便番号
            head.goirai_kokyaku_zip = CType(.txtGoirai_kokyaku_zip, MaskedTextBox).Text.Replace("_", "").Replace("-", "")
            'e).	依頼主お客様住所１
            head.goirai_kokyaku_adr1 = CType(.txtGoirai_kokyaku_adr1, TextBox).Text
            'e).	依頼主お客様住所２
            head.goirai_kokyaku_adr2 = CType(.txtGoirai_kokyaku_adr2, TextBox).Text
            'e).	依頼主お客様住所３
            head.goirai_kokyaku_adr3 = CType(.txtGoirai_kokyaku_adr3, TextBox).Text
            'e).	依頼主お客様名称１
            head.goirai_kokyaku1_nm = CType(.txtGoirai_kokyaku1_nm, TextBox).Text
            'e).	依頼主お客様名称２
            head.goirai_kokyaku2_nm = CType(.txtGoirai_kokyaku2_nm, TextBox).Text

            '敬称区分
            head.goirai_keisho_kbn = DBHelper.GetString(CType(.cmbGoirai_keisho_kbn, ComboBox).SelectedValue)

            'e).	依頼主顧客コード
            head.goirai_kokyaku_key_cd = CType(.txtGoirai_kokyaku_key_cd, TextBox).Text
            'e).	依頼主お客様電話番号
            head.goirai_kokyaku_tel = CType(.txtGoirai_kokyaku_tel, TextBox).Text
            'e).	依頼主お客様メールアドレス１
            head.goirai_mail1_adr = CType(.txtGoirai_mail1_adr, TextBox).Text

            'e).	依頼主お客様メールアドレス2
            head.goirai_mail2_adr = CType(.txtGoirai_mail2_adr, TextBox).Text 'No. 85
            'e).	依頼主送り状当ての依頼区分
            'No.87
            If CType(.rdoGoirai_todokemail_kbn0, RadioButton).Checked = True Then
                ' Only rdoGoirai_todokemail_kbn0 yields "0". When SetMailEnable or SetPrintNoCheck
                ' have forced kbn0, this always saves "0".
                head.goirai_todokemail_kbn = "0"
            Else
                head.goirai_todokemail_kbn = "1"
            End If

        End With

        With m_form.Ucl420107M30P01V01_Value_07_011

            ' The edited name and weight are written into the control's properties first, because
            ' the detail entry below is built from those properties, not from the text boxes.
            ' Weight loses its commas, so "1,200" becomes "1200".
            .shohin_nm = CType(.txtShohin_nm, TextBox).Text
            '商品重量
            .shohin_jyuryo = .txtShohin_jyuryo_amn.Text.Replace(",", String.Empty)

            ' Detailオブジェクトを取得
            Dim dt As New T070TplDpcPlnTrxBDw()
            ' Exactly one detail entry is produced, always numbered "0". Code, quantity, unit
            ' price and amount are whatever the properties hold, normally the values SetFormData
            ' loaded or the empty state left by the control's ClearView.
            dt.m_Detail.meisai_no = "0"
            dt.m_Detail.shohin_cd = DBHelper.GetString(.shohin_cd)
            dt.m_Detail.shohin_nm = DBHelper.GetString(.shohin_nm)
            dt.m_Detail.shohin_suryo = DBHelper.GetString(.shohin_suryo)
            dt.m_Detail.shohin_jyuryo = DBHelper.GetString(.shohin_jyuryo)
            dt.m_Detail.shohin_tanka = DBHelper.GetString(.shohin_tanka)
            dt.m_Detail.shohin_kingaku = DBHelper.GetString(.shohin_kingaku)

            head.Detail.Add(dt)

            head.jyuchu_no = CType(.txtJyuchu_no, TextBox).Text 'No. 96
            ' Total weight on the head comes from the same text box and is cleaned the same way as
            ' the detail weight, so both hold the same digits.
            head.Shohin_jyuryo_amn = CType(.txtShohin_jyuryo_amn, TextBox).Text.Replace(",", "") 'No. 97
            ' The non-standard flag becomes "1" or "0", the size code is the combo's value, and
            ' field_yobi07 is the request date with its slashes removed.
            head.field_yobi03 = DBHelper.GetString(IIf(CType(.chkTeikeigaiKikakugai_Flg, CheckBox).Checked, "1", "0")) '"No. 110 '規格外資材
            'No.104
            head.size_kbn = DBHelper.GetString(CType(.cmbAtsusa_kbn, ComboBox).SelectedValue)

            '利用した割合を入力する設定にする。
            head.field_yobi07 = .txtOrderYmd.Text.Replace("/", "") 'No. 117　利用した割合

        End With


        With m_form.Ucl420107M30P01V01_Value_08_011

            ' Priority order decides the code. The check box gives "1". Otherwise an enabled
            ' time-zone combo gives "3", whatever its selection. Otherwise CmbAddService's trimmed
            ' value is kept only if it is "6", "7" or "8", and everything else gives "0". Example:
            ' box off, time combo disabled, add-on value " 7" gives "7".
            If CType(.chkHaitatsushitei_sbt, CheckBox).Checked Then
                head.haitatsushitei_sbt = "1"

            ElseIf CType(.cmbHaitatsushitei_zon_kbn, ComboBox).Enabled Then
                'e)  No. 120　配達指定種別 配送時間指定を３にする
                head.haitatsushitei_sbt = "3"

            ElseIf DBHelper.GetString(CType(.CmbAddService, ComboBox).SelectedValue).Trim = "6" Then
                'e)  No. 120　配達指定種別
                head.haitatsushitei_sbt = "6"

            ElseIf DBHelper.GetString(CType(.CmbAddService, ComboBox).SelectedValue).Trim = "7" Then
                'e)  No. 120　配達指定種別
                head.haitatsushitei_sbt = "7"

            ElseIf DBHelper.GetString(CType(.CmbAddService, ComboBox).SelectedValue).Trim = "8" Then
                'e)  No. 120　配達指定種別
                head.haitatsushitei_sbt = "8"

            Else
                head.haitatsushitei_sbt = "0"
            End If
            'e ) 配達日指定
            head.haitatsushitei_ymd = CType(.txtHaitatsushitei_ymd, TextBox).Text.Replace("/", "") 'No. 121
            'e)	配達指定_時間帯
            head.haitatsushitei_zon_kbn = DBHelper.GetString(CType(.cmbHaitatsushitei_zon_kbn, ComboBox).SelectedValue) 'No. 122　配達指定　時間区分

            'e)	指定場所
            'No. 51	＜区分値＞		※画面上のチェックボックスのONを「1」、OFFを「0」とする。郵便物種別＜区分値＞：9．コンビニATM後払いその他の場合のみ入力
            'No. 52	（00）		事業者コード＜区分値＞
            'No.53	（0000）		コンビニコード＜区分値＞
            'No.54	（00000）		店舗コード＜区分値＞
            head.cvs_hanbetsu_cd = DBHelper.GetString(IIf(CType(.chkShiteibasyo_Flg, CheckBox).Checked, "6", ""))
            ' The place flag saves "6" when checked and an empty string otherwise, unlike
            ' GetDataForPrintNo, which sends "0". The three code combos save their values even
            ' while the flag is off, but ShiteibasyoCheck empties them in that state.
            head.cvs_gyosya_cd = DBHelper.GetString(CType(.cmbShiteibasyo_Kibou1, ComboBox).SelectedValue)
            head.cvs_cvs_cd = DBHelper.GetString(CType(.cmbShiteibasyo_Kibou2, ComboBox).SelectedValue)
            head.cvs_tenpo_cd = DBHelper.GetString(CType(.cmbShiteibasyo_Chime, ComboBox).SelectedValue)
        End With

        With m_form.Ucl420107M30P01V01_Value_09_011

        End With

        Return head
    End Function

    ''' <summary>
    ''' パラメータの画面項目設定を取得する。
    ''' </summary>
    ''' <returns>設定された値</returns>
    ''' <remarks></remarks>
    Public Function GetFormSetting() As Entity.T070TplDpcPlnTrxCnf.SettingRow

        ' Each setting field is built in two steps. First it takes the GetTemplateEnable result
        ' for the field's label on a Value control; then the GetTemplateKeep result for its toggle
        ' button on the matching Keep control is appended with +. The Value-then-Keep order of the
        ' With blocks therefore fixes the layout of every field.
        Dim setting As New Entity.T070TplDpcPlnTrxCnf.SettingRow

        With m_form.Ucl420107M30P01V01_Value_011

            ' Date and time band share lblHaisoyoteidate here and btnHaisoyoteidd_ymd below, so
            ' the two fields always carry identical settings.
            setting.haisoyoteidd_ymd = GetTemplateEnable(.lblHaisoyoteidate.IsTemplateEnable)
            setting.haisoyoteitime_kbn = GetTemplateEnable(.lblHaisoyoteidate.IsTemplateEnable)
        End With

        With m_form.Ucl420107M30P01V01_Keep_011

            setting.haisoyoteidd_ymd = setting.haisoyoteidd_ymd + GetTemplateKeep(.btnHaisoyoteidd_ymd.ToggleState)
            setting.haisoyoteitime_kbn = setting.haisoyoteitime_kbn + GetTemplateKeep(.btnHaisoyoteidd_ymd.ToggleState)
        End With

        With m_form.Ucl420107M30P01V01_Value_02_011

            ' Each of the five fields in this group has its own label here and its own button in
            ' the Keep control.
            setting.yubin_sbt = GetTemplateEnable(.lblYubin_sbt.IsTemplateEnable)
            setting.print_no = GetTemplateEnable(.lblPrint_no.IsTemplateEnable)
            setting.daibiki_sbt = GetTemplateEnable(.lblDaibiki_sbt.IsTemplateEnable)
            setting.kakitome_security_sbt = GetTemplateEnable(.lblKakitome_security_sbt.IsTemplateEnable)
            setting.songaiyosyo_amn = GetTemplateEnable(.lblSongaiyosyo_amn.IsTemplateEnable)
        End With

        With m_form.Ucl420107M30P01V01_Keep_02_011

            setting.yubin_sbt = setting.yubin_sbt + GetTemplateKeep(.btnYubin_sbt.ToggleState)
            setting.print_no = setting.print_no + GetTemplateKeep(.btnPrint_no.ToggleState)
            setting.daibiki_sbt = setting.daibiki_sbt + GetTemplateKeep(.btnDaibiki_sbt.ToggleState)
            setting.kakitome_security_sbt = setting.kakitome_security_sbt + GetTemplateKeep(.btnKakitome_security_sbt.ToggleState)
            setting.songaiyosyo_amn = setting.songaiyosyo_amn + GetTemplateKeep(.btnSongaiyosyo_amn.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_031

            setting.daibiki_shinadai_kingaku = GetTemplateEnable(.lblDaibiki_shinadai_kingaku.IsTemplateEnable)
            setting.daibiki_shinashohizei_kingaku = GetTemplateEnable(.lblDaibiki_shinashohizei_kingaku.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_031

            setting.daibiki_shinadai_kingaku = setting.daibiki_shinadai_kingaku + GetTemplateKeep(.btnDaibiki_shinadai_kingaku.ToggleState)
            setting.daibiki_shinashohizei_kingaku = setting.daibiki_shinashohizei_kingaku + GetTemplateKeep(.btnDaibiki_shinashohizei_kingaku.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_04_011

            ' Several fields share one label and one button. The three address lines share the
            ' address pair, and both names share the name pair. The stop-office zip, branch name
            ' and address all follow the stop-zip pair. The honorific takes its enable part from
            ' the name label but its keep part from its own button.
            setting.todoke_kokyaku_zip = GetTemplateEnable(.lblTodoke_kokyaku_zip.IsTemplateEnable)
            setting.todoke_kokyaku_adr1 = GetTemplateEnable(.lblTodoke_kokyaku_adr.IsTemplateEnable)
            setting.todoke_kokyaku_adr2 = GetTemplateEnable(.lblTodoke_kokyaku_adr.IsTemplateEnable)
            setting.todoke_kokyaku_adr3 = GetTemplateEnable(.lblTodoke_kokyaku_adr.IsTemplateEnable)
            setting.todoke_kokyaku1_nm = GetTemplateEnable(.lblTodoke_kokyaku_nm.IsTemplateEnable)
            setting.todoke_kokyaku2_nm = GetTemplateEnable(.lblTodoke_kokyaku_nm.IsTemplateEnable)

            setting.todoke_keisho_kbn = GetTemplateEnable(.lblTodoke_kokyaku_nm.IsTemplateEnable)

            setting.todoke_kokyaku_key_cd = GetTemplateEnable(.lblTodoke_kokyaku_key_cd.IsTemplateEnable)
            setting.todoke_kokyaku_tel = GetTemplateEnable(.lblTodoke_kokyaku_tel.IsTemplateEnable)
            setting.todoke_mail1_adr = GetTemplateEnable(.lblTodoke_mail1_adr.IsTemplateEnable)
            setting.todoke_kyokudome_kbn = GetTemplateEnable(.lblTodoke_kyokudome_kbn.IsTemplateEnable)
            setting.todoke_kyokudome_zip = GetTemplateEnable(.lblTodoke_kyokudome_zip.IsTemplateEnable)
            setting.todoke_kyokudome_shiten_nm = GetTemplateEnable(.lblTodoke_kyokudome_zip.IsTemplateEnable)
            setting.todoke_kyokudome_adr = GetTemplateEnable(.lblTodoke_kyokudome_zip.IsTemplateEnable)
        End With

        With m_form.Ucl420107M30P01V01_Keep_04_011

            setting.todoke_kokyaku_zip = setting.todoke_kokyaku_zip + GetTemplateKeep(.btnTodoke_kokyaku_zip.ToggleState)
            setting.todoke_kokyaku_adr1 = setting.todoke_kokyaku_adr1 + GetTemplateKeep(.btnTodoke_kokyaku_adr.ToggleState)
            setting.todoke_kokyaku_adr2 = setting.todoke_kokyaku_adr2 + GetTemplateKeep(.btnTodoke_kokyaku_adr.ToggleState)
            setting.todoke_kokyaku_adr3 = setting.todoke_kokyaku_adr3 + GetTemplateKeep(.btnTodoke_kokyaku_adr.ToggleState)
            setting.todoke_kokyaku1_nm = setting.todoke_kokyaku1_nm + GetTemplateKeep(.btnTodoke_kokyaku_nm.ToggleState)
            setting.todoke_kokyaku2_nm = setting.todoke_kokyaku2_nm + GetTemplateKeep(.btnTodoke_kokyaku_nm.ToggleState)
            setting.todoke_keisho_kbn = setting.todoke_keisho_kbn + GetTemplateKeep(.btnTodoke_keisho_kbn.ToggleState)
            setting.todoke_kokyaku_key_cd = setting.todoke_kokyaku_key_cd + GetTemplateKeep(.btnTodoke_kokyaku_key_cd.ToggleState)
            setting.todoke_kokyaku_tel = setting.todoke_kokyaku_tel + GetTemplateKeep(.btnTodoke_kokyaku_tel.ToggleState)
            setting.todoke_mail1_adr = setting.todoke_mail1_adr + GetTemplateKeep(.btnTodoke_mail1_adr.ToggleState)
            setting.todoke_kyokudome_kbn = setting.todoke_kyokudome_kbn + GetTemplateKeep(.btnTodoke_kyokudome_kbn.ToggleState)
            setting.todoke_kyokudome_zip = setting.todoke_kyokudome_zip + GetTemplateKeep(.btnTodoke_kyokudome_zip.ToggleState)
            setting.todoke_kyokudome_shiten_nm = setting.todoke_kyokudome_shiten_nm + GetTemplateKeep(.btnTodoke_kyokudome_zip.ToggleState)
            setting.todoke_kyokudome_adr = setting.todoke_kyokudome_adr + GetTemplateKeep(.btnTodoke_kyokudome_zip.ToggleState)
        End With

        With m_form.Ucl420107M30P01V01_Value_05_011

            ' Same sharing as the destination block. In addition, goirai_mail1_sbt and
            ' goirai_mail2_sbt copy the label and button of their address, so each type setting
            ' always matches its address setting.
            setting.goirai_riyo_doitsu_kbn = GetTemplateEnable(.lblGoirai_riyo_doitsu_kbn.IsTemplateEnable)
            setting.goirai_kokyaku_zip = GetTemplateEnable(.lblGoirai_kokyaku_zip.IsTemplateEnable)
            setting.goirai_kokyaku_adr1 = GetTemplateEnable(.lblGoirai_kokyaku_adr.IsTemplateEnable)
            setting.goirai_kokyaku_adr2 = GetTemplateEnable(.lblGoirai_kokyaku_adr.IsTemplateEnable)
            setting.goirai_kokyaku_adr3 = GetTemplateEnable(.lblGoirai_kokyaku_adr.IsTemplateEnable)
            setting.goirai_kokyaku1_nm = GetTemplateEnable(.lblGoirai_kokyaku_nm.IsTemplateEnable)
            setting.goirai_kokyaku2_nm = GetTemplateEnable(.lblGoirai_kokyaku_nm.IsTemplateEnable)

            setting.goirai_keisho_kbn = GetTemplateEnable(.lblGoirai_kokyaku_nm.IsTemplateEnable)

            setting.goirai_kokyaku_key_cd = GetTemplateEnable(.lblGoirai_kokyaku_key_cd.IsTemplateEnable)
            setting.goirai_kokyaku_tel = GetTemplateEnable(.lblGoirai_kokyaku_tel.IsTemplateEnable)
            setting.goirai_mail1_adr = GetTemplateEnable(.lblgoirai_mail1_adr.IsTemplateEnable)
            setting.goirai_mail1_sbt = GetTemplateEnable(.lblgoirai_mail1_adr.IsTemplateEnable)
            setting.goirai_mail2_adr = GetTemplateEnable(.lblgoirai_mail2_adr.IsTemplateEnable)
            setting.goirai_mail2_sbt = GetTemplateEnable(.lblgoirai_mail2_adr.IsTemplateEnable)
            setting.goirai_todokemail_kbn = GetTemplateEnable(.lblGoirai_todokemail_kbn.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_05_011

            setting.goirai_riyo_doitsu_kbn = setting.goirai_riyo_doitsu_kbn + GetTemplateKeep(.btnGoirai_riyo_doitsu_kbn.ToggleState)
            setting.goirai_kokyaku_zip = setting.goirai_kokyaku_zip + GetTemplateKeep(.btnGoirai_kokyaku_zip.ToggleState)
            setting.goirai_kokyaku_adr1 = setting.goirai_kokyaku_adr1 + GetTemplateKeep(.btnGoirai_kokyaku_adr.ToggleState)
            setting.goirai_kokyaku_adr2 = setting.goirai_kokyaku_adr2 + GetTemplateKeep(.btnGoirai_kokyaku_adr.ToggleState)
            setting.goirai_kokyaku_adr3 = setting.goirai_kokyaku_adr3 + GetTemplateKeep(.btnGoirai_kokyaku_adr.ToggleState)
            setting.goirai_kokyaku1_nm = setting.goirai_kokyaku1_nm + GetTemplateKeep(.btnGoirai_kokyaku_nm.ToggleState)
            setting.goirai_kokyaku2_nm = setting.goirai_kokyaku2_nm + GetTemplateKeep(.btnGoirai_kokyaku_nm.ToggleState)
            setting.goirai_keisho_kbn = setting.goirai_keisho_kbn + GetTemplateKeep(.btngoirai_keisho_kbn.ToggleState)
            setting.goirai_kokyaku_key_cd = setting.goirai_kokyaku_key_cd + GetTemplateKeep(.btnGoirai_kokyaku_key_cd.ToggleState)
            setting.goirai_kokyaku_tel = setting.goirai_kokyaku_tel + GetTemplateKeep(.btnGoirai_kokyaku_tel.ToggleState)
            setting.goirai_mail1_adr = setting.goirai_mail1_adr + GetTemplateKeep(.btnGoirai_mail1_adr.ToggleState)
            setting.goirai_mail1_sbt = setting.goirai_mail1_sbt + GetTemplateKeep(.btnGoirai_mail1_adr.ToggleState)

            setting.goirai_mail2_adr = setting.goirai_mail2_adr + GetTemplateKeep(.btnGoirai_mail2_adr.ToggleState)
            setting.goirai_mail2_sbt = setting.goirai_mail2_sbt + GetTemplateKeep(.btnGoirai_mail2_adr.ToggleState)
            setting.goirai_todokemail_kbn = setting.goirai_todokemail_kbn + GetTemplateKeep(.btnGoirai_todokemail_kbn.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_07_011

            ' Only the shown product fields get settings. Product code, quantity, unit price and
            ' amount have no label or button here and are not assigned by this method.
            setting.shohin_nm = GetTemplateEnable(.lblShohin_nm.IsTemplateEnable)
            setting.jyuchu_no = GetTemplateEnable(.lblJyuchu_no.IsTemplateEnable)
            setting.shohin_jyuryo_amn = GetTemplateEnable(.lblShohin_jyuryo_amn.IsTemplateEnable)
            setting.size_kbn = GetTemplateEnable(.lblAtsusa_kbn.IsTemplateEnable)
            setting.field_yobi03 = GetTemplateEnable(.lblTeikeigaiKikakugai_Flg.IsTemplateEnable)
            setting.field_yobi07 = GetTemplateEnable(.lblOrderYmd.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_07_011

            setting.shohin_nm = setting.shohin_nm + GetTemplateKeep(.btnShohin_nm.ToggleState)
            setting.jyuchu_no = setting.jyuchu_no + GetTemplateKeep(.btnJyuchu_no.ToggleState)
            setting.shohin_jyuryo_amn = setting.shohin_jyuryo_amn + GetTemplateKeep(.btnShohin_jyuryo_amn.ToggleState)
            setting.size_kbn = setting.size_kbn + GetTemplateKeep(.btnAtsusa_kbn.ToggleState)
            setting.field_yobi03 = setting.field_yobi03 + GetTemplateKeep(.btnTeikeigaiKikakugai_Flg.ToggleState)
            setting.field_yobi07 = setting.field_yobi07 + GetTemplateKeep(.BtnOrderYmd.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_08_011

            '配達指定_種別
            '　e)  No. 120　配達指定種別
            If m_form.Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt9.Checked Then
                setting.haitatsushitei_sbt = GetTemplateEnable(.lblAddService.IsTemplateEnable)
                'その他
            Else
                setting.haitatsushitei_sbt = GetTemplateEnable(.lblHaitatsushitei_sbt.IsTemplateEnable)
            End If

            '　　 配達日指定
            setting.haitatsushitei_ymd = GetTemplateEnable(.lblHaitatsushitei_ymd.IsTemplateEnable)
            '　　＜配達時間帯　時間区分＞
            setting.haitatsushitei_zon_kbn = GetTemplateEnable(.lblHaitatsushitei_zon_kbn.IsTemplateEnable)
            'e)	指定場所
            setting.cvs_hanbetsu_cd = setting.cvs_hanbetsu_cd + GetTemplateEnable(.lblShiteibasyo_Flg.IsTemplateEnable)
            ' The place fields start from the value already in the new row, then the enable part
            ' is appended, and the Keep block that follows appends the keep part.
            setting.cvs_gyosya_cd = setting.cvs_gyosya_cd + GetTemplateEnable(.lblShiteibasyo_Kibou1.IsTemplateEnable)
            setting.cvs_cvs_cd = setting.cvs_cvs_cd + GetTemplateEnable(.lblShiteibasyo_Kibou2.IsTemplateEnable)
            setting.cvs_tenpo_cd = setting.cvs_tenpo_cd + GetTemplateEnable(.lblShiteibasyo_chime.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_08_011

            setting.haitatsushitei_sbt = setting.haitatsushitei_sbt + GetTemplateKeep(.btnHaitatsushitei_sbt.ToggleState)
            setting.haitatsushitei_ymd = setting.haitatsushitei_ymd + GetTemplateKeep(.btnHaitatsushitei_ymd.ToggleState)
            setting.haitatsushitei_zon_kbn = setting.haitatsushitei_zon_kbn + GetTemplateKeep(.btnHaitatsushitei_zon_kbn.ToggleState)
            setting.cvs_hanbetsu_cd = setting.cvs_hanbetsu_cd + GetTemplateKeep(.btnShiteibasyo_flg.ToggleState)
            setting.cvs_gyosya_cd = setting.cvs_gyosya_cd + GetTemplateKeep(.btnShiteibasyo_Kibou1.ToggleState)
            setting.cvs_cvs_cd = setting.cvs_cvs_cd + GetTemplateKeep(.btnShiteibasyo_Kibou2.ToggleState)
            setting.cvs_tenpo_cd = setting.cvs_tenpo_cd + GetTemplateKeep(.btnShiteibasyo_Chime.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_09_011

        End With
        With m_form.Ucl420107M30P01V01_Keep_09_011

        End With

        With m_form
            ' The expanded or collapsed state of six group boxes is saved through GetIsPlus.
            ' SetPageData later passes the setting table to InitGroupPlusTable and SetGroupPlus.
            setting.grp_daibiki = GetIsPlus(.Ucl420107M30P01V01_Value_031.collapseBox.IsPlus)
            setting.grp_todoke = GetIsPlus(.Ucl420107M30P01V01_Value_04_011.collapseBox.IsPlus)
            setting.grp_goirai = GetIsPlus(.Ucl420107M30P01V01_Value_05_011.collapseBox.IsPlus)
            setting.grp_shohin = GetIsPlus(.Ucl420107M30P01V01_Value_07_011.collapseBox.IsPlus)
            setting.grp_haitatsushitei = GetIsPlus(.Ucl420107M30P01V01_Value_08_011.collapseBox.IsPlus)
            setting.grp_unchin = GetIsPlus(.Ucl420107M30P01V01_Value_09_011.collapseBox.IsPlus)

        End With

        Return setting
    End Function

    ''' <summary>
    ''' 割引区分を使用してプリント番号を検索するためにデータを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetDataForPrintNo() As Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData

        ' Fills only the fields used for the print-number lookup and leaves the rest of the head
        ' as constructed. input_kbn is fixed at "2", and the member, PC and login user ids come
        ' from SystemContext.
        Dim data As New T070DpcPlnTrxHer.T070DpcPlnTrxData()
        ' The initial "0" never survives, because the chain below always assigns a code. Since
        ' rdoYubin_sbt1 is not tested, the Else branch gives "1" both for that button and when no
        ' button is on.
        data.Head.yubin_sbt = "0"
        data.Head.input_kbn = "2"
        data.Head.com_member_id = SystemContext.ComMemberID
        data.Head.com_pc_id = SystemContext.ComPcID
        data.Head.login_user_id = SystemContext.LoginUserID

        '郵便物種別
        With m_form.Ucl420107M30P01V01_Value_02_011
            If CType(.rdoYubin_sbt2, RadioButton).Checked Then
                data.Head.yubin_sbt = "2"
            ElseIf CType(.rdoYubin_sbt3, RadioButton).Checked Then
                data.Head.yubin_sbt = "3"
            ElseIf CType(.rdoYubin_sbt5, RadioButton).Checked Then
                data.Head.yubin_sbt = "5"
            ElseIf CType(.rdoYubin_sbt6, RadioButton).Checked Then
                data.Head.yubin_sbt = "6"
            ElseIf CType(.rdoYubin_sbt7, RadioButton).Checked Then
                data.Head.yubin_sbt = "7"
            ElseIf CType(.rdoYubin_sbt8, RadioButton).Checked Then
                data.Head.yubin_sbt = "8"
            ElseIf CType(.rdoYubin_sbt9, RadioButton).Checked Then
                data.Head.yubin_sbt = "9"
            Else
                data.Head.yubin_sbt = "1"
            End If

            'e).代引の表示する or  しない
            If CType(.rdoDaibiki_sbt0, RadioButton).Checked Then
                data.Head.daibiki_sbt = "0"
            Else
                data.Head.daibiki_sbt = "1"
            End If

            ' 書留・セキュリティ種別
            If CType(.rdoKakitome_security_sbt0, RadioButton).Checked Then
                ' Independent tests as in GetData: with no button on, kakitome_security_sbt keeps
                ' its initial value.
                data.Head.kakitome_security_sbt = "0"
            End If
            If CType(.rdoKakitome_security_sbt1, RadioButton).Checked Then
                data.Head.kakitome_security_sbt = "1"
            End If
            If CType(.rdoKakitome_security_sbt2, RadioButton).Checked Then
                data.Head.kakitome_security_sbt = "2"
            End If
            If CType(.rdoKakitome_security_sbt3, RadioButton).Checked Then
                data.Head.kakitome_security_sbt = "3"
            End If
        End With

        With m_form.Ucl420107M30P01V01_Value_08_011

            '配達指定種別
            If DBHelper.GetString(CType(.CmbAddService, ComboBox).SelectedValue).Trim = "6" Then
                data.Head.haitatsushitei_sbt = "6"

            ElseIf DBHelper.GetString(CType(.CmbAddService, ComboBox).SelectedValue).Trim = "7" Then
                data.Head.haitatsushitei_sbt = "7"

            ElseIf DBHelper.GetString(CType(.CmbAddService, ComboBox).SelectedValue).Trim = "8" Then
                data.Head.haitatsushitei_sbt = "8"
            Else
                data.Head.haitatsushitei_sbt = "0"
            End If

            'e)指定場所
            '郵便物種別＜区分値＞：9．コンビニATM後払いその場合のみ入力。画面上のチェックボックスのONを「1」、OFFを「0」とする。
            If CType(.chkShiteibasyo_Flg, CheckBox).Checked Then
                ' The place flag becomes "6" or "0" here, whereas GetData stores "6" or an empty
                ' string.
                data.Head.cvs_hanbetsu_cd = "6"
            Else
                data.Head.cvs_hanbetsu_cd = "0"
            End If
        End With

        Return data
    End Function

    ''' <summary>
    ''' 依頼主メールの入力可否を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetMailEnable()

        ' Uses the single master row that FindByPrimaryKey returns. When no row is found, the
        ' requester mail controls keep their current state.
        Dim dr As DataRow = Entity.T070UsrLinMst.FindByPrimaryKey()
        If Not dr Is Nothing Then
            With m_form.Ucl420107M30P01V01_Value_05_011
                ' haitatsukanryo_mail_kbn "0" disables the label and both buttons and forces kbn0,
                ' so GetData saves "0". Any other value, empty included, re-enables them without
                ' changing the selection.
                If DBHelper.GetString(dr("haitatsukanryo_mail_kbn")) = "0" Then
                    CType(.lblGoirai_todokemail_kbn, Label).Enabled = False
                    CType(.rdoGoirai_todokemail_kbn0, RadioButton).Enabled = False
                    CType(.rdoGoirai_todokemail_kbn1, RadioButton).Enabled = False

                    CType(.rdoGoirai_todokemail_kbn0, RadioButton).Checked = True
                Else
                    CType(.lblGoirai_todokemail_kbn, Label).Enabled = True
                    CType(.rdoGoirai_todokemail_kbn0, RadioButton).Enabled = True
                    CType(.rdoGoirai_todokemail_kbn1, RadioButton).Enabled = True
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' 商品名を初期化する。
    ''' </summary>
    ''' <param name="productRow"></param>
    ''' <remarks></remarks>
    Public Sub InitShohinNm(ByVal productRow As Entity.T070PdtMst.ProductRow)
        'マスタ.サイズ区分=設定あり かつ 入力可の場合、設定する。
        With m_form.Ucl420107M30P01V01_Value_07_011
            ' The size code is copied only while the size combo is enabled, so a disabled combo
            ' keeps its loaded value.
            If CType(.cmbAtsusa_kbn, ComboBox).Enabled Then
                CType(.cmbAtsusa_kbn, ComboBox).SelectedValue = DBHelper.GetString(productRow.size_kbn)
            End If
        End With

        With m_form.Ucl420107M30P01V01_Value_02_011
            ' The product's kakitome code sets both radio groups. "0" selects daibiki 0 and
            ' kakitome 0; "1" or "2" select the matching kakitome button and daibiki 1. Code "3"
            ' or any other value changes neither group.
            If DBHelper.GetString(productRow.kakitome_security_sbt) = "0" Then
                CType(.rdoDaibiki_sbt0, RadioButton).Checked = True
                CType(.rdoKakitome_security_sbt0, RadioButton).Checked = True
            End If
            If DBHelper.GetString(productRow.kakitome_security_sbt) = "1" Then
                CType(.rdoKakitome_security_sbt1, RadioButton).Checked = True
                CType(.rdoDaibiki_sbt1, RadioButton).Checked = True
            End If
            If DBHelper.GetString(productRow.kakitome_security_sbt) = "2" Then
                CType(.rdoKakitome_security_sbt2, RadioButton).Checked = True
                CType(.rdoDaibiki_sbt1, RadioButton).Checked = True
            End If

        End With
    End Sub

    ''' <summary>
    ''' データを登録する。
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Function InsertData() As Boolean
        ' Reads the controls into a head row and a setting row, then defers to the three-argument
        ' InsertData with YUBIAN_KANYI. Its Boolean result is returned unchanged.
        Dim head As Entity.T070DTplpcPlnTrxHer.HeadRow = GetData()
        Dim setting As Entity.T070TplDpcPlnTrxCnf.SettingRow = GetFormSetting()
        InsertData = InsertData(head, setting, YUBIAN_KANYI)
    End Function

    ''' <summary>
    ''' データを更新する。
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Function UpdateData() As Boolean
        Dim head As Entity.T070DTplpcPlnTrxHer.HeadRow = GetData()
        Dim setting As Entity.T070TplDpcPlnTrxCnf.SettingRow = GetFormSetting()
        ' Works like InsertData but also passes a key. The template to update is the combo's
        ' SelectedValue, while head.tpl_nm holds the combo's Text, so the two differ when the name
        ' is edited.
        Dim tpl_nm As String = DBHelper.GetString(m_form.cmbTemplate.SelectedValue)
        UpdateData = UpdateData(head, setting, tpl_nm, YUBIAN_KANYI)
    End Function

    ''' <summary>
    ''' データを削除する。
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Function DeleteData() As Boolean
        ' Deletes by the selected template value, converted to a string through
        ' DBHelper.GetString; no control data is read.
        Dim tpl_nm As String = DBHelper.GetString(m_form.cmbTemplate.SelectedValue)
        DeleteData = DeleteData(tpl_nm)
    End Function

    ''' <summary>
    ''' プリント番号指定時チェック処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetPrintNoCheck()
        ' flg starts True, and only the paths below can turn it False. True hands the decision to
        ' SetMailEnable; False locks the requester mail choice to kbn0.
        Dim flg As Boolean = True
        Dim Yobi5 As String
        With m_form.Ucl420107M30P01V01_Value_02_011
            ' プリント番号種別判定 
            If DBHelper.GetString(.cmbPrint_no.SelectedValue).Trim() <> "" Then
                Yobi5 = Entity.T070PrtLblCnfMst.GetYobi5Kbn(DBHelper.GetString(.cmbPrint_no.SelectedValue).Trim()).Trim()
                If Yobi5 = "2" Then
                    flg = False
                Else
                    'デフォルト値の判定
                    If CType(.rdoDaibiki_sbt0, RadioButton).Checked = True AndAlso _
                        CType(.rdoKakitome_security_sbt0, RadioButton).Checked = True Then

                        '書き込みパターン判定
                        If CType(.rdoYubin_sbt2, RadioButton).Checked = True OrElse _
                           CType(.rdoYubin_sbt3, RadioButton).Checked = True OrElse _
                           CType(.rdoYubin_sbt6, RadioButton).Checked = True Then

                            ' Reached only when both daibiki 0 and kakitome 0 are on, where mail
                            ' types 2, 3 and 6 always turn flg False. If daibiki or kakitome is
                            ' anything else, flg stays True regardless of mail type.
                            flg = False
                        Else
                            ' Mail types 1, 5, and 7 or 8 each call NoWakuFlg with identification
                            ' code "2" and their own product code, and flg turns False when no
                            ' positive count is found. Type 9 matches no branch and stays True.
                            ' Example: print number set, Yobi5 "1", daibiki 0, kakitome 0, type 5,
                            ' no record found gives flg False.
                            If CType(.rdoYubin_sbt1, RadioButton).Checked = True Then
                                If NoWakuFlg("2", "207") = False Then
                                    flg = False
                                End If
                            ElseIf CType(.rdoYubin_sbt5, RadioButton).Checked = True Then
                                If NoWakuFlg("2", "206") = False Then
                                    flg = False
                                End If
                            ElseIf CType(.rdoYubin_sbt7, RadioButton).Checked = True OrElse CType(.rdoYubin_sbt8, RadioButton).Checked = True Then
                                If NoWakuFlg("2", "208") = False Then
                                    flg = False
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End With
        With m_form.Ucl420107M30P01V01_Value_05_011
            ' With flg True, the user-master rule in SetMailEnable decides. Otherwise the label
            ' and both buttons are disabled, kbn0 is forced on and kbn1 off.
            If flg = True Then
                Call SetMailEnable()
            Else
                CType(.lblGoirai_todokemail_kbn, Label).Enabled = False
                CType(.rdoGoirai_todokemail_kbn0, RadioButton).Enabled = False
                CType(.rdoGoirai_todokemail_kbn1, RadioButton).Enabled = False
                If flg = False Then
                    CType(.rdoGoirai_todokemail_kbn0, RadioButton).Checked = True
                    CType(.rdoGoirai_todokemail_kbn1, RadioButton).Checked = False
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' 枠無しフラグ判定
    ''' </summary>
    ''' <param name="ShikibetsuCD">識別コード（赤）</param>
    ''' <param name="ShohinCD">商品コード</param>
    ''' <remarks></remarks>
    Private Function NoWakuFlg(ByVal ShikibetsuCD As String, ByVal ShohinCD As String) As Boolean
        Dim dt As DataTable
        ' Starts False and turns True only when SelectRecord returns a table with at least one row
        ' whose first tsuiseki_no_kosu, with null counted as 0, is above zero. A Nothing table, no
        ' rows or a count of 0 all give False.
        NoWakuFlg = False
        dt = Entity.T070MemberTuisekiNoWaku.SelectRecord(ShikibetsuCD, ShohinCD)
        If Not dt Is Nothing Then
            If dt.Rows.Count > 0 Then
                If Core.ReplaceNullValueAsInteger(DBHelper.GetInt(dt.Rows(0).Item("tsuiseki_no_kosu")), 0) > 0 Then
                    NoWakuFlg = True
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' 指定場所以下活性化板定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ShiteibasyoCheck()
        'local_detailヘッダー.郵便物指定区分 = 9以外の場合、非活性
        '他のコントロール項目は制御を行うため、使用者で設定ができない
        With m_form.Ucl420107M30P01V01_Value_08_011

            ' Runs in two passes. The first keys on mail type 9: only then can the place box be
            ' used, and kakitome is locked to 0 by disabling its label and buttons 0, 2 and 3,
            ' while button 1 is left untouched. Without type 9, the box is cleared and disabled
            ' and every place combo is disabled and emptied.
            If m_form.Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt9.Checked Then
                CType(.lblShiteibasyo_Flg, Label).Enabled = True
                CType(.chkShiteibasyo_Flg, CheckBox).Enabled = True

                'e)	指定場所
                CType(m_form.Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt0, RadioButton).Checked = True
                CType(m_form.Ucl420107M30P01V01_Value_02_011.lblKakitome_security_sbt, Label).Enabled = False
                CType(m_form.Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt0, RadioButton).Enabled = False
                CType(m_form.Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt2, RadioButton).Enabled = False
                CType(m_form.Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt3, RadioButton).Enabled = False

                'e).指定場所 チェックボックス
                If CType(.chkShiteibasyo_Flg, CheckBox).Checked Then
                    ' With the place box on, all three code combos open, and the third one gets
                    ' its first item when it has no selection, so it always holds a value.
                    CType(.cmbShiteibasyo_Kibou1, ComboBox).Enabled = True
                    CType(.lblShiteibasyo_Kibou1, Label).Enabled = True
                    CType(.cmbShiteibasyo_Kibou2, ComboBox).Enabled = True
                    CType(.lblShiteibasyo_Kibou2, Label).Enabled = True

                    'e).指定場所 希望時間
                    CType(.cmbShiteibasyo_Chime, ComboBox).Enabled = True
                    CType(.lblShiteibasyo_chime, Label).Enabled = True
                    If CType(.cmbShiteibasyo_Chime, ComboBox).SelectedIndex = -1 Then
                        CType(.cmbShiteibasyo_Chime, ComboBox).SelectedIndex = 0
                    End If
                Else
                    ''非活性
                    CType(.lblShiteibasyo_Kibou1, Label).Enabled = False
                    ' With the box off, the first and second combos are emptied through
                    ' SelectedIndex -1 and disabled, and the third is emptied and disabled below.
                    CType(.cmbShiteibasyo_Kibou1, ComboBox).SelectedIndex = -1
                    CType(.cmbShiteibasyo_Kibou1, ComboBox).Enabled = False
                    CType(.lblShiteibasyo_Kibou2, Label).Enabled = False
                    CType(.cmbShiteibasyo_Kibou2, ComboBox).Enabled = False
                    CType(.cmbShiteibasyo_Kibou2, ComboBox).SelectedIndex = -1

                    'e).指定場所 希望時間
                    CType(.lblShiteibasyo_chime, Label).Enabled = False
                    CType(.cmbShiteibasyo_Chime, ComboBox).Enabled = False
                    CType(.cmbShiteibasyo_Chime, ComboBox).SelectedIndex = -1
                End If

            Else
                ''非活性

                'e) 指定場所
                CType(.lblShiteibasyo_Flg, Label).Enabled = False
                ' Clearing the box matters for the second pass, which tests the box again and
                ' would otherwise keep the place fields active without mail type 9.
                CType(.chkShiteibasyo_Flg, CheckBox).Checked = False
                CType(.chkShiteibasyo_Flg, CheckBox).Enabled = False

                'e).指定場所 に
                CType(.lblShiteibasyo_Kibou1, Label).Enabled = False
                CType(.cmbShiteibasyo_Kibou1, ComboBox).Enabled = False
                CType(.cmbShiteibasyo_Kibou1, ComboBox).SelectedIndex = -1

                'e).指定場所 店舗コード
                CType(.lblShiteibasyo_Kibou2, Label).Enabled = False
                CType(.cmbShiteibasyo_Kibou2, ComboBox).Enabled = False
                CType(.cmbShiteibasyo_Kibou2, ComboBox).SelectedIndex = -1

                'e).指定場所 希望時間
                CType(.lblShiteibasyo_chime, Label).Enabled = False
                CType(.cmbShiteibasyo_Chime, ComboBox).Enabled = False
                CType(.cmbShiteibasyo_Chime, ComboBox).SelectedIndex = -1
            End If


            ' The second pass keys on the box as the first pass left it. With the box on and type
            ' 9, the combos reopen and more controls are locked. The time-zone combo is emptied
            ' and disabled, so GetData stops producing "3" from it. Kakitome is locked to 0, the
            ' station-stop box is cleared and disabled, and AtsusaCheck then adjusts the first
            ' place combo by size.
            If CType(.chkShiteibasyo_Flg, CheckBox).Checked Then
                If m_form.Ucl420107M30P01V01_Value_02_011.rdoYubin_sbt9.Checked Then
                    '活性
                    'e).指定場所 に
                    CType(.cmbShiteibasyo_Kibou1, ComboBox).Enabled = True
                    CType(.lblShiteibasyo_Kibou1, Label).Enabled = True

                    'e).指定場所 店舗コード
                    CType(.cmbShiteibasyo_Kibou2, ComboBox).Enabled = True
                    CType(.lblShiteibasyo_Kibou2, Label).Enabled = True

                    'e).指定場所 希望時間
                    CType(.cmbShiteibasyo_Chime, ComboBox).Enabled = True
                    CType(.lblShiteibasyo_chime, Label).Enabled = True
                    If CType(.cmbShiteibasyo_Chime, ComboBox).SelectedIndex = -1 Then
                        CType(.cmbShiteibasyo_Chime, ComboBox).SelectedIndex = 0
                    End If

                    'local_detail_配達指定.配達指定_時間帯
                    'に制御を行うため、使用者で設定ができない
                    CType(.cmbHaitatsushitei_zon_kbn, ComboBox).SelectedIndex = -1
                    CType(.cmbHaitatsushitei_zon_kbn, ComboBox).Enabled = False
                    CType(.lblHaitatsushitei_zon_kbn, Label).Enabled = False

                    'e)	指定場所
                    CType(m_form.Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt0, RadioButton).Checked = True
                    CType(m_form.Ucl420107M30P01V01_Value_02_011.lblKakitome_security_sbt, Label).Enabled = False
                    CType(m_form.Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt0, RadioButton).Enabled = False
                    CType(m_form.Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt2, RadioButton).Enabled = False
                    CType(m_form.Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt3, RadioButton).Enabled = False

                    '配達先　配達先営業所止め
                    CType(m_form.Ucl420107M30P01V01_Value_04_011.chkTodoke_kyokudome_kbn, CheckBox).Checked = False
                    CType(m_form.Ucl420107M30P01V01_Value_04_011.lblTodoke_kyokudome_kbn, Label).Enabled = False
                    CType(m_form.Ucl420107M30P01V01_Value_04_011.chkTodoke_kyokudome_kbn, CheckBox).Enabled = False

                    '寸法チェック
                    Call AtsusaCheck()
                Else
                    ''非活性

                    'e) 指定場所
                    CType(.lblShiteibasyo_Flg, Label).Enabled = False
                    CType(.chkShiteibasyo_Flg, CheckBox).Checked = False
                    CType(.chkShiteibasyo_Flg, CheckBox).Enabled = False

                    'e).指定場所 に
                    CType(.lblShiteibasyo_Kibou1, Label).Enabled = False
                    CType(.cmbShiteibasyo_Kibou1, ComboBox).Enabled = False
                    CType(.cmbShiteibasyo_Kibou1, ComboBox).SelectedIndex = -1

                    'e).指定場所 店舗コード
                    CType(.lblShiteibasyo_Kibou2, Label).Enabled = False
                    CType(.cmbShiteibasyo_Kibou2, ComboBox).Enabled = False
                    CType(.cmbShiteibasyo_Kibou2, ComboBox).SelectedIndex = -1

                    'e).指定場所 希望時間
                    CType(.lblShiteibasyo_chime, Label).Enabled = False
                    CType(.cmbShiteibasyo_Chime, ComboBox).Enabled = False
                    CType(.cmbShiteibasyo_Chime, ComboBox).SelectedIndex = -1

                    CType(m_form.Ucl420107M30P01V01_Value_02_011.lblKakitome_security_sbt, Label).Enabled = True
                    CType(m_form.Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt0, RadioButton).Enabled = True
                    CType(m_form.Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt2, RadioButton).Enabled = True
                    CType(m_form.Ucl420107M30P01V01_Value_02_011.rdoKakitome_security_sbt3, RadioButton).Enabled = True

                End If
            Else
                ' With the box off, the combos are disabled, the third combo is emptied and the
                ' station-stop box is re-enabled. Kakitome buttons and the time-zone combo are not
                ' re-enabled here, so under mail type 9 kakitome stays locked from the first pass.
                CType(.chkShiteibasyo_Flg, CheckBox).Checked = False
                ''非活性
                'e).指定場所 に
                CType(.lblShiteibasyo_Kibou1, Label).Enabled = False
                CType(.cmbShiteibasyo_Kibou1, ComboBox).Enabled = False

                'e).指定場所 店舗コード
                CType(.lblShiteibasyo_Kibou2, Label).Enabled = False
                CType(.cmbShiteibasyo_Kibou2, ComboBox).Enabled = False

                'e).指定場所 希望時間
                CType(.lblShiteibasyo_chime, Label).Enabled = False
                CType(.cmbShiteibasyo_Chime, ComboBox).Enabled = False
                CType(.cmbShiteibasyo_Chime, ComboBox).SelectedIndex = -1

                CType(m_form.Ucl420107M30P01V01_Value_04_011.lblTodoke_kyokudome_kbn, Label).Enabled = True
                CType(m_form.Ucl420107M30P01V01_Value_04_011.chkTodoke_kyokudome_kbn, CheckBox).Enabled = True
            End If
        End With
    End Sub
    ''' <summary>
    ''' 寸法チェック処理（Svcオーバーライド処理）
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub AtsusaCheck()
        Dim atsusa_Val As Object
        Dim atsusa As String = ""
        ' A Nothing SelectedValue becomes an empty string; otherwise the value is trimmed, so "
        ' 99" counts as "99".
        atsusa_Val = CType(m_form.Ucl420107M30P01V01_Value_07_011.cmbAtsusa_kbn, ComboBox).SelectedValue
        If IsNothing(atsusa_Val) Then
            atsusa = ""
        Else
            atsusa = atsusa_Val.ToString.Trim
        End If


        ' Acts only while the place box is on. "99", which the code's own comment marks as
        ' non-standard size, opens the first place combo for free choice. Any other size, empty
        ' included, fixes that combo to YUBIAN_SYOSEI and disables it, so GetData saves that code.
        If CType(m_form.Ucl420107M30P01V01_Value_08_011.chkShiteibasyo_Flg, CheckBox).Checked Then
            '規格外の場合
            If atsusa = "99" Then

                ''寸法サイズ規格外の場合
                'e).指定場所 に 'コンビニエンスストアから郵便窓口　入力可
                CType(m_form.Ucl420107M30P01V01_Value_08_011.cmbShiteibasyo_Kibou1, ComboBox).Enabled = True
                If CType(m_form.Ucl420107M30P01V01_Value_08_011.cmbShiteibasyo_Kibou1, ComboBox).SelectedValue = String.Empty Then
                    CType(m_form.Ucl420107M30P01V01_Value_08_011.cmbShiteibasyo_Kibou1, ComboBox).SelectedIndex = -1
                End If

            Else

                '寸法サイズ規格外でない場合
                ''e).指定場所に　郵便窓口を入れて非活性
                CType(m_form.Ucl420107M30P01V01_Value_08_011.cmbShiteibasyo_Kibou1, ComboBox).SelectedValue = YUBIAN_SYOSEI
                CType(m_form.Ucl420107M30P01V01_Value_08_011.cmbShiteibasyo_Kibou1, ComboBox).Enabled = False
            End If
        End If
    End Sub
End Class
