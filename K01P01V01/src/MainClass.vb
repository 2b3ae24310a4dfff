' Updates an installed application from version folders under "verapp" beside the executable, then
' starts "420107K01P01V01.exe". Main builds nine comma-separated fields, either from the first
' command-line argument or from names found in verapp. It waits until no process of that name is
' running and stores the requested and current versions in shared fields. AppUpdate checks the
' FileList of the version folders, copies the folders that form the version chain over the install
' directory, may run SQL scripts and batch files, and deletes the version folders. When a listed
' file is missing, Main rolls the database version row back through Connection, GetData and
' DBRollback, which share the late-bound Conn and Rs. The result reaches the started program as
' the last two fields of its argument.
Imports System.Xml
Imports System.IO
Imports System.Threading
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Everything is Shared: Main runs once per process, and the fields below carry state between Main,
''' AppUpdate and the database helpers in the order Main calls them.
''' </summary>
Public Class MainClass

    ''' <summary>
    ''' エラーコード
    ''' </summary>
    Private Const RETURN_CD As String = "ReturnCD"

    ''' <summary>
    ''' エラーメッセージ
    ''' </summary>
    Private Const ERROR_MSG As String = "ErrorInfo"

    ''' <summary>
    ''' DBアップバッチファイル
    ''' </summary>
    Private Const BatchFile As String = "UpBatch.bat"

    ''' <summary>
    ''' DBアップバッチファイル
    ''' </summary>
    Private Const BatchFile1 As String = "UpBatchAl.bat"

    ''' <summary>
    ''' 設定ファイル
    ''' </summary>
    Private Const SettingFile As String = "Settings.xml"

    ''' <summary>
    ''' 設定ファイルのある場所
    ''' </summary>
    Private Const SettingFolder As String = "Configuration"

    ''' <summary>
    ''' 本体の実行ファイル
    ''' </summary>
    ''' <remarks>パスを含まないファイル名で定義</remarks>
    Private Shared sExeName As String = My.Application.Info.AssemblyName & ".exe"

    ''' <summary>
    ''' セットアップパス
    ''' </summary>
    Private Shared SetupFolder As String = Path.Combine(My.Application.Info.DirectoryPath, "verapp")

    ''' <summary>
    ''' CPU
    ''' </summary>
    Private Shared CPUMode As String = "x86"
    ''' <summary>
    ''' Value read from the CPUMode element of Settings.xml; any other text there leaves CPUMode at
    ''' x86.
    ''' </summary>
    Private Const CPUMode_x86 As String = "x86"
    ''' <summary>
    ''' In x64 mode, the "x64" subfolder of a version folder supplies the binaries, and folders
    ''' named x64 are treated specially during copying.
    ''' </summary>
    Private Const CPUMode_x64 As String = "x64"

    ''' <summary>
    ''' 初回起動フラグ
    ''' </summary>
    Private Shared FirstFlg As Boolean = True

    ''' <summary>
    ''' Set by GetData from the com_member_id column of the T070VerInf row.
    ''' </summary>
    Private Shared stComId As String = String.Empty

    ''' <summary>
    ''' Set by GetData from update_ver; DBRollback writes it back into both version columns.
    ''' </summary>
    Private Shared stUpVer As String = String.Empty

    ''' <summary>
    ''' Late-bound ADODB.Connection created by Connection; GetData, DBUpdate and DBRollback use it
    ''' and close or clear it on failure.
    ''' </summary>
    Private Shared Conn As Object

    ''' <summary>
    ''' Late-bound ADODB.Recordset; GetData replaces it with the result of Conn.Execute.
    ''' </summary>
    Private Shared Rs As Object

    ''' <summary>
    ''' Built by Connection and read by DBUpdate only to log it, with the pwd/Password value masked.
    ''' </summary>
    Private Shared Conn_String As String = String.Empty

    ''' <summary>
    ''' Set by AppUpdate when a file named in a FileList is absent; Main then takes the rollback
    ''' path and AppUpdate reports the "files partly deleted" message.
    ''' </summary>
    Private Shared MsgNoFlg As Boolean = False

    ''' <summary>
    ''' Marker file in the install directory: AppUpdate creates it when a listed file is missing,
    ''' and Main deletes it before each update attempt.
    ''' </summary>
    Private Const VerupNGFile As String = "YPRVERUPNG"

    ''' <summary>
    ''' Target version, parsed from field 7 (the highest version folder when no argument is given).
    ''' </summary>
    Private Shared _ReqVersion As sVersion

    ''' <summary>
    ''' Installed version, parsed from field 8 (the name of the marker file in verapp when no
    ''' argument is given).
    ''' </summary>
    Private Shared _OldVersion As sVersion

    ''' <summary>
    ''' Declared here but not assigned by the code in this class.
    ''' </summary>
    Private Shared _NowVersion As sVersion

    ' デフォルトのリトライ回数
    Private Const RETRY_LIMIT As Integer = 100

    ''' <summary>
    ''' Trace log file in the install directory, shared by WriteTraceLog and WriteTraceDBLog.
    ''' </summary>
    Private Const _FILE_NAME As String = "yprverapp"

    ''' <summary>
    ''' Holds the previous log after rotation; each rotation replaces it.
    ''' </summary>
    Private Const _FILE_NAME2 As String = "yprverapp2"

    ''' <summary>
    ''' LOG_BOUNDARY and LOG_BOUNDARY2 wrap the timestamp line that WriteTraceLog writes before each
    ''' entry.
    ''' </summary>
    Private Const LOG_BOUNDARY As String = "====================  "

    Private Const LOG_BOUNDARY2 As String = "  ===================="

    ''' <summary>
    ''' 1 MiB (1024 × 1024 bytes); once the log reaches this length, the next write rotates it.
    ''' </summary>
    Private Const MAXFILESIZE As Integer = 1048576


    ''' <summary>
    ''' Runs in this order: assemble the fields, read the CPU mode, wait for the main program to
    ''' exit, update, fix the settings or roll the database back, then start the main program with
    ''' the result. Every exception is only logged, and the process always exits through
    ''' Environment.Exit.
    ''' </summary>
    Public Shared Sub Main()
        Try
            'コマンドライン引数の取得
            Dim arrCmd As String() = Nothing

            ' GetCommandLineArgs()(0) is the program itself, so a second element means an argument
            ' was passed. Only that element is split on commas, so any further arguments are
            ' ignored.
            If System.Environment.GetCommandLineArgs().Length > 1 Then
                arrCmd = System.Environment.GetCommandLineArgs()(1).Split(","c)
            Else
                ' New String(8) creates nine elements, indices 0 to 8. Fields 0 to 6 stay Nothing
                ' here, and VB string concatenation turns them into empty text in the launch
                ' argument.
                arrCmd = New String(8) {}

                If Not Directory.Exists(SetupFolder) Then
                    Directory.CreateDirectory(SetupFolder)
                End If

                ' In verapp, a plain file carries the installed version in its name, and each
                ' subfolder named x.y.z holds one update.
                Dim di As DirectoryInfo = New DirectoryInfo(SetupFolder)

                ' Only the first file returned is used, so verapp should hold a single version
                ' marker file.
                For Each fluInfo As FileInfo In di.GetFiles("*")
                    arrCmd(8) = fluInfo.Name
                    Exit For
                Next

                ' With no marker file, no update has been installed yet. The version becomes
                ' 0.0.0, and FirstFlg turns off, so the database scripts are skipped and no
                ' version is passed to the main program.
                If (arrCmd(8) Is Nothing) Then
                    FirstFlg = False
                    arrCmd(8) = "0.0.0"
                End If

                ''↓↓↓↓↓20120522追加 実行フォルダを取得する↓↓↓↓↓
                Dim arrDirList = di.GetDirectories("*", SearchOption.TopDirectoryOnly)
                Dim cp As Collections.IComparer = New VerDirComparer()
                ' VerDirComparer sorts numerically, so 1.10.0 ends up after 1.9.0. Every subfolder
                ' name must parse as x.y.z, or Sort throws and Main's catch ends the run without
                ' starting the program.
                System.Array.Sort(arrDirList, cp)
                If arrDirList.Length > 0 Then
                    ' The last folder after sorting is the highest version, and it becomes the
                    ' update target.
                    arrCmd(7) = arrDirList(arrDirList.Length - 1).Name
                End If
                ' With no version folder the target is 0.0.0; AppUpdate then sees an older or
                ' equal version, and Main leaves ClientVersion unchanged.
                If arrCmd(7) Is Nothing Then
                    arrCmd(7) = "0.0.0"
                End If
                ''↑↑↑↑↑20120522追加 実行フォルダを取得する↑↑↑↑↑
            End If

            Dim xmlDoc As New XmlDocument()
            ' The file is loaded once here for CPUMode and, later, SQLType; a missing file throws
            ' straight to the outer catch.
            xmlDoc.Load(Path.Combine(My.Application.Info.DirectoryPath, "Configuration\Settings.xml"))
            'CPUの指定読み込み
            Dim XMLNodes As XmlNodeList = xmlDoc.GetElementsByTagName("CPUMode")
            If XMLNodes.Count > 0 Then
                ' Only the exact text "x64" switches the mode; the comparison is case-sensitive.
                If XMLNodes(0).InnerText.Equals(CPUMode_x64) Then
                    CPUMode = CPUMode_x64
                End If
            End If

            WriteTraceLog("GetProcesses", "Start")
            ' Polls until a full pass over the process list finds no process named
            ' 420107K01P01V01. Its files can only be overwritten once it has exited, and there is
            ' no upper limit on the wait.
            Do
                ' Reset on each pass; any matching process found during the pass clears it.
                Dim bRet As Boolean = True
                For Each prc As Process In Process.GetProcesses()
                    Dim prcName As String
                    Try
                        ' Upper-casing makes the comparison below case-insensitive; the target
                        ' name contains no letters that change case.
                        prcName = prc.ProcessName.ToUpper()
                        ' Under Mono the process is Mono's: its command line names the program.
                        If prcName.StartsWith("MONO") Then prcName = Path.GetFileNameWithoutExtension(Array.Find(File.ReadAllText("/proc/" & prc.Id & "/cmdline").Split(ChrW(0)), Function(a) a.EndsWith(".exe")) & "").ToUpper()
                    Catch ex As Exception When TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is IOException
                        ' Under Mono the name is read when asked for: a process that ended after
                        ' the list was taken has none (nor a command line) and is passed over.
                        Continue For
                    End Try
                    WriteTraceLog("GetProcesses", prcName)

                    ' Each process found is logged, so a long process list makes the trace log
                    ' grow quickly while this loop waits.
                    Application.DoEvents()
                    Thread.Sleep(0)

                    If prcName.Equals("420107K01P01V01") Then
                        WriteTraceLog("GetProcesses", "プロセス残")
                        bRet = False
                    End If
                Next
                If bRet Then
                    Exit Do
                Else
                    ' RETRY_LIMIT is also used as a delay in milliseconds here, giving a 100 ms
                    ' pause between passes.
                    Threading.Thread.Sleep(RETRY_LIMIT)
                End If
            Loop
            ' Extra one-second pause after the process is gone, before files are touched.
            Thread.Sleep(1000)
            WriteTraceLog("GetProcesses", "End")

            Dim sCmdString As String = String.Empty
            ' Only a nine-field argument leads to an update. Any other shape skips the update and
            ' starts the program with an empty argument.
            If Not arrCmd Is Nothing AndAlso arrCmd.Length = 9 Then
                Dim errData As New System.Collections.Hashtable()

                'アップデートがかかった場合はMSCRIPTをかけない
                If arrCmd(8).IndexOf("COPY") > -1 Then
                    ' A "COPY" suffix on the installed version, as in "1.2.3COPY", is stripped so
                    ' SetVersion can parse it. It also turns off FirstFlg, so the SQL scripts are
                    ' not run for this update.
                    arrCmd(8) = arrCmd(8).Replace("COPY", String.Empty)
                    FirstFlg = False
                End If

                ' SetVersion turns any unparsable text into 0.0.0, so a bad field compares as the
                ' lowest version.
                _ReqVersion = SetVersion(arrCmd(7))
                _OldVersion = SetVersion(arrCmd(8))

                ' Clears a marker left by an earlier failed check, so it reflects only this run.
                DeleteFile(Path.Combine(My.Application.Info.DirectoryPath, VerupNGFile))

                'アプリケーションの更新をかける
                If Not AppUpdate(errData) Then
                    ' AppUpdate returns False from the shown paths when the target is older than
                    ' the installed version. In that case no program is started; other failures
                    ' come back through errData with a True result.
                    MsgBox(errData(ERROR_MSG).ToString(), MsgBoxStyle.Critical, "更新エラー")
                    Environment.Exit(Environment.ExitCode)
                    Exit Sub
                End If

                Dim xmlClientDoc As XmlDocument = New XmlDocument()
                Dim settingFilePath As String = Path.Combine(My.Application.Info.DirectoryPath, "Configuration\Settings.xml")
                xmlClientDoc.Load(settingFilePath)
                ' Read again after AppUpdate, because the update may have copied a new
                ' Configuration folder over the old one.
                Dim clientXMLNodes As XmlNodeList = xmlClientDoc.GetElementsByTagName("ClientVersion")
                If clientXMLNodes.Count = 0 Then
                    ' A missing ClientVersion node only turns a success into a failure; an error
                    ' already reported by AppUpdate is kept.
                    If errData(RETURN_CD).ToString() = "0000" Then
                        errData.Clear()
                        errData.Add(RETURN_CD, "-1")
                        errData.Add(ERROR_MSG, "クライアントセットアップに失敗しました。" & vbCrLf & "指定したNodeが見つかりませんでした。 (Node=ClientVersion)")
                    End If
                End If

                ' SQLType comes from the settings loaded before the update. It selects the Access
                ' file ("0") or SQL Server branch in Connection and DBUpdate.
                Dim SQLType As String = xmlDoc.GetElementsByTagName("SQLType").Item(0).InnerText

                'mdbを入れ替えた場合
                If MsgNoFlg Then
                    ' Rollback path: index 0 without the test statements opens labelprint.accdb or
                    ' the SQL Server database. GetData must run before DBRollback, because it
                    ' loads stUpVer, which DBRollback writes back.
                    If Not Connection(SQLType, 0, False) Then
                        Throw New Exception("DB接続失敗")
                    End If
                    If Not GetData() Then
                        Throw New Exception("Data取得失敗")
                    End If
                    If Not DBRollback() Then
                        Throw New Exception("DBROLLBACK失敗")
                    End If
                Else
                    ' On success, ClientVersion records the target version, unless the target is
                    ' 0.0.0 or the node is missing.
                    If Not SetVersionString(_ReqVersion) = "0.0.0" AndAlso clientXMLNodes.Count > 0 Then
                        clientXMLNodes.Item(0).InnerText = SetVersionString(_ReqVersion)
                        xmlClientDoc.Save(settingFilePath)
                    End If
                End If

                ''Ver
                Dim strVer As String = String.Empty
                ' Field 7 of the launch argument carries the new version only when scripts were
                ' allowed to run; otherwise it is left empty.
                If (FirstFlg) Then
                    ''初回起動時
                    strVer = SetVersionString(_ReqVersion)
                End If

                ' Launch argument: fields 0 to 6 unchanged, then the version, the result code
                ' ("0000" or "-1") and the message. A comma inside the message would add more
                ' fields.
                sCmdString = arrCmd(0) & "," & arrCmd(1) & "," & arrCmd(2) & "," & arrCmd(3) & "," & _
                                    arrCmd(4) & "," & arrCmd(5) & "," & arrCmd(6) & "," & _
                                    strVer & "," & _
                                    errData(RETURN_CD).ToString() & "," & errData(ERROR_MSG).ToString()
            ElseIf arrCmd.Length = 1 AndAlso arrCmd(0) = "RELOAD" Then
            End If

            'アプリケーションの起動
            Call Shell("420107K01P01V01.exe " & sCmdString, vbNormalFocus)

        Catch ex As Exception
            ' Message, full text and stack are all logged, but nothing is shown to the user, and
            ' the program is not started after an exception.
            WriteTraceLog("AppUpdate", ex.Message)
            WriteTraceLog("AppUpdate", ex.ToString())
            WriteTraceLog("AppUpdate", ex.StackTrace)
        End Try
        ' Environment.Exit with the current ExitCode ends the process, even if other threads are
        ' still running.
        Environment.Exit(Environment.ExitCode)
    End Sub

    ''' <summary>
    ''' アプリケーション更新処理
    ''' </summary>
    Private Shared Function AppUpdate(ByRef errData As Hashtable) As Boolean
        ' Brings the install directory from _OldVersion up to _ReqVersion. First it checks the
        ' FileLists of all version folders. Then it applies only the folders on the version chain,
        ' in sorted order, deletes every version folder, and deletes the marker file. The result
        ' code and message go into errData. Callers must set _ReqVersion, _OldVersion, CPUMode and
        ' FirstFlg before calling.
        Dim comparer As Collections.IComparer = New VerDirComparer()

        Dim bAppUp As Boolean = False
        Dim iErrStatus As String = "0000"
        Dim sErrMsg As String = String.Empty
        Dim FileListName As String = "FileList"

        ' Same path as Main's "Configuration\Settings.xml", built here from the constants.
        Dim SettingFilePath As String = Path.Combine(Path.Combine(My.Application.Info.DirectoryPath, SettingFolder), SettingFile)

        Dim xmlDoc As New XmlDocument()

        If Not File.Exists(SettingFilePath) Then
            Return False
        End If

        xmlDoc.Load(SettingFilePath)


        Dim SQLType As String = xmlDoc.GetElementsByTagName("SQLType").Item(0).InnerText

        'TRACEログ書き込み
        WriteTraceLog("AppUpdate", "■■■■■■■■■■■Start■■■■■■■■■■■")
        ' With nothing to apply, the result is reported as success with an empty message.
        If (Not Directory.Exists(SetupFolder)) Then
            'フォルダがない場合成功
            iErrStatus = "0000"
            errData.Clear()
            errData.Add(RETURN_CD, iErrStatus)
            errData.Add(ERROR_MSG, sErrMsg)
            Return True
        End If

        '古いバージョンの場合は、失敗
        If VersionComp(_ReqVersion, _OldVersion) < 0 Then
            iErrStatus = "-1"
            sErrMsg = "取込バージョンが不正です。"
            errData.Clear()
            errData.Add(RETURN_CD, iErrStatus)
            errData.Add(ERROR_MSG, sErrMsg)
            Return bAppUp
        End If

        'すでに最新の場合は終了
        If VersionComp(_ReqVersion, _OldVersion) = 0 Then
            errData.Clear()
            errData.Add(RETURN_CD, iErrStatus)
            errData.Add(ERROR_MSG, sErrMsg)
            bAppUp = True
            Return bAppUp
        End If

        Try
            Dim di As DirectoryInfo = New DirectoryInfo(SetupFolder)
            Dim arrDirList = di.GetDirectories("*", SearchOption.TopDirectoryOnly)
            System.Array.Sort(arrDirList, comparer)

            ' lastVer is the next version expected in the chain. For example, installed 1.2.3
            ' gives 1.2.4 for target 1.2.5, 1.3.0 for target 1.4.0, and 2.0.0 for target 2.0.1.
            Dim lastVer As sVersion = _OldVersion

            '	バージョンアップデートファイルリストのファイル存在チェック===========================================================
            If _ReqVersion.Major <> lastVer.Major Then
                lastVer.Major = _ReqVersion.Major
                lastVer.Minor = 0
                lastVer.Revision = 0
            Else
                If _ReqVersion.Minor <> lastVer.Minor Then
                    lastVer.Minor += 1
                    lastVer.Revision = 0
                Else
                    lastVer.Revision += 1
                End If
            End If

            ' Every version folder is checked before anything is copied, including folders outside
            ' the chain. A single missing file stops the whole update, and the install directory
            ' is left untouched.
            MsgNoFlg = False
            For Each diVersion As DirectoryInfo In arrDirList
                Dim File_List_Dir As DirectoryInfo = diVersion
                Dim Findflg As Boolean = False
                For Each fluInfo As FileInfo In File_List_Dir.GetFiles()
                    ' A file whose name merely contains "FileList" triggers the check, but the
                    ' file actually opened is the one named exactly "FileList"; if that is absent,
                    ' the StreamReader throws and the update fails.
                    If fluInfo.Name.IndexOf(FileListName) <> -1 Then
                        Findflg = True
                        Exit For
                    End If
                Next
                If Findflg Then
                    ' FileList is read as Shift-JIS, one path per line, relative to the version
                    ' folder.
                    Dim FileListReadFile As StreamReader = New StreamReader(Path.Combine(File_List_Dir.FullName, FileListName), System.Text.Encoding.GetEncoding("Shift-JIS"))
                    Try
                        Dim Acctmp As String = String.Empty
                        Dim Pertmp As String = String.Empty
                        Do While (FileListReadFile.Peek() > -1)
                            Dim txtLine As String = FileListReadFile.ReadLine
                            Dim RetryCount As Integer = 0
                            Dim ListFilePath As String = String.Empty
                            ListFilePath = File_List_Dir.FullName & "\" & txtLine
                            If File.Exists(ListFilePath) Then
                            Else
                                ' Entries for sqlcmd.vbs and the UpBatch batch file may be missing
                                ' without failing the check.
                                If Not ListFilePath.IndexOf("sqlcmd.vbs") = -1 Or Not ListFilePath.IndexOf(BatchFile) = -1 Then
                                    Continue Do
                                End If
                                FileListReadFile.Close()
                                ' The marker is created before the exception is thrown, so it
                                ' stays in place for the next run.
                                Dim stream5 As FileStream = File.Create(Application.StartupPath & "\" & VerupNGFile)
                                If (stream5 IsNot Nothing) Then
                                    stream5.Close()
                                End If
                                MsgNoFlg = True
                                Throw New Exception(txtLine & "ファイルが存在しないためエラー")
                            End If
                        Loop
                        FileListReadFile.Close()
                    Catch ex As Exception
                        ' The inner exception's full text becomes the new message, which the outer
                        ' catch logs and may show to the user.
                        Throw New Exception(ex.ToString())
                    End Try
                End If
            Next
            '====================================================================================================================

            For Each diVersion As DirectoryInfo In arrDirList
                ' Each folder is compared with lastVer as text, so "1.02.3" also matches 1.2.3
                ' once parsed.
                Dim reqVersion As sVersion = SetVersion(diVersion.Name)
                Dim curVersion As DirectoryInfo = diVersion

                ' Folders not equal to the expected version are not copied, but they are still
                ' deleted below. Example: installed 1.2.3, target 1.4.0, folders 1.3.0, 1.3.1 and
                ' 1.4.0 apply 1.3.0, skip 1.3.1, then apply 1.4.0.
                If SetVersionString(reqVersion).Equals(SetVersionString(lastVer)) Then
                    'ファイルコピー(バージョン)
                    WriteTraceLog("AppUpdate", "[Copy From]" + curVersion.FullName)

                    ' Only the top-level subfolders are copied here; files lying directly in the
                    ' version folder are handled in the loop further below.
                    For Each diFolder As DirectoryInfo In curVersion.GetDirectories("*", SearchOption.TopDirectoryOnly)
                        'x86の場合はx64のフォルダは無視する
                        If CPUMode.Equals(CPUMode_x86) Then
                            ' A substring test on the full path skips the x64 folder of this
                            ' version.
                            If diFolder.FullName.IndexOf(Path.Combine(diVersion.FullName, CPUMode_x64)) <> -1 Then
                                Continue For
                            End If
                        End If
                        ' In x64 mode the x64 folder itself is never copied as a folder; its
                        ' subfolders are reached through the remap below.
                        If CPUMode.Equals(CPUMode_x64) Then
                            'x64の場合はx64フォルダ直下以外のファイルは無視する
                            If diFolder.FullName.Equals(Path.Combine(diVersion.FullName, CPUMode_x64)) Then
                                Continue For
                            End If
                        End If

                        'Folder名ごとの処理
                        Dim targetFolder As String = diFolder.Name

                        'リリース時に変更
                        Select Case targetFolder
                            ' Folders named in these cases are copied from the version root in
                            ' both modes.
                            Case "image"
                            Case "knr_org"
                            Case "printform"
                            Case "filterformat"
                            Case "YPRFileConvert"
                            Case "sample"
                            Case "userpolicy"

                                '//2016/04/05 64ビット用ディレクトリの追加
                            Case Else
                                ' Any other folder name is read from x64\<name> in x64 mode. The
                                ' destination below still uses the plain name, so x64 builds land
                                ' where the x86 ones would.
                                If (CPUMode.Equals(CPUMode_x64)) Then
                                    diFolder = New DirectoryInfo(Path.Combine(Path.Combine(curVersion.FullName, CPUMode_x64), diFolder.Name))
                                End If
                        End Select


                        Dim copyFolder As String = Path.Combine(My.Application.Info.DirectoryPath, diFolder.Name)
                        ' Clears read-only on everything under an existing destination, because an
                        ' overwriting copy fails on read-only files.
                        If System.IO.Directory.Exists(copyFolder) Then
                            Dim diTmp As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(copyFolder)
                            For Each flTmp As System.IO.FileInfo In diTmp.GetFiles("*", System.IO.SearchOption.AllDirectories)
                                flTmp.IsReadOnly = False
                            Next
                            For Each dirTmp As System.IO.DirectoryInfo In diTmp.GetDirectories("*", System.IO.SearchOption.AllDirectories)
                                dirTmp.Attributes = dirTmp.Attributes And Not System.IO.FileAttributes.ReadOnly
                            Next
                        End If
                        WriteTraceLog("AppUpdate", "    [Folder]" + diFolder.FullName)

                        'フォルダのオーバーコピー
                        CopyDirectory(diFolder.FullName, copyFolder)

                    Next

                    'ゆうプリRは直下にファイルがないため処理を調整

                    If CPUMode.Equals(CPUMode_x64) Then
                        ' In x64 mode, loose files come from the x64 folder when it exists, and
                        ' otherwise from the version root.
                        curVersion = New DirectoryInfo(Path.Combine(diVersion.FullName, CPUMode_x64))
                        If Not curVersion.Exists Then
                            curVersion = diVersion
                        End If
                    End If

                    ' GetFiles is not recursive, so only files directly in the chosen folder are
                    ' copied here.
                    For Each srcFile As FileInfo In curVersion.GetFiles()
                        'x86の場合はx64のファイルは無視する
                        If CPUMode.Equals(CPUMode_x86) Then
                            If srcFile.FullName.IndexOf(Path.Combine(diVersion.FullName, CPUMode_x64)) <> -1 Then
                                Continue For
                            End If
                        End If
                        ' This case arises only when there is no x64 folder. Then only .bat, .vbs
                        ' and .sql files at the version root are copied.
                        If CPUMode.Equals(CPUMode_x64) Then
                            'x64の場合はx64直下のファイル以外は無視する
                            If srcFile.FullName.IndexOf(Path.Combine(diVersion.FullName, CPUMode_x64)) = -1 Then
                                '//batとsqlはサブオーバーライトする
                                '// 以下２件がx86(x64)両方に配置場所がある
                                '//verapp\Y.X.Z\control_panel.lnk
                                '//verapp\Y.X.Z\YPRFormatConvert.bat
                                Select Case srcFile.Extension.ToUpper()
                                    ' The empty cases let these extensions fall through to the
                                    ' copy; only Case Else skips a file.
                                    Case ".BAT"
                                    Case ".VBS"
                                    Case ".SQL"
                                    Case Else
                                        ' 残りの場合は除外
                                        Continue For
                                End Select
                            End If
                        End If


                        '本体じゃない場合
                        If Not sExeName.ToUpper.Equals(srcFile.Name.ToUpper()) Then
                            Dim copyFilePath As String = Path.Combine(My.Application.Info.DirectoryPath, srcFile.Name)
                            If File.Exists(copyFilePath) Then
                                Dim fl As FileInfo = New FileInfo(copyFilePath)
                                ' Clearing read-only lets File.Copy with overwrite replace the
                                ' existing file.
                                fl.IsReadOnly = False

                            End If
                            WriteTraceLog("AppUpdate", "    [File  ]" + srcFile.FullName)
                            'ファイルのオーバーコピー
                            CopyFile(srcFile.FullName, copyFilePath)
                        End If
                    Next

                    Dim MaxFile As Integer = 0
                    Dim ErrFlg As Boolean = False

                    ' Scripts run only when FirstFlg is set and this version supplies mscript.sql.
                    ' Because the scripts are deleted after each version, a later version runs
                    ' only scripts it brings itself.
                    If (FirstFlg) Then
                        If File.Exists(Path.Combine(My.Application.Info.DirectoryPath, "mscript.sql")) Then
                            '初回時
                            WriteTraceLog("AppUpdate", "First Batch Exec Start")
                            ''DB更新(sql)MSCRIPT実行
                            If SQLType.Equals("0") Then
                                ' Access mode runs four passes, 0 to 3, pairing labelprint.accdb
                                ' with mscript.sql, labelprint01.accdb with mscript01.sql, and so
                                ' on. Other SQLType values make a single pass with sscript.sql.
                                MaxFile = 3
                            End If
                            For i As Integer = 0 To MaxFile
                                ' The test flag makes pass 0 run a trial insert, update and
                                ' delete, so write access is proven before the script runs.
                                If Not Connection(SQLType, i, True) Then
                                    ErrFlg = True
                                    Exit For
                                End If
                                If Not DBUpdate(SQLType, i) Then
                                    ErrFlg = True
                                    Exit For
                                End If
                                ' Each pass opens its own connection, because Connection chooses
                                ' the database file by index.
                                Conn.Close()
                                Conn = Nothing
                            Next

                            ' After a failure, Conn and Rs are closed and cleared, so later code
                            ' does not reuse a half-open connection.
                            If ErrFlg Then
                                CloseAdoObject(Conn)
                                Conn = Nothing
                                CloseAdoObject(Rs)
                                Rs = Nothing
                            End If

                            ' The batch file is a fallback, run only when the direct script run
                            ' failed. Shell's last argument waits for it to finish, and SQLType is
                            ' passed as its parameter.
                            If ErrFlg And File.Exists(Path.Combine(My.Application.Info.DirectoryPath, BatchFile)) Then
                                Dim rtn As Integer = Shell(Path.Combine(My.Application.Info.DirectoryPath, BatchFile) & " " & SQLType, AppWinStyle.MinimizedFocus, True)
                                Thread.Sleep(300)
                            End If
                        End If
                        WriteTraceLog("AppUpdate", "First Batch Exec End")
                    End If

                    ' The UpBatchAl batch file runs whenever a version supplies it, whether or not
                    ' FirstFlg is set, and is deleted afterwards.
                    If (File.Exists(Path.Combine(My.Application.Info.DirectoryPath, BatchFile1))) Then
                        '元記録バッチ
                        WriteTraceLog("AppUpdate", "All Batch Exec Start")
                        Dim rtn As Integer = Shell(Path.Combine(My.Application.Info.DirectoryPath, BatchFile1) & " " & SQLType, AppWinStyle.MinimizedFocus, True)
                        Thread.Sleep(300)
                        DeleteFile(Path.Combine(My.Application.Info.DirectoryPath, BatchFile1))
                        WriteTraceLog("AppUpdate", "All Batch Exec End")
                    End If

                    ' Deleting the scripts and batch files keeps a file from one version from
                    ' being run again for the next. DeleteFile does not fail when a file is
                    ' missing.
                    DeleteFile(Path.Combine(My.Application.Info.DirectoryPath, BatchFile))
                    DeleteFile(Path.Combine(My.Application.Info.DirectoryPath, "sqlcmd.vbs"))
                    DeleteFile(Path.Combine(My.Application.Info.DirectoryPath, "mscript.sql"))
                    DeleteFile(Path.Combine(My.Application.Info.DirectoryPath, "mscript01.sql"))
                    DeleteFile(Path.Combine(My.Application.Info.DirectoryPath, "mscript02.sql"))
                    DeleteFile(Path.Combine(My.Application.Info.DirectoryPath, "mscript03.sql"))
                    DeleteFile(Path.Combine(My.Application.Info.DirectoryPath, "sscript.sql"))

                    ' Advances lastVer after an applied version. A change of minor jumps to
                    ' x.(m+1).0; otherwise revision goes up by one until it reaches the target's.
                    ' Major is never changed here, so the chain follows the target's major.
                    If _ReqVersion.Minor <> lastVer.Minor Then
                        lastVer.Minor += 1
                        lastVer.Revision = 0
                    Else
                        If _ReqVersion.Revision <> lastVer.Revision Then
                            lastVer.Revision += 1
                        End If
                    End If

                End If

                'バージョンフォルダ削除
                DirectoryDelete(diVersion)
            Next

            'バージョンフォルダ以下がすべて削除されれば
            'このフォルダ（installeditems）のみファイルがある
            'この場合ファイルを削除

            For Each fluInfo As FileInfo In di.GetFiles("*")
                FileDelete(fluInfo)
            Next

            ' Reached only when everything above succeeded; the code stays "0000" and the message
            ' stays empty.
            errData.Clear()
            errData.Add(RETURN_CD, iErrStatus)
            errData.Add(ERROR_MSG, sErrMsg)
            bAppUp = True

            'TRACEログ書き込み
            WriteTraceLog("AppUpdate", "■■■■■■■■■■■End  ■■■■■■■■■■■")
        Catch ex As Exception
            ' Errors are logged, and errData gets code "-1". The function still returns True
            ' below, so Main goes on and passes the error to the started program.
            WriteTraceLog("AppUpdate", ex.Message)
            WriteTraceLog("AppUpdate", ex.ToString())
            WriteTraceLog("AppUpdate", ex.StackTrace)
            errData.Clear()
            errData.Add(RETURN_CD, "-1")
            ' A missing file named in a FileList gets its own message saying the update was
            ' stopped and the old version will start.
            If MsgNoFlg Then
                errData.Add(ERROR_MSG, "バージョンアップのファイルが一部削除されているため" & vbCrLf & _
                            "バージョンアップ処理を中断しました。" & vbCrLf & _
                            "旧バージョンでゆうプリRを起動します。")
            Else
                errData.Add(ERROR_MSG, "クライアントセットアップに失敗しました。" & vbCrLf & ex.Message)
            End If
        End Try

        Return True

    End Function

    ''' <summary>
    ''' ファイルの削除を行う
    ''' </summary>
    Private Shared Sub FileDelete(ByVal flInfo As FileInfo)
        ' Read-only files cannot be deleted, so the flag is cleared first.
        flInfo.IsReadOnly = False
        DeleteFile(flInfo)
    End Sub

    ''' <summary>
    ''' ディレクトリの削除を行う
    ''' </summary>
    ''' <param name="dirInfo">削除するフォルダ</param>
    Private Shared Sub DirectoryDelete(ByVal dirInfo As DirectoryInfo)
        ' Makes up to ten attempts, one second apart, to remove the folder tree. Each attempt
        ' calls DeleteDirectory, which has its own retries. A failure after all attempts is only
        ' logged, and the caller carries on.
        Dim deleteFlg As Boolean

        ' Everything is made writable first, because a recursive Directory.Delete stops at
        ' read-only items.
        For Each flTmp As FileInfo In dirInfo.GetFiles("*", SearchOption.AllDirectories)
            flTmp.IsReadOnly = False
        Next
        For Each dirTmp As DirectoryInfo In dirInfo.GetDirectories("*", SearchOption.AllDirectories)
            dirTmp.Attributes = dirTmp.Attributes And Not FileAttributes.ReadOnly
        Next

        deleteFlg = False

        For num As Integer = 1 To 10
            ' The wait happens before every attempt, including the first, so each folder removal
            ' takes at least one second.
            Threading.Thread.Sleep(1000)
            Try
                Dim targetDirectory As String = dirInfo.FullName
                DeleteDirectory(targetDirectory)
                deleteFlg = True
            Catch e As Exception
                WriteTraceLog("DirectoryDelete", "(後処理続行)" & e.Message)
            End Try
            If deleteFlg Then
                Exit For
            Else
            End If
        Next

    End Sub

    'バージョン情報
    Private Structure sVersion
        ''' <summary>
        ''' A version has three integer parts; VersionComp and SetVersionString use them in the
        ''' order major, minor, revision.
        ''' </summary>
        Dim Major As Integer
        Dim Minor As Integer
        Dim Revision As Integer
    End Structure

    ''' <summary>
    ''' バージョン情報をセットする（x.x.x）
    ''' </summary>
    ''' <param name="sVer">バージョン（x.x.x）</param>
    ''' <returns>バージョン情報</returns>
    Private Shared Function SetVersion(ByVal sVer As String) As sVersion
        ' Parses "x.y.z". Any failure, such as "1.2" (no third part), "a.b.c" or Nothing, yields
        ' 0.0.0, with no partial values kept.
        Dim retVersion As sVersion
        Try
            retVersion.Major = Integer.Parse(sVer.Split("."c)(0))
            retVersion.Minor = Integer.Parse(sVer.Split("."c)(1))
            retVersion.Revision = Integer.Parse(sVer.Split("."c)(2))
        Catch ex As Exception
            retVersion.Major = 0
            retVersion.Minor = 0
            retVersion.Revision = 0
        End Try

        Return retVersion
    End Function

    ''' <summary>
    ''' 文字列の文字列化
    ''' </summary>
    ''' <param name="sVer">バージョン情報</param>
    ''' <returns>バージョン文字列（x.x.x）</returns>
    Private Shared Function SetVersionString(ByVal sVer As sVersion) As String
        ' Numbers are written without padding, so 1.02.3 becomes "1.2.3"; AppUpdate relies on this
        ' to match folder names.
        Return sVer.Major.ToString & "." & sVer.Minor.ToString & "." & sVer.Revision.ToString
    End Function

    ''' <summary>
    ''' DB接続
    ''' </summary>
    ''' <param name="SQLType">0:ADOX, 1:SQLSERVER</param>
    ''' <returns>成功可否</returns>
    Private Shared Function Connection(ByVal SQLType As String, ByVal iMax As Integer, ByVal ConnTestFlg As Boolean) As Boolean
        ' Opens the shared Conn for database index iMax. If ConnTestFlg is set and iMax is 0, it
        ' also runs the trial statements. It returns False on any failure, with Conn and Rs closed
        ' and cleared.
        Dim res As Boolean = False

        Try
            'DB接続文字列の生成を行う
            Dim DirectoryTemp As String = String.Empty
            Dim MDBFile As String = String.Empty
            Dim DataSource As String

            DirectoryTemp = My.Application.Info.DirectoryPath
            DataSource = String.Empty

            'ADO使用
            Conn = CreateObject("ADODB.Connection")
            ' The recordset is created here but only used by GetData.
            Rs = CreateObject("ADODB.Recordset")
            If SQLType.Equals("0") Then
                ' An index outside 0 to 3 leaves the file name empty, so the path points at the
                ' directory and Open fails.
                Select Case iMax
                    Case 0
                        MDBFile = "labelprint.accdb"
                    Case 1
                        MDBFile = "labelprint01.accdb"
                    Case 2
                        MDBFile = "labelprint02.accdb"
                    Case 3
                        MDBFile = "labelprint03.accdb"
                    Case Else
                        MDBFile = String.Empty
                End Select
                ' Access database through the ACE OLE DB provider, stored in the install
                ' directory.
                Conn_String = "Provider=Microsoft.ACE.OLEDB.12.0; " & _
                              "Data Source=" & DirectoryTemp & "\" & MDBFile & _
                              ";Jet OLEDB:Database Password=<DB_PASSWORD>"
            Else
                Dim xmlDoc As New XmlDocument()

                ' The SQL Server connection details are read fresh from Settings.xml at each
                ' connect; a missing element makes Item(0) Nothing and the connect fails.
                xmlDoc.Load(Path.Combine(My.Application.Info.DirectoryPath, "Configuration\Settings.xml"))

                Dim SqlServerDataSource As String = xmlDoc.GetElementsByTagName("SqlServerDataSource").Item(0).InnerText
                Dim SqlServerCatalog As String = xmlDoc.GetElementsByTagName("SqlServerCatalog").Item(0).InnerText
                Dim SqlServerUserID As String = xmlDoc.GetElementsByTagName("SqlServerUserID").Item(0).InnerText
                Dim SqlServerPass As String = xmlDoc.GetElementsByTagName("SqlServerPass").Item(0).InnerText

                ' ODBC connection string for the SQL Server driver, with the user and password
                ' from the settings.
                Conn_String = "Driver={SQL Server}; " & _
                              "server=" & SqlServerDataSource & "; " & _
                              "database=" & SqlServerCatalog & "; " & _
                              "uid=" & SqlServerUserID & "; " & _
                              "pwd=" & SqlServerPass & ";"
            End If

            ' Late binding: Conn is Object, so Open, Execute and Close are resolved at run time
            ' against the COM object.
            Conn.Open(Conn_String)

            'テスト用sqlを発行
            Try
                ' The trial row with key Z9999999999 is inserted, changed and removed, so the
                ' table ends as it started when all three succeed.
                If iMax = 0 And ConnTestFlg Then
                    Dim Testsql(2) As String
                    Testsql(0) = "insert into T070MsgMst values ('Z9999999999', 'INSERT完了', null, null)"
                    Testsql(1) = "update T070MsgMst set message_nm = 'UPDATE完了' where message_id = 'Z9999999999'"
                    Testsql(2) = "delete from T070MsgMst where message_id = 'Z9999999999'"
                    For i As Integer = 0 To 2
                        Conn.Execute(Testsql(i))
                    Next
                End If
            Catch ex As Exception
                ' A trial failure is turned into a single message, which the outer catch below
                ' swallows while it returns False.
                Throw New Exception("DBUpdate:testsqlCatch")
            End Try
            res = True

        Catch ex As Exception
            'エラー
            CloseAdoObject(Conn)
            Conn = Nothing
            CloseAdoObject(Rs)
            Rs = Nothing
        End Try

        ' res is only True after Open and any trial have succeeded.
        Return res

    End Function

    ''' <summary>
    ''' ADOオブジェクトが開いていれば閉じる
    ''' </summary>
    Private Shared Sub CloseAdoObject(ByVal adoObj As Object)
        ' Accepts Nothing, so it can be called after an object was already cleared.
        If adoObj Is Nothing Then Exit Sub
        Try
            adoObj.Close()
        Catch ex As Exception
            ' An ADO object that was never opened raises on Close.
        End Try
    End Sub

    ''' <summary>
    ''' DB更新
    ''' </summary>
    ''' <param name="SQLType">0:ADOX, 1:SQLSERVER</param>
    ''' <returns>成功可否</returns>
    Private Shared Function DBUpdate(ByVal SQLType As String, ByVal iMax As Integer) As Boolean
        ' Runs one script file against the open Conn. Batches are separated by lines reading GO,
        ' and a QUIT line stops the file. A failed batch is logged and skipped; only a failure to
        ' read the file makes it return False.
        Dim res As Boolean = False

        Try
            Dim ScriptTemp As String = String.Empty
            Dim ScriptString As String = String.Empty


            ' Start and end markers group all passes of one update in the DB log: start on pass 0,
            ' end on pass 3 in Access mode, or on the single SQL Server pass.
            If iMax = 0 Then
                WriteTraceDBLog("DBUpdate:", "----------------------Start----------------------   ")
            End If

            'スクリプト実行
            If SQLType.Equals("0") Then
                WriteTraceDBLog("mdb", "")
                Select Case iMax
                    Case 0
                        ScriptTemp = "mscript.sql"
                    Case 1
                        ScriptTemp = "mscript01.sql"
                    Case 2
                        ScriptTemp = "mscript02.sql"
                    Case 3
                        ScriptTemp = "mscript03.sql"
                    Case Else
                        ScriptTemp = String.Empty
                End Select
            Else
                WriteTraceDBLog("sql", "")
                ScriptTemp = "sscript.sql"
            End If
            ' The connection string is logged with the value after pwd= or Password= replaced by
            ' ****, matched case-insensitively.
            WriteTraceDBLog(Regex.Replace(Conn_String, "(pwd|Password)=[^;]*", "$1=****", RegexOptions.IgnoreCase), "")

            ' Scripts are read as Shift-JIS from the install directory, where AppUpdate has just
            ' copied them.
            Dim SR As StreamReader = New StreamReader(Path.Combine(My.Application.Info.DirectoryPath, ScriptTemp), System.Text.Encoding.GetEncoding("Shift-JIS"))
            Try
                Dim ScriptString1 As String = String.Empty
                Dim ScriptString2 As String = String.Empty

                Do While (SR.Peek() > -1)
                    'スクリプトの取得
                    Dim sTmp As String = SR.ReadLine
                    Dim iTmp As Integer = 0
                    ' A GO line, ignoring case and surrounding spaces, executes the collected
                    ' batch. Text after the last GO is never run.
                    If (sTmp.Trim().ToUpper() = "GO") Then
                        Try
                            WriteTraceDBLog("Execute ", "")
                            WriteTraceDBLog(ScriptString1, "")
                            ' The second argument receives the affected-record count; ADO reports
                            ' -1 for statements that return no count.
                            Conn.Execute(ScriptString1, iTmp)
                            If (iTmp >= 0) Then
                                WriteTraceDBLog("-> ", iTmp.ToString() & " record processing")
                                WriteTraceDBLog("", "")
                            Else
                                WriteTraceDBLog("-> ", "The command was completed.")
                                WriteTraceDBLog("", "")
                            End If
                        Catch ex As Exception
                            WriteTraceDBLog("-> ", "Command failure")
                            WriteTraceDBLog("", "")
                        End Try

                        ' Both buffers are reset, so the next batch starts without a leading line
                        ' break.
                        ScriptString1 = String.Empty
                        ScriptString2 = String.Empty
                    Else
                        If (sTmp.Trim().ToUpper() = "QUIT") Then
                            Exit Do
                        Else
                            ' Lines are joined with CRLF. For example, "UPDATE t", "SET a=1", "GO"
                            ' executes "UPDATE t" + CRLF + "SET a=1".
                            ScriptString1 = ScriptString1 & ScriptString2 & sTmp
                            ScriptString2 = vbCrLf
                        End If
                    End If
                Loop
            Catch ex As Exception
                'エラー時の処理
                Throw New Exception("DBUpdate:sql失敗")
            Finally
                SR.Close()
            End Try
            ' Any text other than "1" counts as Access only in the branch above; the end marker
            ' here needs "1" or pass 3.
            If SQLType.Equals("1") Or iMax = 3 Then
                WriteTraceDBLog("DBUpdate:", "----------------------End ----------------------   ")
            End If

            res = True
        Catch ex As Exception
            'エラー
            Conn.Close()
            ' After a failure, Conn is cleared, so the caller's next Connection call starts fresh.
            Conn = Nothing
            CloseAdoObject(Rs)
            Rs = Nothing
        End Try

        Return res

    End Function

    ''' <summary>
    ''' DBロールバック
    ''' </summary>
    ''' <returns>成功可否</returns>
    Private Shared Function DBRollback() As Boolean
        ' Clears verapp completely, then writes stUpVer, the value GetData read, back into
        ' download_ver and update_ver of the ver_sbt '06' row. The stored version then matches
        ' what is still installed. A failed update statement is only logged.
        Dim res As Boolean = False

        Try
            Dim di As DirectoryInfo = New DirectoryInfo(SetupFolder)
            Dim arrDirList = di.GetDirectories("*", SearchOption.TopDirectoryOnly)


            ' Every version folder is removed, not just the one with the missing file.
            For Each strTemp As DirectoryInfo In arrDirList
                Dim strTempPath As String = Path.Combine(SetupFolder, strTemp.Name)
                If Directory.Exists(strTempPath) Then
                    Dim diTmp As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(strTempPath)
                    For Each flTmp As System.IO.FileInfo In diTmp.GetFiles("*", System.IO.SearchOption.AllDirectories)
                        flTmp.IsReadOnly = False
                    Next
                    For Each dirTmp As System.IO.DirectoryInfo In diTmp.GetDirectories("*", System.IO.SearchOption.AllDirectories)
                        dirTmp.Attributes = dirTmp.Attributes And Not System.IO.FileAttributes.ReadOnly
                    Next
                End If
                DirectoryDelete(strTemp)
            Next

            ' Removes loose files in verapp, including the version marker file.
            For Each strTemp As FileInfo In di.GetFiles("*")
                Dim strTempPath As String = Path.Combine(SetupFolder, strTemp.Name)
                If File.Exists(strTempPath) Then
                    Dim flTmp As System.IO.FileInfo = New System.IO.FileInfo(strTempPath)
                    flTmp.IsReadOnly = False
                End If
                FileDelete(strTemp)
            Next

            ' Defaults to 0.0.0 when no value was loaded.
            Dim strVER As String = "0.0.0"
            If (stUpVer IsNot String.Empty) Then
                strVER = stUpVer
            End If
            Dim SQLString As String = String.Empty

            'SQL実行

            Dim iTmp As Integer = 0

            Try
                ' Single quotes are doubled, because the value is placed inside SQL string
                ' literals.
                SQLString = "update T070VerInf set download_ver = '" & strVER.Replace("'", "''") & "',update_ver ='" & strVER.Replace("'", "''") & "' where ver_sbt = '06'"
                WriteTraceDBLog("Execute ", "")
                WriteTraceDBLog(SQLString, "")
                ' Even on "Command failure" the function still returns True; only errors outside
                ' this Try make it fail.
                Conn.Execute(SQLString, iTmp)
                If (iTmp >= 0) Then
                    WriteTraceDBLog("-> ", iTmp.ToString() & " record processing")
                    WriteTraceDBLog("", "")
                Else
                    WriteTraceDBLog("-> ", "The command was completed.")
                    WriteTraceDBLog("", "")
                End If
            Catch ex As Exception
                WriteTraceDBLog("-> ", "Command failure")
                WriteTraceDBLog("", "")
            End Try

            res = True

        Catch ex As Exception
            'エラー
            Conn.Close()
            Conn = Nothing
            Rs.Close()
            Rs = Nothing
        End Try

        Return res

    End Function

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <returns>成功可否</returns>
    Private Shared Function GetData() As Boolean
        ' Reads the first row of T070VerInf with ver_sbt '06' into stComId and stUpVer. Any error,
        ' such as no row or a null column, closes the connection and throws.
        Dim res As Boolean = False

        Try
            ' Rs is replaced by the recordset that Execute returns.
            Rs = Conn.Execute("select * from T070VerInf where ver_sbt = '06'")
            stComId = Rs.Fields("com_member_id").Value.ToString()
            stUpVer = Rs.Fields("update_ver").Value.ToString()
            res = True
        Catch ex As Exception
            Conn.Close()
            Conn = Nothing
            Rs.Close()
            Rs = Nothing
            Throw New Exception("DBUpdate:select T070VerInf")
        End Try

        Return res
    End Function

    ''' <summary>
    ''' バージョン比較
    ''' </summary>
    ''' <returns>ver1-ver2</returns>
    Private Shared Function VersionComp(ByVal ver1 As sVersion, ByVal ver2 As sVersion) As Integer
        ' Returns the difference in the first part that differs. For example, 2.1.5 against 2.3.0
        ' gives 1 − 3 = −2; only the sign matters to AppUpdate.
        Dim rtnVal As Integer = 0

        'メジャー比較
        rtnVal = ver1.Major - ver2.Major

        If rtnVal = 0 Then
            'マイナー比較
            rtnVal = ver1.Minor - ver2.Minor
        End If

        If rtnVal = 0 Then
            'リビジョン比較
            rtnVal = ver1.Revision - ver2.Revision
        End If

        Return rtnVal
    End Function

    ''********************************************************************************
    ''* 機能概要 : ファイルの複写を行う
    ''* 機能詳細 : 一般的なファイルコピーの機能を持つ
    ''*          : 複写先ファイルに読み取り専用のファイルは上書きできない
    ''********************************************************************************
    ''**
    ''** 機能 : ファイルコピー
    ''** 返り値 : 無し
    ''** 第1引数 : コピー元ファイル
    ''** 第2引数 : コピー先ファイル
    ''**
    Public Shared Sub CopyFile(ByVal sourceFileName As String, ByVal destFileName As String)
        ' Copies with overwrite. On failure it waits 100 ms and retries; attempt 101 rethrows, so
        ' it gives up after about ten seconds.
        Dim retryCount As Integer = 1
        Do
            Try
                'コピー
                File.Copy(sourceFileName, destFileName, True)
            Catch ex As Exception
                If retryCount > RETRY_LIMIT Then
                    Throw ex
                End If
                Threading.Thread.Sleep(RETRY_LIMIT)
                retryCount += 1
                Continue Do
            End Try
            Exit Do
        Loop
    End Sub

    ''********************************************************************************
    ''* 機能概要 : フォルダの複写を行う
    ''* 機能詳細 : 一般的なフォルダコピーの機能を持つ
    ''*          : 複写先ディレクトリ以下の読み取り専用のファイルは上書きできない
    ''********************************************************************************
    ''**
    ''** 機能 : フォルダコピー
    ''** 返り値 : 無し
    ''** 第1引数 : フォルダコピー元ファイル
    ''** 第2引数 : フォルダコピー先ファイル
    ''**
    Public Shared Sub CopyDirectory(ByVal sourceDirectoryName As String, ByVal destDirectoryName As String)
        ' Merges the source tree into the destination, overwriting files, with the same
        ' 101-attempt and 100 ms retry pattern as CopyFile.
        Dim retryCount As Integer = 1
        Do
            Try
                'コピー
                My.Computer.FileSystem.CopyDirectory(sourceDirectoryName, destDirectoryName, True)
            Catch ex As Exception
                If retryCount > RETRY_LIMIT Then
                    Throw ex
                End If
                Threading.Thread.Sleep(RETRY_LIMIT)
                retryCount += 1
                Continue Do
            End Try
            Exit Do
        Loop
    End Sub

    ''********************************************************************************
    ''* 機能概要 : ファイルの削除を行う
    ''* 機能詳細 : 一般的なファイルの削除機能を持つ
    ''********************************************************************************
    ''**
    ''** 機能 : ファイルの削除
    ''** 返り値 : 無し
    ''** 第1引数 : 削除するファイル
    ''**
    Public Shared Sub DeleteFile(ByVal path As String)
        ' File.Delete does nothing for a file that does not exist, so this retries only on real
        ' errors, such as locks or read-only files.
        Dim retryCount As Integer = 1
        Do
            Try
                'ファイルを削除する
                File.Delete(path)
            Catch ex As Exception
                If retryCount > RETRY_LIMIT Then
                    Throw ex
                End If
                Threading.Thread.Sleep(RETRY_LIMIT)
                retryCount += 1
                Continue Do
            End Try
            Exit Do
        Loop
    End Sub

    ''' <summary>
    ''' Same retry pattern for a FileInfo; FileDelete clears read-only before calling it.
    ''' </summary>
    Public Shared Sub DeleteFile(ByVal flInfo As FileInfo)
        Dim retryCount As Integer = 1
        Do
            Try
                'ファイルを削除する
                flInfo.Delete()
            Catch ex As Exception
                If retryCount > RETRY_LIMIT Then
                    Throw ex
                End If
                Threading.Thread.Sleep(RETRY_LIMIT)
                retryCount += 1
                Continue Do
            End Try
            Exit Do
        Loop
    End Sub

    ''********************************************************************************
    ''* 機能概要 : フォルダの削除を行う
    ''* 機能詳細 : 一般的なフォルダの削除機能を持つ
    ''********************************************************************************
    ''**
    ''** 機能 : フォルダの削除
    ''** 返り値 : 無し
    ''** 第1引数 : 削除するフォルダ
    ''**
    Public Shared Sub DeleteDirectory(ByVal path As String)
        ' Deletes recursively, making up to 101 attempts 100 ms apart before rethrowing.
        Dim retryCount As Integer = 1
        Do
            Try
                'フォルダを削除する（サブフォルダも含む）
                Directory.Delete(path, True)
            Catch ex As Exception
                If retryCount > RETRY_LIMIT Then
                    Throw ex
                End If
                Threading.Thread.Sleep(RETRY_LIMIT)
                retryCount += 1
                Continue Do
            End Try
            Exit Do
        Loop
    End Sub

    '******************************************************************************
    '* 機能概要 : ファイルの複写を行う
    '* 機能詳細 : 一般的なファイルコピーの機能を持つ
    '*          : 複写先ファイルに読み取り専用のファイルは上書きできない
    '********************************************************************************/
    Public Shared Function CopyFile1(ByVal sourceFileName As String, ByVal destFileName As String) As Boolean
        ' Unlike CopyFile, this does not overwrite, so an existing destination fails all 100
        ' attempts and returns False after about ten seconds.
        Dim blnSts As Boolean = False
        For retry As Integer = 1 To RETRY_LIMIT
            Try
                File.Copy(sourceFileName, destFileName)
                blnSts = True
                Exit For
            Catch ex As Exception
                Thread.Sleep(RETRY_LIMIT)
                blnSts = False
            End Try
        Next
        Return blnSts
    End Function

    ''' <summary>
    ''' Orders DirectoryInfo items by name using text comparison, which ignores case; "1.10.0" would
    ''' sort before "1.9.0".
    ''' </summary>
    Private Class DirComparer
        Implements IComparer
        Public Function Compare(ByVal info1 As Object, ByVal info2 As Object) As Integer Implements System.Collections.IComparer.Compare
            Dim fli1 As DirectoryInfo = DirectCast(info1, DirectoryInfo)
            Dim fli2 As DirectoryInfo = DirectCast(info2, DirectoryInfo)
            Return StrComp(fli1.Name.ToString(), fli2.Name.ToString(), CompareMethod.Text)
        End Function
    End Class

    ''' <summary>
    ''' Orders version folders numerically, part by part. Each name must be "x.y.z" with integer
    ''' parts, or Integer.Parse throws and the Sort call fails.
    ''' </summary>
    Private Class VerDirComparer
        Implements IComparer
        Public Function Compare(ByVal info1 As Object, ByVal info2 As Object) As Integer Implements System.Collections.IComparer.Compare
            Dim fli1 As DirectoryInfo = DirectCast(info1, DirectoryInfo)
            Dim fli2 As DirectoryInfo = DirectCast(info2, DirectoryInfo)
            Dim rtnVal As Integer = IntComp(Integer.Parse(fli1.Name.ToString().Split("."c)(0)), Integer.Parse(fli2.Name.ToString().Split("."c)(0)))

            If rtnVal = 0 Then
                'マイナー比較
                rtnVal = IntComp(Integer.Parse(fli1.Name.ToString().Split("."c)(1)), Integer.Parse(fli2.Name.ToString().Split("."c)(1)))
            End If

            If rtnVal = 0 Then
                'リビジョン比較
                rtnVal = IntComp(Integer.Parse(fli1.Name.ToString().Split("."c)(2)), Integer.Parse(fli2.Name.ToString().Split("."c)(2)))
            End If

            Return rtnVal
        End Function
        ''' <summary>
        ''' Reduces a difference to its sign: 3 against 10 gives (3 − 10) \ 7 = −1, and 10 against 3
        ''' gives 1.
        ''' </summary>
        Private Function IntComp(ByVal Int1 As Integer, ByVal Int2 As Integer) As Integer
            If Int1 = Int2 Then
                Return 0
            Else
                Return (Int1 - Int2) \ Math.Abs(Int1 - Int2)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Orders items that convert to String, using text comparison that ignores case.
    ''' </summary>
    Private Class FileComparer
        Implements IComparer
        Public Function Compare(ByVal info1 As Object, ByVal info2 As Object) As Integer Implements System.Collections.IComparer.Compare
            Dim str1st As String = CStr(info1)
            Dim str2nd As String = CStr(info2)
            Return StrComp(str1st, str2nd, CompareMethod.Text)
        End Function
    End Class

    ''********************************************************************************
    ''* 機能概要 : ファイルの書き込み
    ''********************************************************************************
    ''**
    ''** 返り値 : 無し
    ''** 第1引数 : ID
    ''** 第2引数 : MESSAGE
    ''**
    Public Shared Sub WriteTraceLog(ByVal argMessageId As String, _
                                   ByVal argMessage As String)

        Dim dateNow As Date
        Dim fileStream As FileStream
        Dim LogFileName As String
        Dim NewLogFileName As String
        Dim outputMessage As String = ""
        Dim methodName As String = ""
        Dim fileName As String = ""
        Dim lineNumber As String = ""
        Dim columnNumber As String = ""

        ' The log path is fixed to the install directory, whatever the current directory is.
        LogFileName = Path.Combine(My.Application.Info.DirectoryPath, _FILE_NAME)

        NewLogFileName = Path.Combine(My.Application.Info.DirectoryPath, _FILE_NAME2)

        ' OpenOrCreate with ReadWrite sharing lets several writers open the file; the Seek to the
        ' end makes each write append.
        Try
            'FileStreamオブジェクトを作成する
            fileStream = New FileStream(LogFileName, FileMode.OpenOrCreate, FileAccess.Write, FileShare.ReadWrite)
            Dim sw As StreamWriter = New StreamWriter(fileStream)
            fileStream.Seek(0, SeekOrigin.End)

            '1M超えたら退避して空にします
            If fileStream.Length >= MAXFILESIZE Then
                ' Rotation: the full log is copied to yprverapp2, replacing any earlier copy, then
                ' deleted and reopened empty. Only the current log and one older copy are kept.
                sw.Close()
                fileStream.Close()

                If File.Exists(NewLogFileName) Then
                    File.Delete(NewLogFileName)
                End If

                File.Copy(LogFileName, NewLogFileName)

                If File.Exists(LogFileName) Then
                    File.Delete(LogFileName)
                End If

                'FileStreamオブジェクトを作成する
                fileStream = New FileStream(LogFileName, FileMode.OpenOrCreate, FileAccess.Write, FileShare.ReadWrite)
                sw = New StreamWriter(fileStream)
                fileStream.Seek(0, SeekOrigin.End)
            End If

            Dim ST As StackTrace = New StackTrace()

            'FileStreamの末尾へ移動する
            fileStream.Seek(0, SeekOrigin.End)

            ' Each entry is two lines: a timestamp between the boundary strings, then
            ' "id:message".
            sw.WriteLine(LOG_BOUNDARY & DateTime.Now & LOG_BOUNDARY2)
            sw.WriteLine(argMessageId & ":" & argMessage)

            sw.Flush()

            sw.Close()

        Catch ex As Exception
            If fileStream IsNot Nothing Then
                fileStream.Close()
            End If
            ' Logging errors are rethrown, so a failed log write aborts the caller's current step.
            Throw ex
        End Try

    End Sub

    ''********************************************************************************
    ''* 機能概要 : ファイルの書き込み
    ''********************************************************************************
    ''**
    ''** 返り値 : 無し
    ''** 第1引数 : ID
    ''** 第2引数 : MESSAGE
    ''**
    Public Shared Sub WriteTraceDBLog(ByVal argMessageId As String, _
                                              ByVal argMessage As String)

        Dim dateNow As Date
        Dim fileStream As FileStream
        Dim LogFileName As String
        Dim NewLogFileName As String
        Dim outputMessage As String = ""
        Dim methodName As String = ""
        Dim fileName As String = ""
        Dim lineNumber As String = ""
        Dim columnNumber As String = ""

        ' Shares the trace log file and rotation with WriteTraceLog, so database and trace entries
        ' are interleaved in one file.
        LogFileName = Path.Combine(My.Application.Info.DirectoryPath, _FILE_NAME)

        NewLogFileName = Path.Combine(My.Application.Info.DirectoryPath, _FILE_NAME2)

        Try
            'FileStreamオブジェクトを作成する
            fileStream = New FileStream(LogFileName, FileMode.OpenOrCreate, FileAccess.Write, FileShare.ReadWrite)
            Dim sw As StreamWriter = New StreamWriter(fileStream)
            fileStream.Seek(0, SeekOrigin.End)

            '1M超えたら退避して空にします
            If fileStream.Length >= MAXFILESIZE Then
                sw.Close()
                fileStream.Close()

                If File.Exists(NewLogFileName) Then
                    File.Delete(NewLogFileName)
                End If

                File.Copy(LogFileName, NewLogFileName)

                If File.Exists(LogFileName) Then
                    File.Delete(LogFileName)
                End If

                'FileStreamオブジェクトを作成する
                fileStream = New FileStream(LogFileName, FileMode.OpenOrCreate, FileAccess.Write, FileShare.ReadWrite)
                sw = New StreamWriter(fileStream)
                fileStream.Seek(0, SeekOrigin.End)
            End If

            Dim ST As StackTrace = New StackTrace()

            'FileStreamの末尾へ移動する
            fileStream.Seek(0, SeekOrigin.End)

            ' No timestamp or separator is added; the id and message are written together as one
            ' line.
            sw.WriteLine(argMessageId & _
                         argMessage)

            sw.Flush()

            sw.Close()

        Catch ex As Exception
            If fileStream IsNot Nothing Then
                fileStream.Close()
            End If
            Throw ex
        End Try

    End Sub
End Class
