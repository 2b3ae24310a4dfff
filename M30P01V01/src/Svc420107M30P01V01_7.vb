Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.M08P01V01.ClsBizLogic
Imports jp.pelrora.LabelPrintClient.M11P01V01.ClsBizLogic
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

''' <summary>
''' Screen service for Frm420107M30P01V01_7. It fills the form from a template's head, detail
''' and setting rows, and reads the form back into a head row, a setting row and print data.
''' </summary>
Public Class Svc420107M30P01V01_7
    Inherits ServiceBase

    ''' <summary>
    ''' This is set once by the constructor, and every method works on this form.
    ''' </summary>
    Private m_form As Frm420107M30P01V01_7

#Region "Constructor"
    ''' <summary>
    ''' The form passed here is the only state this service holds. Every method reads or writes the
    ''' form's panels through m_form without checking for Nothing, so the constructor must receive a
    ''' live form before any other method is called.
    ''' </summary>
    Public Sub New(ByVal argForm As Frm420107M30P01V01_7)
        m_form = argForm
    End Sub
#End Region
    ''' <summary>
    ''' Copies one template head row and its detail table into the value panels. Radio and check
    ''' states follow the same codes that GetData writes back.
    ''' </summary>
    Private Sub SetFormData(ByVal dtHead As DataTable, ByVal dtDetail As DataTable)

        ' Only the first head row is read, so dtHead must have at least one row. SetPageData
        ' checks this before calling.
        Dim drHead As DataRow = dtHead.Rows(0)
        '出荷依頼主
        With m_form.Ucl420107M30P01V01_Value_121
            ' The shop company code goes into a panel property, not a visible control. GetData
            ' copies the same property back into lin_shop_cop_cd, so a loaded value is saved again
            ' even when the user never touches it.
            .lin_shop_cop_cd = DBHelper.GetString(drHead("lin_shop_cop_cd"))

            ' syuka_iraisaki_tensho_cd is held in the panel's lin_shop_cd property, and GetData
            ' writes lin_shop_cd back into syuka_iraisaki_tensho_cd. The two names therefore form
            ' one pair in both directions.
            .lin_shop_cd = DBHelper.GetString(drHead("syuka_iraisaki_tensho_cd"))

            ' The shop entry is matched by display name (lin_shop_nm), not by code. The first
            ' item with an equal name is taken, so when names repeat, the earlier item wins.
            For Each row As DataRowView In .cmbLin_shop_cop_cd.Items
                ' The For Each casts every combo item to DataRowView, so the combo must be bound
                ' to rows that have a lin_shop_nm column. String.Equals compares ordinally and is
                ' case-sensitive, so "Shop A" and "shop a" do not match, and the fallback below is
                ' then used.
                If DBHelper.GetString(row("lin_shop_nm")).Equals(DBHelper.GetString(drHead("lin_shop_nm"))) Then
                    .cmbLin_shop_cop_cd.SelectedItem = row
                    Exit For 'ループ終了
                End If
            Next
            ' When no item matched by name, the shop is selected by syuka_iraisaki_tensho_cd
            ' instead. Setting SelectedValue selects only an item whose value equals that code
            ' exactly.
            If .cmbLin_shop_cop_cd.SelectedValue = String.Empty Then
                .cmbLin_shop_cop_cd.SelectedValue = DBHelper.GetString(drHead("syuka_iraisaki_tensho_cd"))
            End If

            ' The shipper zip is shown exactly as stored. GetData saves it back as typed. It
            ' strips "_" and "-" only from the recipient and requester zips, while
            ' GetDataForPrintNo strips them from this zip for the print data.
            .txtSyuka_kokyaku_zip.Text = DBHelper.GetString(drHead("syuka_kokyaku_zip"))

            .txtSyuka_ymd.Text = DBHelper.GetString(drHead("syuka_ymd"))
            ' Code columns such as syuka_zon_kbn are applied through SelectedValue, so the stored
            ' code must equal a combo value, not its display text. GetData reads SelectedValue
            ' back, which keeps loading and saving symmetric for these combos.
            .cmbSyuka_zon_kbn.SelectedValue = DBHelper.GetString(drHead("syuka_zon_kbn"))

            .txtSyuka_kokyaku_adr1.Text = DBHelper.GetString(drHead("syuka_kokyaku_adr1"))
            .txtSyuka_kokyaku_adr2.Text = DBHelper.GetString(drHead("syuka_kokyaku_adr2"))
            .txtSyuka_kokyaku_adr3.Text = DBHelper.GetString(drHead("syuka_kokyaku_adr3"))

            .txtSyuka_kokyaku1_nm.Text = DBHelper.GetString(drHead("syuka_kokyaku1_nm"))
            .txtSyuka_kokyaku2_nm.Text = DBHelper.GetString(drHead("syuka_kokyaku2_nm"))

            .cmbSyuka_keisho_kbn.SelectedValue = DBHelper.GetString(drHead("syuka_keisho_kbn"))

            .txtSyuka_kokyaku_key_cd.Text = DBHelper.GetString(drHead("syuka_kokyaku_key_cd"))

            .txtSyuka_kokyaku_tel.Text = DBHelper.GetString(drHead("syuka_kokyaku_tel"))
        End With

        '予定日数
        With m_form.Ucl420107M30P01V01_Value_01_011

            ' Date text boxes receive the stored characters unchanged. GetData removes every "/"
            ' before saving, so a date typed with slashes and the same date loaded without them
            ' end up stored identically.
            .txtHaisoyoteidd_ymd.Text = DBHelper.GetString(drHead("haisoyoteidd_ymd"))

            '予定時刻区分
            If DBHelper.GetString(drHead("haisoyoteitime_kbn")) = YUPACK_KANYI Then
                ' Only a value equal to YUPACK_KANYI selects the first radio. Any other value,
                ' including a blank, selects the second. GetData writes YUBIAN_KANYI whenever the
                ' first radio is unchecked, so a stored value that is neither constant comes back
                ' as YUBIAN_KANYI on the next save.
                .rdoHaisoyoteitime_kbn1.Checked = True
            Else
                .rdoHaisoyoteitime_kbn2.Checked = True
            End If

            .txtSyukka_kigen_ymd.Text = DBHelper.GetString(drHead("syukka_kigen_ymd"))
            .txtTochaku_kigen_ymd.Text = DBHelper.GetString(drHead("tochaku_kigen_ymd"))

            .txtOkyakusama_kanri_no.Text = DBHelper.GetString(drHead("okyakusama_kanri_no"))
            .txtJyuchu_no.Text = DBHelper.GetString(drHead("jyuchu_no"))
            .txtTsuiseki_no.Text = DBHelper.GetString(drHead("tsuiseki_no"))
            .txtDaihyo_tsuiseki_no.Text = DBHelper.GetString(drHead("daihyo_tsuiseki_no"))
        End With

        '郵便種類選択
        With m_form.Ucl420107M30P01V01_Value_02_021

            ' Only three motochaku_sbt/daibiki_sbt pairs select a radio: 0/0, 1/0 and 0/1. Any
            ' other pair, such as 1/1 or a blank, leaves the current selection untouched.
            ' SetDefaultSetting() then falls back to rdoMoto_sbt.
            If DBHelper.GetString(drHead("motochaku_sbt")) = "0" And DBHelper.GetString(drHead("daibiki_sbt")) = "0" Then
                .rdoMoto_sbt.Checked = True
            End If

            ' The three pair tests are separate Ifs using VB's And, which always evaluates both
            ' operands. A given motochaku/daibiki pair can satisfy at most one test, so at most
            ' one radio is checked by this block.
            If DBHelper.GetString(drHead("motochaku_sbt")) = "1" And DBHelper.GetString(drHead("daibiki_sbt")) = "0" Then
                .rdoChaku_sbt.Checked = True
            End If

            If DBHelper.GetString(drHead("motochaku_sbt")) = "0" And DBHelper.GetString(drHead("daibiki_sbt")) = "1" Then
                .rdoDaibiki_sbt.Checked = True
            End If

            '書留・セキュリティサービス種別
            If DBHelper.GetString(drHead("kakitome_security_sbt")) = "0" Then
                ' Only "0" selects the first radio. "1", "2", a blank or any other value selects
                ' rdoKakitome_security_sbt2. GetData saves "2" for every state except the first
                ' radio checked, so a stored "1" is saved back as "2".
                .rdoKakitome_security_sbt0.Checked = True
            Else
                .rdoKakitome_security_sbt2.Checked = True
            End If

            ' The insured amount is loaded without formatting. Because GetData strips commas, a
            ' value typed with thousands separators reappears without them after a save and
            ' reload.
            .txtSongaiyosyo_amn.Text = DBHelper.GetString(drHead("songaiyosyo_amn"))

        End With

        '代引合計金額
        With m_form.Ucl420107M30P01V01_Value_031

            ' Both cash-on-delivery amounts are shown as stored, and GetData strips commas from
            ' each. ClearView resets the panel's separate deDaibiki_shinadai_kingaku property to
            ' 0, and this method never sets that property.
            .txtDaibiki_shinadai_kingaku.Text = DBHelper.GetString(drHead("daibiki_shinadai_kingaku"))
            .txtDaibiki_shinashohizei_kingaku.Text = DBHelper.GetString(drHead("daibiki_shinashohizei_kingaku"))
        End With

        'レジャー
        With m_form.Ucl420107M30P01V01_Value_131

            ' "0" checks rdoKukoriyo_kbn0, and every other value checks rdoKukoriyo_kbn1. GetData
            ' and GetDataForPrintNo both write "0" only for the first radio and "1" otherwise, so
            ' a blank column is saved back as "1".
            If DBHelper.GetString(drHead("kukoriyo_kbn")) = "0" Then
                .rdoKukoriyo_kbn0.Checked = True
            Else
                .rdoKukoriyo_kbn1.Checked = True
            End If
            ' The airport combo's value is one string made from three columns joined by
            ' commas, for example "A,B,C". A null column becomes an empty part, so all three
            ' nulls give ",,". GetData splits this string back into the same three columns, so
            ' none of the three parts may contain a comma.
            .cmbKuko_delvrydaynumutlmapIds.SelectedValue = ReplaceNullValueAsString(drHead("kuko_delvrydaynumutlmapIds"), "") & "," & ReplaceNullValueAsString(drHead("kuko_delvrydaynumpslnum"), "") & "," & ReplaceNullValueAsString(drHead("kuko_delvrydaynumobscod"), "")
            .txtRiyobin_nm.Text = DBHelper.GetString(drHead("riyobin_nm"))
            ' The leisure type, like the play hour below, is matched by combo value. GetData reads
            ' both back through SelectedValue, and GetDataForPrintNo also reads leisure_kbn from
            ' the same combo.
            .cmbLeisure_kbn.SelectedValue = DBHelper.GetString(drHead("leisure_kbn"))
            .txtPlay_ymd.Text = DBHelper.GetString(drHead("play_ymd"))
            .cmbPlay_hh.SelectedValue = DBHelper.GetString(drHead("play_hh"))
            ' The club count is saved back exactly as typed. Unlike yuso_kosu and the amount
            ' fields, GetData removes no commas from it.
            .txtClub_honsu.Text = DBHelper.GetString(drHead("club_honsu"))
            .txtFukurosyuka_ymd.Text = DBHelper.GetString(drHead("fukurosyuka_ymd"))
        End With

        '届け先グループコード
        With m_form.Ucl420107M30P01V01_Value_141
            .txtTodoke_group_cd.Text = DBHelper.GetString(drHead("todoke_group_cd"))
            ' The group name is looked up from the master using the code text just written, not
            ' read from the head row. Loading a group code here does not call SetTodokeGroup, so
            ' the recipient panel keeps its current SetControls state until the caller runs that
            ' method.
            .lblTodoke_group_nm.Text = Entity.T070GrpDlivryPlcMst.GetTodokeGroupNm(.txtTodoke_group_cd.Text)
        End With

        '届け先
        With m_form.Ucl420107M30P01V01_Value_041
            .txtTodoke_kokyaku_zip.Text = DBHelper.GetString(drHead("todoke_kokyaku_zip"))

            .txtTodoke_kokyaku_adr1.Text = DBHelper.GetString(drHead("todoke_kokyaku_adr1"))
            .txtTodoke_kokyaku_adr2.Text = DBHelper.GetString(drHead("todoke_kokyaku_adr2"))
            .txtTodoke_kokyaku_adr3.Text = DBHelper.GetString(drHead("todoke_kokyaku_adr3"))

            .txtTodoke_kokyaku1_nm.Text = DBHelper.GetString(drHead("todoke_kokyaku1_nm"))
            .txtTodoke_kokyaku2_nm.Text = DBHelper.GetString(drHead("todoke_kokyaku2_nm"))

            ' The recipient honorific, like the shipper and requester ones, uses SelectedValue in
            ' both directions. GetFormSetting gives it the recipient name label's enable state but
            ' its own keep button.
            .cmbTodoke_keisho_kbn.SelectedValue = DBHelper.GetString(drHead("todoke_keisho_kbn"))

            .txtTodoke_kokyaku_key_cd.Text = DBHelper.GetString(drHead("todoke_kokyaku_key_cd"))

            .txtTodoke_kokyaku_tel.Text = DBHelper.GetString(drHead("todoke_kokyaku_tel"))

            .txtTodoke_mail1_adr.Text = DBHelper.GetString(drHead("todoke_mail1_adr"))
            'GetDataメソッドとロジックは合わせる
            If DBHelper.GetString(drHead("todoke_kyokudome_kbn")) = "1" Then
                ' Only exactly "1" checks the box. GetData writes "1" or "0" from Checked, so any
                ' other stored value, such as a blank, is saved back as "0".
                .chkTodoke_kyokudome_kbn.Checked = True
            Else
                .chkTodoke_kyokudome_kbn.Checked = False
            End If
            .txtTodoke_kyokudome_zip.Text = DBHelper.GetString(drHead("todoke_kyokudome_shiten_nm"))
            ' The post-office hold address and zip are kept in panel properties, not in text
            ' boxes. GetData copies both properties back unchanged, so values loaded here are
            ' saved again as long as nothing else assigns those properties.
            .todoke_kyokudome_adr = DBHelper.GetString(drHead("todoke_kyokudome_adr"))
            .todoke_kyokudome_zip = DBHelper.GetString(drHead("todoke_kyokudome_zip"))

            ' For the three recipient mail flags, only "1" selects the kbn1 radio, and anything
            ' else selects kbn0. GetData saves "0" only when kbn0 is checked. SetMailEnable may
            ' later force kbn0 and disable the pair when the user master does not allow that mail.
            If DBHelper.GetString(drHead("todoke_kyokudomemail_kbn")) = "1" Then
                .rdoTodoke_kyokudomemail_kbn1.Checked = True
            Else
                .rdoTodoke_kyokudomemail_kbn0.Checked = True
            End If

            If DBHelper.GetString(drHead("todoke_haitatsumail_kbn")) = "1" Then
                .rdoTodoke_haitatsumail_kbn1.Checked = True
            Else
                .rdoTodoke_haitatsumail_kbn0.Checked = True
            End If

            If DBHelper.GetString(drHead("todoke_saihaitatsumail_kbn")) = "1" Then
                .rdoTodoke_saihaitatsumail_kbn1.Checked = True
            Else
                .rdoTodoke_saihaitatsumail_kbn0.Checked = True
            End If

        End With

        '御依頼主
        With m_form.Ucl420107M30P01V01_Value_05_021
            ' Both same-as check boxes are checked only for "1". GetData writes "1" or "0" from
            ' Checked, so a blank column is saved back as "0".
            If DBHelper.GetString(drHead("goirai_riyo_doitsu_kbn")) = "1" Then
                .chkGoirai_riyo_doitsu_kbn.Checked = True
            Else
                .chkGoirai_riyo_doitsu_kbn.Checked = False
            End If

            If DBHelper.GetString(drHead("goirai_syuka_doitsu_kbn")) = "1" Then
                .chkGoirai_syuka_doitsu_kbn1.Checked = True
            Else
                .chkGoirai_syuka_doitsu_kbn1.Checked = False
            End If

            .txtGoirai_kokyaku_zip.Text = DBHelper.GetString(drHead("goirai_kokyaku_zip"))

            .txtGoirai_kokyaku_adr1.Text = DBHelper.GetString(drHead("goirai_kokyaku_adr1"))
            .txtGoirai_kokyaku_adr2.Text = DBHelper.GetString(drHead("goirai_kokyaku_adr2"))
            .txtGoirai_kokyaku_adr3.Text = DBHelper.GetString(drHead("goirai_kokyaku_adr3"))

            .txtGoirai_kokyaku1_nm.Text = DBHelper.GetString(drHead("goirai_kokyaku1_nm"))
            .txtGoirai_kokyaku2_nm.Text = DBHelper.GetString(drHead("goirai_kokyaku2_nm"))

            .cmbGoirai_keisho_kbn.SelectedValue = DBHelper.GetString(drHead("goirai_keisho_kbn"))

            .txtGoirai_kokyaku_key_cd.Text = DBHelper.GetString(drHead("goirai_kokyaku_key_cd"))

            .txtGoirai_kokyaku_tel.Text = DBHelper.GetString(drHead("goirai_kokyaku_tel"))

            ' Only the first mail address is trimmed on load. GetData stores both addresses as
            ' typed.
            .txtGoirai_mail1_adr.Text = DBHelper.GetString(drHead("goirai_mail1_adr")).Trim
            .txtGoirai_mail2_adr.Text = DBHelper.GetString(drHead("goirai_mail2_adr"))

            ' The default runs the other way from the recipient mail flags: only "0" selects kbn0.
            ' A blank or unknown value therefore selects kbn1 and is saved back as "1" by GetData,
            ' unless SetMailEnable later forces kbn0.
            If DBHelper.GetString(drHead("goirai_todokemail_kbn")) = "0" Then
                .rdoGoirai_todokemail_kbn0.Checked = True
            Else
                .rdoGoirai_todokemail_kbn1.Checked = True
            End If

            ' The postcard flag follows the same rule: "0" selects kbn0, and anything else selects
            ' kbn1. GetDataForPrintNo also reads this radio pair, so the loaded state affects both
            ' the template save and the print data.
            If DBHelper.GetString(drHead("goirai_todokehagaki_kbn")) = "0" Then
                .rdoGoirai_todokehagaki_kbn0.Checked = True
            Else
                .rdoGoirai_todokehagaki_kbn1.Checked = True
            End If

        End With

        '記事
        With m_form.Ucl420107M30P01V01_Value_061
            ' Article texts are loaded as stored. SetKiji later overwrites them without asking
            ' only when both are exactly empty, so any text loaded here makes that method ask
            ' first.
            .txtKiji1_nm.Text = DBHelper.GetString(drHead("kiji1_nm"))
            .txtKiji2_nm.Text = DBHelper.GetString(drHead("kiji2_nm"))
        End With

        'セット商品　画面移動
        With m_form.Ucl420107M30P01V01_Value_151
            ' The code is written before the name lookup that follows, because the lookup reads
            ' the text box rather than the row. SetSetShohin, which calls the panel's SetView, is
            ' not run during a load.
            .txtSetshohin_cd.Text = DBHelper.GetString(drHead("setshohin_cd"))
            'セットコード名称処理
            .lblSetshohin_nm.Text = Entity.T070GrpPdtMst.GetSetShohinNm(.txtSetshohin_cd.Text)

            .cmbSetshohin_kbn.SelectedValue = DBHelper.GetString(drHead("setshohin_kbn"))
        End With

        '基本項目テーブル2
        With m_form.Ucl420107M30P01V01_Value_07_021
            ' IIf yields an Object Boolean that is assigned to Checked, and only the exact string
            ' "1" checks a box. GetData writes "1" for checked and "0" for unchecked, so each flag
            ' round-trips as "0" or "1", and any other stored value becomes "0".
            .chkWaremono_kbn.Checked = IIf(DBHelper.GetString(drHead("waremono_kbn")) = "1", True, False)
            .chkBinrui_kbn.Checked = IIf(DBHelper.GetString(drHead("binrui_kbn")) = "1", True, False)
            .chkShitadumi_ng_kbn.Checked = IIf(DBHelper.GetString(drHead("shitadumi_ng_kbn")) = "1", True, False)
            .chkNamamono_kbn.Checked = IIf(DBHelper.GetString(drHead("namamono_kbn")) = "1", True, False)
            .chkSakasama_ng_kbn.Checked = IIf(DBHelper.GetString(drHead("sakasama_ng_kbn")) = "1", True, False)
            ' size_kbn is matched by combo value and read back by SelectedValue in GetData. Its
            ' enable and keep states come from its own label and button.
            .cmbSize_kbn.SelectedValue = DBHelper.GetString(drHead("size_kbn"))
            .chkOver_25kg_kbn.Checked = IIf(DBHelper.GetString(drHead("over_25kg_kbn")) = "1", True, False)
            ' A horei_sbt outside "0", "1" and "2" checks no radio and leaves the previous one
            ' checked.
            If DBHelper.GetString(drHead("horei_sbt")) = "0" Then
                .rdoHorei_sbt0.Checked = True
            End If
            If DBHelper.GetString(drHead("horei_sbt")) = "1" Then
                .rdoHorei_sbt1.Checked = True
            End If
            If DBHelper.GetString(drHead("horei_sbt")) = "2" Then
                .rdoHorei_sbt2.Checked = True
            End If
            ' The piece count is shown as stored, and GetData removes commas before saving it, as
            ' it does for the amounts.
            .txtYuso_kosu.Text = DBHelper.GetString(drHead("yuso_kosu"))
            .chkHikikaekin_syuyaku_kbn.Checked = IIf(DBHelper.GetString(drHead("hikikaekin_syuyaku_kbn")) = "1", True, False)
            'order_ymdを余白に表示
            .txtOrderYmd.Text = DBHelper.GetString(drHead("field_yobi07"))
        End With

        '商品明細　個数、重量、商品価格
        With m_form.Ucl420107M30P01V01_Value_171
            ' The detail table is bound as it is, so the grid edits this same DataTable.
            ' GetData reads the rows back from it.
            .frgGrid.DataSource = dtDetail
        End With

        '配達指定
        With m_form.Ucl420107M30P01V01_Value_081
            .txtHaitatsushitei_ymd.Text = DBHelper.GetString(drHead("haitatsushitei_ymd"))
            .cmbHaitatsushitei_zon_kbn.SelectedValue = DBHelper.GetString(drHead("haitatsushitei_zon_kbn"))
            ' This combo is set through SelectedValue, while GetData reads the hold period back
            ' from the combo's Text.
            .cmbTomeoki_kikan.SelectedValue = DBHelper.GetString(drHead("tomeoki_kikan"))
        End With


        '運賃計算
        With m_form.Ucl420107M30P01V01_Value_091
            ' Only the pairs 1/0, 0/1 and 0/0 select a discount radio. A stored 1/1 leaves the
            ' current selection as it is.
            If DBHelper.GetString(drHead("yupack_doitsuwari_kbn")) = "1" And DBHelper.GetString(drHead("yupack_fukusuwari_kbn")) = "0" Then
                .rdoYupack_doitsuwari_kbn.Checked = True
            End If

            If DBHelper.GetString(drHead("yupack_doitsuwari_kbn")) = "0" And DBHelper.GetString(drHead("yupack_fukusuwari_kbn")) = "1" Then
                .rdoYupack_fukusuwari_kbn.Checked = True
            End If

            ' The three tests are independent Ifs using And, so each one re-reads both columns.
            ' Because the pairs differ, at most one discount radio is checked per load.
            If DBHelper.GetString(drHead("yupack_doitsuwari_kbn")) = "0" And DBHelper.GetString(drHead("yupack_fukusuwari_kbn")) = "0" Then
                .rdoWari_kbn0.Checked = True
            End If
        End With

        '備考
        With m_form.Ucl420107M30P01V01_Value_161
            ' The ten free remarks are copied as stored. GetData writes each one back as typed,
            ' and each has its own label and keep button in GetFormSetting.
            .txtFree_biko01.Text = DBHelper.GetString(drHead("free_biko01"))
            .txtFree_biko02.Text = DBHelper.GetString(drHead("free_biko02"))
            .txtFree_biko03.Text = DBHelper.GetString(drHead("free_biko03"))
            .txtFree_biko04.Text = DBHelper.GetString(drHead("free_biko04"))
            .txtFree_biko05.Text = DBHelper.GetString(drHead("free_biko05"))
            .txtFree_biko06.Text = DBHelper.GetString(drHead("free_biko06"))
            .txtFree_biko07.Text = DBHelper.GetString(drHead("free_biko07"))
            .txtFree_biko08.Text = DBHelper.GetString(drHead("free_biko08"))
            .txtFree_biko09.Text = DBHelper.GetString(drHead("free_biko09"))
            .txtFree_biko10.Text = DBHelper.GetString(drHead("free_biko10"))
        End With

        '郵便番号４ケタ表示対応
        m_form.Ucl420107M30P01V01_Value_02_021.cmbPrint_no.SelectedValue = DBHelper.GetString(drHead("print_no")).Trim

    End Sub
    ''' <summary>
    ''' フォームの項目をクリアし元データをセット
    ''' </summary>
    Public Sub SetHeadData() 'add 5/11
        ' Only the login user label is set here, from Heads.login_user_id. No other control on the
        ' form is cleared or reset by this method.
        Dim args As Frm420107M30P01V01_7 = m_form
        args.lblLogin_user_id.Text = Heads.login_user_id
    End Sub
    ''' <summary>
    ''' 初期表示処理
    ''' </summary>
    Public Sub SetDefaultData() 'add 4/22
        ' The second time radio is the starting choice, and GetData saves it as YUBIAN_KANYI.
        m_form.Ucl420107M30P01V01_Value_01_011.rdoHaisoyoteitime_kbn2.Checked = True

        ' 初期表示に伴う明細行の作成

        Dim dtDetail As DataTable = Ent.SelectDetailData("-1")
        '商品明細
        With m_form.Ucl420107M30P01V01_Value_171
            ' Binding a detail table at start gives the grid a DataTable source before any
            ' template is chosen. GetData relies on this when it casts DataSource.
            .frgGrid.DataSource = dtDetail
        End With

    End Sub
    ''' <summary>
    ''' テンプレートのない項目を閉じた状態で初期化処理を行います。
    ''' </summary>
    Public Sub SetDefaultSetting(ByVal argEnabled As Boolean)
        'value
        SetUclValueControlEnable(m_form.TabPage1.Controls, argEnabled)
        'keep
        SetUclKeepControlEnable(m_form.TabPage2.Controls, argEnabled)

    End Sub


    ''' <summary>
    ''' radioボタンの初期化処理を行います。
    ''' </summary>
    Public Sub SetDefaultSetting()           'add 5/12
        ' The nested Ifs reach the assignment only when all three payment radios are unchecked. A
        ' radio already checked, whether by SetFormData or by the user, is never changed. This
        ' prevents GetData from leaving motochaku_sbt and daibiki_sbt at their HeadRow defaults.
        With m_form.Ucl420107M30P01V01_Value_02_021
            If .rdoChaku_sbt.Checked = False Then
                If .rdoMoto_sbt.Checked = False Then
                    If .rdoDaibiki_sbt.Checked = False Then
                        .rdoMoto_sbt.Checked = True
                    End If
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' 画面上の入力項目をクリアする
    ''' </summary>
    Public Overloads Sub ClearView()
        ' The generic clears on both tabs run first, then the panel-specific clears, then the
        ' amount reset. The final SetDefaultSetting(False) passes False to the same enable helpers
        ' that SetPageData calls with the template's own state.
        ClearView(m_form.TabPage1.Controls)
        ClearTemplateView(m_form.TabPage2.Controls)
        m_form.Ucl420107M30P01V01_Value_121.ClearView()
        m_form.Ucl420107M30P01V01_Value_141.ClearView()
        m_form.Ucl420107M30P01V01_Value_151.ClearView()
        m_form.Ucl420107M30P01V01_Value_031.deDaibiki_shinadai_kingaku = 0
        ' Both Parameters are emptied so that delete and submit do not carry the input_kbn of a
        ' previously loaded template. SetPageData sets them again only when the new template has a
        ' head row.
        m_form.btnDelete.Parameter = String.Empty
        m_form.btnSubmit.Parameter = String.Empty
        SetDefaultSetting(False)
    End Sub
    ''' <summary>
    ''' Loads the template chosen in cmbTemplate. The setting rows drive the labels, keep buttons
    ''' and group collapse states, and the head and detail rows fill the values and the enable
    ''' state. SelectedValue must not be Nothing, because ToString is called on it for each query.
    ''' </summary>
    Public Sub SetPageData()  'add 4/22
        Dim dtHead As DataTable
        Dim dtDetail As DataTable
        Dim dtSetting As DataTable
        Ent.SelectHeadData(m_form.cmbTemplate.SelectedValue.ToString)   '委託人基本情報は使わずテンプレートを適用する
        ' The same SelectedValue key is used for the head, detail and setting queries, so all
        ' three tables describe one template.
        dtHead = Ent.SelectHeadData(m_form.cmbTemplate.SelectedValue.ToString)
        dtDetail = Ent.SelectDetailData(m_form.cmbTemplate.SelectedValue.ToString)
        dtSetting = Ent.SelectSettingData(m_form.cmbTemplate.SelectedValue.ToString)

        ' Labels, keep buttons and group states are applied only when setting rows exist.
        ' Otherwise they keep their current state.
        If dtSetting.Rows.Count > 0 Then
            ' Labels on TabPage1 and keep buttons on TabPage2 are set from the same setting rows.
            ' GetFormSetting reads them back the same way, taking the enable part from labels and
            ' the keep part from buttons.
            SetLabels(m_form.TabPage1.Controls, dtSetting)

            SetButtons(m_form.TabPage2.Controls, dtSetting)

            ' Group collapse states are applied to TabPage1 only, because the collapse boxes
            ' belong to the value panels that GetFormSetting reads when it writes the grp_
            ' columns.
            SetGroupPlus(m_form.TabPage1.Controls, InitGroupPlusTable(dtSetting))

        End If

        ' The form is filled and the controls are enabled only when a head row exists. With no
        ' head row, the button Parameters keep whatever value they already had.
        If dtHead.Rows.Count > 0 Then
            ' Values are written before the enable helpers run, so they land while controls may
            ' still be disabled from ClearView. Setting Text or Checked on a disabled WinForms
            ' control still takes effect.
            SetFormData(dtHead, dtDetail)

            ' A template whose input_kbn is "B" is loaded with the value and keep controls
            ' disabled. Any other value, including an empty one, enables them. The same
            ' input_kbn is handed to the delete and submit buttons as their Parameter.
            Dim Enable As Boolean = IIf(DBHelper.GetString(dtHead.Rows(0)("input_kbn")) = "B", False, True)

            '画面
            SetUclValueControlEnable(m_form.TabPage1.Controls, Enable)

            'ボタン
            SetUclKeepControlEnable(m_form.TabPage2.Controls, Enable)

            ' The Parameter comes from the same first head row as the enable decision. A template
            ' with input_kbn "B" both loads with disabled controls and hands "B" to delete and
            ' submit.
            m_form.btnDelete.Parameter = DBHelper.GetString(dtHead.Rows(0)("input_kbn"))
            m_form.btnSubmit.Parameter = DBHelper.GetString(dtHead.Rows(0)("input_kbn"))

        End If
    End Sub

    ''' <summary>
    ''' Reads every value panel into a new head row. Any field whose control state matches no
    ''' branch keeps the HeadRow default.
    ''' </summary>
    Public Function GetData() As Entity.T070DTplpcPlnTrxHer.HeadRow

        ' A fresh HeadRow is built on each call, and Detail is replaced with a new ArrayList.
        ' Repeated calls therefore never share detail lists, and any column not assigned below
        ' keeps what the HeadRow constructor gives it.
        Dim ObjReturn As New Entity.T070DTplpcPlnTrxHer.HeadRow
        ObjReturn.Detail = New ArrayList
        ' The template name is taken from the combo's display text. UpdateData and DeleteData
        ' identify the template by SelectedValue instead.
        ObjReturn.tpl_nm = m_form.cmbTemplate.Text
        ' yubin_sbt is always written as "0" for this screen. GetDataForPrintNo does the same.
        ObjReturn.yubin_sbt = "0"

        ' mstr and mstrs serve only as scratch space for splitting the airport combo's
        ' comma-joined value.
        Dim mstr As String
        Dim mstrs() As String

        '出荷依頼主
        With m_form.Ucl420107M30P01V01_Value_121
            ' Both codes come from panel properties rather than from the combo, so they hold
            ' whatever those properties contain at call time, including values copied there by
            ' SetFormData.
            ObjReturn.lin_shop_cop_cd = .lin_shop_cop_cd
            ObjReturn.syuka_iraisaki_tensho_cd = .lin_shop_cd
            ' When both the combo and the text box are visible, the text box wins because it
            ' is assigned last. When neither is visible, lin_shop_nm stays unset.
            If .cmbLin_shop_cop_cd.Visible = True Then
                ObjReturn.lin_shop_nm = .cmbLin_shop_cop_cd.Text
            End If
            If .txtSyuka_iraisaki_tensho_cd.Visible = True Then
                ObjReturn.lin_shop_nm = .txtSyuka_iraisaki_tensho_cd.Text
            End If

            ' The shipper zip is saved exactly as typed, including any "-" or "_". Only the
            ' recipient and requester zips are stripped in this method.
            ObjReturn.syuka_kokyaku_zip = .txtSyuka_kokyaku_zip.Text

            ' Slashes are removed before storing, so the date is saved as digits only.
            ' SetFormData puts the stored text back without adding slashes.
            ObjReturn.syuka_ymd = .txtSyuka_ymd.Text.Replace("/", "")
            '凍結常温区分
            ObjReturn.syuka_zon_kbn = DBHelper.GetString(.cmbSyuka_zon_kbn.SelectedValue)

            ObjReturn.syuka_kokyaku_adr1 = .txtSyuka_kokyaku_adr1.Text
            ObjReturn.syuka_kokyaku_adr2 = .txtSyuka_kokyaku_adr2.Text
            ObjReturn.syuka_kokyaku_adr3 = .txtSyuka_kokyaku_adr3.Text

            ObjReturn.syuka_kokyaku1_nm = .txtSyuka_kokyaku1_nm.Text
            ObjReturn.syuka_kokyaku2_nm = .txtSyuka_kokyaku2_nm.Text

            ObjReturn.syuka_keisho_kbn = DBHelper.GetString(.cmbSyuka_keisho_kbn.SelectedValue)

            ObjReturn.syuka_kokyaku_key_cd = .txtSyuka_kokyaku_key_cd.Text

            ObjReturn.syuka_kokyaku_tel = .txtSyuka_kokyaku_tel.Text
        End With

        '予定日数
        With m_form.Ucl420107M30P01V01_Value_01_011

            '配送予定日　　(DD)
            ObjReturn.haisoyoteidd_ymd = .txtHaisoyoteidd_ymd.Text.Replace("/", "")

            '時刻区分　　　(チェックボタン)
            If .rdoHaisoyoteitime_kbn1.Checked = True Then
                ' The If/Else writes exactly one of the two constants, YUPACK_KANYI or
                ' YUBIAN_KANYI, even when neither radio is checked.
                ObjReturn.haisoyoteitime_kbn = YUPACK_KANYI
            Else
                ObjReturn.haisoyoteitime_kbn = YUBIAN_KANYI
            End If

            '期限情報発行日　(mm/dd)
            ObjReturn.syukka_kigen_ymd = .txtSyukka_kigen_ymd.Text.Replace("/", "")

            '到着期限日　　　(mm/dd)
            ObjReturn.tochaku_kigen_ymd = .txtTochaku_kigen_ymd.Text.Replace("/", "")

            'お客さま管理No　　例）PO注文番号
            ObjReturn.okyakusama_kanri_no = .txtOkyakusama_kanri_no.Text

            '注文伝票番号
            ObjReturn.jyuchu_no = .txtJyuchu_no.Text

            '追跡番号
            ObjReturn.tsuiseki_no = .txtTsuiseki_no.Text
            ' Tracking numbers and other reference texts are saved as typed, with no trimming or
            ' separator removal.
            ObjReturn.daihyo_tsuiseki_no = .txtDaihyo_tsuiseki_no.Text
        End With

        '郵便種類選択
        With m_form.Ucl420107M30P01V01_Value_02_021
            ' If none of the three radios is checked, motochaku_sbt and daibiki_sbt keep their
            ' HeadRow defaults. SetDefaultSetting() ensures one is checked after a load.
            If .rdoMoto_sbt.Checked = True Then
                ObjReturn.motochaku_sbt = "0" '元払い
                ObjReturn.daibiki_sbt = "0" '代引きでない
            End If

            ' The three payment Ifs run in order, so if more than one radio reported Checked, the
            ' last one, rdoDaibiki_sbt, would decide both columns.
            If .rdoChaku_sbt.Checked = True Then
                ObjReturn.motochaku_sbt = "1" '着払い
                ObjReturn.daibiki_sbt = "0" '代引きでない
            End If

            If .rdoDaibiki_sbt.Checked = True Then
                ObjReturn.motochaku_sbt = "0" '元払い
                ObjReturn.daibiki_sbt = "1" '代引き
            End If

            '書留・セキュリティ種別
            If .rdoKakitome_security_sbt0.Checked = True Then
                ' Only the first radio gives "0". Every other state gives "2", so "1" is never
                ' written for kakitome_security_sbt.
                ObjReturn.kakitome_security_sbt = "0" '書留
            Else
                ObjReturn.kakitome_security_sbt = "2" 'セキュリティ
            End If

            ' print_no is taken from SelectedValue, so the value saved is the trimmed code that
            ' SetFormData matched against the combo.
            ObjReturn.print_no = DBHelper.GetString(.cmbPrint_no.SelectedValue)

            ' Commas are removed so that an amount shown as "12,000" is stored as "12000".
            ObjReturn.songaiyosyo_amn = .txtSongaiyosyo_amn.Text.Replace(",", "")
        End With

        '代引合計金額
        With m_form.Ucl420107M30P01V01_Value_031

            '代引対象品代金
            ObjReturn.daibiki_shinadai_kingaku = .txtDaibiki_shinadai_kingaku.Text.Replace(",", "")

            '代引対象品消費税
            ObjReturn.daibiki_shinashohizei_kingaku = .txtDaibiki_shinashohizei_kingaku.Text.Replace(",", "")

        End With

        'レジャー用
        With m_form.Ucl420107M30P01V01_Value_131
            '国際・国内区分

            If .rdoKukoriyo_kbn0.Checked = True Then
                ' kukoriyo_kbn is "0" only for the first radio and "1" otherwise.
                ' GetDataForPrintNo uses the same rule.
                ObjReturn.kukoriyo_kbn = "0"
            Else
                ObjReturn.kukoriyo_kbn = "1"
            End If
            '空港名、空港帰着日時逆変換

            mstr = DBHelper.GetString(.cmbKuko_delvrydaynumutlmapIds.SelectedValue)
            ' A non-empty value must contain at least two commas, or indexing mstrs(1) or mstrs(2)
            ' throws IndexOutOfRangeException. Parts after the third are ignored. A value loaded
            ' as ",," from three null columns is saved as three empty strings, while an empty
            ' selection stores Nothing in all three.
            If mstr.Equals(String.Empty) = False Then
                mstrs = mstr.Split(",")
                ObjReturn.kuko_delvrydaynumutlmapIds = mstrs(0)
                ObjReturn.kuko_delvrydaynumpslnum = mstrs(1)
                ObjReturn.kuko_delvrydaynumobscod = mstrs(2)
            Else
                ObjReturn.kuko_delvrydaynumutlmapIds = Nothing
                ObjReturn.kuko_delvrydaynumpslnum = Nothing
                ObjReturn.kuko_delvrydaynumobscod = Nothing
            End If

            '利用便名
            ObjReturn.riyobin_nm = .txtRiyobin_nm.Text

            'レジャー区分
            ObjReturn.leisure_kbn = DBHelper.GetString(.cmbLeisure_kbn.SelectedValue)

            ' プレー日　　　　  (mm/dd)
            ObjReturn.play_ymd = .txtPlay_ymd.Text.Replace("/", "")

            'プレー時刻
            ObjReturn.play_hh = DBHelper.GetString(.cmbPlay_hh.SelectedValue)

            'クラブ本数
            ObjReturn.club_honsu = .txtClub_honsu.Text

            'ふくろ出荷日　　  (mm/dd)
            ObjReturn.fukurosyuka_ymd = .txtFukurosyuka_ymd.Text.Replace("/", "")

        End With

        '届け先グループコード
        With m_form.Ucl420107M30P01V01_Value_141
            ' The group code is saved as typed and untrimmed, while SetTodokeGroup trims it before
            ' deciding whether the code is blank.
            ObjReturn.todoke_group_cd = .txtTodoke_group_cd.Text
        End With

        '届け先
        With m_form.Ucl420107M30P01V01_Value_041
            ' The mask's placeholder "_" and the hyphen are removed, so "123-4567" becomes
            ' "1234567". An unfilled mask such as "123-____" leaves just "123".
            ObjReturn.todoke_kokyaku_zip = .txtTodoke_kokyaku_zip.Text.Replace("_", "").Replace("-", "")
            ObjReturn.todoke_kokyaku_adr1 = .txtTodoke_kokyaku_adr1.Text
            ObjReturn.todoke_kokyaku_adr2 = .txtTodoke_kokyaku_adr2.Text
            ObjReturn.todoke_kokyaku_adr3 = .txtTodoke_kokyaku_adr3.Text

            ObjReturn.todoke_kokyaku1_nm = .txtTodoke_kokyaku1_nm.Text
            ObjReturn.todoke_kokyaku2_nm = .txtTodoke_kokyaku2_nm.Text
            ObjReturn.todoke_keisho_kbn = DBHelper.GetString(.cmbTodoke_keisho_kbn.SelectedValue)

            ObjReturn.todoke_kokyaku_key_cd = .txtTodoke_kokyaku_key_cd.Text

            ' Phone numbers and mail addresses on this panel are saved as typed. Only the zip has
            ' separators removed.
            ObjReturn.todoke_kokyaku_tel = .txtTodoke_kokyaku_tel.Text

            ObjReturn.todoke_mail1_adr = .txtTodoke_mail1_adr.Text

            ' IIf returns Object, so the result is passed through DBHelper.GetString to get a
            ' string "1" or "0".
            ObjReturn.todoke_kyokudome_kbn = DBHelper.GetString(IIf(.chkTodoke_kyokudome_kbn.Checked, "1", "0"))
            ' The zip and address come from panel properties that SetFormData filled from the head
            ' row. The visible text box feeds shiten_nm instead.
            ObjReturn.todoke_kyokudome_zip = .todoke_kyokudome_zip
            ' This mirrors SetFormData: the text box goes to shiten_nm, and the zip and
            ' address go to the form properties.
            ObjReturn.todoke_kyokudome_shiten_nm = .txtTodoke_kyokudome_zip.Text
            ObjReturn.todoke_kyokudome_adr = .todoke_kyokudome_adr

            ' "0" is written only when kbn0 is checked. Any other state, including neither radio
            ' checked, writes "1". The same holds for the two mail flags that follow.
            If .rdoTodoke_kyokudomemail_kbn0.Checked = True Then
                ObjReturn.todoke_kyokudomemail_kbn = "0" 'しない
            Else
                ObjReturn.todoke_kyokudomemail_kbn = "1" 'する
            End If

            If .rdoTodoke_haitatsumail_kbn0.Checked = True Then
                ObjReturn.todoke_haitatsumail_kbn = "0" 'しない
            Else
                ObjReturn.todoke_haitatsumail_kbn = "1" 'する
            End If

            If .rdoTodoke_saihaitatsumail_kbn0.Checked = True Then
                ObjReturn.todoke_saihaitatsumail_kbn = "0" 'しない
            Else
                ObjReturn.todoke_saihaitatsumail_kbn = "1" 'する
            End If

        End With

        '御依頼主
        With m_form.Ucl420107M30P01V01_Value_05_021

            ' IIf returns Object, so GetString turns the chosen literal into the string "1" or
            ' "0". The flags are then in the form SetFormData tests for.
            ObjReturn.goirai_riyo_doitsu_kbn = DBHelper.GetString(IIf(.chkGoirai_riyo_doitsu_kbn.Checked = True, "1", "0"))
            ObjReturn.goirai_syuka_doitsu_kbn = DBHelper.GetString(IIf(.chkGoirai_syuka_doitsu_kbn1.Checked = True, "1", "0"))

            ' The requester zip is cleaned the same way as the recipient zip: every "_" and "-" is
            ' removed, so an unfilled mask leaves only the digits entered.
            ObjReturn.goirai_kokyaku_zip = .txtGoirai_kokyaku_zip.Text.Replace("_", "").Replace("-", "")
            ObjReturn.goirai_kokyaku_adr1 = .txtGoirai_kokyaku_adr1.Text
            ObjReturn.goirai_kokyaku_adr2 = .txtGoirai_kokyaku_adr2.Text
            ObjReturn.goirai_kokyaku_adr3 = .txtGoirai_kokyaku_adr3.Text

            ObjReturn.goirai_kokyaku1_nm = .txtGoirai_kokyaku1_nm.Text
            ObjReturn.goirai_kokyaku2_nm = .txtGoirai_kokyaku2_nm.Text

            ObjReturn.goirai_keisho_kbn = DBHelper.GetString(.cmbGoirai_keisho_kbn.SelectedValue)

            ObjReturn.goirai_kokyaku_key_cd = .txtGoirai_kokyaku_key_cd.Text

            ObjReturn.goirai_kokyaku_tel = .txtGoirai_kokyaku_tel.Text

            ObjReturn.goirai_mail1_adr = .txtGoirai_mail1_adr.Text
            ObjReturn.goirai_mail2_adr = .txtGoirai_mail2_adr.Text

            ' Each requester mail or postcard flag is "0" only when its kbn0 radio is checked.
            ' This matches SetFormData, which selects kbn0 only for a stored "0".
            If .rdoGoirai_todokemail_kbn0.Checked = True Then
                ObjReturn.goirai_todokemail_kbn = "0" 'しない
            Else
                ObjReturn.goirai_todokemail_kbn = "1" 'する
            End If

            If .rdoGoirai_todokehagaki_kbn0.Checked = True Then
                ObjReturn.goirai_todokehagaki_kbn = "0" 'しない
            Else
                ObjReturn.goirai_todokehagaki_kbn = "1" 'する
            End If

        End With

        '記事
        With m_form.Ucl420107M30P01V01_Value_061
            ObjReturn.kiji1_nm = .txtKiji1_nm.Text
            ObjReturn.kiji2_nm = .txtKiji2_nm.Text
        End With

        'セット商品　画面移動
        With m_form.Ucl420107M30P01V01_Value_151
            ' The set product code is saved as typed. SetSetShohin trims it only for its own blank
            ' check.
            ObjReturn.setshohin_cd = .txtSetshohin_cd.Text
            ObjReturn.setshohin_kbn = DBHelper.GetString(.cmbSetshohin_kbn.SelectedValue)
        End With

        '基本項目テーブル2
        With m_form.Ucl420107M30P01V01_Value_07_021

            ' IIf returns Object, which is converted to String on assignment. An unchecked box
            ' gives "0" and a checked one "1", the exact values SetFormData tests for.
            ObjReturn.waremono_kbn = IIf(.chkWaremono_kbn.Checked = False, "0", "1")
            ObjReturn.binrui_kbn = IIf(.chkBinrui_kbn.Checked = False, "0", "1")
            ObjReturn.shitadumi_ng_kbn = IIf(.chkShitadumi_ng_kbn.Checked = False, "0", "1")
            ObjReturn.namamono_kbn = IIf(.chkNamamono_kbn.Checked = False, "0", "1")
            ObjReturn.sakasama_ng_kbn = IIf(.chkSakasama_ng_kbn.Checked = False, "0", "1")
            ObjReturn.size_kbn = DBHelper.GetString(.cmbSize_kbn.SelectedValue)
            ObjReturn.over_25kg_kbn = IIf(.chkOver_25kg_kbn.Checked = False, "0", "1")
            ' Each line keeps the previous result unless its own radio is checked, so the last
            ' checked radio of the three wins. If none is checked, horei_sbt stays at the
            ' HeadRow default.
            ObjReturn.horei_sbt = IIf(.rdoHorei_sbt0.Checked = True, "0", ObjReturn.horei_sbt)
            ObjReturn.horei_sbt = IIf(.rdoHorei_sbt1.Checked = True, "1", ObjReturn.horei_sbt)
            ObjReturn.horei_sbt = IIf(.rdoHorei_sbt2.Checked = True, "2", ObjReturn.horei_sbt)
            ' Commas are removed from the piece count, so a count typed with thousands separators
            ' is stored as digits only.
            ObjReturn.yuso_kosu = .txtYuso_kosu.Text.Replace(",", "")
            ' The postcard-collection flag is "1" when checked and "0" otherwise, with the IIf
            ' arms in the opposite order from the flags above but the same result.
            ObjReturn.hikikaekin_syuyaku_kbn = IIf(.chkHikikaekin_syuyaku_kbn.Checked = True, "1", "0")
            ' field_yobi07 is filled from the order-date text box shown in the spare area, with
            ' slashes removed like the other dates.
            ObjReturn.field_yobi07 = .txtOrderYmd.Text.Replace("/", "")
        End With

        '商品明細
        With m_form.Ucl420107M30P01V01_Value_171
            '明細通番
            Dim lngMeisaiIdx As Integer = 1
            ' When the grid has no DataSource, the Detail list stays empty instead of failing.
            ' Each grid row otherwise becomes one detail entry, numbered by its position in the
            ' table.
            If .frgGrid.DataSource IsNot Nothing Then
                ' The grid source must be a DataTable. SetFormData and SetDefaultData bind
                ' one, and the cast here fails for any other source type.
                For Each row As DataRow In CType(.frgGrid.DataSource, DataTable).Rows

                    ' meisai_no is taken from the running counter, not from the grid, so rows are
                    ' renumbered 1, 2, 3 in the table's current order on every call.
                    Dim objDetail As New Entity.T070TplDpcPlnTrxBDw
                    objDetail.m_Detail.meisai_no = DBHelper.GetString(lngMeisaiIdx)
                    objDetail.m_Detail.shohin_cd = DBHelper.GetString(row("shohin_cd"))
                    objDetail.m_Detail.shohin_nm = DBHelper.GetString(row("shohin_nm"))
                    ' Thousands separators are removed so that "1,500" is stored as "1500".
                    ' Quantity, weight, unit price and amount are treated the same way.
                    objDetail.m_Detail.shohin_suryo = DBHelper.GetString(row("shohin_suryo")).Replace(",", "")
                    objDetail.m_Detail.shohin_jyuryo = DBHelper.GetString(row("shohin_jyuryo")).Replace(",", "")
                    objDetail.m_Detail.shohin_tanka = DBHelper.GetString(row("shohin_tanka")).Replace(",", "")
                    ' The tax rate code is only trimmed, not comma-stripped, because it is a code
                    ' and not an amount.
                    objDetail.m_Detail.tax_rate_kbn = DBHelper.GetString(row("tax_rate_kbn")).Trim
                    objDetail.m_Detail.shohin_kingaku = DBHelper.GetString(row("shohin_kingaku")).Replace(",", "")

                    ' Entries are added in table row order, so the Detail list and the meisai_no
                    ' values follow the same sequence.
                    ObjReturn.Detail.Add(objDetail)

                    lngMeisaiIdx = lngMeisaiIdx + 1

                Next

            End If

        End With

        '配達指定
        With m_form.Ucl420107M30P01V01_Value_081
            ObjReturn.haitatsushitei_ymd = .txtHaitatsushitei_ymd.Text.Replace("/", "")
            ObjReturn.haitatsushitei_zon_kbn = DBHelper.GetString(.cmbHaitatsushitei_zon_kbn.SelectedValue)
            ' The hold period is read from the combo's Text, while the other combos in this method
            ' use SelectedValue. SetFormData sets this combo through SelectedValue.
            ObjReturn.tomeoki_kikan = DBHelper.GetString(.cmbTomeoki_kikan.Text)
        End With

        '運賃計算
        With m_form.Ucl420107M30P01V01_Value_091
            ' If no discount radio is checked, both columns keep their HeadRow defaults. The
            ' three radios are tested in turn, so the last checked one decides.
            If .rdoYupack_doitsuwari_kbn.Checked = True Then
                ObjReturn.yupack_doitsuwari_kbn = "1"
                ObjReturn.yupack_fukusuwari_kbn = "0"
            End If

            If .rdoYupack_fukusuwari_kbn.Checked = True Then
                ObjReturn.yupack_doitsuwari_kbn = "0"
                ObjReturn.yupack_fukusuwari_kbn = "1"
            End If

            ' Both discount columns are written in every branch, so whichever radio is tested last
            ' and checked leaves a consistent 1/0, 0/1 or 0/0 pair.
            If .rdoWari_kbn0.Checked = True Then
                ObjReturn.yupack_doitsuwari_kbn = "0"
                ObjReturn.yupack_fukusuwari_kbn = "0"
            End If
        End With

        '備考
        With m_form.Ucl420107M30P01V01_Value_161
            ' The ten free remarks are saved exactly as typed. SetFormData writes them back
            ' without any change.
            ObjReturn.free_biko01 = .txtFree_biko01.Text
            ObjReturn.free_biko02 = .txtFree_biko02.Text
            ObjReturn.free_biko03 = .txtFree_biko03.Text
            ObjReturn.free_biko04 = .txtFree_biko04.Text
            ObjReturn.free_biko05 = .txtFree_biko05.Text
            ObjReturn.free_biko06 = .txtFree_biko06.Text
            ObjReturn.free_biko07 = .txtFree_biko07.Text
            ObjReturn.free_biko08 = .txtFree_biko08.Text
            ObjReturn.free_biko09 = .txtFree_biko09.Text
            ObjReturn.free_biko10 = .txtFree_biko10.Text
        End With

        Return ObjReturn
    End Function

    ''' <summary>
    ''' Builds the per-field template settings. Each field gets its enable state (label
    ''' IsTemplateEnable) concatenated with its keep state (button ToggleState), and the group
    ''' collapse states are added at the end. Fields that share one label or button always get
    ''' the same enable or keep part.
    ''' </summary>
    Public Function GetFormSetting() As Entity.T070TplDpcPlnTrxCnf.SettingRow

        ' Columns not assigned in this method keep the SettingRow defaults. Every assignment below
        ' sets either an enable part or appends a keep part.
        Dim objSetting As New Entity.T070TplDpcPlnTrxCnf.SettingRow

        With m_form.Ucl420107M30P01V01_Value_121
            ' The shop company code and the branch code share one label and, in the Keep block,
            ' one button, so both always get the same setting string.
            objSetting.lin_shop_cop_cd = GetTemplateEnable(.lblSyuka_iraisaki_tensho_cd.IsTemplateEnable)
            objSetting.syuka_iraisaki_tensho_cd = GetTemplateEnable(.lblSyuka_iraisaki_tensho_cd.IsTemplateEnable)
            objSetting.syuka_kokyaku_zip = GetTemplateEnable(.lblSyuka_kokyaku_zip.IsTemplateEnable)
            objSetting.syuka_ymd = GetTemplateEnable(.lblSyuka_ymd.IsTemplateEnable)
            ' The temperature zone takes its enable part from the ship date label and its keep
            ' part from the ship date button, so it always follows the ship date's setting.
            objSetting.syuka_zon_kbn = GetTemplateEnable(.lblSyuka_ymd.IsTemplateEnable)

            ' The three address lines share one label and one keep button, so they are always
            ' enabled and kept together.
            objSetting.syuka_kokyaku_adr1 = GetTemplateEnable(.lblSyuka_kokyaku_adr.IsTemplateEnable)
            objSetting.syuka_kokyaku_adr2 = GetTemplateEnable(.lblSyuka_kokyaku_adr.IsTemplateEnable)
            objSetting.syuka_kokyaku_adr3 = GetTemplateEnable(.lblSyuka_kokyaku_adr.IsTemplateEnable)

            ' Both name lines and the honorific share the name label's enable state. The
            ' honorific has its own keep button (see the Keep block).
            objSetting.syuka_kokyaku1_nm = GetTemplateEnable(.lblSyuka_kokyaku_nm.IsTemplateEnable)
            objSetting.syuka_kokyaku2_nm = GetTemplateEnable(.lblSyuka_kokyaku_nm.IsTemplateEnable)

            objSetting.syuka_keisho_kbn = GetTemplateEnable(.lblSyuka_kokyaku_nm.IsTemplateEnable)

            objSetting.syuka_kokyaku_key_cd = GetTemplateEnable(.lblSyuka_kokyaku_key_cd.IsTemplateEnable)

            objSetting.syuka_kokyaku_tel = GetTemplateEnable(.lblSyuka_kokyaku_tel.IsTemplateEnable)

        End With


        With m_form.Ucl420107M30P01V01_Keep_121
            ' Each setting string is the enable part from the Value panel followed by the keep
            ' part from the Keep panel. Every Keep block appends to what its Value block just
            ' assigned, so the Value block for a field must always run first. If the order
            ' were reversed, the Value assignment would overwrite the keep part.
            objSetting.lin_shop_cop_cd = objSetting.lin_shop_cop_cd + GetTemplateKeep(.btnSyuka_iraisaki_tensho_cd.ToggleState)
            ' Each GetTemplateKeep result is appended with +. With two String operands, +
            ' concatenates, giving the enable part followed by the keep part.
            objSetting.syuka_iraisaki_tensho_cd = objSetting.syuka_iraisaki_tensho_cd + GetTemplateKeep(.btnSyuka_iraisaki_tensho_cd.ToggleState)
            objSetting.syuka_kokyaku_zip = objSetting.syuka_kokyaku_zip + GetTemplateKeep(.btnSyuka_kokyaku_zip.ToggleState)
            objSetting.syuka_ymd = objSetting.syuka_ymd + GetTemplateKeep(.btnSyuka_ymd.ToggleState)

            ' The zone setting takes the ship date button's keep part, matching the label it
            ' shared in the Value block.
            objSetting.syuka_zon_kbn = objSetting.syuka_zon_kbn + GetTemplateKeep(.btnSyuka_ymd.ToggleState)

            objSetting.syuka_kokyaku_adr1 = objSetting.syuka_kokyaku_adr1 + GetTemplateKeep(.btnSyuka_kokyaku_adr.ToggleState)
            objSetting.syuka_kokyaku_adr2 = objSetting.syuka_kokyaku_adr2 + GetTemplateKeep(.btnSyuka_kokyaku_adr.ToggleState)
            objSetting.syuka_kokyaku_adr3 = objSetting.syuka_kokyaku_adr3 + GetTemplateKeep(.btnSyuka_kokyaku_adr.ToggleState)

            objSetting.syuka_kokyaku1_nm = objSetting.syuka_kokyaku1_nm + GetTemplateKeep(.btnSyuka_kokyaku_nm.ToggleState)
            objSetting.syuka_kokyaku2_nm = objSetting.syuka_kokyaku2_nm + GetTemplateKeep(.btnSyuka_kokyaku_nm.ToggleState)
            objSetting.syuka_keisho_kbn = objSetting.syuka_keisho_kbn + GetTemplateKeep(.btnSyuka_keisho_kbn.ToggleState)
            objSetting.syuka_kokyaku_key_cd = objSetting.syuka_kokyaku_key_cd + GetTemplateKeep(.btnSyuka_kokyaku_key_cd.ToggleState)
            objSetting.syuka_kokyaku_tel = objSetting.syuka_kokyaku_tel + GetTemplateKeep(.btnSyuka_kokyaku_tel.ToggleState)


        End With

        '予定日数
        With m_form.Ucl420107M30P01V01_Value_01_011
            objSetting.haisoyoteidd_ymd = GetTemplateEnable(.lblHaisoyoteidd_ymd.IsTemplateEnable)
            ' The delivery time radio pair shares the planned-day label and, in the Keep block,
            ' btnHaisoyoteidd_ymd, so it is enabled and kept together with that date.
            objSetting.haisoyoteitime_kbn = GetTemplateEnable(.lblHaisoyoteidd_ymd.IsTemplateEnable)

            objSetting.syukka_kigen_ymd = GetTemplateEnable(.lblSyukka_kigen_ymd.IsTemplateEnable)

            objSetting.tochaku_kigen_ymd = GetTemplateEnable(.lblTochaku_kigen_ymd.IsTemplateEnable)

            objSetting.okyakusama_kanri_no = GetTemplateEnable(.lblOkyakusama_kanri_no.IsTemplateEnable)

            objSetting.jyuchu_no = GetTemplateEnable(.lblJyuchu_no.IsTemplateEnable)

            objSetting.tsuiseki_no = GetTemplateEnable(.lblTsuiseki_no.IsTemplateEnable)

            objSetting.daihyo_tsuiseki_no = GetTemplateEnable(.lblDaihyo_tsuiseki_no.IsTemplateEnable)
        End With

        With m_form.Ucl420107M30P01V01_Keep_01_011
            '配達予定日　(DD)
            objSetting.haisoyoteidd_ymd = objSetting.haisoyoteidd_ymd + GetTemplateKeep(.btnHaisoyoteidd_ymd.ToggleState)
            '時刻区分　　(チェックボタン)
            objSetting.haisoyoteitime_kbn = objSetting.haisoyoteitime_kbn + GetTemplateKeep(.btnHaisoyoteidd_ymd.ToggleState)

            '期限情報発行日　(mm/dd)
            objSetting.syukka_kigen_ymd = objSetting.syukka_kigen_ymd + GetTemplateKeep(.btnSyukka_kigen_ymd.ToggleState)

            '到着期限日　　　(mm/dd)
            objSetting.tochaku_kigen_ymd = objSetting.tochaku_kigen_ymd + GetTemplateKeep(.btnTochaku_kigen_ymd.ToggleState)

            'お客さま管理No　例）PO注文番号
            objSetting.okyakusama_kanri_no = objSetting.okyakusama_kanri_no + GetTemplateKeep(.btnOkyakusama_kanri_no.ToggleState)

            '注文伝票番号
            objSetting.jyuchu_no = objSetting.jyuchu_no + GetTemplateKeep(.btnJyuchu_no.ToggleState)

            '追跡番号
            objSetting.tsuiseki_no = objSetting.tsuiseki_no + GetTemplateKeep(.btnTsuiseki_no.ToggleState)

            '代表追跡番号
            objSetting.daihyo_tsuiseki_no = objSetting.daihyo_tsuiseki_no + GetTemplateKeep(.btnDaihyo_tsuiseki_no.ToggleState)
        End With

        With m_form.Ucl420107M30P01V01_Value_02_021

            ' motochaku_sbt and daibiki_sbt share one label and one button. This matches the
            ' single radio group from which GetData writes both columns together.
            objSetting.motochaku_sbt = GetTemplateEnable(.lblMotochaku_sbt.IsTemplateEnable)
            objSetting.daibiki_sbt = GetTemplateEnable(.lblMotochaku_sbt.IsTemplateEnable)
            objSetting.kakitome_security_sbt = GetTemplateEnable(.lblKakitome_security_sbt.IsTemplateEnable)

            ' print_no has its own label and keep button, separate from the payment radios on the
            ' same panel.
            objSetting.print_no = GetTemplateEnable(.lblPrint_no.IsTemplateEnable)

            objSetting.songaiyosyo_amn = GetTemplateEnable(.lblSongaiyosyo_amn.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_02_021

            objSetting.motochaku_sbt = objSetting.motochaku_sbt + GetTemplateKeep(.btnMotochaku_sbt.ToggleState)
            objSetting.daibiki_sbt = objSetting.daibiki_sbt + GetTemplateKeep(.btnMotochaku_sbt.ToggleState)
            objSetting.kakitome_security_sbt = objSetting.kakitome_security_sbt + GetTemplateKeep(.btnKakitome_security_sbt.ToggleState)

            objSetting.print_no = objSetting.print_no + GetTemplateKeep(.btnPrint_no.ToggleState)

            objSetting.songaiyosyo_amn = objSetting.songaiyosyo_amn + GetTemplateKeep(.btnSongaiyosyo_amn.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_031

            ' Each cash-on-delivery amount has its own label and button, so the goods amount and
            ' the tax amount can be enabled or kept independently.
            objSetting.daibiki_shinadai_kingaku = GetTemplateEnable(.lblDaibiki_shinadai_kingaku.IsTemplateEnable)
            objSetting.daibiki_shinashohizei_kingaku = GetTemplateEnable(.lblDaibiki_shinashohizei_kingaku.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_031

            objSetting.daibiki_shinadai_kingaku = objSetting.daibiki_shinadai_kingaku + GetTemplateKeep(.btnDaibiki_shinadai_kingaku.ToggleState)
            objSetting.daibiki_shinashohizei_kingaku = objSetting.daibiki_shinashohizei_kingaku + GetTemplateKeep(.btnDaibiki_shinashohizei_kingaku.ToggleState)

        End With

        'レジャー
        With m_form.Ucl420107M30P01V01_Value_131

            objSetting.kukoriyo_kbn = GetTemplateEnable(.lblKukoriyo_kbn.IsTemplateEnable)
            ' The three airport columns share one label and one button, matching the single
            ' combo they come from.
            objSetting.kuko_delvrydaynumutlmapIds = GetTemplateEnable(.lblKuko_delvrydaynumutlmapIds.IsTemplateEnable)
            objSetting.kuko_delvrydaynumpslnum = GetTemplateEnable(.lblKuko_delvrydaynumutlmapIds.IsTemplateEnable)
            objSetting.kuko_delvrydaynumobscod = GetTemplateEnable(.lblKuko_delvrydaynumutlmapIds.IsTemplateEnable)
            objSetting.riyobin_nm = GetTemplateEnable(.lblRiyobin_nm.IsTemplateEnable)
            ' The remaining leisure fields each use their own label here and their own button in
            ' the Keep block.
            objSetting.leisure_kbn = GetTemplateEnable(.lblLeisure_kbn.IsTemplateEnable)
            objSetting.play_ymd = GetTemplateEnable(.lblPlay_ymd.IsTemplateEnable)
            objSetting.play_hh = GetTemplateEnable(.lblPlay_hh.IsTemplateEnable)
            objSetting.club_honsu = GetTemplateEnable(.lblClub_honsu.IsTemplateEnable)
            objSetting.fukurosyuka_ymd = GetTemplateEnable(.lblFukurosyuka_ymd.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_131

            objSetting.kukoriyo_kbn = objSetting.kukoriyo_kbn + GetTemplateKeep(.btnKukoriyo_kbn.ToggleState)
            objSetting.kuko_delvrydaynumutlmapIds = objSetting.kuko_delvrydaynumutlmapIds + GetTemplateKeep(.btnKuko_delvrydaynumutlmapIds.ToggleState)
            objSetting.kuko_delvrydaynumpslnum = objSetting.kuko_delvrydaynumpslnum + GetTemplateKeep(.btnKuko_delvrydaynumutlmapIds.ToggleState)
            objSetting.kuko_delvrydaynumobscod = objSetting.kuko_delvrydaynumobscod + GetTemplateKeep(.btnKuko_delvrydaynumutlmapIds.ToggleState)

            objSetting.riyobin_nm = objSetting.riyobin_nm + GetTemplateKeep(.btnRiyobin_nm.ToggleState)
            objSetting.leisure_kbn = objSetting.leisure_kbn + GetTemplateKeep(.btnLeisure_kbn.ToggleState)
            objSetting.play_ymd = objSetting.play_ymd + GetTemplateKeep(.btnPlay_ymd.ToggleState)
            objSetting.play_hh = objSetting.play_hh + GetTemplateKeep(.btnPlay_hh.ToggleState)
            objSetting.club_honsu = objSetting.club_honsu + GetTemplateKeep(.btnClub_honsu.ToggleState)
            objSetting.fukurosyuka_ymd = objSetting.fukurosyuka_ymd + GetTemplateKeep(.btnFukurosyuka_ymd.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_141

            ' The group code has a single setting column with its own label and button. The group
            ' name label is not saved.
            objSetting.todoke_group_cd = GetTemplateEnable(.lblTodoke_group_cd.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_141

            objSetting.todoke_group_cd = objSetting.todoke_group_cd + GetTemplateKeep(.btnTodoke_group_cd.ToggleState)

        End With

        '届け先
        With m_form.Ucl420107M30P01V01_Value_041

            objSetting.todoke_kokyaku_zip = GetTemplateEnable(.lblTodoke_kokyaku_zip.IsTemplateEnable)

            ' The three recipient address lines share one label and one button, so they are always
            ' enabled and kept together.
            objSetting.todoke_kokyaku_adr1 = GetTemplateEnable(.lblTodoke_kokyaku_adr.IsTemplateEnable)
            objSetting.todoke_kokyaku_adr2 = GetTemplateEnable(.lblTodoke_kokyaku_adr.IsTemplateEnable)
            objSetting.todoke_kokyaku_adr3 = GetTemplateEnable(.lblTodoke_kokyaku_adr.IsTemplateEnable)

            ' Both recipient name lines and the recipient honorific share the name label's enable
            ' part. The honorific gets its own keep button in the Keep block.
            objSetting.todoke_kokyaku1_nm = GetTemplateEnable(.lblTodoke_kokyaku_nm.IsTemplateEnable)
            objSetting.todoke_kokyaku2_nm = GetTemplateEnable(.lblTodoke_kokyaku_nm.IsTemplateEnable)

            objSetting.todoke_keisho_kbn = GetTemplateEnable(.lblTodoke_kokyaku_nm.IsTemplateEnable)

            objSetting.todoke_kokyaku_key_cd = GetTemplateEnable(.lblTodoke_kokyaku_key_cd.IsTemplateEnable)

            objSetting.todoke_kokyaku_tel = GetTemplateEnable(.lblTodoke_kokyaku_tel.IsTemplateEnable)

            objSetting.todoke_mail1_adr = GetTemplateEnable(.lblTodoke_mail1_adr.IsTemplateEnable)
            '独自追加
            objSetting.todoke_mail1_sbt = GetTemplateEnable(.lblTodoke_mail1_adr.IsTemplateEnable)

            objSetting.todoke_kyokudome_kbn = GetTemplateEnable(.lblTodoke_kyokudome_kbn.IsTemplateEnable)
            ' The hold zip, branch name and address share lblTodoke_kyokudome_zip and
            ' btnTodoke_kyokudome_zip. This matches the single text box plus two panel properties
            ' that carry these three columns in SetFormData and GetData.
            objSetting.todoke_kyokudome_zip = GetTemplateEnable(.lblTodoke_kyokudome_zip.IsTemplateEnable)
            objSetting.todoke_kyokudome_shiten_nm = GetTemplateEnable(.lblTodoke_kyokudome_zip.IsTemplateEnable)
            objSetting.todoke_kyokudome_adr = GetTemplateEnable(.lblTodoke_kyokudome_zip.IsTemplateEnable)

            ' Each recipient mail flag has its own label and button, so SetMailEnable's per-flag
            ' enabling and the saved settings stay independent.
            objSetting.todoke_kyokudomemail_kbn = GetTemplateEnable(.lblTodoke_kyokudomemail_kbn.IsTemplateEnable)
            objSetting.todoke_haitatsumail_kbn = GetTemplateEnable(.lblTodoke_haitatsumail_kbn.IsTemplateEnable)
            objSetting.todoke_saihaitatsumail_kbn = GetTemplateEnable(.lblTodoke_saihaitatsumail_kbn.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_041

            objSetting.todoke_kokyaku_zip = objSetting.todoke_kokyaku_zip + GetTemplateKeep(.btnTodoke_kokyaku_zip.ToggleState)

            objSetting.todoke_kokyaku_adr1 = objSetting.todoke_kokyaku_adr1 + GetTemplateKeep(.btnTodoke_kokyaku_adr.ToggleState)
            objSetting.todoke_kokyaku_adr2 = objSetting.todoke_kokyaku_adr2 + GetTemplateKeep(.btnTodoke_kokyaku_adr.ToggleState)
            objSetting.todoke_kokyaku_adr3 = objSetting.todoke_kokyaku_adr3 + GetTemplateKeep(.btnTodoke_kokyaku_adr.ToggleState)

            objSetting.todoke_kokyaku1_nm = objSetting.todoke_kokyaku1_nm + GetTemplateKeep(.btnTodoke_kokyaku_nm.ToggleState)
            objSetting.todoke_kokyaku2_nm = objSetting.todoke_kokyaku2_nm + GetTemplateKeep(.btnTodoke_kokyaku_nm.ToggleState)

            objSetting.todoke_keisho_kbn = objSetting.todoke_keisho_kbn + GetTemplateKeep(.btnTodoke_keisho_kbn.ToggleState)

            objSetting.todoke_kokyaku_key_cd = objSetting.todoke_kokyaku_key_cd + GetTemplateKeep(.btnTodoke_kokyaku_key_cd.ToggleState)

            objSetting.todoke_kokyaku_tel = objSetting.todoke_kokyaku_tel + GetTemplateKeep(.btnTodoke_kokyaku_tel.ToggleState)

            objSetting.todoke_mail1_adr = objSetting.todoke_mail1_adr + GetTemplateKeep(.btnTodoke_mail1_adr.ToggleState)
            '独自追加
            objSetting.todoke_mail1_sbt = objSetting.todoke_mail1_sbt + GetTemplateKeep(.btnTodoke_mail1_adr.ToggleState)

            objSetting.todoke_kyokudome_kbn = objSetting.todoke_kyokudome_kbn + GetTemplateKeep(.btnTodoke_kyokudome_kbn.ToggleState)
            objSetting.todoke_kyokudome_zip = objSetting.todoke_kyokudome_zip + GetTemplateKeep(.btnTodoke_kyokudome_zip.ToggleState)
            objSetting.todoke_kyokudome_shiten_nm = objSetting.todoke_kyokudome_shiten_nm + GetTemplateKeep(.btnTodoke_kyokudome_zip.ToggleState)
            objSetting.todoke_kyokudome_adr = objSetting.todoke_kyokudome_adr + GetTemplateKeep(.btnTodoke_kyokudome_zip.ToggleState)

            objSetting.todoke_kyokudomemail_kbn = objSetting.todoke_kyokudomemail_kbn + GetTemplateKeep(.btnTodoke_kyokudomemail_kbn.ToggleState)
            objSetting.todoke_haitatsumail_kbn = objSetting.todoke_haitatsumail_kbn + GetTemplateKeep(.btnTodoke_haitatsumail_kbn.ToggleState)
            objSetting.todoke_saihaitatsumail_kbn = objSetting.todoke_saihaitatsumail_kbn + GetTemplateKeep(.btnTodoke_saihaitatsumail_kbn.ToggleState)

        End With
        '御依頼主
        With m_form.Ucl420107M30P01V01_Value_05_021
            ' The two same-as flags each use their own label and button, unlike the address and
            ' name fields, which share them.
            objSetting.goirai_riyo_doitsu_kbn = GetTemplateEnable(.lblGoirai_riyo_doitsu_kbn.IsTemplateEnable)
            objSetting.goirai_syuka_doitsu_kbn = GetTemplateEnable(.lblGoirai_syuka_doitsu_kbn1.IsTemplateEnable)

            objSetting.goirai_kokyaku_zip = GetTemplateEnable(.lblGoirai_kokyaku_zip.IsTemplateEnable)

            ' The requester address lines and name lines share labels and buttons in the same way
            ' as the recipient panel.
            objSetting.goirai_kokyaku_adr1 = GetTemplateEnable(.lblGoirai_kokyaku_adr.IsTemplateEnable)
            objSetting.goirai_kokyaku_adr2 = GetTemplateEnable(.lblGoirai_kokyaku_adr.IsTemplateEnable)
            objSetting.goirai_kokyaku_adr3 = GetTemplateEnable(.lblGoirai_kokyaku_adr.IsTemplateEnable)

            objSetting.goirai_kokyaku1_nm = GetTemplateEnable(.lblGoirai_kokyaku_nm.IsTemplateEnable)
            objSetting.goirai_kokyaku2_nm = GetTemplateEnable(.lblGoirai_kokyaku_nm.IsTemplateEnable)

            objSetting.goirai_keisho_kbn = GetTemplateEnable(.lblGoirai_kokyaku_nm.IsTemplateEnable)

            objSetting.goirai_kokyaku_key_cd = GetTemplateEnable(.lblGoirai_kokyaku_key_cd.IsTemplateEnable)

            objSetting.goirai_kokyaku_tel = GetTemplateEnable(.lblGoirai_kokyaku_tel.IsTemplateEnable)

            ' Each mail type column follows the enable and keep state of its own mail address.
            objSetting.goirai_mail1_adr = GetTemplateEnable(.lblgoirai_mail1_adr.IsTemplateEnable)
            objSetting.goirai_mail1_sbt = GetTemplateEnable(.lblgoirai_mail1_adr.IsTemplateEnable)

            objSetting.goirai_mail2_adr = GetTemplateEnable(.lblgoirai_mail2_adr.IsTemplateEnable)
            objSetting.goirai_mail2_sbt = GetTemplateEnable(.lblgoirai_mail2_adr.IsTemplateEnable)
            ' The requester mail and postcard flags each have their own label and button.
            objSetting.goirai_todokemail_kbn = GetTemplateEnable(.lblGoirai_todokemail_kbn.IsTemplateEnable)
            objSetting.goirai_todokehagaki_kbn = GetTemplateEnable(.lblGoirai_todokehagaki_kbn.IsTemplateEnable)


        End With

        With m_form.Ucl420107M30P01V01_Keep_05_021

            objSetting.goirai_riyo_doitsu_kbn = objSetting.goirai_riyo_doitsu_kbn + GetTemplateKeep(.btnGoirai_riyo_doitsu_kbn.ToggleState)
            objSetting.goirai_syuka_doitsu_kbn = objSetting.goirai_syuka_doitsu_kbn + GetTemplateKeep(.btnGoirai_syuka_doitsu_kbn.ToggleState)

            objSetting.goirai_kokyaku_zip = objSetting.goirai_kokyaku_zip + GetTemplateKeep(.btnGoirai_kokyaku_zip.ToggleState)

            objSetting.goirai_kokyaku_adr1 = objSetting.goirai_kokyaku_adr1 + GetTemplateKeep(.btnGoirai_kokyaku_adr.ToggleState)
            objSetting.goirai_kokyaku_adr2 = objSetting.goirai_kokyaku_adr2 + GetTemplateKeep(.btnGoirai_kokyaku_adr.ToggleState)
            objSetting.goirai_kokyaku_adr3 = objSetting.goirai_kokyaku_adr3 + GetTemplateKeep(.btnGoirai_kokyaku_adr.ToggleState)

            objSetting.goirai_kokyaku1_nm = objSetting.goirai_kokyaku1_nm + GetTemplateKeep(.btnGoirai_kokyaku_nm.ToggleState)
            objSetting.goirai_kokyaku2_nm = objSetting.goirai_kokyaku2_nm + GetTemplateKeep(.btnGoirai_kokyaku_nm.ToggleState)

            objSetting.goirai_keisho_kbn = objSetting.goirai_keisho_kbn + GetTemplateKeep(.btnGoirai_keisho_kbn.ToggleState)

            objSetting.goirai_kokyaku_key_cd = objSetting.goirai_kokyaku_key_cd + GetTemplateKeep(.btnGoirai_kokyaku_key_cd.ToggleState)

            objSetting.goirai_kokyaku_tel = objSetting.goirai_kokyaku_tel + GetTemplateKeep(.btnGoirai_kokyaku_tel.ToggleState)

            objSetting.goirai_mail1_adr = objSetting.goirai_mail1_adr + GetTemplateKeep(.btnGoirai_mail1_adr.ToggleState)
            objSetting.goirai_mail1_sbt = objSetting.goirai_mail1_sbt + GetTemplateKeep(.btnGoirai_mail1_adr.ToggleState)

            objSetting.goirai_mail2_adr = objSetting.goirai_mail2_adr + GetTemplateKeep(.btnGoirai_mail2_adr.ToggleState)
            objSetting.goirai_mail2_sbt = objSetting.goirai_mail2_sbt + GetTemplateKeep(.btnGoirai_mail2_adr.ToggleState)
            objSetting.goirai_todokemail_kbn = objSetting.goirai_todokemail_kbn + GetTemplateKeep(.btnGoirai_todokemail_kbn.ToggleState)
            objSetting.goirai_todokehagaki_kbn = objSetting.goirai_todokehagaki_kbn + GetTemplateKeep(.btnGoirai_todokehagaki_kbn.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_061

            ' Each article line has its own label and keep button, although SetKiji always fills
            ' both lines together.
            objSetting.kiji1_nm = GetTemplateEnable(.lblKiji1_nm.IsTemplateEnable)
            objSetting.kiji2_nm = GetTemplateEnable(.lblKiji2_nm.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_061

            objSetting.kiji1_nm = objSetting.kiji1_nm + GetTemplateKeep(.btnKiji1_nm.ToggleState)
            objSetting.kiji2_nm = objSetting.kiji2_nm + GetTemplateKeep(.btnKiji2_nm.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_151

            ' The set product code and set type have separate settings. The name label next to the
            ' code is not saved.
            objSetting.setshohin_cd = GetTemplateEnable(.lblSetshohin_cd.IsTemplateEnable)
            objSetting.setshohin_kbn = GetTemplateEnable(.lblSetshohin_kbn.IsTemplateEnable)

        End With


        With m_form.Ucl420107M30P01V01_Keep_151

            objSetting.setshohin_cd = objSetting.setshohin_cd + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.setshohin_kbn = objSetting.setshohin_kbn + GetTemplateKeep(.btnSetshohin_kbn.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_07_021

            objSetting.waremono_kbn = GetTemplateEnable(.lblWaremono_kbn.IsTemplateEnable)
            objSetting.binrui_kbn = GetTemplateEnable(.lblBinrui_kbn.IsTemplateEnable)
            objSetting.shitadumi_ng_kbn = GetTemplateEnable(.lblShitadumi_ng_kbn.IsTemplateEnable)
            objSetting.namamono_kbn = GetTemplateEnable(.lblNamamono_kbn.IsTemplateEnable)
            objSetting.sakasama_ng_kbn = GetTemplateEnable(.lblSakasama_ng_kbn.IsTemplateEnable)
            objSetting.size_kbn = GetTemplateEnable(.lblSize_kbn.IsTemplateEnable)
            objSetting.over_25kg_kbn = GetTemplateEnable(.lblOver_25kg_kbn.IsTemplateEnable)
            ' horei_sbt has a single setting column even though three radios set it in GetData.
            objSetting.horei_sbt = GetTemplateEnable(.lblHorei_sbt.IsTemplateEnable)
            objSetting.yuso_kosu = GetTemplateEnable(.lblYuso_kosu.IsTemplateEnable)
            objSetting.hikikaekin_syuyaku_kbn = GetTemplateEnable(.lblHikikaekin_syuyaku_kbn.IsTemplateEnable)
            '余白追加
            objSetting.field_yobi07 = GetTemplateEnable(.lblOrderYmd.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_07_021

            ' Every flag on this panel takes its keep part from its own button. The order-date
            ' button is appended to field_yobi07 last.
            objSetting.waremono_kbn = objSetting.waremono_kbn + GetTemplateKeep(.btnWaremono_kbn.ToggleState)
            objSetting.binrui_kbn = objSetting.binrui_kbn + GetTemplateKeep(.btnBinrui_kbn.ToggleState)
            objSetting.shitadumi_ng_kbn = objSetting.shitadumi_ng_kbn + GetTemplateKeep(.btnShitadumi_ng_kbn.ToggleState)
            objSetting.namamono_kbn = objSetting.namamono_kbn + GetTemplateKeep(.btnnamamono_kbn.ToggleState)
            objSetting.sakasama_ng_kbn = objSetting.sakasama_ng_kbn + GetTemplateKeep(.btnSakasama_ng_kbn.ToggleState)
            objSetting.size_kbn = objSetting.size_kbn + GetTemplateKeep(.btnSize_kbn.ToggleState)
            objSetting.over_25kg_kbn = objSetting.over_25kg_kbn + GetTemplateKeep(.btnOver_25kg_kbn.ToggleState)
            objSetting.horei_sbt = objSetting.horei_sbt + GetTemplateKeep(.btnHorei_sbt.ToggleState)

            objSetting.yuso_kosu = objSetting.yuso_kosu + GetTemplateKeep(.btnYuso_kosu.ToggleState)

            objSetting.hikikaekin_syuyaku_kbn = objSetting.hikikaekin_syuyaku_kbn + GetTemplateKeep(.btnHikikaekin_syuyaku_kbn.ToggleState)
            '余白追加
            objSetting.field_yobi07 = objSetting.field_yobi07 + GetTemplateKeep(.BtnOrderYmd.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_171

            ' Detail columns are always stored with "1" as their enable part. Only the keep
            ' part appended below can vary.
            objSetting.meisai_no = "1"
            ' Detail columns have no labels on the grid panel, so each gets the constant "1" as
            ' its enable part, regardless of any label state.
            objSetting.shohin_cd = "1"
            objSetting.shohin_nm = "1"

            objSetting.shohin_suryo = "1"
            objSetting.shohin_jyuryo = "1"
            objSetting.shohin_tanka = "1"
            objSetting.tax_rate_kbn = "1"
            objSetting.shohin_kingaku = "1"

            objSetting.shohin_biko01 = "1"
            objSetting.shohin_biko02 = "1"
            objSetting.shohin_biko03 = "1"
            objSetting.shohin_biko04 = "1"
            objSetting.shohin_biko05 = "1"
            objSetting.shohin_biko06 = "1"
            objSetting.shohin_biko07 = "1"
            objSetting.shohin_biko08 = "1"
            objSetting.shohin_biko09 = "1"
            objSetting.shohin_biko10 = "1"
        End With

        With m_form.Ucl420107M30P01V01_Keep_171

            ' The keep part of each detail column is appended after the fixed enable part "1".
            objSetting.meisai_no = objSetting.meisai_no + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            ' Every detail column, including the ten shohin_biko columns, takes its keep part from
            ' the one button btnSetshohin_cd on the grid's keep panel, so toggling it changes all
            ' detail settings at once. GetData writes no shohin_biko values into the detail rows.
            objSetting.shohin_cd = objSetting.shohin_cd + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_nm = objSetting.shohin_nm + GetTemplateKeep(.btnSetshohin_cd.ToggleState)

            objSetting.shohin_suryo = objSetting.shohin_suryo + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_jyuryo = objSetting.shohin_jyuryo + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_tanka = objSetting.shohin_tanka + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.tax_rate_kbn = objSetting.tax_rate_kbn + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_kingaku = objSetting.shohin_kingaku + GetTemplateKeep(.btnSetshohin_cd.ToggleState)

            objSetting.shohin_biko01 = objSetting.shohin_biko01 + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_biko02 = objSetting.shohin_biko02 + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_biko03 = objSetting.shohin_biko03 + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_biko04 = objSetting.shohin_biko04 + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_biko05 = objSetting.shohin_biko05 + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_biko06 = objSetting.shohin_biko06 + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_biko07 = objSetting.shohin_biko07 + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_biko08 = objSetting.shohin_biko08 + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_biko09 = objSetting.shohin_biko09 + GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            objSetting.shohin_biko10 = objSetting.shohin_biko10 + GetTemplateKeep(.btnSetshohin_cd.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_081

            ' Each delivery instruction field has its own label and button. The designated-place
            ' controls hidden by ShiteibasyoCheck have no setting here.
            objSetting.haitatsushitei_ymd = GetTemplateEnable(.lblHaitatsushitei_ymd.IsTemplateEnable)
            objSetting.haitatsushitei_zon_kbn = GetTemplateEnable(.lblHaitatsushitei_zon_kbn.IsTemplateEnable)
            objSetting.tomeoki_kikan = GetTemplateEnable(.lblTomeoki_kikan.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_081

            objSetting.haitatsushitei_ymd = objSetting.haitatsushitei_ymd + GetTemplateKeep(.btnHaitatsushitei_ymd.ToggleState)
            objSetting.haitatsushitei_zon_kbn = objSetting.haitatsushitei_zon_kbn + GetTemplateKeep(.btnHaitatsushitei_zon_kbn.ToggleState)
            objSetting.tomeoki_kikan = objSetting.tomeoki_kikan + GetTemplateKeep(.btnTomeoki_kikan.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_091

            ' Both discount columns share lblWari_kbn and btnWari_kbn, matching the one radio
            ' group that writes both in GetData.
            objSetting.yupack_doitsuwari_kbn = GetTemplateEnable(.lblWari_kbn.IsTemplateEnable)
            objSetting.yupack_fukusuwari_kbn = GetTemplateEnable(.lblWari_kbn.IsTemplateEnable)

        End With

        With m_form.Ucl420107M30P01V01_Keep_091

            objSetting.yupack_doitsuwari_kbn = objSetting.yupack_doitsuwari_kbn + GetTemplateKeep(.btnWari_kbn.ToggleState)
            objSetting.yupack_fukusuwari_kbn = objSetting.yupack_fukusuwari_kbn + GetTemplateKeep(.btnWari_kbn.ToggleState)

        End With

        With m_form.Ucl420107M30P01V01_Value_161

            ' Each free remark has its own label and button, so the ten remark fields can be set
            ' independently.
            objSetting.free_biko01 = GetTemplateEnable(.lblFree_biko01.IsTemplateEnable)
            objSetting.free_biko02 = GetTemplateEnable(.lblFree_biko02.IsTemplateEnable)
            objSetting.free_biko03 = GetTemplateEnable(.lblFree_biko03.IsTemplateEnable)
            objSetting.free_biko04 = GetTemplateEnable(.lblFree_biko04.IsTemplateEnable)
            objSetting.free_biko05 = GetTemplateEnable(.lblFree_biko05.IsTemplateEnable)
            objSetting.free_biko06 = GetTemplateEnable(.lblFree_biko06.IsTemplateEnable)
            objSetting.free_biko07 = GetTemplateEnable(.lblFree_biko07.IsTemplateEnable)
            objSetting.free_biko08 = GetTemplateEnable(.lblFree_biko08.IsTemplateEnable)
            objSetting.free_biko09 = GetTemplateEnable(.lblFree_biko09.IsTemplateEnable)
            objSetting.free_biko10 = GetTemplateEnable(.lblFree_biko10.IsTemplateEnable)
        End With

        With m_form.Ucl420107M30P01V01_Keep_161

            objSetting.free_biko01 = objSetting.free_biko01 + GetTemplateKeep(.btnFree_biko01.ToggleState)
            objSetting.free_biko02 = objSetting.free_biko02 + GetTemplateKeep(.btnFree_biko02.ToggleState)
            objSetting.free_biko03 = objSetting.free_biko03 + GetTemplateKeep(.btnFree_biko03.ToggleState)
            objSetting.free_biko04 = objSetting.free_biko04 + GetTemplateKeep(.btnFree_biko04.ToggleState)
            objSetting.free_biko05 = objSetting.free_biko05 + GetTemplateKeep(.btnFree_biko05.ToggleState)
            objSetting.free_biko06 = objSetting.free_biko06 + GetTemplateKeep(.btnFree_biko06.ToggleState)
            objSetting.free_biko07 = objSetting.free_biko07 + GetTemplateKeep(.btnFree_biko07.ToggleState)
            objSetting.free_biko08 = objSetting.free_biko08 + GetTemplateKeep(.btnFree_biko08.ToggleState)
            objSetting.free_biko09 = objSetting.free_biko09 + GetTemplateKeep(.btnFree_biko09.ToggleState)
            objSetting.free_biko10 = objSetting.free_biko10 + GetTemplateKeep(.btnFree_biko10.ToggleState)
        End With

        With m_form
            ' The collapse state of each group box is saved with the template. SetPageData
            ' restores it through InitGroupPlusTable.
            objSetting.grp_syuka = GetIsPlus(.Ucl420107M30P01V01_Value_121.collapseBox.IsPlus)
            ' One grp_ column is written per value panel, fifteen in all. The detail grid panel
            ' maps to grp_body and the basic items panel to grp_shohin.
            objSetting.grp_kanri = GetIsPlus(.Ucl420107M30P01V01_Value_01_011.collapseBox.IsPlus)
            objSetting.grp_yubin_sbt = GetIsPlus(.Ucl420107M30P01V01_Value_02_021.collapseBox.IsPlus)
            objSetting.grp_daibiki = GetIsPlus(.Ucl420107M30P01V01_Value_031.collapseBox.IsPlus)
            objSetting.grp_leisure = GetIsPlus(.Ucl420107M30P01V01_Value_131.collapseBox.IsPlus)
            objSetting.grp_todoke_group = GetIsPlus(.Ucl420107M30P01V01_Value_141.collapseBox.IsPlus)
            objSetting.grp_todoke = GetIsPlus(.Ucl420107M30P01V01_Value_041.collapseBox.IsPlus)
            objSetting.grp_goirai = GetIsPlus(.Ucl420107M30P01V01_Value_05_021.collapseBox.IsPlus)
            objSetting.grp_kiji = GetIsPlus(.Ucl420107M30P01V01_Value_061.collapseBox.IsPlus)
            objSetting.grp_set_shohin = GetIsPlus(.Ucl420107M30P01V01_Value_151.collapseBox.IsPlus)
            objSetting.grp_shohin = GetIsPlus(.Ucl420107M30P01V01_Value_07_021.collapseBox.IsPlus)
            objSetting.grp_body = GetIsPlus(.Ucl420107M30P01V01_Value_171.collapseBox.IsPlus)
            objSetting.grp_haitatsushitei = GetIsPlus(.Ucl420107M30P01V01_Value_081.collapseBox.IsPlus)
            objSetting.grp_unchin = GetIsPlus(.Ucl420107M30P01V01_Value_091.collapseBox.IsPlus)
            objSetting.grp_free = GetIsPlus(.Ucl420107M30P01V01_Value_161.collapseBox.IsPlus)
        End With

        ' The returned row is only read by InsertData and UpdateData in this class. Nothing here
        ' caches it.
        Return objSetting
    End Function

    ''' <summary>
    ''' Fills both article lines from master values. It asks before overwriting only when the form
    ''' already holds article text.
    ''' </summary>
    Public Sub SetKiji(ByVal MstKiji1 As String, ByVal MstKiji2 As String) '記事コードマスタ取得値セット処理
        With m_form
            Dim result As Windows.Forms.DialogResult
            ' Only when both article texts are exactly empty are they filled without asking.
            ' Text made of spaces counts as content and leads to the confirmation.
            If .Ucl420107M30P01V01_Value_061.txtKiji1_nm.Text = "" AndAlso .Ucl420107M30P01V01_Value_061.txtKiji2_nm.Text = "" Then
                ' Both master texts are assigned even when one of them is empty, so an empty
                ' MstKiji2 clears nothing but leaves the second line empty.
                .Ucl420107M30P01V01_Value_061.txtKiji1_nm.Text = MstKiji1
                .Ucl420107M30P01V01_Value_061.txtKiji2_nm.Text = MstKiji2
            Else
                ' If the user cancels, both existing article texts are kept unchanged.
                result = MessageBox.Show(MessageManger.GetMessage("I0742010216"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                ' Both lines are replaced together on OK. No path changes only one of the two
                ' article texts.
                If result = DialogResult.OK Then
                    .Ucl420107M30P01V01_Value_061.txtKiji1_nm.Text = MstKiji1
                    .Ucl420107M30P01V01_Value_061.txtKiji2_nm.Text = MstKiji2
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' 印刷条件を加えた登録情報
    ''' </summary>
    Public Function GetDataForPrintNo() As Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData

        ' Builds the print-condition record from a subset of the fields GetData reads. Every Head
        ' field not assigned here keeps the default that T070DpcPlnTrxData gives it.
        Dim ObjReturn As New Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData

        ObjReturn.Head.yubin_sbt = "0"
        ' input_kbn is fixed to "7" for every call. GetData does not set input_kbn at all.
        ObjReturn.Head.input_kbn = "7"
        ' The member, PC and login IDs come from SystemContext, not from the form. SetHeadData
        ' fills the login label from Heads instead.
        ObjReturn.Head.com_member_id = SystemContext.ComMemberID
        ObjReturn.Head.com_pc_id = SystemContext.ComPcID
        ObjReturn.Head.login_user_id = SystemContext.LoginUserID

        '出荷依頼主
        With m_form.Ucl420107M30P01V01_Value_121
            ' Only the combo's text is used here. GetData also reads the text box when it is
            ' visible, so when only the text box is visible, lin_shop_nm stays unset in the print
            ' data.
            If .cmbLin_shop_cop_cd.Visible = True Then
                ObjReturn.Head.lin_shop_nm = .cmbLin_shop_cop_cd.Text
            End If
            ' The hyphen and mask placeholder are removed, so "123-4567" becomes "1234567".
            ObjReturn.Head.syuka_kokyaku_zip = .txtSyuka_kokyaku_zip.Text.Replace("-", "").Replace("_", "")

        End With

        '郵便種類選択
        With m_form.Ucl420107M30P01V01_Value_02_021
            ' The payment and registered-mail rules match GetData exactly. If no payment radio is
            ' checked, both columns keep their defaults.
            If .rdoMoto_sbt.Checked = True Then
                ObjReturn.Head.motochaku_sbt = "0" '元払い
                ObjReturn.Head.daibiki_sbt = "0" '代引きでない
            End If

            If .rdoChaku_sbt.Checked = True Then
                ObjReturn.Head.motochaku_sbt = "1" '着払い
                ObjReturn.Head.daibiki_sbt = "0" '代引きでない
            End If

            If .rdoDaibiki_sbt.Checked = True Then
                ObjReturn.Head.motochaku_sbt = "0" '元払い
                ObjReturn.Head.daibiki_sbt = "1" '代引き
            End If

            '書留・セキュリティ種別
            If .rdoKakitome_security_sbt0.Checked = True Then
                ObjReturn.Head.kakitome_security_sbt = "0" '書留
            Else
                ObjReturn.Head.kakitome_security_sbt = "2" 'セキュリティ
            End If

        End With

        With m_form.Ucl420107M30P01V01_Value_05_021
            ' Only the postcard flag is taken from the requester panel. "0" is written only when
            ' kbn0 is checked.
            If .rdoGoirai_todokehagaki_kbn0.Checked = True Then
                ObjReturn.Head.goirai_todokehagaki_kbn = "0" 'しない
            Else
                ObjReturn.Head.goirai_todokehagaki_kbn = "1" 'する
            End If
        End With

        '基本項目テーブル2 法令含む
        With m_form.Ucl420107M30P01V01_Value_07_021
            ' The three Ifs let the last checked radio decide. With none checked, horei_sbt keeps
            ' its default, the same outcome as GetData's IIf chain.
            If .rdoHorei_sbt0.Checked = True Then
                ObjReturn.Head.horei_sbt = "0"
            End If
            If .rdoHorei_sbt1.Checked = True Then
                ObjReturn.Head.horei_sbt = "1"
            End If
            If .rdoHorei_sbt2.Checked = True Then
                ObjReturn.Head.horei_sbt = "2"
            End If
        End With

        '配達指定
        With m_form.Ucl420107M30P01V01_Value_081
            ' The delivery zone code is read through SelectedValue, the same as in GetData.
            ObjReturn.Head.haitatsushitei_zon_kbn = DBHelper.GetString(.cmbHaitatsushitei_zon_kbn.SelectedValue)
        End With

        'レジャー用
        With m_form.Ucl420107M30P01V01_Value_131
            '国際・国内区分

            If .rdoKukoriyo_kbn0.Checked = True Then
                ' kukoriyo_kbn uses the same "0" or "1" rule as GetData.
                ObjReturn.Head.kukoriyo_kbn = "0"
            Else
                ObjReturn.Head.kukoriyo_kbn = "1"
            End If

            'レジャー区分
            ObjReturn.Head.leisure_kbn = DBHelper.GetString(.cmbLeisure_kbn.SelectedValue)

        End With

        ' The record is returned to the caller. Nothing in this class stores it.
        Return ObjReturn

    End Function

    ''' <summary>
    ''' Rebuilds the set-product view from the code entered.
    ''' </summary>
    Public Sub SetSetShohin()
        ' Rebuilds the set product view only for a non-blank code that has a master name. A blank
        ' code clears the name label, and a code with no name leaves the panel unchanged.
        With m_form.Ucl420107M30P01V01_Value_151
            Dim strSetshohin_nm As String

            'セットコードが未入力の場合は処理を終了
            If .txtSetshohin_cd.Text.Trim = String.Empty Then
                ' A code made only of spaces counts as blank, so the name label is cleared and
                ' SetView is skipped.
                .lblSetshohin_nm.Text = String.Empty
                Exit Sub
            End If

            'セット商品名称をマスタから取得する。
            strSetshohin_nm = Entity.T070GrpPdtMst.GetSetShohinNm(.txtSetshohin_cd.Text)
            ' When the master has no name for the code, SetView is not called.
            If strSetshohin_nm = String.Empty Then
                ' The name found by the lookup serves only as a check in this method and is never
                ' assigned to lblSetshohin_nm.
                Exit Sub
            End If

            .SetView()
        End With
    End Sub

    ''' <summary>
    ''' Applies the user master's mail permissions to four radio pairs. For each pair, a column
    ''' equal to "0" disables the label and both radios and checks kbn0. Any other value re-enables
    ''' them and leaves the current selection as it is.
    ''' </summary>
    Public Sub SetMailEnable()
        Dim dr As DataRow = Entity.T070UsrLinMst.FindByPrimaryKey()

        ' When no user row is found, none of the mail controls are changed.
        If Not dr Is Nothing Then

            With m_form.Ucl420107M30P01V01_Value_041

                'メールの許可が出ていない場合は選択できないようにする
                If DBHelper.GetString(dr("kyokudome_mail_kbn")) = "0" Then

                    .lblTodoke_kyokudomemail_kbn.Enabled = False
                    .rdoTodoke_kyokudomemail_kbn0.Enabled = False
                    .rdoTodoke_kyokudomemail_kbn1.Enabled = False

                    ' kbn0 is checked even though the radios are disabled. GetData then writes "0"
                    ' for this flag, so a disallowed mail is never saved as requested.
                    .rdoTodoke_kyokudomemail_kbn0.Checked = True

                Else

                    ' Re-enabling does not restore an earlier choice. If kbn0 was forced before,
                    ' it stays checked until the user changes it.
                    .lblTodoke_kyokudomemail_kbn.Enabled = True
                    .rdoTodoke_kyokudomemail_kbn0.Enabled = True
                    .rdoTodoke_kyokudomemail_kbn1.Enabled = True

                End If

                If DBHelper.GetString(dr("haitatsumail_kbn")) = "0" Then

                    .lblTodoke_haitatsumail_kbn.Enabled = False
                    .rdoTodoke_haitatsumail_kbn0.Enabled = False
                    .rdoTodoke_haitatsumail_kbn1.Enabled = False

                    ' The delivery mail pair follows the same rule: a disallowed flag is fixed to
                    ' kbn0.
                    .rdoTodoke_haitatsumail_kbn0.Checked = True

                Else

                    .lblTodoke_haitatsumail_kbn.Enabled = True
                    .rdoTodoke_haitatsumail_kbn0.Enabled = True
                    .rdoTodoke_haitatsumail_kbn1.Enabled = True

                End If

                If DBHelper.GetString(dr("saihaitatsumail_kbn")) = "0" Then


                    .lblTodoke_saihaitatsumail_kbn.Enabled = False
                    .rdoTodoke_saihaitatsumail_kbn0.Enabled = False
                    .rdoTodoke_saihaitatsumail_kbn1.Enabled = False

                    ' The redelivery mail pair is handled the same way, each pair checked against
                    ' its own permission column.
                    .rdoTodoke_saihaitatsumail_kbn0.Checked = True

                Else

                    .lblTodoke_saihaitatsumail_kbn.Enabled = True
                    .rdoTodoke_saihaitatsumail_kbn0.Enabled = True
                    .rdoTodoke_saihaitatsumail_kbn1.Enabled = True

                End If

            End With

            With m_form.Ucl420107M30P01V01_Value_05_021

                ' The same rule applies to the requester's delivery mail. When disallowed, the
                ' choice is disabled and fixed to "0" so that GetData saves "0".
                If DBHelper.GetString(dr("haitatsukanryo_mail_kbn")) = "0" Then

                    .lblGoirai_todokemail_kbn.Enabled = False

                    .rdoGoirai_todokemail_kbn0.Enabled = False
                    .rdoGoirai_todokemail_kbn1.Enabled = False

                    ' The requester's delivery mail radio is fixed to kbn0 here. SetFormData would
                    ' otherwise have selected kbn1 for a blank stored value.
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
    ''' A non-blank group code calls SetControls(False) on the recipient panel. A code made only
    ''' of spaces counts as blank.
    ''' </summary>
    Public Sub SetTodokeGroup()
        With m_form
            ' Trim makes a code of spaces count as blank, so SetControls(True) runs for it.
            If .Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Text.Trim = String.Empty Then
                .Ucl420107M30P01V01_Value_041.SetControls(True)
            Else
                .Ucl420107M30P01V01_Value_041.SetControls(False)
            End If
        End With
    End Sub
    ''' <summary>
    ''' The header and the settings are both read from the current form before the base insert.
    ''' The result is whatever the base InsertData returns.
    ''' </summary>
    Public Function InsertData() As Boolean

        ' The head and detail data come from GetData and the per-field settings from
        ' GetFormSetting, both read from the form as it stands at call time.
        Dim objData As Entity.T070DTplpcPlnTrxHer.HeadRow = GetData()
        Dim objSetting As Entity.T070TplDpcPlnTrxCnf.SettingRow = GetFormSetting()

        ' The base InsertData receives the head row, the setting row and YUPACK_SHITEN_SYOSEI, and
        ' its result is returned unchanged.
        Return MyBase.InsertData(objData, objSetting, YUPACK_SHITEN_SYOSEI)

    End Function
    ''' <summary>
    ''' Saves the current form over an existing template. It builds the same data and settings as
    ''' InsertData and adds the selected template key.
    ''' </summary>
    Public Function UpdateData() As Boolean

        Dim objData As Entity.T070DTplpcPlnTrxHer.HeadRow = GetData()
        Dim objSetting As Entity.T070TplDpcPlnTrxCnf.SettingRow = GetFormSetting()
        ' The template is identified by the combo's SelectedValue, not by its text. GetData
        ' puts the display text into tpl_nm.
        Dim TemplateName As String = DBHelper.GetString(m_form.cmbTemplate.SelectedValue)

        ' The base UpdateData receives the key read from SelectedValue, and its result is returned
        ' unchanged.
        Return MyBase.UpdateData(objData, objSetting, TemplateName, YUPACK_SHITEN_SYOSEI)

    End Function
    ''' <summary>
    ''' Deletes by template key only. Neither GetData nor GetFormSetting runs, so the form's
    ''' contents play no part.
    ''' </summary>
    Public Function DeleteData() As Boolean

        ' A template that is not selected gives an empty string here, through
        ' DBHelper.GetString.
        Dim TemplateName As String = DBHelper.GetString(m_form.cmbTemplate.SelectedValue)

        ' The base DeleteData result is returned as it is, including for the empty key an
        ' unselected template gives.
        Return MyBase.DeleteData(TemplateName)
    End Function
    ''' <summary>
    ''' Hides the designated-place controls on both the value panel and the keep panel. GetData
    ''' and GetFormSetting read none of these controls.
    ''' </summary>
    Public Sub ShiteibasyoCheck()
        ' Hides the designated-place labels, check box and combos on the value panel. No method in
        ' this class makes them visible again.
        With m_form.Ucl420107M30P01V01_Value_081

            .lblShiteibasyo_Flg.Visible = False  '指定場所Label
            .lblShiteibasyo_Kibou1.Visible = False  '指定場所１Label
            .lblShiteibasyo_Kibou2.Visible = False  '指定場所２Label
            .lblShiteibasyo_chime.Visible = False  '指定場所－Label
            .chkShiteibasyo_Flg.Visible = False  '指定場所checkbox 
            .chkShiteibasyo_Flg.Visible = False  '指定場所checkbox 
            .cmbShiteibasyo_Kibou1.Visible = False '指定場所１combobox
            .cmbShiteibasyo_Kibou2.Visible = False '指定場所２combobox
            .cmbShiteibasyo_Chime.Visible = False  '指定場所－combobox
        End With
        ' The keep panel's matching labels and four toggle buttons are hidden as well, so the
        ' designated-place fields disappear from both tabs together.
        With m_form.Ucl420107M30P01V01_Keep_081

            .lblShiteibasyo_Flg.Visible = False
            .lblShiteibasyo_Kibou1.Visible = False
            .lblShiteibasyo_Kibou2.Visible = False
            .lblShiteibasyo_Chime.Visible = False
            .btnShiteibasyo_flg.Visible = False
            .btnShiteibasyo_Kibou1.Visible = False
            .btnShiteibasyo_Kibou2.Visible = False
            .btnShiteibasyo_Chime.Visible = False
        End With
    End Sub

End Class
