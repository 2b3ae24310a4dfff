Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

<Collection("UI")>
Public Class Add360Tests

    Private Shared Function RunSetup(dir As String, ParamArray answers As DialogResult()) As DialogAnswerer
        Dim old As String = Directory.GetCurrentDirectory()
        Directory.SetCurrentDirectory(dir)
        Try
            Using frm As New Add360.Form1()
                Dim answerer As New DialogAnswerer(answers)
                answerer.Keep(frm)
                frm.Show()
                GetType(Add360.Form1).GetMethod("Button1_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm, EventArgs.Empty})
                answerer.Dispose()
                Return answerer
            End Using
        Finally
            Directory.SetCurrentDirectory(old)
        End Try
    End Function

    <Fact>
    Public Sub SetupCopiesDaoFilesWritesKeysAndLogsEachStep()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "add360-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(dir, "dao_org"))
        File.WriteAllText(Path.Combine(dir, "dao_org", "dao360.dll"), "dll")

        Dim answerer = RunSetup(dir, DialogResult.OK, DialogResult.OK)

        Assert.True(File.Exists(Path.Combine(dir, "C:", "Program Files", "Common Files", "microsoft shared", "DAO", "dao360.dll")))
        Dim key = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("TypeLib\{00025E01-0000-0000-C000-000000000046}\5.0")
        Assert.Equal("Microsoft DAO 3.6 Object Library", key.GetValue(""))
        Dim log As String = File.ReadAllText(Path.Combine(dir, "ゆうプリＲ設定ツール処理結果.log"), Text.Encoding.GetEncoding("Shift_JIS"))
        Assert.Contains("Step10．TypeLib", log)
        Assert.Contains("Step11．Exception", log)
        Assert.DoesNotContain("コピー失敗", log)
        Assert.Equal(2, answerer.Seen.Count)
    End Sub

    <Fact>
    Public Sub SetupWithoutDaoOrgStopsWithItsMessage()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "add360-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)

        Dim answerer = RunSetup(dir, DialogResult.OK)

        Assert.Contains("必要なファイルがないため", answerer.Seen.Single())
        Assert.Contains("dao_orgフォルダ無し", File.ReadAllText(Path.Combine(dir, "ゆうプリＲ設定ツール処理結果.log"), Text.Encoding.GetEncoding("Shift_JIS")))
    End Sub

End Class
