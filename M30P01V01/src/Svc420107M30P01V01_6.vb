' Moves a shipping-label template between a form's grouped user controls and database rows, and
' records how each field is shown and kept. SetPageData loads the header, detail and field-setting
' tables for the template chosen in cmbTemplate, applies the settings, fills the controls through
' SetFormData and then enables or locks them by the header's input_kbn. GetData and GetFormSetting
' read the same controls back into a header row with detail lines and a setting row, which
' InsertData and UpdateData hand to the base class, while DeleteData needs only the template id.
' Every method works on the one form passed to the constructor, and the delete and submit buttons
' carry input_kbn from loading to saving. Option Strict Off lets the Object results of IIf be
' assigned to Boolean and String without explicit casts.
Option Strict Off
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

''' <summary>
''' Screen service for one template-maintenance form; it holds no data of its own beyond the form
''' reference, so every read and write goes straight to that form's controls.
''' </summary>
Public Class Svc420107M30P01V01_6
    Inherits ServiceBase

    '-------------------------------------------------------------------------------
    '   クラス変数定義
    '-------------------------------------------------------------------------------
    Private m_form As Frm420107M30P01V01_6  'フォーム

    '-------------------------------------------------------------------------------
    '   コンストラクタ
    '-------------------------------------------------------------------------------
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="argForm">フォーム</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal argForm As Frm420107M30P01V01_6)

        ' Every method of this class reads or writes the controls of this form, so it must be set
        ' before any of them is called.
        m_form = argForm

    End Sub


    '-------------------------------------------------------------------------------
    '   public関数定義
    '-------------------------------------------------------------------------------
#Region "SetFormData() フォームデータ設定処理"
    ''' <summary>
    ''' フォームデータ設定処理
    ''' </summary>
    ''' <param name="dtHead">ヘッダデータ</param>
    ''' <param name="dtDetail">明細データ</param>
    ''' <remarks></remarks>
    Private Sub SetFormData(ByVal dtHead As DataTable, ByVal dtDetail As DataTable)

        ' Precondition: dtHead has at least one row; dtDetail may be empty. Only the first row of
        ' each is used. Values are pushed into the controls so that GetData can read them back in the
        ' same shapes.
        Dim drHead As DataRow = dtHead.Rows(0)

        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_10  依頼主情報
        '--------------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_101

            ' The combo's value packs three ids into one comma-joined string, in the order member,
            ' PC, login user; for ids A, B and C the value is "A,B,C". GetData splits it on commas
            ' by position, so this order must match there.
            .cmbMoto_commember_id.SelectedValue = Core.ReplaceNullValueAsString(drHead("moto_commember_id"), "").Trim _
                                                & "," & Core.ReplaceNullValueAsString(drHead("moto_pc_id"), "").Trim _
                                                & "," & Core.ReplaceNullValueAsString(drHead("moto_login_user_id"), "").Trim

        End With
        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_11_01  先方連携
        '--------------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_11_011

            ' Same three-part comma-joined value as the requester combo; GetData splits it at
            ' indexes 0, 1 and 2 in this order.
            .cmbSaki_com_member_id.SelectedValue = Core.ReplaceNullValueAsString(drHead("saki_com_member_id"), "").Trim _
                                                 & "," & Core.ReplaceNullValueAsString(drHead("saki_com_pc_id"), "").Trim _
                                                 & "," & Core.ReplaceNullValueAsString(drHead("saki_login_user_id"), "").Trim
            ' Only "1" checks the box; any other stored value, including empty, leaves it
            ' unchecked, and GetData then saves "2". A stored "0" therefore comes back as "2"
            ' after a load and save.
            If DBHelper.GetString(drHead("syuka_kibou_kbn")) = "1" Then
                .chkSyuka_kibou_kbn.Checked = True

            Else
                .chkSyuka_kibou_kbn.Checked = False

            End If

            ' Loaded as stored; GetData removes every "/" on save, so a value typed as yyyy/MM/dd
            ' is saved as yyyyMMdd.
            .txtSyuka_ymd.Text = DBHelper.GetString(drHead("syuka_ymd"))

            ' Only YUPACK_KANYI selects the first radio; every other value selects the second,
            ' which GetData saves as YUBIAN_KANYI, so an unrecognised code is rewritten on the
            ' next save.
            If DBHelper.GetString(drHead("syuka_zon_kbn")) = YUPACK_KANYI Then
                .rdoSyuka_zon_kbn1.Checked = True

            Else
                .rdoSyuka_zon_kbn2.Checked = True

            End If

        End With
        '-------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_01_02 管理
        '-------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_01_021

            ' GetData removes the "/" separators from this text when it builds the header row.
            .txtHaisoyoteidd_ymd.Text = DBHelper.GetString(drHead("haisoyoteidd_ymd"))

            ' Same two-way mapping as syuka_zon_kbn: YUPACK_KANYI picks radio 1, anything else
            ' picks radio 2 and is saved back as YUBIAN_KANYI.
            If DBHelper.GetString(drHead("haisoyoteitime_kbn")) = YUPACK_KANYI Then
                .rdoHaisoyoteitime_kbn1.Checked = True

            Else
                .rdoHaisoyoteitime_kbn2.Checked = True

            End If

            ' Plain text round-trip; GetData copies these three boxes back unchanged.
            .txtOkyakusama_kanri_no.Text = DBHelper.GetString(drHead("okyakusama_kanri_no"))
            .txtJyuchu_no.Text = DBHelper.GetString(drHead("jyuchu_no"))
            .txtTsuiseki_no.Text = DBHelper.GetString(drHead("tsuiseki_no"))

        End With
        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_02_03  郵便区別印字情報
        '--------------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_02_031

            ' Each code from 1 to 8 except 4 has its own radio; a value matching none of them
            ' checks nothing, so the radio state from before this call stays in place.
            If DBHelper.GetString(drHead("yubin_sbt")) = "1" Then
                .rdoYubin_sbt1.Checked = True
            End If

            If DBHelper.GetString(drHead("yubin_sbt")) = "2" Then
                .rdoYubin_sbt2.Checked = True
            End If

            If DBHelper.GetString(drHead("yubin_sbt")) = "3" Then
                .rdoYubin_sbt3.Checked = True
            End If

            If DBHelper.GetString(drHead("yubin_sbt")) = "5" Then
                .rdoYubin_sbt5.Checked = True
            End If

            If DBHelper.GetString(drHead("yubin_sbt")) = "6" Then
                .rdoYubin_sbt6.Checked = True
            End If

            If DBHelper.GetString(drHead("yubin_sbt")) = "7" Then
                .rdoYubin_sbt7.Checked = True
            End If

            If DBHelper.GetString(drHead("yubin_sbt")) = "8" Then
                .rdoYubin_sbt8.Checked = True
            End If

            ' "0" selects radio 0; any other value, including empty, selects radio 1, which
            ' GetData saves as "1".
            If DBHelper.GetString(drHead("daibiki_sbt")) = "0" Then
                .rdoDaibiki_sbt0.Checked = True
            Else
                .rdoDaibiki_sbt1.Checked = True
            End If

            ' Codes 0 to 3 each have a radio; any other value leaves the current selection as it
            ' was.
            If DBHelper.GetString(drHead("kakitome_security_sbt")) = "0" Then
                .rdoKakitome_security_sbt0.Checked = True
            End If
            If DBHelper.GetString(drHead("kakitome_security_sbt")) = "1" Then
                .rdoKakitome_security_sbt1.Checked = True
            End If
            If DBHelper.GetString(drHead("kakitome_security_sbt")) = "2" Then
                .rdoKakitome_security_sbt2.Checked = True
            End If
            If DBHelper.GetString(drHead("kakitome_security_sbt")) = "3" Then
                .rdoKakitome_security_sbt3.Checked = True
            End If

            ' Only the displayed text is set here; the list selection, which GetData reads through
            ' SelectedValue, is set again from the trimmed value at the end of this method.
            .cmbPrint_no.Text = DBHelper.GetString(drHead("print_no"))
            ' GetData strips the thousands commas from this amount, so "1,500" is saved as "1500".
            .txtSongaiyosyo_amn.Text = DBHelper.GetString(drHead("songaiyosyo_amn"))

        End With
        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_03  代引情報
        '--------------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_031

            ' Both amounts are saved by GetData with their commas removed, e.g. "12,000" becomes
            ' "12000".
            .txtDaibiki_shinadai_kingaku.Text = DBHelper.GetString(drHead("daibiki_shinadai_kingaku"))
            .txtDaibiki_shinashohizei_kingaku.Text = DBHelper.GetString(drHead("daibiki_shinashohizei_kingaku"))

        End With
        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_14  届け先グループ
        '--------------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_141

            ' The group name label is not stored in the header; it is looked up from the
            ' delivery-group master each time the code is loaded.
            .txtTodoke_group_cd.Text = DBHelper.GetString(drHead("todoke_group_cd"))
            ' 確認した内容をラベルにセットする 
            .lblTodoke_group_nm.Text = T070GrpDlivryPlcMst.GetTodokeGroupNm(.txtTodoke_group_cd.Text)
        End With
        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_04  届先情報
        '--------------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_041

            ' GetData removes "_" and "-" from the zip, so "123-4567" is saved as "1234567" and a
            ' partly filled mask such as "123-____" as "123".
            .txtTodoke_kokyaku_zip.Text = DBHelper.GetString(drHead("todoke_kokyaku_zip"))
            .txtTodoke_kokyaku_adr1.Text = DBHelper.GetString(drHead("todoke_kokyaku_adr1"))
            .txtTodoke_kokyaku_adr2.Text = DBHelper.GetString(drHead("todoke_kokyaku_adr2"))
            .txtTodoke_kokyaku_adr3.Text = DBHelper.GetString(drHead("todoke_kokyaku_adr3"))
            .txtTodoke_kokyaku1_nm.Text = DBHelper.GetString(drHead("todoke_kokyaku1_nm"))
            .txtTodoke_kokyaku2_nm.Text = DBHelper.GetString(drHead("todoke_kokyaku2_nm"))
            ' The honorific combo is matched by value, so a stored code that is not in its list
            ' does not select an item and GetData reads back an empty string for it.
            .cmbTodoke_keisho_kbn.SelectedValue = DBHelper.GetString(drHead("todoke_keisho_kbn"))
            .txtTodoke_kokyaku_key_cd.Text = DBHelper.GetString(drHead("todoke_kokyaku_key_cd"))
            .txtTodoke_kokyaku_tel.Text = DBHelper.GetString(drHead("todoke_kokyaku_tel"))
            .txtTodoke_mail1_adr.Text = DBHelper.GetString(drHead("todoke_mail1_adr"))
            ' Only "1" checks the post-office pickup box; GetData saves the box as "1" or "0".
            If DBHelper.GetString(drHead("todoke_kyokudome_kbn")) = "1" Then
                .chkTodoke_kyokudome_kbn.Checked = True
            Else
                .chkTodoke_kyokudome_kbn.Checked = False
            End If
            .txtTodoke_kyokudome_zip.Text = DBHelper.GetString(drHead("todoke_kyokudome_shiten_nm"))
            ' The pickup address and zip are kept in properties of the user control rather than in
            ' visible boxes; GetData copies both properties back unchanged.
            .todoke_kyokudome_adr = DBHelper.GetString(drHead("todoke_kyokudome_adr"))
            .todoke_kyokudome_zip = DBHelper.GetString(drHead("todoke_kyokudome_zip"))

            ' For each of the three mail flags, "1" selects radio 1 and any other value selects
            ' radio 0; GetData saves radio 0 as "0" and otherwise "1". SetMailEnable can later
            ' force these radios to 0.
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
        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_05_03  ご依頼主情報
        '--------------------------------------------------------------------------------------
        With m_form.ucl420107M30P01V01_Value_05_031

            ' Only "1" checks the same-as-user box; GetData saves it as "1" or "0".
            If DBHelper.GetString(drHead("goirai_riyo_doitsu_kbn")) = "1" Then
                .chkGoirai_riyo_doitsu_kbn.Checked = True
            Else
                .chkGoirai_riyo_doitsu_kbn.Checked = False
            End If

            .txtGoirai_kokyaku_zip.Text = DBHelper.GetString(drHead("goirai_kokyaku_zip"))
            .txtGoirai_kokyaku_adr1.Text = DBHelper.GetString(drHead("goirai_kokyaku_adr1"))
            .txtGoirai_kokyaku_adr2.Text = DBHelper.GetString(drHead("goirai_kokyaku_adr2"))
            .txtGoirai_kokyaku_adr3.Text = DBHelper.GetString(drHead("goirai_kokyaku_adr3"))
            .txtGoirai_kokyaku1_nm.Text = DBHelper.GetString(drHead("goirai_kokyaku1_nm"))
            .txtGoirai_kokyaku2_nm.Text = DBHelper.GetString(drHead("goirai_kokyaku2_nm"))
            ' Matched by value like the delivery honorific; a code missing from the list leaves
            ' the combo without a selected item.
            .cmbGoirai_keisho_kbn.SelectedValue = DBHelper.GetString(drHead("goirai_keisho_kbn"))
            .txtGoirai_kokyaku_key_cd.Text = DBHelper.GetString(drHead("goirai_kokyaku_key_cd"))
            .txtGoirai_kokyaku_tel.Text = DBHelper.GetString(drHead("goirai_kokyaku_tel"))
            ' Only the first mail address is trimmed on load; the second is shown exactly as
            ' stored, and GetData saves both boxes untrimmed.
            .txtGoirai_mail1_adr.Text = DBHelper.GetString(drHead("goirai_mail1_adr")).Trim

            .txtGoirai_mail2_adr.Text = DBHelper.GetString(drHead("goirai_mail2_adr"))

            ' "0" selects radio 0; any other value selects radio 1, saved by GetData as "1".
            If DBHelper.GetString(drHead("goirai_todokemail_kbn")) = "0" Then
                .rdoGoirai_todokemail_kbn0.Checked = True
            Else
                .rdoGoirai_todokemail_kbn1.Checked = True
            End If

        End With
        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_06  記事
        '--------------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_061

            ' Two free-text notes; SetKiji can later overwrite them with master notes.
            .txtKiji1_nm.Text = DBHelper.GetString(drHead("kiji1_nm"))
            .txtKiji2_nm.Text = DBHelper.GetString(drHead("kiji2_nm"))

        End With
        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_15  セット商品
        '--------------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_151

            ' The set-product name is looked up from the product master by code, so an unknown
            ' code shows whatever that lookup returns for it.
            .txtSetshohin_cd.Text = DBHelper.GetString(drHead("setshohin_cd"))
            .lblSetshohin_nm.Text = T070GrpPdtMst.GetSetShohinNm(.txtSetshohin_cd.Text)
            ' The set type combo is matched by value and read back by GetData through
            ' SelectedValue.
            .cmbSetshohin_kbn.SelectedValue = DBHelper.GetString(drHead("setshohin_kbn"))

        End With
        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_07_03    商品(一番上の行)
        '--------------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_07_031

            ' リストUCで表示しているのを　ユーザーコントロール(Ucl420107M30P01V01_Value_07_03)に入れる 
            If dtDetail.Rows.Count > 0 Then
                ' Only the first detail row is shown; its values go into properties of the product
                ' control, and GetData uses them when no set-product code is entered. With an
                ' empty detail table these properties keep whatever they held before.
                .shohin_cd = DBHelper.GetString(dtDetail.Rows(0)("shohin_cd"))
                .shohin_nm = DBHelper.GetString(dtDetail.Rows(0)("shohin_nm"))
                .shohin_suryo = DBHelper.GetString(dtDetail.Rows(0)("shohin_suryo"))
                .shohin_jyuryo = DBHelper.GetString(dtDetail.Rows(0)("shohin_jyuryo"))
                .shohin_tanka = DBHelper.GetString(dtDetail.Rows(0)("shohin_tanka"))
                .shohin_kingaku = DBHelper.GetString(dtDetail.Rows(0)("shohin_kingaku"))

                ' The name is also put in the visible text box; the other values stay only in the
                ' properties.
                .txtShohin_nm.Text = DBHelper.GetString(dtDetail.Rows(0)("shohin_nm"))
            End If
            ' The total weight comes from the header, not from the detail row; GetData saves it
            ' with commas removed.
            .txtShohin_jyuryo_amn.Text = DBHelper.GetString(drHead("shohin_jyuryo_amn"))
            ' The order date box is filled from the header's field_yobi07, and GetData removes its
            ' "/" separators when saving it back there.
            .txtOrderYmd.Text = DBHelper.GetString(drHead("field_yobi07"))

        End With

        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_08_02  配達指定
        '--------------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_08_021

            ' Only "1" checks the delivery-date box; GetData saves it as "1" or "0".
            If DBHelper.GetString(drHead("haitatsushitei_sbt")) = "1" Then
                .chkHaitatsushitei_sbt.Checked = True
            Else
                .chkHaitatsushitei_sbt.Checked = False
            End If
            ' GetData removes "/" from this date on save.
            .txtHaitatsushitei_ymd.Text = DBHelper.GetString(drHead("haitatsushitei_ymd"))
            ' Time-zone code matched by value; GetData reads it back through SelectedValue.
            .cmbHaitatsushitei_zon_kbn.SelectedValue = DBHelper.GetString(drHead("haitatsushitei_zon_kbn"))

        End With
        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_09_01   運賃
        '--------------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_09_011

        End With
        '--------------------------------------------------------------------------------------
        '   ucl420107M30P01V01_Value_16  自由
        '--------------------------------------------------------------------------------------
        With m_form.Ucl420107M30P01V01_Value_161

            ' The ten free remarks are copied in and read back by GetData without any conversion.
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
        With m_form.Ucl420107M30P01V01_Value_02_031.cmbPrint_no

            ' Runs after all other sections and sets the print number selection from the trimmed
            ' stored value; GetData reads this SelectedValue, not the text set earlier.
            .SelectedValue = DBHelper.GetString(drHead("print_no")).Trim

        End With
    End Sub
#End Region

#Region "SetHeadData コントロールに値をセット"
    ''' <summary>
    ''' コントロールに値をセットする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetHeadData()
        ' Shows the login user id from Heads in the form header label; nothing in this class reads
        ' it back.
        With m_form
            '------------------------------------------
            ' ログインユーザーID
            '------------------------------------------
            .lblLogin_user_id.Text = Heads.login_user_id
        End With

    End Sub
#End Region

#Region "SetDefaultData デフォルトのデータをセット"
    ''' <summary>
    ''' デフォルト値をセット
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetDefaultData()

        With m_form.Ucl420107M30P01V01_Value_01_021

            ' New input starts with the second delivery-time radio, which GetData saves as
            ' YUBIAN_KANYI.
            .rdoHaisoyoteitime_kbn2.Checked = True

        End With

    End Sub
#End Region

#Region "SetDefaultSetting デフォルト項目設定による設定"
    ''' <summary>
    ''' デフォルト項目設定による設定を行う
    ''' </summary>
    ''' <param name="argEnabled">保守可否</param>
    ''' <remarks></remarks>
    Public Sub SetDefaultSetting(ByVal argEnabled As Boolean)

        ' The value controls on the first tab and the keep toggles on the second tab are switched
        ' together, so both tabs are always left in the same editable state.
        SetUclValueControlEnable(m_form.TabPage1.Controls, argEnabled)
        SetUclKeepControlEnable(m_form.TabPage2.Controls, argEnabled)

    End Sub

    ''' <summary>
    ''' This overload takes no argument and changes nothing; only the Boolean overload switches
    ''' controls.
    ''' </summary>
    Public Sub SetDefaultSetting()

    End Sub
#End Region

#Region "ClearView 画面情報をクリアする"
    ''' <summary>
    ''' 画面情報をクリアする
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub ClearView()

        ' ビューのクリア
        ClearView(m_form.TabPage1.Controls)
        ' The second tab holds the keep-setting toggles, so it is reset by the template-specific
        ' clear rather than the value clear used for the first tab.
        ClearTemplateView(m_form.TabPage2.Controls)

        ' 商品のクリア
        m_form.Ucl420107M30P01V01_Value_07_031.ClearView()
        ' 届け先グループのクリア
        m_form.Ucl420107M30P01V01_Value_141.ClearView()
        ' セット商品のクリア
        m_form.Ucl420107M30P01V01_Value_151.ClearView()
        ' 代引額のクリア
        m_form.Ucl420107M30P01V01_Value_031.deDaibiki_shinadai_kingaku = 0

        ' 削除ボタンのパラメータクリア
        m_form.btnDelete.Parameter = String.Empty
        ' 保存ボタンのパラメータクリア
        m_form.btnSubmit.Parameter = String.Empty
        ' デフォルト項目設定による設定
        SetDefaultSetting(False)

    End Sub
#End Region

#Region "SetPageData ページデータの取得"
    ''' <summary>
    ''' ページデータを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetPageData()

        ' 宅配便印字指定ヘッダテーブル取得
        Ent.SelectHeadData(m_form.cmbTemplate.SelectedValue.ToString())
        ' The template id is the selected value of cmbTemplate converted with ToString, so a
        ' template must be selected before this runs; the same id selects the header, detail and
        ' setting tables.
        Dim dtHead As DataTable = Ent.SelectHeadData(m_form.cmbTemplate.SelectedValue.ToString())
        ' 宅配便印字指定明細テーブル取得
        Dim dtDetail As DataTable = Ent.SelectDetailData(m_form.cmbTemplate.SelectedValue.ToString())
        ' 項目設定テーブル取得
        Dim dtSetting As DataTable = Ent.SelectSettingData(m_form.cmbTemplate.SelectedValue.ToString())

        ' 項目設定が取得できる場合表示項目の切り替えを行う
        If dtSetting.Rows.Count > 0 Then
            ' Field settings are applied before the values: first the labels on the value tab,
            ' then the keep toggles on the second tab, then the open or closed state of each group
            ' built by InitGroupPlusTable. With no setting rows the current layout stays.
            SetLabels(m_form.TabPage1.Controls, dtSetting)
            SetButtons(m_form.TabPage2.Controls, dtSetting)
            SetGroupPlus(m_form.TabPage1.Controls, InitGroupPlusTable(dtSetting))
        End If

        ' ヘッダデータが取得できる場合フォームへの値セットを行う
        If dtHead.Rows.Count > 0 Then
            ' SetFormData reads Rows(0) of the header table, and of the detail table only when it
            ' has rows. When there is no header row, the
            ' form and both button parameters are left as they were.
            SetFormData(dtHead, dtDetail)
            ' A header whose input_kbn is "B" locks both tabs; any other value, including empty,
            ' unlocks them. For "B", bolEnable is False and every value and keep control is
            ' disabled.
            Dim bolEnable As Boolean = IIf(DBHelper.GetString(dtHead.Rows(0)("input_kbn")) = "B", False, True)
            SetUclValueControlEnable(m_form.TabPage1.Controls, bolEnable)
            SetUclKeepControlEnable(m_form.TabPage2.Controls, bolEnable)
            ' 削除ボタンに入力区分をパラメータとしてセットする
            m_form.btnDelete.Parameter = DBHelper.GetString(dtHead.Rows(0)("input_kbn"))
            ' 保存ボタンに入力区分をパラメータとしてセットする
            m_form.btnSubmit.Parameter = DBHelper.GetString(dtHead.Rows(0)("input_kbn"))

        End If

    End Sub
#End Region

#Region "GetData データを取得する"
    ''' <summary>
    ''' コントロールの値をオブジェクトに詰め直す
    ''' </summary>
    ''' <returns>T070DTplpcPlnTrxHer.HeadRow</returns>
    ''' <remarks></remarks>
    Public Function GetData() As T070DTplpcPlnTrxHer.HeadRow

        ' A fresh header row is built on each call, so values from an earlier call never carry
        ' over; fields whose controls are not read below keep the row's own defaults.
        Dim headRow As New T070DTplpcPlnTrxHer.HeadRow

        ' The detail list starts empty and receives one entry per product line in the product
        ' section below.
        headRow.Detail = New ArrayList()

        ' 写植用テンプレート名セット
        headRow.tpl_nm = m_form.cmbTemplate.Text


        ' 【依頼主情報】
        With m_form.Ucl420107M30P01V01_Value_101

            Dim moto_gr() As String
            ' An empty selection sets all three ids to Nothing. Otherwise the value must hold
            ' three comma-separated parts, e.g. "A,B,C" gives member A, PC B and user C; fewer
            ' parts make the index lookups below throw.
            Dim motoStr As String = DBHelper.GetString(.cmbMoto_commember_id.SelectedValue)
            If Not motoStr.Equals(String.Empty) Then
                moto_gr = motoStr.Split(",")
                headRow.moto_commember_id = moto_gr(0)
                headRow.moto_pc_id = moto_gr(1)
                headRow.moto_login_user_id = moto_gr(2)
            Else
                headRow.moto_commember_id = Nothing
                headRow.moto_pc_id = Nothing
                headRow.moto_login_user_id = Nothing
            End If

        End With

        '【先方連携】
        With m_form.Ucl420107M30P01V01_Value_11_011
            Dim saki_gr() As String
            ' Same split as the requester combo: empty gives three Nothing values, otherwise parts
            ' 0, 1 and 2 go to member, PC and login user.
            Dim sakiStr As String = DBHelper.GetString(.cmbSaki_com_member_id.SelectedValue)
            If Not sakiStr.Equals(String.Empty) Then
                saki_gr = sakiStr.Split(",")
                headRow.saki_com_member_id = saki_gr(0)
                headRow.saki_com_pc_id = saki_gr(1)
                headRow.saki_login_user_id = saki_gr(2)
            Else
                headRow.saki_com_member_id = Nothing
                headRow.saki_com_pc_id = Nothing
                headRow.saki_login_user_id = Nothing
            End If
            ' Saved as "1" when checked and "2" when not, the opposite pair to what SetFormData
            ' tests, which checks only for "1".
            If .chkSyuka_kibou_kbn.Checked Then
                headRow.syuka_kibou_kbn = "1"
            Else
                headRow.syuka_kibou_kbn = "2"
            End If
            ' Removing every "/" turns a yyyy/MM/dd entry into yyyyMMdd before it is stored.
            headRow.syuka_ymd = .txtSyuka_ymd.Text.Replace("/", "")
            ' Radio 1 saves YUPACK_KANYI and anything else saves YUBIAN_KANYI, so this field
            ' always gets one of the two constants.
            If .rdoSyuka_zon_kbn1.Checked Then headRow.syuka_zon_kbn = YUPACK_KANYI Else headRow.syuka_zon_kbn = YUBIAN_KANYI
        End With


        '【管理】
        With m_form.Ucl420107M30P01V01_Value_01_021

            ' Date stored without "/" separators, in the same way as the shipping date.
            headRow.haisoyoteidd_ymd = .txtHaisoyoteidd_ymd.Text.Replace("/", "")

            ' Radio 1 gives YUPACK_KANYI and otherwise YUBIAN_KANYI, matching the mapping used in
            ' SetFormData and the default set by SetDefaultData.
            If .rdoHaisoyoteitime_kbn1.Checked Then
                headRow.haisoyoteitime_kbn = YUPACK_KANYI
            Else
                headRow.haisoyoteitime_kbn = YUBIAN_KANYI
            End If

            headRow.okyakusama_kanri_no = .txtOkyakusama_kanri_no.Text
            headRow.jyuchu_no = .txtJyuchu_no.Text

            headRow.tsuiseki_no = .txtTsuiseki_no.Text

        End With

        ' 【郵便区分】
        With m_form.Ucl420107M30P01V01_Value_02_031

            ' Each checked radio overwrites the value in turn, so if more than one were checked
            ' the last in the order 1, 2, 3, 5, 6, 7, 8 wins; if none is checked yubin_sbt is not
            ' assigned here.
            If .rdoYubin_sbt1.Checked Then
                headRow.yubin_sbt = "1"
            End If
            If .rdoYubin_sbt2.Checked Then
                headRow.yubin_sbt = "2"
            End If
            If .rdoYubin_sbt3.Checked Then
                headRow.yubin_sbt = "3"
            End If
            If .rdoYubin_sbt5.Checked Then
                headRow.yubin_sbt = "5"
            End If
            If .rdoYubin_sbt6.Checked Then
                headRow.yubin_sbt = "6"
            End If
            If .rdoYubin_sbt7.Checked Then
                headRow.yubin_sbt = "7"
            End If
            If .rdoYubin_sbt8.Checked Then
                headRow.yubin_sbt = "8"
            End If
            ' Radio 0 saves "0" and anything else saves "1", so this field is always set.
            If .rdoDaibiki_sbt0.Checked Then
                headRow.daibiki_sbt = "0"
            Else
                headRow.daibiki_sbt = "1"
            End If
            ' Codes 0 to 3 are set only by a checked radio; with no radio checked the field keeps
            ' the header row's default.
            If .rdoKakitome_security_sbt0.Checked Then
                headRow.kakitome_security_sbt = "0"
            End If
            If .rdoKakitome_security_sbt1.Checked Then
                headRow.kakitome_security_sbt = "1"
            End If
            If .rdoKakitome_security_sbt2.Checked Then
                headRow.kakitome_security_sbt = "2"
            End If
            If .rdoKakitome_security_sbt3.Checked Then
                headRow.kakitome_security_sbt = "3"
            End If
            ' The print number comes from the list selection, not the typed text, so text that
            ' matches no item saves as empty.
            headRow.print_no = DBHelper.GetString(.cmbPrint_no.SelectedValue)
            ' Commas are stripped so "2,000" is stored as "2000"; no other check on the number is
            ' made here.
            headRow.songaiyosyo_amn = .txtSongaiyosyo_amn.Text.Replace(",", "")
        End With

        '【代引】
        With m_form.Ucl420107M30P01V01_Value_031
            ' Both cash-on-delivery amounts lose their thousands commas, e.g. "1,080" becomes
            ' "1080".
            headRow.daibiki_shinadai_kingaku = .txtDaibiki_shinadai_kingaku.Text.Replace(",", "")
            headRow.daibiki_shinashohizei_kingaku = .txtDaibiki_shinashohizei_kingaku.Text.Replace(",", "")
        End With

        '【届け先グループ】
        With m_form.Ucl420107M30P01V01_Value_141
            ' Only the code is saved; the group name shown beside it is looked up again on every
            ' load.
            headRow.todoke_group_cd = .txtTodoke_group_cd.Text

        End With

        '【届け先】
        With m_form.Ucl420107M30P01V01_Value_041

            ' Mask characters and hyphens are removed, so a zip entered as "123-4567" is stored as
            ' "1234567".
            headRow.todoke_kokyaku_zip = .txtTodoke_kokyaku_zip.Text.Replace("_", "").Replace("-", "")
            headRow.todoke_kokyaku_adr1 = .txtTodoke_kokyaku_adr1.Text
            headRow.todoke_kokyaku_adr2 = .txtTodoke_kokyaku_adr2.Text
            headRow.todoke_kokyaku_adr3 = .txtTodoke_kokyaku_adr3.Text

            headRow.todoke_kokyaku1_nm = .txtTodoke_kokyaku1_nm.Text
            headRow.todoke_kokyaku2_nm = .txtTodoke_kokyaku2_nm.Text
            headRow.todoke_keisho_kbn = DBHelper.GetString(.cmbTodoke_keisho_kbn.SelectedValue)

            headRow.todoke_kokyaku_key_cd = .txtTodoke_kokyaku_key_cd.Text
            headRow.todoke_kokyaku_tel = .txtTodoke_kokyaku_tel.Text
            headRow.todoke_mail1_adr = .txtTodoke_mail1_adr.Text
            ' The pickup flag is saved as "1" when checked and "0" otherwise, passed through
            ' DBHelper.GetString to turn the IIf result into a string.
            headRow.todoke_kyokudome_kbn = DBHelper.GetString(IIf(.chkTodoke_kyokudome_kbn.Checked, "1", "0"))
            ' The pickup zip and address come from the control's properties set in SetFormData,
            ' and the branch name comes from the visible box, mirroring how they were loaded.
            headRow.todoke_kyokudome_zip = .todoke_kyokudome_zip
            headRow.todoke_kyokudome_shiten_nm = .txtTodoke_kyokudome_zip.Text
            headRow.todoke_kyokudome_adr = .todoke_kyokudome_adr

            ' For each of the three mail flags radio 0 saves "0" and anything else "1"; when
            ' SetMailEnable has disabled a flag, radio 0 is forced on and "0" is what gets saved.
            If .rdoTodoke_kyokudomemail_kbn0.Checked Then
                headRow.todoke_kyokudomemail_kbn = "0"
            Else
                headRow.todoke_kyokudomemail_kbn = "1"
            End If
            If .rdoTodoke_haitatsumail_kbn0.Checked Then
                headRow.todoke_haitatsumail_kbn = "0"
            Else
                headRow.todoke_haitatsumail_kbn = "1"
            End If
            If .rdoTodoke_saihaitatsumail_kbn0.Checked Then
                headRow.todoke_saihaitatsumail_kbn = "0"
            Else
                headRow.todoke_saihaitatsumail_kbn = "1"
            End If
        End With

        '【ご依頼主】
        With m_form.ucl420107M30P01V01_Value_05_031
            ' The same-as-user box becomes "1" or "0", as with the delivery pickup flag.
            headRow.goirai_riyo_doitsu_kbn = DBHelper.GetString(IIf(.chkGoirai_riyo_doitsu_kbn.Checked, "1", "0"))
            ' The requester zip is cleaned the same way as the delivery zip, removing "_" and "-".
            headRow.goirai_kokyaku_zip = .txtGoirai_kokyaku_zip.Text.Replace("_", "").Replace("-", "")
            headRow.goirai_kokyaku_adr1 = .txtGoirai_kokyaku_adr1.Text
            headRow.goirai_kokyaku_adr2 = .txtGoirai_kokyaku_adr2.Text
            headRow.goirai_kokyaku_adr3 = .txtGoirai_kokyaku_adr3.Text
            headRow.goirai_kokyaku1_nm = .txtGoirai_kokyaku1_nm.Text

            headRow.goirai_kokyaku2_nm = .txtGoirai_kokyaku2_nm.Text
            headRow.goirai_keisho_kbn = DBHelper.GetString(.cmbGoirai_keisho_kbn.SelectedValue)
            headRow.goirai_kokyaku_key_cd = .txtGoirai_kokyaku_key_cd.Text
            headRow.goirai_kokyaku_tel = .txtGoirai_kokyaku_tel.Text
            ' Both mail addresses are saved as typed; unlike loading, no trim is applied here.
            headRow.goirai_mail1_adr = .txtGoirai_mail1_adr.Text

            headRow.goirai_mail2_adr = .txtGoirai_mail2_adr.Text
            ' Radio 0 saves "0" and anything else "1"; SetMailEnable may have forced radio 0 when
            ' the user's master disables this mail.
            If .rdoGoirai_todokemail_kbn0.Checked Then
                headRow.goirai_todokemail_kbn = "0"
            Else
                headRow.goirai_todokemail_kbn = "1"
            End If

        End With

        '【記事】
        With m_form.Ucl420107M30P01V01_Value_061
            ' The two notes are saved as typed, including text put in by SetKiji.
            headRow.kiji1_nm = .txtKiji1_nm.Text
            headRow.kiji2_nm = .txtKiji2_nm.Text
        End With

        '【セット商品】
        With m_form.Ucl420107M30P01V01_Value_151
            ' The set-product code decides below whether the detail lines come from the product
            ' control or from the set-product master.
            headRow.setshohin_cd = .txtSetshohin_cd.Text
            ' The set type is read through SelectedValue, so only a value from the combo's list is
            ' saved.
            headRow.setshohin_kbn = DBHelper.GetString(.cmbSetshohin_kbn.SelectedValue)

        End With

        '【商品】
        With m_form.Ucl420107M30P01V01_Value_07_031

            ' 商品コードを取得する
            Dim setShohinCd As String = m_form.Ucl420107M30P01V01_Value_151.txtSetshohin_cd.Text
            ' セット商品データを取得
            Dim dtSetShohin As DataTable = T070GrpPdtMst.GetSetShohinData(setShohinCd)

            ' Line numbers start at 0 and count up by one for each set-product row, e.g. three
            ' rows give "0", "1" and "2".
            Dim meisai_no As Int32 = 0

            ' セット商品コードが未入力の場合
            If setShohinCd = "" Then
                ' With no set product, exactly one detail line is built from the values kept in
                ' the product control's properties, which SetFormData filled from the first detail
                ' row.
                Dim mdw As New T070TplDpcPlnTrxBDw

                ' The single line always has number "0"; unlike the set branch it gets no updater
                ' group or user.
                mdw.m_Detail.meisai_no = meisai_no.ToString
                mdw.m_Detail.shohin_cd = DBHelper.GetString(.shohin_cd)
                mdw.m_Detail.shohin_nm = DBHelper.GetString(.shohin_nm)
                mdw.m_Detail.shohin_suryo = DBHelper.GetString(.shohin_suryo)
                mdw.m_Detail.shohin_jyuryo = DBHelper.GetString(.shohin_jyuryo)
                mdw.m_Detail.shohin_tanka = DBHelper.GetString(.shohin_tanka)
                mdw.m_Detail.shohin_kingaku = DBHelper.GetString(.shohin_kingaku)
                headRow.Detail.Add(mdw)
            Else

                ' One detail line per row of the set-product master; if the code has no rows,
                ' Detail stays empty.
                For Each dr As DataRow In dtSetShohin.Rows

                    Dim mdw As New T070TplDpcPlnTrxBDw

                    mdw.m_Detail.meisai_no = meisai_no.ToString
                    mdw.m_Detail.shohin_cd = DBHelper.GetString(dr("shohin_cd"))
                    mdw.m_Detail.shohin_nm = DBHelper.GetString(dr("shohin_nm"))
                    mdw.m_Detail.shohin_suryo = DBHelper.GetString(dr("shohin_suryo"))
                    mdw.m_Detail.shohin_jyuryo = DBHelper.GetString(dr("shohin_jyuryo"))
                    mdw.m_Detail.shohin_tanka = DBHelper.GetString(dr("shohin_tanka"))
                    mdw.m_Detail.shohin_kingaku = DBHelper.GetString(dr("shohin_kingaku"))
                    ' Set-product lines are stamped with the current login group and user from
                    ' SystemContext.
                    mdw.m_Detail.koshin_login_group_id = SystemContext.LoginGroupID
                    mdw.m_Detail.koshin_login_user_id = SystemContext.LoginUserID
                    headRow.Detail.Add(mdw)
                    ' Incremented after the line is added, so the first line is "0".
                    meisai_no += 1

                Next

            End If

            ' The total weight loses its commas, and the order date loses its "/" before going
            ' back to field_yobi07.
            headRow.Shohin_jyuryo_amn = .txtShohin_jyuryo_amn.Text.Replace(",", "")
            headRow.field_yobi07 = .txtOrderYmd.Text.Replace("/", "")

        End With

        '【配達指定】
        With m_form.Ucl420107M30P01V01_Value_08_021

            ' Saved as "1" when the box is checked, "0" otherwise, matching the "1" test in
            ' SetFormData.
            If .chkHaitatsushitei_sbt.Checked Then
                headRow.haitatsushitei_sbt = "1"
            Else
                headRow.haitatsushitei_sbt = "0"
            End If

            ' The delivery date is stored without "/" separators like the other dates.
            headRow.haitatsushitei_ymd = .txtHaitatsushitei_ymd.Text.Replace("/", "")

            ' The time zone comes from the list selection, so it is empty when nothing is
            ' selected.
            headRow.haitatsushitei_zon_kbn = DBHelper.GetString(.cmbHaitatsushitei_zon_kbn.SelectedValue)


        End With

        '【運賃】
        With m_form.Ucl420107M30P01V01_Value_09_011

        End With

        '【自由】
        With m_form.Ucl420107M30P01V01_Value_161
            ' The ten free remarks are copied back exactly as typed.
            headRow.free_biko01 = .txtFree_biko01.Text
            headRow.free_biko02 = .txtFree_biko02.Text
            headRow.free_biko03 = .txtFree_biko03.Text
            headRow.free_biko04 = .txtFree_biko04.Text
            headRow.free_biko05 = .txtFree_biko05.Text
            headRow.free_biko06 = .txtFree_biko06.Text
            headRow.free_biko07 = .txtFree_biko07.Text
            headRow.free_biko08 = .txtFree_biko08.Text
            headRow.free_biko09 = .txtFree_biko09.Text
            headRow.free_biko10 = .txtFree_biko10.Text
        End With


        ' The caller receives the filled row with its detail list; InsertData and UpdateData pass
        ' it on with the setting row.
        Return headRow

    End Function
#End Region

#Region "GetFormSetting HTMLフォーム保持項目を取得する"
    ''' <summary>
    ''' カラム設定（固定項目）の情報を取得する
    ''' </summary>
    ''' <returns>カラム設定情報</returns>
    ''' <remarks></remarks>
    Public Function GetFormSetting() As T070TplDpcPlnTrxCnf.SettingRow

        ' Each field of the setting row gets two parts: first what GetTemplateEnable returns for
        ' the label's flag on the value tab, then GetTemplateKeep's result for the toggle on the
        ' keep tab added with +=. The value block must run before its keep block, or the plain
        ' assignment would replace the keep part.
        Dim settingRow As New T070TplDpcPlnTrxCnf.SettingRow

        '【依頼主情報】
        With m_form.Ucl420107M30P01V01_Value_101
            ' The four requester fields share one label and, below, one toggle, so they always
            ' carry identical settings.
            settingRow.moto_commember_id = GetTemplateEnable(.lblMoto_commember_id.IsTemplateEnable)
            settingRow.moto_pc_id = GetTemplateEnable(.lblMoto_commember_id.IsTemplateEnable)
            settingRow.moto_login_user_id = GetTemplateEnable(.lblMoto_commember_id.IsTemplateEnable)
            settingRow.moto_login_user_nm = GetTemplateEnable(.lblMoto_commember_id.IsTemplateEnable)

        End With
        ' The keep tab mirrors the value tab group by group; each field here receives += onto the
        ' value set just above.
        With m_form.Ucl420107M30P01V01_Keep_101
            settingRow.moto_commember_id += GetTemplateKeep(.btnMoto_commember_id.ToggleState)
            settingRow.moto_pc_id += GetTemplateKeep(.btnMoto_commember_id.ToggleState)
            settingRow.moto_login_user_id += GetTemplateKeep(.btnMoto_commember_id.ToggleState)
            settingRow.moto_login_user_nm += GetTemplateKeep(.btnMoto_commember_id.ToggleState)

        End With

        '【先方連携】
        With m_form.Ucl420107M30P01V01_Value_11_011
            ' The four partner fields share one label; the shipping-zone setting is also taken
            ' from the shipping-date label, not a label of its own.
            settingRow.saki_com_member_id = GetTemplateEnable(.lblSaki_com_member_id.IsTemplateEnable)
            settingRow.saki_com_pc_id = GetTemplateEnable(.lblSaki_com_member_id.IsTemplateEnable)
            settingRow.saki_login_user_id = GetTemplateEnable(.lblSaki_com_member_id.IsTemplateEnable)
            settingRow.saki_login_user_nm = GetTemplateEnable(.lblSaki_com_member_id.IsTemplateEnable)
            settingRow.syuka_kibou_kbn = GetTemplateEnable(.lblSyuka_kibou_kbn.IsTemplateEnable)
            settingRow.syuka_ymd = GetTemplateEnable(.lblSyuka_ymd.IsTemplateEnable)
            ' Taken from the shipping-date label, so the zone and the date always share one enable
            ' setting.
            settingRow.syuka_zon_kbn = GetTemplateEnable(.lblSyuka_ymd.IsTemplateEnable)

        End With
        ' As on the value tab, the partner fields share one toggle and the zone reuses the
        ' shipping-date toggle.
        With m_form.Ucl420107M30P01V01_Keep_11_011
            settingRow.saki_com_member_id += GetTemplateKeep(.btnSaki_com_member_id.ToggleState)
            settingRow.saki_com_pc_id += GetTemplateKeep(.btnSaki_com_member_id.ToggleState)
            settingRow.saki_login_user_id += GetTemplateKeep(.btnSaki_com_member_id.ToggleState)
            settingRow.saki_login_user_nm += GetTemplateKeep(.btnSaki_com_member_id.ToggleState)
            settingRow.syuka_kibou_kbn += GetTemplateKeep(.btnSyuka_kibou_kbn.ToggleState)
            settingRow.syuka_ymd += GetTemplateKeep(.btnSyuka_ymd.ToggleState)
            settingRow.syuka_zon_kbn += GetTemplateKeep(.btnSyuka_ymd.ToggleState)

        End With

        '【管理】
        With m_form.Ucl420107M30P01V01_Value_01_021
            ' The delivery-time setting reuses the delivery-date label here and the delivery-date
            ' toggle below.
            settingRow.haisoyoteidd_ymd = GetTemplateEnable(.lblHaisoyoteidd_ymd.IsTemplateEnable)
            settingRow.haisoyoteitime_kbn = GetTemplateEnable(.lblHaisoyoteidd_ymd.IsTemplateEnable)
            settingRow.okyakusama_kanri_no = GetTemplateEnable(.lblOkyakusama_kanri_no.IsTemplateEnable)
            settingRow.jyuchu_no = GetTemplateEnable(.lblJyuchu_no.IsTemplateEnable)
            settingRow.tsuiseki_no = GetTemplateEnable(.lblTsuiseki_no.IsTemplateEnable)
        End With
        With m_form.Ucl420107M30P01V01_Keep_01_021
            settingRow.haisoyoteidd_ymd += GetTemplateKeep(.btnHaisoyoteidd_ymd.ToggleState)
            settingRow.haisoyoteitime_kbn += GetTemplateKeep(.btnHaisoyoteidd_ymd.ToggleState)
            settingRow.okyakusama_kanri_no += GetTemplateKeep(.btnOkyakusama_kanri_no.ToggleState)
            settingRow.jyuchu_no += GetTemplateKeep(.btnJyuchu_no.ToggleState)
            settingRow.tsuiseki_no += GetTemplateKeep(.btnTsuiseki_no.ToggleState)

        End With

        '【郵便区分】
        With m_form.Ucl420107M30P01V01_Value_02_031
            ' Five postal fields get an enable part, but the keep block below covers only four of
            ' them; songaiyosyo_amn receives no keep part.
            settingRow.yubin_sbt = GetTemplateEnable(.lblYubin_sbt.IsTemplateEnable)
            settingRow.print_no = GetTemplateEnable(.lblPrint_no.IsTemplateEnable)
            settingRow.daibiki_sbt = GetTemplateEnable(.lblDaibiki_sbt.IsTemplateEnable)
            settingRow.kakitome_security_sbt = GetTemplateEnable(.lblKakitome_security_sbt.IsTemplateEnable)
            settingRow.songaiyosyo_amn = GetTemplateEnable(.lblSongaiyosyo_amn.IsTemplateEnable)
        End With
        With m_form.Ucl420107M30P01V01_Keep_02_031
            settingRow.yubin_sbt += GetTemplateKeep(.btnYubin_sbt.ToggleState)
            settingRow.print_no += GetTemplateKeep(.btnPrint_no.ToggleState)
            settingRow.daibiki_sbt += GetTemplateKeep(.btnDaibiki_sbt.ToggleState)
            settingRow.kakitome_security_sbt += GetTemplateKeep(.btnKakitome_security_sbt.ToggleState)
        End With

        '【代引】
        With m_form.Ucl420107M30P01V01_Value_031
            ' Each cash-on-delivery amount has its own label and, below, its own toggle.
            settingRow.daibiki_shinadai_kingaku = GetTemplateEnable(.lblDaibiki_shinadai_kingaku.IsTemplateEnable)
            settingRow.daibiki_shinashohizei_kingaku = GetTemplateEnable(.lblDaibiki_shinashohizei_kingaku.IsTemplateEnable)
        End With
        With m_form.Ucl420107M30P01V01_Keep_031
            settingRow.daibiki_shinadai_kingaku += GetTemplateKeep(.btnDaibiki_shinadai_kingaku.ToggleState)
            settingRow.daibiki_shinashohizei_kingaku += GetTemplateKeep(.btnDaibiki_shinashohizei_kingaku.ToggleState)
        End With

        '【届け先グループ】
        With m_form.Ucl420107M30P01V01_Value_141
            ' Only the group code has a setting; the looked-up name has none.
            settingRow.todoke_group_cd = GetTemplateEnable(.lblTodoke_group_cd.IsTemplateEnable)
        End With
        With m_form.Ucl420107M30P01V01_Keep_141
            settingRow.todoke_group_cd += GetTemplateKeep(.btnTodoke_group_cd.ToggleState)
        End With

        '【届け先】
        With m_form.Ucl420107M30P01V01_Value_041

            settingRow.todoke_kokyaku_zip = GetTemplateEnable(.lblTodoke_kokyaku_zip.IsTemplateEnable)
            settingRow.todoke_kokyaku_adr1 = GetTemplateEnable(.lblTodoke_kokyaku_adr.IsTemplateEnable)
            settingRow.todoke_kokyaku_adr2 = GetTemplateEnable(.lblTodoke_kokyaku_adr.IsTemplateEnable)
            settingRow.todoke_kokyaku_adr3 = GetTemplateEnable(.lblTodoke_kokyaku_adr.IsTemplateEnable)

            settingRow.todoke_kokyaku1_nm = GetTemplateEnable(.lblTodoke_kokyaku_nm.IsTemplateEnable)
            settingRow.todoke_kokyaku2_nm = GetTemplateEnable(.lblTodoke_kokyaku_nm.IsTemplateEnable)
            settingRow.todoke_keisho_kbn = GetTemplateEnable(.lblTodoke_kokyaku_nm.IsTemplateEnable)
            settingRow.todoke_kokyaku_key_cd = GetTemplateEnable(.lblTodoke_kokyaku_key_cd.IsTemplateEnable)
            settingRow.todoke_kokyaku_tel = GetTemplateEnable(.lblTodoke_kokyaku_tel.IsTemplateEnable)
            settingRow.todoke_mail1_adr = GetTemplateEnable(.lblTodoke_mail1_adr.IsTemplateEnable)
            ' The mail type setting reuses the mail address label, so the two always match.
            settingRow.todoke_mail1_sbt = GetTemplateEnable(.lblTodoke_mail1_adr.IsTemplateEnable)

            ' Pickup zip, branch name and pickup address all follow the pickup zip label.
            settingRow.todoke_kyokudome_kbn = GetTemplateEnable(.lblTodoke_kyokudome_kbn.IsTemplateEnable)
            settingRow.todoke_kyokudome_zip = GetTemplateEnable(.lblTodoke_kyokudome_zip.IsTemplateEnable)
            settingRow.todoke_kyokudome_shiten_nm = GetTemplateEnable(.lblTodoke_kyokudome_zip.IsTemplateEnable)
            settingRow.todoke_kyokudome_adr = GetTemplateEnable(.lblTodoke_kyokudome_zip.IsTemplateEnable)
            settingRow.todoke_kyokudomemail_kbn = GetTemplateEnable(.lblTodoke_kyokudomemail_kbn.IsTemplateEnable)
            settingRow.todoke_haitatsumail_kbn = GetTemplateEnable(.lblTodoke_haitatsumail_kbn.IsTemplateEnable)
            settingRow.todoke_saihaitatsumail_kbn = GetTemplateEnable(.lblTodoke_saihaitatsumail_kbn.IsTemplateEnable)
        End With
        ' On the keep tab the honorific has its own toggle, while on the value tab it followed the
        ' name label, so its two parts can come from different controls.
        With m_form.Ucl420107M30P01V01_Keep_041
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
            settingRow.todoke_mail1_sbt += GetTemplateKeep(.btnTodoke_mail1_adr.ToggleState)

            settingRow.todoke_kyokudome_kbn += GetTemplateKeep(.btnTodoke_kyokudome_kbn.ToggleState)
            settingRow.todoke_kyokudome_zip += GetTemplateKeep(.btnTodoke_kyokudome_zip.ToggleState)
            ' Branch name and pickup address take their keep part from the pickup zip toggle, as
            ' they did for the enable part.
            settingRow.todoke_kyokudome_shiten_nm += GetTemplateKeep(.btnTodoke_kyokudome_zip.ToggleState)
            settingRow.todoke_kyokudome_adr += GetTemplateKeep(.btnTodoke_kyokudome_zip.ToggleState)
            settingRow.todoke_kyokudomemail_kbn += GetTemplateKeep(.btnTodoke_kyokudomemail_kbn.ToggleState)
            settingRow.todoke_haitatsumail_kbn += GetTemplateKeep(.btnTodoke_haitatsumail_kbn.ToggleState)
            settingRow.todoke_saihaitatsumail_kbn += GetTemplateKeep(.btnTodoke_saihaitatsumail_kbn.ToggleState)
        End With

        '【ご依頼主】
        With m_form.ucl420107M30P01V01_Value_05_031
            ' The requester group follows the delivery pattern: address lines share one label,
            ' names and honorific share the name label.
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
            settingRow.goirai_mail1_adr = GetTemplateEnable(.lblgoirai_mail1_adr.IsTemplateEnable)
            ' Each mail type reuses the label of its mail address.
            settingRow.goirai_mail1_sbt = GetTemplateEnable(.lblgoirai_mail1_adr.IsTemplateEnable)

            settingRow.goirai_mail2_adr = GetTemplateEnable(.lblgoirai_mail2_adr.IsTemplateEnable)
            settingRow.goirai_mail2_sbt = GetTemplateEnable(.lblgoirai_mail2_adr.IsTemplateEnable)
            settingRow.goirai_todokemail_kbn = GetTemplateEnable(.lblGoirai_todokemail_kbn.IsTemplateEnable)

        End With
        ' The requester honorific has its own keep toggle, unlike its enable part, which follows
        ' the name label.
        With m_form.ucl420107M30P01V01_Keep_05_031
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
            settingRow.goirai_todokemail_kbn += GetTemplateKeep(.btnGoirai_todokemail_kbn.ToggleState)
        End With

        '【記事】
        With m_form.Ucl420107M30P01V01_Value_061
            ' Each note has its own label and toggle.
            settingRow.kiji1_nm = GetTemplateEnable(.lblKiji1_nm.IsTemplateEnable)
            settingRow.kiji2_nm = GetTemplateEnable(.lblKiji2_nm.IsTemplateEnable)
        End With
        With m_form.Ucl420107M30P01V01_Keep_061
            settingRow.kiji1_nm += GetTemplateKeep(.btnKiji1_nm.ToggleState)
            settingRow.kiji2_nm += GetTemplateKeep(.btnKiji2_nm.ToggleState)
        End With

        '【セット商品】
        With m_form.Ucl420107M30P01V01_Value_151
            ' Set code and set type each have their own label and toggle.
            settingRow.setshohin_cd = GetTemplateEnable(.lblSetshohin_cd.IsTemplateEnable)
            settingRow.setshohin_kbn = GetTemplateEnable(.lblSetshohin_kbn.IsTemplateEnable)
        End With
        With m_form.Ucl420107M30P01V01_Keep_151
            settingRow.setshohin_cd += GetTemplateKeep(.btnSetshohin_cd.ToggleState)
            settingRow.setshohin_kbn += GetTemplateKeep(.btnSetshohin_kbn.ToggleState)
        End With

        '【商品】
        With m_form.Ucl420107M30P01V01_Value_07_031
            ' Only the product name and total weight have settings; the other detail values have
            ' none here.
            settingRow.shohin_nm = GetTemplateEnable(.lblShohin_nm.IsTemplateEnable)
            settingRow.shohin_jyuryo_amn = GetTemplateEnable(.lblShohin_jyuryo_amn.IsTemplateEnable)
        End With
        ' Keep toggles for the two product fields with settings.
        With m_form.Ucl420107M30P01V01_Keep_07_031
            settingRow.shohin_nm += GetTemplateKeep(.btnShohin_nm.ToggleState)
            settingRow.shohin_jyuryo_amn += GetTemplateKeep(.btnShohin_jyuryo_amn.ToggleState)
        End With

        '【配達指定】
        With m_form.Ucl420107M30P01V01_Value_08_021
            ' Each delivery-date field has its own label and toggle.
            settingRow.haitatsushitei_sbt = GetTemplateEnable(.lblHaitatsushitei_sbt.IsTemplateEnable)
            settingRow.haitatsushitei_ymd = GetTemplateEnable(.lblHaitatsushitei_ymd.IsTemplateEnable)
            settingRow.haitatsushitei_zon_kbn = GetTemplateEnable(.lblHaitatsushitei_zon_kbn.IsTemplateEnable)
        End With
        With m_form.Ucl420107M30P01V01_Keep_08_021
            settingRow.haitatsushitei_sbt += GetTemplateKeep(.btnHaitatsushitei_sbt.ToggleState)
            settingRow.haitatsushitei_ymd += GetTemplateKeep(.btnHaitatsushitei_ymd.ToggleState)
            settingRow.haitatsushitei_zon_kbn += GetTemplateKeep(.btnHaitatsushitei_zon_kbn.ToggleState)
        End With

        '【運賃】
        With m_form.Ucl420107M30P01V01_Value_09_011
        End With
        ' The freight groups add nothing to the setting row.
        With m_form.Ucl420107M30P01V01_Keep_09_011
        End With

        '【自由】
        With m_form.Ucl420107M30P01V01_Value_161
            ' Each free remark has its own label on the value tab and its own toggle below.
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
        With m_form.Ucl420107M30P01V01_Keep_161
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

        '【グローバルアコーディオン】
        With m_form
            ' Each group's open or closed state is stored through GetIsPlus, one field per group,
            ' including the freight group which has no field settings.
            settingRow.grp_moto_member = GetIsPlus(.Ucl420107M30P01V01_Value_101.collapseBox.IsPlus)
            settingRow.grp_saki_renkei = GetIsPlus(.Ucl420107M30P01V01_Value_11_011.collapseBox.IsPlus)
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

        ' The row carries enable, keep and group-state settings for GetFormSetting's callers,
        ' InsertData and UpdateData.
        Return settingRow

    End Function
#End Region

#Region "SetKIji() マスタ記事を設定"
    ''' <summary>
    ''' 記事の設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetKiji(ByVal MstKiji1 As String, ByVal MstKiji2 As String)
        ' Master notes are applied without asking only when both note boxes are empty; if either
        ' holds text the user is asked first.
        With m_form
            ' Holds the user's answer to the overwrite prompt; it is read only in the branch that
            ' shows the prompt.
            Dim dr As System.Windows.Forms.DialogResult
            '　未入力の場合
            If .Ucl420107M30P01V01_Value_061.txtKiji1_nm.Text = "" AndAlso _
               .Ucl420107M30P01V01_Value_061.txtKiji2_nm.Text = "" Then
                ' Both boxes are filled together, even when one master note is empty.
                .Ucl420107M30P01V01_Value_061.txtKiji1_nm.Text = MstKiji1 '記事１
                .Ucl420107M30P01V01_Value_061.txtKiji2_nm.Text = MstKiji2 '記事２
                ' 入力済みの場合
            Else
                ' The prompt offers OK and Cancel; the message text is looked up by its message
                ' id.
                dr = MessageBox.Show(MessageManger.GetMessage("I0742010216"), _
                "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

                ' Only OK replaces both notes; Cancel keeps the user's text unchanged.
                If dr = System.Windows.Forms.DialogResult.OK Then
                    '　OKボタンクリック時処理 
                    .Ucl420107M30P01V01_Value_061.txtKiji1_nm.Text = MstKiji1 '記事１
                    .Ucl420107M30P01V01_Value_061.txtKiji2_nm.Text = MstKiji2 '記事２
                End If
            End If


        End With

    End Sub
#End Region

#Region "GetDataForPrintNo() 写植依頼番号に必要なヘッダの値を取得する"
    ''' <summary>
    ''' 写植依頼番号に必要なヘッダの値を取得する
    ''' </summary>
    ''' <returns>写植依頼番号に必要なヘッダの値</returns>
    ''' <remarks></remarks>
    Public Function GetDataForPrintNo() As T070DpcPlnTrxHer.T070DpcPlnTrxData

        ' Builds only the postal and delivery values needed for the print request number, not a
        ' full header.
        Dim Head As New T070DpcPlnTrxHer.T070DpcPlnTrxData

        '【郵便区分】
        Head.Head.yubin_sbt = "0"
        ' The "0" set just before is always replaced in this block, because the chain below ends
        ' in an Else.
        With m_form.Ucl420107M30P01V01_Value_02_031
            ' The first checked radio in the order 2, 3, 5, 6, 7, 8, 9 wins, and when none of
            ' these is checked, whether or not radio 1 is, the code is "1". Unlike GetData, this
            ' chain also knows radio 9.
            If .rdoYubin_sbt2.Checked Then
                Head.Head.yubin_sbt = "2"
            ElseIf .rdoYubin_sbt3.Checked Then
                Head.Head.yubin_sbt = "3"
            ElseIf .rdoYubin_sbt5.Checked Then
                Head.Head.yubin_sbt = "5"
            ElseIf .rdoYubin_sbt6.Checked Then
                Head.Head.yubin_sbt = "6"
            ElseIf .rdoYubin_sbt7.Checked Then
                Head.Head.yubin_sbt = "7"
            ElseIf .rdoYubin_sbt8.Checked Then
                Head.Head.yubin_sbt = "8"
            ElseIf .rdoYubin_sbt9.Checked Then
                Head.Head.yubin_sbt = "9"
            Else
                Head.Head.yubin_sbt = "1"
            End If
            ' Radio 0 gives "0" and anything else "1", as in GetData.
            If .rdoDaibiki_sbt0.Checked Then
                Head.Head.daibiki_sbt = "0"
            Else
                Head.Head.daibiki_sbt = "1"
            End If
            ' Codes 0 to 3 are set only by a checked radio; with none checked
            ' kakitome_security_sbt is left as the data object created it.
            If .rdoKakitome_security_sbt0.Checked Then
                Head.Head.kakitome_security_sbt = "0"
            End If
            If .rdoKakitome_security_sbt1.Checked Then
                Head.Head.kakitome_security_sbt = "1"
            End If
            If .rdoKakitome_security_sbt2.Checked Then
                Head.Head.kakitome_security_sbt = "2"
            End If
            If .rdoKakitome_security_sbt3.Checked Then
                Head.Head.kakitome_security_sbt = "3"
            End If

        End With

        '【配達指定】
        With m_form.Ucl420107M30P01V01_Value_08_021
            ' The add-service combo value is trimmed and only "6", "7" or "8" pass through; every
            ' other value, including empty, gives "0". For " 7 " the result is "7".
            If DBHelper.GetString(.CmbAddService.SelectedValue).Trim = "6" Then
                Head.Head.haitatsushitei_sbt = "6"
            ElseIf DBHelper.GetString(.CmbAddService.SelectedValue).Trim = "7" Then
                Head.Head.haitatsushitei_sbt = "7"
            ElseIf DBHelper.GetString(.CmbAddService.SelectedValue).Trim = "8" Then
                Head.Head.haitatsushitei_sbt = "8"
            Else
                Head.Head.haitatsushitei_sbt = "0"
            End If
        End With

        ' The caller gets the data object with yubin_sbt and haitatsushitei_sbt always set.
        Return Head

    End Function
#End Region

    ''' --------------------------------------------------
    ''' <summary>
    ''' セット商品データの設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetSetShohin()

        ' Holds the set-product name from the master; an empty name means the code was not found.
        Dim shohinNm As String

        With m_form.Ucl420107M30P01V01_Value_151

            ' An empty or blank code clears the name label and reopens product entry; the product
            ' control's existing values stay.
            If .txtSetshohin_cd.Text.Trim() = String.Empty Then
                .lblSetshohin_nm.Text = String.Empty
                m_form.Ucl420107M30P01V01_Value_07_031.SetView(True)
                Exit Sub
            End If
            ' The name lookup decides which branch runs below: empty means no usable set product.
            shohinNm = T070GrpPdtMst.GetSetShohinNm(.txtSetshohin_cd.Text)

            ' 未入力もしくは不整合エラーの場合
            If shohinNm = String.Empty Then
                ' 商品コードは入力可にする
                m_form.Ucl420107M30P01V01_Value_07_031.SetView(True)

                ' An unknown code leaves the old name label as it is and only reopens product
                ' entry.
                Exit Sub
            End If


            ' その時に表示内容を更新する
            .SetView()

            ' 商品コードは入力不可にする
            m_form.Ucl420107M30P01V01_Value_07_031.SetView(False)
            ' 商品コードのクリア
            m_form.Ucl420107M30P01V01_Value_07_031.ClearView()
        End With

    End Sub


    ''' <summary>
    ''' Enables or locks the delivery and requester mail options by the mail flags of the login
    ''' user's master row; when no row is found nothing changes.
    ''' </summary>
    Public Sub SetMailEnable()

        ' Looks up the current user's master row; the key comes from the lookup itself, not from
        ' this class.
        Dim drMail As DataRow = T070UsrLinMst.FindByPrimaryKey()

        If Not drMail Is Nothing Then
            With m_form.Ucl420107M30P01V01_Value_041

                ' For each flag "0" disables the label and both radios and forces radio 0, so
                ' GetData saves "0"; any other value re-enables them and keeps the current choice.
                If DBHelper.GetString(drMail("kyokudome_mail_kbn")) = "0" Then
                    .lblTodoke_kyokudomemail_kbn.Enabled = False
                    .rdoTodoke_kyokudomemail_kbn0.Enabled = False
                    .rdoTodoke_kyokudomemail_kbn1.Enabled = False
                    .rdoTodoke_kyokudomemail_kbn0.Checked = True
                Else
                    .lblTodoke_kyokudomemail_kbn.Enabled = True
                    .rdoTodoke_kyokudomemail_kbn0.Enabled = True
                    .rdoTodoke_kyokudomemail_kbn1.Enabled = True
                End If

                If DBHelper.GetString(drMail("haitatsumail_kbn")) = "0" Then
                    .lblTodoke_haitatsumail_kbn.Enabled = False
                    .rdoTodoke_haitatsumail_kbn0.Enabled = False
                    .rdoTodoke_haitatsumail_kbn1.Enabled = False
                    .rdoTodoke_haitatsumail_kbn0.Checked = True
                Else
                    .lblTodoke_haitatsumail_kbn.Enabled = True
                    .rdoTodoke_haitatsumail_kbn0.Enabled = True
                    .rdoTodoke_haitatsumail_kbn1.Enabled = True
                End If

                If DBHelper.GetString(drMail("saihaitatsumail_kbn")) = "0" Then
                    .lblTodoke_saihaitatsumail_kbn.Enabled = False
                    .rdoTodoke_saihaitatsumail_kbn0.Enabled = False
                    .rdoTodoke_saihaitatsumail_kbn1.Enabled = False
                    .rdoTodoke_saihaitatsumail_kbn0.Checked = True
                Else
                    .lblTodoke_saihaitatsumail_kbn.Enabled = True
                    .rdoTodoke_saihaitatsumail_kbn0.Enabled = True
                    .rdoTodoke_saihaitatsumail_kbn1.Enabled = True
                End If
            End With
            ' The requester's delivery-complete mail follows the same rule, driven by
            ' haitatsukanryo_mail_kbn.
            With m_form.ucl420107M30P01V01_Value_05_031
                If DBHelper.GetString(drMail("haitatsukanryo_mail_kbn")) = "0" Then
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


#Region "InsertData() データインサートを行う"
    ''' <summary>
    ''' データインサートを行う
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function InsertData() As Boolean

        ' Both rows are read from the form at the time of the call; GetData runs before
        ' GetFormSetting, though neither changes the form.
        Dim headRow As T070DTplpcPlnTrxHer.HeadRow = GetData()
        Dim settingRow As T070TplDpcPlnTrxCnf.SettingRow = GetFormSetting()
        ' The result of the base insert, which also receives the constant YUBIAN_SYUKASAKI_SYOSEI,
        ' becomes this method's return value.
        InsertData = InsertData(headRow, settingRow, YUBIAN_SYUKASAKI_SYOSEI)

    End Function
#End Region

#Region "UpdateData() データアップデートを行う"
    ''' <summary>
    ''' データアップデートを行う
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function UpdateData() As Boolean

        ' Same reading of the form as InsertData, plus the id of the template being replaced.
        Dim headRow As T070DTplpcPlnTrxHer.HeadRow = GetData()
        Dim settingRow As T070TplDpcPlnTrxCnf.SettingRow = GetFormSetting()
        ' The id comes from the combo's SelectedValue passed through DBHelper.GetString, while the
        ' template name in the header row comes from its text.
        Dim templateid As String = DBHelper.GetString(m_form.cmbTemplate.SelectedValue)
        ' The base update's result is returned unchanged.
        UpdateData = UpdateData(headRow, settingRow, templateid, YUBIAN_SYUKASAKI_SYOSEI)

    End Function
#End Region

#Region "DeleteData() データデリートを行う"
    ''' <summary>
    ''' データデリートを行う
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteData() As Boolean

        ' Only the selected template id is needed to delete; no control values are read.
        Dim templateid As String = DBHelper.GetString(m_form.cmbTemplate.SelectedValue)
        ' The base delete's result is returned unchanged.
        DeleteData = DeleteData(templateid)

    End Function
#End Region

End Class
