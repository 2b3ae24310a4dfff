' Validates and auto-fills rows in the product grid, and handles the form's close, keyboard, tab,
' template and focus-leave events. For the product code column, the code is trimmed and
' length-checked. A master lookup then fills the row, or, depending on a system control flag,
' opens a product dialog. Finally the grid is scanned for duplicate codes. The template handlers
' run CheckItem with ProcessMode1 set to 2 or 1 and IsEnterAction cleared, then lock the commember
' combobox and its keep buttons. Control_KeyDown raises IsEnterAction only for the group-code box,
' and only for the duration of the base handler.
Imports C1.Win.C1FlexGrid
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.M08P01V01

''' <summary>
'''  M30P01V01画面クラス
''' </summary>
''' <remarks></remarks>
Partial Public Class Frm420107M30P01V01_5
    Inherits BaseTempForm

#Region "グリッドの項目チェック"

    ''' <summary>
    ''' グリッドのセルの値を検証する
    ''' </summary>
    ''' <param name="argGrid">検証対象のグリッド</param>
    ''' <param name="argRow">行番号</param>
    ''' <param name="argCol">列番号</param>
    ''' <returns>True:検証OK、False：検証NG</returns>
    ''' <remarks></remarks>
    Protected Overrides Function CheckGridItem(ByVal argGrid As Object, ByVal argRow As Integer, ByVal argCol As Integer) As Boolean

        ' Rows below 1 are not treated as data rows and always pass; the duplicate scan further
        ' down also starts at row 1.
        If argRow < 1 Then Return True

        With Ucl420107M30P01V01_Value_171

            ' Only the columns listed below have checks; any other column falls through to the
            ' final Return True.
            Select Case .frgGrid.Cols(argCol).Name

                Case "shohin_cd"   '商品番号の桁替え入力
                    '① 依頼主商品マスタに存在しない商品コードを入力チェック
                    Dim dr As DataRow
                    ' Collects each non-empty code already seen during the duplicate scan, so a
                    ' repeat can be detected in one pass.
                    Dim list As New List(Of String)()
                    ' The trimmed value drives the blank test, the 20-character limit and the
                    ' master lookup, so "  A100 " counts as 4 characters; the cell itself keeps
                    ' the untrimmed text.
                    Dim shohin_cd As String = Core.ReplaceNullValueAsString(.frgGrid.Rows(argRow)(argCol), "").Trim
                    ' A row with neither code nor name counts as blank and is accepted without
                    ' lookup or duplicate check; an empty code with a name still goes through the
                    ' lookup path.
                    If shohin_cd = "" And DBHelper.GetString(.frgGrid.Rows(argRow).Item("shohin_nm")) = "" Then Return True

                    ' CHECK 20文字を超える場合、メッセージを表示します
                    If shohin_cd.Length > 20 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019016"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If


                    ' With m_IsCheckGroup set, checking stops after the length test, so no master
                    ' lookup, auto-fill or duplicate scan happens on this call.
                    If Me.m_IsCheckGroup = True Then
                        Return True
                    End If

                    ' On a hit, name, quantity, weight, unit price and tax-rate class are copied
                    ' from the master row, overwriting whatever the user typed in those cells.
                    dr = T070PdtMst.FindByPrimaryKeyNotSetShohin(shohin_cd, Nothing)
                    If Not dr Is Nothing Then
                        .frgGrid.Rows(argRow)("shohin_nm") = dr("shohin_nm")
                        .frgGrid.Rows(argRow)("shohin_suryo") = dr("shohin_suryo")
                        .frgGrid.Rows(argRow)("shohin_jyuryo") = dr("shohin_jyuryo")
                        .frgGrid.Rows(argRow)("shohin_tanka") = dr("shohin_tanka")
                        .frgGrid.Rows(argRow)("tax_rate_kbn") = Core.ReplaceNullValueAsString(dr("tax_rate_kbn"), "").Trim
                        ' When the master row has no tax-rate class, the first key of the column's
                        ' DataMap is used instead; if the map is empty, the cell stays blank.
                        If Core.ReplaceNullValueAsString(.frgGrid.Rows(argRow)("tax_rate_kbn"), "") = "" Then
                            If CType(.frgGrid.Cols("tax_rate_kbn"), RowCol).DataMap.Count > 0 Then
                                .frgGrid.Rows(argRow)("tax_rate_kbn") = Core.ReplaceNullValueAsString( _
                                    CType(CType(.frgGrid.Cols("tax_rate_kbn"), RowCol).DataMap.Keys(0), Object), "")
                            End If
                        End If

                    Else
                        '・SYSコントロールマスタ【Field16】が"1"の場合、メッセージ「商品番号が存在しません。入力し直して下さい。」を表示する。
                        Dim drSysControl As DataRow
                        ' Unknown code: the prompt appears only when the system control row exists
                        ' and its field16 is "1"; otherwise the typed code is kept and flow goes
                        ' on to the duplicate scan.
                        drSysControl = T070SysControl.FindByPrimaryKey()
                        If Not drSysControl Is Nothing AndAlso DBHelper.GetString(drSysControl("field16")) = "1" Then
                            Dim ms As DialogResult
                            ms = MessageBox.Show(MessageManger.GetMessage("I0742010009", "商品番号"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                            ' Cancel rejects the cell edit; OK opens the product dialog.
                            If ms = DialogResult.Cancel Then
                                Return False
                            Else
                                Dim result As DataTable
                                ' The dialog is pre-filled from the current row's values, and its
                                ' result comes back through the DataTable passed to showSubDialog.
                                Dim shohin_form As New Frm420107M08P01V01(1)
                                shohin_form.shohin_cd = DBHelper.GetString(.frgGrid.Rows(argRow)("shohin_cd"))
                                shohin_form.shohin_nm = DBHelper.GetString(.frgGrid.Rows(argRow)("shohin_nm"))
                                shohin_form.shohin_suryo = DBHelper.GetString(.frgGrid.Rows(argRow)("shohin_suryo"))
                                shohin_form.shohin_jyuryo = DBHelper.GetString(.frgGrid.Rows(argRow)("shohin_jyuryo"))
                                shohin_form.shohin_tanka = DBHelper.GetString(.frgGrid.Rows(argRow)("shohin_tanka"))
                                shohin_form.tax_rate_kbn = DBHelper.GetString(.frgGrid.Rows(argRow)("tax_rate_kbn")).Trim
                                shohin_form.setShohin = False
                                result = New DataTable
                                shohin_form.showSubDialog(result)
                                ' Only the first returned row is used; if the table is still
                                ' empty, the row keeps what was typed and the duplicate scan still
                                ' runs.
                                If result.Rows.Count > 0 Then
                                    .frgGrid.Rows(argRow)("shohin_cd") = result.Rows(0)("shohin_cd")
                                    .frgGrid.Rows(argRow)("shohin_nm") = result.Rows(0)("shohin_nm")
                                    .frgGrid.Rows(argRow)("shohin_suryo") = result.Rows(0)("shohin_suryo")
                                    .frgGrid.Rows(argRow)("shohin_jyuryo") = result.Rows(0)("shohin_jyuryo")
                                    .frgGrid.Rows(argRow)("shohin_tanka") = result.Rows(0)("shohin_tanka")
                                    .frgGrid.Rows(argRow)("tax_rate_kbn") = Core.ReplaceNullValueAsString(result.Rows(0)("tax_rate_kbn"), "").Trim
                                End If
                            End If
                        End If
                    End If

                    '② 商品コードの重複入力チェック
                    For i As Integer = 1 To .frgGrid.Rows.Count - 1
                        ' Every data row is scanned, the edited one included, using the raw
                        ' untrimmed cell text. For example, rows 1 and 3 both holding "A100" fail
                        ' at row 3, while "A100" and "A100 " count as different codes.
                        shohin_cd = Core.ReplaceNullValueAsString(.frgGrid.Rows(i)(argCol), "")
                        ' Empty codes are skipped, so several blank rows are never reported as
                        ' duplicates.
                        If shohin_cd = "" Then Continue For
                        If list.Contains(shohin_cd) Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019006"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        Else
                            list.Add(shohin_cd)
                        End If
                    Next
                Case "shohin_nm"  '商品名
                    ' CHECK 50バイトを超える場合、
                    Dim val As String = Core.ReplaceNullValueAsString(.frgGrid.Rows(argRow)("shohin_nm"), "")
                    ' The name limit is measured with Core.LpcLengthB rather than by character
                    ' count, unlike the other columns here.
                    If Core.LpcLengthB(val) > 50 Then   '50Byte

                        MessageBox.Show(MessageManger.GetMessage("E0742019016"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                Case "shohin_suryo"  '商品数量
                    Dim val As String = Core.ReplaceNullValueAsString(.frgGrid.Rows(argRow)("shohin_suryo"), "")
                    ' The limit is on the text length only, with no numeric parsing: "12345"
                    ' passes and "123456" fails.
                    If val.Length > 5 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019016"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                Case "shohin_jyuryo"   '商品重量
                    Dim val As String = Core.ReplaceNullValueAsString(.frgGrid.Rows(argRow)("shohin_jyuryo"), "")
                    ' Same text-length rule as quantity: at most 5 characters.
                    If val.Length > 5 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019016"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                Case "shohin_tanka"  '商品単価
                    Dim val As String = Core.ReplaceNullValueAsString(.frgGrid.Rows(argRow)("shohin_tanka"), "")
                    ' Unit price allows up to 7 characters of text, so "1234567" passes and
                    ' "12345678" fails.
                    If val.Length > 7 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019016"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                Case "shohin_kingaku"   '商品金額
                    Dim val As String = Core.ReplaceNullValueAsString(.frgGrid.Rows(argRow)("shohin_kingaku"), "")
                    ' The amount uses the same 7-character text limit as unit price.
                    If val.Length > 7 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019016"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
            End Select

        End With

        ' Reached when the row is below the data range or when no check above rejected the value.
        Return True

    End Function

#End Region

#Region "フォームの閉じる前のイベント"

    ''' <summary>
    ''' フォームの閉じる前イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm420107M30P01V01_5_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' On close, three SearchJisBridge routines are called in this order: ShrJIS_FinZip,
        ' ShrJIS_FinJis, then ShrJIS_EndZip.
        Z01I01V01.SearchJisBridge.ShrJIS_FinZip()
        Z01I01V01.SearchJisBridge.ShrJIS_FinJis()
        Z01I01V01.SearchJisBridge.ShrJIS_EndZip()

    End Sub

#End Region

#Region "Form_KeyDownイベント"

    Private Sub Frm420107M30P01V01_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Alt+A toggles the select-all checkbox and moves focus to it, but only while that
        ' checkbox is enabled; the Alt test masks the modifier bit out of KeyData.
        If e.KeyCode = Keys.A AndAlso (e.KeyData And Keys.Alt) = Keys.Alt AndAlso Ucl420107M30P01V01_Value_171.chkSelectAll.Enabled Then
            Ucl420107M30P01V01_Value_171.chkSelectAll.Checked = Not Ucl420107M30P01V01_Value_171.chkSelectAll.Checked
            Ucl420107M30P01V01_Value_171.chkSelectAll.Focus()
        End If
    End Sub

#End Region

#Region "TabControl Selecting"

    Private Sub TabControlEx1_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControlEx1.Selecting

        ' Switching to the tab at index 1 is cancelled until AcceptHeader is true; other tabs are
        ' never blocked here.
        If Not AcceptHeader AndAlso e.TabPageIndex = 1 Then
            e.Cancel = True
        End If
    End Sub

#End Region

    Private Sub cmbTemplate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbTemplate.KeyDown
        If (e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right) Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' テンプレートが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' An index of -1 means nothing is selected, so no check or locking is done.
        If cmbTemplate.SelectedIndex = -1 Then
            Return
        End If
        ' CheckItem runs while ProcessMode1 is 2; the reset to 0 at the end happens only after a
        ' successful check.
        Me.ProcessMode1 = 2
        ' 項目チェックを行う。
        Me.IsEnterAction = False
        If Not CheckItem(cmbTemplate) Then
            cmbTemplate.SetFocus()
            Return
        End If
        ' After a successful check, the commember combobox is frozen as a disabled simple box,
        ' keep-all is released and disabled, and its own keep button is pressed and disabled.
        Me.Ucl420107M30P01V01_Value_101.cmbMoto_commember_id.DropDownStyle = ComboBoxStyle.Simple
        Me.Ucl420107M30P01V01_Value_101.cmbMoto_commember_id.Enabled = False
        Me.Ucl420107M30P01V01_Keep_101.btnKeepAll.ToggleState = ToggleState.Normal
        Me.Ucl420107M30P01V01_Keep_101.btnKeepAll.Enabled = False
        Me.Ucl420107M30P01V01_Keep_101.btnMoto_commember_id.ToggleState = ToggleState.Pressed
        Me.Ucl420107M30P01V01_Keep_101.btnMoto_commember_id.Enabled = False
        Me.ProcessMode1 = 0
    End Sub

    ''' <summary>
    ''' 新規テンプレート作成
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnNewTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewTemplate.Click
        ' Same sequence as a template change, except that CheckItem runs with ProcessMode1 set to
        ' 1.
        Me.ProcessMode1 = 1
        ' 項目チェックを行う。
        Me.IsEnterAction = False
        If Not CheckItem(cmbTemplate) Then
            cmbTemplate.SetFocus()
            Return
        End If
        Me.Ucl420107M30P01V01_Value_101.cmbMoto_commember_id.DropDownStyle = ComboBoxStyle.Simple
        Me.Ucl420107M30P01V01_Value_101.cmbMoto_commember_id.Enabled = False
        Me.Ucl420107M30P01V01_Keep_101.btnKeepAll.ToggleState = ToggleState.Normal
        Me.Ucl420107M30P01V01_Keep_101.btnKeepAll.Enabled = False
        Me.Ucl420107M30P01V01_Keep_101.btnMoto_commember_id.ToggleState = ToggleState.Pressed
        Me.Ucl420107M30P01V01_Keep_101.btnMoto_commember_id.Enabled = False
        Me.ProcessMode1 = 0
    End Sub

    ''' <summary>
    '''  キー操作イベント
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Protected Overrides Sub Control_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' IsEnterAction is true only while the base handler processes keys from the group-code
        ' box, and it is cleared right after.
        If sender Is Ucl420107M30P01V01_Value_141.txtTodoke_group_cd Then
            Me.IsEnterAction = True
        End If
        MyBase.Control_KeyDown(sender, e)
        Me.IsEnterAction = False
    End Sub

    Private Sub Ucl420107M30P01V01_Value_14_txtTodoke_group_cd_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The check is wrapped in a delegate so that it can run later instead of inside the Leave
        ' event.
        Dim checkAction As MethodInvoker = Sub()
                                               CheckItem(Ucl420107M30P01V01_Value_141.txtTodoke_group_cd)
                                           End Sub

        ' BeginInvoke queues the check on the control's UI thread, so it runs after the Leave
        ' handling and focus change have finished.
        Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.BeginInvoke(checkAction)

    End Sub


#Region "フォーカスリーブの検証"

    ''' <summary>
    ''' フォーカスが他のコントロールに移る時のチェック
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Public Sub txtYmdChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The sender must implement IControlEx; its Id selects the branch, and only the
        ' delivery-date control is handled.
        Dim id As String = CType(sender, IControlEx).Id
        Select Case id
            Case Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Id
                ' IsTextChange is cleared before CheckItem runs, so one edit is checked once even
                ' if the event fires again.
                If Ucl420107M30P01V01_Value_01_011.IsTextChange Then
                    Ucl420107M30P01V01_Value_01_011.IsTextChange = False
                    CheckItem(sender)
                End If
                Exit Sub

        End Select

    End Sub

    ''' <summary>
    ''' ラべルチェック
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub CheckPrintLabel(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Label-related controls are passed straight to CheckItem; a sender that does not
        ' implement IControlEx makes the cast throw.
        Dim ctl As IControlEx = CType(sender, IControlEx)
        CheckItem(ctl)
    End Sub

#End Region

#Region "チェック処理 ▽▲▽▲▽"

#Region "指定場所 チェック処理"

    ''' <summary>
    ''' 指定場所 チェック処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub chkShiteibasyo_FlgChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' 指定場所 チェック処理
        service.ShiteibasyoCheck()
    End Sub

#End Region

#End Region

End Class
