' Moves template data between stored tables and a template-editing form whose fields sit in
' grouped user controls: value controls on TabPage1 and keep toggles on TabPage2. SetPageData
' loads by the selected template key, applies setting rows to labels, buttons and collapse state,
' then fills fields through SetFormData and enables them unless input_kbn is "B". InsertData and
' UpdateData read the form back through GetData (header plus detail lines) and GetFormSetting
' (per-field setting strings). The other public methods adjust enablement and defaults after user
' actions. The form reference is the only state the class holds.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports Priralor.Connection

''' <summary>
''' The parameterless ClearView, InsertData, UpdateData and DeleteData declared here are Overloads
''' that forward to same-named versions taking controls, records or a template key, which this class
''' calls without qualification.
''' </summary>
Public Class Svc420107M30P01V01_4 '※変更
    Inherits ServiceBase

#Region "メンバー変数"
    '''<summary>フォーム</summary>
    Private m_form As Frm420107M30P01V01_4 '※変更
#End Region

#Region "コンストラクタ"
    '''<summary>コンストラクタ</summary>
    Public Sub New(ByVal argForm As Frm420107M30P01V01_4)
        m_form = argForm
    End Sub
#End Region

#Region "プライベートメソッド"
    ''' <summary>機能: フォームデータ設定</summary>
    ''' <param name="dtHead">[IN]登録テーブル(ヘッダー)</param>
    ''' <param name="dtDetail">[IN]登録テーブル(明細)</param>
    Private Sub SetFormData(ByVal dtHead As DataTable, ByVal dtDetail As DataTable)
        ' Only the first header row is read; SetPageData calls this only after checking that
        ' dtHead has rows, and an empty table here would fail on Rows(0). GetData reads the same
        ' controls back, so the two methods must stay paired field by field.
        Dim dr As DataRow = dtHead.Rows(0)

        Dim ucl420107M30P01V01_Value_01_02 As ucl420107M30P01V01_Value_01_02 = m_form.Ucl420107M30P01V01_Value_01_021 '※変更
        With ucl420107M30P01V01_Value_01_02
            .txtHaisoyoteidd_ymd.Text = DBHelper.GetString(dr("haisoyoteidd_ymd"))
            ' The stored code equal to YUPACK_KANYI selects rdoHaisoyoteitime_kbn1 and any other
            ' value, empty included, selects kbn2; GetData writes kbn1 back as YUPACK_KANYI and
            ' anything else as YUBIAN_KANYI, so an unrecognised stored code becomes YUBIAN_KANYI
            ' after a save.
            If DBHelper.GetString(dr("haisoyoteitime_kbn")) = YUPACK_KANYI Then
                .rdoHaisoyoteitime_kbn1.Checked = True
            Else
                .rdoHaisoyoteitime_kbn2.Checked = True
            End If
            .txtOkyakusama_kanri_no.Text = DBHelper.GetString(dr("okyakusama_kanri_no"))
            .txtJyuchu_no.Text = DBHelper.GetString(dr("jyuchu_no"))
            .txtTsuiseki_no.Text = DBHelper.GetString(dr("tsuiseki_no"))
        End With

        Dim ucl420107M30P01V01_Value_02_03 As ucl420107M30P01V01_Value_02_03 = m_form.Ucl420107M30P01V01_Value_02_031  '※変更
        With ucl420107M30P01V01_Value_02_03
            ' Each recognised yubin_sbt code (1, 2, 3, 5, 6, 7, 8, 9) checks its own radio; any
            ' other code, such as "4" or empty, checks none, so the radio checked before the load
            ' stays as it was, and SetDefaultSetting() can later fall back to rdoYubin_sbt2 when
            ' nothing is checked.
            If DBHelper.GetString(dr("yubin_sbt")) = "1" Then
                .rdoYubin_sbt1.Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "2" Then
                .rdoYubin_sbt2.Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "3" Then
                .rdoYubin_sbt3.Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "5" Then
                .rdoYubin_sbt5.Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "6" Then
                .rdoYubin_sbt6.Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "7" Then
                .rdoYubin_sbt7.Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "8" Then
                .rdoYubin_sbt8.Checked = True
            End If
            If DBHelper.GetString(dr("yubin_sbt")) = "9" Then
                .rdoYubin_sbt9.Checked = True
            End If

            ' Unlike yubin_sbt and kakitome_security_sbt this is a two-way split: only "0" selects
            ' rdoDaibiki_sbt0, and every other value, empty included, selects rdoDaibiki_sbt1,
            ' which GetData saves back as "1".
            If DBHelper.GetString(dr("daibiki_sbt")) = "0" Then
                .rdoDaibiki_sbt0.Checked = True
            Else
                .rdoDaibiki_sbt1.Checked = True
            End If
            ' Only codes 0 to 3 are recognised; any other value leaves the current kakitome radio
            ' unchanged, and GetData then saves whichever radio is checked, or leaves the field at
            ' its default if none is.
            If DBHelper.GetString(dr("kakitome_security_sbt")) = "0" Then
                .rdoKakitome_security_sbt0.Checked = True
            End If
            If DBHelper.GetString(dr("kakitome_security_sbt")) = "1" Then
                .rdoKakitome_security_sbt1.Checked = True
            End If
            If DBHelper.GetString(dr("kakitome_security_sbt")) = "2" Then
                .rdoKakitome_security_sbt2.Checked = True
            End If
            If DBHelper.GetString(dr("kakitome_security_sbt")) = "3" Then
                .rdoKakitome_security_sbt3.Checked = True
            End If

            ' The amount goes in as stored; GetData strips commas on the way back, so a displayed
            ' "10,000" is saved as "10000".
            .txtSongaiyosyo_amn.Text = DBHelper.GetString(dr("songaiyosyo_amn"))
        End With

        Dim ucl420107M30P01V01_Value_03 As ucl420107M30P01V01_Value_03 = m_form.Ucl420107M30P01V01_Value_031  '※変更
        With ucl420107M30P01V01_Value_03
            ' Both amounts are copied as text; GetData removes commas from each before saving.
            .txtDaibiki_shinadai_kingaku.Text = DBHelper.GetString(dr("daibiki_shinadai_kingaku"))
            .txtDaibiki_shinashohizei_kingaku.Text = DBHelper.GetString(dr("daibiki_shinashohizei_kingaku"))
        End With

        Dim ucl420107M30P01V01_Value_14 As ucl420107M30P01V01_Value_14 = m_form.Ucl420107M30P01V01_Value_141  '※変更
        With ucl420107M30P01V01_Value_14
            .txtTodoke_group_cd.Text = DBHelper.GetString(dr("todoke_group_cd"))
            ' The name label is looked up from the code just written and is display only, since
            ' GetData saves the code alone.
            .lblTodoke_group_nm.Text = T070GrpDlivryPlcMst.GetTodokeGroupNm(.txtTodoke_group_cd.Text)
        End With

        Dim ucl420107M30P01V01_Value_04_01 As ucl420107M30P01V01_Value_04_01 = m_form.Ucl420107M30P01V01_Value_041  '※変更
        With ucl420107M30P01V01_Value_04_01
            .txtTodoke_kokyaku_zip.Text = DBHelper.GetString(dr("todoke_kokyaku_zip"))
            .txtTodoke_kokyaku_adr1.Text = DBHelper.GetString(dr("todoke_kokyaku_adr1"))
            .txtTodoke_kokyaku_adr2.Text = DBHelper.GetString(dr("todoke_kokyaku_adr2"))
            .txtTodoke_kokyaku_adr3.Text = DBHelper.GetString(dr("todoke_kokyaku_adr3"))
            .txtTodoke_kokyaku1_nm.Text = DBHelper.GetString(dr("todoke_kokyaku1_nm"))
            .txtTodoke_kokyaku2_nm.Text = DBHelper.GetString(dr("todoke_kokyaku2_nm"))
            ' The honorific combo is positioned by value, so the stored code has to match one of
            ' the combo's values for an item to be selected.
            .cmbTodoke_keisho_kbn.SelectedValue = DBHelper.GetString(dr("todoke_keisho_kbn"))
            .txtTodoke_kokyaku_key_cd.Text = DBHelper.GetString(dr("todoke_kokyaku_key_cd"))
            .txtTodoke_kokyaku_tel.Text = DBHelper.GetString(dr("todoke_kokyaku_tel"))
            .txtTodoke_mail1_adr.Text = DBHelper.GetString(dr("todoke_mail1_adr"))
            ' Only "1" checks the box; GetData writes "1" or "0" back, so any other stored value
            ' becomes "0" after a save.
            If DBHelper.GetString(dr("todoke_kyokudome_kbn")) = "1" Then
                .chkTodoke_kyokudome_kbn.Checked = True
            Else
                .chkTodoke_kyokudome_kbn.Checked = False
            End If
            ' The visible text box named for the zip receives the branch name column, while the
            ' zip and address go into plain properties of the control; GetData reverses exactly
            ' this mapping, so changing one side requires changing the other.
            .txtTodoke_kyokudome_zip.Text = DBHelper.GetString(dr("todoke_kyokudome_shiten_nm"))
            .todoke_kyokudome_adr = DBHelper.GetString(dr("todoke_kyokudome_adr"))
            .todoke_kyokudome_zip = DBHelper.GetString(dr("todoke_kyokudome_zip"))
        End With

        Dim ucl420107M30P01V01_Value_05_03 As ucl420107M30P01V01_Value_05_03 = m_form.ucl420107M30P01V01_Value_05_031 '※変更
        With ucl420107M30P01V01_Value_05_03
            ' Same rule as the flag above: "1" checks, anything else unchecks and is saved back as
            ' "0".
            If DBHelper.GetString(dr("goirai_riyo_doitsu_kbn")) = "1" Then
                .chkGoirai_riyo_doitsu_kbn.Checked = True
            Else
                .chkGoirai_riyo_doitsu_kbn.Checked = False
            End If
            .txtGoirai_kokyaku_zip.Text = DBHelper.GetString(dr("goirai_kokyaku_zip"))
            .txtGoirai_kokyaku_adr1.Text = DBHelper.GetString(dr("goirai_kokyaku_adr1"))
            .txtGoirai_kokyaku_adr2.Text = DBHelper.GetString(dr("goirai_kokyaku_adr2"))
            .txtGoirai_kokyaku_adr3.Text = DBHelper.GetString(dr("goirai_kokyaku_adr3"))
            .txtGoirai_kokyaku1_nm.Text = DBHelper.GetString(dr("goirai_kokyaku1_nm"))
            .txtGoirai_kokyaku2_nm.Text = DBHelper.GetString(dr("goirai_kokyaku2_nm"))
            .cmbGoirai_keisho_kbn.SelectedValue = DBHelper.GetString(dr("goirai_keisho_kbn"))
            .txtGoirai_kokyaku_key_cd.Text = DBHelper.GetString(dr("goirai_kokyaku_key_cd"))
            .txtGoirai_kokyaku_tel.Text = DBHelper.GetString(dr("goirai_kokyaku_tel"))
            ' Only the first mail address is trimmed on load; the second is copied as stored.
            .txtGoirai_mail1_adr.Text = DBHelper.GetString(dr("goirai_mail1_adr")).Trim
            .txtGoirai_mail2_adr.Text = DBHelper.GetString(dr("goirai_mail2_adr"))
            'Add Start 2013/11/07 No063対応
            If DBHelper.GetString(dr("goirai_todokemail_kbn")) = "0" Then
                ' Only "0" selects kbn0 and everything else selects kbn1; SetMailEnable and
                ' SetPrintNoCheck may afterwards disable both radios and force kbn0.
                .rdoGoirai_todokemail_kbn0.Checked = True
            Else
                .rdoGoirai_todokemail_kbn1.Checked = True
            End If
            'Add End 2013/11/07 No063対応
        End With

        Dim ucl420107M30P01V01_Value_06 As ucl420107M30P01V01_Value_06 = m_form.Ucl420107M30P01V01_Value_061 '※変更
        With ucl420107M30P01V01_Value_06
            .txtKiji1_nm.Text = DBHelper.GetString(dr("kiji1_nm"))
            .txtKiji2_nm.Text = DBHelper.GetString(dr("kiji2_nm"))
        End With

        Dim ucl420107M30P01V01_Value_15 As ucl420107M30P01V01_Value_15 = m_form.Ucl420107M30P01V01_Value_151  '※変更
        With ucl420107M30P01V01_Value_15
            .txtSetshohin_cd.Text = DBHelper.GetString(dr("setshohin_cd"))
            ' As with the delivery group, the set product name is looked up for display only;
            ' GetData later uses the code to decide whether detail lines come from the set product
            ' table or from the single product fields.
            .lblSetshohin_nm.Text = T070GrpPdtMst.GetSetShohinNm(.txtSetshohin_cd.Text)
            .cmbSetshohin_kbn.SelectedValue = DBHelper.GetString(dr("setshohin_kbn"))
        End With

        Dim ucl420107M30P01V01_Value_07_03 As ucl420107M30P01V01_Value_07_03 = m_form.Ucl420107M30P01V01_Value_07_031  '※変更
        ' These properties carry the first detail row so that GetData can rebuild the single
        ' detail of a template without a set product. They are set only when dtDetail holds a
        ' row, and later rows are not read here.
        If dtDetail.Rows.Count > 0 Then
            ucl420107M30P01V01_Value_07_03.shohin_cd = DBHelper.GetString(dtDetail.Rows(0).Item("shohin_cd"))
            ucl420107M30P01V01_Value_07_03.shohin_nm = DBHelper.GetString(dtDetail.Rows(0).Item("shohin_nm"))
            ucl420107M30P01V01_Value_07_03.shohin_suryo = DBHelper.GetString(dtDetail.Rows(0).Item("shohin_suryo"))
            ucl420107M30P01V01_Value_07_03.shohin_jyuryo = DBHelper.GetString(dtDetail.Rows(0).Item("shohin_jyuryo"))
            ucl420107M30P01V01_Value_07_03.shohin_tanka = DBHelper.GetString(dtDetail.Rows(0).Item("shohin_tanka"))
            ucl420107M30P01V01_Value_07_03.shohin_kingaku = DBHelper.GetString(dtDetail.Rows(0).Item("shohin_kingaku"))
            ' The text box gets the same name as the hidden shohin_nm property; GetData copies the
            ' text box back into that property before building the detail line, so a user's edit
            ' of the name wins over the loaded value.
            ucl420107M30P01V01_Value_07_03.txtShohin_nm.Text = DBHelper.GetString(dtDetail.Rows(0).Item("shohin_nm"))                 '商品名
        End If

        With ucl420107M30P01V01_Value_07_03
            ' The header weight feeds two places in GetData: the header field Shohin_jyuryo_amn
            ' and, through the shohin_jyuryo property, the single detail line used when no set
            ' product is given; both are saved with commas removed.
            .txtShohin_jyuryo_amn.Text = DBHelper.GetString(dr("shohin_jyuryo_amn"))                    '商品重量
            ' The size combo is filled from the size_kbn column; AtsusaCheck reads this combo
            ' later and treats "99" differently from every other size while a designated place is
            ' chosen.
            .cmbAtsusa_kbn.SelectedValue = DBHelper.GetString(dr("size_kbn"))
            'Add Start 2014/05/09 標準企画外
            If DBHelper.GetString(dr("field_yobi03")) = "1" Then
                ' Checked only for "1"; GetData saves the box as "1" or "0" into field_yobi03.
                .chkTeikeigaiKikakugai_Flg.Checked = True
            Else
                .chkTeikeigaiKikakugai_Flg.Checked = False
            End If
            ' End Add 2014/05/09 標準企画外
            '8.17増-S
            ucl420107M30P01V01_Value_07_03.txtOrderYmd.Text = DBHelper.GetString(dr("field_yobi07"))
            '8.17増-E
        End With

        Dim ucl420107M30P01V01_Value_08_02 As ucl420107M30P01V01_Value_08_02 = m_form.Ucl420107M30P01V01_Value_08_021  '※変更
        With ucl420107M30P01V01_Value_08_02
            ' A stored "1" checks the box; any other code unchecks it and is offered to
            ' CmbAddService instead. On save GetData returns "1" for the box, otherwise "3" if the
            ' zone combo is enabled, otherwise "6", "7" or "8" from CmbAddService, otherwise "0".
            ' For example a stored "7" selects that item if present and is saved as "7" again only
            ' while the zone combo stays disabled.
            If DBHelper.GetString(dr("haitatsushitei_sbt")) = "1" Then
                .chkHaitatsushitei_sbt.Checked = True
            Else
                .chkHaitatsushitei_sbt.Checked = False
                .CmbAddService.SelectedValue = DBHelper.GetString(dr("haitatsushitei_sbt")) '#335
            End If

            '''8.17Mod-S
            .txtHaitatsushitei_ymd.Text = DBHelper.GetString(dr("haitatsushitei_ymd"))
            '''8.17Mod-E
            .cmbHaitatsushitei_zon_kbn.SelectedValue = DBHelper.GetString(dr("haitatsushitei_zon_kbn"))
            ' Only "6" checks the designated-place box; other values leave its state alone, and
            ' ShiteibasyoCheck decides which of the box and its three combos are usable.
            If DBHelper.GetString(dr("cvs_hanbetsu_cd")) = "6" Then
                .chkShiteibasyo_Flg.Checked = True
            End If
            ' The three place combos are restored by value; ShiteibasyoCheck and AtsusaCheck may
            ' later clear or overwrite these selections.
            .cmbShiteibasyo_Kibou1.SelectedValue = DBHelper.GetString(dr("cvs_gyosya_cd"))
            .cmbShiteibasyo_Kibou2.SelectedValue = DBHelper.GetString(dr("cvs_cvs_cd"))
            .cmbShiteibasyo_Chime.SelectedValue = DBHelper.GetString(dr("cvs_tenpo_cd"))
        End With

        Dim ucl420107M30P01V01_Value_16 As ucl420107M30P01V01_Value_16 = m_form.Ucl420107M30P01V01_Value_161  '※変更
        With ucl420107M30P01V01_Value_16
            ' The ten free remark texts map one to one to columns and are read back unchanged by
            ' GetData.
            .txtFree_biko01.Text = DBHelper.GetString(dr("free_biko01"))
            .txtFree_biko02.Text = DBHelper.GetString(dr("free_biko02"))
            .txtFree_biko03.Text = DBHelper.GetString(dr("free_biko03"))
            .txtFree_biko04.Text = DBHelper.GetString(dr("free_biko04"))
            .txtFree_biko05.Text = DBHelper.GetString(dr("free_biko05"))
            .txtFree_biko06.Text = DBHelper.GetString(dr("free_biko06"))
            .txtFree_biko07.Text = DBHelper.GetString(dr("free_biko07"))
            .txtFree_biko08.Text = DBHelper.GetString(dr("free_biko08"))
            .txtFree_biko09.Text = DBHelper.GetString(dr("free_biko09"))
            .txtFree_biko10.Text = DBHelper.GetString(dr("free_biko10"))
        End With

        ' The print number is trimmed before matching, so trailing spaces in the stored value are
        ' dropped; this sits outside the earlier With block but targets the same yubin-type
        ' control group.
        m_form.Ucl420107M30P01V01_Value_02_031.cmbPrint_no.SelectedValue = DBHelper.GetString(dr("print_no")).Trim()
    End Sub
#End Region

#Region "パブリックメソッド"
    ''' <summary>機能: ヘッダー設定</summary>
    Public Sub SetHeadData()
        With m_form
            ' Only the login user label is set, and its value comes from Heads rather than from
            ' SystemContext, which the other methods use.
            .lblLogin_user_id.Text = Heads.login_user_id
        End With
    End Sub

    ''' <summary>機能: デフォルト値設定</summary>
    Public Sub SetDefaultData()

        ' Used for a fresh template: only the time radio gets a default, rdoHaisoyoteitime_kbn2,
        ' which GetData saves as YUBIAN_KANYI.
        Dim ucl420107M30P01V01_Value_01_02 As ucl420107M30P01V01_Value_01_02 = m_form.Ucl420107M30P01V01_Value_01_021 '※変更
        With ucl420107M30P01V01_Value_01_02
            .rdoHaisoyoteitime_kbn2.Checked = True
        End With
    End Sub
    ''' <summary>機能: デフォルト値設定</summary>
    Public Sub SetDefaultSetting(ByVal argEnabled As Boolean) '※変更
        ' Both tabs are switched together so that value controls and their keep toggles share one
        ' editable state; ClearView passes False and SetPageData passes a value derived from
        ' input_kbn.
        SetUclValueControlEnable(m_form.TabPage1.Controls, argEnabled)
        SetUclKeepControlEnable(m_form.TabPage2.Controls, argEnabled)
    End Sub

    ''' <summary> デフォルト選択 </summary>
    Public Sub SetDefaultSetting() '※変更
        ' Guarantees that one yubin type is checked: when none of the eight radios is,
        ' rdoYubin_sbt2 is chosen. GetDataForPrintNo, by contrast, reports "1" when nothing is
        ' checked, so whether this runs first changes the type that method reports.
        Dim ucl420107M30P01V01_Value_02_03 As ucl420107M30P01V01_Value_02_03 = m_form.Ucl420107M30P01V01_Value_02_031 '※変更
        With ucl420107M30P01V01_Value_02_03
            If .rdoYubin_sbt1.Checked = False And .rdoYubin_sbt2.Checked = False And _
               .rdoYubin_sbt3.Checked = False And .rdoYubin_sbt5.Checked = False And _
               .rdoYubin_sbt6.Checked = False And .rdoYubin_sbt7.Checked = False And _
               .rdoYubin_sbt8.Checked = False And .rdoYubin_sbt9.Checked = False Then
                .rdoYubin_sbt2.Checked = True
            End If
        End With
    End Sub
    ''' <summary>機能: クリア</summary>
    Public Overloads Sub ClearView()
        ' Clearing runs the plain field groups first, then the groups that have their own
        ' ClearView, then resets the deDaibiki_shinadai_kingaku property, blanks both button
        ' Parameters that SetPageData fills with input_kbn, and finally disables every value and
        ' keep control through SetDefaultSetting(False), so the form stays locked until a template
        ' is loaded again.
        ClearView(m_form.TabPage1.Controls)
        ClearTemplateView(m_form.TabPage2.Controls)
        m_form.Ucl420107M30P01V01_Value_07_031.ClearView()
        m_form.Ucl420107M30P01V01_Value_141.ClearView()
        m_form.Ucl420107M30P01V01_Value_151.ClearView()
        m_form.Ucl420107M30P01V01_Value_031.deDaibiki_shinadai_kingaku = 0
        ' An empty Parameter on delete and submit marks that no template is loaded; SetPageData
        ' stores input_kbn here.
        m_form.btnDelete.Parameter = String.Empty
        m_form.btnSubmit.Parameter = String.Empty
        SetDefaultSetting(False)
    End Sub

    ''' <summary>機能: ページデータ設定</summary>
    Public Sub SetPageData()

        ' Loads the template chosen in cmbTemplate: the header, detail and setting tables are each
        ' queried with the combo's SelectedValue as key, so a combo with no selected value fails
        ' at ToString.
        Dim dtHead As DataTable
        Dim dtDetail As DataTable
        Dim dtSetting As DataTable

        Ent.SelectHeadData(m_form.cmbTemplate.SelectedValue.ToString())
        dtHead = Ent.SelectHeadData(m_form.cmbTemplate.SelectedValue.ToString())
        dtDetail = Ent.SelectDetailData(m_form.cmbTemplate.SelectedValue.ToString())
        dtSetting = Ent.SelectSettingData(m_form.cmbTemplate.SelectedValue.ToString())

        ' Labels, keep buttons and collapse states are applied only when setting rows exist; with
        ' none, the previous template's states remain. This runs before SetFormData, so the
        ' enablement set afterwards is applied last.
        If dtSetting.Rows.Count > 0 Then
            SetLabels(m_form.TabPage1.Controls, dtSetting)
            SetButtons(m_form.TabPage2.Controls, dtSetting)
            SetGroupPlus(m_form.TabPage1.Controls, InitGroupPlusTable(dtSetting))
        End If

        ' With no header row nothing is filled, and enablement and button Parameters keep their
        ' earlier values, which after ClearView means locked controls and empty Parameters.
        If dtHead.Rows.Count > 0 Then
            SetFormData(dtHead, dtDetail)
            ' Only input_kbn "B" gives False and locks both tabs; any other value, empty included,
            ' unlocks them. IIf returns Object, hence the CBool around it.
            Dim bEditOK As Boolean = CBool(IIf(DBHelper.GetString(dtHead.Rows(0).Item("input_kbn")) = "B", False, True)) '※変更
            SetUclValueControlEnable(m_form.TabPage1.Controls, bEditOK)
            SetUclKeepControlEnable(m_form.TabPage2.Controls, bEditOK)
            'アクセス情報を格納
            m_form.btnDelete.Parameter = DBHelper.GetString(dtHead.Rows(0)("input_kbn"))
            m_form.btnSubmit.Parameter = DBHelper.GetString(dtHead.Rows(0)("input_kbn"))
        End If
    End Sub

    ''' <summary>機能: テンプレート用データクラス設定</summary>
    ''' <remarks>
    ''' ・テンプレート用データクラス設定
    ''' ・テンプレートデータクラスにsetする
    ''' </remarks>
    Public Function GetData() As T070DTplpcPlnTrxHer.HeadRow '※変更

        ' Builds the header record from the form; any field that no branch below assigns, such as
        ' yubin_sbt with no radio checked, keeps its default value.
        Dim objData As T070DTplpcPlnTrxHer.HeadRow '※変更
        objData = Nothing
        ' Detail holds T070TplDpcPlnTrxBDw objects: one for a single product, or one per row of
        ' the set product.
        objData.Detail = New ArrayList()

        ' The template name comes from the combo's display Text, while UpdateData and DeleteData
        ' key on its SelectedValue.
        objData.tpl_nm = m_form.cmbTemplate.Text

        Dim ucl420107M30P01V01_Value_01_02 As ucl420107M30P01V01_Value_01_02 = m_form.Ucl420107M30P01V01_Value_01_021 '※変更
        With ucl420107M30P01V01_Value_01_02
            ' Slashes are removed, so a "yyyy/MM/dd" entry is stored as "yyyyMMdd"; text without
            ' slashes is kept as typed.
            objData.haisoyoteidd_ymd = .txtHaisoyoteidd_ymd.Text.Replace("/", "")
            If .rdoHaisoyoteitime_kbn1.Checked Then
                objData.haisoyoteitime_kbn = YUPACK_KANYI
            Else
                objData.haisoyoteitime_kbn = YUBIAN_KANYI
            End If
            objData.okyakusama_kanri_no = .txtOkyakusama_kanri_no.Text
            objData.jyuchu_no = .txtJyuchu_no.Text
            objData.tsuiseki_no = .txtTsuiseki_no.Text
        End With

        Dim ucl420107M30P01V01_Value_02_03 As ucl420107M30P01V01_Value_02_03 = m_form.Ucl420107M30P01V01_Value_02_031 '※変更
        With ucl420107M30P01V01_Value_02_03
            ' The Ifs are independent, so if several radios were checked the last would win; with
            ' one checked the code matches SetFormData's mapping, and with none yubin_sbt is left
            ' unset.
            If .rdoYubin_sbt1.Checked Then
                objData.yubin_sbt = "1"
            End If
            If .rdoYubin_sbt2.Checked Then
                objData.yubin_sbt = "2"
            End If
            If .rdoYubin_sbt3.Checked Then
                objData.yubin_sbt = "3"
            End If
            If .rdoYubin_sbt5.Checked Then
                objData.yubin_sbt = "5"
            End If
            If .rdoYubin_sbt6.Checked Then
                objData.yubin_sbt = "6"
            End If
            If .rdoYubin_sbt7.Checked Then
                objData.yubin_sbt = "7"
            End If
            If .rdoYubin_sbt8.Checked Then
                objData.yubin_sbt = "8"
            End If
            If .rdoYubin_sbt9.Checked Then
                objData.yubin_sbt = "9"
            End If

            ' Two-way mapping matching SetFormData: kbn0 gives "0", anything else "1".
            If .rdoDaibiki_sbt0.Checked Then
                objData.daibiki_sbt = "0"
            Else
                objData.daibiki_sbt = "1"
            End If
            ' Four independent checks; with no kakitome radio checked the field is left unset.
            If .rdoKakitome_security_sbt0.Checked Then
                objData.kakitome_security_sbt = "0"
            End If
            If .rdoKakitome_security_sbt1.Checked Then
                objData.kakitome_security_sbt = "1"
            End If
            If .rdoKakitome_security_sbt2.Checked Then
                objData.kakitome_security_sbt = "2"
            End If
            If .rdoKakitome_security_sbt3.Checked Then
                objData.kakitome_security_sbt = "3"
            End If
            '2013.05.17 In Start
            objData.print_no = DBHelper.GetString(.cmbPrint_no.SelectedValue)
            '2013.05.17 In End
            objData.songaiyosyo_amn = .txtSongaiyosyo_amn.Text.Replace(",", "")
        End With

        Dim ucl420107M30P01V01_Value_03 As ucl420107M30P01V01_Value_03 = m_form.Ucl420107M30P01V01_Value_031 '※変更
        With ucl420107M30P01V01_Value_03
            ' Commas are stripped, e.g. "1,500" becomes "1500"; other characters pass through
            ' unchanged.
            objData.daibiki_shinadai_kingaku = .txtDaibiki_shinadai_kingaku.Text.Replace(",", "")
            objData.daibiki_shinashohizei_kingaku = .txtDaibiki_shinashohizei_kingaku.Text.Replace(",", "")
        End With

        Dim ucl420107M30P01V01_Value_14 As ucl420107M30P01V01_Value_14 = m_form.Ucl420107M30P01V01_Value_141 '※変更
        With ucl420107M30P01V01_Value_14
            objData.todoke_group_cd = .txtTodoke_group_cd.Text
        End With

        Dim ucl420107M30P01V01_Value_04_01 As ucl420107M30P01V01_Value_04_01 = m_form.Ucl420107M30P01V01_Value_041 '※変更
        With ucl420107M30P01V01_Value_04_01
            ' Underscores and hyphens are both removed, so "123-4567" becomes "1234567" and an
            ' unfilled "___-____" becomes an empty string.
            objData.todoke_kokyaku_zip = .txtTodoke_kokyaku_zip.Text.Replace("_", "").Replace("-", "")
            objData.todoke_kokyaku_adr1 = .txtTodoke_kokyaku_adr1.Text
            objData.todoke_kokyaku_adr2 = .txtTodoke_kokyaku_adr2.Text
            objData.todoke_kokyaku_adr3 = .txtTodoke_kokyaku_adr3.Text
            objData.todoke_kokyaku1_nm = .txtTodoke_kokyaku1_nm.Text
            objData.todoke_kokyaku2_nm = .txtTodoke_kokyaku2_nm.Text
            objData.todoke_keisho_kbn = DBHelper.GetString(.cmbTodoke_keisho_kbn.SelectedValue)
            objData.todoke_kokyaku_key_cd = .txtTodoke_kokyaku_key_cd.Text
            objData.todoke_kokyaku_tel = .txtTodoke_kokyaku_tel.Text
            objData.todoke_mail1_adr = .txtTodoke_mail1_adr.Text
            ' IIf returns Object, and DBHelper.GetString turns it into the "1" or "0" string
            ' stored.
            objData.todoke_kyokudome_kbn = DBHelper.GetString(IIf(.chkTodoke_kyokudome_kbn.Checked = True, "1", "0"))
            ' Same crossed mapping as SetFormData: the zip and address come from control
            ' properties, and the branch name from the text box called txtTodoke_kyokudome_zip.
            objData.todoke_kyokudome_zip = .todoke_kyokudome_zip
            objData.todoke_kyokudome_shiten_nm = .txtTodoke_kyokudome_zip.Text
            objData.todoke_kyokudome_adr = .todoke_kyokudome_adr
        End With

        Dim ucl420107M30P01V01_Value_05_03 As ucl420107M30P01V01_Value_05_03 = m_form.ucl420107M30P01V01_Value_05_031 '※変更
        With ucl420107M30P01V01_Value_05_03
            ' Checkbox state saved as "1" or "0", the form SetFormData reads back.
            objData.goirai_riyo_doitsu_kbn = DBHelper.GetString(IIf(.chkGoirai_riyo_doitsu_kbn.Checked = True, "1", "0"))
            objData.goirai_kokyaku_zip = .txtGoirai_kokyaku_zip.Text.Replace("_", "").Replace("-", "")
            objData.goirai_kokyaku_adr1 = .txtGoirai_kokyaku_adr1.Text
            objData.goirai_kokyaku_adr2 = .txtGoirai_kokyaku_adr2.Text
            objData.goirai_kokyaku_adr3 = .txtGoirai_kokyaku_adr3.Text
            objData.goirai_kokyaku1_nm = .txtGoirai_kokyaku1_nm.Text
            objData.goirai_kokyaku2_nm = .txtGoirai_kokyaku2_nm.Text
            objData.goirai_keisho_kbn = DBHelper.GetString(.cmbGoirai_keisho_kbn.SelectedValue)
            objData.goirai_kokyaku_key_cd = .txtGoirai_kokyaku_key_cd.Text
            objData.goirai_kokyaku_tel = .txtGoirai_kokyaku_tel.Text
            objData.goirai_mail1_adr = .txtGoirai_mail1_adr.Text
            objData.goirai_mail2_adr = .txtGoirai_mail2_adr.Text
            'Add Start 2013/11/07 No063対応
            If .rdoGoirai_todokemail_kbn0.Checked Then
                objData.goirai_todokemail_kbn = "0"
            Else
                objData.goirai_todokemail_kbn = "1"
            End If
            'Add End 2013/11/07 No063対応

        End With

        Dim ucl420107M30P01V01_Value_06 As ucl420107M30P01V01_Value_06 = m_form.Ucl420107M30P01V01_Value_061 '※変更
        With ucl420107M30P01V01_Value_06
            objData.kiji1_nm = .txtKiji1_nm.Text
            objData.kiji2_nm = .txtKiji2_nm.Text
        End With

        Dim ucl420107M30P01V01_Value_15 As ucl420107M30P01V01_Value_15 = m_form.Ucl420107M30P01V01_Value_151  '※変更
        With ucl420107M30P01V01_Value_15
            ' The set product code saved here is the same text that decides below whether detail
            ' lines come from the set product table.
            objData.setshohin_cd = .txtSetshohin_cd.Text
            objData.setshohin_kbn = DBHelper.GetString(.cmbSetshohin_kbn.SelectedValue)
        End With

        '商品情報を取得
        Dim ucl420107M30P01V01_Value_07_03 As ucl420107M30P01V01_Value_07_03 = m_form.Ucl420107M30P01V01_Value_07_031 '※変更

        With ucl420107M30P01V01_Value_07_03
            ' The edited text box values are written into the control's hidden properties first,
            ' so the single detail line built below picks them up; shohin_cd, shohin_suryo,
            ' shohin_tanka and shohin_kingaku come only from what SetFormData loaded into the
            ' properties.
            .shohin_nm = .txtShohin_nm.Text                 '商品名
            '2011.01.28 重量に0を設定した場合、設定品の重量を変更できない
            .shohin_jyuryo = .txtShohin_jyuryo_amn.Text.Replace(",", "") '商品重量
            '2011.01.28 End
        End With

        Dim dtSetShohin As DataTable
        Dim strSetShohinCD As String
        ' The raw, untrimmed text decides the branch below, while SetSetShohin trims it; the set
        ' product table is fetched even when the code is empty.
        strSetShohinCD = m_form.Ucl420107M30P01V01_Value_151.txtSetshohin_cd.Text '※変更
        dtSetShohin = T070GrpPdtMst.GetSetShohinData(strSetShohinCD)
        Dim intCount As Integer = 0

        ' An empty code yields one detail line with meisai_no "0" from the product control's
        ' properties. Any other code, including one of only spaces, yields one line per row of the
        ' set product table, numbered "0", "1", "2" and so on; if that table has no rows, Detail
        ' stays empty.
        If strSetShohinCD = "" Then '通常商品(設定品なし) ※変更

            Dim dtDetailOne As New T070TplDpcPlnTrxBDw()
            dtDetailOne.m_Detail.meisai_no = intCount.ToString '明細番号
            dtDetailOne.m_Detail.shohin_cd = DBHelper.GetString(ucl420107M30P01V01_Value_07_03.shohin_cd)
            dtDetailOne.m_Detail.shohin_nm = DBHelper.GetString(ucl420107M30P01V01_Value_07_03.shohin_nm) '商品名
            dtDetailOne.m_Detail.shohin_suryo = DBHelper.GetString(ucl420107M30P01V01_Value_07_03.shohin_suryo) '商品数量
            dtDetailOne.m_Detail.shohin_jyuryo = DBHelper.GetString(ucl420107M30P01V01_Value_07_03.shohin_jyuryo) '商品重量
            dtDetailOne.m_Detail.shohin_tanka = DBHelper.GetString(ucl420107M30P01V01_Value_07_03.shohin_tanka) '商品単価
            dtDetailOne.m_Detail.shohin_kingaku = DBHelper.GetString(ucl420107M30P01V01_Value_07_03.shohin_kingaku) '商品金額
            objData.Detail.Add(dtDetailOne)
        Else
            Dim dtDetailOne As T070TplDpcPlnTrxBDw
            'データセット(明細クラス(set))
            For Each row As DataRow In dtSetShohin.Rows
                ' A new instance per row keeps each added entry separate, since the ArrayList
                ' holds references.
                dtDetailOne = New T070TplDpcPlnTrxBDw()
                dtDetailOne.m_Detail.meisai_no = intCount.ToString '明細番号
                dtDetailOne.m_Detail.shohin_cd = DBHelper.GetString(row.Item("shohin_cd")) '※変更
                dtDetailOne.m_Detail.shohin_nm = DBHelper.GetString(row.Item("shohin_nm")) '商品名
                dtDetailOne.m_Detail.shohin_suryo = DBHelper.GetString(row.Item("shohin_suryo")) '商品数量
                dtDetailOne.m_Detail.shohin_jyuryo = DBHelper.GetString(row.Item("shohin_jyuryo")) '商品重量
                dtDetailOne.m_Detail.shohin_tanka = DBHelper.GetString(row.Item("shohin_tanka")) '商品単価
                dtDetailOne.m_Detail.shohin_kingaku = DBHelper.GetString(row.Item("shohin_kingaku")) '商品金額
                '2011.01.26 追記
                dtDetailOne.m_Detail.koshin_login_group_id = SystemContext.LoginGroupID
                dtDetailOne.m_Detail.koshin_login_user_id = SystemContext.LoginUserID
                '2011.01.26 End
                objData.Detail.Add(dtDetailOne)
                intCount = intCount + 1 '明細番号
            Next
            'データセット(明細クラス(set))
        End If

        ' The header weight is taken again from the text box with commas removed, independently of
        ' the detail lines.
        objData.Shohin_jyuryo_amn = ucl420107M30P01V01_Value_07_03.txtShohin_jyuryo_amn.Text.Replace(",", "") '商品重量（工程自動振分用一時保管用）
        'Add Start 2014/05/09 標準企画外
        objData.field_yobi03 = DBHelper.GetString(IIf(ucl420107M30P01V01_Value_07_03.chkTeikeigaiKikakugai_Flg.Checked = True, "1", "0"))
        ' End Add 2014/05/09 標準企画外
        objData.size_kbn = DBHelper.GetString(ucl420107M30P01V01_Value_07_03.cmbAtsusa_kbn.SelectedValue)
        '''8.17Mod
        objData.field_yobi07 = ucl420107M30P01V01_Value_07_03.txtOrderYmd.Text.Replace("/", "")

        Dim ucl420107M30P01V01_Value_08_02 As ucl420107M30P01V01_Value_08_02 = m_form.Ucl420107M30P01V01_Value_08_021 '※変更
        With ucl420107M30P01V01_Value_08_02
            ' Priority order: the checkbox gives "1"; otherwise an enabled zone combo gives "3";
            ' otherwise CmbAddService "6", "7" or "8"; otherwise "0". Because the zone combo's
            ' Enabled state decides the "3" case, ShiteibasyoCheck, which disables that combo,
            ' changes what is saved: with the box unchecked, the zone combo disabled and add
            ' service "8", the result is "8".
            If .chkHaitatsushitei_sbt.Checked = True Then
                objData.haitatsushitei_sbt = "1"
            Else
                '2013.02.21 In Start 変更
                If .cmbHaitatsushitei_zon_kbn.Enabled = True Then
                    objData.haitatsushitei_sbt = "3"
                ElseIf DBHelper.GetString(.CmbAddService.SelectedValue).Trim() = "6" Then    'ph3 #335
                    objData.haitatsushitei_sbt = "6"
                ElseIf DBHelper.GetString(.CmbAddService.SelectedValue).Trim() = "7" Then    'ph3 #335
                    objData.haitatsushitei_sbt = "7"
                ElseIf DBHelper.GetString(.CmbAddService.SelectedValue).Trim() = "8" Then    'ph3 #335
                    objData.haitatsushitei_sbt = "8"
                Else
                    objData.haitatsushitei_sbt = "0"
                End If
                '2013.02.21 In End
            End If

            '''8.19Mod-S
            objData.haitatsushitei_ymd = .txtHaitatsushitei_ymd.Text.Replace("/", "")
            '''8.19Mod-E

            objData.haitatsushitei_zon_kbn = DBHelper.GetString(.cmbHaitatsushitei_zon_kbn.SelectedValue)

            ' A checked designated-place box saves "6", otherwise an empty string;
            ' GetDataForPrintNo uses "0" for the same unchecked state.
            objData.cvs_hanbetsu_cd = DBHelper.GetString(IIf(.chkShiteibasyo_Flg.Checked = True, "6", ""))
            objData.cvs_gyosya_cd = DBHelper.GetString(.cmbShiteibasyo_Kibou1.SelectedValue)
            objData.cvs_cvs_cd = DBHelper.GetString(.cmbShiteibasyo_Kibou2.SelectedValue)
            objData.cvs_tenpo_cd = DBHelper.GetString(.cmbShiteibasyo_Chime.SelectedValue)

        End With

        Dim ucl420107M30P01V01_Value_16 As ucl420107M30P01V01_Value_16 = m_form.Ucl420107M30P01V01_Value_161  '※変更
        With ucl420107M30P01V01_Value_16
            objData.free_biko01 = .txtFree_biko01.Text
            objData.free_biko02 = .txtFree_biko02.Text
            objData.free_biko03 = .txtFree_biko03.Text
            objData.free_biko04 = .txtFree_biko04.Text
            objData.free_biko05 = .txtFree_biko05.Text
            objData.free_biko06 = .txtFree_biko06.Text
            objData.free_biko07 = .txtFree_biko07.Text
            objData.free_biko08 = .txtFree_biko08.Text
            objData.free_biko09 = .txtFree_biko09.Text
            objData.free_biko10 = .txtFree_biko10.Text
        End With

        Return objData
    End Function

    ''' <summary>機能: 設定データ設定</summary>
    ''' <remarks> 設定データ設定 </remarks>
    Public Function GetFormSetting() As T070TplDpcPlnTrxCnf.SettingRow
        ' Builds one setting string per field: the Value_ control's label flag goes through
        ' GetTemplateEnable and is assigned first, then the matching Keep_ control's toggle state
        ' goes through GetTemplateKeep and is appended with +=. Each group therefore needs its
        ' assignment block before its append block; swapping them would let the assignment
        ' overwrite the keep part.
        Dim settingRow As T070TplDpcPlnTrxCnf.SettingRow
        settingRow = Nothing

        Dim ucl420107M30P01V01_Value_01_02 As ucl420107M30P01V01_Value_01_02 = m_form.Ucl420107M30P01V01_Value_01_021 '※変更
        With ucl420107M30P01V01_Value_01_02
            settingRow.haisoyoteidd_ymd = GetTemplateEnable(.lblHaisoyoteidd_ymd.IsTemplateEnable)
            settingRow.haisoyoteitime_kbn = GetTemplateEnable(.lblHaisoyoteidd_ymd.IsTemplateEnable)
            settingRow.okyakusama_kanri_no = GetTemplateEnable(.lblOkyakusama_kanri_no.IsTemplateEnable)
            settingRow.jyuchu_no = GetTemplateEnable(.lblJyuchu_no.IsTemplateEnable)
            settingRow.tsuiseki_no = GetTemplateEnable(.lblTsuiseki_no.IsTemplateEnable)
        End With

        ' Keep toggles sit in separate Keep_ controls on TabPage2, paired with the Value_ controls
        ' on TabPage1 by group number.
        Dim ucl420107M30P01V01_Keep_01_02 As ucl420107M30P01V01_Keep_01_02 = m_form.Ucl420107M30P01V01_Keep_01_021 '※変更
        With ucl420107M30P01V01_Keep_01_02
            settingRow.haisoyoteidd_ymd += GetTemplateKeep(.btnHaisoyoteidd_ymd.ToggleState)
            settingRow.haisoyoteitime_kbn += GetTemplateKeep(.btnHaisoyoteidd_ymd.ToggleState)
            settingRow.okyakusama_kanri_no += GetTemplateKeep(.btnOkyakusama_kanri_no.ToggleState)
            settingRow.jyuchu_no += GetTemplateKeep(.btnJyuchu_no.ToggleState)
            settingRow.tsuiseki_no += GetTemplateKeep(.btnTsuiseki_no.ToggleState)
        End With

        Dim ucl420107M30P01V01_Value_02_03 As ucl420107M30P01V01_Value_02_03 = m_form.Ucl420107M30P01V01_Value_02_031 '※変更
        With ucl420107M30P01V01_Value_02_03
            settingRow.yubin_sbt = GetTemplateEnable(.lblYubin_sbt.IsTemplateEnable)
            settingRow.print_no = GetTemplateEnable(.lblPrint_no.IsTemplateEnable)
            settingRow.daibiki_sbt = GetTemplateEnable(.lblDaibiki_sbt.IsTemplateEnable)
            settingRow.kakitome_security_sbt = GetTemplateEnable(.lblKakitome_security_sbt.IsTemplateEnable)
            settingRow.songaiyosyo_amn = GetTemplateEnable(.lblSongaiyosyo_amn.IsTemplateEnable)
        End With

        Dim ucl420107M30P01V01_Keep_02_03 As ucl420107M30P01V01_Keep_02_03 = m_form.Ucl420107M30P01V01_Keep_02_031 '※変更
        With ucl420107M30P01V01_Keep_02_03
            settingRow.yubin_sbt += GetTemplateKeep(.btnYubin_sbt.ToggleState)
            settingRow.print_no += GetTemplateKeep(.btnPrint_no.ToggleState)
            settingRow.daibiki_sbt += GetTemplateKeep(.btnDaibiki_sbt.ToggleState)
            settingRow.kakitome_security_sbt += GetTemplateKeep(.btnKakitome_security_sbt.ToggleState)
            settingRow.songaiyosyo_amn += GetTemplateKeep(.btnSongaiyosyo_amn.ToggleState)
        End With

        Dim ucl420107M30P01V01_Value_03 As ucl420107M30P01V01_Value_03 = m_form.Ucl420107M30P01V01_Value_031  '※変更
        With ucl420107M30P01V01_Value_03
            settingRow.daibiki_shinadai_kingaku = GetTemplateEnable(.lblDaibiki_shinadai_kingaku.IsTemplateEnable)
            settingRow.daibiki_shinashohizei_kingaku = GetTemplateEnable(.lblDaibiki_shinashohizei_kingaku.IsTemplateEnable)
        End With

        Dim ucl420107M30P01V01_Keep_03 As ucl420107M30P01V01_Keep_03 = m_form.Ucl420107M30P01V01_Keep_031  '※変更
        With ucl420107M30P01V01_Keep_03
            settingRow.daibiki_shinadai_kingaku += GetTemplateKeep(.btnDaibiki_shinadai_kingaku.ToggleState)
            settingRow.daibiki_shinashohizei_kingaku += GetTemplateKeep(.btnDaibiki_shinashohizei_kingaku.ToggleState)
        End With

        Dim ucl420107M30P01V01_Value_14 As ucl420107M30P01V01_Value_14 = m_form.Ucl420107M30P01V01_Value_141 '※変更
        With ucl420107M30P01V01_Value_14
            settingRow.todoke_group_cd = GetTemplateEnable(.lblTodoke_group_cd.IsTemplateEnable)
        End With

        Dim ucl420107M30P01V01_Keep_14 As ucl420107M30P01V01_Keep_14 = m_form.Ucl420107M30P01V01_Keep_141  '※変更
        With ucl420107M30P01V01_Keep_14
            settingRow.todoke_group_cd += GetTemplateKeep(.btnTodoke_group_cd.ToggleState)
        End With

        Dim ucl420107M30P01V01_Value_04_01 As ucl420107M30P01V01_Value_04_01 = m_form.Ucl420107M30P01V01_Value_041 '※変更
        With ucl420107M30P01V01_Value_04_01
            settingRow.todoke_kokyaku_zip = GetTemplateEnable(.lblTodoke_kokyaku_zip.IsTemplateEnable)
            ' Several fields share one label: the three address lines follow
            ' lblTodoke_kokyaku_adr, and both names plus the honorific follow
            ' lblTodoke_kokyaku_nm, so they are enabled as a unit; on the keep side the honorific
            ' has its own toggle.
            settingRow.todoke_kokyaku_adr1 = GetTemplateEnable(.lblTodoke_kokyaku_adr.IsTemplateEnable)
            settingRow.todoke_kokyaku_adr2 = GetTemplateEnable(.lblTodoke_kokyaku_adr.IsTemplateEnable)
            settingRow.todoke_kokyaku_adr3 = GetTemplateEnable(.lblTodoke_kokyaku_adr.IsTemplateEnable)
            settingRow.todoke_kokyaku1_nm = GetTemplateEnable(.lblTodoke_kokyaku_nm.IsTemplateEnable)
            settingRow.todoke_kokyaku2_nm = GetTemplateEnable(.lblTodoke_kokyaku_nm.IsTemplateEnable)
            settingRow.todoke_keisho_kbn = GetTemplateEnable(.lblTodoke_kokyaku_nm.IsTemplateEnable)
            settingRow.todoke_kokyaku_key_cd = GetTemplateEnable(.lblTodoke_kokyaku_key_cd.IsTemplateEnable)
            settingRow.todoke_kokyaku_tel = GetTemplateEnable(.lblTodoke_kokyaku_tel.IsTemplateEnable)
            settingRow.todoke_mail1_adr = GetTemplateEnable(.lblTodoke_mail1_adr.IsTemplateEnable)
            settingRow.todoke_kyokudome_kbn = GetTemplateEnable(.lblTodoke_kyokudome_kbn.IsTemplateEnable)
            ' The kyokudome zip, branch name and address all follow the single zip label and,
            ' below, the single zip toggle, matching the one text box and two properties that
            ' SetFormData fills.
            settingRow.todoke_kyokudome_zip = GetTemplateEnable(.lblTodoke_kyokudome_zip.IsTemplateEnable)
            settingRow.todoke_kyokudome_shiten_nm = GetTemplateEnable(.lblTodoke_kyokudome_zip.IsTemplateEnable)
            settingRow.todoke_kyokudome_adr = GetTemplateEnable(.lblTodoke_kyokudome_zip.IsTemplateEnable)
        End With

        Dim ucl420107M30P01V01_Keep_04_01 As ucl420107M30P01V01_Keep_04_01 = m_form.Ucl420107M30P01V01_Keep_041  '※変更
        With ucl420107M30P01V01_Keep_04_01
            settingRow.todoke_kokyaku_zip += GetTemplateKeep(.btnTodoke_kokyaku_zip.ToggleState)
            settingRow.todoke_kokyaku_adr1 += GetTemplateKeep(.btnTodoke_kokyaku_adr.ToggleState)
            settingRow.todoke_kokyaku_adr2 += GetTemplateKeep(.btnTodoke_kokyaku_adr.ToggleState)
            settingRow.todoke_kokyaku_adr3 += GetTemplateKeep(.btnTodoke_kokyaku_adr.ToggleState)
            settingRow.todoke_kokyaku1_nm += GetTemplateKeep(.btnTodoke_kokyaku_nm.ToggleState)
            settingRow.todoke_kokyaku2_nm += GetTemplateKeep(.btnTodoke_kokyaku_nm.ToggleState)
            settingRow.todoke_keisho_kbn += GetTemplateKeep(.btnTodoke_keisho_kbn.ToggleState)
            settingRow.todoke_kokyaku_key_cd += GetTemplateKeep(.btnTodoke_kokyaku_key_cd.ToggleState)
            settingRow.todoke_kokyaku_tel += GetTemplateKeep(.btnTodoke_kokyaku_tel.ToggleState)
            settingRow.todoke_mail1_adr += GetTemplateKeep(.btnTodoke_mail1_adr.ToggleState)
            settingRow.todoke_kyokudome_kbn += GetTemplateKeep(.btnTodoke_kyokudome_kbn.ToggleState)
            settingRow.todoke_kyokudome_zip += GetTemplateKeep(.btnTodoke_kyokudome_zip.ToggleState)
            settingRow.todoke_kyokudome_shiten_nm += GetTemplateKeep(.btnTodoke_kyokudome_zip.ToggleState)
            settingRow.todoke_kyokudome_adr += GetTemplateKeep(.btnTodoke_kyokudome_zip.ToggleState)
        End With

        Dim ucl420107M30P01V01_Value_05_03 As ucl420107M30P01V01_Value_05_03 = m_form.ucl420107M30P01V01_Value_05_031  '※変更
        With ucl420107M30P01V01_Value_05_03
            settingRow.goirai_riyo_doitsu_kbn = GetTemplateEnable(.lblGoirai_riyo_doitsu_kbn.IsTemplateEnable)
            settingRow.goirai_kokyaku_zip = GetTemplateEnable(.lblGoirai_kokyaku_zip.IsTemplateEnable)
            settingRow.goirai_kokyaku_adr1 = GetTemplateEnable(.lblGoirai_kokyaku_adr.IsTemplateEnable)
            settingRow.goirai_kokyaku_adr2 = GetTemplateEnable(.lblGoirai_kokyaku_adr.IsTemplateEnable)
            settingRow.goirai_kokyaku_adr3 = GetTemplateEnable(.lblGoirai_kokyaku_adr.IsTemplateEnable)
            settingRow.goirai_kokyaku1_nm = GetTemplateEnable(.lblGoirai_kokyaku_nm.IsTemplateEnable)
            settingRow.goirai_kokyaku2_nm = GetTemplateEnable(.lblGoirai_kokyaku_nm.IsTemplateEnable)
            settingRow.goirai_keisho_kbn = GetTemplateEnable(.lblGoirai_kokyaku_nm.IsTemplateEnable)
            settingRow.goirai_kokyaku_key_cd = GetTemplateEnable(.lblGoirai_kokyaku_key_cd.IsTemplateEnable)
            settingRow.goirai_kokyaku_tel = GetTemplateEnable(.lblGoirai_kokyaku_tel.IsTemplateEnable)
            ' Each mail type setting follows its address label and toggle, so address and type are
            ' always set together.
            settingRow.goirai_mail1_adr = GetTemplateEnable(.lblgoirai_mail1_adr.IsTemplateEnable)
            settingRow.goirai_mail1_sbt = GetTemplateEnable(.lblgoirai_mail1_adr.IsTemplateEnable)
            settingRow.goirai_mail2_adr = GetTemplateEnable(.lblgoirai_mail2_adr.IsTemplateEnable)
            settingRow.goirai_mail2_sbt = GetTemplateEnable(.lblgoirai_mail2_adr.IsTemplateEnable)
            'Add Start 2013/11/07 No063対応
            settingRow.goirai_todokemail_kbn = GetTemplateEnable(.lblGoirai_todokemail_kbn.IsTemplateEnable)
            'Add End 2013/11/07 No063対応
        End With

        Dim ucl420107M30P01V01_Keep_05_03 As ucl420107M30P01V01_Keep_05_03 = m_form.ucl420107M30P01V01_Keep_05_031  '※変更
        With ucl420107M30P01V01_Keep_05_03
            settingRow.goirai_riyo_doitsu_kbn += GetTemplateKeep(.btnGoirai_riyo_doitsu_kbn.ToggleState)
            settingRow.goirai_kokyaku_zip += GetTemplateKeep(.btnGoirai_kokyaku_zip.ToggleState)
            settingRow.goirai_kokyaku_adr1 += GetTemplateKeep(.btnGoirai_kokyaku_adr.ToggleState)
            settingRow.goirai_kokyaku_adr2 += GetTemplateKeep(.btnGoirai_kokyaku_adr.ToggleState)
            settingRow.goirai_kokyaku_adr3 += GetTemplateKeep(.btnGoirai_kokyaku_adr.ToggleState)
            settingRow.goirai_kokyaku1_nm += GetTemplateKeep(.btnGoirai_kokyaku_nm.ToggleState)
            settingRow.goirai_kokyaku2_nm += GetTemplateKeep(.btnGoirai_kokyaku_nm.ToggleState)
            settingRow.goirai_keisho_kbn += GetTemplateKeep(.btngoirai_keisho_kbn.ToggleState)
            settingRow.goirai_kokyaku_key_cd += GetTemplateKeep(.btnGoirai_kokyaku_key_cd.ToggleState)
            settingRow.goirai_kokyaku_tel += GetTemplateKeep(.btnGoirai_kokyaku_tel.ToggleState)
            settingRow.goirai_mail1_adr += GetTemplateKeep(.btnGoirai_mail1_adr.ToggleState)
            settingRow.goirai_mail1_sbt += GetTemplateKeep(.btnGoirai_mail1_adr.ToggleState)
            settingRow.goirai_mail2_adr += GetTemplateKeep(.btnGoirai_mail2_adr.ToggleState)
            settingRow.goirai_mail2_sbt += GetTemplateKeep(.btnGoirai_mail2_adr.ToggleState)
            'Add Start 2013/11/07 No063対応
            settingRow.goirai_todokemail_kbn += GetTemplateKeep(.btnGoirai_todokemail_kbn.ToggleState)
            'Add End 2013/11/07 No063対応
        End With

        Dim ucl420107M30P01V01_Value_06 As ucl420107M30P01V01_Value_06 = m_form.Ucl420107M30P01V01_Value_061 '※変更
        With ucl420107M30P01V01_Value_06
            settingRow.kiji1_nm = GetTemplateEnable(.lblKiji1_nm.IsTemplateEnable)
            settingRow.kiji2_nm = GetTemplateEnable(.lblKiji2_nm.IsTemplateEnable)
        End With

        Dim ucl420107M30P01V01_Keep_06 As ucl420107M30P01V01_Keep_06 = m_form.Ucl420107M30P01V01_Keep_061  '※変更
        With ucl420107M30P01V01_Keep_06
            settingRow.kiji1_nm += GetTemplateKeep(.btnKiji1_nm.ToggleState)
            settingRow.kiji2_nm += GetTemplateKeep(.btnKiji2_nm.ToggleState)
        End With

        Dim ucl420107M30P01V01_Value_15 As ucl420107M30P01V01_Value_15 = m_form.Ucl420107M30P01V01_Value_151  '※変更
        With ucl420107M30P01V01_Value_15
            settingRow.setshohin_cd = GetTemplateEnable(.lblSetshohin_cd.IsTemplateEnable)
            settingRow.setshohin_kbn = GetTemplateEnable(.lblSetshohin_kbn.IsTemplateEnable)
        End With

        Dim ucl420107M30P01V01_Keep_15 As ucl420107M30P01V01_Keep_15 = m_form.Ucl420107M30P01V01_Keep_151  '※変更
        With ucl420107M30P01V01_Keep_15
            settingRow.setshohin_cd += GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            settingRow.setshohin_kbn += GetTemplateKeep(.btnSetshohin_kbn.ToggleState)
        End With

        Dim ucl420107M30P01V01_Value_07_03 As ucl420107M30P01V01_Value_07_03 = m_form.Ucl420107M30P01V01_Value_07_031  '※変更
        With ucl420107M30P01V01_Value_07_03
            settingRow.shohin_nm = GetTemplateEnable(.lblShohin_nm.IsTemplateEnable)
            settingRow.shohin_jyuryo_amn = GetTemplateEnable(.lblShohin_jyuryo_amn.IsTemplateEnable)

            settingRow.size_kbn = GetTemplateEnable(.lblAtsusa_kbn.IsTemplateEnable)
            'Add Start 2014/05/09 標準企画外
            settingRow.field_yobi03 = GetTemplateEnable(.lblTeikeigaiKikakugai_Flg.IsTemplateEnable)
            ' End Add 2014/05/09 標準企画外

            '''8.17Mod
            settingRow.field_yobi07 = GetTemplateEnable(.lblOrderYmd.IsTemplateEnable)
        End With

        Dim ucl420107M30P01V01_Keep_07_03 As ucl420107M30P01V01_Keep_07_03 = m_form.Ucl420107M30P01V01_Keep_07_031  '※変更
        With ucl420107M30P01V01_Keep_07_03
            settingRow.shohin_nm += GetTemplateKeep(.btnShohin_nm.ToggleState)
            settingRow.shohin_jyuryo_amn += GetTemplateKeep(.btnShohin_jyuryo_amn.ToggleState)
            settingRow.size_kbn += GetTemplateKeep(.btnAtsusa_kbn.ToggleState)
            'Add Start 2014/05/09 標準企画外
            settingRow.field_yobi03 += GetTemplateKeep(.btnTeikeigaiKikakugai_Flg.ToggleState)
            ' End Add 2014/05/09 標準企画外

            '''8.17Mod
            settingRow.field_yobi07 += GetTemplateKeep(.BtnOrderYmd.ToggleState)
        End With

        Dim ucl420107M30P01V01_Value_08_02 As ucl420107M30P01V01_Value_08_02 = m_form.Ucl420107M30P01V01_Value_08_021 '※変更
        With ucl420107M30P01V01_Value_08_02
            ' When yubin type 9 is checked the enable flag comes from the add-service label,
            ' otherwise from the designation label; the keep part below always comes from
            ' btnHaitatsushitei_sbt.
            If m_form.Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt9.Checked = True Then
                '２４：配達指定加算
                settingRow.haitatsushitei_sbt = GetTemplateEnable(.lblAddService.IsTemplateEnable)
            Else
                '２４：配達指定有無区分
                settingRow.haitatsushitei_sbt = GetTemplateEnable(.lblHaitatsushitei_sbt.IsTemplateEnable)
            End If
            '''8.17Mod-S
            settingRow.haitatsushitei_ymd = GetTemplateEnable(.lblHaitatsushitei_ymd.IsTemplateEnable)
            '８.17Mod-E
            settingRow.haitatsushitei_zon_kbn = GetTemplateEnable(.lblHaitatsushitei_zon_kbn.IsTemplateEnable)
            settingRow.cvs_hanbetsu_cd += GetTemplateEnable(.lblShiteibasyo_Flg.IsTemplateEnable)
            settingRow.cvs_gyosya_cd += GetTemplateEnable(.lblShiteibasyo_Kibou1.IsTemplateEnable)
            settingRow.cvs_cvs_cd += GetTemplateEnable(.lblShiteibasyo_Kibou2.IsTemplateEnable)
            settingRow.cvs_tenpo_cd += GetTemplateEnable(.lblShiteibasyo_chime.IsTemplateEnable)
        End With

        Dim ucl420107M30P01V01_Keep_08_02 As ucl420107M30P01V01_Keep_08_02 = m_form.Ucl420107M30P01V01_Keep_08_021  '※変更
        With ucl420107M30P01V01_Keep_08_02
            settingRow.haitatsushitei_sbt += GetTemplateKeep(.btnHaitatsushitei_sbt.ToggleState)
            '''8.17Mod-S
            settingRow.haitatsushitei_ymd += GetTemplateKeep(.btnHaitatsushitei_ymd.ToggleState)
            '''8.17Mod-E
            settingRow.haitatsushitei_zon_kbn += GetTemplateKeep(.btnHaitatsushitei_zon_kbn.ToggleState)
            settingRow.cvs_hanbetsu_cd += GetTemplateKeep(.btnShiteibasyo_flg.ToggleState)
            settingRow.cvs_gyosya_cd += GetTemplateKeep(.btnShiteibasyo_Kibou1.ToggleState)
            settingRow.cvs_cvs_cd += GetTemplateKeep(.btnShiteibasyo_Kibou2.ToggleState)
            settingRow.cvs_tenpo_cd += GetTemplateKeep(.btnShiteibasyo_Chime.ToggleState)

        End With

        Dim ucl420107M30P01V01_Value_09_01 As ucl420107M30P01V01_Value_09_01 = m_form.Ucl420107M30P01V01_Value_09_011  '※変更
        With ucl420107M30P01V01_Value_09_01
        End With
        Dim ucl420107M30P01V01_Keep_09_01 As ucl420107M30P01V01_Keep_09_01 = m_form.Ucl420107M30P01V01_Keep_09_011  '※変更
        With ucl420107M30P01V01_Keep_09_01
        End With

        Dim ucl420107M30P01V01_Value_16 As ucl420107M30P01V01_Value_16 = m_form.Ucl420107M30P01V01_Value_161  '※変更
        With ucl420107M30P01V01_Value_16
            settingRow.free_biko01 = GetTemplateEnable(.lblFree_biko01.IsTemplateEnable)
            settingRow.free_biko02 = GetTemplateEnable(.lblFree_biko02.IsTemplateEnable)
            settingRow.free_biko03 = GetTemplateEnable(.lblFree_biko03.IsTemplateEnable)
            settingRow.free_biko04 = GetTemplateEnable(.lblFree_biko04.IsTemplateEnable)
            settingRow.free_biko05 = GetTemplateEnable(.lblFree_biko05.IsTemplateEnable)
            settingRow.free_biko06 = GetTemplateEnable(.lblFree_biko06.IsTemplateEnable)
            settingRow.free_biko07 = GetTemplateEnable(.lblFree_biko07.IsTemplateEnable)
            settingRow.free_biko08 = GetTemplateEnable(.lblFree_biko08.IsTemplateEnable)
            settingRow.free_biko09 = GetTemplateEnable(.lblFree_biko09.IsTemplateEnable)
            settingRow.free_biko10 = GetTemplateEnable(.lblFree_biko10.IsTemplateEnable)
        End With

        Dim ucl420107M30P01V01_Keep_16 As ucl420107M30P01V01_Keep_16 = m_form.Ucl420107M30P01V01_Keep_161  '※変更
        With ucl420107M30P01V01_Keep_16
            settingRow.free_biko01 += GetTemplateKeep(.btnFree_biko01.ToggleState)
            settingRow.free_biko02 += GetTemplateKeep(.btnFree_biko02.ToggleState)
            settingRow.free_biko03 += GetTemplateKeep(.btnFree_biko03.ToggleState)
            settingRow.free_biko04 += GetTemplateKeep(.btnFree_biko04.ToggleState)
            settingRow.free_biko05 += GetTemplateKeep(.btnFree_biko05.ToggleState)
            settingRow.free_biko06 += GetTemplateKeep(.btnFree_biko06.ToggleState)
            settingRow.free_biko07 += GetTemplateKeep(.btnFree_biko07.ToggleState)
            settingRow.free_biko08 += GetTemplateKeep(.btnFree_biko08.ToggleState)
            settingRow.free_biko09 += GetTemplateKeep(.btnFree_biko09.ToggleState)
            settingRow.free_biko10 += GetTemplateKeep(.btnFree_biko10.ToggleState)
        End With

        With m_form
            ' Each group's collapse state is stored through GetIsPlus; SetPageData restores these
            ' via InitGroupPlusTable and SetGroupPlus. The 09_01 group contributes only grp_unchin
            ' to the setting record.
            settingRow.grp_kanri = GetIsPlus(.Ucl420107M30P01V01_Value_01_021.collapseBox.IsPlus)
            settingRow.grp_yubin_sbt = GetIsPlus(.Ucl420107M30P01V01_Value_02_031.collapseBox.IsPlus)
            settingRow.grp_daibiki = GetIsPlus(.Ucl420107M30P01V01_Value_031.collapseBox.IsPlus)
            settingRow.grp_todoke_group = GetIsPlus(.Ucl420107M30P01V01_Value_141.collapseBox.IsPlus)
            settingRow.grp_todoke = GetIsPlus(.Ucl420107M30P01V01_Value_041.collapseBox.IsPlus)
            settingRow.grp_goirai = GetIsPlus(.ucl420107M30P01V01_Value_05_031.collapseBox.IsPlus)
            settingRow.grp_kiji = GetIsPlus(.Ucl420107M30P01V01_Value_061.collapseBox.IsPlus)
            settingRow.grp_set_shohin = GetIsPlus(.Ucl420107M30P01V01_Value_151.collapseBox.IsPlus)
            settingRow.grp_shohin = GetIsPlus(.Ucl420107M30P01V01_Value_07_031.collapseBox.IsPlus)
            settingRow.grp_haitatsushitei = GetIsPlus(.Ucl420107M30P01V01_Value_08_021.collapseBox.IsPlus)
            settingRow.grp_unchin = GetIsPlus(.Ucl420107M30P01V01_Value_09_011.collapseBox.IsPlus)
            settingRow.grp_free = GetIsPlus(.Ucl420107M30P01V01_Value_161.collapseBox.IsPlus)

        End With

        Return settingRow
    End Function

    ''' <summary>機能: 選択した区分のデータを反映</summary>
    ''' <remarks></remarks>
    Public Sub SetKiji(ByVal MstKiji1 As String, ByVal MstKiji2 As String)
        ' Fills the two article fields from a chosen entry. If both are empty they are overwritten
        ' silently; if either has text, an OK/Cancel prompt appears and Cancel leaves both
        ' unchanged. For example kiji1 holding text with kiji2 empty still prompts.
        Dim result As DialogResult
        With m_form
            If .Ucl420107M30P01V01_Value_061.txtKiji1_nm.Text = "" AndAlso .Ucl420107M30P01V01_Value_061.txtKiji2_nm.Text = "" Then
                .Ucl420107M30P01V01_Value_061.txtKiji1_nm.Text = MstKiji1
                .Ucl420107M30P01V01_Value_061.txtKiji2_nm.Text = MstKiji2
            Else
                result = MessageBox.Show(MessageManger.GetMessage("I0742010216"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                If result = DialogResult.OK Then
                    .Ucl420107M30P01V01_Value_061.txtKiji1_nm.Text = MstKiji1
                    .Ucl420107M30P01V01_Value_061.txtKiji2_nm.Text = MstKiji2
                End If

            End If
        End With
    End Sub

    ''' <summary>機能: 印字番号定データ設定</summary>
    ''' <remarks>
    ''' ・印字番号定データ設定
    ''' ・印字番号定データクラスにsetする
    ''' </remarks>
    Public Function GetDataForPrintNo() As T070DpcPlnTrxHer.T070DpcPlnTrxData
        ' Builds a transaction record that carries only the yubin, daibiki, kakitome,
        ' haitatsushitei and cvs codes, plus input_kbn "4" and the member, PC and user IDs from
        ' SystemContext; all other header fields keep their defaults.
        Dim objData As T070DpcPlnTrxHer.T070DpcPlnTrxData = Nothing
        '仮にセットする
        objData.Head.yubin_sbt = "0"
        objData.Head.input_kbn = "4"
        objData.Head.com_member_id = SystemContext.ComMemberID
        objData.Head.com_pc_id = SystemContext.ComPcID
        objData.Head.login_user_id = SystemContext.LoginUserID
        Dim ucl420107M30P01V01_Value_02_03 As ucl420107M30P01V01_Value_02_03 = m_form.Ucl420107M30P01V01_Value_02_031 '※変更
        With ucl420107M30P01V01_Value_02_03
            ' rdoYubin_sbt1 is not tested; it, or no selection at all, falls through to "1".
            If .rdoYubin_sbt2.Checked Then
                objData.Head.yubin_sbt = "2"
            ElseIf .rdoYubin_sbt3.Checked Then
                objData.Head.yubin_sbt = "3"
            ElseIf .rdoYubin_sbt5.Checked Then
                objData.Head.yubin_sbt = "5"
            ElseIf .rdoYubin_sbt6.Checked Then
                objData.Head.yubin_sbt = "6"
            ElseIf .rdoYubin_sbt7.Checked Then
                objData.Head.yubin_sbt = "7"
            ElseIf .rdoYubin_sbt8.Checked Then
                objData.Head.yubin_sbt = "8"
            ElseIf .rdoYubin_sbt9.Checked Then
                objData.Head.yubin_sbt = "9"
            Else
                objData.Head.yubin_sbt = "1"
            End If
            If .rdoDaibiki_sbt0.Checked Then
                objData.Head.daibiki_sbt = "0"
            Else
                objData.Head.daibiki_sbt = "1"
            End If
            ' Independent checks as in GetData; with no kakitome radio checked the field stays at
            ' its default.
            If .rdoKakitome_security_sbt0.Checked Then
                objData.Head.kakitome_security_sbt = "0"
            End If
            If .rdoKakitome_security_sbt1.Checked Then
                objData.Head.kakitome_security_sbt = "1"
            End If
            If .rdoKakitome_security_sbt2.Checked Then
                objData.Head.kakitome_security_sbt = "2"
            End If
            If .rdoKakitome_security_sbt3.Checked Then
                objData.Head.kakitome_security_sbt = "3"
            End If
        End With

        Dim ucl420107M30P01V01_Value_08_02 As ucl420107M30P01V01_Value_08_02 = m_form.Ucl420107M30P01V01_Value_08_021        '※変更
        With ucl420107M30P01V01_Value_08_02
            '2013.02.13 Ins Start
            If DBHelper.GetString(.CmbAddService.SelectedValue).Trim() = "6" Then    'ph3
                objData.Head.haitatsushitei_sbt = "6"
            ElseIf DBHelper.GetString(.CmbAddService.SelectedValue).Trim() = "7" Then    'ph3
                objData.Head.haitatsushitei_sbt = "7"
            ElseIf DBHelper.GetString(.CmbAddService.SelectedValue).Trim() = "8" Then    'ph3
                objData.Head.haitatsushitei_sbt = "8"
            Else
                objData.Head.haitatsushitei_sbt = "0"
            End If
            '2013.02.13 Ins End
            If .chkShiteibasyo_Flg.Checked Then
                objData.Head.cvs_hanbetsu_cd = "6"
            Else
                objData.Head.cvs_hanbetsu_cd = "0"

            End If
        End With

        Return objData
    End Function
    '商品名を設定する
    Public Sub SetSetShohin()
        ' Reacts to the set product code. A blank code after trimming clears the name and
        ' re-enables the single product group. A code with no name found re-enables that group but
        ' leaves the name label as it was. A found code refreshes the set product group, then
        ' disables and clears the single product group, in line with GetData building details from
        ' the set table whenever the code is non-empty.
        Dim strShohinNm As String
        Dim ucl420107M30P01V01_Value_15 As ucl420107M30P01V01_Value_15 = m_form.Ucl420107M30P01V01_Value_151  '※変更
        If ucl420107M30P01V01_Value_15.txtSetshohin_cd.Text.Trim = String.Empty Then
            ucl420107M30P01V01_Value_15.lblSetshohin_nm.Text = String.Empty
            m_form.Ucl420107M30P01V01_Value_07_031.SetView(True) '※変更
            Return
        Else
            strShohinNm = T070GrpPdtMst.GetSetShohinNm(ucl420107M30P01V01_Value_15.txtSetshohin_cd.Text)
            '取得した値がなければ、クリアする。 
            If strShohinNm = String.Empty Then
                m_form.Ucl420107M30P01V01_Value_07_031.SetView(True) '※変更
                Return
            End If
            ' SetView on the set product control runs before the product group is disabled and
            ' cleared; the found name is not written to lblSetshohin_nm here.
            ucl420107M30P01V01_Value_15.SetView()
            m_form.Ucl420107M30P01V01_Value_07_031.SetView(False) '※変更
            m_form.Ucl420107M30P01V01_Value_07_031.ClearView() '※変更
        End If
    End Sub
    Public Sub SetMailEnable()
        ' Applies the user-level completion-mail setting: when FindByPrimaryKey gives Nothing the
        ' radios are left as they are. haitatsukanryo_mail_kbn "0" disables the label and both
        ' radios and forces kbn0; any other value enables them and keeps the current choice.
        Dim dr As DataRow = T070UsrLinMst.FindByPrimaryKey
        If dr Is Nothing = False Then
            Dim ucl420107M30P01V01_Value_04_01 As ucl420107M30P01V01_Value_04_01 = m_form.Ucl420107M30P01V01_Value_041 '※変更
            Dim ucl420107M30P01V01_Value_05_03 As ucl420107M30P01V01_Value_05_03 = m_form.ucl420107M30P01V01_Value_05_031  '※変更
            With ucl420107M30P01V01_Value_05_03
                If Priralor.Connection.DBHelper.GetString(dr.Item("haitatsukanryo_mail_kbn")) = "0" Then

                    .lblGoirai_todokemail_kbn.Enabled = False
                    .rdoGoirai_todokemail_kbn0.Enabled = False
                    .rdoGoirai_todokemail_kbn1.Enabled = False
                    .rdoGoirai_todokemail_kbn0.Checked = True

                Else
                    .lblGoirai_todokemail_kbn.Enabled = True
                    .rdoGoirai_todokemail_kbn0.Enabled = True
                    .rdoGoirai_todokemail_kbn1.Enabled = True

                End If
            End With


        End If
    End Sub
    ''' <summary>
    ''' Applies a product master row: the size combo is set only while enabled, so a locked combo
    ''' keeps its value. kakitome_security_sbt "0" checks daibiki 0 and kakitome 0; "1" or "2"
    ''' checks that kakitome radio and daibiki 1; other codes such as "3" change neither.
    ''' </summary>
    Public Sub InitShohinNm(ByVal productRow As T070PdtMst.ProductRow)
        Dim ucl420107M30P01V01_Value_07_03 As ucl420107M30P01V01_Value_07_03 = m_form.Ucl420107M30P01V01_Value_07_031  '※変更
        With ucl420107M30P01V01_Value_07_03
            If .cmbAtsusa_kbn.Enabled = True Then
                .cmbAtsusa_kbn.SelectedValue = DBHelper.GetString(productRow.size_kbn)
            End If
        End With
        Dim ucl420107M30P01V01_Value_02_03 As ucl420107M30P01V01_Value_02_03 = m_form.Ucl420107M30P01V01_Value_02_031         '※変更
        With ucl420107M30P01V01_Value_02_03
            If Priralor.Connection.DBHelper.GetString(productRow.kakitome_security_sbt) = "0" Then
                .rdoDaibiki_sbt0.Checked = True
                .rdoKakitome_security_sbt0.Checked = True
            End If
            If Priralor.Connection.DBHelper.GetString(productRow.kakitome_security_sbt) = "1" Then
                .rdoKakitome_security_sbt1.Checked = True
                .rdoDaibiki_sbt1.Checked = True
            End If
            If Priralor.Connection.DBHelper.GetString(productRow.kakitome_security_sbt) = "2" Then
                .rdoKakitome_security_sbt2.Checked = True
                .rdoDaibiki_sbt1.Checked = True
            End If
        End With
    End Sub

    ''' <summary>機能: 届け先グループコードの数によって、届け先の情報を[使用不可]にするかどうかをチェックする</summary>
    ''' <remarks>届け先グループのコードが存在した場合は、届け先は入力できなくなる</remarks>
    Public Sub SetTodokeGroup()
        ' Any non-blank group code after trimming disables the destination group through
        ' SetControls(False); a blank code enables it again.
        Dim ucl420107M30P01V01_Value_14 As ucl420107M30P01V01_Value_14 = m_form.Ucl420107M30P01V01_Value_141  '※変更
        With ucl420107M30P01V01_Value_14
            If .txtTodoke_group_cd.Text.Trim = String.Empty Then
                m_form.Ucl420107M30P01V01_Value_041.SetControls(True) '※変更
                Return
            Else
                m_form.Ucl420107M30P01V01_Value_041.SetControls(False) '※変更
            End If
        End With
    End Sub

    ''' <summary>機能: テンプレート登録</summary>
    ''' <returns>True:正常終了 False:異常終了</returns>
    Public Overloads Function InsertData() As Boolean
        '画面データ設定(明細クラス作成)
        Dim objData As T070DTplpcPlnTrxHer.HeadRow = GetData() '※変更
        ' Both the header record and the setting record are read from the current form state
        ' before one call to the three-argument InsertData, whose Boolean result is returned
        ' unchanged.
        Dim objSetting As T070TplDpcPlnTrxCnf.SettingRow = GetFormSetting() '※変更

        '登録SQL実行
        Dim blnRet As Boolean = InsertData(objData, objSetting, YUBIAN_SYOSEI)
        Return blnRet
    End Function

    ''' <summary> 更新データ処理 </summary>
    ''' <returns> </returns>
    ''' <remarks> </remarks>
    Public Overloads Function UpdateData() As Boolean
        '画面データ設定(明細クラス作成)
        Dim objData As T070DTplpcPlnTrxHer.HeadRow = GetData() '※変更
        Dim objSetting As T070TplDpcPlnTrxCnf.SettingRow = GetFormSetting() '※変更

        ' The update key is the combo's SelectedValue passed through DBHelper.GetString, while the
        ' name saved in objData comes from the combo's Text.
        Dim strTemplate As String = DBHelper.GetString(m_form.cmbTemplate.SelectedValue)
        '登録SQL実行
        Dim blnRet As Boolean = UpdateData(objData, objSetting, strTemplate, YUBIAN_SYOSEI)
        Return blnRet
    End Function
    ''' <summary> 削除データ処理 </summary>
    ''' <returns> </returns>
    ''' <remarks> </remarks>
    Public Overloads Function DeleteData() As Boolean
        ' Deletion needs only the template key; no form fields are read.
        Dim strTemplate As String = DBHelper.GetString(m_form.cmbTemplate.SelectedValue)
        Dim blnRet As Boolean = DeleteData(strTemplate)
        Return blnRet
    End Function
    ''' <summary> 印字番号に応じた完了メール区分の使用可否設定 </summary>
    ''' <returns> </returns>
    ''' <remarks> </remarks>
    ''' <history> </history>
    Public Sub SetPrintNoCheck()
        ' flg starts True and ends False when the completion-mail radios must be locked. With a
        ' print number set: yobi5 kbn "2" locks them; otherwise, only when both daibiki 0 and
        ' kakitome 0 are checked, yubin 2, 3 or 6 lock them, and yubin 1, 5, 7 or 8 lock them
        ' unless NoWakuFlg finds tracking numbers for that type's product code. A blank print
        ' number, yubin 9, or any other daibiki and kakitome combination leaves flg True.
        Dim flg As Boolean = True
        Dim yobi5kbn As String
        Dim ucl420107M30P01V01_Value_02_03 As ucl420107M30P01V01_Value_02_03 = m_form.Ucl420107M30P01V01_Value_02_031  '※変更
        With ucl420107M30P01V01_Value_02_03
            If DBHelper.GetString(.cmbPrint_no.SelectedValue).Trim() <> "" Then
                ' Both the lookup argument and the result are trimmed before the result is
                ' compared with "2".
                yobi5kbn = T070PrtLblCnfMst.GetYobi5Kbn(DBHelper.GetString(.cmbPrint_no.SelectedValue).Trim()).Trim()

                If yobi5kbn = "2" Then
                    flg = False
                Else
                    If .rdoDaibiki_sbt0.Checked AndAlso .rdoKakitome_security_sbt0.Checked Then
                        If .rdoYubin_sbt2.Checked OrElse _
                           .rdoYubin_sbt3.Checked OrElse _
                           .rdoYubin_sbt6.Checked Then
                            flg = False
                        Else
                            If .rdoYubin_sbt1.Checked Then
                                ' Example: print number set, yobi5 kbn "1", daibiki 0, kakitome 0,
                                ' yubin 1, and no row or a zero tsuiseki_no_kosu for ("2", "207")
                                ' gives flg False, so both mail radios are disabled and kbn0 is
                                ' checked.
                                If NoWakuFlg("2", "207") = False Then
                                    flg = False
                                End If
                            ElseIf .rdoYubin_sbt5.Checked Then
                                If NoWakuFlg("2", "206") = False Then
                                    flg = False
                                End If
                            ElseIf .rdoYubin_sbt7.Checked OrElse _
                                   .rdoYubin_sbt8.Checked Then
                                If NoWakuFlg("2", "208") = False Then
                                    flg = False
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End With
        Dim ucl420107M30P01V01_Value_05_03 As ucl420107M30P01V01_Value_05_03 = m_form.ucl420107M30P01V01_Value_05_031  '※変更
        With ucl420107M30P01V01_Value_05_03
            'NoWakuFlg(ＩＤ区分、商品コード)
            'コード区分：「207」ゆうパック
            'コード区分：「206」郵便
            If flg Then
                ' When flg stays True the user-level rule in SetMailEnable decides, so the radios
                ' may still end up disabled.
                SetMailEnable()
            Else
                .lblGoirai_todokemail_kbn.Enabled = False
                .rdoGoirai_todokemail_kbn0.Enabled = False
                .rdoGoirai_todokemail_kbn1.Enabled = False

                If Not flg Then
                    ' kbn1 is cleared explicitly as well as kbn0 being checked.
                    .rdoGoirai_todokemail_kbn0.Checked = True
                    .rdoGoirai_todokemail_kbn1.Checked = False
                End If
            End If
        End With
    End Sub

    ''' <summary>機能:指定したID区分、商品コードのトレーサビリティ追跡番号が存在するかチェックする </summary>
    ''' <param name="ShikibetsuCD"></param>
    ''' <param name="ShohinCD"></param>
    ''' <returns>True：存在する False：存在しない</returns>
    ''' <remarks></remarks>
    Private Function NoWakuFlg(ByVal ShikibetsuCD As String, ByVal ShohinCD As String) As Boolean
        ' Returns True only when the query gives a table with at least one row and that first
        ' row's tsuiseki_no_kosu is above zero; a null count is treated as 0 and later rows are
        ' ignored.
        Dim dtWakuData As DataTable
        Dim flg As Boolean = False

        dtWakuData = T070MemberTuisekiNoWaku.SelectRecord(ShikibetsuCD, ShohinCD)

        If dtWakuData IsNot Nothing AndAlso dtWakuData.Rows.Count > 0 Then
            'トレーサビリティ番号が取得できた時
            If Core.ReplaceNullValueAsInteger(DBHelper.GetInt(dtWakuData.Rows(0).Item("tsuiseki_no_kosu")), 0) > 0 Then
                flg = True
            End If
        End If

        Return flg
    End Function
    ''' <summary>機能: 指定番号関連チェック</summary>
    Public Sub ShiteibasyoCheck()
        ' Works in two passes. The first keys on yubin type 9: with it, the designated-place box
        ' is enabled, kakitome is forced to 0 with radios 0, 2 and 3 disabled, and the three place
        ' combos follow the box; without it, the box is unchecked and everything is disabled. The
        ' second pass keys on the box, which the first pass leaves checked only with yubin 9, and
        ' also adjusts the zone combo, the kyokudome box and, through AtsusaCheck, the first place
        ' combo.
        Dim ucl420107M30P01V01_Value_08_02 As ucl420107M30P01V01_Value_08_02 = m_form.Ucl420107M30P01V01_Value_08_021 '※変更
        With ucl420107M30P01V01_Value_08_02
            If m_form.Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt9.Checked = True Then '郵便種別「ゆうパケット（e発送）」の場合

                .lblShiteibasyo_Flg.Enabled = True
                .chkShiteibasyo_Flg.Enabled = True

                ' Forcing kakitome 0 before disabling radios 0, 2 and 3 leaves a saved value of
                ' "0"; rdoKakitome_security_sbt1 is not disabled here.
                m_form.Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt0.Checked = True
                m_form.Ucl420107M30P01V01_Value_02_031.lblKakitome_security_sbt.Enabled = False
                m_form.Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt0.Enabled = False
                m_form.Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt2.Enabled = False
                m_form.Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt3.Enabled = False

                If .chkShiteibasyo_Flg.Checked = True Then
                    .cmbShiteibasyo_Kibou1.Enabled = True
                    .lblShiteibasyo_Kibou1.Enabled = True
                    .cmbShiteibasyo_Kibou2.Enabled = True
                    .lblShiteibasyo_Kibou2.Enabled = True
                    .cmbShiteibasyo_Chime.Enabled = True
                    .lblShiteibasyo_chime.Enabled = True

                    ' An empty chime selection is set to the first item, which needs the combo's
                    ' list to hold at least one item.
                    If .cmbShiteibasyo_Chime.SelectedIndex = -1 Then
                        .cmbShiteibasyo_Chime.SelectedIndex = 0
                    End If

                Else
                    .lblShiteibasyo_Kibou1.Enabled = False
                    .cmbShiteibasyo_Kibou1.SelectedIndex = -1
                    .cmbShiteibasyo_Kibou1.Enabled = False
                    .lblShiteibasyo_Kibou2.Enabled = False
                    .cmbShiteibasyo_Kibou2.Enabled = False
                    .cmbShiteibasyo_Kibou2.SelectedIndex = -1
                    .lblShiteibasyo_chime.Enabled = False
                    .cmbShiteibasyo_Chime.Enabled = False
                    .cmbShiteibasyo_Chime.SelectedIndex = -1

                End If
            Else
                .lblShiteibasyo_Flg.Enabled = False
                .chkShiteibasyo_Flg.Checked = False
                .chkShiteibasyo_Flg.Enabled = False
                .lblShiteibasyo_Kibou1.Enabled = False
                .cmbShiteibasyo_Kibou1.Enabled = False
                .cmbShiteibasyo_Kibou1.SelectedIndex = -1
                .lblShiteibasyo_Kibou2.Enabled = False
                .cmbShiteibasyo_Kibou2.Enabled = False
                .cmbShiteibasyo_Kibou2.SelectedIndex = -1
                .lblShiteibasyo_chime.Enabled = False
                .cmbShiteibasyo_Chime.Enabled = False
                .cmbShiteibasyo_Chime.SelectedIndex = -1
            End If

            If .chkShiteibasyo_Flg.Checked = True Then
                If m_form.Ucl420107M30P01V01_Value_02_031.rdoYubin_sbt9.Checked = True Then
                    .cmbShiteibasyo_Kibou1.Enabled = True
                    .lblShiteibasyo_Kibou1.Enabled = True
                    .cmbShiteibasyo_Kibou2.Enabled = True
                    .lblShiteibasyo_Kibou2.Enabled = True
                    .cmbShiteibasyo_Chime.Enabled = True
                    .lblShiteibasyo_chime.Enabled = True

                    If .cmbShiteibasyo_Chime.SelectedIndex = -1 Then
                        .cmbShiteibasyo_Chime.SelectedIndex = 0
                    End If

                    'Add Start 2013/03/01
                    .cmbHaitatsushitei_zon_kbn.SelectedIndex = -1
                    ' Disabling the zone combo also changes GetData: with the designation box
                    ' unchecked it can no longer save haitatsushitei_sbt "3".
                    .cmbHaitatsushitei_zon_kbn.Enabled = False
                    .lblHaitatsushitei_zon_kbn.Enabled = False
                    'Add End 2013/03/01

                    'Add Start 2013/5/9
                    m_form.Ucl420107M30P01V01_Value_041.chkTodoke_kyokudome_kbn.Checked = False
                    ' The kyokudome box is unchecked and locked while a designated place is used,
                    ' and is unlocked again in the final Else when the place box is unchecked.
                    m_form.Ucl420107M30P01V01_Value_041.lblTodoke_kyokudome_kbn.Enabled = False
                    m_form.Ucl420107M30P01V01_Value_041.chkTodoke_kyokudome_kbn.Enabled = False
                    'Add End 2013/5/9

                    AtsusaCheck()

                Else
                    .lblShiteibasyo_Flg.Enabled = False
                    .chkShiteibasyo_Flg.Checked = False
                    .chkShiteibasyo_Flg.Enabled = False
                    .lblShiteibasyo_Kibou1.Enabled = False
                    .cmbShiteibasyo_Kibou1.Enabled = False
                    .cmbShiteibasyo_Kibou1.SelectedIndex = -1
                    .lblShiteibasyo_Kibou2.Enabled = False
                    .cmbShiteibasyo_Kibou2.Enabled = False
                    .cmbShiteibasyo_Kibou2.SelectedIndex = -1
                    .lblShiteibasyo_chime.Enabled = False
                    .cmbShiteibasyo_Chime.Enabled = False
                    .cmbShiteibasyo_Chime.SelectedIndex = -1

                    m_form.Ucl420107M30P01V01_Value_02_031.lblKakitome_security_sbt.Enabled = True
                    m_form.Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt0.Enabled = True
                    m_form.Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt2.Enabled = True
                    m_form.Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt3.Enabled = True
                End If
            Else
                .lblShiteibasyo_Kibou1.Enabled = False
                .cmbShiteibasyo_Kibou1.Enabled = False
                .cmbShiteibasyo_Kibou1.SelectedIndex = -1
                .lblShiteibasyo_Kibou2.Enabled = False
                .cmbShiteibasyo_Kibou2.Enabled = False
                .cmbShiteibasyo_Kibou2.SelectedIndex = -1
                .lblShiteibasyo_chime.Enabled = False
                .cmbShiteibasyo_Chime.Enabled = False
                .cmbShiteibasyo_Chime.SelectedIndex = -1
                ' Only the kyokudome controls are re-enabled here; the zone combo and kakitome
                ' radios keep whatever state earlier code left.
                m_form.Ucl420107M30P01V01_Value_041.lblTodoke_kyokudome_kbn.Enabled = True 'Add 2013/5/9
                m_form.Ucl420107M30P01V01_Value_041.chkTodoke_kyokudome_kbn.Enabled = True 'Add 2013/5/9
            End If
        End With
    End Sub

    '厚さ区分に応じるタグのチェック
    Public Sub AtsusaCheck()
        ' Reads the size combo's selected value; Nothing becomes an empty string and other values
        ' become trimmed strings. It acts only while the designated-place box is checked: size
        ' "99" unlocks the first place combo, and any other size, empty included, sets that combo
        ' to YUBIAN_SYOSEI and locks it.
        Dim shohin_cd As Object
        Dim atsusa_kbn As String = ""
        shohin_cd = m_form.Ucl420107M30P01V01_Value_07_031.cmbAtsusa_kbn.SelectedValue
        If shohin_cd Is Nothing Then
            atsusa_kbn = ""
        Else
            atsusa_kbn = shohin_cd.ToString.Trim
        End If
        '指定箇所処理
        If m_form.Ucl420107M30P01V01_Value_08_021.chkShiteibasyo_Flg.Checked Then
            If atsusa_kbn = "99" Then
                'ProNo.105
                m_form.Ucl420107M30P01V01_Value_08_021.cmbShiteibasyo_Kibou1.Enabled = True
                ' SelectedValue is an Object compared with String.Empty, so with no selected value
                ' (Nothing) the test is also true and the selection index is reset to -1.
                If m_form.Ucl420107M30P01V01_Value_08_021.cmbShiteibasyo_Kibou1.SelectedValue = String.Empty Then
                    m_form.Ucl420107M30P01V01_Value_08_021.cmbShiteibasyo_Kibou1.SelectedIndex = -1
                End If
            Else
                ' For example, a size other than "99" with the box checked forces YUBIAN_SYOSEI
                ' into the combo and disables it; selecting "99" later re-enables it without
                ' restoring the earlier choice.
                m_form.Ucl420107M30P01V01_Value_08_021.cmbShiteibasyo_Kibou1.SelectedValue = YUBIAN_SYOSEI
                m_form.Ucl420107M30P01V01_Value_08_021.cmbShiteibasyo_Kibou1.Enabled = False
            End If
        End If
    End Sub

#End Region

End Class
