' Sets the enabled state and fonts of controls on the form passed to the constructor, a template
' editing screen built from Keep and Value user-control panels. SetGroupStatus switches the
' command area between a template-selection state and a row-editing state. SetTemplateViewFont
' goes through the Keep panels one by one. For each field button it handles, it tests one or more
' columns of the given header row. If any of those columns holds a non-empty string the button
' gets the bold-italic font, otherwise the regular one; besides the form reference, the only state
' kept is that pair of fonts in Static locals.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Data
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Common
Imports System.Drawing


''' <summary>
''' 画面制御クラス
''' </summary>
''' <remarks></remarks>
Public Class Fnc420107M30P01V01_7

	' 自画面
	Private m_form As Frm420107M30P01V01_7

	''' <summary>
	''' 共通クラス
	''' </summary>
	''' <param name="argForm"></param>
	''' <remarks></remarks>
	Public Sub New(ByVal argForm As Frm420107M30P01V01_7)
		' Every method reads and writes controls through this reference, and no Nothing check is
		' made. Passing Nothing lets construction succeed, and the first method that touches a
		' control raises a NullReferenceException.
		m_form = argForm
	End Sub

	''' <summary>
	''' コントロールの状態設定
	''' </summary>
	''' <param name="ProcessMode"></param>
	''' <remarks></remarks>
	Public Sub SetControlStatus(ByVal ProcessMode As Integer)

	End Sub

	''' <summary>
	''' GPごとのコントロール制御
	''' </summary>
	''' <param name="argGroup"></param>
	''' <remarks></remarks>
	Public Sub SetGroupStatus(ByVal argGroup As Integer)

		' These are the group codes SetGroupStatus accepts. Any other value matches no Case, and
		' since the Select has no Case Else, every control is left exactly as it was.
		Const GROUP_TMP_SELECT As Integer = 1		'テンプレート選択グループ
		Const GROUP_ROWDATA_OPERATION As Integer = 2		'行データ編集グループ


		'---------------------------------------------------------------------
		'   GPごとのコントロール状態設定
		'---------------------------------------------------------------------
		Select Case argGroup
			' Selection state: the template combo and the new-template button are opened. Delete,
			' clear and submit are closed because no row data is being operated on in this state.
			Case GROUP_TMP_SELECT
				'テンプレート選択グループ

				'テンプレート編集
				m_form.cmbTemplate.Enabled = True

				'テンプレート新規作成ボタン
				m_form.btnNewTemplate.Enabled = True

				' Focus is requested only after the combo was enabled above. A disabled WinForms
				' control cannot receive focus, so moving this line before the Enabled assignment
				' would leave focus where it was.
				m_form.cmbTemplate.Focus()

				'テンプレート削除ボタン
				m_form.btnDelete.Enabled = False
				'テンプレート初期化ボタン
				m_form.btnClear.Enabled = False
				'提出ボタン
				m_form.btnSubmit.Enabled = False
			' Row-editing state, the reverse of group 1. The combo and new-template button are
			' locked so the template selection stays fixed while rows are handled, and clear is
			' enabled in every case of this branch.
			Case GROUP_ROWDATA_OPERATION
				'行データ操作グループ
				'テンプレート編集
				m_form.cmbTemplate.Enabled = False
				'テンプレート新規作成ボタン
				m_form.btnNewTemplate.Enabled = False

				' Delete and submit follow the Parameter string on btnDelete. Exactly "B" disables
				' both, and any other value, including an empty string, enables both. Parameter
				' must therefore be set before this method runs, or the buttons reflect its old
				' value.
				If m_form.btnDelete.Parameter = "B" Then
					'テンプレート削除ボタン
					m_form.btnDelete.Enabled = False
					'提出ボタン
					m_form.btnSubmit.Enabled = False
				Else
					'テンプレート削除ボタン
					m_form.btnDelete.Enabled = True
					'提出ボタン
					m_form.btnSubmit.Enabled = True
				End If
				'テンプレート初期化ボタン
				m_form.btnClear.Enabled = True

		End Select

	End Sub

	''' <summary>
	''' 行送りボタン調整
	''' </summary>
	''' <param name="AllCnt">全トレイ数</param>
	''' <param name="NowPage">現在トレイ数</param>
	''' <remarks></remarks>
	Public Sub SetNavigationStatus(ByVal AllCnt As Integer, ByVal NowPage As Integer)

	End Sub

	''' <summary>
	''' ユーザコントロールに初期フォント設定（斜体・太文字を含む）
	''' </summary>
	''' <remarks></remarks>
	Public Sub SetTemplateViewFont(ByVal ProductRow As T070DTplpcPlnTrxHer.HeadRow)

		' Both fonts are created on the first call, and the same two instances are assigned to
		' every button below. Each field button therefore ends in one of exactly these two
		' styles.
		Static NormalFont As New Font("MS UI Gothic", 9)
		' As Static locals of an instance method, the pair is kept per object of this class, not
		' shared between objects. The emphasised font combines Italic and Bold by Or on the
		' FontStyle flags, and 9 is the size in points.
		Static NormalFontItalic As New Font("MS UI Gothic", 9, FontStyle.Italic Or FontStyle.Bold)

		'フォント設定（UserControl_01_01）


		'-----------------
		'受取人コントロールへのフォント設定
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_121
			'出荷依頼先店所コード
			.lblSyuka_iraisaki_tensho_cd.Text = m_form.Ucl420107M30P01V01_Value_121.lblSyuka_iraisaki_tensho_cd.Text
			' The line above first copies the Value panel's caption into this Keep panel's label.
			' Styling then follows one rule per button: a non-empty string in any of its columns
			' gives bold-italic. Here either column suffices, e.g. an empty
			' syuka_iraisaki_tensho_cd with a non-empty lin_shop_cop_cd still yields bold-italic.
			If ProductRow.syuka_iraisaki_tensho_cd <> String.Empty _
			 Or ProductRow.lin_shop_cop_cd <> String.Empty Then
				.btnSyuka_iraisaki_tensho_cd.Font = NormalFontItalic
			Else
				.btnSyuka_iraisaki_tensho_cd.Font = NormalFont
			End If
			'出荷顧客郵便番号
			If ProductRow.syuka_kokyaku_zip <> String.Empty Then
				' VB's <> on strings treats Nothing as equal to String.Empty, so a column holding
				' Nothing gives the regular font just as "" does.
				.btnSyuka_kokyaku_zip.Font = NormalFontItalic
			Else
				.btnSyuka_kokyaku_zip.Font = NormalFont
			End If

			'出荷年月日、出荷時間帯区分
			If ProductRow.syuka_ymd <> String.Empty _
			 Or ProductRow.syuka_zon_kbn <> String.Empty Then
				' Date and time-zone class share one button, so the button is emphasised even when
				' only the zone column is filled.
				.btnSyuka_ymd.Font = NormalFontItalic
			Else
				.btnSyuka_ymd.Font = NormalFont
			End If
			'出荷顧客住所1　+ 出荷顧客住所2　+ 出荷顧客住所3
			If ProductRow.syuka_kokyaku_adr1 <> String.Empty _
			 Or ProductRow.syuka_kokyaku_adr2 <> String.Empty _
			 Or ProductRow.syuka_kokyaku_adr3 <> String.Empty Then
				' Three address lines collapse into one button. Or evaluates all three operands
				' rather than short-circuiting like OrElse, which gives the same result here.
				' Example: adr1 = "", adr2 = "X", adr3 = "" evaluates True, so bold-italic; only
				' all three empty gives the regular font.
				.btnSyuka_kokyaku_adr.Font = NormalFontItalic
			Else
				.btnSyuka_kokyaku_adr.Font = NormalFont
			End If
			'出荷顧客名1　+　出荷顧客名2
			If ProductRow.syuka_kokyaku1_nm <> String.Empty _
			 Or ProductRow.syuka_kokyaku2_nm <> String.Empty Then
				' Either of the two name columns is enough to emphasise the single name button.
				.btnSyuka_kokyaku_nm.Font = NormalFontItalic
			Else
				.btnSyuka_kokyaku_nm.Font = NormalFont
			End If
			'出荷敬称区分
			If ProductRow.syuka_keisho_kbn <> String.Empty Then
				.btnSyuka_keisho_kbn.Font = NormalFontItalic
			Else
				.btnSyuka_keisho_kbn.Font = NormalFont
			End If
			'出荷顧客キーコード
			If ProductRow.syuka_kokyaku_key_cd <> String.Empty Then
				.btnSyuka_kokyaku_key_cd.Font = NormalFontItalic
			Else
				.btnSyuka_kokyaku_key_cd.Font = NormalFont
			End If
			'出荷顧客電話番号
			If ProductRow.syuka_kokyaku_tel <> String.Empty Then
				.btnSyuka_kokyaku_tel.Font = NormalFontItalic
			Else
				.btnSyuka_kokyaku_tel.Font = NormalFont
			End If
		End With

		'-----------------
		'発送日等欄コントロールへのフォント設定
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_01_011
			'配送予定指定日
			If ProductRow.haisoyoteidd_ymd <> String.Empty Then
				' Each button in this panel is tied to exactly one column, so its font tells only
				' whether that one column is filled.
				.btnHaisoyoteidd_ymd.Font = NormalFontItalic
			Else
				.btnHaisoyoteidd_ymd.Font = NormalFont
			End If
			'出荷期限日
			If ProductRow.syukka_kigen_ymd <> String.Empty Then
				.btnSyukka_kigen_ymd.Font = NormalFontItalic
			Else
				.btnSyukka_kigen_ymd.Font = NormalFont
			End If
			'到着期限日
			If ProductRow.tochaku_kigen_ymd <> String.Empty Then
				.btnTochaku_kigen_ymd.Font = NormalFontItalic
			Else
				.btnTochaku_kigen_ymd.Font = NormalFont
			End If
			'お客様管理番号
			If ProductRow.okyakusama_kanri_no <> String.Empty Then
				.btnOkyakusama_kanri_no.Font = NormalFontItalic
			Else
				.btnOkyakusama_kanri_no.Font = NormalFont
			End If
			'受注番号
			If ProductRow.jyuchu_no <> String.Empty Then
				.btnJyuchu_no.Font = NormalFontItalic
			Else
				.btnJyuchu_no.Font = NormalFont
			End If
			'追跡番号
			If ProductRow.tsuiseki_no <> String.Empty Then
				.btnTsuiseki_no.Font = NormalFontItalic
			Else
				.btnTsuiseki_no.Font = NormalFont
			End If
			'代表追跡番号
			If ProductRow.daihyo_tsuiseki_no <> String.Empty Then
				.btnDaihyo_tsuiseki_no.Font = NormalFontItalic
			Else
				.btnDaihyo_tsuiseki_no.Font = NormalFont
			End If
		End With


		'-----------------
		'一覧
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_02_021
			'元着払い区分
			If ProductRow.motochaku_sbt <> String.Empty _
			 Or ProductRow.daibiki_sbt <> String.Empty Then
				' One button represents two columns here, motochaku_sbt and daibiki_sbt. A row
				' with only daibiki_sbt filled still emphasises btnMotochaku_sbt.
				.btnMotochaku_sbt.Font = NormalFontItalic
			Else
				.btnMotochaku_sbt.Font = NormalFont
			End If
			'保証限度額表示区分
			If ProductRow.kakitome_security_sbt <> String.Empty Then
				.btnKakitome_security_sbt.Font = NormalFontItalic
			Else
				.btnKakitome_security_sbt.Font = NormalFont
			End If
			'印字指定
			If ProductRow.print_no <> String.Empty Then
				.btnPrint_no.Font = NormalFontItalic
			Else
				.btnPrint_no.Font = NormalFont
			End If
			'送り状識別
			If ProductRow.songaiyosyo_amn <> String.Empty Then
				.btnSongaiyosyo_amn.Font = NormalFontItalic
			Else
				.btnSongaiyosyo_amn.Font = NormalFont
			End If
		End With


		'-----------------
		'代金引換代金欄
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_031
			'代引金額_品代
			If ProductRow.daibiki_shinadai_kingaku <> String.Empty Then
				' Each amount button is judged only by whether its string column is non-empty, not
				' by the amount. A stored "0" is a non-empty string and so still shows
				' bold-italic.
				.btnDaibiki_shinadai_kingaku.Font = NormalFontItalic
			Else
				.btnDaibiki_shinadai_kingaku.Font = NormalFont
			End If
			'代引金額_品税
			If ProductRow.daibiki_shinashohizei_kingaku <> String.Empty Then
				.btnDaibiki_shinashohizei_kingaku.Font = NormalFontItalic
			Else
				.btnDaibiki_shinashohizei_kingaku.Font = NormalFont
			End If
		End With


		'-----------------
		'空港利用
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_131
			'空港利用区分
			If ProductRow.kukoriyo_kbn <> String.Empty Then
				.btnKukoriyo_kbn.Font = NormalFontItalic
			Else
				.btnKukoriyo_kbn.Font = NormalFont
			End If
			'空港利用
			If ProductRow.kuko_delvrydaynumutlmapIds <> String.Empty _
			  Or ProductRow.kuko_delvrydaynumpslnum <> String.Empty _
			  Or ProductRow.kuko_delvrydaynumobscod <> String.Empty Then
				' Three kuko columns fold into the single btnKuko_delvrydaynumutlmapIds button,
				' and filling any one of them is enough for bold-italic.
				.btnKuko_delvrydaynumutlmapIds.Font = NormalFontItalic
			Else
				.btnKuko_delvrydaynumutlmapIds.Font = NormalFont
			End If
			'利用便名
			If ProductRow.riyobin_nm <> String.Empty Then
				.btnRiyobin_nm.Font = NormalFontItalic
			Else
				.btnRiyobin_nm.Font = NormalFont
			End If
			'レジャー区分
			If ProductRow.leisure_kbn <> String.Empty Then
				.btnLeisure_kbn.Font = NormalFontItalic
			Else
				.btnLeisure_kbn.Font = NormalFont
			End If
			'プレー年月日
			If ProductRow.play_ymd <> String.Empty Then
				.btnPlay_ymd.Font = NormalFontItalic
			Else
				.btnPlay_ymd.Font = NormalFont
			End If
			'プレー時刻
			If ProductRow.play_hh <> String.Empty Then
				.btnPlay_hh.Font = NormalFontItalic
			Else
				.btnPlay_hh.Font = NormalFont
			End If
			'クラブ本数
			If ProductRow.club_honsu <> String.Empty Then
				.btnClub_honsu.Font = NormalFontItalic
			Else
				.btnClub_honsu.Font = NormalFont
			End If
			'ふくろう出荷日
			If ProductRow.fukurosyuka_ymd <> String.Empty Then
				.btnFukurosyuka_ymd.Font = NormalFontItalic
			Else
				.btnFukurosyuka_ymd.Font = NormalFont
			End If
		End With


		'-----------------
		'リミスペ　抵当地グループコード欄
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_141
			'配送指定日時帯グループコード
			If ProductRow.todoke_group_cd <> String.Empty Then
				.btnTodoke_group_cd.Font = NormalFontItalic
			Else
				.btnTodoke_group_cd.Font = NormalFont
			End If
		End With

		'-----------------
		' 届け先住所欄コントロールへのフォント設定
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_041
			'届け先顧客郵便番号
			If ProductRow.todoke_kokyaku_zip <> String.Empty Then
				' The recipient panel follows the same layout as the shipper panel above. Its
				' address and name buttons combine several columns, and the rest map one column to
				' one button.
				.btnTodoke_kokyaku_zip.Font = NormalFontItalic
			Else
				.btnTodoke_kokyaku_zip.Font = NormalFont
			End If
			'届け先顧客住所1　+　届け先顧客住所2　+　届け先顧客住所3
			If ProductRow.todoke_kokyaku_adr1 <> String.Empty _
			 Or ProductRow.todoke_kokyaku_adr2 <> String.Empty _
			 Or ProductRow.todoke_kokyaku_adr3 <> String.Empty Then
				.btnTodoke_kokyaku_adr.Font = NormalFontItalic
			Else
				.btnTodoke_kokyaku_adr.Font = NormalFont
			End If
			'届け先顧客名1　+　届け先顧客名2
			If ProductRow.todoke_kokyaku1_nm <> String.Empty _
			 Or ProductRow.todoke_kokyaku2_nm <> String.Empty Then
				.btnTodoke_kokyaku_nm.Font = NormalFontItalic
			Else
				.btnTodoke_kokyaku_nm.Font = NormalFont
			End If
			'届け先敬称区分
			If ProductRow.todoke_keisho_kbn <> String.Empty Then
				.btnTodoke_keisho_kbn.Font = NormalFontItalic
			Else
				.btnTodoke_keisho_kbn.Font = NormalFont
			End If
			'届け先顧客コードキー
			If ProductRow.todoke_kokyaku_key_cd <> String.Empty Then
				.btnTodoke_kokyaku_key_cd.Font = NormalFontItalic
			Else
				.btnTodoke_kokyaku_key_cd.Font = NormalFont
			End If
			'届け先顧客電話番号
			If ProductRow.todoke_kokyaku_tel <> String.Empty Then
				.btnTodoke_kokyaku_tel.Font = NormalFontItalic
			Else
				.btnTodoke_kokyaku_tel.Font = NormalFont
			End If
			'届け先メールアドレス１
			If ProductRow.todoke_mail1_adr <> String.Empty Then
				.btnTodoke_mail1_adr.Font = NormalFontItalic
			Else
				.btnTodoke_mail1_adr.Font = NormalFont
			End If
			'配達担当者制局区分
			If ProductRow.todoke_kyokudomemail_kbn <> String.Empty Then
				.btnTodoke_kyokudomemail_kbn.Font = NormalFontItalic
			Else
				.btnTodoke_kyokudomemail_kbn.Font = NormalFont
			End If
			'届け先_局留区分
			If ProductRow.todoke_kyokudome_kbn <> String.Empty Then
				.btnTodoke_kyokudome_kbn.Font = NormalFontItalic
			Else
				.btnTodoke_kyokudome_kbn.Font = NormalFont
			End If
			'局留郵便局店名
			If ProductRow.todoke_kyokudome_shiten_nm <> String.Empty Then
				.btnTodoke_kyokudome_zip.Font = NormalFontItalic
			Else
				.btnTodoke_kyokudome_zip.Font = NormalFont
			End If
			'配達済メール送信区分
			If ProductRow.todoke_haitatsumail_kbn <> String.Empty Then
				.btnTodoke_haitatsumail_kbn.Font = NormalFontItalic
			Else
				.btnTodoke_haitatsumail_kbn.Font = NormalFont
			End If
			'再配達連絡メール送信区分
			If ProductRow.todoke_saihaitatsumail_kbn <> String.Empty Then
				.btnTodoke_saihaitatsumail_kbn.Font = NormalFontItalic
			Else
				.btnTodoke_saihaitatsumail_kbn.Font = NormalFont
			End If
		End With

		'-----------------
		' ご依頼主欄コントロールへのフォント設定
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_05_021
			'ご依頼主_利用統一区分
			If ProductRow.goirai_riyo_doitsu_kbn <> String.Empty Then
				' The requester panel uses the same pattern. Only its address button (three
				' columns) and name button (two columns) combine columns; every other button here
				' follows one column.
				.btnGoirai_riyo_doitsu_kbn.Font = NormalFontItalic
			Else
				.btnGoirai_riyo_doitsu_kbn.Font = NormalFont
			End If
			'ご依頼主_出荷統一区分
			If ProductRow.goirai_syuka_doitsu_kbn <> String.Empty Then
				.btnGoirai_syuka_doitsu_kbn.Font = NormalFontItalic
			Else
				.btnGoirai_syuka_doitsu_kbn.Font = NormalFont
			End If
			'ご依頼主顧客郵便番号
			If ProductRow.goirai_kokyaku_zip <> String.Empty Then
				.btnGoirai_kokyaku_zip.Font = NormalFontItalic
			Else
				.btnGoirai_kokyaku_zip.Font = NormalFont
			End If
			'ご依頼主顧客住所１　+　ご依頼主顧客住所２　+　ご依頼主顧客住所３
			If ProductRow.goirai_kokyaku_adr1 <> String.Empty _
			 Or ProductRow.goirai_kokyaku_adr2 <> String.Empty _
			 Or ProductRow.goirai_kokyaku_adr3 <> String.Empty Then
				.btnGoirai_kokyaku_adr.Font = NormalFontItalic
			Else
				.btnGoirai_kokyaku_adr.Font = NormalFont
			End If
			'ご依頼主顧客名１　+　ご依頼主顧客名２
			If ProductRow.goirai_kokyaku1_nm <> String.Empty _
			 Or ProductRow.goirai_kokyaku2_nm <> String.Empty Then
				.btnGoirai_kokyaku_nm.Font = NormalFontItalic
			Else
				.btnGoirai_kokyaku_nm.Font = NormalFont
			End If
			'ご依頼主敬称区分
			If ProductRow.goirai_keisho_kbn <> String.Empty Then
				.btnGoirai_keisho_kbn.Font = NormalFontItalic
			Else
				.btnGoirai_keisho_kbn.Font = NormalFont
			End If
			'ご依頼主顧客コードキー
			If ProductRow.goirai_kokyaku_key_cd <> String.Empty Then
				.btnGoirai_kokyaku_key_cd.Font = NormalFontItalic
			Else
				.btnGoirai_kokyaku_key_cd.Font = NormalFont
			End If
			'ご依頼主顧客電話番号
			If ProductRow.goirai_kokyaku_tel <> String.Empty Then
				.btnGoirai_kokyaku_tel.Font = NormalFontItalic
			Else
				.btnGoirai_kokyaku_tel.Font = NormalFont
			End If
			'ご依頼主メールアドレス１
			If ProductRow.goirai_mail1_adr <> String.Empty Then
				.btnGoirai_mail1_adr.Font = NormalFontItalic
			Else
				.btnGoirai_mail1_adr.Font = NormalFont
			End If
			'ご依頼主メールアドレス２
			If ProductRow.goirai_mail2_adr <> String.Empty Then
				.btnGoirai_mail2_adr.Font = NormalFontItalic
			Else
				.btnGoirai_mail2_adr.Font = NormalFont
			End If
			'ご依頼主_事故連絡メール送信区分
			If ProductRow.goirai_todokemail_kbn <> String.Empty Then
				.btnGoirai_todokemail_kbn.Font = NormalFontItalic
			Else
				.btnGoirai_todokemail_kbn.Font = NormalFont
			End If
			'ご依頼主_事故連絡等葉書送付区分
			If ProductRow.goirai_todokehagaki_kbn <> String.Empty Then
				.btnGoirai_todokehagaki_kbn.Font = NormalFontItalic
			Else
				.btnGoirai_todokehagaki_kbn.Font = NormalFont
			End If
		End With

		'-----------------
		' その他欄コントロールへのフォント設定
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_061

			'記事1名
			If ProductRow.kiji1_nm <> String.Empty Then
				.btnKiji1_nm.Font = NormalFontItalic
			Else
				.btnKiji1_nm.Font = NormalFont
			End If
			'記事2名
			If ProductRow.kiji2_nm <> String.Empty Then
				.btnKiji2_nm.Font = NormalFontItalic
			Else
				.btnKiji2_nm.Font = NormalFont
			End If
		End With


		'-----------------
		' セット品個数区分欄
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_151
			'個数
			If ProductRow.setshohin_cd <> String.Empty Then
				' This btnSetshohin_cd belongs to Keep_151 and follows the setshohin_cd column. A
				' button of the same name on Keep_171, further down, follows the detail count
				' instead.
				.btnSetshohin_cd.Font = NormalFontItalic
			Else
				.btnSetshohin_cd.Font = NormalFont
			End If
			'セット品区分
			If ProductRow.setshohin_kbn <> String.Empty Then
				.btnSetshohin_kbn.Font = NormalFontItalic
			Else
				.btnSetshohin_kbn.Font = NormalFont
			End If
		End With

		'-----------------
		' 制限事項欄
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_07_021
			'制限品目
			If ProductRow.waremono_kbn <> String.Empty Then
				.btnWaremono_kbn.Font = NormalFontItalic
			Else
				.btnWaremono_kbn.Font = NormalFont
			End If
			'便類区分
			If ProductRow.binrui_kbn <> String.Empty Then
				.btnBinrui_kbn.Font = NormalFontItalic
			Else
				.btnBinrui_kbn.Font = NormalFont
			End If
			'下積み厳禁
			If ProductRow.shitadumi_ng_kbn <> String.Empty Then
				.btnShitadumi_ng_kbn.Font = NormalFontItalic
			Else
				.btnShitadumi_ng_kbn.Font = NormalFont
			End If
			'天地無用
			If ProductRow.namamono_kbn <> String.Empty Then
				.btnnamamono_kbn.Font = NormalFontItalic
			Else
				.btnnamamono_kbn.Font = NormalFont
			End If
			'逆さま厳禁
			If ProductRow.sakasama_ng_kbn <> String.Empty Then
				.btnSakasama_ng_kbn.Font = NormalFontItalic
			Else
				.btnSakasama_ng_kbn.Font = NormalFont
			End If
			'サイズ制限
			If ProductRow.size_kbn <> String.Empty Then
				.btnSize_kbn.Font = NormalFontItalic
			Else
				.btnSize_kbn.Font = NormalFont
			End If
			'重量制限
			If ProductRow.over_25kg_kbn <> String.Empty Then
				.btnOver_25kg_kbn.Font = NormalFontItalic
			Else
				.btnOver_25kg_kbn.Font = NormalFont
			End If
			'宛名表示
			If ProductRow.horei_sbt <> String.Empty Then
				.btnHorei_sbt.Font = NormalFontItalic
			Else
				.btnHorei_sbt.Font = NormalFont
			End If
			'輸送個数
			If ProductRow.yuso_kosu <> String.Empty Then
				.btnYuso_kosu.Font = NormalFontItalic
			Else
				.btnYuso_kosu.Font = NormalFont
			End If
			'引き替え金集約区分
			If ProductRow.hikikaekin_syuyaku_kbn <> String.Empty Then
				.btnHikikaekin_syuyaku_kbn.Font = NormalFontItalic
			Else
				.btnHikikaekin_syuyaku_kbn.Font = NormalFont
			End If
			'引き替え金集約区分の表示（顧客固有）
			If m_form.Ucl420107M30P01V01_Value_07_021.chkHikikaekin_syuyaku_kbnVisible Then
				' Visibility comes from the Value panel's chkHikikaekin_syuyaku_kbnVisible flag,
				' not from the row. The font set just above is applied either way, so a hidden
				' button already carries the matching style when it is shown again. Button and
				' label are switched together.
				.btnHikikaekin_syuyaku_kbn.Visible = True
				.lblHikikaekin_syuyaku_kbn.Visible = True
			Else
				.btnHikikaekin_syuyaku_kbn.Visible = False
				.lblHikikaekin_syuyaku_kbn.Visible = False
			End If
			'下納品事故コード
			If ProductRow.field_yobi07 <> String.Empty Then
				' The column field_yobi07 decides the font of BtnOrderYmd in this panel.
				.BtnOrderYmd.Font = NormalFontItalic
			Else
				.BtnOrderYmd.Font = NormalFont
			End If

		End With

		'-----------------
		' セット品個数区分欄
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_171
			'セット品商品コードデータ件数
			If ProductRow.Detail.Count > 0 Then
				' This button is judged by the row's Detail collection rather than a string
				' column. A count of 1 or more gives bold-italic and 0 gives the regular font,
				' whatever setshohin_cd holds.
				.btnSetshohin_cd.Font = NormalFontItalic
			Else
				.btnSetshohin_cd.Font = NormalFont
			End If
		End With

		'-----------------
		' 配達指定区分欄
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_081
			'配達指定日
			If ProductRow.haitatsushitei_ymd <> String.Empty Then
				' Each of the three delivery buttons maps to one column.
				.btnHaitatsushitei_ymd.Font = NormalFontItalic
			Else
				.btnHaitatsushitei_ymd.Font = NormalFont
			End If
			'配達指定時帯
			If ProductRow.haitatsushitei_zon_kbn <> String.Empty Then
				.btnHaitatsushitei_zon_kbn.Font = NormalFontItalic
			Else
				.btnHaitatsushitei_zon_kbn.Font = NormalFont
			End If
			'留置期間
			If ProductRow.tomeoki_kikan <> String.Empty Then
				.btnTomeoki_kikan.Font = NormalFontItalic
			Else
				.btnTomeoki_kikan.Font = NormalFont
			End If
		End With

		'-----------------
		' 割区分コントロールへのフォント設定
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_091
			'割区分
			If ProductRow.yupack_doitsuwari_kbn <> String.Empty _
			  Or ProductRow.yupack_fukusuwari_kbn <> String.Empty Then
				' Two yupack columns feed the one btnWari_kbn button, and either being non-empty
				' emphasises it.
				.btnWari_kbn.Font = NormalFontItalic
			Else
				.btnWari_kbn.Font = NormalFont
			End If
		End With

		'-----------------
		' 自由項目欄（１～10）
		'-----------------
		With m_form.Ucl420107M30P01V01_Keep_161
			'自由項目欄1
			If ProductRow.free_biko01 <> String.Empty Then
				' There are ten free-text buttons, each paired with the free_biko column of the
				' same number, 01 through 10. Adding an eleventh needs both a button on Keep_161
				' and a matching column on the header row.
				.btnFree_biko01.Font = NormalFontItalic
			Else
				.btnFree_biko01.Font = NormalFont
			End If
			'自由項目欄2
			If ProductRow.free_biko02 <> String.Empty Then
				.btnFree_biko02.Font = NormalFontItalic
			Else
				.btnFree_biko02.Font = NormalFont
			End If
			'自由項目欄3
			If ProductRow.free_biko03 <> String.Empty Then
				.btnFree_biko03.Font = NormalFontItalic
			Else
				.btnFree_biko03.Font = NormalFont
			End If
			'自由項目欄4
			If ProductRow.free_biko04 <> String.Empty Then
				.btnFree_biko04.Font = NormalFontItalic
			Else
				.btnFree_biko04.Font = NormalFont
			End If
			'自由項目欄5
			If ProductRow.free_biko05 <> String.Empty Then
				.btnFree_biko05.Font = NormalFontItalic
			Else
				.btnFree_biko05.Font = NormalFont
			End If
			'自由項目欄6
			If ProductRow.free_biko06 <> String.Empty Then
				.btnFree_biko06.Font = NormalFontItalic
			Else
				.btnFree_biko06.Font = NormalFont
			End If
			'自由項目欄7
			If ProductRow.free_biko07 <> String.Empty Then
				.btnFree_biko07.Font = NormalFontItalic
			Else
				.btnFree_biko07.Font = NormalFont
			End If
			'自由項目欄8
			If ProductRow.free_biko08 <> String.Empty Then
				.btnFree_biko08.Font = NormalFontItalic
			Else
				.btnFree_biko08.Font = NormalFont
			End If
			'自由項目欄9
			If ProductRow.free_biko09 <> String.Empty Then
				.btnFree_biko09.Font = NormalFontItalic
			Else
				.btnFree_biko09.Font = NormalFont
			End If
			'自由項目欄10
			If ProductRow.free_biko10 <> String.Empty Then
				.btnFree_biko10.Font = NormalFontItalic
			Else
				.btnFree_biko10.Font = NormalFont
			End If
		End With

	End Sub

End Class
