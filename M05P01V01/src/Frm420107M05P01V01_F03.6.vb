' Handles one part of a sub-form that maps fields to source columns in a grid, opens detail
' dialogs for those mappings, and shows a preview of the result. The grid's bound DataTable is the
' shared state: BindAuxData writes set_value_val and auxinfo into it from m_AuxData, and
' btnPreview_Click reads them back to build the preview rows. _ioKbn decides throughout whether
' the F04 dialog ("1") or the F06 dialog (any other value) is used, and only the F06 path rebuilds
' the auxiliary summary. conditionData holds the condition tables that the condition dialog edits
' and that the weight-unit handler rescales in place, with tmpunit recording the unit already
' applied.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Partial Public Class Frm420107M05P01V01_F03
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    ''' <summary>
    ''' Rebuilds each grid row's set_value_val from its matching auxiliary rows. For example, two
    ''' matches with column_seq_no 3 (split 1, length 4) and 5 (no split) give "3(1:4)" and "5".
    ''' These are joined with CR LF. auxinfo is set to the flag text only when the result is
    ''' non-empty. An exception on one row leaves that row as it was and the loop moves on to the
    ''' next row.
    ''' </summary>
    Private Sub BindAuxData(ByVal dTable As DataTable, ByVal auxTable As DataTable)
        For Each dRow As DataRow In dTable.Rows
            Try
                Dim tmpRows() As DataRow
                ' By default, the auxiliary rows must have exactly the same field_nm and are
                ' ordered by renban.
                tmpRows = auxTable.Select("field_nm = '" & DBHelper.GetString(dRow("field_nm")) & "'", "renban")
                If (_ioKbn = "2") AndAlso (DBHelper.GetInt(dRow("order_no")) >= 251) Then
                    ' For order_no 251 and up when _ioKbn is "2", the trimmed auxiliary name plus
                    ' "#" must start with "name#". So "name" and "name#1" both match but "name2"
                    ' does not. This query passes no sort order.
                    tmpRows = auxTable.Select("trim(field_nm) + '#' like '" & DBHelper.GetString(dRow("field_nm")).Trim() & "#%'")
                End If
                Dim tmpValue As String = ""
                For Each tmpRow As DataRow In tmpRows
                    ' A split_srt of "-1" marks a fixed-text entry, which is written as item_fix
                    ' followed by "(-1:-1)" instead of a column number.
                    If DBHelper.GetString(tmpRow("split_srt")) = "-1" Then
                        tmpValue &= vbCrLf & DBHelper.GetString(tmpRow("item_fix")) & "(-1:-1)"
                    Else
                        tmpValue &= vbCrLf & DBHelper.GetString(tmpRow("column_seq_no"))
                        If DBHelper.GetString(tmpRow("split_srt")) <> String.Empty Then
                            tmpValue &= "(" & DBHelper.GetString(tmpRow("split_srt")) & ":" & DBHelper.GetString(tmpRow("split_len")) & ")"
                        End If
                    End If
                Next

                '【伝票No=123】
                If tmpValue.Length > 0 Then
                    ' Removes only the carriage return of the leading CR LF, so the stored text
                    ' still begins with a line feed. btnPreview_Click splits on CR and strips LF
                    ' to match this format.
                    tmpValue = tmpValue.Substring(1)
                End If

                dRow("set_value_val") = tmpValue

                If tmpValue <> String.Empty Then
                    dRow("auxinfo") = "あり"
                Else
                    dRow("auxinfo") = String.Empty
                End If
            Catch ex As Exception
                ex.ToString()
            End Try
        Next
    End Sub

    Private Sub frgGrid_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.BeforeEdit
        ' Sets the grid's IME mode per column before each edit. ChangeEdit then relies on
        ' ImeMode.Disable to decide which cells are limited to half-width input.
        Select Case e.Col
            Case 6, 7 '数字のみ、小数点を許可する項目
                frgGrid.ImeMode = ImeMode.Disable
            Case 13 '注意事項25．2004.10.15 start --------------
                ' Row 0 is the header row. Data rows are offset by one against the DataTable,
                ' hence Rows(e.Row - 1).
                If e.Row = 0 Then Return
                Dim drit As DataRow = DirectCast(frgGrid.DataSource, DataTable).Rows(e.Row - 1)
                If Utility.Core.ReplaceNullValueAsString(drit("field_nm"), String.Empty).Trim.Equals("okyakusama_kanri_no") Then
                    frgGrid.ImeMode = ImeMode.Disable
                Else
                    frgGrid.ImeMode = ImeMode.Off
                End If
                '注意事項25．2004.10.15 end -------------end
            Case 9
                ' For the two format codes "08" and "01", column 9 can be edited only on the row
                ' whose index equals RakutenRow. Every other row is cancelled. For other format
                ' codes this column is left editable and its IME mode is not changed.
                If cboFormatSbt.SelectedValue.ToString().Trim.Equals("08") OrElse cboFormatSbt.SelectedValue.ToString().Trim.Equals("01") Then
                    Dim row_idx As Integer = e.Row
                    If row_idx.Equals(RakutenRow) Then
                        Dim rng As C1.Win.C1FlexGrid.CellRange = frgGrid.Selection
                        If rng.r1.Equals(frgGrid.Selection.r2) Then
                            e.Cancel = False
                        Else
                            ' When several rows are selected, the selection collapses to this
                            ' row's column 9 so the edit applies to one cell only.
                            frgGrid.Select(e.Row, 9, True)
                            e.Cancel = False
                        End If
                    Else
                        e.Cancel = True
                    End If
                End If
            Case Else '数字のみの項目
                frgGrid.ImeMode = ImeMode.Disable
        End Select
    End Sub

    Private Sub frgGrid_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.AfterEdit
        If e.Col = 13 Then
            '注意事項25．2004.10.15 start --------------
            If e.Row = 0 Then Return
            ' For the okyakusama_kanri_no field, the item_fix value from the bound row is written
            ' back into the edited cell with surrounding spaces removed.
            Dim drit As DataRow = DirectCast(frgGrid.DataSource, DataTable).Rows(e.Row - 1)
            If Utility.Core.ReplaceNullValueAsString(drit("field_nm"), String.Empty).Trim.Equals("okyakusama_kanri_no") Then
                Dim str_Item_Item As String = Utility.Core.ReplaceNullValueAsString(drit("item_fix"), String.Empty)
                frgGrid.Rows(e.Row).Item(e.Col) = str_Item_Item.Trim()
            End If
            '注意事項25．2004.10.15 end --------------end
        End If
    End Sub

    Private Sub frgGrid_ChangeEdit(ByVal sender As Object, ByVal e As EventArgs) Handles frgGrid.ChangeEdit
        Try
            If frgGrid.ImeMode.Equals(ImeMode.Disable) AndAlso TypeOf frgGrid.Editor Is TextBox Then
                '数字・アルファベット・記号・半角のみ入力チェック
                Dim text As String = frgGrid.Editor.Text
                ' A character outside single-byte Shift_JIS makes the byte count exceed the
                ' character count. For example, a full-width digit followed by "2" is 2 characters
                ' but 3 bytes. Any such mismatch clears the entire editor text, not just the
                ' offending character.
                If text.Length <> System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(text) Then
                    frgGrid.Editor.Text = String.Empty
                ElseIf Not Validator.IsDigitOrLetterOrSymbolOrHalfSpace(text) Then
                    frgGrid.Editor.Text = String.Empty
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frgGrid_CellButtonClick(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.CellButtonClick

        '----------------------------------------
        'Excelｲﾝｽﾄｰﾙ状況チェック   2012/01/25
        '----------------------------------------

        'Excelがインストールされていないセットの確認
        If Not IsExcelInstall AndAlso DBHelper.GetString(cboDataForm.Value).Trim.Equals("2") Then
            'Excel以外のファイル形式選択の場合に警告ﾒｯｾｰｼﾞを表示
            MsgBox("Excelがインストールされていません。", MsgBoxStyle.Critical, "警告")
            Return
        End If


        ' The clicked grid row is mapped to its underlying DataRow through the DataRowView it is
        ' bound to.
        Dim dr As DataRow = DirectCast(DirectCast(frgGrid.Rows(e.Row).DataSource, DataRowView).Row, DataRow)

        Dim strCharStyle As String = String.Empty
        If cboCharSet.SelectedValue IsNot Nothing Then
            strCharStyle = cboCharSet.SelectedValue.ToString().Trim
        End If

        Dim f As Frm420107M05P01V01_F04
        Dim f6 As Frm420107M05P01V01_F06
        If _ioKbn = "1" Then
            ' The dialog receives this form and the zero-based DataTable row index, so it can work
            ' on the same row.
            f = New Frm420107M05P01V01_F04(String.Empty, DBHelper.GetString(dr("field_nm")), Me, e.Row - 1, strCharStyle)
            f.ShowDialog()
        Else
            f6 = New Frm420107M05P01V01_F06(String.Empty, DBHelper.GetString(dr("field_nm")), Me, e.Row - 1, strCharStyle)
            f6.ShowDialog()
            ' After the F06 dialog closes, the grid summary is rebuilt from m_AuxData so
            ' set_value_val and auxinfo show the auxiliary data as it is after the dialog.
            BindAuxData(frgGrid.DataSource, Me.m_AuxData)
        End If

    End Sub

    Private Sub btnConditionSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConditionSetting.Click
        If conditionData Is Nothing Then Return

        ' The current weight-unit text is stored under "WeightUnit" before the dialog opens,
        ' updating the entry if present and adding it otherwise.
        If conditionData.ContainsKey("WeightUnit") Then
            conditionData("WeightUnit") = DBHelper.GetString(cboWeightUnit.Text)
        Else
            conditionData.Add("WeightUnit", DBHelper.GetString(cboWeightUnit.Text))
        End If

        Dim _formatSbt As String = cboFormatSbt.SelectedValue.ToString().Trim
        Dim f As New Frm420107M05P01V01_F05(String.Empty, DBHelper.GetString(txtDataNm.Text.ToString), conditionData, _formatSbt)
        f.ShowDialog()
        ' The dialog's htData replaces conditionData entirely, so later unit conversions and
        ' previews work on the edited set.
        conditionData = f.htData
    End Sub

    Private Sub btnPreview_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPreview.Click
        '----------------------------------------
        'Excelｲﾝｽﾄｰﾙ状況チェック   2012/01/25
        '----------------------------------------

        'Excelがインストールされていないセットの確認
        If Not IsExcelInstall AndAlso DBHelper.GetString(cboDataForm.Value).Trim.Equals("2") Then
            'Excel以外のファイル形式選択の場合に警告ﾒｯｾｰｼﾞを表示
            MsgBox("Excelがインストールされていません。", MsgBoxStyle.Critical, "警告")
            Return
        End If

        '----------------------------------------
        'Excelｲﾝｽﾄｰﾙ状況チェック    2015/6/29
        '----------------------------------------

        'Excelがインストールされていないセットの確認
        If Not IsExcelInstall AndAlso DBHelper.GetString(cboDataForm.Value).Trim.Equals("2") Then
            'Excel以外のファイル形式選択の場合に警告ﾒｯｾｰｼﾞを表示
            MsgBox("Excelがインストールされていません。", MsgBoxStyle.Critical, "警告")
            Return
        End If

        If conditionData Is Nothing Then Return

        ' Preview table with one row per grid row: the Japanese field name and a display value.
        Dim lst As DataTable = New DataTable()
        lst.Columns.Add("field_nm")
        lst.Columns.Add("field_value")

        Dim strCharStyle As String = String.Empty
        If cboCharSet.SelectedValue IsNot Nothing Then
            strCharStyle = cboCharSet.SelectedValue.ToString().Trim
        End If

        Dim form03F004 As Frm420107M05P01V01_F04 = Nothing
        Dim form03F006 As Frm420107M05P01V01_F06 = Nothing
        If _ioKbn = "1" Then
            ' The dialog is built from the first grid row only to get LoadData and GetSetValueName
            ' for name lookups. A negative m_ColumnCnt after loading ends the preview without
            ' showing anything.
            form03F004 = New Frm420107M05P01V01_F04(String.Empty, DBHelper.GetString(CType(frgGrid.DataSource, DataTable).Rows(0)("field_nm")), Me, 0, strCharStyle)
            form03F004.LoadData()
            If form03F004.m_ColumnCnt < 0 Then
                Return
            End If
        Else
            form03F006 = New Frm420107M05P01V01_F06(String.Empty, DBHelper.GetString(CType(frgGrid.DataSource, DataTable).Rows(0)("field_nm")), Me, 0, strCharStyle)
            ' On the F06 path the auxiliary summary is refreshed first, so the preview uses
            ' current set_value_val text.
            BindAuxData(frgGrid.DataSource, Me.m_AuxData)
            form03F006.LoadData()
            If form03F006.m_ColumnCnt < 0 Then
                Return
            End If
        End If
        Dim oldRow, newRow As DataRow
        Dim FieldValue As String
        Dim src_fix As String
        For Each oldRow In CType(frgGrid.DataSource, DataTable).Rows
            newRow = lst.NewRow
            newRow("field_nm") = DBHelper.GetString(oldRow("field_janm"))
            '【フィールドNo=149】field_value取得処理を以下に修正
            FieldValue = String.Empty
            src_fix = DBHelper.GetString(oldRow("item_fix"))
            ' Display value priority: a non-empty item_fix is shown as is. Otherwise the setting
            ' is shown only when GetSetValueName gives non-blank text, else the value stays empty.
            If src_fix <> String.Empty Then
                FieldValue = src_fix
            Else
                Dim String_Null As Boolean = False
                If (_ioKbn = "1") Then
                    String_Null = String.IsNullOrEmpty(form03F004.GetSetValueName(DBHelper.GetString(oldRow("set_value_val"))).Trim())
                Else
                    String_Null = String.IsNullOrEmpty(form03F006.GetSetValueName(DBHelper.GetString(oldRow("set_value_val"))).Trim())
                End If
                If Not String_Null Then
                    ' More than one CR-separated entry, such as the two-entry example from
                    ' BindAuxData, shows the fixed summary text. A single entry shows its
                    ' looked-up name with line feeds removed.
                    Dim strCount As String() = DBHelper.GetString(oldRow("set_value_val")).Split(CChar(vbCr))
                    If (strCount.Length > 1) Then
                        FieldValue = "補助設定あり"
                    Else
                        If (_ioKbn = "1") Then
                            FieldValue = form03F004.GetSetValueName(strCount(0)).Replace(vbLf, "")
                        Else
                            FieldValue = form03F006.GetSetValueName(strCount(0)).Replace(vbLf, "")
                        End If
                    End If
                End If
            End If


            newRow("field_value") = FieldValue
            lst.Rows.Add(newRow)
        Next

        Dim formPreview As Frm420107M05P01V01_S04 = New Frm420107M05P01V01_S04(lst)
        formPreview.ShowDialog()

    End Sub

    ''' <summary>
    ''' The menu items call the matching button handlers, so each menu command runs exactly the same
    ''' code as its button.
    ''' </summary>
    Private Sub プレビューToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles プレビューToolStripMenuItem.Click
        btnPreview_Click(sender, e)
    End Sub

    Private Sub 閉じるToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じるToolStripMenuItem.Click
        btnClose_Click(sender, e)
    End Sub

    Private Sub 更新ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 更新ToolStripMenuItem.Click
        btnUpdate_Click(sender, e)
    End Sub

    Private Sub 条件設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 条件設定ToolStripMenuItem.Click
        btnConditionSetting_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Returns a new table with dt's columns and copies of the given rows, imported in array order.
    ''' An empty array gives an empty table with the same schema, and dt is not changed.
    ''' </summary>
    Private Function ConvertTable(ByVal dt As DataTable, ByVal drs As DataRow()) As DataTable
        Dim newDt As New DataTable

        newDt = dt.Clone
        For Each dr As DataRow In drs
            newDt.ImportRow(dr)
        Next
        Return newDt
    End Function

    Private Sub cboWeightUnit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboWeightUnit.SelectedIndexChanged
        If Me.conditionData Is Nothing Then Return

        ' Conversion runs only when the selected unit differs from tmpunit. The factor is 0.001
        ' for unit "1" and 1000 for any other value, so selecting the same unit again never
        ' rescales twice.
        Dim unit As String = cboWeightUnit.Value.ToString()
        If tmpunit <> unit Then
            Dim rate As Double = 1000
            If unit = "1" Then
                rate = 0.001
            End If

            Dim delImp1, delImp2 As String
            Dim delKgt1, delKgt2 As String
            Dim w1, w2, w3 As String
            Dim delDt As DataTable
            Dim dt As DataTable = conditionData("ConvrnDlvCla")
            delDt = ConvertTable(dt, dt.Select("exchange_sbt = '2'"))
            Dim drArr As List(Of DataRow) = New List(Of DataRow)
            ' Collects references to the rows with exchange_sbt "2", so the assignments below
            ' change the table held in conditionData directly. Only the first three such rows are
            ' converted, and any further rows keep their values.
            For Each dr As DataRow In dt.Rows
                If DBHelper.GetString(dr("exchange_sbt")) = "2" Then
                    drArr.Add(dr)
                End If
            Next
            If drArr.Count > 0 Then
                Try
                    delImp1 = DBHelper.GetString(drArr(0)("haiso_sbt")).Split(",")(0)
                    delKgt1 = DBHelper.GetString(drArr(0)("haiso_sbt")).Split(",")(1)
                    ' The part after the comma is scaled by rate and rounded to three decimal
                    ' places, so 1500 g becomes 1.5 kg and converts back to 1500 g. If the
                    ' value has no comma or is not a number, the exception is swallowed and the
                    ' row keeps its old value.
                    drArr(0)("haiso_sbt") = delImp1 & "," & DBHelper.GetString(Math.Round(CDbl(delKgt1) * rate, 3))
                Catch ex As Exception
                End Try
            End If
            If drArr.Count > 1 Then
                Try
                    delImp1 = DBHelper.GetString(drArr(1)("haiso_sbt")).Split(",")(0)
                    delKgt1 = DBHelper.GetString(drArr(1)("haiso_sbt")).Split(",")(1)
                    ' Same conversion as the first row. For example, "A,2.5" becomes "A,2500" when
                    ' the factor is 1000.
                    drArr(1)("haiso_sbt") = delImp1 & "," & DBHelper.GetString(Math.Round(CDbl(delKgt1) * rate, 3))
                Catch ex As Exception
                End Try
            End If
            If drArr.Count > 2 Then
                Try
                    delImp1 = DBHelper.GetString(drArr(2)("haiso_sbt")).Split(",")(0)
                    delKgt1 = DBHelper.GetString(drArr(2)("haiso_sbt")).Split(",")(1)
                    drArr(2)("haiso_sbt") = delImp1 & "," & DBHelper.GetString(Math.Round(CDbl(delKgt1) * rate, 3))
                Catch ex As Exception
                End Try
            End If

            Dim dt3 As DataTable
            ' Only the first three rows of the CndCaptur table have their weight_limit rescaled. A
            ' value that cannot be converted to Double keeps its old text.
            dt3 = DirectCast(conditionData("CndCaptur"), DataTable)
            If dt3.Rows.Count > 0 Then
                '重量閾値	    
                w1 = DBHelper.GetString(dt3.Rows(0)("weight_limit"))
                Try
                    dt3.Rows(0)("weight_limit") = DBHelper.GetString(Math.Round(CDbl(w1) * rate, 3))
                Catch ex As Exception
                End Try
            End If
            If dt3.Rows.Count > 1 Then
                '重量閾値	    
                w2 = DBHelper.GetString(dt3.Rows(1)("weight_limit"))
                Try
                    dt3.Rows(1)("weight_limit") = DBHelper.GetString(Math.Round(CDbl(w2) * rate, 3))
                Catch ex As Exception
                End Try
            End If
            If dt3.Rows.Count > 2 Then
                '重量閾値	    
                w3 = DBHelper.GetString(dt3.Rows(2)("weight_limit"))
                Try
                    dt3.Rows(2)("weight_limit") = DBHelper.GetString(Math.Round(CDbl(w3) * rate, 3))
                Catch ex As Exception
                End Try
            End If


            ' tmpunit is updated only after every conversion has been attempted. A later change
            ' back to the other unit applies the reverse factor.
            Me.tmpunit = unit

            MessageBox.Show(MessageManger.GetMessage("I0742010215"), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Public Function FormatSbtToCode(ByVal formatsbt As Object) As Object
        Dim code As Object = DBNull.Value
        ' Finds the first row of code list "64" whose CONSTANT01 equals the given value and
        ' returns its CODE_NO. Returns DBNull.Value when nothing matches.
        Dim se As DataRow() = T070SigStgMst.GetCodeList("64").Select("CONSTANT01 = '" & formatsbt.ToString() & "'")
        If se.Length > 0 Then
            Dim ee As DataRow = se(0)
            code = ee("CODE_NO")
        End If

        Return code
    End Function
    Public Function CodeToFormatSbt(ByVal code As Object) As Object
        Dim formatSbt As Object = DBNull.Value

        ' Reverse lookup of FormatSbtToCode: reads CONSTANT01 from the row keyed by list "64" and
        ' the code. Returns DBNull.Value when no such row exists.
        Dim info As DataRow = T070SigStgMst.FindByPrimaryKey("64", code.ToString())
        If info IsNot Nothing Then
            formatSbt = info("CONSTANT01")
        End If

        Return formatSbt
    End Function

End Class
