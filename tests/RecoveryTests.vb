Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports HarmonyLib
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.ゆうプリRリカバリーツール

' The recovery tool (RecoveryTool) is driven in the test host from bin/, where it is installed. It
' checks its own file name (Application.ExecutablePath) against the CPUMode of the settings; in the
' test host that path is the test host's, so each test sets it, through a Harmony patch of
' Application.ExecutablePath, to the name the tool is run under. Its settings, backups and trace
' log lie in its folder (My.Application.Info.DirectoryPath): tests/xunit.runner.json turns shadow
' copying off so that this folder is bin/.
Public Class RecoveryTests
    Implements IDisposable

    ''' <summary>
    ''' The tool's own folder, where its settings, backups and the Access file lie.
    ''' </summary>
    Private Shared ReadOnly Bin As String = TestDb.Folder
    Private Shared ReadOnly SettingsFile As String = Path.Combine(Bin, "Configuration", "Settings.xml")
    ''' <summary>
    ''' One Harmony instance for every test. UnpatchAll with its Id removes only the patches made
    ''' under "RecoveryTests".
    ''' </summary>
    Private Shared ReadOnly Patcher As New Harmony("RecoveryTests")
    ''' <summary>
    ''' Shared because the Harmony postfix is a static method. Run sets it before each form is
    ''' created.
    ''' </summary>
    Private Shared _exePath As String
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this snapshot of the settings is taken before
    ''' every test and written back in Dispose.
    ''' </summary>
    Private ReadOnly _settings As String = File.ReadAllText(SettingsFile)

    Private Shared Sub DeleteBackups()
        ' File.Delete does not throw when the file is absent, so this runs both before and after a
        ' test whatever the test left.
        For Each f In {"labelprint_rtool.bak", "labelprint_old.accdb"}
            File.Delete(Path.Combine(Bin, f))
        Next
    End Sub

    Public Sub New()
        TestDb.Reset()
        DeleteBackups()
        ' The postfix runs after the real getter of Application.ExecutablePath and overwrites its
        ' result, so the tool sees Bin joined with the name given to Run.
        Patcher.Patch(GetType(Application).GetProperty("ExecutablePath").GetGetMethod(),
                      postfix:=New HarmonyMethod(GetType(RecoveryTests).GetMethod(NameOf(ExePath), BindingFlags.NonPublic Or BindingFlags.Static)))
    End Sub

    ''' <summary>
    ''' Patches come off first so later tests see the real path. The settings are restored because
    ''' WithoutSettingsFileShowsItsMessage deletes the file.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Patcher.UnpatchAll(Patcher.Id)
        File.WriteAllText(SettingsFile, _settings)
        DeleteBackups()
        TestDb.Reset()
    End Sub

    ''' <summary>
    ''' Harmony binds a parameter named __result to the patched method's return value, and ByRef
    ''' lets the postfix replace it.
    ''' </summary>
    Private Shared Sub ExePath(ByRef __result As String)
        __result = _exePath
    End Sub

    ''' <summary>Opens the tool as run under exeName, clicks the button and answers the boxes; returns them.</summary>
    Private Shared Function Run(exeName As String, button As String, ParamArray answers As Object()) As List(Of String)
        _exePath = Path.Combine(Bin, exeName)
        Dim frm As New MainForm()
        Using answerer As New DialogAnswerer(answers)
            frm.Show()
            ' The handlers are private, so they are invoked by name through reflection with the
            ' form as sender, as a click would call them.
            GetType(MainForm).GetMethod(button, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm, EventArgs.Empty})
            ' キャンセル closes the tool; after 実行 it stays open.
            Assert.Equal(button = "BtnClose_Click", frm.IsDisposed)
            ' After 実行 the form is still open, so it is disposed here in every case.
            frm.Dispose()
            Return answerer.Seen
        End Using
    End Function

    Private Shared Function Recover(ParamArray answers As Object()) As List(Of String)
        ' The name the tool accepts in these tests.
        ' WronglyNamedCopyShowsTheBitnessMessageAndChangesNothing uses a copy's name instead.
        Return Run("ゆうプリRリカバリーツール_32bit.exe", "BtnOK_Click", answers)
    End Function

    ''' <summary>Runs SQL on an Access file of bin/ through DataAccess, as the tool reaches it.</summary>
    Private Shared Function OnAccess(file As String, stmt As String) As DataTable
        DataAccess.SetProperty(DataAccess.PROVIDER, "Priralor.Connection.SQLiteProvider, Priralor.Connection.SQLite", "test")
        DataAccess.SetProperty(DataAccess.CONNECTION_STRING, "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & Path.Combine(Bin, file), "test")
        DataAccess.SetProperty(DataAccess.INSTANCE_STATUS, "new", "test")
        Dim dt As New DataTable()
        ' The query is disposed before the DataAccess it came from, since Using releases its
        ' resources in reverse order.
        Using da As DataAccess = DataAccess.GetInstance("test"), q As PreparedQuery = da.CreatePreparedQuery(stmt)
            q.Fill(dt)
        End Using
        Return dt
    End Function

    Private Shared Function Columns(file As String, table As String) As List(Of String)
        Return OnAccess(file, "PRAGMA table_info(" & table & ")").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("name"))).ToList()
    End Function

    ''' <summary>The Access file as the repair expects it: the rebuilt columns under their old names, with data.</summary>
    Private Shared Sub OldAccessColumns()
        ' Trailing spaces are added to three column names, and rows are inserted under those
        ' names, so the repair has data to carry across.
        For Each stmt In {
            "ALTER TABLE T070MemberFarPdtDic RENAME COLUMN koshin_login_user_id TO [koshin_login_user_id ]",
            "ALTER TABLE T070DTplpcPlnTrxHer_2 RENAME COLUMN kuko_delvrydaynumpslnum TO [kuko_delvrydaynumpslnum   ]",
            "ALTER TABLE T070DTplpcPlnTrxHer_2 RENAME COLUMN kuko_delvrydaynumobscod TO [kuko_delvrydaynumobscod   ]",
            "INSERT INTO T070MemberFarPdtDic (com_member_id, com_pc_id, kamotsushohin_cd, [koshin_login_user_id ]) VALUES ('0000000001', '001', '01', 'user01')",
            "INSERT INTO T070DTplpcPlnTrxHer_2 (com_member_id, com_pc_id, tpl_id, [kuko_delvrydaynumpslnum   ], [kuko_delvrydaynumobscod   ]) VALUES ('0000000001', '001', 99, '123456', '12345')"}
            OnAccess("labelprint.accdb", stmt)
        Next
    End Sub

    <Fact>
    Public Sub SqlServerRecoveryBacksUpUpdatesAndEmptiesTheLockTable()
        ' Every version row is set to one value, so the assertions can tell the reset '01' row
        ' from the rows left alone.
        TestDb.Execute("UPDATE T070VerInf SET download_ver = '20240101000000', update_ver = '20240101000000', before_check_date = '20240101000000'")
        TestDb.Execute("UPDATE T070MemberDic SET acd_status_lbk_xst = '0', apl_tmt_ymd = '20250331'")
        ' A lock row that the repair must empty while the backup keeps it.
        TestDb.Execute("INSERT INTO T070XclCtl (xcl_kbn, machine_id, login_user_id) VALUES ('1', 'PC01', 'user01')")

        Dim boxes = Recover(DialogResult.OK, DialogResult.OK)

        Assert.Contains("リカバリーが完了しました。", boxes.Last())
        Dim ver = TestDb.Query("SELECT ver_sbt, download_ver, update_ver, before_check_date FROM T070VerInf ORDER BY ver_sbt")
        ' Row 0 is ver_sbt '01', and all three of its columns go back to the value Reset leaves.
        Assert.Equal({"01", "19700101090000", "19700101090000", "19700101090000"}, ver.Rows(0).ItemArray)
        Assert.Equal("20240101000000", ver.Rows(1)("download_ver"))
        Dim member = TestDb.Query("SELECT acd_status_lbk_xst, apl_tmt_ymd FROM T070MemberDic").Rows(0)
        Assert.Equal({"1", "99991231"}, member.ItemArray)
        Assert.Empty(TestDb.Query("SELECT * FROM T070XclCtl").Rows)
        ' The backup is the database as it was before the repair.
        Dim backup As String = Path.Combine(Bin, "labelprint_rtool.bak")
        ' The backup is opened as an Access file although its extension is .bak.
        Assert.Single(OnAccess(backup, "SELECT * FROM T070XclCtl").Rows)
    End Sub

    <Fact>
    Public Sub AccessRecoveryKeepsOldCopiesAndRebuildsTheColumnsWithTheirData()
        TestDb.WithSqlType("0", Sub()
                                    OldAccessColumns()

                                    Dim boxes = Recover(DialogResult.OK, DialogResult.OK)

                                    Assert.Contains("リカバリーが完了しました。", boxes.Last())
                                    ' The old copy keeps the spaced name, and the live file has
                                    ' the trimmed one.
                                    Assert.Contains("koshin_login_user_id ", Columns("labelprint_old.accdb", "T070MemberFarPdtDic"))
                                    Assert.Contains("koshin_login_user_id", Columns("labelprint.accdb", "T070MemberFarPdtDic"))
                                    ' Neither spaced names nor the _wk work columns remain after
                                    ' the rebuild.
                                    Assert.DoesNotContain(Columns("labelprint.accdb", "T070DTplpcPlnTrxHer_2"), Function(c) c.EndsWith(" ") OrElse c.EndsWith("_wk"))
                                    Assert.Equal("user01", OnAccess("labelprint.accdb", "SELECT koshin_login_user_id FROM T070MemberFarPdtDic").Rows(0)(0))
                                    Dim tpl = OnAccess("labelprint.accdb", "SELECT kuko_delvrydaynumpslnum, kuko_delvrydaynumobscod FROM T070DTplpcPlnTrxHer_2 WHERE tpl_id = 99").Rows(0)
                                    Assert.Equal({"123456", "12345"}, tpl.ItemArray)
                                    Assert.Equal("1", OnAccess("labelprint.accdb", "SELECT acd_status_lbk_xst FROM T070MemberDic").Rows(0)(0))
                                End Sub)
    End Sub

    <Fact>
    Public Sub AccessRecoveryOnColumnsAlreadyRebuiltRollsEverythingBack()
        ' The old names are missing, so the copies into the work columns fail and the file's
        ' transaction is rolled back: the data stays as it was.
        TestDb.WithSqlType("0", Sub()
                                    ' The insert uses the already-trimmed name, so no spaced
                                    ' column exists for the repair to copy.
                                    OnAccess("labelprint.accdb", "INSERT INTO T070MemberFarPdtDic (com_member_id, koshin_login_user_id) VALUES ('0000000001', 'user01')")

                                    Dim boxes = Recover(DialogResult.OK, DialogResult.OK)

                                    Assert.Contains("リカバリーが中断しました。", boxes.Last())
                                    Assert.Equal("user01", OnAccess("labelprint.accdb", "SELECT koshin_login_user_id FROM T070MemberFarPdtDic").Rows(0)(0))
                                    ' The member flag stays '0', so the member update was rolled
                                    ' back with the rest.
                                    Assert.Equal("0", OnAccess("labelprint.accdb", "SELECT acd_status_lbk_xst FROM T070MemberDic").Rows(0)(0))
                                    Assert.DoesNotContain(Columns("labelprint.accdb", "T070MemberFarPdtDic"), Function(c) c.EndsWith("_wk"))
                                End Sub)
    End Sub

    <Fact>
    Public Sub WronglyNamedCopyShowsTheBitnessMessageAndChangesNothing()
        TestDb.Execute("INSERT INTO T070XclCtl (xcl_kbn) VALUES ('1')")

        ' Both answers are offered, yet the tool stops at the name check before any change.
        Dim boxes = Run("ゆうプリRリカバリーツール_32bit - コピー.exe", "BtnOK_Click", DialogResult.OK, DialogResult.OK)

        Assert.Contains("「ゆうプリRリカバリーツール_32bit.exe」を実行してください。", boxes.Last())
        Assert.Single(TestDb.Query("SELECT * FROM T070XclCtl").Rows)
        ' No backup is made, so the name check comes before the backup step.
        Assert.False(File.Exists(Path.Combine(Bin, "labelprint_rtool.bak")))
    End Sub

    <Fact>
    Public Sub WithoutSettingsFileShowsItsMessage()
        File.Delete(SettingsFile)

        Dim boxes = Recover(DialogResult.OK, DialogResult.OK)

        Assert.Contains("ゆうプリRの設定ファイルが存在しません。", boxes.Last())
    End Sub

    <Fact>
    Public Sub CancelClosesTheToolAndAnsweringCancelRunsNothing()
        ' The close button shows no box, and Run itself checks that the form was disposed.
        Assert.Empty(Run("ゆうプリRリカバリーツール_32bit.exe", "BtnClose_Click"))

        TestDb.Execute("INSERT INTO T070XclCtl (xcl_kbn) VALUES ('1')")
        ' Cancel on the first box ends the run with that one box, and the lock row stays.
        Assert.Single(Recover(DialogResult.Cancel))
        Assert.Single(TestDb.Query("SELECT * FROM T070XclCtl").Rows)
    End Sub

End Class
