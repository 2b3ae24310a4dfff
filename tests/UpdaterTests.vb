Imports System.Diagnostics
Imports System.IO
Imports System.Text
Imports System.Xml

' The updater (K01P01V01) ends in Environment.Exit and shows its errors in message boxes, so each test
' starts it as its own process, as a user does, in a temporary install folder made from bin/ (the
' program, the ADODB and database stand-ins, Configuration/Settings.xml, db/schema.sql, the database)
' with the version folders the test stages under verapp/. The client 420107K01P01V01.exe there is a
' shell script that writes the fields it was started with to started.txt.
Public Class UpdaterTests
    Implements IDisposable

    Private Const UpdaterExe As String = "jppelroraLabelPrintClientK01P01V.exe"
    ''' <summary>
    ''' Staged files and FileLists are written in this encoding.
    ''' </summary>
    Private Shared ReadOnly SJis As Encoding = Encoding.GetEncoding("Shift_JIS")
    Private ReadOnly _inst As New InstallFolder(UpdaterExe, "ADODB.dll", "Priralor.Connection.dll", "Priralor.Connection.SQLite.dll", "log4net.dll", "Configuration/Settings.xml", "db/schema.sql")

    Public Sub New()
        ' The script writes to a temporary file and renames it, so Started never reads a
        ' half-written started.txt.
        File.WriteAllText(_inst.InDir("420107K01P01V01.exe"), "#!/bin/sh" & vbLf & "echo ""$@"" > started.tmp && mv started.tmp started.txt" & vbLf)
        ' The script must be executable for the updater to start it.
        Process.Start("chmod", "+x " & _inst.InDir("420107K01P01V01.exe")).WaitForExit()
        ' This is the installed copy the staged versions overwrite; tests read it back to tell
        ' whether an update ran.
        File.WriteAllText(_inst.InDir("readme.txt"), "old")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _inst.Dispose()
    End Sub

    ''' <summary>Stages verapp/ver with the files (path, text, path, text ...) and their FileList.</summary>
    Private Sub Stage(ver As String, ParamArray files As String())
        Dim verDir As String = Path.Combine(_inst.Dir, "verapp", ver)
        Dim list As New List(Of String)
        For i As Integer = 0 To files.Length - 1 Step 2
            Dim p As String = Path.Combine(verDir, files(i))
            Directory.CreateDirectory(Path.GetDirectoryName(p))
            ' A Nothing text lists the path in the FileList without creating the file.
            If files(i + 1) IsNot Nothing Then File.WriteAllText(p, files(i + 1), SJis)
            list.Add(files(i).Replace("/", "\"))
        Next
        ' This also covers a version staged with no files.
        Directory.CreateDirectory(verDir)
        File.WriteAllLines(Path.Combine(verDir, "FileList"), list, SJis)
    End Sub

    Private Function ClientVersion() As String
        Dim doc As New XmlDocument()
        doc.Load(_inst.InDir("Configuration/Settings.xml"))
        Return doc.GetElementsByTagName("ClientVersion")(0).InnerText
    End Function

    ''' <summary>The fields the client was started with; it runs on after the updater has ended.</summary>
    Private Function Started() As String
        ' The client is polled up to 100 times, 100 ms apart, which gives about 10 seconds.
        ' Nothing means the client never started.
        For i As Integer = 1 To 100
            If File.Exists(_inst.InDir("started.txt")) Then Return File.ReadAllText(_inst.InDir("started.txt")).TrimEnd()
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub NewVersionIsCopiedOverTheInstallAndTheClientStarted()
        Stage("1.0.1", "readme.txt", "new", "image/a.png", "png")

        ' The eighth field is the requested version and the ninth the installed one. The client
        ' receives the first seven fields, an empty eighth field and 0000.
        Assert.Null(_inst.Run(UpdaterExe, "0,1,2,3,4,5,6,1.0.1,1.0.0COPY"))

        Assert.Equal("new", File.ReadAllText(_inst.InDir("readme.txt")))
        Assert.True(File.Exists(_inst.InDir("image/a.png")))
        Assert.Equal("1.0.1", ClientVersion())
        Assert.Equal("0,1,2,3,4,5,6,,0000,", Started())
        ' The applied version folders are removed from verapp.
        Assert.Empty(Directory.GetFileSystemEntries(_inst.InDir("verapp")))
    End Sub

    <Fact>
    Public Sub TwoVersionsAreAppliedInOrder()
        Stage("1.0.1", "readme.txt", "v101", "a.txt", "a")
        Stage("1.0.2", "readme.txt", "v102", "b.txt", "b")

        ' Going from 1.0.0 to 1.0.2 applies 1.0.1 and then 1.0.2. Files of both remain, and
        ' readme.txt ends with 1.0.2's text.
        _inst.Run(UpdaterExe, "0,1,2,3,4,5,6,1.0.2,1.0.0COPY")

        Assert.Equal("v102", File.ReadAllText(_inst.InDir("readme.txt")))
        Assert.True(File.Exists(_inst.InDir("a.txt")) AndAlso File.Exists(_inst.InDir("b.txt")))
        Assert.Equal("1.0.2", ClientVersion())
        Assert.Equal("0,1,2,3,4,5,6,,0000,", Started())
    End Sub

    <Fact>
    Public Sub UpdateWaitsUntilTheClientHasEnded()
        Stage("1.0.1", "readme.txt", "new")
        ' The client of bin/, started as a user starts it.
        Dim client As Process = Process.Start("mono", "420107K01P01V01.exe")
        Dim update = Threading.Tasks.Task.Run(Function() _inst.Run(UpdaterExe, "0,1,2,3,4,5,6,1.0.1,1.0.0COPY"))
        Try
            ' After five seconds the client is still running, and the install must still be
            ' untouched.
            Threading.Thread.Sleep(5000)
            Assert.Equal("old", File.ReadAllText(_inst.InDir("readme.txt")))
        Finally
            ' Once the client is killed, the waiting update goes on.
            client.Kill()
        End Try
        update.Wait()
        Assert.Equal("new", File.ReadAllText(_inst.InDir("readme.txt")))
    End Sub

    <Theory>
    <InlineData("1", "labelprint.db")>
    <InlineData("0", "labelprint.accdb,labelprint01.accdb,labelprint02.accdb,labelprint03.accdb")>
    Public Sub FirstInstallRunsTheScriptsThroughAdodbIntoTheDatabase(sqlType As String, dbs As String)
        File.WriteAllText(_inst.InDir("Configuration/Settings.xml"), File.ReadAllText(_inst.InDir("Configuration/Settings.xml")).Replace("<SQLType>1</SQLType>", "<SQLType>" & sqlType & "</SQLType>"))
        ' Statements are split at GO lines, matched regardless of case or surrounding spaces. QUIT
        ' ends the script, so the DELETE after it never runs and the inserted message survives.
        Dim script As String = String.Join(vbCrLf, {
            "ALTER TABLE T070VerInf ADD renkei_ver NVARCHAR(20) NULL", "GO",
            "INSERT INTO T070MsgMst (message_id, message_nm, message_kbn)", "VALUES (N'I0742010301', N'初回のメッセージ', N'I')", "GO",
            "UPDATE T070VerInf SET renkei_ver = '1.0.0' WHERE ver_sbt = '06'", "  go ",
            "QUIT", "DELETE FROM T070MsgMst", "GO"})
        Stage("1.0.0", "mscript.sql", script, "mscript01.sql", script, "mscript02.sql", script, "mscript03.sql", script, "sscript.sql", script)

        ' Installed version 0.0.0 makes this a first install, which runs the staged scripts.
        _inst.Run(UpdaterExe, "0,1,2,3,4,5,6,1.0.0,0.0.0")

        For Each db In dbs.Split(","c)
            Assert.Equal("初回のメッセージ", _inst.Query(db, "SELECT message_nm FROM T070MsgMst WHERE message_id = 'I0742010301'").Rows(0)(0))
            Assert.Equal("1.0.0", _inst.Query(db, "SELECT renkei_ver FROM T070VerInf WHERE ver_sbt = '06'").Rows(0)(0))
            Assert.Empty(_inst.Query(db, "SELECT * FROM T070MsgMst WHERE message_id = 'Z9999999999'").Rows)
        Next
        ' The scripts are run, not copied into the install folder.
        Assert.False(File.Exists(_inst.InDir("mscript.sql")) OrElse File.Exists(_inst.InDir("sscript.sql")))
        ' After a first install the client gets the requested version in the eighth field, unlike
        ' after a copy.
        Assert.Equal("0,1,2,3,4,5,6,1.0.0,0000,", Started())
    End Sub

    <Fact>
    Public Sub FirstInstallGoesOnWhenADatabaseHasNoScript()
        File.WriteAllText(_inst.InDir("Configuration/Settings.xml"), File.ReadAllText(_inst.InDir("Configuration/Settings.xml")).Replace("<SQLType>1</SQLType>", "<SQLType>0</SQLType>"))
        ' Only mscript.sql is staged; the Access databases whose scripts are missing do not stop
        ' the install.
        Stage("1.0.0", "mscript.sql", "INSERT INTO T070MsgMst (message_id, message_nm, message_kbn) VALUES (N'I0742010301', N'初回のメッセージ', N'I')" & vbCrLf & "GO")

        _inst.Run(UpdaterExe, "0,1,2,3,4,5,6,1.0.0,0.0.0")

        Assert.Equal("初回のメッセージ", _inst.Query("labelprint.accdb", "SELECT message_nm FROM T070MsgMst WHERE message_id = 'I0742010301'").Rows(0)(0))
        Assert.Equal("0,1,2,3,4,5,6,1.0.0,0000,", Started())
    End Sub

    <Fact>
    Public Sub MissingListedFileStopsTheUpdateAndRollsBackTheVersionInfo()
        ' download_ver is raised beforehand, so the test can see it rolled back to 1.0.0.
        _inst.Query("labelprint.db", "UPDATE T070VerInf SET download_ver = '1.0.1' WHERE ver_sbt = '06'")
        Stage("1.0.1", "readme.txt", "new", "bin/missing.dll", Nothing)

        _inst.Run(UpdaterExe, "0,1,2,3,4,5,6,1.0.1,1.0.0COPY")

        ' The updater leaves this file behind when an update fails.
        Assert.True(File.Exists(_inst.InDir("YPRVERUPNG")))
        Dim row As DataRow = _inst.Query("labelprint.db", "SELECT download_ver, update_ver FROM T070VerInf WHERE ver_sbt = '06'").Rows(0)
        Assert.Equal({"1.0.0", "1.0.0"}, {row(0), row(1)})
        Assert.Equal("old", File.ReadAllText(_inst.InDir("readme.txt")))
        Assert.Empty(Directory.GetFileSystemEntries(_inst.InDir("verapp")))
        Assert.Equal("1.0.0", ClientVersion())
        ' On failure the client gets -1 and the message in place of 0000.
        Assert.StartsWith("0,1,2,3,4,5,6,,-1,バージョンアップのファイルが一部削除されているため", Started())
    End Sub

    <Fact>
    Public Sub WithoutVerappFolderTheClientIsStarted()
        ' With nothing to apply, the updater shows no box and starts the client at once.
        Assert.Null(_inst.Run(UpdaterExe, "0,1,2,3,4,5,6,1.0.1,1.0.0COPY"))

        Assert.Equal("0,1,2,3,4,5,6,,0000,", Started())
    End Sub

    <Fact>
    Public Sub OlderRequestedVersionIsRefusedWithItsMessage()
        Stage("1.0.0", "readme.txt", "new")
        Dim version As String = ClientVersion()

        ' Run returns the text of the box shown: the message and its title.
        Dim box As String = _inst.Run(UpdaterExe, "0,1,2,3,4,5,6,1.0.0,1.0.1")

        Assert.Contains("取込バージョンが不正です。", box)
        Assert.Contains("更新エラー", box)
        Assert.Equal("old", File.ReadAllText(_inst.InDir("readme.txt")))
        Assert.True(Directory.Exists(_inst.InDir("verapp/1.0.0")))
        Assert.Equal(version, ClientVersion())
        ' A refused update does not start the client.
        Assert.False(File.Exists(_inst.InDir("started.txt")))
    End Sub

    <Fact>
    Public Sub VersionsCompareAsNumbersAndAnEqualVersionIsLeftAsItIs()
        ' Started without arguments: the loose file in verapp names the installed version, the
        ' highest folder the requested one; 1.10.0 is above 1.9.1, and from 1.9.0 the next minor
        ' version comes first.
        Stage("1.9.1", "nine.txt", "9")
        Stage("1.10.0", "ten.txt", "10")
        ' This loose file, not a folder, names the installed version.
        File.WriteAllText(_inst.InDir("verapp/1.9.0"), "")

        _inst.Run(UpdaterExe, "")

        Assert.True(File.Exists(_inst.InDir("ten.txt")))
        Assert.False(File.Exists(_inst.InDir("nine.txt")))
        Assert.Equal("1.10.0", ClientVersion())
        ' Started without arguments, the client gets seven empty fields and the version applied.
        Assert.Equal(",,,,,,,1.10.0,0000,", Started())

        Stage("1.10.0", "readme.txt", "new")
        ' The requested version equals the installed 1.10.0, so nothing is copied and the folder
        ' stays in verapp.
        _inst.Run(UpdaterExe, "0,1,2,3,4,5,6,1.10.0,1.10.0COPY")
        Assert.Equal("old", File.ReadAllText(_inst.InDir("readme.txt")))
        Assert.True(Directory.Exists(_inst.InDir("verapp/1.10.0")))
    End Sub

End Class
