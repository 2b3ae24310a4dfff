Imports System.Diagnostics
Imports System.IO
Imports System.Text
Imports System.Threading.Tasks
Imports System.Xml

' The updater (part 018) ends in Environment.Exit and shows its errors in message boxes, so each test
' starts it as its own process, as a user does, in a temporary install folder made from bin/ (the
' program, the ADODB and database stand-ins, Configuration/Settings.xml, db/schema.sql, the database)
' with the version folders the test stages under verapp/. The client 420107K01P01V01.exe there is a
' shell script that writes the fields it was started with to started.txt. Mono's trace of
' MessageBox.Show gives the text of a message box; the box is then closed by ending that process.
Public Class UpdaterTests
    Implements IDisposable

    Private Const UpdaterExe As String = "jppelroraLabelPrintClientK01P01V.exe"
    Private Shared ReadOnly SJis As Encoding = Encoding.GetEncoding("Shift_JIS")
    Private ReadOnly _dir As String = Path.Combine(Path.GetTempPath(), "upd-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(_dir, "Configuration"))
        Directory.CreateDirectory(Path.Combine(_dir, "db"))
        For Each f In {UpdaterExe, "ADODB.dll", "Priralor.Connection.dll", "Priralor.Connection.SQLite.dll", "log4net.dll", "Configuration/Settings.xml", "db/schema.sql"}
            File.Copy(f, Path.Combine(_dir, f))
        Next
        File.WriteAllText(InDir("420107K01P01V01.exe"), "#!/bin/sh" & vbLf & "echo ""$@"" > started.txt" & vbLf)
        Process.Start("chmod", "+x " & InDir("420107K01P01V01.exe")).WaitForExit()
        File.WriteAllText(InDir("readme.txt"), "old")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(_dir, True)
    End Sub

    Private Function InDir(name As String) As String
        Return Path.Combine(_dir, name)
    End Function

    ''' <summary>Stages verapp/ver with the files (path, text, path, text ...) and their FileList.</summary>
    Private Sub Stage(ver As String, ParamArray files As String())
        Dim verDir As String = Path.Combine(_dir, "verapp", ver)
        Dim list As New List(Of String)
        For i As Integer = 0 To files.Length - 1 Step 2
            Dim p As String = Path.Combine(verDir, files(i))
            Directory.CreateDirectory(Path.GetDirectoryName(p))
            If files(i + 1) IsNot Nothing Then File.WriteAllText(p, files(i + 1), SJis)
            list.Add(files(i).Replace("/", "\"))
        Next
        Directory.CreateDirectory(verDir)
        File.WriteAllLines(Path.Combine(verDir, "FileList"), list, SJis)
    End Sub

    ''' <summary>Runs the updater from the install folder; returns the message box it showed, if any.</summary>
    Private Function Run(args As String) As String
        Dim psi As New ProcessStartInfo("mono", "--trace=M:System.Windows.Forms.MessageBox:Show " & UpdaterExe & " " & args) With {
            .WorkingDirectory = _dir, .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Encoding.UTF8}
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p As Process = Process.Start(psi)
            Dim box = Task.Run(Function()
                                   Dim line As String = p.StandardOutput.ReadLine()
                                   Do Until line Is Nothing OrElse line.Contains("MessageBox:Show")
                                       line = p.StandardOutput.ReadLine()
                                   Loop
                                   Return line
                               End Function)
            Dim ended As Boolean = box.Wait(120000)
            If Not p.HasExited Then p.Kill()
            Assert.True(ended, "the updater did not end")
            Return box.Result
        End Using
    End Function

    Private Function ClientVersion() As String
        Dim doc As New XmlDocument()
        doc.Load(InDir("Configuration/Settings.xml"))
        Return doc.GetElementsByTagName("ClientVersion")(0).InnerText
    End Function

    Private Function Started() As String
        Return If(File.Exists(InDir("started.txt")), File.ReadAllText(InDir("started.txt")).TrimEnd(), Nothing)
    End Function

    <Fact>
    Public Sub NewVersionIsCopiedOverTheInstallAndTheClientStarted()
        Stage("1.0.1", "readme.txt", "new", "image/a.png", "png")

        Assert.Null(Run("0,1,2,3,4,5,6,1.0.1,1.0.0COPY"))

        Assert.Equal("new", File.ReadAllText(InDir("readme.txt")))
        Assert.True(File.Exists(InDir("image/a.png")))
        Assert.Equal("1.0.1", ClientVersion())
        Assert.Equal("0,1,2,3,4,5,6,,0000,", Started())
        Assert.Empty(Directory.GetFileSystemEntries(InDir("verapp")))
    End Sub

    <Fact>
    Public Sub TwoVersionsAreAppliedInOrder()
        Stage("1.0.1", "readme.txt", "v101", "a.txt", "a")
        Stage("1.0.2", "readme.txt", "v102", "b.txt", "b")

        Run("0,1,2,3,4,5,6,1.0.2,1.0.0COPY")

        Assert.Equal("v102", File.ReadAllText(InDir("readme.txt")))
        Assert.True(File.Exists(InDir("a.txt")) AndAlso File.Exists(InDir("b.txt")))
        Assert.Equal("1.0.2", ClientVersion())
        Assert.Equal("0,1,2,3,4,5,6,,0000,", Started())
    End Sub

    <Fact>
    Public Sub OlderRequestedVersionIsRefusedWithItsMessage()
        Stage("1.0.0", "readme.txt", "new")
        Dim version As String = ClientVersion()

        Dim box As String = Run("0,1,2,3,4,5,6,1.0.0,1.0.1")

        Assert.Contains("取込バージョンが不正です。", box)
        Assert.Contains("更新エラー", box)
        Assert.Equal("old", File.ReadAllText(InDir("readme.txt")))
        Assert.True(Directory.Exists(InDir("verapp/1.0.0")))
        Assert.Equal(version, ClientVersion())
        Assert.Null(Started())
    End Sub

    <Fact>
    Public Sub VersionsCompareAsNumbersAndAnEqualVersionIsLeftAsItIs()
        ' Started without arguments: the loose file in verapp names the installed version, the
        ' highest folder the requested one; 1.10.0 is above 1.9.1, and from 1.9.0 the next minor
        ' version comes first.
        Stage("1.9.1", "nine.txt", "9")
        Stage("1.10.0", "ten.txt", "10")
        File.WriteAllText(InDir("verapp/1.9.0"), "")

        Run("")

        Assert.True(File.Exists(InDir("ten.txt")))
        Assert.False(File.Exists(InDir("nine.txt")))
        Assert.Equal("1.10.0", ClientVersion())
        Assert.Equal(",,,,,,,1.10.0,0000,", Started())

        Stage("1.10.0", "readme.txt", "new")
        Run("0,1,2,3,4,5,6,1.10.0,1.10.0COPY")
        Assert.Equal("old", File.ReadAllText(InDir("readme.txt")))
        Assert.True(Directory.Exists(InDir("verapp/1.10.0")))
    End Sub

End Class
