' Sets up a machine so the DAO 3.6 library can be used: a single button handler copies files from
' a "dao_org" folder beside the current directory into the shared DAO folder under Program Files,
' writes the interface and type library keys under HKEY_CLASSES_ROOT, then runs regsvr32 on the
' copied dao360.dll. Every action is appended to one Shift_JIS log file, and each value's before
' and after state is recorded. The order matters: files are copied before the registry points at
' them and before regsvr32 loads the DLL.
Imports System.IO
Imports System.Text
Imports Microsoft.Win32

Public Class Form1

    ''' <summary>
    ''' Runs the whole setup in order: check the source folder, confirm with the user, copy files,
    ''' write registry steps 1 to 10, then run regsvr32. Each phase has its own Try, so one failure
    ''' is logged and the later phases still run.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim sLogMessage As String = String.Empty

        'ログファイルを開く
        Dim objSws As System.IO.StreamWriter   'ログ用ライタ
        ' The log is opened in append mode (True), so repeated runs add to one file. It sits in
        ' the current working directory, which may differ from the executable's folder.
        Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
        objSws = New System.IO.StreamWriter(System.IO.Directory.GetCurrentDirectory() & "\ゆうプリＲ設定ツール処理結果.log", True, enc)

        ' Despite its name, sLogMessage holds the source folder path. Both the existence check and
        ' GetFiles read it.
        sLogMessage = System.IO.Path.Combine(System.IO.Directory.GetCurrentDirectory(), "dao_org")

        '置き換え元の確認
        If System.IO.Directory.Exists(sLogMessage) = False Then
            ' A missing source folder stops everything before any copy or registry write. The
            ' writer is closed before the form closes, so this line is flushed to the log.
            objSws.WriteLine("※※※※※　dao_orgフォルダ無し。処理中断（" & Now.ToString() & "）※※※※※")
            MsgBox("必要なファイルがないため、処理を中断します。", MsgBoxStyle.OkOnly, "DAO360.dll設定")
            objSws.Close()
            Me.Close()
            Exit Sub
        End If

        'MSGBOXでお知らせ
        If MsgBox("設定を開始しますが、よろしいですか？", MsgBoxStyle.OkCancel, "DAO360.dll設定") = MsgBoxResult.Cancel Then
            ' On Cancel the form stays open and the writer is closed, so the button can be pressed
            ' again and will reopen the log.
            objSws.Close()
            Exit Sub
        End If

        objSws.WriteLine("▼▼▼▼▼　レジストリ設定開始　（" & Now.ToString() & "）　▼▼▼▼▼")

        'フォルダーの存在確認 実行先が　C:\Program Files\Common Files\microsoft shared\DAO
        If System.IO.Directory.Exists("C:\Program Files\Common Files\microsoft shared\DAO") = False Then
            ' CreateDirectory also creates any missing parent folders along the path.
            objSws.WriteLine("コピー先フォルダ作成 フォルダーパス：C:\Program Files\Common Files\microsoft shared\DAO")
            System.IO.Directory.CreateDirectory("C:\Program Files\Common Files\microsoft shared\DAO".Replace("\"c, System.IO.Path.DirectorySeparatorChar))
        End If

        'ファイルコピー
        Try
            ' GetFiles returns only the top-level files of dao_org, so subfolders are not copied.
            Dim allFiles As String() = System.IO.Directory.GetFiles(sLogMessage)

            Dim f As String
            For Each f In allFiles

                objSws.WriteLine("ファイルコピー：C:\Program Files\Common Files\microsoft shared\DAO\" & System.IO.Path.GetFileName(f))
                ' Overwrite is True, so an existing file with the same name is replaced. For
                ' example, dao_org\dao360.dll goes to ...\microsoft shared\DAO\dao360.dll.
                System.IO.File.Copy(f, ("C:\Program Files\Common Files\microsoft shared\DAO\" & System.IO.Path.GetFileName(f)).Replace("\"c, System.IO.Path.DirectorySeparatorChar), True)
            Next f
        Catch ex As Exception
            ' The Try wraps the whole loop, so the first failed copy skips all remaining files.
            ' The registry steps below still run.
            objSws.WriteLine("Dao360.dll コピー失敗" + vbCrLf + "エラー詳細：" & ex.Message.ToString)
        End Try

        'レジストリ設定
        'Step1 
        Try
            objSws.WriteLine("Step1．CreateSubKey:Interface\{00000021-0000-0010-8000-00AA006D2EA4}")
            Dim registryKey As RegistryKey
            ' CreateSubKey opens the key if it exists or creates it, and returns it writable.
            ' Without write access to HKEY_CLASSES_ROOT it throws, and the Catch logs the
            ' exception.
            registryKey = Registry.ClassesRoot.CreateSubKey("Interface\{00000021-0000-0010-8000-00AA006D2EA4}")
            ' Passing String.Empty as the default makes a missing value log as blank instead of
            ' failing on ToString. Each later step repeats this pattern.
            objSws.WriteLine("　Before：" & registryKey.GetValue("", String.Empty).ToString)
            ' The name "" writes the key's default (unnamed) value.
            registryKey.SetValue("", "_DBEngine")
            objSws.WriteLine("　After：" & registryKey.GetValue("").ToString)
            registryKey.Close()
        Catch ex As Exception
            objSws.WriteLine("Step1．Exception：" & ex.Message.ToString)
        End Try

        'Step2
        Try
            objSws.WriteLine("Step2．Interface\{00000021-0000-0010-8000-00AA006D2EA4}\ProxyStubClsid")
            Dim registryKey As RegistryKey
            registryKey = Registry.ClassesRoot.CreateSubKey("Interface\{00000021-0000-0010-8000-00AA006D2EA4}\ProxyStubClsid")
            objSws.WriteLine("　Before：" & registryKey.GetValue("", String.Empty).ToString)
            registryKey.SetValue("", "{00020424-0000-0000-C000-000000000046}")
            objSws.WriteLine("　After：" & registryKey.GetValue("").ToString)
            registryKey.Close()
        Catch ex As Exception
            objSws.WriteLine("Step2．Exception：" & ex.Message.ToString)
        End Try

        'Step3
        Try
            objSws.WriteLine("Step3．Interface\{00000021-0000-0010-8000-00AA006D2EA4}\ProxyStubClsid32")
            Dim registryKey As RegistryKey
            registryKey = Registry.ClassesRoot.CreateSubKey("Interface\{00000021-0000-0010-8000-00AA006D2EA4}\ProxyStubClsid32")
            objSws.WriteLine("　Before：" & registryKey.GetValue("", String.Empty).ToString)
            registryKey.SetValue("", "{00020424-0000-0000-C000-000000000046}")
            objSws.WriteLine("　After：" & registryKey.GetValue("").ToString)
            registryKey.Close()
        Catch ex As Exception
            objSws.WriteLine("Step3．Exception：" & ex.Message.ToString)
        End Try

        'Step4
        Try
            objSws.WriteLine("Step4．Interface\{00000021-0000-0010-8000-00AA006D2EA4}\TypeLib")
            Dim registryKey As RegistryKey
            registryKey = Registry.ClassesRoot.CreateSubKey("Interface\{00000021-0000-0010-8000-00AA006D2EA4}\TypeLib")
            objSws.WriteLine("　Before①：" & registryKey.GetValue("", String.Empty).ToString)
            registryKey.SetValue("", "{00025E01-0000-0000-C000-000000000046}")
            objSws.WriteLine("　After①：" & registryKey.GetValue("").ToString)
            ' This step writes a second, named value, "Version", to the same key and logs it as ②.
            objSws.WriteLine("　Before②：" & registryKey.GetValue("Version", String.Empty).ToString)
            registryKey.SetValue("Version", "5.0")
            objSws.WriteLine("　After②：" & registryKey.GetValue("Version").ToString)
            registryKey.Close()
        Catch ex As Exception
            objSws.WriteLine("Step4．Exception：" & ex.Message.ToString)
        End Try

        'Step5
        Try
            objSws.WriteLine("Step5．TypeLib\{00025E01-0000-0000-C000-000000000046}")
            Dim registryKey As RegistryKey
            registryKey = Registry.ClassesRoot.CreateSubKey("TypeLib\{00025E01-0000-0000-C000-000000000046}")
            objSws.WriteLine("　Before：" & registryKey.GetValue("", String.Empty).ToString)
            ' The default value is set explicitly to an empty string, so "After" logs blank rather
            ' than a missing value.
            registryKey.SetValue("", "")
            objSws.WriteLine("　After：" & registryKey.GetValue("").ToString)
            registryKey.Close()
        Catch ex As Exception
            objSws.WriteLine("Step5．Exception：" & ex.Message.ToString)
        End Try

        'Step6
        Try
            objSws.WriteLine("Step6．TypeLib\{00025E01-0000-0000-C000-000000000046}\5.0")
            Dim registryKey As RegistryKey
            registryKey = Registry.ClassesRoot.CreateSubKey("TypeLib\{00025E01-0000-0000-C000-000000000046}\5.0")
            objSws.WriteLine("　Before：" & registryKey.GetValue("", String.Empty).ToString)
            registryKey.SetValue("", "Microsoft DAO 3.6 Object Library")
            objSws.WriteLine("　After：" & registryKey.GetValue("").ToString)
            registryKey.Close()
        Catch ex As Exception
            objSws.WriteLine("Step6．Exception：" & ex.Message.ToString)
        End Try

        'Step7
        Try
            objSws.WriteLine("Step7．TypeLib\{00025E01-0000-0000-C000-000000000046}\5.0\0")
            Dim registryKey As RegistryKey
            registryKey = Registry.ClassesRoot.CreateSubKey("TypeLib\{00025E01-0000-0000-C000-000000000046}\5.0\0")
            objSws.WriteLine("　Before：" & registryKey.GetValue("", String.Empty).ToString)
            registryKey.SetValue("", "")
            objSws.WriteLine("　After：" & registryKey.GetValue("").ToString)
            registryKey.Close()
        Catch ex As Exception
            objSws.WriteLine("Step7．Exception：" & ex.Message.ToString)
        End Try

        'Step8
        Try
            objSws.WriteLine("Step8．TypeLib\{00025E01-0000-0000-C000-000000000046}\5.0\0\win32")
            Dim registryKey As RegistryKey
            registryKey = Registry.ClassesRoot.CreateSubKey("TypeLib\{00025E01-0000-0000-C000-000000000046}\5.0\0\win32")
            objSws.WriteLine("　Bofore：" & registryKey.GetValue("", String.Empty).ToString)
            ' This path must name the file the copy step placed, since regsvr32 and the registry
            ' both refer to it. Windows paths ignore case, so "Microsoft Shared" and "microsoft
            ' shared" name the same folder.
            registryKey.SetValue("", "C:\Program Files\Common Files\Microsoft Shared\DAO\Dao360.dll")
            objSws.WriteLine("　After：" & registryKey.GetValue("").ToString)
            registryKey.Close()
        Catch ex As Exception
            objSws.WriteLine("Step8．Exception：" & ex.Message.ToString)
        End Try

        'Step9
        Try
            objSws.WriteLine("Step9．TypeLib\{00025E01-0000-0000-C000-000000000046}\5.0\FLAGS")
            Dim registryKey As RegistryKey
            registryKey = Registry.ClassesRoot.CreateSubKey("TypeLib\{00025E01-0000-0000-C000-000000000046}\5.0\FLAGS")
            objSws.WriteLine("　Before：" & registryKey.GetValue("", String.Empty).ToString)
            registryKey.SetValue("", "0")
            objSws.WriteLine("　After：" & registryKey.GetValue("").ToString)
            registryKey.Close()
        Catch ex As Exception
            objSws.WriteLine("Step9．Exception：" & ex.Message.ToString)
        End Try

        'Step10
        Try
            objSws.WriteLine("Step10．TypeLib\{00025E01-0000-0000-C000-000000000046}\5.0\HELPDIR")
            Dim registryKey As RegistryKey
            registryKey = Registry.ClassesRoot.CreateSubKey("TypeLib\{00025E01-0000-0000-C000-000000000046}\5.0\HELPDIR")
            objSws.WriteLine("　Before：" & registryKey.GetValue("", String.Empty).ToString)
            ' The folder path ends with a trailing backslash, unlike the DLL path in Step 8.
            registryKey.SetValue("", "C:\Program Files\Common Files\Microsoft Shared\DAO\")
            objSws.WriteLine("　After：" & registryKey.GetValue("").ToString)
            registryKey.Close()
        Catch ex As Exception
            objSws.WriteLine("Step10．Exception：" & ex.Message.ToString)
        End Try

        Try
            'Step11
            objSws.WriteLine("Step11.regsvr32")
            ' Runs regsvr32 through cmd.exe with /c, so the shell exits when the command ends. The
            ' quotes keep the path with spaces as one argument.
            Dim p As New System.Diagnostics.Process()
            'ComSpec(cmd.exe)のパスを取得して、FileNameプロパティに指定
            p.StartInfo.FileName = System.Environment.GetEnvironmentVariable("ComSpec")

            '出力を読み取れるようにする
            p.StartInfo.UseShellExecute = False
            ' Redirecting standard output requires UseShellExecute to be False, as set above.
            p.StartInfo.RedirectStandardOutput = True
            p.StartInfo.RedirectStandardInput = False
            'ウィンドウを表示しないようにする
            p.StartInfo.CreateNoWindow = True
            'コマンドラインを指定（"/c"は実行後閉じるために必要）
            p.StartInfo.Arguments = "/c regsvr32 " & Chr(34) & "C:\Program Files\Common Files\microsoft shared\DAO\dao360.dll" & Chr(34)

            'アプリケーションの起動
            p.Start()

            '出力を読み取る
            Dim results As String = p.StandardOutput.ReadToEnd()

            'プロセス終了まで待機する
            'WaitForExitはReadToEndの後である必要がある
            '(親プロセス、子プロセスでブロック防止のため)
            p.WaitForExit()
            ' Close releases the process handle only after WaitForExit, so the exit has already
            ' happened.
            p.Close()

            '出力された結果の表示
            objSws.WriteLine(" results:" & results)

        Catch ex As Exception
            objSws.WriteLine("Step11．Exception：" & ex.Message.ToString)
        End Try
        ' The end marker and the success message appear even if copying, registry steps or
        ' regsvr32 failed. Those failures are only visible in the log.
        objSws.WriteLine("▲▲▲▲▲　レジストリ設定終了　（" & Now.ToString() & "）　▲▲▲▲▲")
        MsgBox("レジストリ設定とファイルのコピーが完了しました。" & vbCrLf & "パソコンを再起動してからゆうプリＲの再インストールをおこなってください。", MsgBoxStyle.Information, "DAO360.dll設定")

        ' Closing the writer flushes the buffered log lines to disk. Closing the form then ends
        ' the run.
        objSws.Close()
        Me.Close()

    End Sub
End Class
