Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.M06P01V01
Imports jp.pelrora.LabelPrintClient.M07P01V01

''' <summary>M06 print label settings (M06P01V01) and M07 printer settings (M07P01V01) on the seed rows (forms YP0001, YP0002 of G001/user01).</summary>
Public Class M06M07Tests

    ' ---- M06 印刷送り状設定 ----

    <Fact>
    Public Sub M06ListsTheFormatsOfTheLoginGroupOrOfTheUser()
        ' Reset puts the seed rows back, so writes from an earlier test cannot change what this
        ' list shows.
        TestDb.Reset()
        ' Tracked-parcel formats are hidden without a tracking-number frame.
        TestDb.Execute("UPDATE T070PrtLblCnfMst SET yupacket_shitei_kbn = '1' WHERE comprint_no = 'YP0002'")
        ' Show runs the form's load, and the grid is filled there, so every lookup below comes
        ' after Show.
        Using frm As New Frm420107M06P01V01()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            ' Row 0 of the grid is the header, so a count of 2 means exactly one form: YP0001. The
            ' flag set above hides YP0002.
            Assert.Equal(2, grid.Rows.Count)
            Assert.Equal("YP0001", grid(1, "comprint_no"))
            Assert.Equal("ゆうパック", grid(1, "report_type_nm"))
            Assert.Equal("1", grid(1, "use_kbn"))
            ' The login user belongs to group G001 here, so the label names the group-wide
            ' setting.
            Assert.Equal("グループ共通設定", Find(Of LabelEx)(frm, "lbl2").Text)
        End Using

        ' Without a login group the user's own rows (group " ") are listed.
        TestDb.Execute("UPDATE T070UsrLinMst SET login_group_id = ' '")
        ' A tracking-number frame row for the member and PC lets the flagged form YP0002 be listed
        ' again.
        TestDb.Execute("INSERT INTO T070MemberTuisekiNoWaku VALUES ('0000000001', '001', '2', '105', 10)")
        ' YP0002's layout row and its label row both move to group " ", so the form counts as one
        ' of the user's own.
        TestDb.Execute("UPDATE T070SepDefLdgShtMstHer SET login_group_id = ' ' WHERE comprint_no = 'YP0002'")
        ' Setting use_kbn to NULL tests how an empty flag is shown.
        TestDb.Execute("UPDATE T070PrtLblCnfMst SET login_group_id = ' ', use_kbn = NULL WHERE comprint_no = 'YP0002'")
        Using frm As New Frm420107M06P01V01()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            ' Only YP0002 remains: YP0001 still belongs to G001 and is not among the user's own
            ' rows.
            Assert.Equal(2, grid.Rows.Count)
            Assert.Equal("YP0002", grid(1, "comprint_no"))
            ' An empty use flag shows as "0", marked to be written.
            Assert.Equal("0", grid(1, "use_kbn"))
            ' update_kbn "1" makes register write this row even though the user never touched it.
            Assert.Equal("1", grid(1, "update_kbn"))
            Assert.Equal("ユーザー個別設定", Find(Of LabelEx)(frm, "lbl2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub M06RegisterUpdatesAnExistingRowAndInsertsAMissingOne()
        ' Starting from the seed, YP0001 is on grid row 1 and YP0002 on row 2.
        TestDb.Reset()
        Using frm As New Frm420107M06P01V01()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            ' 使用区分 picked from its list: 使用しない.
            grid.Select(1, ColOf(grid, "use_kbn"))
            ' BeginEdit opens the cell's editor. For this column it is a drop-down, hosted as a
            ' child control of the grid.
            grid.BeginEdit(True)
            ' Single fails unless the grid holds exactly one ComboBox, which is the open editor.
            Dim list = grid.Controls.OfType(Of ComboBox)().Single()
            list.SelectedIndex = list.Items.IndexOf("使用しない")
            ' The asserts that follow read the cell only after the drop-down is closed.
            list.DroppedDown = False
            Assert.Equal("0", grid(1, "use_kbn"))
            Assert.Equal("1", grid(1, "update_kbn"))
            ' The row of YP0002 went away meanwhile: it is inserted.
            TestDb.Execute("DELETE FROM T070PrtLblCnfMst WHERE comprint_no = 'YP0002'")
            ' Marking row 2 by hand makes register handle YP0002 too. Its table row was just
            ' deleted, so register must insert it instead of updating it.
            grid(2, "update_kbn") = "1"

            Using answerer As New DialogAnswerer()
                Press(frm, "UpdateDB")
                ' Single means only one dialog came up: the completion message.
                Assert.Contains("印刷ラベル設定マスタを登録しました。", answerer.Seen.Single())
            End Using
        End Using
        ' Ordering by comprint_no makes YP0001 row 0 and YP0002 row 1 of the result.
        Dim rows = TestDb.Query("SELECT comprint_no, comprint_eda_no, use_kbn, login_group_id, login_user_id, koshin_login_user_id FROM T070PrtLblCnfMst ORDER BY comprint_no")
        Assert.Equal(2, rows.Rows.Count)
        ' The arrays are compared element by element, so each DataRow value must equal the
        ' expected string.
        Assert.Equal({"YP0001", "0", "user01"}, {rows.Rows(0)("comprint_no"), rows.Rows(0)("use_kbn"), rows.Rows(0)("koshin_login_user_id")})
        Assert.Equal({"YP0002", "1", "G001", "user01"}, {rows.Rows(1)("comprint_no"), rows.Rows(1)("use_kbn"), rows.Rows(1)("login_group_id"), rows.Rows(1)("login_user_id")})
        ' The provider reads this integer column as a 64-bit value, so the expected value is 0L
        ' and not 0.
        Assert.Equal(0L, rows.Rows(1)("comprint_eda_no"))
    End Sub

    <Fact>
    Public Sub M06LabelImageButtonOpensTheUrlHeldInSetting35()
        ' The button hands the URL to xdg-open. The test puts its own script of that name first on
        ' PATH and reads back what the script received.
        TestDb.Reset()
        ' A stand-in xdg-open on PATH writes the URL it was started with.
        Dim dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "xdg-" & Guid.NewGuid().ToString("N"))).FullName
        Dim script As String = Path.Combine(dir, "xdg-open")
        Dim opened As String = Path.Combine(dir, "url.txt")
        ' The script writes to a .tmp file and then renames it. The polling loop below therefore
        ' never sees a half-written url.txt.
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$1"" > '" & opened & ".tmp' && mv '" & opened & ".tmp' '" & opened & "'" & vbLf)
        ' The script must be executable before PATH can find it. WaitForExit makes sure chmod has
        ' finished.
        Process.Start("chmod", "+x " & script).WaitForExit()
        ' The & signs in the query string check that the whole URL arrives as one argument.
        Dim url As String = "https://example.com/label/image?kind=1&size=2"
        TestDb.Execute("UPDATE T070SigStgMst SET constant01 = :p0 WHERE sys_code_id = '35' AND code_no = '0'", url)
        Dim pathVar As String = Environment.GetEnvironmentVariable("PATH")
        ' ":" is the PATH separator on this platform. Putting the folder first makes the script
        ' win over any installed xdg-open.
        Environment.SetEnvironmentVariable("PATH", dir & ":" & pathVar)
        Using frm As New Frm420107M06P01V01()
            frm.Show()
            Find(Of FunctionButton)(frm, "btnOpenBrowser").PerformClick()
        End Using
        ' The script was already started by the click, so restoring PATH here does not affect it.
        Environment.SetEnvironmentVariable("PATH", pathVar)
        ' The script runs in its own process, so the test polls for its output every 100 ms, 50
        ' times at most. If the file never appears, ReadAllText below throws and the test fails.
        Dim waited As Integer = 0
        While Not File.Exists(opened) AndAlso waited < 5000
            Threading.Thread.Sleep(100)
            waited += 100
        End While
        ' TrimEnd drops the newline that echo adds.
        Assert.Equal(url, File.ReadAllText(opened).TrimEnd())
    End Sub

    <Fact>
    Public Sub M06LabelImageButtonDoesNothingWithoutSetting35()
        TestDb.Reset()
        ' With no rows for system code 35 there is no URL to open.
        TestDb.Execute("DELETE FROM T070SigStgMst WHERE sys_code_id = '35'")
        Using frm As New Frm420107M06P01V01()
            frm.Show()
            Find(Of FunctionButton)(frm, "btnOpenBrowser").PerformClick()
            ' The click must return without an exception and leave the form open.
            Assert.True(frm.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ColumnDisplayHidesTheUntickedColumnOnBothScreensFromTheClientStart()
        TestDb.Reset()
        ' Each tuple holds the screen ID, the column's caption in the column dialog, and the
        ' column's key in the grid.
        For Each screen In {("420107M06P01V01", "帳票種類", "report_type_nm"), ("420107M07P01V01", "トレイ", "tray_nm")}
            ' The form is created through the client's screen list, as the client starts it. The
            ' answerer shares the Using block and is disposed with the form.
            Using frm As Form = jp.pelrora.LabelPrintClient.Client.ScreenList.Find(screen.Item1).Create(), answerer As New DialogAnswerer()
                frm.Show()
                ' The queued handler runs when the column dialog opens: it unticks one column and
                ' confirms.
                answerer.Add(Sub(dialog)
                                 Dim list = Find(Of CheckedListBox)(dialog, "lstColumns")
                                 list.SetItemChecked(list.Items.IndexOf(screen.Item2), False)
                                 Find(Of Button)(dialog, "btnOK").PerformClick()
                             End Sub)
                ' Press triggers the function-bar button bound to the method name
                ' "DisplayColumnChange".
                Press(frm, "DisplayColumnChange")
                Assert.False(Find(Of FlexGridEx)(frm, "frgGrid").Cols(screen.Item3).Visible)
            End Using
            ' A second, fresh instance must read the saved choice back, so the hiding outlives the
            ' form.
            Using frm As Form = jp.pelrora.LabelPrintClient.Client.ScreenList.Find(screen.Item1).Create()
                frm.Show()
                Assert.False(Find(Of FlexGridEx)(frm, "frgGrid").Cols(screen.Item3).Visible)
                ' The key column stays visible: only the unticked column is hidden.
                Assert.True(Find(Of FlexGridEx)(frm, "frgGrid").Cols("comprint_no").Visible)
            End Using
        Next
    End Sub

    ' ---- M07 プリンタ設定 ----

    Private Const INSERT_SETTING As String =
        "INSERT INTO T070MstPrintrStg (com_member_id, com_pc_id, login_group_id, login_user_id, comprint_no, comprint_eda_no," &
        " printer_nm, tray_cd, tray_nm, yohaku_top, yohaku_left) VALUES ('0000000001', '001', 'G001', 'user01', :p0, 0, :p1, :p2, :p3, :p4, :p5)"

    <Fact>
    Public Sub M07ListsTheFormsWithTheirPrinterTrayAndMargins()
        TestDb.Reset()
        ' The arguments fill :p0 to :p5 in order: form, printer, tray code, tray name, top margin
        ' and left margin. The left margin is negative.
        TestDb.Execute(INSERT_SETTING, "YP0002", "FilePrinter", "258", "トレイ2", 2.5D, -3D)
        Using frm As New Frm420107M07P01V01()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            ' M07 lists both seed forms after the header row, whether or not a form has a printer
            ' setting.
            Assert.Equal(3, grid.Rows.Count)
            Assert.Equal("YP0001", grid(1, "comprint_no"))
            ' YP0001 has no setting row, so its printer cell holds DBNull.
            Assert.Equal(DBNull.Value, grid(1, "printer_nm"))
            Assert.Equal({"YP0002", "FilePrinter", "トレイ2"}, {grid(2, "comprint_no"), grid(2, "printer_nm"), grid(2, "tray_nm")})
            Assert.Equal(2.5D, grid(2, "yohaku_top"))
            Assert.Equal(-3D, grid(2, "yohaku_left"))
            ' A ComboList of "..." gives the printer cell an ellipsis button. ClickCellButton
            ' presses it in a later test.
            Assert.Equal("...", grid.Cols("printer_nm").ComboList)
        End Using
    End Sub

    <Fact>
    Public Sub M07MarginsOutOfRangeAreRefusedInTheCellAndOnRegister()
        TestDb.Reset()
        Using frm As New Frm420107M07P01V01()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            Using answerer As New DialogAnswerer()
                ' Bounds: top -10 .. 999.99, left -18 .. 999.99.
                For Each edit In {("yohaku_top", "-10", True), ("yohaku_top", "-10.01", False), ("yohaku_top", "999.99", True), ("yohaku_top", "1000", False),
                                  ("yohaku_left", "-18", True), ("yohaku_left", "-18.01", False), ("yohaku_left", "999.99", True), ("yohaku_left", "999.991", False)}
                    ' The cell is set to 5 before each edit, so a refused edit shows up as the
                    ' value staying 5.
                    grid(1, edit.Item1) = 5D
                    ' The dialog count is taken first, so an accepted edit can be shown to raise
                    ' no dialog.
                    Dim seen As Integer = answerer.Seen.Count
                    ' EditCell types the text into the cell. For example, "-10.01" for the top
                    ' margin falls below -10 and is refused, while "999.991" for the left margin
                    ' exceeds 999.99 and is refused even though it differs only in the third
                    ' decimal place.
                    EditCell(grid, 1, edit.Item1, edit.Item2)
                    If edit.Item3 Then
                        ' An accepted value is stored as a Decimal, hence the CDec of the typed
                        ' text.
                        Assert.Equal(CDec(edit.Item2), grid(1, edit.Item1))
                        Assert.Equal(seen, answerer.Seen.Count)
                    Else
                        Assert.Equal(5D, grid(1, edit.Item1))
                        Assert.Contains("余白の値が入力できる範囲を超えています。", answerer.Seen.Last())
                    End If
                Next

                ' A value out of range in the table stops the register before anything is asked or written.
                grid(2, "yohaku_left") = -20D
                Dim before As Integer = answerer.Seen.Count
                Press(frm, "Modify")
                ' Skip(before).Single() demands exactly one new dialog: the range message, with no
                ' confirmation before it.
                Assert.Contains("余白の値が入力できる範囲を超えています。", answerer.Seen.Skip(before).Single())
            End Using
        End Using
        ' Reset leaves this table empty here, so zero rows shows that register wrote nothing.
        Assert.Equal(0, TestDb.Query("SELECT * FROM T070MstPrintrStg").Rows.Count)
    End Sub

    <Fact>
    Public Sub M07PickAPrinterForACellOrForEveryTickedRow()
        TestDb.Reset()
        Using frm As New Frm420107M07P01V01()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            ' The answers are used in order: Cancel for the first printer dialog, OK for the
            ' second, OK for the third.
            Using answerer As New DialogAnswerer(DialogResult.Cancel, DialogResult.OK, DialogResult.OK)
                ' "選択" is the tick column. With only row 2 ticked, the bar button fills only that
                ' row.
                grid(2, "選択") = True
                Press(frm, "PrinterSearch")
                ' A cancelled dialog leaves the row as it was.
                Assert.Equal(DBNull.Value, grid(2, "printer_nm"))
                ' Under Mono no printer is installed: the stand-in and its first tray are offered.
                Press(frm, "PrinterSearch")
                Assert.Equal({"FilePrinter", "257", "トレイ1"}, {grid(2, "printer_nm"), grid(2, "tray_cd"), grid(2, "tray_nm")})
                ' Row 1 was not ticked, so the bar button left it unchanged.
                Assert.Equal(DBNull.Value, grid(1, "printer_nm"))

                ' The cell's own button fills its row only, whether or not that row is ticked.
                ClickCellButton(grid, 1, "printer_nm")
                Assert.Equal({"FilePrinter", "257", "トレイ1"}, {grid(1, "printer_nm"), grid(1, "tray_cd"), grid(1, "tray_nm")})
                Assert.StartsWith("プリンタ選択", answerer.Seen(0))
                ' Exactly three dialogs were shown, all of them printer dialogs, with no
                ' confirmation or error in between.
                Assert.Equal(3, answerer.Seen.Count)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub M07RegisterReplacesTheSettingsInOneTransaction()
        TestDb.Reset()
        ' An existing YP0001 setting with margins 1 and 1 lets the test check that register
        ' replaces it.
        TestDb.Execute(INSERT_SETTING, "YP0001", "OldPrinter", "1", "old", 1D, 1D)
        Using frm As New Frm420107M07P01V01()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            grid(1, "printer_nm") = "FilePrinter"
            grid(1, "tray_cd") = "258"
            grid(1, "tray_nm") = "トレイ2"
            grid(1, "yohaku_top") = 12.5D
            ' -18 is the smallest left margin allowed, so register must accept it.
            grid(2, "yohaku_left") = -18D

            ' A failing insert rolls the delete back.
            TestDb.Execute("CREATE TRIGGER no_insert BEFORE INSERT ON T070MstPrintrStg BEGIN SELECT RAISE(ABORT, 'no'); END")
            Using answerer As New DialogAnswerer()
                Press(frm, "Modify")
                ' The first dialog asks for confirmation and the second reports the failure.
                Assert.Contains("プリンター設定を登録します。", answerer.Seen(0))
                Assert.Contains("プリンター設定の登録に失敗しました。", answerer.Seen(1))
            End Using
            Assert.Equal("OldPrinter", TestDb.Query("SELECT printer_nm FROM T070MstPrintrStg").Rows.Cast(Of DataRow)().Single()(0))

            ' The same form is registered again. Its grid still holds the edits from the failed
            ' attempt.
            TestDb.Execute("DROP TRIGGER no_insert")
            Using answerer As New DialogAnswerer()
                Press(frm, "Modify")
                Assert.Contains("プリンター設定を登録しました。", answerer.Seen(1))
            End Using
        End Using
        Dim rows = TestDb.Query("SELECT comprint_no, printer_nm, tray_cd, tray_nm, yohaku_top, yohaku_left, login_group_id FROM T070MstPrintrStg ORDER BY comprint_no")
        ' Both forms are written, including YP0002, which had no setting row before.
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal({"YP0001", "FilePrinter", "258", "トレイ2", "G001"}, {rows.Rows(0)("comprint_no"), rows.Rows(0)("printer_nm"), rows.Rows(0)("tray_cd"), rows.Rows(0)("tray_nm"), rows.Rows(0)("login_group_id")})
        Assert.Equal(12.5D, rows.Rows(0)("yohaku_top"))
        ' Only the top margin of YP0001 was edited. The left margin keeps the 1 that was loaded
        ' into the grid.
        Assert.Equal(1D, rows.Rows(0)("yohaku_left"))
        Assert.Equal(-18D, rows.Rows(1)("yohaku_left"))
    End Sub

    <Fact>
    Public Sub M07TestPrintNeedsExactlyOneTickedFormNotListedInKnrPrtNo()
        TestDb.Reset()
        ' YP0002 gets a printer, tray and margins of 10 mm top and 20 mm left.
        TestDb.Execute(INSERT_SETTING, "YP0002", "FilePrinter", "258", "トレイ2", 10D, 20D)
        ' Listing YP0001 in T070MstKnrPrtNo bars it from test printing.
        TestDb.Execute("INSERT INTO T070MstKnrPrtNo VALUES ('YP0001', '管理番号')")
        Dim page As String = Path.Combine(TestDb.Folder, "print", "printpreviewdata_YP0002_0_1.png")
        ' Deleting any earlier output ensures the page checked below comes from this run.
        File.Delete(page)
        Using frm As New Frm420107M07P01V01()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            Using answerer As New DialogAnswerer()
                ' With nothing ticked, the first refusal asks for a selection.
                Press(frm, "Preview")
                Assert.Contains("送り状を選択してください。", answerer.Seen.Last())
                ' Ticking "all" ticks both rows, which trips the one-only rule.
                Find(Of CheckBoxEx)(frm, "chkAll").Checked = True
                Press(frm, "Preview")
                Assert.Contains("プレビュー時は送り状を1件だけ選択してください。", answerer.Seen.Last())
                ' Only YP0001 stays ticked, and it is barred by T070MstKnrPrtNo.
                grid(2, "選択") = False
                Press(frm, "Preview")
                Assert.Contains("この送り状はテスト印刷できません。", answerer.Seen.Last())
                ' Each refusal raised exactly one dialog.
                Assert.Equal(3, answerer.Seen.Count)

                grid(1, "選択") = False
                grid(2, "選択") = True
                Press(frm, "Preview")
                Assert.Contains("テスト印刷を開始します。", answerer.Seen.Last())
            End Using
        End Using
        ' The stand-in printer took the page: the 5 mm mark sits at the margins (left 20 mm, top 10 mm; 100 dpi).
        Dim log As String = File.ReadAllLines(Path.Combine(TestDb.Folder, "print", "print.log")).Last()
        ' The fields are tab-separated. After the first one, which is skipped, come the document
        ' name, printer, tray name and output file. The log holds the tray name, not the tray
        ' code.
        Assert.Equal({"printpreviewdata_YP0002_0", "FilePrinter", "トレイ2", page}, log.Split(ControlChars.Tab).Skip(1))
        ' Disposing the Bitmap releases its lock on the file.
        Using image As New Bitmap(page)
            Assert.Equal(Color.Black.ToArgb(), image.GetPixel(88, 49).ToArgb())
            ' The corner pixel lies inside both margins and must stay white. The black pixel lies
            ' past both margins, which shows the stored margins offset the drawing.
            Assert.Equal(Color.White.ToArgb(), image.GetPixel(20, 20).ToArgb())
        End Using
    End Sub

End Class
