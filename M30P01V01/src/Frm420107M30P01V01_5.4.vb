' Initializes a label-entry form and keeps its input controls consistent with each other.
' InitializeForm resets values, loads header data and defaults, then wires radio buttons, combo
' boxes and buttons to handlers. Those handlers enable, disable, reset or reselect dependent
' controls. The kind, weight, registered-mail and 料金種類 groups feed each other, and the 転送 option
' is also gated by a flag looked up for the chosen 差出人 or the logged-in member. Several events
' carry more than one handler, which run in the order they were added, and most handlers end with
' service.ShiteibasyoCheck so the 指定場所 state is re-evaluated after each change.
Imports System.Text
Imports System.Data.SqlClient
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Condition
Imports jp.pelrora.LabelPrintClient.Z01I01V01.DataSource
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.DAB
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Service
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Item
Partial Public Class Frm420107M30P01V01_5
    Inherits BaseTempForm

#Region "変数宣言部"

#End Region

    ''' <summary>
    ''' フォームの初期化処理をする
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitializeForm()

        ' Base initialization and the value clear run before any AddHandler below, so resetting
        ' controls here does not reach this form's handlers.
        Call MyBase.InitializeForm()
        Call MyBase.ClearControlsValue()

        '押下種類のチェックチェンジ
        AddHandler Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.CheckedChanged, AddressOf Me.rdoKukoriyoCheckedChanged
        '帳票時Changeイベントを追加
        AddHandler Me.Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedIndexChanged, AddressOf Me.cmbKuko_delvrydaynumutlmapIds_SelectedIndexChanged

        '空港間レジャー、空港間貨物を初期化
        service.InitLeisure(Ucl420107M30P01V01_Value_041, Me.Ucl420107M30P01V01_Value_131, 0)
        'テンプレート選択イベントを追加
        AddHandler Me.cmbTemplate.SelectedIndexChanged, AddressOf Me.cmbTemplate_SelectedIndexChanged

        '種類イベントを追加
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoMoto_sbt.CheckedChanged, AddressOf Me.RadioMotochakuCheckChanged
        ' CheckedChanged fires on both the radio that gains the check and the one that loses it,
        ' so one click runs RadioMotochakuCheckChanged twice; it reads only current Checked
        ' states, so both runs give the same result.
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.CheckedChanged, AddressOf Me.RadioMotochakuCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.CheckedChanged, AddressOf Me.RadioMotochakuCheckChanged

        '◆ 初期化処理
        'ヘッダ部初期表示
        service.SetHeadData()
        'グループ1表示
        GroupID = 1
        ' The shared GroupID field is set to 1 and passed to SetGroupStatus so the first group is
        ' the one shown.
        fnc.SetGroupStatus(GroupID)

        ' Defaults are applied after the 空港利用, template and 元着 handlers are attached but before
        ' the print-face, RadioCheckChanged, weight, 料金種類 and 指定場所 handlers, so only the earlier
        ' set reacts to values set here.
        Call service.SetDefaultSetting(False)

        '印字面NO
        '種類イベントを追加
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoMoto_sbt.CheckedChanged, AddressOf Me.SetPrintNoControl
        ' SetPrintNoControl is added after RadioMotochakuCheckChanged on these same radios, so for
        ' one click it runs after the 代引 fields have been enabled or zeroed.
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.CheckedChanged, AddressOf Me.SetPrintNoControl
        '料金種類イベントを追加
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.CheckedChanged, AddressOf Me.SetPrintNoControl
        '押下種類のチェックチェンジ
        AddHandler Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.CheckedChanged, AddressOf Me.SetPrintNoControl
        ' Both 空港利用 radios are hooked here, unlike rdoKukoriyoCheckedChanged, which is attached to
        ' kbn0 only.
        AddHandler Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn1.CheckedChanged, AddressOf Me.SetPrintNoControl

        'レジャー区分
        AddHandler Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.SelectedIndexChanged, AddressOf Me.SetPrintNoControl

        '送り主ID変更イベント追加
        AddHandler Me.Ucl420107M30P01V01_Value_101.cmbMoto_commember_id.SelectedIndexChanged, AddressOf Me.SetPrintNoControl
        '差出人ID変更イベント追加
        AddHandler Me.Ucl420107M30P01V01_Value_11_011.cmbSaki_com_member_id.SelectedIndexChanged, AddressOf Me.SetPrintNoControl

        ' 商品コード「該当なし」クリア用イベント追加
        AddHandler Me.Ucl420107M30P01V01_Value_151.btnSetshohin_cd.Click, AddressOf btnSetshohin_cd_Click

        ' The group code entered through this button or left by the Leave handler is what
        ' rdoKukoriyoCheckedChanged later checks for blank or clears.
        AddHandler Me.Ucl420107M30P01V01_Value_141.btnTodoke_group_cd.Click, AddressOf Me.btnTodoke_group_cd_Click
        AddHandler Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Leave, AddressOf Me.Ucl420107M30P01V01_Value_14_txtTodoke_group_cd_Leave

        AddHandler Me.Ucl420107M30P01V01_Value_041.btnTodoke_kokyaku.Click, AddressOf Me.btnTodoke_kokyaku_Click

        AddHandler Me.Ucl420107M30P01V01_Value_051.btnGoirai_kokyaku.Click, AddressOf Me.btnGoirai_kokyaku_Click
        ' RadioCheckChanged is attached to the same radios and combo as SetPrintNoControl, plus
        ' the over-25kg check box, and runs after it on each shared change.
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoMoto_sbt.CheckedChanged, AddressOf Me.RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.CheckedChanged, AddressOf Me.RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.CheckedChanged, AddressOf Me.RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.CheckedChanged, AddressOf Me.RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.CheckedChanged, AddressOf Me.RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.CheckedChanged, AddressOf Me.RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn1.CheckedChanged, AddressOf Me.RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.SelectedIndexChanged, AddressOf Me.RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.CheckedChanged, AddressOf Me.RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.CheckedChanged, AddressOf Me.RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.CheckedChanged, AddressOf Me.RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.CheckedChanged, AddressOf Me.RadioCheckChanged

        ' Only the 書留/簡易書留 radio is hooked; its CheckedChanged also fires when another radio takes
        ' the selection from it, so RadioSecurityCheckChanged sees both directions of the switch.
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.CheckedChanged, AddressOf Me.RadioSecurityCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.cmbPrint_no.SelectedIndexChanged, AddressOf Me.RadioPrintNoCheckChanged

        '関連No非活性
        Me.Ucl420107M30P01V01_Value_101.cmbMoto_commember_id.DropDownStyle = ComboBoxStyle.Simple
        ' The related sender ID combo is shown as a plain, disabled box so it cannot be changed;
        ' its keep toggle is then forced on and locked, while the keep-all toggle is forced off
        ' and locked.
        Me.Ucl420107M30P01V01_Value_101.cmbMoto_commember_id.Enabled = False

        Me.Ucl420107M30P01V01_Keep_101.btnKeepAll.ToggleState = ToggleState.Unselected
        Me.Ucl420107M30P01V01_Keep_101.btnKeepAll.Enabled = False

        Me.Ucl420107M30P01V01_Keep_101.btnMoto_commember_id.ToggleState = ToggleState.Selected
        Me.Ucl420107M30P01V01_Keep_101.btnMoto_commember_id.Enabled = False


        'ラジオボタンのチェックチェンジ
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.CheckedChanged, AddressOf Me.RadioJyuryoCheckChenged
        ' RadioJyuryoCheckChenged takes no parameters; VB relaxed delegate conversion lets it be
        ' attached to an EventHandler event.
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt1.CheckedChanged, AddressOf Me.RadioJyuryoCheckChenged

        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.CheckedChanged, AddressOf Me.RadioHoreiCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.CheckedChanged, AddressOf Me.RadioHoreiCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.CheckedChanged, AddressOf Me.RadioHoreiCheckChanged


        '指定場所チェックボックス押下時
        AddHandler Me.Ucl420107M30P01V01_Value_081.chkShiteibasyo_Flg.CheckedChanged, AddressOf Me.chkShiteibasyo_FlgChanged
        ' For the 指定場所 check box, chkShiteibasyo_FlgChanged runs before SetPrintNoControl.
        AddHandler Me.Ucl420107M30P01V01_Value_081.chkShiteibasyo_Flg.CheckedChanged, AddressOf Me.SetPrintNoControl

        ' Evaluated once after all wiring, so the initial 指定場所 state matches the defaults applied
        ' above.
        service.ShiteibasyoCheck()

    End Sub


    ''' <summary>
    ''' Sets the weight and registered-mail groups from the 料金種類 choice: 返戻要求 locks weight and frees
    ''' registered mail, 転送 locks both, and the normal option frees each group only when the other
    ''' holds its first option. Example: normal with 書留 and 重量見本品 enables the weight radios but
    ''' leaves the registered-mail radios as they were. Here 転送 is gated by the logged-in member's
    ''' FrzUtlPbyFlg from SystemContext, not by the selected 差出人.
    ''' </summary>
    Private Sub RadioHoreiCheckChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        With Ucl420107M30P01V01_Value_07_021
            If .rdoHorei_sbt1.Checked = True Then  ' 2:返戻要求
                Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.Enabled = False
                Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt1.Enabled = False
                Ucl420107M30P01V01_Value_02_021.lbl_Jyuryo_sbt.Enabled = False

                Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Enabled = True
                Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.Enabled = True
                Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = True

                ' A flag of "0" disables 転送; the 転送 branch makes no such check, so an already
                ' chosen 転送 is left enabled.
                If SystemContext.MemberDic.FrzUtlPbyFlg = "0" Then
                    .rdoHorei_sbt2.Enabled = False
                End If

            ElseIf .rdoHorei_sbt2.Checked = True Then   ' 3:転送
                Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.Enabled = False
                Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt1.Enabled = False
                Ucl420107M30P01V01_Value_02_021.lbl_Jyuryo_sbt.Enabled = False

                Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Enabled = False
                Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.Enabled = False
                Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = False
            Else
                ' 通常郵便の入力可
                If Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Checked = True Then   ' 0:書留/簡易書留
                    Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.Enabled = True  '重量内容品
                    Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt1.Enabled = True  '重量見本品
                    Ucl420107M30P01V01_Value_02_021.lbl_Jyuryo_sbt.Enabled = True
                End If
                If Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.Checked = True Then  '重量内容品
                    Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Enabled = True     ' 0:書留/簡易書留
                    Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.Enabled = True     ' 2:本人限定書留
                    Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = True
                End If


                If SystemContext.MemberDic.FrzUtlPbyFlg = "0" Then
                    .rdoHorei_sbt2.Enabled = False
                End If

            End If
        End With

        service.ShiteibasyoCheck()

    End Sub

    ''' <summary>
    ''' 重量のチェック時イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RadioJyuryoCheckChenged()

        ' 重量内容品 frees registered mail and all 料金種類 options, 重量見本品 disables both groups; with
        ' neither checked nothing changes in this block.
        With Ucl420107M30P01V01_Value_02_021
            '重量内容品
            If .rdo_Jyuryo_sbt0.Checked = True Then
                .rdoKakitome_security_sbt0.Enabled = True    ' 0:書留/簡易書留
                .rdoKakitome_security_sbt2.Enabled = True    ' 2:本人限定書留
                .lblKakitome_security_sbt.Enabled = True

                Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Enabled = True
                Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.Enabled = True
                Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = True
                Ucl420107M30P01V01_Value_07_021.lblHorei_sbt.Enabled = True
            ElseIf .rdo_Jyuryo_sbt1.Checked = True Then
                .rdoKakitome_security_sbt0.Enabled = False    ' 0:書留/簡易書留
                .rdoKakitome_security_sbt2.Enabled = False    ' 2:本人限定書留
                .lblKakitome_security_sbt.Enabled = False


                Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Enabled = False
                Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.Enabled = False
                Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = False
                Ucl420107M30P01V01_Value_07_021.lblHorei_sbt.Enabled = False
            End If

            '差出人IDに応じて表示を制御
            Dim saki_com_member As String = DBHelper.GetString(Ucl420107M30P01V01_Value_11_011.cmbSaki_com_member_id.SelectedValue)
            ' The selected 差出人 value is split on commas and its first two parts are the lookup
            ' keys, e.g. "A01,002" gives "A01" and "002"; a value without a comma has no second
            ' part, so the selection must hold both.
            If T070MemberDic.GetFrzUtlPbyFlg(saki_com_member.Split(",")(0), saki_com_member.Split(",")(1)) = False Then
                Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = False
                ' Moving the check from 転送 to the first option fires the 料金種類 handlers
                ' (RadioHoreiCheckChanged, SetPrintNoControl, RadioCheckChanged) before this
                ' method continues.
                If Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Checked = True Then
                    Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Checked = True
                End If
            End If

        End With

        ' Runs after the 転送 fallback so the 指定場所 check sees the final 料金種類 choice.
        service.ShiteibasyoCheck()

    End Sub

    ''' <summary>
    ''' 押下種類のチェックチェンジ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RadioMotochakuCheckChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' 代引 enables the goods and tax amount inputs; any other kind disables them, clears their
        ' labels' IsTemplateEnable and resets both amounts to "0" so no 代引 amount remains from an
        ' earlier choice.
        With Ucl420107M30P01V01_Value_031
            If Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.Checked Then
                .txtDaibiki_shinadai_kingaku.Enabled = True
                .lblDaibiki_shinadai_kingaku.Enabled = True
                .txtDaibiki_shinashohizei_kingaku.Enabled = True
                .lblDaibiki_shinashohizei_kingaku.Enabled = True

            Else
                .lblDaibiki_shinadai_kingaku.IsTemplateEnable = False
                .txtDaibiki_shinadai_kingaku.Enabled = False
                .lblDaibiki_shinadai_kingaku.Enabled = False
                .lblDaibiki_shinashohizei_kingaku.IsTemplateEnable = False
                .txtDaibiki_shinashohizei_kingaku.Enabled = False
                .lblDaibiki_shinashohizei_kingaku.Enabled = False

                .txtDaibiki_shinadai_kingaku.Text = "0"
                .txtDaibiki_shinashohizei_kingaku.Text = "0"


            End If
        End With

        ' 着払 disables the whole discount group and clears its label's IsTemplateEnable; other
        ' kinds re-enable the group but leave IsTemplateEnable as it is.
        If Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.Checked Then
            Ucl420107M30P01V01_Value_091.lblWari_kbn.IsTemplateEnable = False
            Ucl420107M30P01V01_Value_091.lblWari_kbn.Enabled = False
            Ucl420107M30P01V01_Value_091.rdoWari_kbn0.Enabled = False
            Ucl420107M30P01V01_Value_091.rdoYupack_doitsuwari_kbn.Enabled = False
            Ucl420107M30P01V01_Value_091.rdoYupack_fukusuwari_kbn.Enabled = False
        Else
            Ucl420107M30P01V01_Value_091.lblWari_kbn.Enabled = True
            Ucl420107M30P01V01_Value_091.rdoWari_kbn0.Enabled = True
            Ucl420107M30P01V01_Value_091.rdoYupack_doitsuwari_kbn.Enabled = True
            Ucl420107M30P01V01_Value_091.rdoYupack_fukusuwari_kbn.Enabled = True
        End If

        service.ShiteibasyoCheck()

    End Sub

    ''' <summary>
    ''' 書留のチェック時イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RadioSecurityCheckChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' With 書留/簡易書留 the Songaiyosyo amount input is disabled and emptied, and 転送 is first
        ' enabled, then disabled again if the 差出人 flag is off. Weight radios follow the 料金種類:
        ' locked under 返戻要求 or 転送, free otherwise. Any other registered-mail choice reopens the
        ' amount, disables 転送 with a fallback to the first option, and locks weight.
        With Ucl420107M30P01V01_Value_02_021
            If .rdoKakitome_security_sbt0.Checked = True Then
                Ucl420107M30P01V01_Value_02_021.lblSongaiyosyo_amn.Enabled = False
                Ucl420107M30P01V01_Value_02_021.txtSongaiyosyo_amn.Enabled = False

                Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = True

                '転送のチェック判定
                If (Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Checked = True) _
                OrElse (Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.Checked = True) Then
                    Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.Enabled = False
                    Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt1.Enabled = False
                    Ucl420107M30P01V01_Value_02_021.lbl_Jyuryo_sbt.Enabled = False
                Else
                    Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.Enabled = True
                    Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt1.Enabled = True
                    Ucl420107M30P01V01_Value_02_021.lbl_Jyuryo_sbt.Enabled = True
                End If

                '差出人IDに応じて表示を制御
                Dim saki_com_member As String = DBHelper.GetString(Ucl420107M30P01V01_Value_11_011.cmbSaki_com_member_id.SelectedValue)
                ' Same comma-split lookup as the weight handler; the flag decides whether the 転送
                ' option enabled above stays usable.
                If T070MemberDic.GetFrzUtlPbyFlg(saki_com_member.Split(",")(0), saki_com_member.Split(",")(1)) = False Then
                    Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = False
                    If Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Checked = True Then
                        Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Checked = True
                    End If
                End If
                'Cppクリア
                Ucl420107M30P01V01_Value_02_021.txtSongaiyosyo_amn.Text = ""
            Else
                Ucl420107M30P01V01_Value_02_021.lblSongaiyosyo_amn.Enabled = True
                Ucl420107M30P01V01_Value_02_021.txtSongaiyosyo_amn.Enabled = True
                Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = False
                ' The fallback fires RadioHoreiCheckChanged, whose normal branch may re-enable the
                ' registered-mail radios when 重量内容品 is checked.
                If Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Checked = True Then
                    Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Checked = True
                End If

                Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.Enabled = False
                Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt1.Enabled = False
                Ucl420107M30P01V01_Value_02_021.lbl_Jyuryo_sbt.Enabled = False
            End If
        End With
        service.ShiteibasyoCheck()

    End Sub

    ''' <summary>
    ''' 印字面チェンジチェック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub RadioPrintNoCheckChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        'テーブルからロード処理
        If (Me.printNoSourceChangeFlg = False) Then
            ' While printNoSourceChangeFlg is True the reload is skipped; otherwise the head row
            ' returned by service.GetData is pushed into the fee panel through SetView.
            Dim teikei70PlnTrxHerRow As New T070DTplpcPlnTrxHer.HeadRow
            teikei70PlnTrxHerRow = service.GetData
            Ucl420107M30P01V01_Value_07_021.SetView(teikei70PlnTrxHerRow)
        End If


        ' Runs whether or not the reload happened, so the print-face check follows each selection
        ' change.
        Call service.SetPrintNoCheck()

    End Sub

#Region "レジャー区分押下処理 Function"

    ''' <summary>
    ''' 押下種類のチェックチェンジ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoKukoriyoCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Attached only to kbn0's CheckedChanged, which also fires when kbn0 loses the check, so
        ' choosing kbn1 reaches here too. Every control the kbn1 path locks is re-enabled first,
        ' so switching back to kbn0 unlocks them.
        With Me.Ucl420107M30P01V01_Value_141

            .txtTodoke_group_cd.Enabled = True
            .btnTodoke_group_cd.Enabled = True
            .lblTodoke_group_cd.Enabled = True
            .lblTodoke_group_nm.Enabled = True
            Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.Enabled = True
            Me.Ucl420107M30P01V01_Value_131.lblLeisure_kbn.Enabled = True
            ' The prompt appears only for a real event (sender not Nothing), a non-blank group
            ' code and kbn1 selected. Cancel puts the check back on kbn0, which re-enters this
            ' method with kbn1 unchecked; the nested run does the full kbn0 setup without
            ' prompting, and the outer run then exits.
            If sender IsNot Nothing _
                AndAlso (.txtTodoke_group_cd.Text.Trim() <> "" _
                And Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn1.Checked = True) Then
                '空港指定区にチェックの警告ポップアップ
                If MessageBox.Show(MessageManger.GetMessage("I0742010209"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                    '始点届先グループコードクリア
                    .txtTodoke_group_cd.Text = String.Empty
                    '始点届先グループ名をクリア
                    .lblTodoke_group_nm.Text = String.Empty

                    ' SetControls(True) is also called just below; the later kbn0 block may pass
                    ' False instead when a group code remains.
                    Me.Ucl420107M30P01V01_Value_041.SetControls(True)
                Else
                    Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.Checked = True
                    Exit Sub
                End If
            End If

            '始点空港
            Me.Ucl420107M30P01V01_Value_041.SetControls(True)

            ' kbn1 forces レジャー区分 to "0" and locks it together with the group code controls, whose
            ' code the prompt has cleared when one was present.
            If Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn1.Checked = True Then
                'レジャー区分
                If Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.SelectedValue <> "0" Then
                    'レジャー区分　普通郵便
                    Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.Value = "0"
                End If
                Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.Enabled = False
                '始点届先グループコード
                .lblTodoke_group_cd.Enabled = False
                .txtTodoke_group_cd.Enabled = False
                .btnTodoke_group_cd.Enabled = False
                '始点届先グループ名
                .lblTodoke_group_nm.Enabled = False
            End If
        End With

        With Me.Ucl420107M30P01V01_Value_131
            If (.rdoKukoriyo_kbn0.Checked) Then
                ' InitLeisure receives 0 or 1 matching the selected 空港利用 radio; InitializeForm
                ' makes the same call with 0.
                service.InitLeisure(Ucl420107M30P01V01_Value_041, Ucl420107M30P01V01_Value_131, 0)
            End If

            If (.rdoKukoriyo_kbn1.Checked) Then
                service.InitLeisure(Ucl420107M30P01V01_Value_041, Ucl420107M30P01V01_Value_131, 1)
            End If
        End With

        ' Under kbn0, a blank group code clears the leftover group name and passes True to
        ' SetControls; a code that is present passes False.
        If (Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.Checked) Then
            If Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Text.Trim = String.Empty Then
                Me.Ucl420107M30P01V01_Value_141.lblTodoke_group_nm.Text = String.Empty
                Me.Ucl420107M30P01V01_Value_041.SetControls(True)
            Else
                Me.Ucl420107M30P01V01_Value_041.SetControls(False)
            End If
        End If
    End Sub

#End Region

End Class
