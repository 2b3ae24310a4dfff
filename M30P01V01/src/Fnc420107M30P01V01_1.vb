' Sets the enabled state, focus and fonts of controls on a form that is passed in at construction.
' SetGroupStatus switches the form between a template-selection group and an editing group, using
' the delete button's Parameter as a flag. SetTemplateViewFont takes a template head row and gives
' each field button on the Keep_01 to Keep_09 panels a bold italic font when the field or fields
' behind it are non-empty, and the regular font otherwise. The form reference is the only shared
' state, so the form's controls and panels must exist before any method is called.
Option Explicit On

Imports jp.pelrora.LabelPrintClient.Z01I01V01

Public Class Fnc420107M30P01V01_1

#Region " コンストラクタ "
	''' <summary>
	''' Every method reads and sets controls through this reference, and the constructor is the only
	''' place it is assigned.
	''' </summary>
	Private m_form As Frm420107M30P01V01_1
	''' <summary>
	''' Nothing is checked here, so a Nothing form fails only later, with a NullReferenceException,
	''' when a method first touches a control.
	''' </summary>
	Public Sub New(ByVal argForm As Frm420107M30P01V01_1)
		Me.m_form = argForm
	End Sub
#End Region

#Region "  コントロールの状態制御 "


	Public Sub SetControlStatus(ByVal ProcessMode As Integer)

	End Sub

	''' <summary>
	''' 機能エリアの状態制御を行う
	''' </summary>
	''' <param name="argGroup">状態設定するグループ：1=テンプレート群、2=商品群</param>
	Public Sub SetGroupStatus(ByVal argGroup As Integer)
		' Any value other than 1 or 2 matches no case and leaves every control as it was.
		Select Case argGroup
			' Group 1 opens the template picker and the new-template button, and switches off
			' delete, clear and submit.
			Case 1
				m_form.cmbTemplate.Enabled = True
				m_form.btnNewTemplate.Enabled = True
				' Focus comes after Enabled is set to True, because a disabled control cannot take
				' focus and the call would have no effect.
				m_form.cmbTemplate.Focus()
				m_form.btnDelete.Enabled = False
				m_form.btnClear.Enabled = False
				m_form.btnSubmit.Enabled = False
			' Group 2 locks the template picker and the new-template button, so the template
			' cannot change while this group is active.
			Case 2
				m_form.cmbTemplate.Enabled = False
				m_form.btnNewTemplate.Enabled = False
				' The delete button's Parameter acts as a flag. When it is exactly "B", delete and
				' submit stay off, and any other value turns both on.
				If m_form.btnDelete.Parameter = "B" Then
					m_form.btnDelete.Enabled = False					'削除ボタン
					m_form.btnSubmit.Enabled = False					'確定ボタン
				Else
					m_form.btnDelete.Enabled = True						'削除ボタン
					m_form.btnSubmit.Enabled = True						'確定ボタン
				End If
				' Clear is enabled in group 2 whatever the Parameter value is.
				m_form.btnClear.Enabled = True							'クリアボタン
		End Select
	End Sub

	''' <summary>
	''' ページコントロール群の状態制御を行う
	''' </summary>
	''' <param name="AllCnt">総件数</param>
	''' <param name="NowPage">現在ページ数</param>
	Public Sub SetNavigationStatus(ByVal AllCnt As Integer, ByVal NowPage As Integer)

	End Sub

	''' <summary>
	''' テンプレートのフォント設定を行う。
	''' </summary>
	Public Sub SetTemplateViewFont(ByVal ProductRow As Entity.T070DTplpcPlnTrxHer.HeadRow)
		' Every button below is given one of these two fonts on each call. This way no bold
		' italic is left over from the template shown before. They are created on the first call.
		Static vBasicFont As New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular)
		' A Static local in an instance method keeps one pair of fonts for each instance of this
		' class. The two fonts differ only in style, so switching between them never changes the
		' button's size or face.
		Static vChangeFont As New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
		'Keep_01
		With m_form.Ucl420107M30P01V01_Keep_011
			' This is the rule for every button below. In Visual Basic, comparing with = or <>
			' treats Nothing as equal to String.Empty, so a Nothing field counts as empty and the
			' button gets the regular font.
			If ProductRow.haisoyoteidd_ymd <> String.Empty Then
				.btnHaisoyoteidd_ymd.Font = vChangeFont
			Else
				.btnHaisoyoteidd_ymd.Font = vBasicFont
			End If
		End With

		'Keep_02
		With m_form.Ucl420107M30P01V01_Keep_021
			' Here And requires both fields to be filled. For example, motochaku_sbt set with
			' daibiki_sbt empty gives the regular font.
			If ProductRow.motochaku_sbt <> String.Empty And ProductRow.daibiki_sbt <> String.Empty Then
				.btnMotochaku_sbt.Font = vChangeFont
			Else
				.btnMotochaku_sbt.Font = vBasicFont
			End If

			If ProductRow.kakitome_security_sbt <> String.Empty Then
				.btnKakitome_security_sbt.Font = vChangeFont
			Else
				.btnKakitome_security_sbt.Font = vBasicFont
			End If
			If ProductRow.print_no <> String.Empty Then
				.btnPrint_no.Font = vChangeFont
			Else
				.btnPrint_no.Font = vBasicFont
			End If
			If ProductRow.songaiyosyo_amn <> String.Empty Then
				.btnSongaiyosyo_amn.Font = vChangeFont
			Else
				.btnSongaiyosyo_amn.Font = vBasicFont
			End If
			' This button is keyed to field_yobi05, not to a field with its own name.
			If ProductRow.field_yobi05 <> String.Empty Then
				.btnJyuryo_sbt.Font = vChangeFont
			Else
				.btnJyuryo_sbt.Font = vBasicFont
			End If
		End With

		'keep_03
		With m_form.Ucl420107M30P01V01_Keep_031
			If ProductRow.daibiki_shinadai_kingaku <> String.Empty Then
				.btnDaibiki_shinadai_kingaku.Font = vChangeFont
			Else
				.btnDaibiki_shinadai_kingaku.Font = vBasicFont
			End If
			If ProductRow.daibiki_shinashohizei_kingaku <> String.Empty Then
				.btnDaibiki_shinashohizei_kingaku.Font = vChangeFont
			Else
				.btnDaibiki_shinashohizei_kingaku.Font = vBasicFont
			End If
		End With

		'Keep_04
		With m_form.Ucl420107M30P01V01_Keep_041
			If ProductRow.todoke_kokyaku_zip <> String.Empty Then
				.btnTodoke_kokyaku_zip.Font = vChangeFont
			Else
				.btnTodoke_kokyaku_zip.Font = vBasicFont
			End If
			' Not binds tighter than Or, so each Not applies to one comparison. Any one of the
			' three address lines being non-empty marks the single address button; for example,
			' only adr3 set still gives bold italic.
			If Not ProductRow.todoke_kokyaku_adr1 = String.Empty Or Not ProductRow.todoke_kokyaku_adr2 = String.Empty Or _
				Not ProductRow.todoke_kokyaku_adr3 = String.Empty Then
				.btnTodoke_kokyaku_adr.Font = vChangeFont
			Else
				.btnTodoke_kokyaku_adr.Font = vBasicFont
			End If
			' Either name line being non-empty is enough to mark the name button.
			If Not ProductRow.todoke_kokyaku1_nm = String.Empty Or Not ProductRow.todoke_kokyaku2_nm = String.Empty Then
				.btnTodoke_kokyaku_nm.Font = vChangeFont
			Else
				.btnTodoke_kokyaku_nm.Font = vBasicFont
			End If
			If ProductRow.todoke_keisho_kbn <> String.Empty Then
				.btnTodoke_keisho_kbn.Font = vChangeFont
			Else
				.btnTodoke_keisho_kbn.Font = vBasicFont
			End If
			If ProductRow.todoke_kokyaku_key_cd <> String.Empty Then
				.btnTodoke_kokyaku_key_cd.Font = vChangeFont
			Else
				.btnTodoke_kokyaku_key_cd.Font = vBasicFont
			End If
			If ProductRow.todoke_kokyaku_tel <> String.Empty Then
				.btnTodoke_kokyaku_tel.Font = vChangeFont
			Else
				.btnTodoke_kokyaku_tel.Font = vBasicFont
			End If
			If ProductRow.todoke_mail1_adr <> String.Empty Then
				.btnTodoke_mail1_adr.Font = vChangeFont
			Else
				.btnTodoke_mail1_adr.Font = vBasicFont
			End If
			If ProductRow.todoke_kyokudomemail_kbn <> String.Empty Then
				.btnTodoke_kyokudomemail_kbn.Font = vChangeFont
			Else
				.btnTodoke_kyokudomemail_kbn.Font = vBasicFont
			End If
			If ProductRow.todoke_kyokudome_kbn <> String.Empty Then
				.btnTodoke_kyokudome_kbn.Font = vChangeFont
			Else
				.btnTodoke_kyokudome_kbn.Font = vBasicFont
			End If
			If ProductRow.todoke_kyokudome_shiten_nm <> String.Empty Then
				.btnTodoke_kyokudome_zip.Font = vChangeFont
			Else
				.btnTodoke_kyokudome_zip.Font = vBasicFont
			End If
			If ProductRow.todoke_haitatsumail_kbn <> String.Empty Then
				.btnTodoke_haitatsumail_kbn.Font = vChangeFont
			Else
				.btnTodoke_haitatsumail_kbn.Font = vBasicFont
			End If
			If ProductRow.todoke_saihaitatsumail_kbn <> String.Empty Then
				.btnTodoke_saihaitatsumail_kbn.Font = vChangeFont
			Else
				.btnTodoke_saihaitatsumail_kbn.Font = vBasicFont
			End If
		End With

		'Keep_05
		With m_form.Ucl420107M30P01V01_Keep_051
			If ProductRow.goirai_riyo_doitsu_kbn <> String.Empty Then
				.btnGoirai_riyo_doitsu_kbn.Font = vChangeFont
			Else
				.btnGoirai_riyo_doitsu_kbn.Font = vBasicFont
			End If
			If ProductRow.goirai_kokyaku_zip <> String.Empty Then
				.btnGoirai_kokyaku_zip.Font = vChangeFont
			Else
				.btnGoirai_kokyaku_zip.Font = vBasicFont
			End If
			' This uses the same three-line rule as the delivery address: one non-empty line marks
			' the button.
			If Not ProductRow.goirai_kokyaku_adr1 = String.Empty Or Not ProductRow.goirai_kokyaku_adr2 = String.Empty Or Not ProductRow.goirai_kokyaku_adr3 = String.Empty Then
				.btnGoirai_kokyaku_adr.Font = vChangeFont
			Else
				.btnGoirai_kokyaku_adr.Font = vBasicFont
			End If
			' As with the delivery name, either of the two name lines is enough.
			If Not ProductRow.goirai_kokyaku1_nm = String.Empty Or Not ProductRow.goirai_kokyaku2_nm = String.Empty Then
				.btnGoirai_kokyaku_nm.Font = vChangeFont
			Else
				.btnGoirai_kokyaku_nm.Font = vBasicFont
			End If
			If ProductRow.goirai_keisho_kbn <> String.Empty Then
				.btngoirai_keisho_kbn.Font = vChangeFont
			Else
				.btngoirai_keisho_kbn.Font = vBasicFont
			End If
			If ProductRow.goirai_kokyaku_key_cd <> String.Empty Then
				.btnGoirai_kokyaku_key_cd.Font = vChangeFont
			Else
				.btnGoirai_kokyaku_key_cd.Font = vBasicFont
			End If
			If ProductRow.goirai_kokyaku_tel <> String.Empty Then
				.btnGoirai_kokyaku_tel.Font = vChangeFont
			Else
				.btnGoirai_kokyaku_tel.Font = vBasicFont
			End If
			If ProductRow.goirai_mail1_adr <> String.Empty Then
				.btnGoirai_mail1_adr.Font = vChangeFont
			Else
				.btnGoirai_mail1_adr.Font = vBasicFont
			End If
			If ProductRow.goirai_mail2_adr <> String.Empty Then
				.btnGoirai_mail2_adr.Font = vChangeFont
			Else
				.btnGoirai_mail2_adr.Font = vBasicFont
			End If
			If ProductRow.goirai_todokemail_kbn <> String.Empty Then
				.btnGoirai_todokemail_kbn.Font = vChangeFont
			Else
				.btnGoirai_todokemail_kbn.Font = vBasicFont
			End If
			If ProductRow.goirai_todokehagaki_kbn <> String.Empty Then
				.btnGoirai_todokehagaki_kbn.Font = vChangeFont
			Else
				.btnGoirai_todokehagaki_kbn.Font = vBasicFont
			End If
		End With

		'Keep_06
		With m_form.Ucl420107M30P01V01_Keep_061
			If ProductRow.kiji1_nm <> String.Empty Then
				.btnKiji1_nm.Font = vChangeFont
			Else
				.btnKiji1_nm.Font = vBasicFont
			End If
			If ProductRow.kiji2_nm <> String.Empty Then
				.btnKiji2_nm.Font = vChangeFont
			Else
				.btnKiji2_nm.Font = vBasicFont
			End If
		End With

		'Keep_07
		With m_form.Ucl420107M30P01V01_Keep_071
			'商品項目が複数あることはあり得ないため,1件目のみ処理対象
			If ProductRow.Detail.Count > 0 Then
				' DirectCast throws InvalidCastException if the first detail is not this type.
				' When Detail is empty, this button gets the regular font.
				If DirectCast(ProductRow.Detail(0), Entity.T070TplDpcPlnTrxBDw).m_Detail.shohin_nm <> String.Empty Then
					' Only the first detail row is checked; later rows never affect this button.
					.btnShohin_nm.Font = vChangeFont
				Else
					.btnShohin_nm.Font = vBasicFont
				End If
			Else
				' An empty Detail collection is handled here, so Detail(0) is read only when at
				' least one row exists.
				.btnShohin_nm.Font = vBasicFont
			End If
			If ProductRow.jyuchu_no <> String.Empty Then
				.btnJyuchu_no.Font = vChangeFont
			Else
				.btnJyuchu_no.Font = vBasicFont
			End If

			' Five handling flags share one button, and any single non-empty flag marks it. VB's
			' Or does not short-circuit, so all five fields are read on every call.
			If ProductRow.waremono_kbn <> String.Empty Or ProductRow.namamono_kbn <> String.Empty Or ProductRow.binrui_kbn <> String.Empty Or
					ProductRow.sakasama_ng_kbn <> String.Empty Or ProductRow.shitadumi_ng_kbn <> String.Empty Then
				.btnTyuuijikou.Font = vChangeFont
			Else
				.btnTyuuijikou.Font = vBasicFont
			End If
			If ProductRow.size_kbn <> String.Empty Then
				.btnSize_kbn.Font = vChangeFont
			Else
				.btnSize_kbn.Font = vBasicFont
			End If
			If ProductRow.horei_sbt <> String.Empty Then
				.btnHorei_sbt.Font = vChangeFont
			Else
				.btnHorei_sbt.Font = vBasicFont
			End If
			If ProductRow.over_25kg_kbn <> String.Empty Then
				.btnOver_25kg_kbn.Font = vChangeFont
			Else
				.btnOver_25kg_kbn.Font = vBasicFont
			End If
			If ProductRow.nimotsu_amn <> String.Empty Then
				.btnNimotsu_amn.Font = vChangeFont
			Else
				.btnNimotsu_amn.Font = vBasicFont
			End If
			' The order-date button is keyed to field_yobi07.
			If ProductRow.field_yobi07 <> String.Empty Then
				.BtnOrderYmd.Font = vChangeFont
			Else
				.BtnOrderYmd.Font = vBasicFont
			End If
		End With

		'Keep_08
		With m_form.Ucl420107M30P01V01_Keep_081
			If ProductRow.haitatsushitei_ymd <> String.Empty Then
				.btnHaitatsushitei_ymd.Font = vChangeFont
			Else
				.btnHaitatsushitei_ymd.Font = vBasicFont
			End If
			If ProductRow.haitatsushitei_zon_kbn <> String.Empty Then
				.btnHaitatsushitei_zon_kbn.Font = vChangeFont
			Else
				.btnHaitatsushitei_zon_kbn.Font = vBasicFont
			End If
			If ProductRow.tomeoki_kikan <> String.Empty Then
				.btnTomeoki_kikan.Font = vChangeFont
			Else
				.btnTomeoki_kikan.Font = vBasicFont
			End If
			' The designated-place button is keyed to cvs_hanbetsu_cd.
			If ProductRow.cvs_hanbetsu_cd <> String.Empty Then
				.btnShiteibasyo_flg.Font = vChangeFont
			Else
				.btnShiteibasyo_flg.Font = vBasicFont
			End If
		End With

		'Keep_09
		With m_form.Ucl420107M30P01V01_Keep_091
			' Either of the two wari fields being non-empty marks the combined button. It gets the
			' regular font only when both are empty.
			If ProductRow.yupack_doitsuwari_kbn <> String.Empty Or ProductRow.yupack_fukusuwari_kbn <> String.Empty Then
				.btnWari_kbn.Font = vChangeFont
			Else
				.btnWari_kbn.Font = vBasicFont
			End If
		End With
	End Sub
#End Region

End Class
