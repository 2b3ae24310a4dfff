' Drives the event logic of a data-entry form. InitializeForm connects the radio buttons, combo
' boxes, buttons and text boxes of the Ucl420107M30P01V01 user controls to handlers, loads head
' data, selects group 1 and applies the defaults through the service object. The handlers keep
' related option groups consistent by enabling or disabling each other's controls. They decide
' this from the current Checked states and from SystemContext.MemberDic.FrzUtlPbyFlg, and the four
' radio-group handlers end by calling service.ShiteibasyoCheck. Choosing an airport fills the
' delivery-address fields from the selected row, and a change of print number refreshes a view
' from service.GetData. Handlers that set Checked or Value in code raise further events, so one
' handler can run inside another.
Imports System.Text
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports Priralor.Connection

Partial Public Class Frm420107M30P01V01_3
    Inherits BaseTempForm

#Region "変数"

    'グループ

#End Region

#Region "Windows フォーム デザイナで生成されたコード "

#End Region

#Region "フォーム初期処理"

    ''' <summary>
    ''' フォームデータ初期設定。
    ''' </summary>
    ''' <remarks>
    ''' フォームデータを初期設定する。
    ''' </remarks>
    Protected Overrides Sub InitializeForm()

        'initialize form
        MyBase.InitializeForm()

        'clear controls
        MyBase.ClearControlsValue()

        ' Only rdoKukoriyo_kbn0 gets this handler, so it runs whenever that button turns on or off
        ' and reads rdoKukoriyo_kbn1 for the other state. It is attached before InitLeisure and
        ' the defaults run, so changes made by those calls already reach it.
        AddHandler Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.CheckedChanged, AddressOf Me.rdoKukoriyoCheckedChanged

        'コンボボックスの値をテキストへ反映するイベントハンドラの上書き
        AddHandler Me.Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedIndexChanged, _
            AddressOf Me.cmbKuko_delvrydaynumutlmapIds_SelectedIndexChanged

        '余暇利用区分　仮仕様でキャビネットは設定なし
        Me.service.InitLeisure(Me.Ucl420107M30P01V01_Value_041, Me.Ucl420107M30P01V01_Value_131, 0)

        '帳票切り替え時共通処理
        AddHandler Me.cmbTemplate.SelectedIndexChanged, AddressOf Me.cmbTemplate_SelectedIndexChanged

        ' The Moto/Chaku/Daibiki handlers are attached before SetHeadData and SetDefaultSetting,
        ' so any CheckedChanged raised while head data and defaults load already updates the
        ' amount and discount fields.
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoMoto_sbt.CheckedChanged, AddressOf Me.RadioMotochakuCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.CheckedChanged, AddressOf Me.RadioMotochakuCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.CheckedChanged, AddressOf Me.RadioMotochakuCheckChanged

        'ヘッドデータを呼び込む
        Me.service.SetHeadData()

        'デフォルトグループセット
        Me.GroupID = 1
        ' GroupID is set to 1 first and the same value goes to fnc.SetGroupStatus, so the field
        ' and the group status start out in step.
        fnc.SetGroupStatus(Me.GroupID)

        'デフォルト設定
        Me.service.SetDefaultSetting(False)

        ' SetPrintNoControl is attached only after SetDefaultSetting, so events raised while the
        ' defaults load do not reach it. On these radios it runs after RadioMotochakuCheckChanged,
        ' because handlers fire in the order they were added.
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoMoto_sbt.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.CheckedChanged, AddressOf Me.SetPrintNoControl

        ' Both security radios get SetPrintNoControl, but only sbt0 gets RadioSecurityCheckChanged
        ' (attached further down).
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.CheckedChanged, AddressOf Me.SetPrintNoControl

        ' On the Horei radios SetPrintNoControl is added before RadioHoreiCheckChanged, so it runs
        ' first, against control states that RadioHoreiCheckChanged has not yet updated.
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.CheckedChanged, AddressOf Me.SetPrintNoControl
        ' rdoKukoriyo_kbn0 now has two handlers. rdoKukoriyoCheckedChanged runs first and
        ' SetPrintNoControl runs after it.
        AddHandler Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn1.CheckedChanged, AddressOf Me.SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.SelectedIndexChanged, AddressOf Me.SetPrintNoControl

        '商品コードと説明の取得
        AddHandler Me.Ucl420107M30P01V01_Value_151.btnSetshohin_cd.Click, AddressOf Me.btnSetshohin_cd_Click

        '郵便局コードと説明の取得
        AddHandler Me.Ucl420107M30P01V01_Value_141.btnTodoke_group_cd.Click, AddressOf Me.btnTodoke_group_cd_Click
        'コントロールのValidatingイベントなどの弾き後に内容を処理したい場合は
        'コントロールのLeaveイベントを利用してください
        'Validating以前にLeaveイベントは呼ばれます
        AddHandler Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Leave, AddressOf Me.Ucl420107M30P01V01_Value_14_txtTodoke_group_cd_Leave

        '顧客検索
        AddHandler Me.Ucl420107M30P01V01_Value_041.btnTodoke_kokyaku.Click, AddressOf Me.btnTodoke_kokyaku_Click
        AddHandler Me.Ucl420107M30P01V01_Value_051.btnGoirai_kokyaku.Click, AddressOf Me.btnGoirai_kokyaku_Click

        ' RadioSecurityCheckChanged is tied only to sbt0's CheckedChanged, which is raised when
        ' sbt0 becomes checked or unchecked. The handler therefore branches on sbt0.Checked alone.
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.CheckedChanged, AddressOf Me.RadioSecurityCheckChanged
        '印字番号が変わった場合にはラベル区分を再選択する。
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.cmbPrint_no.SelectedIndexChanged, AddressOf Me.RadioPrintNoCheckChanged

        ' RadioJyuryoCheckChenged takes no parameters. VB's relaxed delegate conversion lets
        ' AddHandler accept it for an EventHandler event.
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.CheckedChanged, AddressOf Me.RadioJyuryoCheckChenged
        AddHandler Me.Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt1.CheckedChanged, AddressOf Me.RadioJyuryoCheckChenged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.CheckedChanged, AddressOf Me.RadioHoreiCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.CheckedChanged, AddressOf Me.RadioHoreiCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.CheckedChanged, AddressOf Me.RadioHoreiCheckChanged

        '指定場所フラグのCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_081.chkShiteibasyo_Flg.CheckedChanged, AddressOf Me.chkShiteibasyo_FlgChanged
        ' The flag checkbox gets two handlers: chkShiteibasyo_FlgChanged runs first and
        ' SetPrintNoControl runs second.
        AddHandler Me.Ucl420107M30P01V01_Value_081.chkShiteibasyo_Flg.CheckedChanged, AddressOf Me.SetPrintNoControl

        ' ShiteibasyoCheck runs once after every handler is connected, so the starting state
        ' matches what the handlers produce later.
        Me.service.ShiteibasyoCheck()

    End Sub

#End Region

#Region "コントロールイベント"

    ''' <summary>
    ''' 保冷種別変更時のコントロール状態設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RadioHoreiCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The handler is attached to all three Horei radios, so one switch calls it more than
        ' once. Each call reads only the current Checked values, so the last call settles on the
        ' final state.
        With Me.Ucl420107M30P01V01_Value_07_021
            ' With rdoHorei_sbt1 checked, the Jyuryo controls are locked and the Kakitome/security
            ' controls are opened.
            If .rdoHorei_sbt1.Checked = True Then
                Me.Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.Enabled = False
                Me.Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt1.Enabled = False
                Me.Ucl420107M30P01V01_Value_02_021.lbl_Jyuryo_sbt.Enabled = False
                Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Enabled = True
                Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.Enabled = True
                Me.Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = True
                If SystemContext.MemberDic.FrzUtlPbyFlg = "0" Then
                    .rdoHorei_sbt2.Enabled = False
                End If

            ' With rdoHorei_sbt2 checked, both the Jyuryo and the Kakitome/security groups are
            ' locked.
            ElseIf .rdoHorei_sbt2.Checked = True Then
                Me.Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.Enabled = False
                Me.Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt1.Enabled = False
                Me.Ucl420107M30P01V01_Value_02_021.lbl_Jyuryo_sbt.Enabled = False
                Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Enabled = False
                Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.Enabled = False
                Me.Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = False
            Else
                If Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Checked = True Then
                    Me.Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.Enabled = True
                    Me.Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt1.Enabled = True
                    Me.Ucl420107M30P01V01_Value_02_021.lbl_Jyuryo_sbt.Enabled = True
                End If
                If Me.Ucl420107M30P01V01_Value_02_021.rdo_Jyuryo_sbt0.Checked = True Then
                    Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Enabled = True
                    Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.Enabled = True
                    Me.Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = True
                End If
                ' When FrzUtlPbyFlg is "0", rdoHorei_sbt2 is disabled again in every branch except
                ' the one where sbt2 itself is checked.
                If SystemContext.MemberDic.FrzUtlPbyFlg = "0" Then
                    .rdoHorei_sbt2.Enabled = False
                End If

            End If
        End With

        Me.service.ShiteibasyoCheck()

    End Sub
    ''' <summary>
    ''' Jyuryo sbt0 opens the security and Horei controls and sbt1 closes them. If neither is
    ''' checked, nothing changes before the FrzUtlPbyFlg check.
    ''' </summary>
    Private Sub RadioJyuryoCheckChenged()

        With Me.Ucl420107M30P01V01_Value_02_021
            If .rdo_Jyuryo_sbt0.Checked = True Then
                Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Enabled = True
                Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.Enabled = True
                Me.Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = True
                Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Enabled = True
                Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.Enabled = True
                Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = True
                Me.Ucl420107M30P01V01_Value_07_021.lblHorei_sbt.Enabled = True
            ElseIf .rdo_Jyuryo_sbt1.Checked Then
                Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Enabled = False
                Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.Enabled = False
                Me.Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = False
                Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Enabled = False
                Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.Enabled = False
                Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = False
                Me.Ucl420107M30P01V01_Value_07_021.lblHorei_sbt.Enabled = False
            End If
            ' This check comes after the enabling block, so it overrides the rdoHorei_sbt2.Enabled
            ' = True set just above whenever the flag is "0".
            If SystemContext.MemberDic.FrzUtlPbyFlg = "0" Then
                Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = False
            End If
        End With

        Me.service.ShiteibasyoCheck()

    End Sub

    ''' <summary>
    ''' 代引時は代引金額を入力可、着払い時は割引区分を押せなくする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RadioMotochakuCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With Me.Ucl420107M30P01V01_Value_031
            ' Only Daibiki enables the two amount fields. Any other choice disables them and
            ' resets both texts to "0", so a value entered earlier is not kept.
            If Me.Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.Checked Then
                .txtDaibiki_shinadai_kingaku.Enabled = True
                .lblDaibiki_shinadai_kingaku.Enabled = True
                .txtDaibiki_shinashohizei_kingaku.Enabled = True
                .lblDaibiki_shinashohizei_kingaku.Enabled = True


            Else
                ' IsTemplateEnable is set to False only on this disabling path. The enabling path
                ' above leaves it unchanged.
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

        ' The discount radios are judged separately from the amount fields: only Chaku disables
        ' them, and Moto or Daibiki enables them again.
        If Me.Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.Checked = True Then
            '着払い時には割引区分を押せなくする
            Me.Ucl420107M30P01V01_Value_091.lblWari_kbn.IsTemplateEnable = False
            Me.Ucl420107M30P01V01_Value_091.lblWari_kbn.Enabled = False
            Me.Ucl420107M30P01V01_Value_091.rdoWari_kbn0.Enabled = False
            Me.Ucl420107M30P01V01_Value_091.rdoYupack_doitsuwari_kbn.Enabled = False
            Me.Ucl420107M30P01V01_Value_091.rdoYupack_fukusuwari_kbn.Enabled = False
        Else '押せるようにする
            Me.Ucl420107M30P01V01_Value_091.lblWari_kbn.Enabled = True
            Me.Ucl420107M30P01V01_Value_091.rdoWari_kbn0.Enabled = True
            Me.Ucl420107M30P01V01_Value_091.rdoYupack_doitsuwari_kbn.Enabled = True
            Me.Ucl420107M30P01V01_Value_091.rdoYupack_fukusuwari_kbn.Enabled = True
        End If
        Me.service.ShiteibasyoCheck()

    End Sub

    ''' <summary>
    ''' 書留・セキュリティ種別変更時のコントロール状態設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RadioSecurityCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        With Me.Ucl420107M30P01V01_Value_02_021
            ' Security sbt0 locks and empties the Songaiyosyo amount and makes Horei sbt2
            ' selectable. Jyuryo stays locked if Horei sbt1 or sbt2 is already checked. Example:
            ' sbt0 plus Horei sbt1 gives disabled Jyuryo radios.
            If .rdoKakitome_security_sbt0.Checked = True Then
                .lblSongaiyosyo_amn.Enabled = False
                .txtSongaiyosyo_amn.Enabled = False
                Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = True
                If Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Checked = True OrElse Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.Checked = True Then
                    .rdo_Jyuryo_sbt0.Enabled = False
                    .rdo_Jyuryo_sbt1.Enabled = False
                    .lbl_Jyuryo_sbt.Enabled = False
                Else
                    .rdo_Jyuryo_sbt0.Enabled = True
                    .rdo_Jyuryo_sbt1.Enabled = True
                    .lbl_Jyuryo_sbt.Enabled = True
                End If

                ' When FrzUtlPbyFlg is "0", this undoes the enable just above and moves a checked
                ' sbt2 to sbt0. Setting Checked raises the Horei handlers, so
                ' RadioHoreiCheckChanged and SetPrintNoControl run inside this call.
                If SystemContext.MemberDic.FrzUtlPbyFlg = "0" Then
                    Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = False
                    If Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Checked = True Then
                        Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Checked = True
                    End If
                End If

                .txtSongaiyosyo_amn.Text = ""
            Else
                ' Any security choice other than sbt0 allows the amount entry, forbids Horei sbt2
                ' (falling back to sbt0 in the same way as above) and locks Jyuryo.
                .lblSongaiyosyo_amn.Enabled = True
                .txtSongaiyosyo_amn.Enabled = True
                Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = False
                If Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Checked = True Then
                    Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Checked = True
                End If
                .rdo_Jyuryo_sbt0.Enabled = False
                .rdo_Jyuryo_sbt1.Enabled = False
                .lbl_Jyuryo_sbt.Enabled = False
            End If
        End With

        Me.service.ShiteibasyoCheck()

    End Sub

    ''' <summary>
    ''' 印字番号が変わる時ラベル区分の選択肢を変える。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub RadioPrintNoCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' When printNoSourceChangeFlg is True, the view refresh from head data is skipped, but
        ' SetPrintNoCheck still runs on every call.
        If Not Me.printNoSourceChangeFlg Then
            Dim oHeadRow As T070DTplpcPlnTrxHer.HeadRow = Nothing
            oHeadRow = service.GetData()

            Me.Ucl420107M30P01V01_Value_07_021.SetView(oHeadRow)
        End If

        Me.service.SetPrintNoCheck()

    End Sub

    ''' <summary>
    ''' 空港利用区分に合わせてコントロール状態を設定します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoKukoriyoCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' All group-code and leisure controls are enabled first. The kbn1 block further down
        ' disables them again, so the final state depends only on the current selection.
        With Me.Ucl420107M30P01V01_Value_141
            .txtTodoke_group_cd.Enabled = True
            .btnTodoke_group_cd.Enabled = True
            .lblTodoke_group_cd.Enabled = True
            .lblTodoke_group_nm.Enabled = True
            Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.Enabled = True
            Me.Ucl420107M30P01V01_Value_131.lblLeisure_kbn.Enabled = True
        End With

        '余暇を選択するケース（この時は余暇利用に切り替え）
        If sender IsNot Nothing AndAlso (Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Text.Trim <> "" _
            And Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn1.Checked = True) Then

            'メッセージ表示
            Dim strMess As String
            '余暇利用
            strMess = MessageManger.GetMessage("I0742010209")

            ' OK clears the group code and name before switching. Cancel checks kbn0 again, which
            ' raises this handler once more through kbn0's CheckedChanged, and then leaves this
            ' call without touching the other controls.
            If MessageBox.Show(strMess, "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                '既存テキスト初期化
                Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Text = String.Empty
                Me.Ucl420107M30P01V01_Value_141.lblTodoke_group_nm.Text = String.Empty
                Me.Ucl420107M30P01V01_Value_041.SetControls(True)
            Else
                Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.Checked = True
                Exit Sub
            End If
        End If

        ' This call always runs; for kbn0 with a group code, the later SetControls(False)
        ' overrides it.
        Me.Ucl420107M30P01V01_Value_041.SetControls(True)

        '余暇の時には不要になるコントロールの初期化 敢えてChanged イベントでの設定
        If Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn1.Checked Then
            ' The leisure combo is forced to "0" before it is disabled, so a disabled combo never
            ' keeps another value. Setting Value can raise SelectedIndexChanged, which leads to
            ' SetPrintNoControl.
            If Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.SelectedValue <> CType("0", String) Then
                Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.Value = CType("0", String)
            End If
            Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.Enabled = False
            Me.Ucl420107M30P01V01_Value_141.lblTodoke_group_cd.Enabled = False
            Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Enabled = False
            Me.Ucl420107M30P01V01_Value_141.btnTodoke_group_cd.Enabled = False
            Me.Ucl420107M30P01V01_Value_141.lblTodoke_group_nm.Enabled = False
        End If

        ' InitLeisure receives 0 or 1 to match the checked Kukoriyo radio, the same value
        ' InitializeForm passes for its default of 0.
        With Me.Ucl420107M30P01V01_Value_131
            '選択されている区分を設定
            If .rdoKukoriyo_kbn0.Checked Then
                Me.service.InitLeisure(Me.Ucl420107M30P01V01_Value_041, Me.Ucl420107M30P01V01_Value_131, 0)
            End If
            If .rdoKukoriyo_kbn1.Checked Then
                Me.service.InitLeisure(Me.Ucl420107M30P01V01_Value_041, Me.Ucl420107M30P01V01_Value_131, 1)
            End If
        End With
        '在宅時
        If Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.Checked = True Then
            ' In the kbn0 case, an empty group code clears its name and re-enables the customer
            ' controls, while a filled code disables them through SetControls(False).
            If Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Text.Trim = String.Empty Then
                Me.Ucl420107M30P01V01_Value_141.lblTodoke_group_nm.Text = String.Empty
                Me.Ucl420107M30P01V01_Value_041.SetControls(True)
            Else
                Me.Ucl420107M30P01V01_Value_041.SetControls(False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' 空港選択時に届け先住所を設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbKuko_delvrydaynumutlmapIds_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        With Me.Ucl420107M30P01V01_Value_041
            ' A negative index means nothing is selected. The method then leaves at once, and the
            ' address fields keep their current contents.
            If Me.Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedIndex < 0 Then
                Exit Sub
            End If

            Dim oRow As DataRow = Nothing
            Dim oPostal As T021PostalCodeList.PostalRow = New T021PostalCodeList.PostalRow()
            Dim LA51wk_a50_normal_adr As String = String.Empty
            Dim oBuilder As LpcStringBuilder

            .txtTodoke_kokyaku_key_cd.Text = String.Empty
            .txtTodoke_kokyaku_tel.Text = String.Empty
            .txtTodoke_kokyaku_zip.Text = String.Empty
            .txtTodoke_kokyaku_adr1.Text = String.Empty
            .txtTodoke_kokyaku_adr2.Text = String.Empty
            .txtTodoke_kokyaku_adr3.Text = String.Empty

            ' Index 0 counts as no airport: the address fields stay empty, but the mail and
            ' kyokudome resets at the end still apply.
            If Me.Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedItem IsNot Nothing _
               And Me.Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedIndex > 0 Then


                oRow = CType(Me.Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedItem, DataRowView).Row

                If (oRow IsNot Nothing) Then

                    ' The zip text is the trimmed AirPrtPslNum. The untrimmed value is what goes
                    ' to ConvertZipToJis.
                    .txtTodoke_kokyaku_zip.Text = DBHelper.GetString(oRow("AirPrtPslNum")).Trim

                    oPostal = JISUtility.ConvertZipToJis(DBHelper.GetString(oRow("AirPrtPslNum")))

                    ' The address joins the prefecture, city, locality and chome names from the
                    ' postal lookup, a full-width space, and the row's AirPrtLggAcePleNme.
                    LA51wk_a50_normal_adr = oPostal.AllPfcNme + oPostal.D20CtyDivWadTwnVlgNme + oPostal.LclAdrNme + oPostal.D62AzaChoumeNme + "　" + DBHelper.GetString(oRow("AirPrtLggAcePleNme"))

                    ' The combined address is split into slices of 50 units, measured by
                    ' substringB and Core.LpcLengthB. Example: a length of 120 puts 0–50 in adr1,
                    ' 50–100 in adr2 and the rest from 100 in adr3. Anything past 150 is not
                    ' stored in any field.
                    oBuilder = New LpcStringBuilder(Encoding.Unicode)
                    oBuilder.Append(LA51wk_a50_normal_adr)

                    .txtTodoke_kokyaku_adr1.Text = oBuilder.substringB(0, 50)

                    If Core.LpcLengthB(LA51wk_a50_normal_adr) > 50 Then
                        .txtTodoke_kokyaku_adr2.Text = oBuilder.substringB(50, 50)
                    End If

                    If Core.LpcLengthB(LA51wk_a50_normal_adr) > 100 Then
                        .txtTodoke_kokyaku_adr3.Text = oBuilder.substringB(100, 50)
                    End If

                End If

            End If

            ' These mail and kyokudome settings are reset whenever the index is not negative,
            ' whether or not an airport row filled the address.
            .txtTodoke_mail1_adr.Text = String.Empty
            .chkTodoke_kyokudome_kbn.Checked = False
            .txtTodoke_kyokudome_zip.Text = String.Empty
            .rdoTodoke_kyokudomemail_kbn0.Checked = True
            .rdoTodoke_haitatsumail_kbn0.Checked = True
            .rdoTodoke_saihaitatsumail_kbn0.Checked = True

        End With

    End Sub

#End Region

End Class
