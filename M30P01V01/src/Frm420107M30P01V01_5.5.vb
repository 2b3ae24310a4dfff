' Event handlers of a partial form class for entering and registering label print templates,
' linking the form's user controls to a shared service object. Changes to the airport combo, the
' delivery option radios and the tab selection refresh dependent fields. Lookup buttons open
' selection dialogs and copy the chosen code, name or customer row into a panel. Submit and delete
' call the service and, on success, reset the screen through btnClear_Click. ProcessMode chooses
' between insert (1) and update (2), and clearing sets GroupID back to 1.
Option Explicit On

Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration


Partial Public Class Frm420107M30P01V01_5
    Inherits BaseTempForm

    ''' <summary>
    ''' 空港選択変更イベント
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub cmbKuko_delvrydaynumutlmapIds_SelectedIndexChanged(ByVal sender As Object, _
                                                                  ByVal e As EventArgs)
        Dim address As String
        Dim row As DataRow = Nothing
        Dim postal As T021PostalCodeList.PostalRow = Nothing
        address = String.Empty
        Dim builder As LpcStringBuilder
        With Ucl420107M30P01V01_Value_041
            ' A negative index means nothing is selected, so the handler exits before clearing
            ' anything and the current recipient fields stay as they are.
            If Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedIndex < 0 Then
                Exit Sub
            End If
            ' Recipient fields are emptied first, so a choice that yields no row still leaves them
            ' blank rather than holding stale values.
            .txtTodoke_kokyaku_key_cd.Text = String.Empty
            .txtTodoke_kokyaku_tel.Text = String.Empty
            .txtTodoke_kokyaku_zip.Text = String.Empty
            .txtTodoke_kokyaku_adr1.Text = String.Empty
            .txtTodoke_kokyaku_adr2.Text = String.Empty
            .txtTodoke_kokyaku_adr3.Text = String.Empty
            ' Index 0 is treated as no airport, so the fields stay empty for it.
            If Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedItem IsNot Nothing And _
                Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedIndex > 0 Then
                row = CType(Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedItem, DataRowView).Row
                If row IsNot Nothing Then
                    .txtTodoke_kokyaku_zip.Text = DBHelper.GetString(row("AirPrtPslNum")).Trim()
                    ' The airport postal code is converted to a postal record. The address joins
                    ' prefecture, city, locality and aza/chome names, then a full-width space and
                    ' the row's AirPrtLggAcePleNme.
                    postal = JISUtility.ConvertZipToJis(DBHelper.GetString(row("AirPrtPslNum")))
                    address = postal.AllPfcNme & postal.D20CtyDivWadTwnVlgNme & postal.LclAdrNme & postal.D62AzaChoumeNme & "　" & DBHelper.GetString(row("AirPrtLggAcePleNme"))
                    ' The builder uses Unicode encoding so that substringB cuts by byte length.
                    ' The address is split into three 50-unit pieces. For example, a length of 120
                    ' gives adr1 from 0 to 50, adr2 from 50 to 100 and adr3 from 100 to 120.
                    ' Anything past 150 is not shown.
                    builder = New LpcStringBuilder(System.Text.Encoding.Unicode)
                    builder.Append(address)
                    .txtTodoke_kokyaku_adr1.Text = builder.substringB(0, 50)
                    ' adr2 and adr3 are filled only when the byte length passes 50 or 100; shorter
                    ' addresses leave them empty.
                    If Core.LpcLengthB(address) > 50 Then
                        .txtTodoke_kokyaku_adr2.Text = builder.substringB(50, 50)
                    End If
                    If Core.LpcLengthB(address) > 100 Then
                        .txtTodoke_kokyaku_adr3.Text = builder.substringB(100, 50)
                    End If
                End If
            End If
            ' Mail and post-office-hold fields, and the three mail radio groups, are reset to
            ' their first option whether or not an airport row was found.
            .txtTodoke_mail1_adr.Text = String.Empty
            .chkTodoke_kyokudome_kbn.Checked = False
            .txtTodoke_kyokudome_zip.Text = String.Empty
            .rdoTodoke_kyokudomemail_kbn0.Checked = True
            .rdoTodoke_haitatsumail_kbn0.Checked = True
            .rdoTodoke_saihaitatsumail_kbn0.Checked = True
        End With
    End Sub

    ''' <summary>
    ''' 配達速度区分が変更された場合に呼び出されます。
    ''' 2016/12/28 NIKO項目削除・取扱変更による修正
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Public Sub SetPrintNoControl(ByVal sender As Object, ByVal e As EventArgs)
        ' 2016/12/28 NIKO項目削除・取扱変更による修正 START
        Dim control As IControlEx = CType(sender, IControlEx)
        ' Only the three rdoHorei_sbt radios change the size and the dependent controls. Any other
        ' sender still falls through to the print number refresh below.
        If control IsNot Nothing AndAlso _
            (CType(control, IControlEx).Id = Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Id OrElse _
             CType(control, IControlEx).Id = Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.Id OrElse _
             CType(control, IControlEx).Id = Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Id) Then
            ' Option 1 sets size "02" and option 2 sets "03"; anything else sets "01". Option 2
            ' also unchecks and disables the over-25kg box, disables Panel2, and forces kakitome
            ' security back to its first option. The other two options re-enable these controls.
            If Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.Value = True Then
                Ucl420107M30P01V01_Value_07_021.setSize("02")
                Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.Enabled = True
                Ucl420107M30P01V01_Value_07_021.lblOver_25kg_kbn.Enabled = True
                Ucl420107M30P01V01_Value_02_021.Panel2.Enabled = True
                Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = True

            ElseIf Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Value = True Then
                Ucl420107M30P01V01_Value_07_021.setSize("03")
                Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.Checked = False
                Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.Enabled = False
                Ucl420107M30P01V01_Value_07_021.lblOver_25kg_kbn.Enabled = False
                Ucl420107M30P01V01_Value_02_021.Panel2.Enabled = False
                Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = False
                Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Checked = True

            Else
                Ucl420107M30P01V01_Value_07_021.setSize("01")
                Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.Enabled = True
                Ucl420107M30P01V01_Value_07_021.lblOver_25kg_kbn.Enabled = True
                Ucl420107M30P01V01_Value_02_021.Panel2.Enabled = True
                Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = True
            End If
        End If
        ' 2016/12/28 NIKO項目削除・取扱変更による修正 END 
        printNoSourceChangeFlg = True

        ' The new object is replaced at once by the service result. That data then rebuilds the
        ' cmbPrint_no choices.
        Dim data As New T070DpcPlnTrxHer.T070DpcPlnTrxData
        data = service.GetDataForPrintNo()
        service.SetPrintNoControl_Ittai(data, Ucl420107M30P01V01_Value_02_021.cmbPrint_no)

    End Sub

    ''' <summary>
    ''' Setshohinボタンクリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSetshohin_cd_Click(sender As Object, e As System.EventArgs)
        ' The dialog opens in commodity mode. Its code and name fill the set product fields only
        ' when the user confirms with OK.
        Dim dialog As New SubNameSelForm(SubNameSelForm.DIALOG_TYPE.COMMODITY)
        With Ucl420107M30P01V01_Value_151
            If dialog.ShowDialog = DialogResult.OK Then
                .txtSetshohin_cd.Text = dialog.RecodeData.code
                .lblSetshohin_nm.Text = dialog.RecodeData.name
                ' 2016/12/28 NIKO項目削除・取扱変更による修正 START
                ' 商品マスタより税率区分を取得して、表示項目の税率区分に設定する。
                Ucl420107M30P01V01_Value_171.SetView(False)

                ' Loads the set product rows for the chosen code before binding them to the grid.
                Dim table As DataTable =
                    T070GrpPdtMst.GetSetShohinData(.txtSetshohin_cd.Text)

                '2017/05/23 No.80 税率区分0（又は1）で登録します。
                For Each item In table.Rows
                    ' A null or blank tax_rate_kbn is replaced with the first key of the grid
                    ' column's DataMap, so every bound row carries a tax rate value.
                    If Core.ReplaceNullValueAsString(item.item("tax_rate_kbn"), "").Trim = "" Then
                        item.item("tax_rate_kbn") = Core.ReplaceNullValueAsString(Ucl420107M30P01V01_Value_171.frgGrid.Cols("tax_rate_kbn").DataMap.Keys(0), "")
                    End If
                Next
                Ucl420107M30P01V01_Value_171.frgGrid.DataSource = table
                ' 2016/12/28 NIKO項目削除・取扱変更による修正 END 
            End If
            ' SetView runs even when the dialog is cancelled.
            .SetView()
        End With
    End Sub


    ''' <summary>
    ''' Togroup_cd_ick
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnTodoke_group_cd_Click(ByVal sender As Object, ByVal e As EventArgs)
        With Ucl420107M30P01V01_Value_141
            Dim dialog As New SubNameSelForm(SubNameSelForm.DIALOG_TYPE.GROUP)
            If dialog.ShowDialog = DialogResult.OK Then
                .txtTodoke_group_cd.Text = dialog.RecodeData.code
                .lblTodoke_group_nm.Text = dialog.RecodeData.name
                ' After a group is chosen, the recipient panel is refreshed through
                ' SetControls(False).
                Ucl420107M30P01V01_Value_041.SetControls(False)
            End If
        End With
    End Sub

    ''' <summary>
    ''' 取引先ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub btnTodoke_kokyaku_Click(ByVal sender As Object, _
                                        ByVal e As EventArgs)
        ' Mode "2" opens the customer dialog for the recipient. The sender button uses "1".
        Dim dialog As New SubCliMstForm("2")
        Dim data As Entity.T070CliMst.ProductRow
        'サブフォームへのパラメータを設定する
        Dim saki_com_member_id As String = DBHelper.GetString(Ucl420107M30P01V01_Value_11_011.cmbSaki_com_member_id.SelectedValue)
        If Not saki_com_member_id.Equals(String.Empty) Then
            ' SelectedValue is a comma-separated string of member id, PC id and login user id, so
            ' "M1,P1,U1" passes M1, P1 and U1 to the dialog. An empty value leaves the dialog's
            ' parameters unset.
            Dim member_ids As String() = saki_com_member_id.Split(",")
            dialog.saki_com_member_id = member_ids(0)
            dialog.saki_com_pc_id = member_ids(1)
            dialog.saki_login_user_id = member_ids(2)
        End If

        data = Nothing

        ' On OK, the row handed back through data fills the recipient panel, and its kiji1 and
        ' kiji2 go to service.SetKiji.
        If dialog.showSubDialog(data) = DialogResult.OK Then
            Ucl420107M30P01V01_Value_041.SetKokyakuData(data)
            service.SetKiji(data.kiji1, data.kiji2)
        End If

    End Sub

    ''' <summary>
    ''' 差出人ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub btnGoirai_kokyaku_Click(ByVal sender As Object, _
                                        ByVal e As EventArgs)
        ' Same flow as the recipient button, but in mode "1", and the result fills the sender
        ' panel.
        Dim dialog As New SubCliMstForm("1")
        Dim data As Entity.T070CliMst.ProductRow

        'サブフォームへのパラメータを設定する
        Dim saki_com_member_id As String = DBHelper.GetString(Ucl420107M30P01V01_Value_11_011.cmbSaki_com_member_id.SelectedValue)
        If Not saki_com_member_id.Equals(String.Empty) Then
            Dim member_ids As String() = saki_com_member_id.Split(",")
            dialog.saki_com_member_id = member_ids(0)
            dialog.saki_com_pc_id = member_ids(1)
            dialog.saki_login_user_id = member_ids(2)
        End If

        data = Nothing

        If dialog.showSubDialog(data) = DialogResult.OK Then
            Ucl420107M30P01V01_Value_051.SetKokyakuData(data)
            service.SetKiji(data.kiji1, data.kiji2)
        End If

    End Sub

    ''' <summary>
    ''' Has no body, so raising it changes nothing.
    ''' </summary>
    Private Sub RadioCheckChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub


    ''' <summary>
    ''' 引き受け後取タンの製作
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Public Sub SetHikikaekin_syuyaku_kbn(ByVal sender As Object, _
                                         ByVal e As EventArgs)
        ' The new HeadRow is replaced by the service's current data. That data drives both the
        ' panel view and the member lookup below.
        Dim data As New Entity.T070DTplpcPlnTrxHer.HeadRow
        data = service.GetData


        'テンプレート機密性情報表示
        Ucl420107M30P01V01_Value_07_021.SetView(data)


        Dim isFrzUtlPbyFlg As Boolean

        With Ucl420107M30P01V01_Value_07_021
            ' The flag is looked up per member and PC id from the current data.
            isFrzUtlPbyFlg = T070MemberDic.GetFrzUtlPbyFlg(data.saki_com_member_id, data.saki_com_pc_id)

            ' Option 2 stays enabled only when the flag is true and kakitome security is on its
            ' first option. Otherwise it is disabled, and if it was selected, the selection moves
            ' to option 0.
            If isFrzUtlPbyFlg Then
                If Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Checked Then
                    .rdoHorei_sbt2.Enabled = True
                Else
                    .rdoHorei_sbt2.Enabled = False
                    If .rdoHorei_sbt2.Checked Then
                        .rdoHorei_sbt0.Checked = True
                    End If
                End If
            Else
                .rdoHorei_sbt2.Enabled = False
                If .rdoHorei_sbt2.Checked Then
                    .rdoHorei_sbt0.Checked = True
                End If
            End If

            ' Mirrors SetPrintNoControl: the over-25kg box and label are usable only while option
            ' 2 is not selected.
            If .rdoHorei_sbt2.Checked Then
                .chkOver_25kg_kbn.Enabled = False
                .lblOver_25kg_kbn.Enabled = False
            Else
                .chkOver_25kg_kbn.Enabled = True
                .lblOver_25kg_kbn.Enabled = True
            End If
        End With

    End Sub


    ''' <summary>
    ''' テンプレート情報修正
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TabControlEx1_SelectedIndexChanged(ByVal sender As Object, _
                                                   ByVal e As EventArgs) _
                                                    Handles TabControlEx1.SelectedIndexChanged
        ' Index 1 is the second tab. Switching to it applies the template view font from the
        ' current service data.
        If TabControlEx1.SelectedIndex = 1 Then
            Dim data As T070DTplpcPlnTrxHer.HeadRow = service.GetData()
            fnc.SetTemplateViewFont(data)
        End If
    End Sub


    Private Sub btnClear_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                                Handles btnClear.Click
        '情報クリア
        service.ClearView()
        'モードはテンプレート入力モード
        GroupID = 1
        ' Puts the controls back into group 1 status after the view is cleared.
        fnc.SetGroupStatus(GroupID)
        'テンプレート更新
        Dim table As DataTable = T070DTplpcPlnTrxHer.GetTemplateList("1", "05")
        ' The handler is detached while the template list is rebound, so the binding's selection
        ' change doesn't run cmbTemplate_SelectedIndexChanged. It is attached again afterwards.
        RemoveHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged
        cmbTemplate.DataSource = table
        AddHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged
        '修正登録タブに戻る
        Me.TabControlEx1.SelectTab(0)
        AcceptHeader = False
        ' Set after AcceptHeader is reset and with the handler attached again, leaving no template
        ' selected.
        cmbTemplate.SelectedIndex = -1

        'スクロールバーを一番上に移動
        Me.ScrollToControl(Ucl420107M30P01V01_Value_01_011.txtJyuchu_no)

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                 Handles btnDelete.Click
        'テンプレートを整理し（削除）しますか？
        Dim msgId As String = "I0742010008"
        ' The default button is Button2 (Cancel), so pressing Enter does not delete.
        Dim ans As DialogResult = MessageBox.Show(MessageManger.GetMessage(msgId, "入力テンプレートデータ"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If ans = Windows.Forms.DialogResult.OK Then
            Dim ret As Boolean = service.DeleteData()
            If ret Then
                ' The screen is reset only when the service reports the delete succeeded.
                btnClear_Click(Nothing, Nothing)
            End If
        End If
    End Sub

    Private Sub btnSubmit_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                 Handles btnSubmit.Click

        ' CheckGroup must pass before any confirmation or save.
        If Not CheckGroup() Then
            Exit Sub
        End If

        Dim ans As Boolean = False
        ' When AllowConfirmMsg is off, no prompt is shown and the save goes ahead directly.
        If SystemContext.AllowConfirmMsg Then
            'テンプレートを登録（更新）しますか？
            Dim pgm As String
            ' Each ProcessMode has its own message id. A mode other than 1 or 2 leaves ans False,
            ' so nothing is saved.
            Select Case ProcessMode
                Case 1
                    pgm = "I0742010009"
                    ans = MessageBox.Show(MessageManger.GetMessage(pgm, "入力テンプレートデータ"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK
                Case 2
                    pgm = "I0742010010"
                    ans = MessageBox.Show(MessageManger.GetMessage(pgm, "入力テンプレートデータ"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK
            End Select
        Else
            '確認メッセージを非表示の場合
            ans = True
        End If
        If ans Then
            Dim ret As Boolean = False
            ' Mode 1 inserts and mode 2 updates; any other mode leaves ret False.
            Select Case ProcessMode
                Case 1
                    ret = service.InsertData()
                Case 2
                    ret = service.UpdateData()
            End Select
            ' After a successful save, the screen and template list are reset through the clear
            ' handler.
            If ret Then
                btnClear_Click(Nothing, Nothing)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Closes the form without saving.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        '2014/12/08 画面を閉じる
        Me.Close()
    End Sub

End Class
