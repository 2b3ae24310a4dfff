' Validates the fields of a file input/output definition form, fills grid combo columns from
' system code lists, lets the user pick a file through a dialog filtered by data format, and for
' Excel data reads the chosen workbook's sheet names into a combo. CheckItem overrides the base
' form's per-control check and returns False after showing a message box on the first failed rule.
' The file button handler decides the dialog filter and default extension from cboDataForm. When
' that value is "2" it also calls BindSheetNameComboData, which opens the workbook through Excel
' interop and then shuts Excel down. The combo helpers and InitializeGrid share the same code-list
' lookup, turning each row's CODE_NO and CONSTANT01 into value/display pairs.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>入出力ファイル定義</summary>
''' <remarks></remarks>
Partial Public Class Frm420107M05P01V01_F03
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

#Region "入力チェック"

    ''' <summary>
    ''' 個別入力チェック
    ''' </summary>
    ''' <param name="argControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function CheckItem(ByVal argControl As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx) As Boolean

        ' Dispatches on the Id of the control being checked. Each case validates only while its
        ' control is Enabled, and some also require Visible, so fields switched off for the
        ' current data format always pass. Any control with no matching case falls through to
        ' Return True.
        Select Case argControl.Id
            Case txtDataNm.Id    'フィルタ名
                If txtDataNm.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    ' This one field is read through Text, while every other field below is read
                    ' through Value.
                    CheckValue = txtDataNm.Text.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"フィルタ名"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

                    ' The duplicate-name lookup runs only in new mode, so editing an existing
                    ' definition may keep its own name. If the lookup returns any row, the name
                    ' counts as already registered and E0742019022 is shown with that name.
                    If (_mode = MODE_NEW) Then
                        'キーデータ存在チェック
                        Dim sigStgInpOupHer As DataTable = T070MstStgInpOupHer.GetMstStgInpOupHerDataByKey(txtDataNm.Value.ToString)
                        If (sigStgInpOupHer.Rows.Count > 0) Then
                            Dim message As String = MessageManger.GetMessage("E0742019022", New String() {txtDataNm.Value.ToString})
                            MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If
                End If
            Case cboFilterSbt.Id    'フィルタの種類
                If cboFilterSbt.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = cboFilterSbt.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"フィルタの種類"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
#Region "入力データ形式別"
            Case cboDataForm.Id    'データ形式
                If cboDataForm.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = cboDataForm.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"データ形式"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case cboHeaderUmu.Id    '列見出し
                If cboHeaderUmu.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = cboHeaderUmu.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"列見出し"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case txtColheaderLineCnt.Id    '列見出し行
                ' The header row count is checked only when it is both enabled and shown.
                If txtColheaderLineCnt.Enabled And txtColheaderLineCnt.Visible Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = txtColheaderLineCnt.Value.ToString()
                    ' Zero is rejected the same way as blank. A header row count of 0 gives the
                    ' same "required" message as an empty field.
                    If CheckValue = String.Empty OrElse txtColheaderLineCnt.Value = 0 Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"列見出し行"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case cboKaigyoKbn.Id    '改行文字
                If cboKaigyoKbn.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = cboKaigyoKbn.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"改行文字"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            ' The delimiter can come from this combo or from txtKugiriKbn below. Each control is
            ' checked under its own Enabled flag, and both report the same label.
            Case cboKugiriKbn.Id  '区切り文字
                If cboKugiriKbn.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = cboKugiriKbn.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"区切り文字"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case txtKugiriKbn.Id  '区切り文字
                If txtKugiriKbn.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = txtKugiriKbn.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"区切り文字"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case cboKakomiKbn.Id    '囲み文字
                If cboKakomiKbn.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = cboKakomiKbn.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"囲み文字"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
#End Region
#Region "ファイル参照"
            ' No rule is applied to the file path, so an empty or nonexistent path passes here.
            Case txtFilePath.Id   'ファイルパス
#End Region
#Region "入力データ形式別"

            Case cboCharSet.Id    '文字コード
                If cboCharSet.Enabled And cboCharSet.Visible Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = cboCharSet.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"文字コード"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            ' The enabled branch is empty, so the sheet name always passes, even when it is blank.
            Case cboSheetNm.Id    'シート名
                If cboSheetNm.Enabled Then

                End If
            ' No rule is applied to the data type.
            Case cboDataType.Id    'データ区分
#End Region
#Region "入力データ形式別"

            Case txtRecLen.Id    'レコード長
                If txtRecLen.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = txtRecLen.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"レコード長"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case txtKoteiPos.Id    '固定明細・開始位置
                If txtKoteiPos.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = txtKoteiPos.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"固定明細・開始位置"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case txtKoteiLen.Id   '固定明細・サイズ
                If txtKoteiLen.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = txtKoteiLen.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"固定明細・サイズ"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case txtKoteiReccnt.Id    '固定明細・明細数
                If txtKoteiReccnt.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = txtKoteiReccnt.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"固定明細・明細数"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                    ' For format codes "11" and "12" only, the detail count is capped at 30. For
                    ' example, with code "12" and a count of 31, E0742019119 is shown with the
                    ' format's display text and False is returned. A count of 30 passes. Other
                    ' format codes have no upper limit.
                    If cboFormatSbt.SelectedValue.ToString.Trim = "11" Or cboFormatSbt.SelectedValue.ToString.Trim = "12" Then
                        If (CInt(txtKoteiReccnt.Value.ToString)) > 30 Then
                            Dim message As String = MessageManger.GetMessage("E0742019119", New String() {cboFormatSbt.Text})
                            MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If
                End If
            Case txtKoteiItemcnt.Id    '固定明細・一明細項目数
                If txtKoteiItemcnt.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = txtKoteiItemcnt.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"固定明細・一明細項目数"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case txtRechPos.Id    '不定明細・開始位置
                If txtRechPos.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = txtRechPos.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"不定明細・開始位置"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case txtRechSize.Id    '不定明細・サイズ
                If txtRechSize.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = txtRechSize.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"不定明細・サイズ"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case txtRechKbn.Id   '不定明細・明細数
                If txtRechKbn.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = txtRechKbn.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"不定明細・明細数"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case txtRecbKbn.Id
                If txtRecbKbn.Enabled Then
                    '空欄チェック
                    Dim CheckValue As String
                    CheckValue = txtRecbKbn.Value.ToString()
                    If CheckValue = String.Empty Then
                        Dim message As String = MessageManger.GetMessage("E0742019030", New String() {"固定明細・一明細項目数"})
                        MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
#End Region

        End Select
        ' Reached when the control had no rule or all of its rules passed.
        Return True

    End Function

#End Region

#Region "グリッドデータコンボの設定"
    ''' <summary>
    ''' Gridのセル内のComboBoxを設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeGrid()
        ' Each grid column gets its cell editor here. format_kbn is built without a blank entry,
        ' so a value must be picked. hd_kbn and trim_kbn start with an empty choice, which lets
        ' those cells be left unset.
        frgGrid.Cols("auxinfo").ComboList = "..."
        frgGrid.Cols("format_kbn").DataMap = GetComboHash("16", False) '入力データの形式
        frgGrid.Cols("hd_kbn").DataMap = GetComboHash("17", True) '項目見出し
        frgGrid.Cols("trim_kbn").DataMap = GetComboHash("18", True) 'トリム
    End Sub

    ''' <summary>
    ''' コンボボックスのデータソースを設定するHashtableを取得する処理
    ''' </summary>
    ''' <param name="sysCodeId">システムコードＩＤ</param>
    ''' <param name="hasEmpty">先頭に空要素を追加する場合True</param>
    ''' <returns>設定内容のHashtable</returns>
    ''' <remarks></remarks>
    Private Overloads Function GetComboHash(ByVal sysCodeId As String, ByVal hasEmpty As Boolean) As Dictionary(Of String, String)
        ' Loads the code list for the given system code id. Each row becomes a pair: the key is
        ' the trimmed CODE_NO and the value is CONSTANT01, and null columns become empty strings.
        ' For example, a row with CODE_NO "1 " and CONSTANT01 "CSV" adds the pair "1" → "CSV".
        Dim sigLst As DataTable
        sigLst = T070SigStgMst.GetCodeList(sysCodeId)

        Dim ret As New Dictionary(Of String, String)
        ' Dictionary.Add throws on a duplicate key. The codes must therefore be unique after
        ' trimming. When hasEmpty is True, no row may also have a blank or null CODE_NO.
        If hasEmpty Then
            ret.Add("", "")
        End If
        For sig As Integer = 0 To sigLst.Rows.Count - 1
            ret.Add(Core.ReplaceNullValueAsString(sigLst.Rows(sig).Item("CODE_NO"), String.Empty).Trim, Core.ReplaceNullValueAsString(sigLst.Rows(sig).Item("CONSTANT01"), String.Empty))
        Next
        Return ret
    End Function

    ''' <summary>
    ''' コンボボックスのデータソースを設定するDropDownItemsを取得する処理
    ''' </summary>
    ''' <param name="sysCodeId">システムコードＩＤ</param>
    ''' <param name="hasEmpty">先頭に空要素を追加する場合True</param>
    ''' <returns>設定内容のHashtable</returns>
    ''' <remarks></remarks>
    Public Function GetComboItem(ByVal sysCodeId As String, ByVal hasEmpty As Boolean) As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDownItems
        ' Builds the same code/display pairs as GetComboHash, but into a DropDownItems for combo
        ' controls instead of a grid DataMap. The optional blank entry is placed first.
        Dim sigLst As DataTable
        sigLst = T070SigStgMst.GetCodeList(sysCodeId)

        Dim ret As New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDownItems
        If hasEmpty Then
            ret.Add("", "")
        End If
        For sig As Integer = 0 To sigLst.Rows.Count - 1
            ret.Add(Core.ReplaceNullValueAsString(sigLst.Rows(sig).Item("CODE_NO"), String.Empty).Trim, Core.ReplaceNullValueAsString(sigLst.Rows(sig).Item("CONSTANT01"), String.Empty))
        Next

        Return ret
    End Function
#End Region

#Region "ファイル操作イベント"
    ''' <summary>
    ''' 【ファイル参照】クリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnFilePath_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFilePath.Click

        '入力データ形式：Excel形式の場合、Excelのインストールチェック
        If IsExcelInstall = False AndAlso (DBHelper.GetString(cboDataForm.Value).Trim).Equals("2") Then

            ' Shown only when Excel format ("2") is selected and IsExcelInstall is False. The
            ' dialog is not opened, so the sheet-name lookup never tries to start Excel.
            MsgBox("Excelがインストールされていません。", MsgBoxStyle.Critical, "警告")

            Return
        End If

        Dim dr As DialogResult = DialogResult.None

        Dim path As String
        Dim filet As String
        ' The data format picks both the default extension and the filter. "1" allows csv/txt/all
        ' files, "2" allows xls/xlsx, and any other value, including blank, falls back to txt/all
        ' files.
        If DBHelper.GetString(cboDataForm.Value).Trim.Equals("1") Then
            path = "csv"
            filet = "CSV形式(*.csv)|*.csv|" + "テキストファイル(*.txt)|*.txt|" + "All Files (*.*)|*.*"
        ElseIf DBHelper.GetString(cboDataForm.Value).Trim.Equals("2") Then
            path = "xls"
            filet = "エクセル形式(*.xls,*.xlsx)|*.xls;*.xlsx"
        Else
            path = "txt"
            filet = "テキストファイル(*.txt)|*.txt|" + "All Files (*.*)|*.*"
        End If

        With cdlFilterPath
            .InitialDirectory = String.Empty
            ' With AddExtension off, the typed name is used exactly as entered, even when it has
            ' no extension.
            .AddExtension = False

            'Default ファイルの種類名称
            .DefaultExt = path
            .Multiselect = False
            .Filter = filet
            ' When _ioKbn is "2", the dialog accepts a file name that does not exist yet. For
            ' every other value, the chosen file must already exist.
            If _ioKbn = "2" Then
                .CheckFileExists = False
            End If

            dr = .ShowDialog(Me)
        End With

        ' Only OK or Yes takes the selection. Cancelling leaves both the path box and the sheet
        ' combo unchanged.
        Select Case dr
            Case DialogResult.OK, DialogResult.Yes

                ' For Excel format, the sheet combo is refilled from the chosen workbook before
                ' the path is stored. If reading fails, the combo ends up empty, but the path
                ' below is still set.
                If DBHelper.GetString(cboDataForm.Value).Trim.Equals("2") Then
                    'Choose file excel,Show sheetName
                    BindSheetNameComboData(cdlFilterPath.FileName)

                End If
                txtFilePath.Text = cdlFilterPath.FileName
            Case Else
        End Select
    End Sub
#End Region

#Region "[1]入出力区分が出力の際はシート名コンボの表示を行わない22.看過修正関連"
    ''' <summary>
    ''' Bind SheetName combobox data
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BindSheetNameComboData(ByVal fileName As String)

        ' Both references start as Nothing so the Finally block can tell how far setup got before
        ' an exception. Only objects that were actually created are closed and released.
        Dim ex As Excel.ApplicationClass = Nothing
        Dim wb As Excel.Workbook = Nothing

        'Sheet
        Dim sh As Excel.Worksheet
        Try
            ex = New Excel.ApplicationClass
            ex.DisplayAlerts = True

            ' The second argument is UpdateLinks. DisplayAlerts was set to True just before this,
            ' so Excel may still show its own prompts while the workbook opens.
            wb = ex.Workbooks.Open(fileName, True)

            ' The list is rebuilt from scratch with a leading blank entry, so a sheet can be left
            ' unselected. Sheet names follow the workbook's sheet order.
            Me.cboSheetNm.Items.Clear()
            Me.cboSheetNm.Items.Add("")  '空要素追加

            For Each sh In wb.Sheets
                'ComboBoxにSheet名を追加
                Me.cboSheetNm.Items.Add(sh.Name)
            Next sh
        Catch ex1 As Exception
            ' On any failure the list is cleared completely, including the blank entry, so no
            ' names from a previous file remain. The error text is then shown to the user.
            Me.cboSheetNm.Items.Clear()
            MessageBox.Show(ex1.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The workbook is closed without saving and released (when a COM object) before the application quits.
            ' Quitting first would leave this workbook reference pointing at a closed server.
            If Not wb Is Nothing Then
                wb.Close(False)
                If Marshal.IsComObject(wb) Then Marshal.ReleaseComObject(CObj(wb))
                wb = Nothing
            End If
            If Not ex Is Nothing Then
                ' Alerts are turned off before closing the remaining workbooks and quitting, so no
                ' save prompt can stop Excel from shutting down.
                ex.DisplayAlerts = False
                ex.Workbooks.Close()
                ex.Quit()
                If Marshal.IsComObject(ex) Then Marshal.ReleaseComObject(CObj(ex))
                ex = Nothing
            End If
            ' The Sheets collection and each worksheet from the loop are never released
            ' explicitly. Forcing a collection and waiting for finalizers lets their runtime
            ' callable wrappers be freed after Quit.
            GC.Collect()
            GC.WaitForPendingFinalizers()
        End Try
    End Sub
#End Region

End Class
