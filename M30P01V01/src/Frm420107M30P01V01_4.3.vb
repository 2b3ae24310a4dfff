' Drives the entry screen's field states and lookup dialogs. Radio-button, checkbox and tab events
' enable, disable, clear or preset fields across the form's user-control fields. Button clicks
' open selection dialogs and copy the chosen code, name or row into those controls. State is
' shared through those control fields and the service and fnc objects. Both radio handlers change
' which fields are usable and then end with service.ShiteibasyoCheck. The clear handler rebuilds
' the screen and template list, and the delete handler reuses it once a delete succeeds.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection



''' <summary>
''' 振分伝票作成クラス
''' </summary>
''' <remarks></remarks>
Partial Public Class Frm420107M30P01V01_4
    Inherits BaseTempForm

#Region "変数定義"

#End Region

#Region "コントロール定義"

#End Region

#Region "ラジオボタンのチェックの切り替え処理"
    ''' <summary>
    ''' Toggles related fields on whether rdoDaibiki_sbt1 is checked. When it is,
    ''' rdoKakitome_security_sbt3 is disabled and the two amount textboxes and their labels become
    ''' editable. Otherwise sbt3 is enabled again and the amount fields are locked and reset.
    ''' RadioYubinChanged keeps the same rule in its default branch: sbt3 is enabled there only
    ''' while rdoDaibiki_sbt0 is checked.
    ''' </summary>
    Private Sub RadioMotochakuCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Ucl420107M30P01V01_Value_02_031.rdoDaibiki_sbt1.Checked = True Then
            '署名設定 必須チェックを外す
            Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt3.Enabled = False
            ' The selection is moved to sbt0 so that a disabled radio button is not left as the
            ' checked choice.
            If Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt3.Checked = True Then
                Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt0.Checked = True
            End If
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Enabled = True
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinadai_kingaku.Enabled = True
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Enabled = True
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinashohizei_kingaku.Enabled = True
        Else
            '署名設定　必須をデフォルト（あり）にする
            Ucl420107M30P01V01_Value_02_031.rdoKakitome_security_sbt3.Enabled = True
            ' IsTemplateEnable is cleared only in this branch; the checked branch never sets it
            ' back to True.
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinadai_kingaku.IsTemplateEnable = False
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Enabled = False
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinadai_kingaku.Enabled = False
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinashohizei_kingaku.IsTemplateEnable = False
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Enabled = False
            Ucl420107M30P01V01_Value_031.lblDaibiki_shinashohizei_kingaku.Enabled = False
            ' The locked amounts are set to "0" rather than emptied, so later reads of these
            ' fields get a number instead of stale user input.
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinadai_kingaku.Text = "0"
            Ucl420107M30P01V01_Value_031.txtDaibiki_shinashohizei_kingaku.Text = "0"
        End If
        ' Called after every enable and check state above is final, so the check sees the updated
        ' controls.
        service.ShiteibasyoCheck()
    End Sub
#End Region

#Region "印字枚数設定処理"
    ''' <summary>
    ''' Builds data from the current screen through service.GetDataForPrintNo and hands it, with
    ''' cmbPrint_no, to service.SetPrintNoControl, which fills that combo box.
    ''' </summary>
    Public Sub SetPrintNoControl(ByVal sender As System.Object, ByVal e As EventArgs)
        ' The New instance is replaced by the return value on the next line.
        Dim data As New T070DpcPlnTrxHer.T070DpcPlnTrxData
        data = service.GetDataForPrintNo()
        service.SetPrintNoControl(data, Ucl420107M30P01V01_Value_02_031.cmbPrint_no)
    End Sub

#End Region

#Region "商品コードダイヤログ処理"
    ''' <summary>
    ''' Opens the set-product selection dialog. On OK, the selected code and name go into
    ''' txtSetshohin_cd and lblSetshohin_nm. Then Value_07_031 is hidden and cleared, so values
    ''' entered there for the previous selection are dropped.
    ''' </summary>
    Private Sub btnSetshohin_cd_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim form As New SubNameSelForm(SubNameSelForm.DIALOG_TYPE.Set_syohin)
        With Ucl420107M30P01V01_Value_151
            If form.ShowDialog() = DialogResult.OK Then
                .txtSetshohin_cd.Text = form.RecodeData.code
                .lblSetshohin_nm.Text = form.RecodeData.name
                Ucl420107M30P01V01_Value_07_031.SetView(False)
                Ucl420107M30P01V01_Value_07_031.ClearView()
            End If
            ' Runs whether the dialog returned OK or was cancelled.
            .SetView()
        End With
        form.Dispose()
    End Sub

#End Region

#Region "届け先グループコードダイヤログ処理"
    ''' <summary>
    ''' Opens the group selection dialog. On OK, it copies the selected code and name and calls
    ''' SetControls(False) on Value_041. The dialog is disposed in either case.
    ''' </summary>
    Private Sub btnTodoke_group_cd_Click(ByVal sender As Object, ByVal e As EventArgs)
        With Ucl420107M30P01V01_Value_141
            Dim form As New SubNameSelForm(SubNameSelForm.DIALOG_TYPE.Todoke_group)
            If form.ShowDialog() = DialogResult.OK Then
                .txtTodoke_group_cd.Text = form.RecodeData.code
                .lblTodoke_group_nm.Text = form.RecodeData.name
                Ucl420107M30P01V01_Value_041.SetControls(False)
            End If
            form.Dispose()
        End With
    End Sub

#End Region
#Region "届け先顧客コードダイヤログ処理"
    ''' <summary>
    ''' Opens the customer dialog with argument "2". showSubDialog fills the passed row. On OK, that
    ''' row goes to Value_041 and its kiji1 and kiji2 go to service.SetKiji. btnGoirai_kokyaku_Click
    ''' differs only in passing "1" and targeting Value_05_031.
    ''' </summary>
    Private Sub btnTodoke_kokyaku_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim cDT As New SubCliMstForm("2")
        Dim kokyaku As New T070CliMst.ProductRow
        If cDT.showSubDialog(kokyaku) = DialogResult.OK Then
            Ucl420107M30P01V01_Value_041.SetKokyakuData(kokyaku)

            service.SetKiji(kokyaku.kiji1, kokyaku.kiji2)
        End If
    End Sub
#End Region

#Region "依頼顧客コードダイヤログ処理"
    ''' <summary>
    ''' Same flow as btnTodoke_kokyaku_Click, but the dialog gets "1" and the chosen row fills
    ''' Value_05_031.
    ''' </summary>
    Private Sub btnGoirai_kokyaku_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim cDT As New SubCliMstForm("1")
        Dim kokyaku As New T070CliMst.ProductRow
        If cDT.showSubDialog(kokyaku) = DialogResult.OK Then
            ucl420107M30P01V01_Value_05_031.SetKokyakuData(kokyaku)
            service.SetKiji(kokyaku.kiji1, kokyaku.kiji2)
        End If
    End Sub
#End Region

#Region "商品名選択ダイヤログ処理"
    ''' <summary>
    ''' Opens the product dialog, which fills record on OK. The row is shown in Value_07_031 first
    ''' and then passed to service.InitShohinNm.
    ''' </summary>
    Private Sub btnShohin_nm_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim form As New SubPdtMstForm
        Dim record As New T070PdtMst.ProductRow
        If form.showSubDialog(record) = DialogResult.OK Then
            Ucl420107M30P01V01_Value_07_031.SetValue(record)
            service.InitShohinNm(record)
        End If
    End Sub
#End Region

    '2012/03/14 時間短縮対応 テンプレート情報を取得する処理をTabインデックス切り替え時に移動
#Region "タブの切り替え処理"
    ''' <summary>
    ''' Only selecting index 1 does work: the head row from service.GetData is passed to
    ''' fnc.SetTemplateViewFont. The fetch repeats each time tab 1 is selected again, and other tabs
    ''' trigger nothing.
    ''' </summary>
    Private Sub TabControlEx1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlEx1.SelectedIndexChanged
        If TabControlEx1.SelectedIndex = 1 Then
            Dim data As T070DTplpcPlnTrxHer.HeadRow = service.GetData()
            fnc.SetTemplateViewFont(data)
        End If
    End Sub
#End Region

#Region "署名設定 補助成分を入力可能とする"
    ''' <summary>
    ''' txtSongaiyosyo_amn and its label are usable only while rdoKakitome_security_sbt2 is checked.
    ''' </summary>
    Private Sub SettxtSongaiyosyo_amn_Enabled(ByVal sender As Object, ByVal e As EventArgs)
        With Ucl420107M30P01V01_Value_02_031
            If .rdoKakitome_security_sbt2.Checked = True Then
                '入力可
                .txtSongaiyosyo_amn.Enabled = True
                .lblSongaiyosyo_amn.Enabled = True
            Else
                '入力不可
                .txtSongaiyosyo_amn.Enabled = False
                .lblSongaiyosyo_amn.Enabled = False
                ' Emptied when locked, so a value typed under sbt2 does not survive after another
                ' option is chosen.
                .txtSongaiyosyo_amn.Text = ""
            End If
        End With
    End Sub
#End Region

#Region "郵便種別で項目の制御をする"
    ''' <summary>
    ''' Sets field availability from the checked rdoYubin_sbt option, in four branches: 5 or 6; 7 or
    ''' 8; 9; and any other. Before a control is disabled, its value is usually reset first. Combos
    ''' get SelectedIndex -1, checkboxes get Checked False, and radio groups fall back to sbt0. This
    ''' keeps a locked control from holding an earlier choice.
    ''' </summary>
    Private Sub RadioYubinChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With Ucl420107M30P01V01_Value_02_031
            If .rdoYubin_sbt5.Checked = True Or .rdoYubin_sbt6.Checked = True Then
                .lblKakitome_security_sbt.Enabled = False
                .lblKakitome_security_sbt.IsTemplateEnable = False
                ' sbt0 is checked before the whole group is disabled, so the group ends on its
                ' first option.
                .rdoKakitome_security_sbt0.Checked = True
                .rdoKakitome_security_sbt0.Enabled = False
                .rdoKakitome_security_sbt1.Enabled = False
                .rdoKakitome_security_sbt2.Enabled = False
                .rdoKakitome_security_sbt3.Enabled = False
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_sbt.Enabled = False
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_sbt.IsTemplateEnable = False
                Ucl420107M30P01V01_Value_08_021.chkHaitatsushitei_sbt.Checked = False
                Ucl420107M30P01V01_Value_08_021.chkHaitatsushitei_sbt.Enabled = False
                .lblDaibiki_sbt.Enabled = False
                .lblDaibiki_sbt.IsTemplateEnable = False
                .rdoDaibiki_sbt0.Checked = True
                .rdoDaibiki_sbt0.Enabled = False
                .rdoDaibiki_sbt1.Enabled = False
                Ucl420107M30P01V01_Value_07_031.lblShohin_jyuryo_amn.Enabled = False
                Ucl420107M30P01V01_Value_07_031.lblShohin_jyuryo_amn.IsTemplateEnable = False
                Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Enabled = False
                ' sbt5 presets the weight to "1000" and enables the Value_09_011 button. sbt6
                ' empties the weight and disables that button. The weight textbox stays disabled
                ' for both.
                If .rdoYubin_sbt5.Checked = True Then
                    Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Text = "1000"
                    Ucl420107M30P01V01_Value_09_011.btn.Enabled = True
                End If
                If .rdoYubin_sbt6.Checked = True Then
                    Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Text = ""
                    Ucl420107M30P01V01_Value_09_011.btn.Enabled = False
                End If
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_zon_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Text = ""
                Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_021.btnHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_021.cmbHaitatsushitei_zon_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_021.cmbHaitatsushitei_zon_kbn.Enabled = False
                Ucl420107M30P01V01_Value_07_031.lblAtsusa_kbn.Enabled = False
                Ucl420107M30P01V01_Value_07_031.cmbAtsusa_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_07_031.cmbAtsusa_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_021.lblAddService.Enabled = False
                Ucl420107M30P01V01_Value_08_021.CmbAddService.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_021.CmbAddService.Enabled = False
                Ucl420107M30P01V01_Value_07_031.chkTeikeigaiKikakugai_Flg.Checked = False
                Ucl420107M30P01V01_Value_07_031.chkTeikeigaiKikakugai_Flg.Enabled = False
                Ucl420107M30P01V01_Value_07_031.lblTeikeigaiKikakugai_Flg.Enabled = False
            ' In this branch, only kakitome options 0 and 2 are enabled. The delivery date, date
            ' button and zone combo are enabled, and the haitatsushitei_sbt checkbox is cleared
            ' and locked.
            ElseIf .rdoYubin_sbt7.Checked = True Or .rdoYubin_sbt8.Checked = True Then
                .rdoKakitome_security_sbt0.Enabled = True
                .rdoKakitome_security_sbt1.Enabled = False
                .rdoKakitome_security_sbt2.Enabled = True
                .rdoKakitome_security_sbt3.Enabled = False
                .rdoDaibiki_sbt0.Checked = True
                .rdoDaibiki_sbt0.Enabled = False
                .rdoDaibiki_sbt1.Enabled = False
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_ymd.Enabled = True
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_zon_kbn.Enabled = True
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_sbt.Enabled = False
                Ucl420107M30P01V01_Value_08_021.chkHaitatsushitei_sbt.Checked = False
                Ucl420107M30P01V01_Value_08_021.chkHaitatsushitei_sbt.Enabled = False
                Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Enabled = True
                Ucl420107M30P01V01_Value_08_021.btnHaitatsushitei_ymd.Enabled = True
                Ucl420107M30P01V01_Value_08_021.cmbHaitatsushitei_zon_kbn.Enabled = True
                Ucl420107M30P01V01_Value_07_031.lblShohin_jyuryo_amn.Enabled = True
                ' The weight is cleared only if the textbox was locked before this change.
                ' Example: moving from sbt5 to sbt7 drops the preset "1000". Moving from one
                ' enabled type to another keeps what the user typed.
                If Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Enabled = False Then
                    Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Text = ""
                End If
                Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Enabled = True
                Ucl420107M30P01V01_Value_09_011.btn.Enabled = True
                Ucl420107M30P01V01_Value_07_031.lblAtsusa_kbn.Enabled = False
                Ucl420107M30P01V01_Value_07_031.cmbAtsusa_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_07_031.cmbAtsusa_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_021.lblAddService.Enabled = False
                Ucl420107M30P01V01_Value_08_021.CmbAddService.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_021.CmbAddService.Enabled = False
                ' The TeikeigaiKikakugai checkbox is offered for sbt8. For sbt7 it is unchecked
                ' and locked.
                If .rdoYubin_sbt8.Checked = True Then
                    Ucl420107M30P01V01_Value_07_031.chkTeikeigaiKikakugai_Flg.Enabled = True
                    Ucl420107M30P01V01_Value_07_031.lblTeikeigaiKikakugai_Flg.Enabled = True
                Else
                    'ノマドの場合
                    Ucl420107M30P01V01_Value_07_031.chkTeikeigaiKikakugai_Flg.Checked = False
                    Ucl420107M30P01V01_Value_07_031.chkTeikeigaiKikakugai_Flg.Enabled = False
                    Ucl420107M30P01V01_Value_07_031.lblTeikeigaiKikakugai_Flg.Enabled = False
                End If
            ' For sbt9, the kakitome and daibiki groups are forced to option 0 and locked. Weight
            ' and atsusa stay usable. Whether CmbAddService is usable depends on the lookup below.
            ElseIf .rdoYubin_sbt9.Checked = True Then
                .rdoKakitome_security_sbt0.Checked = True
                .rdoKakitome_security_sbt0.Enabled = False
                .rdoKakitome_security_sbt1.Enabled = False
                .rdoKakitome_security_sbt2.Enabled = False
                .rdoKakitome_security_sbt3.Enabled = False
                .rdoDaibiki_sbt0.Checked = True
                .rdoDaibiki_sbt0.Enabled = False
                .rdoDaibiki_sbt1.Enabled = False
                Ucl420107M30P01V01_Value_07_031.lblShohin_jyuryo_amn.Enabled = True
                If Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Enabled = False Then
                    Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Text = ""
                End If
                Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Enabled = True
                Ucl420107M30P01V01_Value_07_031.lblAtsusa_kbn.Enabled = True
                Ucl420107M30P01V01_Value_07_031.cmbAtsusa_kbn.Enabled = True
                '20110413 印刷仕様_追加サービス変更 ある（強制） for NOMADe3 start
                Dim T070MemberTuisekiWaku As DataTable
                ' Number of rows read from the lookup table, not a list.
                Dim wakuList As Integer
                Dim wakuSearch As T070DpcPlnTrxHer.T070DpcPlnTrxData
                ' Becomes True only when the charge check passes and the lookup below returns a
                ' first row whose tsuiseki_no_kosu is above zero.
                Dim usflg As Boolean = False '米国輸出フラグ
                wakuSearch = service.GetDataForPrintNo()
                ' haitatsushitei_sbt is forced to "6" on the data returned by GetDataForPrintNo
                ' before it is passed to ServiceBase.CheckUnchinKahi.
                wakuSearch.Head.haitatsushitei_sbt = "6"
                If ServiceBase.CheckUnchinKahi(wakuSearch) = True Then
                    T070MemberTuisekiWaku = T070MemberTuisekiNoWaku.SelectRecord("2", "105")
                    If Not T070MemberTuisekiWaku Is Nothing AndAlso T070MemberTuisekiWaku.Rows.Count > 0 Then
                        ' A null tsuiseki_no_kosu becomes 0. Only the first returned row is read,
                        ' so a count of 0 leaves usflg False.
                        wakuList = Core.ReplaceNullValueAsInteger(DBHelper.GetInt(T070MemberTuisekiWaku.Rows(0)("tsuiseki_no_kosu")), 0)
                        If wakuList > 0 Then
                            usflg = True
                        End If
                    End If
                End If
                If usflg = True Then '追加サービスコード有効チェック
                    Ucl420107M30P01V01_Value_08_021.lblAddService.Enabled = True
                    Ucl420107M30P01V01_Value_08_021.CmbAddService.Enabled = True
                Else
                    ' With usflg False, the combo is set to value "0" before it is locked. The "6"
                    ' test below then fails, so the delivery date is cleared and locked too.
                    Ucl420107M30P01V01_Value_08_021.CmbAddService.SelectedValue = "0"
                    Ucl420107M30P01V01_Value_08_021.lblAddService.Enabled = False
                    Ucl420107M30P01V01_Value_08_021.CmbAddService.Enabled = False
                End If
                '20110413 追加サービス変更 ある（強制） for NOMADe3 end

                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_zon_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_021.cmbHaitatsushitei_zon_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_021.cmbHaitatsushitei_zon_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_sbt.Enabled = False
                Ucl420107M30P01V01_Value_08_021.chkHaitatsushitei_sbt.Checked = False
                Ucl420107M30P01V01_Value_08_021.chkHaitatsushitei_sbt.Enabled = False
                ' The delivery date, its label and its button are enabled only when the
                ' additional-service value, trimmed, equals "6". This can happen only after the
                ' usflg branch above has left the combo enabled.
                If DBHelper.GetString(Ucl420107M30P01V01_Value_08_021.CmbAddService.SelectedValue).Trim() = "6" Then
                    '受信通知コードが「受信通知あり」の場合、到着予定日を入力可能にする
                    Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_ymd.Enabled = True
                    Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Enabled = True
                    Ucl420107M30P01V01_Value_08_021.btnHaitatsushitei_ymd.Enabled = True

                Else
                    Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_ymd.Enabled = False
                    Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Text = ""
                    Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Enabled = False
                    Ucl420107M30P01V01_Value_08_021.btnHaitatsushitei_ymd.Enabled = False
                End If
                Ucl420107M30P01V01_Value_09_011.btn.Enabled = True

                Ucl420107M30P01V01_Value_07_031.chkTeikeigaiKikakugai_Flg.Checked = False
                Ucl420107M30P01V01_Value_07_031.chkTeikeigaiKikakugai_Flg.Enabled = False
                Ucl420107M30P01V01_Value_07_031.lblTeikeigaiKikakugai_Flg.Enabled = False
            Else
                ' Default branch for any option not handled above. All four kakitome options and
                ' both daibiki options are enabled again, with sbt3 tied to rdoDaibiki_sbt0 as in
                ' RadioMotochakuCheckChanged. Delivery date, zone, atsusa and additional service
                ' are cleared and locked.
                .lblKakitome_security_sbt.Enabled = True
                .rdoKakitome_security_sbt0.Enabled = True
                .rdoKakitome_security_sbt1.Enabled = True
                .rdoKakitome_security_sbt2.Enabled = True
                If .rdoDaibiki_sbt0.Checked = True Then
                    .rdoKakitome_security_sbt3.Enabled = True
                Else
                    .rdoKakitome_security_sbt3.Enabled = False
                End If
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_sbt.Enabled = True
                Ucl420107M30P01V01_Value_08_021.chkHaitatsushitei_sbt.Enabled = True
                .lblDaibiki_sbt.Enabled = True
                .rdoDaibiki_sbt0.Enabled = True
                .rdoDaibiki_sbt1.Enabled = True
                Ucl420107M30P01V01_Value_07_031.lblShohin_jyuryo_amn.Enabled = True
                ' Same rule as in the other branches: text is cleared only when the weight box was
                ' locked before this change.
                If Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Enabled = False Then
                    Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Text = ""
                End If
                Ucl420107M30P01V01_Value_07_031.txtShohin_jyuryo_amn.Enabled = True
                Ucl420107M30P01V01_Value_09_011.btn.Enabled = True
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_021.lblHaitatsushitei_zon_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Text = ""
                Ucl420107M30P01V01_Value_08_021.txtHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_021.btnHaitatsushitei_ymd.Enabled = False
                Ucl420107M30P01V01_Value_08_021.cmbHaitatsushitei_zon_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_021.cmbHaitatsushitei_zon_kbn.Enabled = False
                Ucl420107M30P01V01_Value_07_031.lblAtsusa_kbn.Enabled = False
                Ucl420107M30P01V01_Value_07_031.cmbAtsusa_kbn.SelectedIndex = -1
                Ucl420107M30P01V01_Value_07_031.cmbAtsusa_kbn.Enabled = False
                Ucl420107M30P01V01_Value_08_021.lblAddService.Enabled = False
                Ucl420107M30P01V01_Value_08_021.CmbAddService.SelectedIndex = -1
                Ucl420107M30P01V01_Value_08_021.CmbAddService.Enabled = False
                ' In this branch, only sbt3 leaves the TeikeigaiKikakugai checkbox available.
                ' Every other option unchecks and locks it.
                If .rdoYubin_sbt3.Checked = True Then
                    Ucl420107M30P01V01_Value_07_031.chkTeikeigaiKikakugai_Flg.Enabled = True
                    Ucl420107M30P01V01_Value_07_031.lblTeikeigaiKikakugai_Flg.Enabled = True
                Else
                    Ucl420107M30P01V01_Value_07_031.chkTeikeigaiKikakugai_Flg.Checked = False
                    Ucl420107M30P01V01_Value_07_031.chkTeikeigaiKikakugai_Flg.Enabled = False
                    Ucl420107M30P01V01_Value_07_031.lblTeikeigaiKikakugai_Flg.Enabled = False
                End If
            End If
        End With

        ' Runs after whichever branch applied, so the check sees the final enable and check
        ' states.
        service.ShiteibasyoCheck()
    End Sub
#End Region

#Region "クリア処理"
    ''' <summary>
    ''' Resets the screen: service.ClearView, then GroupID is set to 1 and the group states are
    ''' applied through fnc.SetGroupStatus. The template combo is then rebuilt from
    ''' GetTemplateList("1", "04"), the first tab is selected and AcceptHeader is cleared.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        service.ClearView()

        '後納で初期表示
        GroupID = 1
        fnc.SetGroupStatus(GroupID) 'グループのEnable、Disable設定処理項目管理No（07-20）

        'テンプレート一覧コンボボックスの製作
        Dim dt As DataTable = T070DTplpcPlnTrxHer.GetTemplateList("1", "04")
        ' The handler is detached while DataSource is assigned, because binding a list to a
        ' ComboBox changes its selected index. Left attached, cmbTemplate_SelectedIndexChanged
        ' would run for whatever row the binding selects.
        RemoveHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged
        cmbTemplate.DataSource = dt
        AddHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged

        ' タブを明細入力に移動
        TabControlEx1.SelectTab(0)
        ' Set before the SelectedIndex change below, so code reacting to that change sees the
        ' reset value.
        AcceptHeader = False

        '最後にテンプレート選択コンボボックスをセットするとDataGridTemplateに表示がされる
        cmbTemplate.SelectedIndex = -1
        ' Scrolls the form so txtJyuchu_no in Value_01_021 is visible after the reset.
        ScrollToControl(Ucl420107M30P01V01_Value_01_021.txtJyuchu_no)
    End Sub

#End Region

#Region "削除処理"
    ''' <summary>
    ''' Asks for confirmation with Button2 (Cancel) as the default button, so pressing Enter does
    ''' not delete. On OK, service.DeleteData runs. Only a True result resets the screen through
    ''' btnClear_Click. A failed or cancelled delete leaves every field as it was.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim messageId As String = "I0742010008"
        Dim result As DialogResult = MessageBox.Show(MessageManger.GetMessage(messageId, "入力テンプレートデータ"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If result = Windows.Forms.DialogResult.OK Then
            Dim flag As Boolean
            flag = service.DeleteData()
            If flag = True Then
                ' Nothing is passed for sender and e because btnClear_Click does not read either
                ' argument.
                btnClear_Click(Nothing, Nothing)
            End If
        End If
    End Sub
#End Region

End Class
