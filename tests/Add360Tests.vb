Imports System.IO

''' <summary>The setup tool (Add360) run in an install folder of its own, answering its boxes OK.</summary>
Public Class Add360Tests
    Implements IDisposable

    Private ReadOnly _inst As New InstallFolder()

    Public Sub Dispose() Implements IDisposable.Dispose
        _inst.Dispose()
    End Sub

    ''' <summary>Presses 設定開始 with the install folder as the working folder; the boxes it showed.</summary>
    Private Function RunSetup() As List(Of String)
        Dim old As String = Directory.GetCurrentDirectory()
        ' The tool runs with the install folder as the current directory, and the copied DLL is
        ' checked under a "C:" folder inside it. The Finally puts the old directory back even when
        ' the click throws.
        Directory.SetCurrentDirectory(_inst.Dir)
        Try
            Using frm As New Add360.Form1(), answerer As New DialogAnswerer()
                frm.Show()
                Click(frm, "Button1_Click")
                Return answerer.Seen
            End Using
        Finally
            Directory.SetCurrentDirectory(old)
        End Try
    End Function

    Private Function Log() As String
        ' The log is read as Shift_JIS so that the Japanese step texts compare with the ones in
        ' the asserts.
        Return File.ReadAllText(_inst.InDir("ゆうプリＲ設定ツール処理結果.log"), Text.Encoding.GetEncoding("Shift_JIS"))
    End Function

    <Fact>
    Public Sub SetupCopiesDaoFilesWritesKeysAndLogsEachStep()
        Directory.CreateDirectory(_inst.InDir("dao_org"))
        File.WriteAllText(_inst.InDir("dao_org/dao360.dll"), "dll")

        ' With dao_org holding the DLL, the run is expected to show two boxes. The run without
        ' dao_org expects exactly one.
        Assert.Equal(2, RunSetup().Count)

        Assert.True(File.Exists(Path.Combine(_inst.Dir, "C:", "Program Files", "Common Files", "microsoft shared", "DAO", "dao360.dll")))
        Dim key = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("TypeLib\{00025E01-0000-0000-C000-000000000046}\5.0")
        Assert.Equal("Microsoft DAO 3.6 Object Library", key.GetValue(""))
        Assert.Contains("Step10．TypeLib", Log())
        Assert.Contains("Step11．Exception", Log())
        Assert.DoesNotContain("コピー失敗", Log())
    End Sub

    <Fact>
    Public Sub SetupWithoutDaoOrgStopsWithItsMessage()
        ' Single() also fails the test unless exactly one box was shown, so the run must stop
        ' right after its message.
        Assert.Contains("必要なファイルがないため", RunSetup().Single())
        Assert.Contains("dao_orgフォルダ無し", Log())
    End Sub

End Class
