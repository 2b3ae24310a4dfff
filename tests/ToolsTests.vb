Imports System.IO
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.DeleteTool

' The data delete tool (DeleteTool) is driven through its MainForm on the database of bin/, as the
' program opens it; after a delete in Access mode it starts bin/RTBTOOL.exe (the working folder).
' RTBTOOL and the delete tool's start Ends, so they run as their own process from a
' temporary install folder (see InstallFolder).
Public Class ToolsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own install folder holding
    ''' these files, and Dispose releases it.
    ''' </summary>
    Private ReadOnly _inst As New InstallFolder("db/schema.sql", "RTBTOOL.exe", "jppelroraLabelPrintClientDeleteT.exe", "jp.pelrora.LabelPrintClient.Z01I01V01.dll", "Priralor.Connection.dll", "Priralor.Connection.SQLite.dll", "log4net.dll")
    ''' <summary>
    ''' This is the date the tests expect the tool to derive from the 30 retention days they enter.
    ''' It is computed once for the class, from today's date.
    ''' </summary>
    Private Shared ReadOnly Cutoff As Date = Today.AddDays(-30)

    Public Sub New()
        ' The install folder gets the working folder's Settings.xml with SQLType 0, the Access
        ' mode whose databases are the .accdb files, so the programs started there by hand work on
        ' those files. If the exact SQLType 1 element is absent, the copy is left unchanged.
        File.WriteAllText(_inst.InDir("Configuration/Settings.xml"), File.ReadAllText("Configuration/Settings.xml").Replace("<SQLType>1</SQLType>", "<SQLType>0</SQLType>"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _inst.Dispose()
    End Sub

    ' ---- the delete tool (DeleteTool) ----

    ''' <summary>A shipment (header parts _1/_2/_3 and one detail row) registered or printed on the given days.</summary>
    Private Shared Sub Ship(kanriNo As String, delKbn As String, toroku As Date, okuriprint As Object)
        TestDb.Execute("INSERT INTO T070DpcPlnTrxHer_1 (kanri_no) VALUES (:p0)", kanriNo)
        TestDb.Execute("INSERT INTO T070DpcPlnTrxHer_2 (kanri_no) VALUES (:p0)", kanriNo)
        ' Only part _3 carries the values the tool selects on. del_kbn 1 marks a trashed row,
        ' toroku_ymd is the registration day and okuriprint_ymd the print day; a print day of
        ' Nothing makes the shipment a plan rather than history.
        TestDb.Execute("INSERT INTO T070DpcPlnTrxHer_3 (kanri_no, del_kbn, toroku_ymd, okuriprint_ymd) VALUES (:p0, :p1, :p2, :p3)", kanriNo, delKbn, toroku, okuriprint)
        TestDb.Execute("INSERT INTO T070DpcPlnTrxBDw (kanri_no, meisai_no) VALUES (:p0, 1)", kanriNo)
    End Sub

    ''' <summary>Old and new rows of each section (plan/history, list/trash) and an import list.</summary>
    Private Shared Sub SeedSections()
        ' With 30 days entered, the OLD and TRASH rows at 40 days fall before the cutoff and the
        ' NEW rows at 5 days after it. H_NEW was registered 60 days ago but printed 5 days ago,
        ' and it survives, so history is judged by its print day.
        Ship("P_OLD", "0", Today.AddDays(-40), Nothing)
        Ship("P_NEW", "0", Today.AddDays(-5), Nothing)
        Ship("P_TRASH", "1", Today.AddDays(-40), Nothing)
        Ship("H_OLD", "0", Today.AddDays(-60), Today.AddDays(-40))
        Ship("H_NEW", "0", Today.AddDays(-60), Today.AddDays(-5))
        Ship("H_TRASH", "1", Today.AddDays(-60), Today.AddDays(-40))
        ' The import list rows carry no date; a delete that runs empties them whatever days are
        ' entered.
        TestDb.Execute("INSERT INTO T070ImpListHeader (imp_no) VALUES ('1')")
        TestDb.Execute("INSERT INTO T070ImpListBody (imp_no, row_no) VALUES ('1', 1)")
    End Sub

    ''' <summary>The shipments left, the same in every part of them.</summary>
    Private Shared Function Shipments() As String
        Dim parts As New List(Of String)
        For Each table In {"T070DpcPlnTrxHer_1", "T070DpcPlnTrxHer_2", "T070DpcPlnTrxHer_3", "T070DpcPlnTrxBDw"}
            ' Each part gives a sorted, comma-joined list of its kanri_no values, so the strings
            ' compare equal only if the same shipments are left.
            parts.Add(String.Join(",", TestDb.Query("SELECT kanri_no FROM " & table & " ORDER BY kanri_no").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0)))))
        Next
        ' This fails if a delete removed some parts of a shipment and left the others.
        Assert.Single(parts.Distinct())
        Return parts(0)
    End Function

    ''' <summary>Opens the tool's form, enters the days, unticks the named boxes and presses 削除,
    ''' answering OK; returns the message boxes it showed.</summary>
    Private Shared Function RunDelete(days As String, ParamArray untick As String()) As List(Of String)
        Using frm As New MainForm()
            ' The answerer is created before the click so it can answer the confirmation and
            ' result boxes that the click raises. Its Seen list is read only after it is disposed.
            Dim answerer As New DialogAnswerer()
            frm.Show()
            ' Controls are looked up by name in the form's top-level collection, so these controls
            ' must sit directly on the form.
            frm.Controls("txtDays").Text = days
            For Each name In untick
                ' All four section boxes start ticked; the tests untick the sections they want
                ' kept.
                CType(frm.Controls(name), CheckBox).Checked = False
            Next
            CType(frm.Controls("btnDelete"), Button).PerformClick()
            answerer.Dispose()
            Return answerer.Seen
        End Using
    End Function

    <Fact>
    Public Sub DeleteRemovesTheOlderRowsOfTheTickedSectionsAndEmptiesTheImportLists()
        TestDb.Reset()
        SeedSections()

        ' With ckRireki_ListDel unticked, P_OLD, P_TRASH and H_OLD go and H_TRASH stays. That
        ' makes the 3 in the message, which counts shipments, not the four rows of each.
        Dim seen = RunDelete("30", "ckRireki_ListDel")

        ' The last box is the result; the boxes before it include the confirmation.
        Assert.Contains("「3」件のデータを削除しました。", seen.Last())
        Assert.Equal("H_NEW,H_TRASH,P_NEW", Shipments())
        ' The import lists are emptied even though the history trash section was kept.
        Assert.Empty(TestDb.Query("SELECT * FROM T070ImpListHeader").Rows)
        Assert.Empty(TestDb.Query("SELECT * FROM T070ImpListBody").Rows)
    End Sub

    <Fact>
    Public Sub CutoffIsTheDateTheDaysAgoWithItsWholeDay()
        TestDb.Reset()
        ' A plan registered at 23:59 on the cutoff date is deleted and one on the next day is
        ' kept, so the cutoff takes in that date's whole day. The H pair checks the same boundary
        ' on the print day.
        Ship("P_LAST", "0", Cutoff.AddHours(23).AddMinutes(59), Nothing)
        Ship("P_NEXT", "0", Cutoff.AddDays(1), Nothing)
        Ship("H_LAST", "0", Cutoff, Cutoff.AddHours(23).AddMinutes(59))
        Ship("H_NEXT", "0", Cutoff, Cutoff.AddDays(1))
        Using frm As New MainForm()
            frm.Controls("txtDays").Text = "30"
            ' The help label follows the days box as it is typed. It shows the cutoff date in the
            ' form CStr gives it under the current culture.
            Assert.Equal("（ " & CStr(Cutoff) & " 以前のデータを削除 ）", frm.Controls("lblHelp").Text)
        End Using

        RunDelete("30")

        Assert.Equal("H_NEXT,P_NEXT", Shipments())
    End Sub

    <Fact>
    Public Sub BlankDaysOrNoTickedSectionIsRefused()
        TestDb.Reset()
        SeedSections()

        ' Both runs are refused before any confirmation, so each shows exactly one box.
        Dim noBox = RunDelete("30", "ckYotei_List", "ckYotei_ListDel", "ckRireki_List", "ckRireki_ListDel")
        Dim noDays = RunDelete("")

        Assert.Contains("削除対象データを指定してください。", noBox.Single())
        Assert.Contains("保持日数を入力してください。", noDays.Single())
        Assert.Equal("H_NEW,H_OLD,H_TRASH,P_NEW,P_OLD,P_TRASH", Shipments())
        ' A refused run leaves the import list in place as well.
        Assert.Single(TestDb.Query("SELECT * FROM T070ImpListBody").Rows)
    End Sub

    <Fact>
    Public Sub PastedDaysThatAreNoNumberAreRefused()
        TestDb.Reset()
        SeedSections()

        ' Text like this can only come in by pasting; it is refused with the same message as a
        ' blank entry.
        Dim seen = RunDelete("30日")

        Assert.Contains("保持日数を入力してください。", seen.Last())
        Assert.Equal("H_NEW,H_OLD,H_TRASH,P_NEW,P_OLD,P_TRASH", Shipments())
    End Sub

    <Fact>
    Public Sub InAccessModeTheDeleteIsFollowedByRtbtoolCompactingTheDatabase()
        Dim db As String = Path.Combine(TestDb.Folder, "labelprint.accdb")
        TestDb.WithSqlType("0", Sub()
                                    SeedSections()
                                    ' 2000 rows of 600 hex characters each (from 300 random bytes)
                                    ' make the file large. The delete empties this table, so
                                    ' compaction has to shrink the file to below half its size.
                                    TestDb.Execute("INSERT INTO T070ImpListBody (imp_no, err_msg) WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 2000) SELECT i, hex(randomblob(300)) FROM n")
                                    Dim size As Long = New FileInfo(db).Length

                                    Dim seen = RunDelete("30")

                                    ' With all four boxes ticked, P_OLD, P_TRASH, H_OLD and
                                    ' H_TRASH are deleted, which gives 4.
                                    Assert.Contains("「4」件のデータを削除しました。", seen.Last())
                                    ' RTBTOOL runs as its own process after the delete, so the
                                    ' test polls until the file has shrunk and the .tmp file
                                    ' beside it is gone.
                                    Assert.True(WaitFor(Function() New FileInfo(db).Length < size / 2 AndAlso Not File.Exists(db & ".tmp")), "the database was not compacted")
                                    Priralor.Connection.DataAccess.CloseAll()
                                    Assert.Equal("H_NEW,P_NEW", Shipments())
                                End Sub)
    End Sub

    Private Shared Function WaitFor(condition As Func(Of Boolean)) As Boolean
        ' The condition is checked up to 600 times, 100 ms apart, which gives about a minute.
        For i As Integer = 1 To 600
            If condition() Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ' ---- programs started by hand from the install folder ----

    ''' <summary>A database file of the schema whose deleted rows left free pages behind; returns its size.</summary>
    Private Function WithFreeSpace(file As String) As Long
        ' Deleted rows leave free pages in a SQLite file, which keeps its size until it is
        ' compacted. The size returned is therefore the uncompacted one the tests compare against.
        _inst.Query(file, "INSERT INTO T070ImpListBody (imp_no, err_msg) WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 2000) SELECT i, hex(randomblob(300)) FROM n")
        _inst.Query(file, "DELETE FROM T070ImpListBody")
        Return New FileInfo(_inst.InDir(file)).Length
    End Function

    <Fact>
    Public Sub DeleteToolStartsOnlyBesideTheClient()
        ' With no client executable beside it, the tool stops with this message.
        Assert.Contains("ゆうプリＲフォルダ直下で実行してください。", _inst.Run("jppelroraLabelPrintClientDeleteT.exe", ""))

        ' Any file with the client's name passes the check, so only the file's existence is
        ' tested.
        File.WriteAllText(_inst.InDir("420107K01P01V01.exe"), "client")
        ' The run now reaches the form's load step, so the start got past the folder check.
        Assert.Contains("MainForm:Form_Load", _inst.Run("jppelroraLabelPrintClientDeleteT.exe", "", "M:jp.pelrora.LabelPrintClient.DeleteTool.MainForm:Form_Load"))
    End Sub

    <Fact>
    Public Sub RtbtoolWithoutArgumentEndsAtOnce()
        Dim size As Long = WithFreeSpace("labelprint.accdb")

        ' A null result means the run showed no message box.
        Assert.Null(_inst.Run("RTBTOOL.exe", "", "M:RTBTOOL.mRun:Sub_Run_Init"))
        ' The size is unchanged, so nothing was compacted.
        Assert.Equal(size, New FileInfo(_inst.InDir("labelprint.accdb")).Length)
    End Sub

    <Fact>
    Public Sub Rtbtool000CompactsEachAccessFileOfTheFolderAndEnds()
        Dim sizes = {WithFreeSpace("labelprint.accdb"), WithFreeSpace("labelprint01.accdb")}

        Assert.Null(_inst.Run("RTBTOOL.exe", "000"))

        Assert.True(New FileInfo(_inst.InDir("labelprint.accdb")).Length < sizes(0) / 2)
        Assert.True(New FileInfo(_inst.InDir("labelprint01.accdb")).Length < sizes(1) / 2)
        ' Compaction keeps the data; the single user row is still there.
        Assert.Single(_inst.Query("labelprint.accdb", "SELECT * FROM T070UsrLinMst").Rows)
        ' No temporary files are left behind in the folder.
        Assert.Empty(Directory.GetFiles(_inst.Dir, "*.tmp"))
    End Sub

    <Fact>
    Public Sub Rtbtool100RelinksTheFilesOfTheFolderAndEnds()
        Dim size As Long = WithFreeSpace("labelprint.accdb")

        Assert.Null(_inst.Run("RTBTOOL.exe", "100"))

        ' Mode 100 leaves the free pages in place; only 000 compacts.
        Assert.Equal(size, New FileInfo(_inst.InDir("labelprint.accdb")).Length)
    End Sub

    <Fact>
    Public Sub Rtbtool200CopiesTheRowsOfTheMdbIntoTheAccdbAndEnds()
        ' The accdb has a row of its own before the copy.
        _inst.Query("labelprint.accdb", "INSERT INTO T070ImpListHeader (imp_no, data_nm) VALUES ('2', 'new')")
        _inst.Query("labelprint.mdb", "UPDATE T070UsrLinMst SET login_user_name = '旧ユーザ'")
        _inst.Query("labelprint.mdb", "INSERT INTO T070ImpListHeader (imp_no, data_nm) VALUES ('1', 'old')")

        Assert.Null(_inst.Run("RTBTOOL.exe", "200"))

        ' Single shows the accdb's table was replaced by the mdb's rows, not merged with them: its
        ' own 'new' row is gone.
        Assert.Equal("旧ユーザ", _inst.Query("labelprint.accdb", "SELECT login_user_name FROM T070UsrLinMst").Rows.Cast(Of DataRow)().Single()(0))
        Assert.Equal("old", _inst.Query("labelprint.accdb", "SELECT data_nm FROM T070ImpListHeader").Rows.Cast(Of DataRow)().Single()(0))
    End Sub

End Class
