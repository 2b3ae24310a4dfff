' Lets one form's controls be switched between modes and styled to show which fields of a loaded
' record hold data. The constructor stores the form, and every method then works directly on the
' form's child controls. SetGroupStatus moves the screen between template selection (group 1) and
' editing (group 2) by enabling or disabling the template combo and the action buttons.
' SetTemplateViewFont reads one header row and, for each field button in the form's user controls,
' picks a plain font or a bold italic one depending on whether the matching row field is empty.
' The class must be built with its form before either method is called.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>
''' Holds no state of its own apart from the form reference, so one instance is created per form,
''' and that form must stay alive while the instance is in use.
''' </summary>
Public Class Fnc420107M30P01V01_4

   ''' <summary>フォームオブジェクト</summary>
   Private m_form As Frm420107M30P01V01_4

   ''' <summary>
   ''' The argument is stored without any check. Every method dereferences m_form, so passing
   ''' Nothing only fails later, with a NullReferenceException on the first call that touches a
   ''' control.
   ''' </summary>
   Public Sub New(ByVal argForm As Frm420107M30P01V01_4)

      m_form = argForm

   End Sub

#Region "画面制御"

   ''' <summary>
   ''' ボタン制御
   ''' </summary>
   Public Sub SetControlStatus(ByVal ProcessMode As Integer)

   End Sub

   ''' <summary>
   ''' グループ制御
   ''' </summary>
   Public Sub SetGroupStatus(ByVal argGroup As Integer)

      ' Only the values 1 and 2 are handled. Any other value leaves every control exactly as it
      ' was, with no error raised.
      Select Case argGroup

         ' Group 1 is template selection: the combo and the new-template button are usable, and
         ' delete, clear and submit are turned off, so nothing can be saved or removed until the
         ' screen moves to group 2.
         Case 1
            m_form.cmbTemplate.Enabled = True
            m_form.btnNewTemplate.Enabled = True
            ' Focus comes after the combo is enabled because a disabled control cannot take focus.
            ' Swapping these two lines would leave the focus where it was.
            m_form.cmbTemplate.Focus()
            m_form.btnDelete.Enabled = False
            m_form.btnClear.Enabled = False
            m_form.btnSubmit.Enabled = False

         ' Group 2 is editing: template choice is locked so the record being edited cannot change
         ' under the user.
         Case 2
            m_form.cmbTemplate.Enabled = False
            m_form.btnNewTemplate.Enabled = False
            ' The delete button's Parameter decides the two record-changing buttons. When it
            ' equals "B", both delete and submit stay disabled even while editing. Any other value
            ' enables both. This method only reads Parameter and never sets it.
            If m_form.btnDelete.Parameter = "B" Then
               m_form.btnDelete.Enabled = False
               m_form.btnSubmit.Enabled = False
            Else
               m_form.btnDelete.Enabled = True        '削除
               m_form.btnSubmit.Enabled = True    '登録
            End If
            ' Clear is enabled in group 2 whatever Parameter holds, so the user can always leave
            ' editing, even when delete and submit are locked.
            m_form.btnClear.Enabled = True

      End Select

   End Sub

   ''' <summary>
   ''' ナビゲーション制御
   ''' </summary>
   Public Sub SetNavigationStatus(ByVal AllCnt As Integer, ByVal NowPage As Integer)

   End Sub

   ''' <summary>
   ''' フォント制御
   ''' </summary>
   Public Sub SetTemplateViewFont(ByVal ProductRow As T070DTplpcPlnTrxHer.HeadRow)

      ' All buttons share these two fonts. The plain one marks a field with no data in the row,
      ' and the bold italic one marks a field with data. Each check uses VB string comparison,
      ' where Nothing equals String.Empty, so a null field also shows plain. ProductRow must
      ' not be Nothing. The designated-place button further down is always set bold, whatever
      ' the row holds. Both fonts are created on the first call.
      Static objTemplateFont As New Font("MS UI Gothic", 9)
      ' Because the method is not Shared, these Static locals belong to each instance of the
      ' class. Later calls reuse the same two Font objects instead of building new ones for every
      ' button.
      Static objDataFont As New Font("MS UI Gothic", 9, FontStyle.Bold Or FontStyle.Italic)

      'Keep_01_02
      With m_form.Ucl420107M30P01V01_Keep_01_021
         '配送予定日
         If ProductRow.haisoyoteidd_ymd <> String.Empty Then
            ' Every check below follows the same pattern. For example, if haisoyoteidd_ymd holds
            ' "1", the button gets the bold italic font; if it holds "" or Nothing, it gets the
            ' plain font. Each button is set on every call, so a field that was emptied since the
            ' last call turns back to plain.
            .btnHaisoyoteidd_ymd.Font = objDataFont
         Else
            .btnHaisoyoteidd_ymd.Font = objTemplateFont
         End If
         'お客様管理No.
         If ProductRow.okyakusama_kanri_no <> String.Empty Then
            .btnOkyakusama_kanri_no.Font = objDataFont
         Else
            .btnOkyakusama_kanri_no.Font = objTemplateFont
         End If
         '受注No.
         If ProductRow.jyuchu_no <> String.Empty Then
            .btnJyuchu_no.Font = objDataFont
         Else
            .btnJyuchu_no.Font = objTemplateFont
         End If
         '追跡No.
         If ProductRow.tsuiseki_no <> String.Empty Then
            .btnTsuiseki_no.Font = objDataFont
         Else
            .btnTsuiseki_no.Font = objTemplateFont
         End If
      End With

      'Keep_02_03
      With m_form.Ucl420107M30P01V01_Keep_02_031
         '郵便種別
         If ProductRow.yubin_sbt <> String.Empty Then
            ' This button goes bold when yubin_sbt holds data, whatever daibiki_sbt holds.
            .btnYubin_sbt.Font = objDataFont
         Else
            .btnYubin_sbt.Font = objTemplateFont
         End If
         '印字No.
         If ProductRow.print_no <> String.Empty Then
            .btnPrint_no.Font = objDataFont
         Else
            .btnPrint_no.Font = objTemplateFont
         End If
         '代引・本人限定
         If ProductRow.daibiki_sbt <> String.Empty Then
            .btnDaibiki_sbt.Font = objDataFont
         Else
            .btnDaibiki_sbt.Font = objTemplateFont
         End If
         '書留・セキュリティ
         If ProductRow.kakitome_security_sbt <> String.Empty Then
            .btnKakitome_security_sbt.Font = objDataFont
         Else
            .btnKakitome_security_sbt.Font = objTemplateFont
         End If
         '損害要償額
         If ProductRow.songaiyosyo_amn <> String.Empty Then
            ' The amount is held and compared as a string, so a value of "0" still counts as data
            ' and shows bold italic. Only an empty string or Nothing shows plain.
            .btnSongaiyosyo_amn.Font = objDataFont
         Else
            .btnSongaiyosyo_amn.Font = objTemplateFont
         End If
      End With

      'Keep_03
      With m_form.Ucl420107M30P01V01_Keep_031
         '代引品代金
         If ProductRow.daibiki_shinadai_kingaku <> String.Empty Then
            ' As with the other amounts, no numeric check is made here. Any non-empty text,
            ' including "0", gives the data font.
            .btnDaibiki_shinadai_kingaku.Font = objDataFont
         Else
            .btnDaibiki_shinadai_kingaku.Font = objTemplateFont
         End If
         '代引品消費税額
         If ProductRow.daibiki_shinashohizei_kingaku <> String.Empty Then
            .btnDaibiki_shinashohizei_kingaku.Font = objDataFont
         Else
            .btnDaibiki_shinashohizei_kingaku.Font = objTemplateFont
         End If
      End With

      'Keep_14
      With m_form.Ucl420107M30P01V01_Keep_141
         '届け先グループCD
         If ProductRow.todoke_group_cd <> String.Empty Then
            .btnTodoke_group_cd.Font = objDataFont
         Else
            .btnTodoke_group_cd.Font = objTemplateFont
         End If
      End With

      'Keep_04_01
      With m_form.Ucl420107M30P01V01_Keep_041
         '届け先顧客郵便番号
         If ProductRow.todoke_kokyaku_zip <> String.Empty Then
            .btnTodoke_kokyaku_zip.Font = objDataFont
         Else
            .btnTodoke_kokyaku_zip.Font = objTemplateFont
         End If
         '届け先顧客住所
         If ProductRow.todoke_kokyaku_adr1 <> String.Empty _
         Or ProductRow.todoke_kokyaku_adr2 <> String.Empty _
         Or ProductRow.todoke_kokyaku_adr3 <> String.Empty Then
            ' The single address button covers three row fields. For example, if adr1 is empty but
            ' adr2 holds "x", the button turns bold italic. It stays plain only when all three are
            ' empty.
            .btnTodoke_kokyaku_adr.Font = objDataFont
         Else
            .btnTodoke_kokyaku_adr.Font = objTemplateFont
         End If
         '届け先顧客名
         If ProductRow.todoke_kokyaku1_nm <> String.Empty _
         Or ProductRow.todoke_kokyaku2_nm <> String.Empty Then
            ' The name button turns bold italic when either of the two name fields holds data.
            .btnTodoke_kokyaku_nm.Font = objDataFont
         Else
            .btnTodoke_kokyaku_nm.Font = objTemplateFont
         End If
         '届け先敬称区分
         If ProductRow.todoke_keisho_kbn <> String.Empty Then
            .btnTodoke_keisho_kbn.Font = objDataFont
         Else
            .btnTodoke_keisho_kbn.Font = objTemplateFont
         End If
         '届け先顧客キーコード
         If ProductRow.todoke_kokyaku_key_cd <> String.Empty Then
            .btnTodoke_kokyaku_key_cd.Font = objDataFont
         Else
            .btnTodoke_kokyaku_key_cd.Font = objTemplateFont
         End If
         '届け先顧客電話
         If ProductRow.todoke_kokyaku_tel <> String.Empty Then
            .btnTodoke_kokyaku_tel.Font = objDataFont
         Else
            .btnTodoke_kokyaku_tel.Font = objTemplateFont
         End If
         '届け先メールアドレスE-mail1
         If ProductRow.todoke_mail1_adr <> String.Empty Then
            .btnTodoke_mail1_adr.Font = objDataFont
         Else
            .btnTodoke_mail1_adr.Font = objTemplateFont
         End If
         '届け先局留め区分
         If ProductRow.todoke_kyokudome_kbn <> String.Empty Then
            ' A class-code value such as "0" is non-empty, so it still gives the data font. Only a
            ' missing value shows plain.
            .btnTodoke_kyokudome_kbn.Font = objDataFont
         Else
            .btnTodoke_kyokudome_kbn.Font = objTemplateFont
         End If
         '届け先郵便局郵便番号
         If ProductRow.todoke_kyokudome_shiten_nm <> String.Empty Then
            .btnTodoke_kyokudome_zip.Font = objDataFont
         Else
            .btnTodoke_kyokudome_zip.Font = objTemplateFont
         End If
      End With

      'Keep_05_03
      With m_form.ucl420107M30P01V01_Keep_05_031
         '差出人同一区分
         If ProductRow.goirai_riyo_doitsu_kbn <> String.Empty Then
            ' As with the other class codes, any non-empty value counts as data, whatever code it
            ' holds.
            .btnGoirai_riyo_doitsu_kbn.Font = objDataFont
         Else
            .btnGoirai_riyo_doitsu_kbn.Font = objTemplateFont
         End If
         '差出人顧客郵便番号
         If ProductRow.goirai_kokyaku_zip <> String.Empty Then
            .btnGoirai_kokyaku_zip.Font = objDataFont
         Else
            .btnGoirai_kokyaku_zip.Font = objTemplateFont
         End If
         '差出人顧客住所
         If ProductRow.goirai_kokyaku_adr1 <> String.Empty _
         Or ProductRow.goirai_kokyaku_adr2 <> String.Empty _
         Or ProductRow.goirai_kokyaku_adr3 <> String.Empty Then
            ' Uses the same three-line rule as the delivery address above: any one non-empty
            ' sender address line gives the data font.
            .btnGoirai_kokyaku_adr.Font = objDataFont
         Else
            .btnGoirai_kokyaku_adr.Font = objTemplateFont
         End If
         '差出人顧客名
         If ProductRow.goirai_kokyaku1_nm <> String.Empty _
         Or ProductRow.goirai_kokyaku2_nm <> String.Empty Then
            ' Bold italic when either sender name field is non-empty.
            .btnGoirai_kokyaku_nm.Font = objDataFont
         Else
            .btnGoirai_kokyaku_nm.Font = objTemplateFont
         End If
         '差出人敬称区分
         If ProductRow.goirai_keisho_kbn <> String.Empty Then
            .btngoirai_keisho_kbn.Font = objDataFont
         Else
            .btngoirai_keisho_kbn.Font = objTemplateFont
         End If
         '差出人顧客キーコード
         If ProductRow.goirai_kokyaku_key_cd <> String.Empty Then
            .btnGoirai_kokyaku_key_cd.Font = objDataFont
         Else
            .btnGoirai_kokyaku_key_cd.Font = objTemplateFont
         End If
         '差出人顧客電話
         If ProductRow.goirai_kokyaku_tel <> String.Empty Then
            .btnGoirai_kokyaku_tel.Font = objDataFont
         Else
            .btnGoirai_kokyaku_tel.Font = objTemplateFont
         End If
         '差出人メールアドレス１
         If ProductRow.goirai_mail1_adr <> String.Empty Then
            .btnGoirai_mail1_adr.Font = objDataFont
         Else
            .btnGoirai_mail1_adr.Font = objTemplateFont
         End If
         '差出人メールアドレス２
         If ProductRow.goirai_mail2_adr <> String.Empty Then
            .btnGoirai_mail2_adr.Font = objDataFont
         Else
            .btnGoirai_mail2_adr.Font = objTemplateFont
         End If
         '差出人通知区分
         If ProductRow.goirai_todokemail_kbn <> String.Empty Then
            .btnGoirai_todokemail_kbn.Font = objDataFont
         Else
            .btnGoirai_todokemail_kbn.Font = objTemplateFont
         End If
      End With

      'Keep_06
      With m_form.Ucl420107M30P01V01_Keep_061

         '記事１名称
         If ProductRow.kiji1_nm <> String.Empty Then
            ' The two article-name buttons are set separately, so one can show bold italic while
            ' the other stays plain.
            .btnKiji1_nm.Font = objDataFont
         Else
            .btnKiji1_nm.Font = objTemplateFont
         End If

         '記事２名称
         If ProductRow.kiji2_nm <> String.Empty Then
            .btnKiji2_nm.Font = objDataFont
         Else
            .btnKiji2_nm.Font = objTemplateFont
         End If

      End With

      'Keep_15
      With m_form.Ucl420107M30P01V01_Keep_151
         'セット商品コード
         If ProductRow.setshohin_cd <> String.Empty Then
            .btnSetshohin_cd.Font = objDataFont
         Else
            .btnSetshohin_cd.Font = objTemplateFont
         End If
         'セット商品区分
         If ProductRow.setshohin_kbn <> String.Empty Then
            .btnSetshohin_kbn.Font = objDataFont
         Else
            .btnSetshohin_kbn.Font = objTemplateFont
         End If
      End With

      'Keep_07_03
      With m_form.Ucl420107M30P01V01_Keep_07_031
         '商品名
         If ProductRow.Detail.Count > 0 Then
            ' Only the first detail row's product name decides the font. DirectCast throws if
            ' that item is not a T070TplDpcPlnTrxBDw. When Detail is empty, the button gets
            ' the template font.
            If DirectCast(ProductRow.Detail(0), T070TplDpcPlnTrxBDw).m_Detail.shohin_nm <> String.Empty Then
               .btnShohin_nm.Font = objDataFont
            Else
               .btnShohin_nm.Font = objTemplateFont
            End If
         Else
            ' The Count test before Detail(0) prevents an index-out-of-range error on a row with
            ' no detail items.
            .btnShohin_nm.Font = objTemplateFont
         End If
         '商品重量
         If ProductRow.Shohin_jyuryo_amn <> String.Empty Then
            ' The weight is also compared as text, so "0" counts as data.
            .btnShohin_jyuryo_amn.Font = objDataFont
         Else
            .btnShohin_jyuryo_amn.Font = objTemplateFont
         End If
         '三辺合計サイズ区分
         If ProductRow.size_kbn <> String.Empty Then
            ' The button named btnAtsusa_kbn follows size_kbn. No field with a matching name is
            ' read here.
            .btnAtsusa_kbn.Font = objDataFont
         Else
            .btnAtsusa_kbn.Font = objTemplateFont
         End If
         '定形外規格外フラグ
         If ProductRow.field_yobi03 <> String.Empty Then
            ' The flag button's font follows field_yobi03.
            .btnTeikeigaiKikakugai_Flg.Font = objDataFont
         Else
            .btnTeikeigaiKikakugai_Flg.Font = objTemplateFont
         End If
         If ProductRow.field_yobi07 <> String.Empty Then
            ' BtnOrderYmd follows field_yobi07 under the same empty/non-empty rule.
            .BtnOrderYmd.Font = objDataFont
         Else
            .BtnOrderYmd.Font = objTemplateFont
         End If
      End With


      'Keep_08_02
      With m_form.Ucl420107M30P01V01_Keep_08_021
         '配達指定種別
         If ProductRow.haitatsushitei_sbt <> String.Empty Then
            .btnHaitatsushitei_sbt.Font = objDataFont
         Else
            .btnHaitatsushitei_sbt.Font = objTemplateFont
         End If
         '配達指定日付
         If ProductRow.haitatsushitei_ymd <> String.Empty Then
            .btnHaitatsushitei_ymd.Font = objDataFont
         Else
            .btnHaitatsushitei_ymd.Font = objTemplateFont
         End If
         '配達指定帯区分
         If ProductRow.haitatsushitei_zon_kbn <> String.Empty Then
            .btnHaitatsushitei_zon_kbn.Font = objDataFont
         Else
            .btnHaitatsushitei_zon_kbn.Font = objTemplateFont
         End If
         '指定場所有
         If ProductRow.cvs_hanbetsu_cd <> String.Empty Then
            ' btnShiteibasyo_flg follows cvs_hanbetsu_cd: bold italic when that field holds data,
            ' plain when it is empty or Nothing.
            .btnShiteibasyo_flg.Font = objDataFont
         Else
            .btnShiteibasyo_flg.Font = objTemplateFont
         End If
      End With

      'Keep_09_01
      With m_form.Ucl420107M30P01V01_Keep_09_011
      End With

      'Keep_16
      With m_form.Ucl420107M30P01V01_Keep_161
         'フリー備考01
         If ProductRow.free_biko01 <> String.Empty Then
            ' The ten free-note buttons are each tied to the field with the same number, so
            ' styling one never affects another. For example, free_biko03 with data and the rest
            ' empty makes only btnFree_biko03 bold italic.
            .btnFree_biko01.Font = objDataFont
         Else
            .btnFree_biko01.Font = objTemplateFont
         End If
         'フリー備考02
         If ProductRow.free_biko02 <> String.Empty Then
            .btnFree_biko02.Font = objDataFont
         Else
            .btnFree_biko02.Font = objTemplateFont
         End If
         'フリー備考03
         If ProductRow.free_biko03 <> String.Empty Then
            .btnFree_biko03.Font = objDataFont
         Else
            .btnFree_biko03.Font = objTemplateFont
         End If
         'フリー備考04
         If ProductRow.free_biko04 <> String.Empty Then
            .btnFree_biko04.Font = objDataFont
         Else
            .btnFree_biko04.Font = objTemplateFont
         End If
         'フリー備考05
         If ProductRow.free_biko05 <> String.Empty Then
            .btnFree_biko05.Font = objDataFont
         Else
            .btnFree_biko05.Font = objTemplateFont
         End If
         'フリー備考06
         If ProductRow.free_biko06 <> String.Empty Then
            .btnFree_biko06.Font = objDataFont
         Else
            .btnFree_biko06.Font = objTemplateFont
         End If
         'フリー備考07
         If ProductRow.free_biko07 <> String.Empty Then
            .btnFree_biko07.Font = objDataFont
         Else
            .btnFree_biko07.Font = objTemplateFont
         End If
         'フリー備考08
         If ProductRow.free_biko08 <> String.Empty Then
            .btnFree_biko08.Font = objDataFont
         Else
            .btnFree_biko08.Font = objTemplateFont
         End If
         'フリー備考09
         If ProductRow.free_biko09 <> String.Empty Then
            .btnFree_biko09.Font = objDataFont
         Else
            .btnFree_biko09.Font = objTemplateFont
         End If
         'フリー備考10
         If ProductRow.free_biko10 <> String.Empty Then
            .btnFree_biko10.Font = objDataFont
         Else
            ' This is the last button the method sets. Any button not named in this method keeps
            ' whatever font it already had.
            .btnFree_biko10.Font = objTemplateFont
         End If
      End With

   End Sub

#End Region

End Class
