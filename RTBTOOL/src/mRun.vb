Imports System.IO
Imports System.Threading

''' <summary>
''' The tool's run module: the settings Form1 reads and the processing Form1 and Form2 start.
''' The four flags of the argument (Form1.Sub_Command_get) are: 1 the processing (0 compact,
''' 1 relink, 2 mdb→accdb; 9 the form with all three), 2 "0" runs it at once without the form and
''' ends (any other value shows the form), 3 the kind of compaction, 4 (not "0") the form shows
''' that processing only. Each processing works on the Access database files of the ゆうプリＲ
''' folder; through the database stand-in (stubs/Database) these are SQLite files.
''' </summary>
Module mRun
    ''' <summary>処理区分: 0 最適化、1 再リンク、2 形式変更(mdb→accdb)、9 画面で選ぶ</summary>
    Public i_Run_syori_kbn As Integer = 9
    ''' <summary>1: 画面を出さずに実行して終了する</summary>
    Public i_Run_auto_kbn As Integer = 0
    ''' <summary>ゆうプリＲ フォルダ (the tool's own folder)</summary>
    Public s_yprmdb_fold_id As String = ""
    ''' <summary>Access データベースのパスワード (the client's, which is empty)</summary>
    Public s_yprmdb_password As String = ""
    ''' <summary>1: 処理中、0: キャンセル (Sub_Run stops before its next step)</summary>
    Public mThread_run_kbn As Integer = 0
    ''' <summary>処理中のファイル</summary>
    Public s_Run_yprmdb_file_id As String = ""
    ''' <summary>Form2 に表示する名前</summary>
    Public s_Run_yprmdb_dsp_file_id As String = ""
    ''' <summary>最適化で書き出し中のコピー</summary>
    Public s_Run_yprmdb_new_file_id As String = ""

    Public Sub Sub_Run_Init(ByVal s_P_cmd0 As String, ByVal s_P_cmd1 As String, ByVal s_P_cmd2 As String, ByVal s_P_cmd3 As String)
        i_Run_syori_kbn = CInt(s_P_cmd0)
        If s_P_cmd1 = "0" Then
            i_Run_auto_kbn = 1
        Else
            i_Run_auto_kbn = 0
        End If
        s_yprmdb_fold_id = My.Application.Info.DirectoryPath
    End Sub

    ''' <summary>
    ''' Runs a processing on the folder. i_P_compact_kbn is the kind of compaction Form1 chose
    ''' (0 as it is, 1 into the Access 2003 format, 2 into the Access 2010 format); through the
    ''' stand-in the files stay SQLite files, so every kind compacts them the same way.
    ''' </summary>
    Public Sub Sub_Run(ByVal i_P_syori_kbn As Integer, ByVal s_P_fold_id As String, ByVal s_P_password As String, ByVal i_P_compact_kbn As Integer)
        i_Run_syori_kbn = i_P_syori_kbn
        Select Case i_P_syori_kbn
            Case 0
                Call Sub_Run_compact(s_P_fold_id, s_P_password)
            Case 1
                Call Sub_Run_link(s_P_fold_id, s_P_password)
            Case 2
                Call Sub_Run_mdbaccdb(s_P_fold_id, s_P_password)
        End Select
    End Sub

    Public Sub Sub_Run_Cancel()
        mThread_run_kbn = 0
    End Sub

    ''' <summary>ファイルサイズ (0 when there is no such file)</summary>
    Public Function Sub_Run_size(ByVal s_P_file_id As String) As Long
        If s_P_file_id = "" OrElse Not File.Exists(s_P_file_id) Then
            Return 0
        End If
        Return New FileInfo(s_P_file_id).Length
    End Function

    ''' <summary>
    ''' 最適化: each Access file of the folder is compacted into a copy (&lt;file&gt;.tmp) that then
    ''' takes its place. A cancel during a copy drops the copy and leaves the file as it was.
    ''' </summary>
    Private Sub Sub_Run_compact(ByVal s_P_fold_id As String, ByVal s_P_password As String)
        For Each s_file_id As String In Sub_Run_files(s_P_fold_id)
            If mThread_run_kbn <= 0 Then Exit For
            Dim s_new_file_id As String = s_file_id & ".tmp"
            s_Run_yprmdb_file_id = s_file_id
            s_Run_yprmdb_dsp_file_id = Path.GetFileName(s_file_id)
            s_Run_yprmdb_new_file_id = s_new_file_id
            File.Delete(s_new_file_id)
            Call Sub_Run_thread(Sub() Call New Priralor.Connection.JetEngine().CompactDatabase( _
                                        Sub_Run_connect(s_file_id, s_P_password), Sub_Run_connect(s_new_file_id, s_P_password)))
            If mThread_run_kbn <= 0 Then
                File.Delete(s_new_file_id)
                Exit For
            End If
            File.Delete(s_file_id)
            File.Move(s_new_file_id, s_file_id)
        Next
    End Sub

    ''' <summary>
    ''' 再リンク: the linked tables of the database files are pointed at the files of this folder.
    ''' Through the stand-in the files are SQLite files, which hold no links: each file is opened
    ''' (a file that cannot be opened fails here) and there is no link to refresh.
    ''' </summary>
    Private Sub Sub_Run_link(ByVal s_P_fold_id As String, ByVal s_P_password As String)
        For Each s_file_id As String In Sub_Run_files(s_P_fold_id)
            If mThread_run_kbn <= 0 Then Exit For
            s_Run_yprmdb_file_id = s_file_id
            s_Run_yprmdb_dsp_file_id = Path.GetFileName(s_file_id)
            Sub_Run_open(s_file_id, s_P_password).Close()
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' 形式変更(mdb→accdb): through cMDBTOOL the rows of each table of every .mdb file of the
    ''' folder replace those of the same table in the .accdb file of the same name; an .mdb file
    ''' without one is left as it is.
    ''' </summary>
    Private Sub Sub_Run_mdbaccdb(ByVal s_P_fold_id As String, ByVal s_P_password As String)
        Dim tool As New MDBTOOL.cMDBTOOL(s_P_fold_id, s_P_password)
        Try
            If tool.Connection() < 0 Then Exit Sub
            For Each s_mdb_file_id As String In Directory.GetFiles(s_P_fold_id, "*.mdb")
                Dim s_accdb_file_id As String = Path.ChangeExtension(s_mdb_file_id, ".accdb")
                If Not File.Exists(s_accdb_file_id) Then Continue For
                For Each s_tbl_id As String In Sub_Run_tables(s_mdb_file_id, s_P_password)
                    If mThread_run_kbn <= 0 Then Exit Sub
                    s_Run_yprmdb_file_id = s_mdb_file_id
                    s_Run_yprmdb_dsp_file_id = Path.GetFileName(s_mdb_file_id) & " " & s_tbl_id
                    If tool.Delete_all(s_accdb_file_id, s_tbl_id) >= 0 Then
                        tool.Insert_all(s_mdb_file_id, s_tbl_id, s_accdb_file_id, s_tbl_id)
                    End If
                    Application.DoEvents()
                Next
            Next
        Finally
            tool.close()
        End Try
    End Sub

    ''' <summary>The Access database files of the folder.</summary>
    Private Function Sub_Run_files(ByVal s_P_fold_id As String) As List(Of String)
        Dim files As New List(Of String)(Directory.GetFiles(s_P_fold_id, "*.accdb"))
        files.AddRange(Directory.GetFiles(s_P_fold_id, "*.mdb"))
        Return files
    End Function

    ''' <summary>The tables of a database file: an SQLite file lists them in sqlite_master.</summary>
    Private Function Sub_Run_tables(ByVal s_P_file_id As String, ByVal s_P_password As String) As List(Of String)
        Dim tables As New List(Of String)
        Using cn As IDbConnection = Sub_Run_open(s_P_file_id, s_P_password)
            Using cmd As IDbCommand = cn.CreateCommand()
                cmd.CommandText = "SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite_%'"
                Using rd As IDataReader = cmd.ExecuteReader()
                    Do While rd.Read()
                        tables.Add(rd.GetString(0))
                    Loop
                End Using
            End Using
        End Using
        Return tables
    End Function

    Private Function Sub_Run_connect(ByVal s_P_file_id As String, ByVal s_P_password As String) As String
        Return "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & s_P_file_id & ";Jet OLEDB:Database Password=" & s_P_password
    End Function

    Private Function Sub_Run_open(ByVal s_P_file_id As String, ByVal s_P_password As String) As IDbConnection
        Dim cn As IDbConnection = New Priralor.Connection.SQLiteProvider().CreateConnection(Sub_Run_connect(s_P_file_id, s_P_password))
        cn.Open()
        Return cn
    End Function

    ''' <summary>
    ''' Runs one step on a thread of its own while the forms go on (Form2's progress and its
    ''' cancel button); an exception of the step is thrown again here.
    ''' </summary>
    Private Sub Sub_Run_thread(ByVal P_step As ThreadStart)
        Dim err As Exception = Nothing
        Dim mThread As New Thread(Sub()
                                      Try
                                          P_step()
                                      Catch ex As Exception
                                          err = ex
                                      End Try
                                  End Sub)
        mThread.Start()
        Do While mThread.IsAlive
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        If err IsNot Nothing Then Throw err
    End Sub
End Module
