Imports System.Diagnostics
Imports System.IO
Imports System.Text
Imports System.Threading.Tasks

''' <summary>
''' A temporary install folder made from files of bin/. Programs that end in End or Environment.Exit
''' run from it as their own process, as a user starts them (Run): Mono's trace of MessageBox.Show
''' gives the text of a message box; the box is then closed by ending that process.
''' </summary>
Public Class InstallFolder
    Implements IDisposable

    Public ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "inst-" & Guid.NewGuid().ToString("N"))

    ''' <summary>Copies the files (paths below bin/) into Configuration/ and db/ folders of its own.</summary>
    Public Sub New(ParamArray files As String())
        Directory.CreateDirectory(Path.Combine(Dir, "Configuration"))
        Directory.CreateDirectory(Path.Combine(Dir, "db"))
        For Each f In files
            File.Copy(f, InDir(f))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Dir, True)
    End Sub

    Public Function InDir(name As String) As String
        Return Path.Combine(Dir, name)
    End Function

    ''' <summary>Runs a program of the folder; returns the first message box it showed or the line of
    ''' the marker method (a trace spec, M:Type:Method) it entered, the process then ended; Nothing
    ''' when it ended by itself.</summary>
    Public Function Run(exe As String, args As String, Optional marker As String = "") As String
        Dim psi As New ProcessStartInfo("mono", "--trace=M:System.Windows.Forms.MessageBox:Show" & If(marker = "", "", "," & marker) & " " & exe & " " & args) With {
            .WorkingDirectory = Dir, .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Encoding.UTF8}
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p As Process = Process.Start(psi)
            Dim line As String = Nothing
            Dim reading As Task = Task.Run(Sub()
                                               Do
                                                   line = p.StandardOutput.ReadLine()
                                               Loop Until line Is Nothing OrElse line.Contains("ENTER:")
                                           End Sub)
            Dim ended As Boolean = reading.Wait(120000)
            If line IsNot Nothing OrElse Not ended Then p.Kill()
            p.WaitForExit()
            Assert.True(ended, exe & " did not end")
            Return line
        End Using
    End Function

    ''' <summary>Runs SQL on a database file of the folder (made from the schema when missing).</summary>
    Public Function Query(db As String, sql As String) As DataTable
        Using cn = New Priralor.Connection.SQLiteProvider().CreateConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & InDir(db))
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                Dim t As New DataTable()
                t.Load(cmd.ExecuteReader())
                Return t
            End Using
        End Using
    End Function

End Class
