' Sets up one partial of a label-entry form: it attaches event handlers to the input panels,
' applies the service's header data and defaults, hides and locks the controls this form does not
' use, and keeps dependent controls in step with the chosen payment type, "kukoriyo" option,
' security type and print type. InitializeForm fixes the order of setup. It clears values,
' attaches the first handlers, loads head data and group status, applies defaults, then attaches
' the remaining handlers and forces the fixed values. The handlers share the form's service, the
' Value/Keep panel pairs and the printNoSourceChangeFlg field.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Constants
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports System.Windows.Forms
Imports Priralor
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Common
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Enums
Partial Public Class Frm420107M30P01V01_7 : Inherits BaseTempForm

#Region "プロパティ"
#End Region

#Region "実装Formイベント"
    ''' <summary>
    ''' Runs once to build the screen. Each step depends on the one before: handlers attached before
    ''' a step react to the value changes it makes, and handlers attached after it do not.
    ''' </summary>
    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()
        ' Values are cleared before any handler below is attached, so the clearing raises none of
        ' this form's handlers.
        MyBase.ClearControlsValue()

        ' Only rdoKukoriyo_kbn0 is wired, but CheckedChanged fires both when it becomes checked
        ' and when it is unchecked. Switching to kbn1 therefore also reaches
        ' rdoKukoriyoCheckedChanged.
        AddHandler Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.CheckedChanged, AddressOf rdoKukoriyoCheckedChanged
        AddHandler Me.Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedIndexChanged, AddressOf Me.cmbKuko_delvrydaynumutlmapIds_SelectedIndexChanged
        ' The last argument follows the kukoriyo radios: 0 for kbn0, 1 for kbn1, as
        ' rdoKukoriyoCheckedChanged passes it. The initial call uses 0 before any radio handler
        ' has run.
        Me.service.InitLeisure(Me.Ucl420107M30P01V01_Value_041, Me.Ucl420107M30P01V01_Value_131, 0)

        'テンプレート指定
        AddHandler Me.cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged
        '「元払い」「着払い」「代引き」ラジオボタンクリックイベント
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoMoto_sbt.CheckedChanged, AddressOf RadioMotochakuCheckChanged
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.CheckedChanged, AddressOf RadioMotochakuCheckChanged
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.CheckedChanged, AddressOf RadioMotochakuCheckChanged

        ' Head data is loaded before the group status and defaults are applied, so both work on
        ' the loaded header.
        service.SetHeadData()

        ' GroupID is form state set to 1 here and then handed to fnc.SetGroupStatus.
        GroupID = 1
        fnc.SetGroupStatus(GroupID)

        ''デフォルト値を設定
        service.SetDefaultSetting(False)

        '「元払い」「着払い」「代引き」ラジオボタンクリックイベント
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoMoto_sbt.CheckedChanged, AddressOf SetPrintNoControl
        ' These SetPrintNoControl handlers, with rdoMoto_sbt's on the line above, are attached
        ' only after SetDefaultSetting. The defaults it applies therefore do not raise
        ' SetPrintNoControl, while RadioMotochakuCheckChanged, attached earlier, does run on them.
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.CheckedChanged, AddressOf SetPrintNoControl

        ' The horei radios, the kukoriyo controls and the shop combo below also drive
        ' SetPrintNoControl.
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.CheckedChanged, AddressOf SetPrintNoControl

        AddHandler Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn1.CheckedChanged, AddressOf SetPrintNoControl
        AddHandler Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.SelectedIndexChanged, AddressOf SetPrintNoControl

        AddHandler Me.Ucl420107M30P01V01_Value_121.cmbLin_shop_cop_cd.SelectedIndexChanged, AddressOf SetPrintNoControl

        '商品コード設定ボタン
        AddHandler Me.Ucl420107M30P01V01_Value_151.btnSetshohin_cd.Click, AddressOf btnSetshohin_cd_Click

        AddHandler Me.Ucl420107M30P01V01_Value_141.btnTodoke_group_cd.Click, AddressOf btnTodoke_group_cd_Click

        AddHandler Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Leave, AddressOf Ucl420107M30P01V01_Value_14_txtTodoke_group_cd_Leave

        'コード参照ボタン
        AddHandler Me.Ucl420107M30P01V01_Value_041.btnTodoke_kokyaku.Click, AddressOf btnTodoke_kokyaku_Click

        'コード参照ボタン
        AddHandler Me.Ucl420107M30P01V01_Value_05_021.btnGoirai_kokyaku.Click, AddressOf btnGoirai_kokyaku_Click

        ' A .NET event calls its handlers in the order they were added. For rdoMoto_sbt, one
        ' change runs RadioMotochakuCheckChanged, then SetPrintNoControl, then RadioCheckChanged.
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoMoto_sbt.CheckedChanged, AddressOf RadioCheckChanged
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.CheckedChanged, AddressOf RadioCheckChanged
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.CheckedChanged, AddressOf RadioCheckChanged
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.CheckedChanged, AddressOf RadioCheckChanged
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt2.CheckedChanged, AddressOf RadioCheckChanged
        AddHandler Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.CheckedChanged, AddressOf RadioCheckChanged
        AddHandler Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn1.CheckedChanged, AddressOf RadioCheckChanged
        AddHandler Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.SelectedIndexChanged, AddressOf RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.CheckedChanged, AddressOf RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.CheckedChanged, AddressOf RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.CheckedChanged, AddressOf RadioCheckChanged
        AddHandler Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.CheckedChanged, AddressOf RadioCheckChanged
        ' Only rdoKakitome_security_sbt0 is wired. Its CheckedChanged fires both on check and on
        ' uncheck, so moving to sbt2 and back both reach RadioSecurityCheckChanged.
        AddHandler Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.CheckedChanged, AddressOf RadioSecurityCheckChanged
        ' Each change of print type goes through RadioPrintNoCheckChanged, including changes made
        ' in code further down.
        AddHandler Ucl420107M30P01V01_Value_02_021.cmbPrint_no.SelectedIndexChanged, AddressOf RadioPrintNoCheckChanged

        '非表示項目を隠す
        With Me.Ucl420107M30P01V01_Value_091
            ' The wari controls are hidden here, but RadioMotochakuCheckChanged still sets their
            ' Enabled state on every payment-type change.
            .btn.Visible = False
            .lblWari_kbn.Visible = False
            .Panel1.Visible = False
            .rdoWari_kbn0.Visible = False
            .rdoYupack_doitsuwari_kbn.Visible = False
            .rdoYupack_fukusuwari_kbn.Visible = False
            .Label2.Visible = False
            .Label3.Visible = False
            .Label4.Visible = False
            .Label5.Visible = False
            .Label6.Visible = False
            .Label7.Visible = False
            .Label1.Visible = False
        End With
        With Me.Ucl420107M30P01V01_Keep_091
            .btnKeepAll.Visible = False
            .btnWari_kbn.Visible = False
            .lblWari_kbn.Visible = False
        End With
        With Me.Ucl420107M30P01V01_Value_02_021
            ' A default print type is set only when none is selected yet, and SetBiz32 runs only
            ' in that case. The combo is disabled either way, so the user cannot change the print
            ' type on this form.
            If .cmbPrint_no.SelectedIndex = -1 Then
                .cmbPrint_no.SelectedValue = "SHITENRENKEI"
                SetBiz32()
            End If
            .cmbPrint_no.Enabled = False
        End With
        With Me.Ucl420107M30P01V01_Keep_02_021
            .btnPrint_no.Visible = False
        End With
        With Me.Ucl420107M30P01V01_Value_041
            ' The honorific is fixed to "0" and locked. Its Keep button is hidden below so the
            ' fixed value cannot be kept or changed from there.
            .cmbTodoke_keisho_kbn.SelectedValue = "0"
            .cmbTodoke_keisho_kbn.Enabled = False
            .lblTodoke_kyokudome_kbn.Visible = False
            .chkTodoke_kyokudome_kbn.Visible = False
            .lblTodoke_kyokudome_zip.Visible = False
            .txtTodoke_kyokudome_zip.Visible = False
            .btnSearch.Visible = False
            .LinkLabel1.Visible = False
            .lblTodoke_kyokudomemail_kbn.Visible = False
            .Panel6.Visible = False
            .GroupBox1.Visible = False
        End With
        With Me.Ucl420107M30P01V01_Keep_041
            .lblTodoke_kyokudome_kbn.Visible = False
            .btnTodoke_kyokudome_kbn.Visible = False
            .lblTodoke_kyokudome_zip.Visible = False
            .btnTodoke_kyokudome_zip.Visible = False
            .lblTodoke_kyokudomemail_kbn.Visible = False
            .btnTodoke_kyokudomemail_kbn.Visible = False
            .btnTodoke_keisho_kbn.Visible = False
        End With
        With Me.Ucl420107M30P01V01_Value_05_021
            ' The requester's honorific is fixed to "0" and locked in the same way as the
            ' recipient's.
            .cmbGoirai_keisho_kbn.SelectedValue = "0"
            .cmbGoirai_keisho_kbn.Enabled = False
            .lblGoirai_todokehagaki_kbn.Visible = False
            .Panel1.Visible = False
        End With
        With Me.Ucl420107M30P01V01_Keep_05_021
            .lblGoirai_todokehagaki_kbn.Visible = False
            .btnGoirai_todokehagaki_kbn.Visible = False
            .btnGoirai_keisho_kbn.Visible = False
        End With
        With Me.Ucl420107M30P01V01_Value_07_021
            .lblNote.Visible = False
            .chkWaremono_kbn.Visible = False
            .lblWaremono_kbn.Visible = False
            .chkNamamono_kbn.Visible = False
            .lblNamamono_kbn.Visible = False
            .chkBinrui_kbn.Visible = False
            .lblBinrui_kbn.Visible = False
            .chkSakasama_ng_kbn.Visible = False
            .lblSakasama_ng_kbn.Visible = False
            .chkShitadumi_ng_kbn.Visible = False
            .lblShitadumi_ng_kbn.Visible = False
        End With
        With Me.Ucl420107M30P01V01_Keep_07_021
            .lblNote.Visible = False
            .btnWaremono_kbn.Visible = False
            .lblWaremono_kbn.Visible = False
            .btnnamamono_kbn.Visible = False
            .lblNamamono_kbn.Visible = False
            .btnBinrui_kbn.Visible = False
            .lblBinrui_kbn.Visible = False
            .btnSakasama_ng_kbn.Visible = False
            .lblSakasama_ng_kbn.Visible = False
            .btnShitadumi_ng_kbn.Visible = False
            .lblShitadumi_ng_kbn.Visible = False
        End With
        With Me.Ucl420107M30P01V01_Value_081
            .lblTomeoki_kikan.Visible = False
            .cmbTomeoki_kikan.Visible = False
            .Label6.Visible = False
        End With
        With Me.Ucl420107M30P01V01_Keep_081
            .lblTomeoki_kikan.Visible = False
            .btnTomeoki_kikan.Visible = False
        End With
        With Me.Ucl420107M30P01V01_Value_121
            .cmbSyuka_zon_kbn.Visible = False
            ' The shipper honorific combo is disabled and set to "0" before it is hidden, so the
            ' fixed value still stands though it is not shown.
            .cmbSyuka_keisho_kbn.Enabled = False
            .cmbSyuka_keisho_kbn.SelectedValue = "0"
            .cmbSyuka_keisho_kbn.Visible = False
        End With
        With Me.Ucl420107M30P01V01_Keep_121
            .btnSyuka_keisho_kbn.Visible = False
        End With
        ' The kukoriyo and group-code panels are hidden whole. The handlers attached to their
        ' controls stay attached and still run when those controls change in code.
        Me.Ucl420107M30P01V01_Value_131.Visible = False
        Me.Ucl420107M30P01V01_Keep_131.Visible = False
        Me.Ucl420107M30P01V01_Value_141.Visible = False
        Me.Ucl420107M30P01V01_Keep_141.Visible = False

        '記事
        With Me.Ucl420107M30P01V01_Value_161
            ' The Value and Keep panels get the same six captions. A caption change has to be made
            ' in both blocks to keep them matching.
            .lblFree_biko01.Text = "記事名３"
            .lblFree_biko02.Text = "記事名４"
            .lblFree_biko03.Text = "のし指定"
            .lblFree_biko04.Text = "集荷指示"
            .lblFree_biko05.Text = "備考１"
            .lblFree_biko06.Text = "備考２"
        End With
        With Me.Ucl420107M30P01V01_Keep_161
            .lblFree_biko01.Text = "記事名３"
            .lblFree_biko02.Text = "記事名４"
            .lblFree_biko03.Text = "のし指定"
            .lblFree_biko04.Text = "集荷指示"
            .lblFree_biko05.Text = "備考１"
            .lblFree_biko06.Text = "備考２"
        End With
    End Sub

    ''' <summary>
    ''' Reacts to a kukoriyo radio change by resetting the group-code and leisure controls and then
    ''' locking them again to match the selection. Moving to kbn1 while a group code is entered
    ''' needs confirmation, because that path clears the code.
    ''' </summary>
    Private Sub rdoKukoriyoCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Enabled = True
        Me.Ucl420107M30P01V01_Value_141.btnTodoke_group_cd.Enabled = True
        Me.Ucl420107M30P01V01_Value_141.lblTodoke_group_cd.Enabled = True
        Me.Ucl420107M30P01V01_Value_141.lblTodoke_group_nm.Enabled = True

        Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.Enabled = True
        Me.Ucl420107M30P01V01_Value_131.lblLeisure_kbn.Enabled = True
        ' The prompt is skipped when sender is Nothing, so a direct call with Nothing only
        ' reapplies the control states.
        If Not sender Is Nothing Then
            If Not Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Text.Trim() = "" And Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn1.Checked Then
                ' Example: group code "A1" with kbn1 just chosen. OK clears the code and name and
                ' frees the recipient controls. Cancel puts the choice back to kbn0.
                If MessageBox.Show(MessageManger.GetMessage("I0742010209"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.OK Then
                    Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Text = String.Empty
                    Me.Ucl420107M30P01V01_Value_141.lblTodoke_group_nm.Text = String.Empty

                    Me.Ucl420107M30P01V01_Value_041.SetControls(True)
                Else
                    ' Checking kbn0 raises kbn0's CheckedChanged, which re-enters this handler
                    ' with kbn0 checked and no prompt. That nested run applies the kbn0 state, so
                    ' this run stops here.
                    Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.Checked = True
                    Return
                End If
            End If

        End If
        ' Recipient controls are freed first. The kbn0 branch at the end locks them again when a
        ' group code is present.
        Me.Ucl420107M30P01V01_Value_041.SetControls(True)


        ' With kbn1, the leisure type is forced to "0" and locked, and the group-code controls
        ' enabled above are disabled again.
        If Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn1.Checked Then
            If Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.SelectedValue <> "0" Then
                Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.Value = "0"
            End If
            Me.Ucl420107M30P01V01_Value_131.cmbLeisure_kbn.Enabled = False

            Me.Ucl420107M30P01V01_Value_141.lblTodoke_group_cd.Enabled = False
            Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Enabled = False
            Me.Ucl420107M30P01V01_Value_141.btnTodoke_group_cd.Enabled = False
            Me.Ucl420107M30P01V01_Value_141.lblTodoke_group_nm.Enabled = False
        End If


        ' The service reinitialises the leisure settings for the chosen radio: 0 for kbn0, 1 for
        ' kbn1.
        With Me.Ucl420107M30P01V01_Value_131
            If Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.Checked = True Then
                Me.service.InitLeisure(Me.Ucl420107M30P01V01_Value_041, Me.Ucl420107M30P01V01_Value_131, 0)
            End If
            If Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn1.Checked = True Then
                Me.service.InitLeisure(Me.Ucl420107M30P01V01_Value_041, Me.Ucl420107M30P01V01_Value_131, 1)
            End If
        End With

        ' With kbn0, an empty group code (after trimming) clears the group name and leaves the
        ' recipient controls editable. A non-empty code locks them with SetControls(False).
        If Me.Ucl420107M30P01V01_Value_131.rdoKukoriyo_kbn0.Checked = True Then
            If Me.Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.Text.Trim() = String.Empty Then
                Me.Ucl420107M30P01V01_Value_141.lblTodoke_group_nm.Text = String.Empty
                Me.Ucl420107M30P01V01_Value_041.SetControls(True)
            Else
                Me.Ucl420107M30P01V01_Value_041.SetControls(False)
            End If
        End If
    End Sub
#Region "プライベートメソッド"
    ''' <summary>「元払い」「着払い」「代引き」ラジオボタンクリックイベント</summary>
    Private Sub RadioMotochakuCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Cash-on-delivery amounts are editable only while 代引き is checked. For any other payment
        ' type, both amount fields are disabled and reset to "0", so a previous amount is not
        ' carried over.
        With Me.Ucl420107M30P01V01_Value_031
            If Me.Ucl420107M30P01V01_Value_02_021.rdoDaibiki_sbt.Checked = True Then
                .txtDaibiki_shinadai_kingaku.Enabled = True
                .lblDaibiki_shinadai_kingaku.Enabled = True
                .txtDaibiki_shinashohizei_kingaku.Enabled = True
                .lblDaibiki_shinashohizei_kingaku.Enabled = True
            Else
                ' IsTemplateEnable is cleared on the labels only in this branch. The enabling
                ' branch above leaves it as it is.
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

        ' The wari controls are disabled only for 着払い. 元払い and 代引き enable them again.
        If Me.Ucl420107M30P01V01_Value_02_021.rdoChaku_sbt.Checked = True Then
            Me.Ucl420107M30P01V01_Value_091.lblWari_kbn.IsTemplateEnable = False
            Me.Ucl420107M30P01V01_Value_091.lblWari_kbn.Enabled = False
            Me.Ucl420107M30P01V01_Value_091.rdoWari_kbn0.Enabled = False
            Me.Ucl420107M30P01V01_Value_091.rdoYupack_doitsuwari_kbn.Enabled = False
            Me.Ucl420107M30P01V01_Value_091.rdoYupack_fukusuwari_kbn.Enabled = False
        Else
            Me.Ucl420107M30P01V01_Value_091.lblWari_kbn.Enabled = True
            Me.Ucl420107M30P01V01_Value_091.rdoWari_kbn0.Enabled = True
            Me.Ucl420107M30P01V01_Value_091.rdoYupack_doitsuwari_kbn.Enabled = True
            Me.Ucl420107M30P01V01_Value_091.rdoYupack_fukusuwari_kbn.Enabled = True


        End If

    End Sub

    ''' <summary>書留・セキュリティ ラジオボタンクリックイベント</summary>
    Private Sub RadioSecurityCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Runs when sbt0 is checked or unchecked. It sets the 損害要償額 input and the horei sbt2
        ' option from the current security choice.
        With Me.Ucl420107M30P01V01_Value_02_021
            ' With sbt0, the amount field is disabled and emptied. Horei sbt2 is allowed unless
            ' the member flag FrzUtlPbyFlg is "0".
            If Me.Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Checked = True Then
                .lblSongaiyosyo_amn.Enabled = False
                .txtSongaiyosyo_amn.Enabled = False
                Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = True
                If SystemContext.MemberDic.FrzUtlPbyFlg = "0" Then
                    Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = False
                    ' If sbt2 is checked while it is being disabled, the selection moves to sbt0.
                    ' That change raises the horei radios' SetPrintNoControl and RadioCheckChanged
                    ' handlers.
                    If Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Checked Then
                        Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Checked = True
                    End If
                End If
                .txtSongaiyosyo_amn.Text = ""
            Else
                .lblSongaiyosyo_amn.Enabled = True
                .txtSongaiyosyo_amn.Enabled = True
                ' For any other security choice, the amount becomes editable and horei sbt2 is
                ' never allowed. A checked sbt2 falls back to sbt0.
                Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Enabled = False
                If Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Checked Then
                    Me.Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Checked = True
                End If
            End If
        End With
    End Sub

    ''' <summary>印字種別 選択イベント　</summary>
    Public Sub RadioPrintNoCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With Me.Ucl420107M30P01V01_Value_05_021
            ' Both the code (SelectedValue) and the displayed text are read. The code decides the
            ' empty case, and the text is the key into DicSetPrintNo.
            Dim selectedValue As String = Priralor.Connection.DBHelper.GetString(Me.Ucl420107M30P01V01_Value_02_021.cmbPrint_no.SelectedValue)
            Dim name As String = Priralor.Connection.DBHelper.GetString(Me.Ucl420107M30P01V01_Value_02_021.cmbPrint_no.Text)

            '集荷依頼書印字なし時はデフォルト値に戻す

            If selectedValue = "" Then
                Me.Ucl420107M30P01V01_Value_05_021.lblGoirai_todokehagaki_kbn.Enabled = True
                Me.Ucl420107M30P01V01_Value_05_021.rdoGoirai_todokehagaki_kbn0.Enabled = True
                Me.Ucl420107M30P01V01_Value_05_021.rdoGoirai_todokehagaki_kbn1.Enabled = True
            Else
                '印字種別が発生元連携の場合は非活性
                If service.DicSetPrintNo.ContainsKey(name) Then
                    Me.Ucl420107M30P01V01_Value_05_021.lblGoirai_todokehagaki_kbn.Enabled = service.DicSetPrintNo(name)
                    Me.Ucl420107M30P01V01_Value_05_021.rdoGoirai_todokehagaki_kbn0.Enabled = service.DicSetPrintNo(name)
                    Me.Ucl420107M30P01V01_Value_05_021.rdoGoirai_todokehagaki_kbn1.Enabled = service.DicSetPrintNo(name)
                End If
            End If
        End With

        ' While printNoSourceChangeFlg is set, the label-print section is not refreshed. Otherwise
        ' the service's current head row is passed to SetView.
        If Not printNoSourceChangeFlg Then
            '荷札印字制御
            Dim jinf As T070DTplpcPlnTrxHer.HeadRow
            jinf = Me.service.GetData()
            Me.Ucl420107M30P01V01_Value_07_021.SetView(jinf)
        End If
    End Sub
#End Region

#End Region

End Class
