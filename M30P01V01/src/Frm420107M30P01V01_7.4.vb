' Handles the events of a label-template entry form: filling address boxes from a chosen list
' entry, switching size and print-number settings by radio button, picking codes and customers
' through dialogs, and saving, deleting or clearing the template. The handlers read and write
' controls on several panels, such as Ucl420107M30P01V01_Value_041, _02_021, _07_021 and _121, and
' pass the data work to the shared service object. Saving or deleting clears the form only on
' success, by calling the same clear routine as the Clear button. The print-number handler must
' set the combo's selection before SetBiz32 runs, because SetBiz32 reads it.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports Priralor.Connection
Imports System.Text
Imports System.Windows.Forms

Partial Public Class Frm420107M30P01V01_7
    Inherits BaseTempForm

    '===============================================================================
    '　処Ｐ名  : コンボボックス　配達局選択処理
    '　関数名  : cmbKuko_delvrydaynumutlmapIds_SelectedIndexChanged
    '　機能    : 配達局選択に応じた配達先情報のセットを行う
    '===============================================================================
    Private Sub cmbKuko_delvrydaynumutlmapIds_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dr As DataRow = Nothing
        Dim todoke_adr As String = String.Empty
        Dim LpcZipJIS As Entity.T021PostalCodeList.PostalRow = Nothing

        With Ucl420107M30P01V01_Value_041
            'アイテムでない場合は、処理を実行しない(20101216)
            If Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedIndex < 0 Then
                Exit Sub
            End If

            ' The delivery key, phone, zip and address boxes are cleared first, so selecting index
            ' 0, or a row whose data cannot be read, leaves them empty.
            .txtTodoke_kokyaku_key_cd.Text = String.Empty
            .txtTodoke_kokyaku_tel.Text = String.Empty
            .txtTodoke_kokyaku_zip.Text = String.Empty
            .txtTodoke_kokyaku_adr1.Text = String.Empty
            .txtTodoke_kokyaku_adr2.Text = String.Empty
            .txtTodoke_kokyaku_adr3.Text = String.Empty

            ' Only index 0 and above pass the first check, and this test needs an index above 0,
            ' so the entry at index 0 clears the boxes but fills nothing.
            If Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedItem IsNot Nothing And Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedIndex > 0 Then
                dr = CType(Ucl420107M30P01V01_Value_131.cmbKuko_delvrydaynumutlmapIds.SelectedItem, DataRowView).Row
                If dr IsNot Nothing Then
                    ' The box shows the trimmed postal number, while the untrimmed value is passed
                    ' to the JIS lookup on the next line.
                    .txtTodoke_kokyaku_zip.Text = DBHelper.GetString(dr.Item("AirPrtPslNum")).Trim
                    LpcZipJIS = JISUtility.ConvertZipToJis(DBHelper.GetString(dr.Item("AirPrtPslNum")))

                    ' The lookup's address parts are joined with no separators, followed by a
                    ' full-width space and the row's AirPrtLggAcePleNme column.
                    todoke_adr = LpcZipJIS.AllPfcNme & _
                                 LpcZipJIS.D20CtyDivWadTwnVlgNme & _
                                 LpcZipJIS.LclAdrNme & _
                                 LpcZipJIS.D62AzaChoumeNme & "　" & _
                                 DBHelper.GetString(dr.Item("AirPrtLggAcePleNme"))

                    Dim lstr_adr As New LpcStringBuilder(Encoding.Unicode)

                    lstr_adr.Append(todoke_adr)

                    ' The address is split by byte position into three 50-byte boxes. With an
                    ' LpcLengthB of 80, adr1 gets bytes 0–49, adr2 gets bytes 50–79, and adr3
                    ' stays empty from the earlier clearing. There is no fourth box, so text past
                    ' byte 150 is never shown.
                    .txtTodoke_kokyaku_adr1.Text = lstr_adr.substringB(0, 50)
                    If (Core.LpcLengthB(todoke_adr) > 50) Then .txtTodoke_kokyaku_adr2.Text = lstr_adr.substringB(50, 50)
                    If (Core.LpcLengthB(todoke_adr) > 100) Then .txtTodoke_kokyaku_adr3.Text = lstr_adr.substringB(100, 50)

                End If
            End If

            ' These resets run for every selection that passes the first check, including index 0,
            ' so mail and counter-pickup settings always return to their defaults.
            .txtTodoke_mail1_adr.Text = String.Empty
            .chkTodoke_kyokudome_kbn.Checked = False
            .txtTodoke_kyokudome_zip.Text = String.Empty
            .rdoTodoke_kyokudomemail_kbn0.Checked = True
            .rdoTodoke_haitatsumail_kbn0.Checked = True
            .rdoTodoke_saihaitatsumail_kbn0.Checked = True
        End With
    End Sub

    '===============================================================================
    '　機能    : サイズ・個建料金指定ラジオボタンON時の表示設定
    '===============================================================================
    Public Sub SetPrintNoControl(ByVal sender As Object, ByVal e As EventArgs)

        Dim control As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx

        control = DirectCast(sender, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx)
        If Not control Is Nothing Then
            ' Only the three size radio buttons change the size setting. Any other sender skips to
            ' the print-number refresh below.
            If control.Id = Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt0.Id OrElse
               control.Id = Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.Id OrElse
               control.Id = Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Id Then
                ' The first radio button in the group gets code "02", the second "03", and the
                ' else branch (normally the first button) gets "01". The over-25kg option and
                ' Panel2 are enabled in every branch except the "03" one.
                If Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt1.Value = True Then
                    Ucl420107M30P01V01_Value_07_021.setSize("02")
                    '個人情報追加(20110301)
                    Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.Enabled = True
                    Ucl420107M30P01V01_Value_07_021.lblOver_25kg_kbn.Enabled = True
                    'Start 20200217 61983 次世代LPSの導入による窓口システム改修(レスポンス返却対応)
                    Ucl420107M30P01V01_Value_02_021.Panel2.Enabled = True
                    Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = True
                    'End 20200217 61983 次世代LPSの導入による窓口システム改修(レスポンス返却対応)
                ElseIf Ucl420107M30P01V01_Value_07_021.rdoHorei_sbt2.Value = True Then
                    Ucl420107M30P01V01_Value_07_021.setSize("03")

                    '個人情報追加(20110301)
                    Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.Checked = False
                    Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.Enabled = False
                    Ucl420107M30P01V01_Value_07_021.lblOver_25kg_kbn.Enabled = False
                    'Start 20200217 61983 次世代LPSの導入による窓口システム改修(レスポンス返却対応)
                    Ucl420107M30P01V01_Value_02_021.Panel2.Enabled = False
                    Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = False
                    Ucl420107M30P01V01_Value_02_021.rdoKakitome_security_sbt0.Checked = True
                    'End 20200217 61983 次世代LPSの導入による窓口システム改修(レスポンス返却対応)
                Else
                    Ucl420107M30P01V01_Value_07_021.setSize("01")
                    '個人情報追加(20110301)
                    Ucl420107M30P01V01_Value_07_021.chkOver_25kg_kbn.Enabled = True
                    Ucl420107M30P01V01_Value_07_021.lblOver_25kg_kbn.Enabled = True
                    'Start 20200217 61983 次世代LPSの導入による窓口システム改修(レスポンス返却対応)
                    Ucl420107M30P01V01_Value_02_021.Panel2.Enabled = True
                    Ucl420107M30P01V01_Value_02_021.lblKakitome_security_sbt.Enabled = True
                    'End 20200217 61983 次世代LPSの導入による窓口システム改修(レスポンス返却対応)
                End If
            End If
        End If
        ' Set on every call, whichever control raised the event.
        Me.printNoSourceChangeFlg = True


        Dim data As Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData

        ' The print-number combo is refilled from fresh service data, then forced to a fixed value
        ' and locked, so the user cannot pick another entry after a size change.
        data = service.GetDataForPrintNo()
        service.SetPrintNoControl(data, Ucl420107M30P01V01_Value_02_021.cmbPrint_no)

        Ucl420107M30P01V01_Value_02_021.cmbPrint_no.SelectedValue = "SHITENRENKEI"
        ' Must follow the SelectedValue assignment, because SetBiz32 looks up the row for the
        ' value currently selected.
        SetBiz32()
        Ucl420107M30P01V01_Value_02_021.cmbPrint_no.Enabled = False
    End Sub

    ''' <summary>
    ''' Builds the label from the four code columns of the first PrintNoData row whose comprint_no
    ''' matches the combo's value.
    ''' </summary>
    Private Sub SetBiz32()
        Dim Lpc32_1 As String = String.Empty
        Dim Lpc32_2 As String = String.Empty
        Dim Lpc32_3 As String = String.Empty
        Dim Lpc32_4 As String = String.Empty

        If Me.service.PrintNoData IsNot Nothing Then
            If Ucl420107M30P01V01_Value_02_021.cmbPrint_no.SelectedValue IsNot Nothing Then
                ' The filter expression is built by string concatenation, with the selected value
                ' placed inside single quotes.
                Dim rows() As DataRow = Me.service.PrintNoData.Select("comprint_no = '" + Ucl420107M30P01V01_Value_02_021.cmbPrint_no.SelectedValue.ToString + "'")
                If rows.Length > 0 Then

                    Lpc32_1 = Core.ReplaceNullValueAsString(rows(0)("EntCod"), String.Empty)
                    Lpc32_2 = Core.ReplaceNullValueAsString(rows(0)("BesCod"), String.Empty)
                    Lpc32_3 = Core.ReplaceNullValueAsString(rows(0)("Dep001Cod"), String.Empty)
                    Lpc32_4 = Core.ReplaceNullValueAsString(rows(0)("Dep002Cod"), String.Empty)
                End If
            End If
        End If
        ' Only EntCod decides whether the label is shown. With an empty EntCod the label is blank
        ' even if the other codes are set. With EntCod "A", BesCod "B", empty Dep001Cod and
        ' Dep002Cod "D", the label reads "A-B--D".
        If Lpc32_1.Equals(String.Empty) Then
            Ucl420107M30P01V01_Value_121.lblBiz32.Text = String.Empty
        Else
            Ucl420107M30P01V01_Value_121.lblBiz32.Text = Lpc32_1 + "-" + Lpc32_2 + "-" + Lpc32_3 + "-" + Lpc32_4
        End If
    End Sub

    Private Sub btnSetshohin_cd_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim frm As SubNameSelForm = New SubNameSelForm(SubNameSelForm.DIALOG_TYPE.SHOHIN_CD)
        With Ucl420107M30P01V01_Value_151
            ' After a product code is chosen, its set-product rows are loaded into the grid. The
            ' panel's SetView runs whether or not the dialog returned OK.
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                .txtSetshohin_cd.Text = frm.RecodeData.code
                .lblSetshohin_nm.Text = frm.RecodeData.name
                Me.Ucl420107M30P01V01_Value_171.SetView(False)

                Dim getData As DataTable = Entity.T070GrpPdtMst.GetSetShohinData(Me.Ucl420107M30P01V01_Value_151.txtSetshohin_cd.Text)
                For Each row In getData.Rows
                    ' Rows with a blank tax_rate_kbn get the first key of the grid column's
                    ' DataMap, and an empty string is passed as the fallback when the map has no
                    ' keys. They are filled before binding so the grid shows the default at once.
                    If Utility.Core.ReplaceNullValueAsString(row.item("tax_rate_kbn"), "").Trim = "" Then
                        row.item("tax_rate_kbn") = Utility.Core.ReplaceNullValueAsString(Me.Ucl420107M30P01V01_Value_171.frgGrid.Cols("tax_rate_kbn").DataMap.Keys.Cast(Of Object)().ElementAtOrDefault(0), "")
                    End If
                Next
                Me.Ucl420107M30P01V01_Value_171.frgGrid.DataSource = getData

            End If
            .SetView()
        End With
    End Sub

    Private Sub btnTodoke_group_cd_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim frm As SubNameSelForm
        With Ucl420107M30P01V01_Value_141
            frm = New SubNameSelForm(SubNameSelForm.DIALOG_TYPE.TODOKE_GROUP_CD)
            ' The code and name change only on OK, and SetControls(False) is then applied to the
            ' delivery panel.
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                .txtTodoke_group_cd.Text = frm.RecodeData.code
                .lblTodoke_group_nm.Text = frm.RecodeData.name
                Ucl420107M30P01V01_Value_041.SetControls(False)
            End If

        End With
    End Sub

    Private Sub btnTodoke_kokyaku_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim frm As SubCliMstForm
        frm = New SubCliMstForm("2")
        Dim data As T070CliMst.ProductRow = Nothing
        ' data starts as Nothing and is read only after an OK result. This handler and the one
        ' below differ only in the argument given to SubCliMstForm and the panel that receives the
        ' customer, and both pass the record's kiji1 and kiji2 to the service.
        If frm.showSubDialog(data) = Windows.Forms.DialogResult.OK Then
            With Ucl420107M30P01V01_Value_041
                .SetKokyakuData(data)
                service.SetKiji(data.kiji1, data.kiji2)
            End With
        End If
    End Sub


    Private Sub btnGoirai_kokyaku_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim frm As SubCliMstForm
        frm = New SubCliMstForm("1")
        Dim data As T070CliMst.ProductRow = Nothing
        If frm.showSubDialog(data) = Windows.Forms.DialogResult.OK Then
            With Ucl420107M30P01V01_Value_05_021
                .SetKokyakuData(data)
                service.SetKiji(data.kiji1, data.kiji2)
            End With
        End If


    End Sub

    Private Sub RadioCheckChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    '   添付書類　=よねチェックされた場合
    Public Sub SetHikikaekin_syuyaku_kbn(ByVal sender As Object, ByVal e As EventArgs)
        Dim data As Entity.T070DTplpcPlnTrxHer.HeadRow
        ' Re-renders the _07_021 panel from the service's current head data.
        data = Me.service.GetData()
        Me.Ucl420107M30P01V01_Value_07_021.SetView(data)
    End Sub

    Private Sub chkGoirai_syuka_doitsu_kbn1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With Ucl420107M30P01V01_Value_05_021
            ' While the box is checked, the eight requester fields are disabled and copied once
            ' from the matching _121 fields. Later edits to the _121 fields are not mirrored, and
            ' unchecking re-enables the fields but keeps the copied values.
            If .chkGoirai_syuka_doitsu_kbn1.Checked Then
                .SetControlEnableForSyuka(False)

                'Start 20160317 88188 ゆうパック複数口機能の追加（基幹LPS）Ⅱ
                .txtGoirai_kokyaku_key_cd.Text = Me.Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_key_cd.Text
                .txtGoirai_kokyaku_tel.Text = Me.Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_tel.Text
                .txtGoirai_kokyaku_zip.Text = Me.Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_zip.Text
                .txtGoirai_kokyaku_adr1.Text = Me.Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_adr1.Text
                .txtGoirai_kokyaku_adr2.Text = Me.Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_adr2.Text
                .txtGoirai_kokyaku_adr3.Text = Me.Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku_adr3.Text
                .txtGoirai_kokyaku1_nm.Text = Me.Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku1_nm.Text
                .txtGoirai_kokyaku2_nm.Text = Me.Ucl420107M30P01V01_Value_121.txtSyuka_kokyaku2_nm.Text
                'End 20160317 88188 ゆうパック複数口機能の追加（基幹LPS）Ⅱ
            Else
                .SetControlEnableForSyuka(True)

            End If
        End With
    End Sub
#Region "フォーム共通制御"

    Private Sub TabControlEx1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlEx1.SelectedIndexChanged
        ' Only tab index 1 applies the template font from the current head data.
        If Me.TabControlEx1.SelectedIndex = 1 Then
            Dim data As Entity.T070DTplpcPlnTrxHer.HeadRow
            data = Me.service.GetData()
            fnc.SetTemplateViewFont(data)
        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        '画面クリア処理
        service.ClearView()
        ' Clearing returns the form to group 1 and applies that group's status.
        GroupID = 1
        fnc.SetGroupStatus(GroupID)
        'TemplateDataListを再度作成
        Dim data As DataTable = T070DTplpcPlnTrxHer.GetTemplateList("1", "07")
        ' The handler is detached while the template list is rebound, so rebinding does not run
        ' the template-selection logic. It is attached again before the index is set to -1, so
        ' that reset does reach the handler.
        RemoveHandler cmbTemplate.SelectedIndexChanged, AddressOf Me.cmbTemplate_SelectedIndexChanged
        cmbTemplate.DataSource = data
        AddHandler cmbTemplate.SelectedIndexChanged, AddressOf Me.cmbTemplate_SelectedIndexChanged
        TabControlEx1.SelectTab(0)
        MyBase.AcceptHeader = False
        cmbTemplate.SelectedIndex = -1

        ' フォーカス設定
        ScrollToControl(Ucl420107M30P01V01_Value_01_011.txtJyuchu_no)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim msgId As String
        Dim res As DialogResult
        Dim ret As Boolean

        '確認メッセージ
        msgId = "I0742010008"
        ' The second button, Cancel, is the default, so pressing Enter does not delete.
        res = MessageBox.Show(MessageManger.GetMessage(msgId, New String() {"入力テンプレートデータ"}), "情報", MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If res = Windows.Forms.DialogResult.OK Then
            'サービスを呼び出し、削除処理を行う
            ret = service.DeleteData()

            'DBへの登録が成功した場合、画面をクリアする
            If ret Then
                ' The form is cleared only when the service reports success. Otherwise the entered
                ' data stays for correction.
                btnClear_Click(Nothing, Nothing)
            End If
        End If

    End Sub

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Dim msgId As String
        Dim ret As Boolean
        Dim confirm As Boolean = False

        ' Group validation runs before any prompt, and a failure stops the save.
        If Me.CheckGroup() = False Then
            Exit Sub
        End If

        If SystemContext.AllowConfirmMsg Then
            '登録確認メッセージ
            Select Case ProcessMode
                Case 1
                    '追加
                    msgId = "I0742010009"
                    confirm = System.Windows.Forms.MessageBox.Show(MessageManger.GetMessage(msgId, New String() {"入力テンプレートデータ"}), _
                                                                   "情報", _
                                                                   MessageBoxButtons.OKCancel, _
                                                                   Windows.Forms.MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK

                Case 2
                    '更新
                    msgId = "I0742010010"
                    confirm = System.Windows.Forms.MessageBox.Show(MessageManger.GetMessage(msgId, New String() {"入力テンプレートデータ"}), _
                                                                   "情報", _
                                                                   MessageBoxButtons.OKCancel, _
                                                                   Windows.Forms.MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK

            End Select
        Else
            ' With prompts disabled the save runs at once. In a mode other than 1 or 2, ret stays
            ' False and the form is not cleared.
            confirm = True
        End If

        If confirm Then
            'サービスを呼び出し、登録処理を行う
            ret = False
            Select Case ProcessMode
                Case 1
                    '追加
                    ret = service.InsertData()
                Case 2
                    '更新
                    ret = service.UpdateData()
            End Select

            'DBへの登録が成功した場合、画面をクリアする
            If ret Then
                ' A successful insert or update clears the form through the same path as the Clear
                ' button.
                btnClear_Click(Nothing, Nothing)
            End If
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

#End Region

End Class
