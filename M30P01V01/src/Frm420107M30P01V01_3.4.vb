' Event handlers for a form that edits a saved template record: they change which inputs are
' enabled, fill fields from lookup dialogs, and insert, update or delete the record through the
' shared service object. Dialog results go into the user controls, and the service reads them back
' from there. After a delete, insert or update succeeds, btnClear_Click resets the screen: it
' clears the view, sets GroupID back to 1, reloads the template list and returns to the first tab.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Partial Public Class Frm420107M30P01V01_3
    Inherits BaseTempForm

    ''' <summary>
    ''' エディットボックス内でのエンター時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub SetPrintNoControl(ByVal sender As Object, ByVal e As EventArgs)

        ' The assignment relies on implicit conversion; when this is called with sender Nothing,
        ' the radio-button branch is skipped but the print number list is still rebuilt below.
        Dim o As IControlEx = sender
        If Not (o Is Nothing) Then
            Select Case o.Id
                ' All three radio buttons share this branch, so the setup depends on which button
                ' is selected now, not on which one raised the event.
                Case Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Id _
                    , Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.Id _
                    , Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Id
                    ' If rdoHorei_sbt1 is selected, size "02" is used and the over-25kg checkbox
                    ' and the Panel2 group stay usable.
                    If Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.Value = True Then
                        '30kgの時
                        Ucl420107M30P01V01_Value_07_021.setSize("02")
                        '制限用に25kg超区分
                        Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.Enabled = True
                        Ucl420107M30P01V01_Value_07_021.lblOver_25kg_kbn.Enabled = True
                        'missing機能：書留種別を使用可にする
                        Ucl420107M30P01V01_Value_02_021.Panel2.Enabled = True
                        Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = True

                    ElseIf Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Value = True Then
                        '60kgの時
                        Ucl420107M30P01V01_Value_07_021.setSize("03")
                        ' The checkbox is unchecked before it is disabled, so the user cannot be
                        ' left with a checked value they can no longer change.
                        Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.Checked = False
                        '制限用に25kg超区分
                        Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.Enabled = False
                        Ucl420107M30P01V01_Value_07_021.lblOver_25kg_kbn.Enabled = False
                        'missing機能：書留種別を使用不可にする
                        Ucl420107M30P01V01_Value_02_021.Panel2.Enabled = False
                        Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = False
                        ' Panel2 is disabled on this branch, so rdoKakitome_security_sbt0 is
                        ' selected for the user and the form still holds a defined choice.
                        Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Checked = True
                    Else
                        ' This branch covers rdoHorei_sbt0 and the case where no button is
                        ' selected; both give size "01".
                        Ucl420107M30P01V01_Value_07_021.setSize("01")
                        '制限用に25kg超区分
                        Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.Enabled = True
                        Ucl420107M30P01V01_Value_07_021.lblOver_25kg_kbn.Enabled = True
                        'missing機能：書留種別を使用可にする
                        Ucl420107M30P01V01_Value_02_021.Panel2.Enabled = True
                        Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = True
                    End If
            End Select
        End If

        '印字指示区分取得する
        printNoSourceChangeFlg = True
        Dim _rec As T070DpcPlnTrxHer.T070DpcPlnTrxData
        _rec = New T070DpcPlnTrxHer.T070DpcPlnTrxData
        ' The instance created on the line above is replaced by the service result and never used.
        _rec = service.GetDataForPrintNo()
        ' The service fills cmbPrint_no from the record it returned.
        service.SetPrintNoControl(_rec, Ucl420107M30P01V01_Value_02_021.cmbPrint_no)

    End Sub

    ''' <summary>
    ''' セット商品選択ボタンのクリック処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSetshohin_cd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim _Dialog As New SubNameSelForm(SubNameSelForm.DIALOG_TYPE.setshohin_mst)
        With Ucl420107M30P01V01_Value_151

            If _Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                .txtSetshohin_cd.Text = _Dialog.RecodeData.code
                .lblSetshohin_nm.Text = _Dialog.RecodeData.name
                ' The detail control's view is switched with SetView(False) before its grid gets a
                ' new data source.
                Ucl420107M30P01V01_Value_171.SetView(False)
                '明細部データソースを変更する
                Dim dt As DataTable = T070GrpPdtMst.GetSetShohinData(.txtSetshohin_cd.Text)
                For Each row In dt.Rows
                    ' Any row whose tax_rate_kbn is null or blank gets the first key from that
                    ' grid column's DataMap, so every row holds a value the column can map.
                    If Core.ReplaceNullValueAsString(row.item("tax_rate_kbn"), "").Trim() = "" Then
                        row.item("tax_rate_kbn") = Core.ReplaceNullValueAsString(Ucl420107M30P01V01_Value_171.frgGrid.Cols("tax_rate_kbn").DataMap.Keys(0), "")
                    End If
                Next
                Ucl420107M30P01V01_Value_171.frgGrid.DataSource = dt
            End If
            ' SetView on Value_151 runs whether the dialog was confirmed or cancelled.
            .SetView()
        End With
    End Sub

    ''' <summary>
    ''' 届け先グループCD選択ボタンのクリック処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnTodoke_group_cd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With Ucl420107M30P01V01_Value_141

            Dim _Dialog As New SubNameSelForm(SubNameSelForm.DIALOG_TYPE.togu_mst)
            If _Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                .txtTodoke_group_cd.Text = _Dialog.RecodeData.code
                .lblTodoke_group_nm.Text = _Dialog.RecodeData.name
                ' After a group code is chosen, Value_041 is switched with SetControls(False).
                Ucl420107M30P01V01_Value_041.SetControls(False)
            End If
        End With
    End Sub

    ''' <summary>
    ''' 顧客コード選択ボタンのクリック処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnTodoke_kokyaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' showSubDialog fills the rec passed to it; its fields are used only when the result is
        ' OK.
        Dim _Dialog As New SubCliMstForm("2")
        Dim rec As T070CliMst.ProductRow = New T070CliMst.ProductRow
        If _Dialog.showSubDialog(rec) = DialogResult.OK Then
            Ucl420107M30P01V01_Value_041.SetKokyakuData(rec)
            ' The kiji1 and kiji2 values from the chosen customer are passed to the service
            ' together with the control fill-in.
            service.SetKiji(rec.kiji1, rec.kiji2)
        End If
    End Sub


    ''' <summary>
    ''' 依頼人顧客コード選択ボタンのクリック処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnGoirai_kokyaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This mirrors the handler above but uses argument "1" and fills Value_051 instead of
        ' Value_041.
        Dim _Dialog As New SubCliMstForm("1")
        Dim rec As T070CliMst.ProductRow = New T070CliMst.ProductRow
        If _Dialog.showSubDialog(rec) = DialogResult.OK Then
            Ucl420107M30P01V01_Value_051.SetKokyakuData(rec)
            service.SetKiji(rec.kiji1, rec.kiji2)
        End If
    End Sub

    ''' <summary>
    ''' The header record is read again from the service, and Value_07_021 is redrawn from it.
    ''' </summary>
    Public Sub SetHikikaekin_syuyaku_kbn(ByVal sender As Object, ByVal e As EventArgs)
        Dim rec As T070DTplpcPlnTrxHer.HeadRow
        rec = New T070DTplpcPlnTrxHer.HeadRow
        rec = service.GetData()
        Ucl420107M30P01V01_Value_07_021.SetView(rec)
    End Sub

    Private Sub TabControlEx1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlEx1.SelectedIndexChanged
        ' The font is applied from the current data only when the tab at index 1 is selected.
        If TabControlEx1.SelectedIndex = 1 Then
            Dim rec As T070DTplpcPlnTrxHer.HeadRow = service.GetData()
            fnc.SetTemplateViewFont(rec)
        End If
    End Sub


    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        service.ClearView()
        GroupID = 1
        fnc.SetGroupStatus(GroupID)

        Dim dt As DataTable = T070DTplpcPlnTrxHer.GetTemplateList("1", "03")
        ' The handler is detached while DataSource is replaced, so binding the new list does not
        ' run cmbTemplate_SelectedIndexChanged.
        RemoveHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged
        cmbTemplate.DataSource = dt
        AddHandler cmbTemplate.SelectedIndexChanged, AddressOf cmbTemplate_SelectedIndexChanged
        TabControlEx1.SelectTab(0)
        ' AcceptHeader is reset, and the combo selection is cleared after the handler is attached
        ' again.
        AcceptHeader = False
        cmbTemplate.SelectedIndex = -1

        '一覧顧客管理番号によるスクロール
        Me.ScrollToControl(Ucl420107M30P01V01_Value_01_011.txtJyuchu_no)

    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        ' Button2 is the default button, so pressing Enter cancels the delete.
        Dim info As DialogResult = MessageBox.Show(MessageManger.GetMessage("I0742010008", "入力テンプレートデータ"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If info = DialogResult.OK Then
            If service.DeleteData() Then
                ' The screen is reset only when DeleteData reports success; btnClear_Click ignores
                ' its arguments, so Nothing is passed.
                btnClear_Click(Nothing, Nothing)
            End If
        End If
    End Sub

    Private Sub btnSubmit_Click(sender As System.Object, e As System.EventArgs) Handles btnSubmit.Click
        '内容チェック
        If Not CheckGroup() Then Exit Sub
        '処理の実行
        Dim isConfirmOk As Boolean = False
        ' When SystemContext.AllowConfirmMsg is False, no prompt is shown and the action runs at
        ' once.
        If SystemContext.AllowConfirmMsg Then
            ' ProcessMode 1 prompts for an insert and 2 for an update; any other value leaves
            ' isConfirmOk False, so nothing is saved.
            Select Case ProcessMode
                Case 1
                    isConfirmOk = (MessageBox.Show(MessageManger.GetMessage("I0742010009", "入力テンプレートデータ"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK)
                Case 2
                    isConfirmOk = (MessageBox.Show(MessageManger.GetMessage("I0742010010", "入力テンプレートデータ"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK)
                Case Else
            End Select
        Else
            isConfirmOk = True
        End If
        If isConfirmOk Then
            Dim ret As Boolean = False
            Select Case ProcessMode
                Case 1
                    ret = service.InsertData()
                Case 2
                    ret = service.UpdateData()
                Case Else
                    'nop
            End Select

            ' A failed insert or update leaves the entered data on screen so it can be corrected.
            If ret Then btnClear_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        ' The form is closed without saving.
        Me.Close()
    End Sub

End Class
