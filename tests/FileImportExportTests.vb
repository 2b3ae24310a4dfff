Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M05P01V01
Imports jp.pelrora.LabelPrintClient.M12P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>
''' The file import/export screen Z01T01V02 as the delivery-group list M12P01V01 opens it (ファイル入力 /
''' ファイル出力), through filters saved with 010's simple editor.
''' </summary>
Public Class FileImportExportTests

    ''' <summary>
    ''' Saves a delivery-group filter with 010's simple editor: the file path, header row 1, quotes,
    ''' and the file column of each field (code, name, customer, sort; 0 leaves a field out).
    ''' </summary>
    Private Shared Sub SaveFilter(name As String, ioKbn As String, path As String, ParamArray columns As Integer())
        ' Two OK answers meet the editor's dialogs on saving; callers pass ioKbn 1 for an import
        ' filter and 2 for an export one.
        Using answerer As New DialogAnswerer(DialogResult.OK, DialogResult.OK), f02 As New Frm420107M05P01V01_F02("new", "6", ioKbn)
            f02.Show()
            ' DoEvents lets the shown form finish loading before its boxes are filled.
            Application.DoEvents()
            f02.txtFilterName.Text = name
            f02.txtFilterPath.Text = path
            f02.txtColumn.Text = "1"
            f02.cmbEnclose.SelectedValue = "1"
            ' The box order matches the columns argument: code, name, customer, sort; a value of 0
            ' or below leaves its box empty.
            Dim uc = DirectCast(f02.Pic_Detail.Controls(0), UC420107M05P01V01_Group)
            Dim boxes = {uc.txtTodokeGroupCd, uc.txtTodokeGroupNm, uc.txtKokyakuLongCd, uc.txtSortSeq}
            For i As Integer = 0 To columns.Length - 1
                If columns(i) > 0 Then boxes(i).Text = columns(i).ToString()
            Next
            ' The save handler is not public, so it is called by reflection with the form as
            ' sender, as a button press would.
            f02.GetType().GetMethod("btnUpdate_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f02, {f02, EventArgs.Empty})
            Assert.Contains(name & "を登録しました。", answerer.Seen.Last())
        End Using
    End Sub

    Private Shared Function TempFile(text As String) As String
        ' A new name on each call keeps tests from sharing files; with text Nothing only the path
        ' is made, for a file the export writes.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "z01t_" & Guid.NewGuid().ToString("N") & ".csv")
        If text IsNot Nothing Then File.WriteAllText(path, text, Encoding.GetEncoding("Shift_JIS"))
        Return path
    End Function

    Private Shared Function OpenList() As Frm420107M12P01V01
        Dim frm As New Frm420107M12P01V01()
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>On the import/export screen: notes the chosen filter and file, presses OK, and cancels the screen if it stays open.</summary>
    Private Shared Function PressOk(shown As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   ' Each entry reads title:filter:path, the form the tests below assert.
                   shown.Add(f.Text & ":" & Find(Of Control)(f, "cmbFilter").Text & ":" & Find(Of Control)(f, "txtFilePath").Text)
                   Find(Of FunctionButton)(f, "btnOk").PerformClick()
                   ' If the screen is still shown after OK, Cancel closes it so it does not stay
                   ' open after the test.
                   If Not f.IsDisposed AndAlso f.Visible Then Find(Of FunctionButton)(f, "btnCancel").PerformClick()
               End Sub
    End Function

    Private Shared Function Groups() As String()
        ' Ordered by group code, then customer code, so the rows match the expected arrays
        ' whatever order they were inserted in.
        Return TestDb.Query("SELECT todoke_group_cd || ':' || todoke_group_nm || ':' || kokyaku_long_cd || ':' || sort_seq || ':' || login_user_id AS g FROM T070GrpDlivryPlcMst ORDER BY todoke_group_cd, kokyaku_long_cd") _
            .Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("g"))).ToArray()
    End Function

    ''' <summary>
    ''' The import helper F04 of a field in 010's detailed editor: adds its pieces in order, each a file
    ''' column ("2"), bytes of one ("3:5:2", from byte 5 two bytes) or a fixed text ("=X"), and closes.
    ''' </summary>
    Private Shared Function Pieces(ParamArray list As String()) As Action(Of Form)
        Return Sub(f)
                   Dim f04 = DirectCast(f, Frm420107M05P01V01_F04)
                   For Each piece In list
                       ' Appending two colons gives at least three parts: 2 yields 2, empty,
                       ' empty, leaving the slice boxes blank; 3:5:2 yields column 3 from byte 5
                       ' for 2 bytes.
                       Dim parts As String() = (piece & "::").Split(":"c)
                       ' A piece starting with = is a fixed text and any other is a file column;
                       ' just one of the two boxes is ticked.
                       f04.chkColumnSeqNo.Checked = Not piece.StartsWith("=")
                       f04.chkItemFix.Checked = piece.StartsWith("=")
                       If f04.chkItemFix.Checked Then
                           f04.txtItemFix.Text = piece.Substring(1)
                       Else
                           f04.cboColumnSeqNo.SelectedValue = parts(0)
                           f04.txtSplitFrom.Text = parts(1)
                           f04.txtSplitTo.Text = parts(2)
                       End If
                       ' Each piece is added before the next is set, so the pieces are joined in
                       ' list order.
                       Click(f04, "btnAdd_Click")
                   Next
                   Click(f04, "btnClose_Click")
               End Sub
    End Function

    ''' <summary>
    ''' Header line, then G7 on two customers and G8 on one; the name with a comma is quoted, so it
    ''' must come in as one field.
    ''' </summary>
    Private Const TWO_GROUPS As String = "コード,名称,顧客,連番" & vbCrLf & "G7,""名古屋, 本店"",L1,1" & vbCrLf & "G7,""名古屋, 本店"",L2,2" & vbCrLf & "G8,福岡,L3,1" & vbCrLf

    ''' <summary>Saves an import filter for a file of TWO_GROUPS and runs 006's ファイル入力 with it; what the screens showed.</summary>
    Private Shared Function ImportTwoGroups() As List(Of String)
        SaveFilter("グループ取込", "1", TempFile(TWO_GROUPS), 1, 2, 3, 4)
        Dim shown As New List(Of String)
        Using answerer As New DialogAnswerer(), frm = OpenList()
            ' PressOk answers the import screen, then two OKs answer the confirmation and the done
            ' notice.
            answerer.Add(PressOk(shown), DialogResult.OK, DialogResult.OK)
            frm.FileInput()
            ' After the PressOk entry at index 0, shown(2) and shown(3) are the confirmation and
            ' the count notice.
            shown.AddRange(answerer.Seen)
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub ImportRegistersTheGroupsOfACsvFileAndReportsTheCount()
        TestDb.Reset()
        Dim shown = ImportTwoGroups()
        Assert.StartsWith("ファイル取込:グループ取込:" & Path.GetTempPath(), shown(0))
        Assert.Contains("お届け先グループデータを登録します。よろしいですか？", shown(2))
        Assert.Contains("お届け先グループデータ（3件）を登録しました。", shown(3))
        ' Each row carries user01, the logged-in user, and the quoted name keeps its comma.
        Assert.Equal({"G7:名古屋, 本店:L1:1:user01", "G7:名古屋, 本店:L2:2:user01", "G8:福岡:L3:1:user01"}, Groups())
    End Sub

    <Fact>
    Public Sub ExportWritesTheTickedGroupsInTheOutputFiltersLayout()
        TestDb.Reset()
        ImportTwoGroups()
        Dim output As String = TempFile(Nothing)
        ' Code goes to file column 2, name to 3, customer to 1, and sort is left out, so each line
        ' below reads customer, code, name.
        SaveFilter("グループ出力", "2", output, 2, 3, 1, 0)
        Using answerer As New DialogAnswerer(), frm = OpenList()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            grid(1, "選択") = True
            ' Ticking these two rows gives all three customer lines below: L1 and L2 under G7, and
            ' L3 under G8.
            grid(2, "選択") = True
            Dim shown As New List(Of String)
            answerer.Add(PressOk(shown), DialogResult.OK)
            frm.FileOutput()
            Assert.Equal("ファイル出力:グループ出力:" & output, shown.Single())
            Assert.Contains("「" & output & "」を出力します。よろしいですか？", answerer.Seen(1))
        End Using
        ' Header line of display names, every value quoted, in Shift_JIS.
        Assert.Equal({"""顧客ロングコード"",""お届け先グループコード"",""お届け先グループ名称""",
                      """L1"",""G7"",""名古屋, 本店""", """L2"",""G7"",""名古屋, 本店""", """L3"",""G8"",""福岡"""},
                     File.ReadAllLines(output, Encoding.GetEncoding("Shift_JIS")))
    End Sub

    <Fact>
    Public Sub ImportRefusesAFileWithAnEmptyGroupCodeOrARegisteredCustomer()
        TestDb.Reset()
        SaveFilter("グループ取込", "1", TempFile("コード,名称,顧客" & vbCrLf & "G7,名古屋,L1" & vbCrLf & ",福岡,L3" & vbCrLf), 1, 2, 3)
        Dim shown As New List(Of String)
        Using answerer As New DialogAnswerer(), frm = OpenList()
            answerer.Add(PressOk(shown), DialogResult.OK)
            frm.FileInput()
            Assert.Contains("3行目のお届け先グループコードは必須入力です。", answerer.Seen(1))
            Assert.Empty(Groups())

            TestDb.Execute("INSERT INTO T070GrpDlivryPlcMst (com_member_id, com_pc_id, login_group_id, login_user_id, todoke_group_cd, todoke_group_nm, kokyaku_long_cd, sort_seq, del_kbn)" &
                           " VALUES ('0000000001', '001', ' ', 'user01', 'G7', '名古屋', 'L1', 0, '0')")
            answerer.Add(PressOk(shown), DialogResult.OK)
            frm.FileInput()
            Assert.Contains("2行目のお届け先は既に登録されています。", answerer.Seen(3))
            ' Two dialogs per run, four in all: the second import stopped at its error.
            Assert.Equal(4, answerer.Seen.Count)
        End Using
        Assert.Equal({"G7:名古屋:L1:0:user01"}, Groups())
    End Sub

    <Fact>
    Public Sub ImportJoinsTheColumnsFixedTextsAndByteSlicesOfADetailedFilter()
        TestDb.Reset()
        Dim csv As String = TempFile("コード,名称,顧客" & vbCrLf & "G7,東京グループ,顧客L1" & vbCrLf & "G8,大阪グループ,顧客L2" & vbCrLf)
        ' The queued actions answer each field's helper in order: code takes column 1, name takes
        ' column 2 then X, and customer takes column 3 from byte 5 for 2 bytes.
        Using f03 = M05Tests.OpenDetail("new", "6", "1"), answerer As New DialogAnswerer(Pieces("1"), Pieces("2", "=X"), Pieces("3:5:2"))
            M05Tests.SetFreeCsvLayout(f03, csv)
            For Each field In {"todoke_group_cd", "todoke_group_nm", "kokyaku_long_cd"}
                M05Tests.ClickHelper(f03, field)
            Next
            f03.txtDataNm.Text = "詳細取込"
            Click(f03, "btnUpdate_Click")
        End Using
        Dim shown As New List(Of String)
        Using answerer As New DialogAnswerer(), frm = OpenList()
            answerer.Add(PressOk(shown), DialogResult.OK, DialogResult.OK)
            frm.FileInput()
            Assert.Contains("お届け先グループデータ（2件）を登録しました。", answerer.Seen.Last())
        End Using
        ' In Shift_JIS, 顧客 takes bytes 1 to 4, so bytes 5 and 6 of 顧客L1 give L1; no sort column
        ' was set, so sort is 0.
        Assert.Equal({"G7:東京グループX:L1:0:user01", "G8:大阪グループX:L2:0:user01"}, Groups())
    End Sub

End Class
