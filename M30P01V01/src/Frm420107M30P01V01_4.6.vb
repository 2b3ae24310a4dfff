Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Util
Imports jp.pelrora.LabelPrintClient.Z01I01V01

Partial Public Class Frm420107M30P01V01_4
    Inherits BaseTempForm

    ''' <summary>
    ''' Handle when tap is saving:
    ''' If i don't check the condition AcceptHeader in this case then
    ''' after i stopped the confirmation process when btnSave_Click and current page tap is 2
    ''' then i press Save button again, this form will hide.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TabControlEx1_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) _
        Handles TabControlEx1.Selecting

        ' Only the second tab (index 1) is blocked, and only until the header is accepted.
        ' Other tabs can always be selected.
        If Me.AcceptHeader OrElse e.TabPageIndex <> 1 Then
            Return
        End If

        ' The switch is cancelled without showing any message.
        e.Cancel = True
        ''↓↓NOT SET MESSAGE HERE↓↓
    End Sub

    Private Sub Frm420107M30P01V01_4_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) _
        Handles Me.FormClosed

        ' Closing the form shuts down the address lookup.
        SearchJisBridge.ShrJIS_FinZip()
        SearchJisBridge.ShrJIS_FinJis()
        SearchJisBridge.ShrJIS_EndZip()
    End Sub

    ''' <summary>
    ''' Press Key Down Event in Combobox 1
    ''' </summary>
    ''' <param name="sender">ComboBox Object</param>
    ''' <param name="e">The EventArg</param>
    ''' <remarks>Fix Mantis 0002401</remarks>
    Private Sub cmbTemplate_KeyDown(ByVal sender As Object, _
                                        ByVal e As System.Windows.Forms.KeyEventArgs) _
                                            Handles cmbTemplate.KeyDown
        ' Left and Right are left unhandled so they go on to normal key processing.
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Template List Combobox Changed
    ''' </summary>
    ''' <remarks>Fix Mantis 0002308</remarks>
    Private Sub cmbTemplate_SelectedIndexChanged(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs)
        ' An index of -1 means nothing is selected, so there is no template to load.
        If cmbTemplate.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' Mode 2 marks a template load and mode 1 marks a save. The mode is set only while
        ' CheckItem runs and is put back to 0 afterwards, whether the check passes or fails.
        ProcessMode1 = 2
        IsEnterAction = False
        If Not CheckItem(cmbTemplate) Then
            cmbTemplate.SetFocus()
        End If
        ProcessMode1 = 0
    End Sub

    ''' <summary>
    ''' Save a template to DB
    ''' </summary>
    ''' <remarks>Fix Mantis 0002307</remarks>
    Private Sub btnNewTemplate_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles btnNewTemplate.Click
        ProcessMode1 = 1
        ''Reset Flag Enter
        IsEnterAction = False
        If Not CheckItem(cmbTemplate) Then
            cmbTemplate.SetFocus()
        End If
        ProcessMode1 = 0
    End Sub

    Protected Overrides Sub Control_KeyDown(ByVal sender As Object, _
                                            ByVal e As System.Windows.Forms.KeyEventArgs)
        ' IsEnterAction is true only while the base key handling runs for the delivery group
        ' code box. It is reset right after, so a later check from Leave sees it as false.
        If sender Is Ucl420107M30P01V01_Value_141.txtTodoke_group_cd Then
            IsEnterAction = True
        End If
        MyBase.Control_KeyDown(sender, e)
        IsEnterAction = False
    End Sub

    Private Sub Ucl420107M30P01V01_Value_14_txtTodoke_group_cd_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' BeginInvoke queues the check to run after this Leave handler returns, so the focus
        ' change is finished before CheckItem runs.
        Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.BeginInvoke(New Windows.Forms.MethodInvoker( _
             Sub()
                 CheckItem(Ucl420107M30P01V01_Value_141.txtTodoke_group_cd)
             End Sub))
    End Sub

    ''' <summary>
    ''' integrated event handler for assessing item check on event of CHANGED (ENTER) [2]
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>fix mantis 0002775</remarks>
    Public Sub txtYmdChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Senders other than the delivery date box are ignored.
        Select Case (CType(sender, IControlEx)).Id

            Case (Ucl420107M30P01V01_Value_01_021.txtHaisoyoteidd_ymd).Id
                ' The check runs only when the date text has changed. The flag is cleared
                ' before CheckItem, so a failed check is not run again until the text changes
                ' again.
                If Not Ucl420107M30P01V01_Value_01_021.IsTextChange Then Return
                Ucl420107M30P01V01_Value_01_021.IsTextChange = False

                If Not CheckItem(CType(sender, IControlEx)) Then Return

        End Select

    End Sub
    ''' <summary>
    ''' Set Print meisaiNo
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>NA</remarks>
    Public Sub RadioPrintNoCheckChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        service.SetPrintNoCheck()
    End Sub
    ''' <summary>
    ''' Set Shiteibasyo Flg
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>NA</remarks>
    Public Sub chkShiteibasyo_FlgChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        service.ShiteibasyoCheck()
    End Sub
    ''' <summary>
    ''' Set Atsusa kbn
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>NA</remarks>
    Public Sub cmbAtsusa_kbnChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        service.AtsusaCheck()
    End Sub

End Class
