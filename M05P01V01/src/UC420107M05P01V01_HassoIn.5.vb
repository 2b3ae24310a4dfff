' Provides the screen's event handlers and one override of the base control. Date buttons open a
' modal calendar and write the chosen date into a matching fixed-value box. SetExceptionFormData
' turns one composite fixed value into several base-class entries: session and target identities
' for one column, or fields looked up from a linkage table for another. Choosing a branch-linkage
' item turns the recipient entry fields on or off and clears the set left unused. A text filter
' and a code-picker dialog complete the class; the picker replaces the shared conditionData field
' each time it closes.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    ''' <summary>
    ''' Opens the calendar dialog modally and copies SelectDate into the target control only when
    ''' the dialog returns OK, so Cancel keeps the old value; Using disposes the form either way.
    ''' </summary>
    Private Sub SetYmdData(ByVal ymdControl As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx)
        Using frm As New SubDateForm
            If frm.ShowDialog = DialogResult.OK Then
                ymdControl.Value = frm.SelectDate
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Handles only two column names; for any other columnName this override writes nothing. Each
    ''' target field is written by a separate base call with the same filter, kubun, times and
    ''' tables, changing only the key and value.
    ''' </summary>
    Protected Overrides Sub SetExceptionFormData(ByVal filterName As String, ByVal ioKubun As String, ByVal columnName As String, _
                                                 ByVal detailInsertTime As Date, ByVal hojoInsertTime As Date, ByVal detailtable As DataTable, ByVal hojotable As DataTable, ByVal fixvalue As String, ByVal ParamArray inputvalues() As String)
        Dim splitValue As String()
        ' Returns True for an empty part, so Any(notContainsItem) = False means every
        ' comma-separated part has content.
        Dim notContainsItem As Func(Of String, Boolean) = Function(item) (String.IsNullOrEmpty(item))

        Select Case columnName
            Case "syuka_saki_toroku_name"
                ' A Nothing fixvalue becomes an empty string, which splits into one element and
                ' then fails the length test. For example, "M1,P1,U1" splits into three parts.
                splitValue = If(String.IsNullOrEmpty(fixvalue), String.Empty, fixvalue).Split(","c)
                ' Needs exactly three non-empty parts; "M1,P1" or "M1,,U1" write nothing at all.
                If splitValue.Length = 3 AndAlso splitValue.Any(notContainsItem) = False Then
                    Dim key As String = String.Empty
                    Dim value As String = String.Empty

                    ' The four moto_ keys come from the current SystemContext session, not from
                    ' fixvalue, so they are written whenever the split check passes.
                    key = "moto_commember_id"
                    value = Configuration.SystemContext.ComMemberID
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)
                    key = "moto_com_pc_id"
                    value = Configuration.SystemContext.ComPcID
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)
                    key = "moto_login_user_id"
                    value = Configuration.SystemContext.LoginUserID
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)
                    key = "moto_login_user_nm"
                    value = Configuration.SystemContext.LoginUserNM
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)

                    ' The saki_ keys take the three parts in order: member id, PC id, then login
                    ' user id.
                    key = "saki_com_member_id"
                    value = splitValue(0)
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)
                    key = "saki_com_pc_id"
                    value = splitValue(1)
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)
                    key = "saki_login_user_id"
                    value = splitValue(2)
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)
                    key = "saki_login_user_nm"
                    ' The user name is read from the drpSakiTorokuNm text at call time, not from
                    ' fixvalue. It is measured by LpcString with the Unicode encoding.
                    Dim typeLpcString As New Utility.LpcString(Me.drpSakiTorokuNm.Text, System.Text.Encoding.Unicode)
                    ' When LpcLength is over 70, substringB keeps the first 70 units; otherwise
                    ' the text is used unchanged.
                    If typeLpcString.LpcLength > 70 Then
                        value = typeLpcString.substringB(0, 70)
                    Else
                        value = typeLpcString.Text
                    End If
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)

                End If
            Case "shiten_renkei_data"
                ' Whitespace-only or empty values stop here before any split or lookup.
                If Utility.Core.IsNullOrWhiteSpace(fixvalue) Then
                    Exit Select
                End If
                splitValue = If(String.IsNullOrEmpty(fixvalue), String.Empty, fixvalue).Split(","c)
                ' Needs exactly two non-empty parts, which become the two arguments of the linkage
                ' lookup.
                If splitValue.Length = 2 AndAlso splitValue.Any(notContainsItem) = False Then
                    Dim t070Lnkage As New Entity.T070MemberBchShpLnkageDic
                    Dim resultTable As DataTable = Entity.T070MemberBchShpLnkageDic.GetT070MemberBchShpLnkageDicData(splitValue(0), splitValue(1))
                    ' A missing or empty result writes none of the ten entries below.
                    If resultTable Is Nothing OrElse resultTable.Rows.Count <= 0 Then
                        Exit Select
                    End If
                    ' Only the first returned row is used; any further rows are ignored.
                    Dim dr As DataRow = resultTable.Rows(0)
                    Dim key As String = String.Empty
                    Dim value As String = String.Empty

                    ' Each lookup column is copied to a differently named key. For example,
                    ' lin_shop_cd goes to syuka_iraisaki_tensho_cd, and the saki_ columns go to
                    ' syuka_kokyaku_ keys. DBNull.ToString gives an empty string, so null columns
                    ' are written as empty values.
                    key = "lin_shop_cop_cd"
                    value = dr("lin_shop_cop_cd").ToString
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)

                    key = "syuka_iraisaki_tensho_cd"
                    value = dr("lin_shop_cd").ToString
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)

                    key = "syuka_kokyaku_zip"
                    value = dr("saki_zip").ToString
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)

                    key = "syuka_kokyaku_adr1"
                    value = dr("saki_adr1").ToString
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)

                    key = "syuka_kokyaku_adr2"
                    value = dr("saki_adr2").ToString
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)

                    key = "syuka_kokyaku_adr3"
                    value = dr("saki_adr3").ToString
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)

                    key = "syuka_kokyaku1_nm"
                    value = dr("saki_nm1").ToString
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)

                    key = "syuka_kokyaku2_nm"
                    value = dr("saki_nm2").ToString
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)

                    key = "syuka_keisho_kbn"
                    value = dr("saki_keisho_kbn").ToString
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)

                    key = "syuka_kokyaku_tel"
                    value = dr("saki_tel").ToString
                    Call MyBase.SetExceptionFormData(filterName, ioKubun, key, detailInsertTime, hojoInsertTime, detailtable, hojotable, value)

                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each date button feeds its own Fix text box through SetYmdData; the handlers below differ
    ''' only in that target.
    ''' </summary>
    Private Sub btnHaisoyoteiddYmdFix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHaisoyoteiddYmdFix.Click
        SetYmdData(Me.txtHaisoyoteiddYmdFix)
    End Sub

    Private Sub btnSyukkaKigenYmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyukkaKigenYmd.Click
        SetYmdData(Me.txtSyukkaKigenYmdFix)
    End Sub

    Private Sub btnTochakuKigenYmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTochakuKigenYmd.Click
        SetYmdData(Me.txtTochakuKigenYmdFix)
    End Sub

    Private Sub btnHaitatsushiteiYmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHaitatsushiteiYmd.Click
        SetYmdData(Me.txtHaitatsushiteiYmdFix)
    End Sub

    Private Sub btnPlayYmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlayYmd.Click
        SetYmdData(Me.txtPlayYmdFix)
    End Sub

    Private Sub btnFukurosyukaYmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFukurosyukaYmd.Click
        SetYmdData(Me.txtFukurosyukaYmdFix)
    End Sub

    Private Sub btnSyukaYmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyukaYmd.Click
        SetYmdData(Me.txtSyukaYmdFix)
    End Sub

    Private Sub BtnOrderYMDFix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOrderYMDFix.Click
        SetYmdData(Me.TxtOrderYMDFix)
    End Sub

    Private Sub btnOkuriPrintYmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkuriPrintYmd.Click
        SetYmdData(Me.txtOkuriPrintYmdFix)
    End Sub

    Private Sub drpShitenRenkeiSentakuNm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles drpShitenRenkeiSentakuNm.SelectedIndexChanged
        ' isEnable is False only when shitenRenkeiKubun is "1" and an item past the first is
        ' selected. Index 0 or -1, or any other kubun, gives True. For example, kubun "1" with
        ' index 2 disables the fields. Equals is called on the field, so it must not be Nothing.
        Dim isEnable As Boolean = If(Me.shitenRenkeiKubun.Equals("1") AndAlso Me.drpShitenRenkeiSentakuNm.SelectedIndex > 0, False, True)

        ' The same flag drives every recipient input control and its Fix counterpart, so they are
        ' always enabled or disabled together.
        Me.txtSyukaKokyakuKeyCd.Enabled = isEnable
        Me.txtSyukaKokyakuKeyCdFix.Enabled = isEnable

        Me.txtSyukaRenkeiKbn.Enabled = isEnable
        Me.drpSyukaRenkeiKbn.Enabled = isEnable

        Me.txtLinShopCopCd.Enabled = isEnable
        Me.txtLinShopCopCdFix.Enabled = isEnable
        Me.txtSyukaIraisakiTenshoCd.Enabled = isEnable
        Me.txtSyukaIraisakiTenshoCdFix.Enabled = isEnable

        Me.txtSyukaKokyakuzip_1.Enabled = isEnable
        Me.txtSyukaKokyakuzip_2.Enabled = isEnable
        Me.txtSyukaKokyakuzipFix.Enabled = isEnable

        Me.txtSyukaKokyakuAdr1.Enabled = isEnable
        Me.txtSyukaKokyakuAdr1Fix.Enabled = isEnable
        Me.txtSyukaKokyakuAdr2.Enabled = isEnable
        Me.txtSyukaKokyakuAdr2Fix.Enabled = isEnable
        Me.txtSyukaKokyakuAdr3.Enabled = isEnable
        Me.txtSyukaKokyakuAdr3Fix.Enabled = isEnable

        Me.txtSyukaKokyaku1Nm.Enabled = isEnable
        Me.txtSyukaKokyaku1NmFix.Enabled = isEnable
        Me.txtSyukaKokyaku2Nm.Enabled = isEnable
        Me.txtSyukaKokyaku2NmFix.Enabled = isEnable
        Me.txtSyukaKeishoKbn.Enabled = isEnable

        Me.txtSyukaKokyakuTel_1.Enabled = isEnable
        Me.txtSyukaKokyakuTel_2.Enabled = isEnable
        Me.txtSyukaKokyakuTel_3.Enabled = isEnable
        Me.txtSyukaKokyakuTelFix.Enabled = isEnable

        ' Clears whichever set is being left unused. Enabling empties the Fix boxes; disabling
        ' empties the manual inputs. txtSyukaIraisakiTenshoCdFix is cleared in both branches.
        If isEnable Then
            Me.txtSyukaKokyakuKeyCdFix.Text = String.Empty
            Me.txtLinShopCopCdFix.Text = String.Empty
            Me.txtSyukaIraisakiTenshoCdFix.Text = String.Empty

            Me.txtSyukaKokyakuzipFix.Text = String.Empty

            Me.txtSyukaKokyakuAdr1Fix.Text = String.Empty
            Me.txtSyukaKokyakuAdr2Fix.Text = String.Empty
            Me.txtSyukaKokyakuAdr3Fix.Text = String.Empty

            Me.txtSyukaKokyaku1NmFix.Text = String.Empty
            Me.txtSyukaKokyaku2NmFix.Text = String.Empty

            Me.txtSyukaKokyakuTelFix.Text = String.Empty
        Else
            ' drpSyukaRenkeiKbn and txtSyukaKeishoKbn have no Fix box in the enable branch, so
            ' they are cleared only here.
            Me.txtSyukaKokyakuKeyCd.Text = String.Empty

            Me.txtSyukaRenkeiKbn.Text = String.Empty
            Me.drpSyukaRenkeiKbn.Text = String.Empty

            Me.txtLinShopCopCd.Text = String.Empty
            Me.txtSyukaIraisakiTenshoCd.Text = String.Empty
            Me.txtSyukaIraisakiTenshoCdFix.Text = String.Empty

            Me.txtSyukaKokyakuzip_1.Text = String.Empty
            Me.txtSyukaKokyakuzip_2.Text = String.Empty

            Me.txtSyukaKokyakuAdr1.Text = String.Empty
            Me.txtSyukaKokyakuAdr2.Text = String.Empty
            Me.txtSyukaKokyakuAdr3.Text = String.Empty

            Me.txtSyukaKokyaku1Nm.Text = String.Empty
            Me.txtSyukaKokyaku2Nm.Text = String.Empty
            Me.txtSyukaKeishoKbn.Text = String.Empty

            Me.txtSyukaKokyakuTel_1.Text = String.Empty
            Me.txtSyukaKokyakuTel_2.Text = String.Empty
            Me.txtSyukaKokyakuTel_3.Text = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Wired only to txtOkyakusamaKanriNoFix, and it filters only while that box's ImeMode is
    ''' Disable. An offending character empties the whole text rather than just removing that
    ''' character.
    ''' </summary>
    Private Sub txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOkyakusamaKanriNoFix.TextChanged
        Dim txt As TextBox = DirectCast(sender, TextBox)
        Try
            If txt.ImeMode = ImeMode.Disable Then
                Dim str As String = txt.Text
                ' In Shift_JIS a half-width character takes one byte and a full-width one takes
                ' two. So "A1" gives 2 chars and 2 bytes and is kept, while any full-width
                ' character makes the byte count larger and clears the box.
                If str.Length <> System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(str) Then
                    'ブランクにクリア（半角以外が入力された場合）
                    txt.Text = String.Empty
                Else
                    ' Text that passes the byte test is cleared if the validator rejects it as
                    ' half-width alphanumeric, symbol or space.
                    If jp.pelrora.LabelPrintClient.Z01I01V01.Utility.Validator.IsDigitOrLetterOrSymbolOrHalfSpace(str) = False Then
                        '入力された文字が半角英数記号以外である場合
                        txt.Text = String.Empty
                    End If
                End If
            End If
        Catch ex As Exception
            '何もしない（エラーも発生させない。）
        End Try
    End Sub

    ''' <summary>
    ''' Five code buttons share this handler; the clicked button's Id picks the code category shown
    ''' in the dialog.
    ''' </summary>
    Private Sub btnCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoiraiKeishoKbn.Click, btnTodokeKeishoKbn.Click, btnSyukaKeishoKbn.Click, btnHaitatsushiteiZonKbn.Click, btnSizeKbn.Click
        Dim fncBtn As FunctionButton = DirectCast(sender, FunctionButton)
        Dim codeCategory As String = String.Empty
        Dim codeName As String = String.Empty
        ' The three honorific buttons all map to category "10". An unlisted Id exits without
        ' opening the dialog and leaves conditionData untouched.
        Select Case fncBtn.Id
            Case btnHaitatsushiteiZonKbn.Id
                codeCategory = "8"
                codeName = "配達時間帯区分"
            Case btnSizeKbn.Id
                codeCategory = "9"
                codeName = "商品サイズ区分"
            Case btnTodokeKeishoKbn.Id, btnGoiraiKeishoKbn.Id, btnSyukaKeishoKbn.Id
                codeCategory = "10"
                codeName = "敬称区分"
            Case Else
                Exit Sub
        End Select
        ' The dialog receives the filter name, category, display name and the current
        ' conditionData, so earlier selections are passed back in.
        Using frm As New Frm420107M05P01V01_S05(Me.m_FilterNm, codeCategory, codeName, conditionData)
            frm.ShowDialog()
            ' ShowDialog's result is not checked, so conditionData is replaced by htData however
            ' the dialog was closed.
            conditionData = frm.htData
        End Using
    End Sub

End Class
