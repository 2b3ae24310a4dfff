' Supports an import-settings sub-form. It builds drop-down items from a code list read through
' Entity.T070SigStgMst, and it converts a numeric box's value and limits by a factor of 1000
' according to a code. Radio-button handlers switch which panels and error-path controls are
' enabled, and they clear the values tied to the mode being entered or left. Browse buttons go
' through OpenFileDialog and write a path only when one was chosen. Each delete button first asks
' a Yes/No question that defaults to No; only on Yes does it pass its grid to DeleteGridRowData or
' reset the condition fields through ClearJyokenSetting.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Partial Public Class Frm420107M05P01V01_F05
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

#Region "初期処理"
    '----------------------------------------------------------------------
    ' 機能　   : コンボアイテム取得
    ' 返り値　 : DropDownItems()
    ' 機能説明 : 指定のコードデータのコンボを取得する
    ' 　   　   : sysCodeId As String
    ' 　　   　 : 取得対象のシステムコードID
    ' 　　　　　: hasEmpty As Boolean
    ' 　　　　　: 先頭に空行を入れるかどうか、True:入れる、False:入れない
    '----------------------------------------------------------------------
    Public Function GetComboItem(ByVal sysCodeId As String, ByVal hasEmpty As Boolean) As DropDownItems
        Dim dt As DataTable

        ' The DataTable returned for the given code ID drives the loop below, one drop-down item
        ' per row, in the order the rows arrive.
        dt = Entity.T070SigStgMst.GetCodeList(sysCodeId) ' DBより取得

        Dim di As New DropDownItems

        ' When hasEmpty is True, the first item has an empty value and empty text so the combo can
        ' show no choice. The code rows then start at index 1 instead of 0.
        If hasEmpty Then
            di.Add("", "")      ' ブランクレコードを追加
        End If

        For i As Integer = 0 To dt.Rows.Count - 1
            ' CODE_NO is trimmed and passed first, while CONSTANT01 is passed untrimmed second.
            ' String.Empty is given as the fallback for a null cell, so a row with a null CODE_NO
            ' produces an empty first argument, just like the blank record.
            di.Add(Utility.Core.ReplaceNullValueAsString(dt.Rows(i).Item("CODE_NO"), String.Empty).Trim(), Utility.Core.ReplaceNullValueAsString(dt.Rows(i).Item("CONSTANT01"), String.Empty))
        Next

        Return di

    End Function

    ''' <summary>
    '''   ユーザー設定重量単位変換処理
    ''' </summary>
    Private Sub SetWeightUnitComboValue(ByVal val As Object, ByVal txtCnd As Controls.EditNumber)
        Dim work As String

        'NULLの場合は処理終了
        If val Is Nothing Then Exit Sub
        ' Code "1" or "2" reshapes the box. Any other code, including one that reads as empty,
        ' leaves the limits and text untouched.
        work = Priralor.Connection.DBHelper.GetString(val)

        If work = "1" Or work = "2" Then
            ' The current text is read before the limits change, so the conversion works on the
            ' number the user last saw.
            Dim weightUnit As Decimal = Priralor.Connection.DBHelper.GetDecimal(txtCnd.Text)

            If work = "1" Then
                '値が存在するかチェック
                txtCnd.DecMaxValue = 9
                txtCnd.DecMinValue = 0
                txtCnd.DecPlaces = 3
                ' A value that is not above zero keeps its text; only the limits and decimal
                ' places are switched.
                If weightUnit > 0 Then
                    txtCnd.Text = (weightUnit / 1000).ToString
                End If

            Else
                '値が存在するかチェック
                txtCnd.DecMaxValue = 9999
                txtCnd.DecMinValue = 0
                txtCnd.DecPlaces = 0
                If weightUnit > 0 Then
                    ' The "0" format rounds away any fraction left after multiplying. Example: 2.5
                    ' becomes "2500", while 0.0004 gives 0.4, which becomes "0".
                    txtCnd.Text = (weightUnit * 1000).ToString("0")
                End If

            End If

        End If

    End Sub

#End Region

#Region "共通処理"
    Private Function OpenFileDialog() As String
        Dim dlgRslt As DialogResult = DialogResult.None

        ' The same cdlFilterPath component is reused by all three browse buttons, so these
        ' settings are reapplied on every call.
        With cdlFilterPath
            .InitialDirectory = ""
            .AddExtension = False               '拡張子を自動付与しない
            .DefaultExt = "txt"                 '拡張子
            .Multiselect = False                '1ファイル選択
            ' Only .txt files are listed, and with AddExtension off, a typed name is returned
            ' exactly as entered.
            .Filter = "TXT形式(*.txt)|*.txt"
            dlgRslt = .ShowDialog(Me)
        End With

        ' Yes is accepted as well as OK. Any other result, such as Cancel, returns String.Empty,
        ' which the browse handlers treat as "keep the current path".
        Select Case dlgRslt
            Case Windows.Forms.DialogResult.OK, Windows.Forms.DialogResult.Yes
                OpenFileDialog = cdlFilterPath.FileName
            Case Else
                OpenFileDialog = String.Empty
        End Select

    End Function

#End Region

#Region "取込内容の選択"

    '----------------------------------------------------------------------
    ' 機能　   : CheckedChanged
    ' 機能説明 : ラジオボタンのCheckedChanged事象
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub optType1n_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optType1n.CheckedChanged
        ' Selecting this option enables pnlType1n and disables it when the option is cleared.
        pnlType1n.Enabled = optType1n.Checked
        pnlType11.Enabled = optType1n.Enabled = False

        ' Entering this mode empties the five destination grids, keeping each one's row 0 through
        ' DelGridRows.
        If optType1n.Checked = True Then
            DelGridRows(frgDestComprintNo)
            DelGridRows(frgDestHoreiSbt)
            DelGridRows(frgDestMotoChakuSbt)
            DelGridRows(frgDestSecSbt)
            DelGridRows(frgDestYubinSbt)
        End If
    End Sub

    '----------------------------------------------------------------------
    ' 機能　   : CheckedChanged
    ' 機能説明 : ラジオボタンのCheckedChanged事象
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub optType11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optType11.CheckedChanged
        ' pnlType1n is disabled while optType11 is checked.
        pnlType1n.Enabled = optType11.Checked = False
        pnlType11.Enabled = optType11.Enabled

        ' Entering this mode discards the three sets of limit, destination text and combo values,
        ' along with the rows of frgGrid_1n.
        If optType11.Checked = True Then
            Call ClearJyuryoSetting()
        End If

    End Sub

    ''' <summary>
    ''' Resets all three numbered sets of weight limit, count limit, destination number and four
    ''' destination combos by emptying their text. It then removes the rows of frgGrid_1n, keeping
    ''' row 0. Nothing is written back to stored settings here.
    ''' </summary>
    Private Sub ClearJyuryoSetting()

        txtWeightLimit_1.Text = String.Empty
        txtWeightLimit_2.Text = String.Empty
        txtWeightLimit_3.Text = String.Empty
        txtCntLimit_1.Text = String.Empty
        txtCntLimit_2.Text = String.Empty
        txtCntLimit_3.Text = String.Empty
        txtDestComprintNo_1.Text = String.Empty
        txtDestComprintNo_2.Text = String.Empty
        txtDestComprintNo_3.Text = String.Empty
        cboDestHoreiSbt_1.Text = String.Empty
        cboDestHoreiSbt_2.Text = String.Empty
        cboDestHoreiSbt_3.Text = String.Empty
        cboDestMotoChakuSbt_1.Text = String.Empty
        cboDestMotoChakuSbt_2.Text = String.Empty
        cboDestMotoChakuSbt_3.Text = String.Empty
        cboDestSecSbt_1.Text = String.Empty
        cboDestSecSbt_2.Text = String.Empty
        cboDestSecSbt_3.Text = String.Empty
        cboDestYubinSbt_1.Text = String.Empty
        cboDestYubinSbt_2.Text = String.Empty
        cboDestYubinSbt_3.Text = String.Empty

        '郵便種区分,配送時間帯,元着区分,不在区分,宛先コンプリントNoのセルをクリア
        DelGridRows(frgGrid_1n)

    End Sub

    '   グリッドの行を削除する
    Private Sub DelGridRows(ByVal argGrid As Controls.FlexGridEx)
        Dim rowIdx As Integer

        With argGrid
            ' Rows are removed from the last one down to row 1, so removing a row never shifts an
            ' index still to be visited. Row 0 is never removed, so a grid holding only row 0 is
            ' left as it is.
            For rowIdx = .Rows.Count - 1 To 1 Step -1
                .Rows.Remove(rowIdx)
            Next
        End With
    End Sub

#End Region

#Region "ボタン処理"

    '----------------------------------------------------------------------
    ' 機能　   : Click
    ' 機能説明 : 閉じるボタンクリック
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Button2 makes No the default, so pressing Enter keeps the form open; only an explicit
        ' Yes closes it.
        If MessageBox.Show(MessageManger.GetMessage("I0742010014"), "確認", MessageBoxButtons.YesNo, _
           MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Me.Close()

    End Sub

    '----------------------------------------------------------------------
    ' 機能　   : Click
    ' 機能説明 : 削除ボタンクリック
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' The confirmation names the import conditions. On Yes, all three patterns' condition
        ' fields are reset by ClearJyokenSetting.
        If MessageBox.Show(MessageManger.GetMessage("I0742010008", "取込条件"), "確認", MessageBoxButtons.YesNo, _
            MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Call ClearJyokenSetting()

    End Sub

#End Region

#Region "取込条件"

    '----------------------------------------------------------------------
    ' 機能　   : CheckedChanged
    ' 機能説明 : ラジオボタンのCheckedChanged事象
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub optJokenUnused_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optJokenUnused.CheckedChanged

        ' The condition group box is disabled while optJokenUnused is checked, so its fields
        ' cannot be edited in that mode.
        gpbTorikomiJoken.Enabled = Not optJokenUnused.Checked

    End Sub

    '----------------------------------------------------------------------
    ' 機能　   : CheckedChanged
    ' 機能説明 : ラジオボタンのCheckedChanged事象
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub optJokenUsed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optJokenUsed.CheckedChanged

        ' Selecting optJokenUsed enables the condition group box.
        gpbTorikomiJoken.Enabled = optJokenUsed.Checked

        ' This runs on every change of optJokenUsed, both when it becomes checked and when it is
        ' cleared, so switching either way discards the typed limits and paths.
        Call ClearJyokenSetting()

    End Sub

    ''' <summary>
    ''' For each of the three patterns, this empties the count and weight limits and the error file
    ''' path, and checks the D option. When a D option was not already checked, checking it raises
    ''' its handler, which disables that pattern's path box and browse button.
    ''' </summary>
    Private Sub ClearJyokenSetting()

        '   パターン１の設定保持項目クリア
        txtCndCntLimit_1.Text = String.Empty
        txtCndWeightLimit_1.Text = String.Empty
        optImpExceptionSbt_D_1.Checked = True
        txtErrFileFullPath_1.Text = String.Empty

        '   パターン２の設定保持項目クリア
        txtCndCntLimit_2.Text = String.Empty
        txtCndWeightLimit_2.Text = String.Empty
        optImpExceptionSbt_D_2.Checked = True
        txtErrFileFullPath_2.Text = String.Empty

        '   パターン３の設定保持項目クリア
        txtCndCntLimit_3.Text = String.Empty
        txtCndWeightLimit_3.Text = String.Empty
        optImpExceptionSbt_D_3.Checked = True
        txtErrFileFullPath_3.Text = String.Empty

    End Sub

    ''' <summary>
    ''' The U and D handlers of one pattern set the same two controls. The path box and browse
    ''' button are enabled only while U is checked, and both handlers firing on a switch give the
    ''' same result.
    ''' </summary>
    Private Sub optImpExceptionSbt_U_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optImpExceptionSbt_U_1.CheckedChanged

        txtErrFileFullPath_1.Enabled = optImpExceptionSbt_U_1.Checked
        btnErrFileFullPath_1.Enabled = optImpExceptionSbt_U_1.Checked

    End Sub

    Private Sub optImpExceptionSbt_U_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optImpExceptionSbt_U_2.CheckedChanged

        txtErrFileFullPath_2.Enabled = optImpExceptionSbt_U_2.Checked
        btnErrFileFullPath_2.Enabled = optImpExceptionSbt_U_2.Checked

    End Sub

    Private Sub optImpExceptionSbt_U_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optImpExceptionSbt_U_3.CheckedChanged

        txtErrFileFullPath_3.Enabled = optImpExceptionSbt_U_3.Checked
        btnErrFileFullPath_3.Enabled = optImpExceptionSbt_U_3.Checked

    End Sub

    Private Sub optImpExceptionSbt_D_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optImpExceptionSbt_D_1.CheckedChanged

        txtErrFileFullPath_1.Enabled = Not optImpExceptionSbt_D_1.Checked
        btnErrFileFullPath_1.Enabled = Not optImpExceptionSbt_D_1.Checked

    End Sub

    Private Sub optImpExceptionSbt_D_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optImpExceptionSbt_D_2.CheckedChanged

        txtErrFileFullPath_2.Enabled = Not optImpExceptionSbt_D_2.Checked
        btnErrFileFullPath_2.Enabled = Not optImpExceptionSbt_D_2.Checked

    End Sub

    Private Sub optImpExceptionSbt_D_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optImpExceptionSbt_D_3.CheckedChanged

        txtErrFileFullPath_3.Enabled = Not optImpExceptionSbt_D_3.Checked
        btnErrFileFullPath_3.Enabled = Not optImpExceptionSbt_D_3.Checked

    End Sub

    ''' <summary>
    ''' The chosen file becomes pattern 1's error file path.
    ''' </summary>
    Private Sub btnErrFileFullPath_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErrFileFullPath_1.Click

        Dim errFlPath As String

        errFlPath = OpenFileDialog()
        ' A cancelled dialog gives String.Empty, so the existing path stays instead of being
        ' blanked.
        If Not errFlPath = String.Empty Then
            txtErrFileFullPath_1.Text = errFlPath
        End If

    End Sub

    Private Sub btnErrFileFullPath_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErrFileFullPath_2.Click
        Dim errFlPath As String

        ' This is the same flow as pattern 1, writing into pattern 2's path box.
        errFlPath = OpenFileDialog()
        If Not errFlPath = String.Empty Then
            txtErrFileFullPath_2.Text = errFlPath
        End If

    End Sub

    Private Sub btnErrFileFullPath_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErrFileFullPath_3.Click
        Dim errFlPath As String

        ' This is the same flow as pattern 1, writing into pattern 3's path box.
        errFlPath = OpenFileDialog()
        If Not errFlPath = String.Empty Then
            txtErrFileFullPath_3.Text = errFlPath
        End If

    End Sub

#End Region

#Region "ファイル取込項目"

    '----------------------------------------------------------------------
    ' 機能　   : Click
    ' 機能説明 : 削除ボタンクリック
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub btnDeleteType1n_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteType1n.Click

        ' On Yes, the rows of frgGrid_1n are handed to DeleteGridRowData.
        If MessageBox.Show(MessageManger.GetMessage("I0742010008", "ファイル取込項目"), "確認", MessageBoxButtons.YesNo, _
           MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Call DeleteGridRowData(frgGrid_1n)

    End Sub

    '----------------------------------------------------------------------
    ' 機能　   : Click
    ' 機能説明 : クリアボタンクリック
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub btnClearType1n_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearType1n.Click

        ' Only the three sets of values are emptied, and no confirmation is asked. Unlike
        ' ClearJyuryoSetting, this leaves the rows of frgGrid_1n in place.
        txtCntLimit_1.Text = String.Empty
        txtWeightLimit_1.Text = String.Empty
        cboDestYubinSbt_1.Text = String.Empty
        cboDestHoreiSbt_1.Text = String.Empty
        cboDestMotoChakuSbt_1.Text = String.Empty
        cboDestSecSbt_1.Text = String.Empty
        txtDestComprintNo_1.Text = String.Empty

        txtCntLimit_2.Text = String.Empty
        txtWeightLimit_2.Text = String.Empty
        cboDestYubinSbt_2.Text = String.Empty
        cboDestHoreiSbt_2.Text = String.Empty
        cboDestMotoChakuSbt_2.Text = String.Empty
        cboDestSecSbt_2.Text = String.Empty
        txtDestComprintNo_2.Text = String.Empty

        txtCntLimit_3.Text = String.Empty
        txtWeightLimit_3.Text = String.Empty
        cboDestYubinSbt_3.Text = String.Empty
        cboDestHoreiSbt_3.Text = String.Empty
        cboDestMotoChakuSbt_3.Text = String.Empty
        cboDestSecSbt_3.Text = String.Empty
        txtDestComprintNo_3.Text = String.Empty

    End Sub

#End Region

#Region "取込内容の選択"

    '----------------------------------------------------------------------
    ' 機能　   : Click
    ' 機能説明 : 削除ボタンクリック
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub btnDeleteType11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteType11.Click

        ' This uses the same message argument as btnDeleteType1n_Click. On Yes, the five
        ' destination grids, which optType1n_CheckedChanged empties through DelGridRows, are
        ' handed one by one to DeleteGridRowData.
        If MessageBox.Show(MessageManger.GetMessage("I0742010008", "ファイル取込項目"), "確認", MessageBoxButtons.YesNo, _
           MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Call DeleteGridRowData(frgDestYubinSbt)
        Call DeleteGridRowData(frgDestHoreiSbt)
        Call DeleteGridRowData(frgDestMotoChakuSbt)
        Call DeleteGridRowData(frgDestSecSbt)
        Call DeleteGridRowData(frgDestComprintNo)

    End Sub

#End Region

#Region "ユーザーの変換"

    '----------------------------------------------------------------------
    ' 機能　   : Click
    ' 機能説明 : 削除ボタンクリック
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub btnDeleteUserChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteUserChange.Click

        ' The confirmation names the user conversion. Only frgUserChange is handed to
        ' DeleteGridRowData.
        If MessageBox.Show(MessageManger.GetMessage("I0742010008", "ユーザーの変換"), "確認", MessageBoxButtons.YesNo, _
           MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Call DeleteGridRowData(frgUserChange)

    End Sub

#End Region

#Region "配達時間帯の変換"

    '----------------------------------------------------------------------
    ' 機能　   : Click
    ' 機能説明 : 削除ボタンクリック
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub btnDeleteTimeChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteTimeChange.Click

        ' The confirmation names the delivery time-slot conversion. Only frgTimeChange is handed
        ' to DeleteGridRowData.
        If MessageBox.Show(MessageManger.GetMessage("I0742010008", "配達時間帯の変換"), "確認", MessageBoxButtons.YesNo, _
           MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Call DeleteGridRowData(frgTimeChange)

    End Sub

#End Region

#Region "サイズの変換"

    '----------------------------------------------------------------------
    ' 機能　   : Click
    ' 機能説明 : 削除ボタンクリック
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub btnDeleteSizeChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteSizeChange.Click

        ' The confirmation names the size conversion. Only frgSizeChange is handed to
        ' DeleteGridRowData.
        If MessageBox.Show(MessageManger.GetMessage("I0742010008", "サイズの変換"), "確認", MessageBoxButtons.YesNo, _
            MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Call DeleteGridRowData(frgSizeChange)

    End Sub

#End Region

#Region "敬称の変換"

    '----------------------------------------------------------------------
    ' 機能　   : Click
    ' 機能説明 : 削除ボタンクリック
    ' 　   　   : sender : Object, e : EventArgs
    '----------------------------------------------------------------------
    Private Sub btnDeleteKeishoChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteKeishoChange.Click

        ' The confirmation names the honorific conversion. Only frgKeishoChange is handed to
        ' DeleteGridRowData.
        If MessageBox.Show(MessageManger.GetMessage("I0742010008", "敬称の変換"), "確認", MessageBoxButtons.YesNo, _
            MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Call DeleteGridRowData(frgKeishoChange)

    End Sub

#End Region

#Region "タブ"

    Private Sub tabMain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabMain.SelectedIndexChanged
        ' btnDelete, which resets the import conditions, is visible only while the tab at index 2
        ' is selected. Indexes count from zero, so that is the third tab.
        btnDelete.Visible = (tabMain.SelectedIndex = 2)
    End Sub

#End Region

#Region "単位選択用"
    Private Sub cboWeightUnit_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cboWeightUnit_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cboWeightUnit_3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

#End Region

End Class
