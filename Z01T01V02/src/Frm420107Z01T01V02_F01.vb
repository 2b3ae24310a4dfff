Imports System.IO
Imports System.Text
Imports Microsoft.VisualBasic.FileIO
Imports Priralor.Connection
Imports Priralor.Connection.DBHelper
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

''' <summary>
''' ファイル入力・出力画面: the user picks an import ("1") or export ("2") filter of the data type
''' argDataKbn (M05's T070MstStgInpOupHer, data_ptn; CSV/TXT filters, data_form "1") and a file.
''' Import reads the file as the filter lays it out (header rows, separator, quote, the pieces of
''' each field) and registers the delivery groups it holds; export writes the
''' groups the screen argFormID put into the work table T070WrkTblFwdDat in the same layout.
''' Data type 6 (delivery groups) is the one the program opens.
''' </summary>
Public Class Frm420107Z01T01V02_F01

    Public Const MODE_INPUT As String = "1"

    Private Const DATA_NAME As String = "お届け先グループデータ"

    ''' <summary>The fields of a delivery-group row (the keys of M05's UC Group) and their names (its labels).</summary>
    Private Shared ReadOnly GroupFields As New Dictionary(Of String, String) From {
        {"todoke_group_cd", "お届け先グループコード"}, {"todoke_group_nm", "お届け先グループ名称"},
        {"sort_seq", "登録連番"}, {"kokyaku_long_cd", "顧客ロングコード"}}

    ''' <summary>Fields every registered row has (DeliveryGroup saves a group with a code, a name and a customer per row).</summary>
    Private Shared ReadOnly RequiredFields As String() = {"todoke_group_cd", "todoke_group_nm", "kokyaku_long_cd"}

    ''' <summary>Where a filter puts one field: its auxiliary rows, else a fixed value, else its file columns (1-based) joined.</summary>
    Private Class FieldLayout
        Public Fix As String
        Public Positions As New List(Of Integer)
        Public Aux As New List(Of DataRow)
        Public Required As Boolean
    End Class

    Private ReadOnly _mode As String
    Private ReadOnly _dataKbn As String
    Private ReadOnly _formId As String
    Private _filters As DataTable

    Public Sub New(ByVal argMode As String, ByVal argDataKbn As String, ByVal argFormID As String)
        InitializeComponent()
        _mode = argMode
        _dataKbn = argDataKbn
        _formId = argFormID
    End Sub

    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        Dim kbn As String = If(_mode = MODE_INPUT, "取込", "出力")
        Me.Text = "ファイル" & kbn
        Me.lblFilter.Text = kbn & "フィルタ名"
        Me.lblFile.Text = kbn & "ファイル"
        m_Controls.Add(Me.cmbFilter)
        m_Controls.Add(Me.txtFilePath)
    End Sub

    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()
        ' The filters of this direction and data type in display order; the first is chosen and
        ' brings its saved file path.
        _filters = T070MstStgInpOupHer.GetMstStgInpOupHerData(_mode)
        Dim items As New DropDownItems
        For Each row As DataRow In _filters.Rows
            If GetString(row("data_ptn")) = _dataKbn AndAlso GetString(row("data_form")) = "1" Then
                items.Add(GetString(row("data_nm")), GetString(row("data_nm")))
            End If
        Next
        Me.cmbFilter.SetItems(items)
        cmbFilter_SelectedValueChanged(Me.cmbFilter, EventArgs.Empty)
    End Sub

    ''' <summary>The header row of the chosen filter (Nothing when none is chosen).</summary>
    Private Function SelectedFilter() As DataRow
        If _filters Is Nothing Then Return Nothing
        For Each row As DataRow In _filters.Rows
            If GetString(row("data_nm")) = GetString(Me.cmbFilter.Value) Then Return row
        Next
        Return Nothing
    End Function

    Private Sub cmbFilter_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbFilter.SelectedValueChanged
        Dim head As DataRow = SelectedFilter()
        If head IsNot Nothing Then Me.txtFilePath.Text = GetString(head("file_path"))
    End Sub

    Private Sub btnReference_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReference.Click
        Using dialog As FileDialog = If(_mode = MODE_INPUT, DirectCast(New OpenFileDialog(), FileDialog), New SaveFileDialog())
            dialog.Filter = "CSV形式(*.csv)|*.csv|テキストファイル(*.txt)|*.txt|All Files (*.*)|*.*"
            dialog.FileName = Me.txtFilePath.Text
            If dialog.ShowDialog(Me) = DialogResult.OK Then Me.txtFilePath.Text = dialog.FileName
        End Using
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
        If Not Me.CheckGroup() Then Return
        Dim head As DataRow = SelectedFilter()
        Dim path As String = Me.txtFilePath.Text.Trim()
        Dim done As Boolean
        If _mode = MODE_INPUT Then
            If Not File.Exists(path) Then
                MessageBox.Show(MessageManger.GetMessage("E0742019216", Me.lblFile.Text), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.txtFilePath.SetFocus()
                Return
            End If
            done = FileInput(head, path)
        Else
            done = FileOutput(head, path)
        End If
        If done Then Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Reads the delivery-group rows of the file and registers them in one transaction, as DeliveryGroup saves
    ''' a new group. A row lacking a required field, or whose group and customer are registered
    ''' already, is named and nothing is registered. True when registered.
    ''' </summary>
    Private Function FileInput(ByVal head As DataRow, ByVal path As String) As Boolean
        Dim layout As Dictionary(Of String, FieldLayout) = GetLayout(head)
        Dim groups As New DataTable
        For Each field As String In GroupFields.Keys
            groups.Columns.Add(field)
        Next
        groups.Columns.Add("toroku_ymd")
        Dim dao As New DeliveryGroup.EntT070GrpDlivryPlcMst

        Using parser As New TextFieldParser(path, FileEncoding(head))
            parser.SetDelimiters(Separator(head))
            parser.HasFieldsEnclosedInQuotes = GetString(head("kakomi_kbn")) = "1"
            Dim lineNo As Integer = 0
            Do While Not parser.EndOfData
                Dim values As String() = parser.ReadFields()
                lineNo += 1
                If GetString(head("header_umu")) = "1" AndAlso lineNo <= GetInt(head("colheader_line_cnt")) Then Continue Do

                Dim row As DataRow = groups.NewRow()
                For Each field As String In GroupFields.Keys
                    Dim value As String = String.Empty
                    If layout.ContainsKey(field) Then value = FieldValue(layout(field), values)
                    If value = String.Empty AndAlso (RequiredFields.Contains(field) OrElse (layout.ContainsKey(field) AndAlso layout(field).Required)) Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", lineNo & "行目の" & GroupFields(field)), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                    If value <> String.Empty Then row(field) = value
                Next
                If dao.GetKokyakuGroupDataDeleteKbn0Cnt(CStr(row("todoke_group_cd")), CStr(row("kokyaku_long_cd"))) > 0 Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019022", lineNo & "行目のお届け先"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
                groups.Rows.Add(row)
            Loop
        End Using

        If MessageBox.Show(MessageManger.GetMessage("I0742010009", DATA_NAME), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) <> DialogResult.OK Then
            Return False
        End If
        Using da As DataAccess = DataAccess.GetInstance()
            Try
                da.BeginTransaction()
                For Each row As DataRow In groups.Rows
                    Dim one As DataTable = groups.Clone()
                    one.ImportRow(row)
                    dao.InsertDetailData(da, one, 1)
                    ' One name per group, as DeliveryGroup keeps it: the group's last row names it.
                    dao.UpdateKokyakuGroupName(da, CStr(row("todoke_group_cd")), CStr(row("todoke_group_nm")))
                Next
                da.Commit()
            Catch ex As Exception
                da.Rollback()
                MessageBox.Show(MessageManger.GetMessage("E0742019013", DATA_NAME), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
        End Using
        MessageBox.Show(MessageManger.GetMessage("I0742010013", DATA_NAME & "（" & groups.Rows.Count & "件）"), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return True
    End Function

    ''' <summary>
    ''' Writes the rows of the groups in the work table to the file: a line of field names when the
    ''' filter has a header, then a line per row, each field (its fixed value, else the row's) in its
    ''' first column. True when written.
    ''' </summary>
    Private Function FileOutput(ByVal head As DataRow, ByVal path As String) As Boolean
        If MessageBox.Show(MessageManger.GetMessage("I0742010011", path), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) <> DialogResult.OK Then
            Return False
        End If
        Dim layout As Dictionary(Of String, FieldLayout) = GetLayout(head)
        Dim groups As DataTable = T070GrpDlivryPlcMst.GetWrkTblFwdDatGroups(_formId)
        Using writer As New StreamWriter(path, False, FileEncoding(head))
            Select Case GetString(head("kaigyo_kbn"))
                Case "2" : writer.NewLine = vbLf
                Case "3" : writer.NewLine = vbCr
                Case Else : writer.NewLine = vbCrLf
            End Select
            If GetString(head("header_umu")) = "1" Then
                writer.WriteLine(FileLine(head, layout, Function(field) GroupFields(field)))
            End If
            For Each row As DataRow In groups.Rows
                writer.WriteLine(FileLine(head, layout, Function(field) If(layout(field).Fix <> String.Empty, layout(field).Fix, GetString(row(field)))))
            Next
        End Using
        Return True
    End Function

    ''' <summary>One line of the file: the value of each placed field in its first column, the other columns empty.</summary>
    Private Shared Function FileLine(ByVal head As DataRow, ByVal layout As Dictionary(Of String, FieldLayout), ByVal valueOf As Func(Of String, String)) As String
        Dim placed = layout.Where(Function(pair) pair.Value.Positions.Count > 0).ToList()
        Dim cells(placed.Select(Function(pair) pair.Value.Positions(0)).DefaultIfEmpty(0).Max() - 1) As String
        For i As Integer = 0 To cells.Length - 1
            cells(i) = String.Empty
        Next
        For Each pair In placed
            cells(pair.Value.Positions(0) - 1) = valueOf(pair.Key)
        Next
        If GetString(head("kakomi_kbn")) = "1" Then
            cells = cells.Select(Function(c) """" & c.Replace("""", """""") & """").ToArray()
        End If
        Return String.Join(Separator(head), cells)
    End Function

    ''' <summary>The separator of the filter (区切り文字区分: 1 comma, 2 tab, 3 semicolon, 9 its own character).</summary>
    Private Shared Function Separator(ByVal head As DataRow) As String
        Select Case GetString(head("kugiri_kbn"))
            Case "2" : Return vbTab
            Case "3" : Return ";"
            Case "9" : Return GetString(head("custom_separator"))
            Case Else : Return ","
        End Select
    End Function

    ''' <summary>The encoding of the filter's 文字コード (charset), as 010's helpers map it: 2 EUC-JP, 3 UTF-8, 4 Unicode, else Shift_JIS.</summary>
    Private Shared Function FileEncoding(ByVal head As DataRow) As Encoding
        Select Case GetString(head("charset"))
            Case "2" : Return Encoding.GetEncoding("euc-jp")
            Case "3" : Return Encoding.UTF8
            Case "4" : Return Encoding.Unicode
            Case Else : Return Encoding.GetEncoding("Shift-JIS")
        End Select
    End Function

    ''' <summary>
    ''' The group fields the filter places: the detail rows (item_pos, item_fix, check_not_null) and
    ''' the auxiliary rows of a field made of several pieces (by renban).
    ''' </summary>
    Private Function GetLayout(ByVal head As DataRow) As Dictionary(Of String, FieldLayout)
        Dim filterNm As String = GetString(head("data_nm"))
        Dim layout As New Dictionary(Of String, FieldLayout)
        For Each row As DataRow In T070MstStgInpOupBDw.GetDataByFilter(filterNm, _mode).Rows
            Dim field As String = GetString(row("field_nm")).Trim()
            If Not GroupFields.ContainsKey(field) Then Continue For
            layout(field) = New FieldLayout With {.Fix = GetString(row("item_fix")), .Required = GetString(row("check_not_null")) = "1"}
            If GetString(row("item_pos")) <> String.Empty Then layout(field).Positions.Add(GetInt(row("item_pos")))
        Next
        For Each row As DataRow In T070MstStgAuxInpOupBDw.GetDataByFilter(filterNm, _mode).Rows
            Dim field As String = GetString(row("field_nm")).Trim()
            If layout.ContainsKey(field) Then
                layout(field).Positions.Add(GetInt(row("column_seq_no")))
                layout(field).Aux.Add(row)
            End If
        Next
        Return layout
    End Function

    ''' <summary>
    ''' The value of a field in a file row. A field with auxiliary rows joins them in renban order, as
    ''' 010's detailed editor makes them: split_srt -1 a fixed text (item_fix), else the file column,
    ''' or split_len bytes of it from byte split_srt, counted in Shift_JIS as the editor counts bytes.
    ''' A field without them takes its fixed value, else its column.
    ''' </summary>
    Private Shared Function FieldValue(ByVal layout As FieldLayout, ByVal values As String()) As String
        If layout.Aux.Count = 0 Then
            Return If(layout.Fix <> String.Empty, layout.Fix, String.Concat(layout.Positions.Select(Function(p) Column(values, p))))
        End If
        Dim value As New StringBuilder()
        For Each row As DataRow In layout.Aux
            Dim text As String = Column(values, GetInt(row("column_seq_no")))
            If GetInt(row("split_srt")) = -1 Then
                value.Append(GetString(row("item_fix")))
            ElseIf GetInt(row("split_srt")) > 0 Then
                value.Append(New LpcString(text, Encoding.GetEncoding("Shift_JIS")).substringB(GetInt(row("split_srt")) - 1, GetInt(row("split_len"))))
            Else
                value.Append(text)
            End If
        Next
        Return value.ToString()
    End Function

    ''' <summary>The file column at a 1-based position (empty where the row has none).</summary>
    Private Shared Function Column(ByVal values As String(), ByVal position As Integer) As String
        Return If(position >= 1 AndAlso position <= values.Length, values(position - 1), String.Empty)
    End Function

End Class
