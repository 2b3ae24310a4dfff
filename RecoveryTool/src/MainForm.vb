' Recovers the application's local database in place from a Windows Forms window. The OK handler
' checks that the running executable's bitness matches the CPUMode in Configuration\Settings.xml,
' backs up the data, and then runs a fixed list of repair statements. The shared SQLType, read
' from the same settings file, picks one of two branches. Value "0" selects Access, which copies
' files and then calls UpdSyori_MDB; any other value selects SQL Server through UpdSyori_SQL,
' whose first statement is a server-side BACKUP. Each branch configures DataAccess, asks a
' numbered SQLCreat_* builder for statement i, and runs it through UpdateSQL, whose return code
' decides commit or rollback. Progress goes to the read-only TxtLog box and, through
' WriteTraceLog, to a size-rotated trace file next to the executable.
Imports Priralor.Connection
Imports System.IO


Public Class MainForm

#Region "定数定義"

    ''' <summary>画面バージョン</summary>
    Private Const TOOLVER As String = "Ver2.0"

    ''' <summary>
    ''' Number of steps SQLCreat_MDB_00 supplies. UpdSyori_MDB calls that builder for i = 1 to this
    ''' count, so it must match the builder's highest Case; with 21 here, steps 1–21 all run.
    ''' </summary>
    Private Const UpdSQLCNT_MDB_00 As Integer = 21
    ''' <summary>
    ''' A count of 0 makes UpdSyori_MDB skip labelprint01.accdb entirely, without setting up or
    ''' opening a connection. The next two counts work the same way for their files.
    ''' </summary>
    Private Const UpdSQLCNT_MDB_01 As Integer = 0
    Private Const UpdSQLCNT_MDB_02 As Integer = 0
    Private Const UpdSQLCNT_MDB_03 As Integer = 0
    ''' <summary>
    ''' Steps from SQLCreat_SQL that UpdSyori_SQL runs before it begins its transaction: backup,
    ''' recovery model and log shrink.
    ''' </summary>
    Private Const UpdSQLCNT_SQL As Integer = 3
    ''' <summary>
    ''' Steps from SQLCreat_SQL_T that UpdSyori_SQL runs inside its transaction; this must match
    ''' that builder's highest Case.
    ''' </summary>
    Private Const UpdSQLCNT_SQL_T As Integer = 4


    ''' <summary>設定ファイル：ファイル名</summary>
    Private Const SettingFile As String = "Settings.xml"

    ''' <summary>設定ファイル：フォルダ名</summary>
    Private Const SettingFolder As String = "Configuration"

    ''' <summary>ツールの種類ファイル名称(x86)</summary>
    Private Const sx86ExeName As String = "ゆうプリRリカバリーツール_32bit.exe"

    ''' <summary>ツールの種類ファイル名称(x64)</summary>
    Private Const sx64ExeName As String = "ゆうプリRリカバリーツール_64bit.exe"

    ''' <summary>cpumode属性値(x86)</summary>
    Private Const CPUMode_x86 As String = "x86"

    ''' <summary>cpumode属性値(x64)</summary>
    Private Const CPUMode_x64 As String = "x64"

    ''' <summary>バックアップファイル名称(MDB)</summary>
    Private Const BKUPFileNM_MDB = "_old"

    ''' <summary>バックアップファイル名称(SQL)</summary>
    Private Const BKUPFileNM_SQL = "labelprint_rtool.bak"

    'リトライ上限
    Const RETRY_LIMIT As Integer = 100
    'トレースログファイル名
    Const _FILE_NAME As String = "yprverapp"
    'トレースログファイル名
    Const _FILE_NAME2 As String = "yprverapp2"
    ''' <summary>
    ''' Wrapped around a timestamp to mark the start and end banners of each run in the trace file.
    ''' </summary>
    Const LOG_BOUNDARY As String = "--------------------  "
    Const LOG_BOUNDARY2 As String = "  --------------------"
    'ファイルの最大サイズ
    Const MAXFILESIZE As Integer = 1048576

#End Region


#Region "ApplicationClaas"

    '******************************************************
    '* 機能   : [列挙]ゆうプリR定義バリュエーション
    '******************************************************
    Private Enum VALUE_STATE
        ''' <summary>
        ''' Only STS_STRING is passed in this file, by GetSqlCharForString. IsValue also handles the
        ''' date and number states, and treats any other state, including STS_OBJECT, as a value
        ''' once it is non-null and non-empty.
        ''' </summary>
        STS_OBJECT = 0
        STS_STRING = 1
        STS_DATE = 2
        STS_NUMBER = 3
    End Enum


#End Region

#Region "Private Property"

    ''' <summary>SQL種類</summary>
    Dim Shared SQLType As String = String.Empty

#End Region

#Region "MainForm_Load"

    ''' <summary>
    ''' 初期処理フォームのLoad処理
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Starts with an empty, read-only log box. WriteTxtStatus and WriteTxtStatus_TxtOnly test
        ' for empty Text to decide whether to prefix a line break.
        TxtLog.Text = String.Empty
        TxtLog.ReadOnly = True

        '画面バージョン
        LblVer.Text = TOOLVER

        '現在時刻
        LblDate.Text = Now.ToString("yyyy/MM/dd HH:mm:ss")

    End Sub

#End Region

#Region "処理"

#Region "実行ボタン　処理"
    ''' <summary>
    ''' Runs the whole recovery synchronously on the UI thread. No messages are pumped until it
    ''' returns, so the status helpers call Refresh to repaint the log box between steps.
    ''' </summary>
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click

        ' Any answer other than OK leaves before the cursor changes or anything is logged.
        Dim msgRes As DialogResult
        '確認メッセージ
        msgRes = MsgBox("リカバリーを行います。よろしいですか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆうプリR")
        If (msgRes <> DialogResult.OK) Then
            Return
        End If
        Me.Cursor = Cursors.WaitCursor


        ' Name of the running executable. It is compared case-insensitively below against the two
        ' expected file names to decide which bitness is running.
        Dim proName As String = Path.GetFileName(Application.ExecutablePath)


        ' Keeps only the part after the last backslash, so the comparison always works on a bare
        ' file name.
        If (proName.LastIndexOf("\") > 0) Then
            proName = proName.Substring(proName.LastIndexOf("\") + 1)
        End If
        ' Every Return inside this Try still passes through Finally. Early exits, such as a
        ' missing settings file or a bitness mismatch, therefore also write the end banner and
        ' restore the cursor.
        Try


            ' An empty string clears the log box instead of appending, so each run starts from a
            ' blank display.
            WriteTxtStatus("")
            WriteTraceLog(proName, "")
            WriteTraceLog("", "----------------------Start----------------------   ")

            WriteTraceLog("", LOG_BOUNDARY & DateTime.Now & LOG_BOUNDARY2)

            WriteTraceLog("", "")

            '----------------------------------------------------------------------------
            '---   実行ファイルとゆうプリRのbit数のチェック   ---------------------------
            '----------------------------------------------------------------------------
            WriteTxtStatus("実行ファイルとゆうプリRのbit数のチェックを開始します。")


            ' Settings come from Configuration\Settings.xml under the executable's folder. The
            ' same loaded document is later handed to the update routines and the statement
            ' builders.
            Dim filePath As String = Path.Combine(Path.Combine(My.Application.Info.DirectoryPath, SettingFolder), SettingFile)


            ' Without the settings file nothing can be configured. The run stops here after
            ' telling the user to start the tool from the application folder.
            If (File.Exists(filePath) = False) Then

                Dim txt As String = "ゆうプリRの設定ファイルが存在しません。" & vbCrLf & _
                "ゆうプリRフォルダ直下で実行してください。"

                WriteTxtStatus(txt)

                MsgBox(txt, MsgBoxStyle.Critical, "ゆうプリR")
                Return
            End If

            Dim xmlDoc As System.Xml.XmlDocument = New System.Xml.XmlDocument()
            xmlDoc.Load(filePath)

            '設定ファイルを読み込み、bit数変数格納------------------------------------------

            Dim servername As String = MainForm.CPUMode_x86
            'CPUMode値を取得
            Dim nodeList As System.Xml.XmlNodeList
            ' CPUMode may be absent; then servername keeps its x86 default and the 32-bit
            ' executable is required.
            nodeList = xmlDoc.GetElementsByTagName("CPUMode")
            If (nodeList.Count > 0) Then
                servername = xmlDoc.GetElementsByTagName("CPUMode").Item(0).InnerText
            End If
            If (servername.Equals(MainForm.CPUMode_x64)) Then
                servername = MainForm.CPUMode_x64
            End If

            'エラー用メッセージ(事前設定)
            Dim txt0 As String = String.Empty
            txt0 = txt0 & "実行ファイルのbit数とゆうプリRのbit数に" & vbCrLf
            txt0 = txt0 & "差異があります。" & vbCrLf
            txt0 = txt0 & vbCrLf

            'bit数チェック------------------------------------------
            If (String.Compare(servername, MainForm.CPUMode_x64, True) = 0 And String.Compare(proName, MainForm.sx64ExeName, True) <> 0) Then

                txt0 = txt0 & "「ゆうプリRリカバリーツール_64bit.exe」を実行してください。" & vbCrLf

                ' The text-only writer puts the message in the box without logging it. The
                ' prefixed WriteTraceLog call below then records it once in the trace file.
                WriteTxtStatus_TxtOnly(txt0)
                MessageBox.Show(txt0, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)


                WriteTraceLog("実行bit数とゆうプリRのbit数のチェック：", txt0)
                WriteTraceLog("", "")

                Return
            ElseIf (String.Compare(servername, MainForm.CPUMode_x86, True) = 0 And String.Compare(proName, MainForm.sx86ExeName, True) <> 0) Then

                txt0 = txt0 & "「ゆうプリRリカバリーツール_32bit.exe」を実行してください。" & vbCrLf

                WriteTxtStatus_TxtOnly(txt0)
                MessageBox.Show(txt0, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                WriteTraceLog("実行bit数とゆうプリRのbit数のチェック：", txt0)
                WriteTraceLog("", "")

                Return
            Else
                If (servername = MainForm.CPUMode_x86) Then
                    WriteTxtStatus("実行bit数とゆうプリRのbit数が32bitで一致しました。")
                Else
                    WriteTxtStatus("実行bit数とゆうプリRのbit数が64bitで一致しました。")
                End If

            End If

            ' SQLType is shared state read by GetSqlCharForString, so it must be set before any
            ' builder runs. If the element is missing, Item(0) returns Nothing, and reading
            ' InnerText throws into the Catch below as an interrupted recovery.
            SQLType = xmlDoc.GetElementsByTagName("SQLType").Item(0).InnerText


            '------------------------------------------------------------------------------ 
            '---   バックアップ -------------------------------------------------------- 
            '------------------------------------------------------------------------------ 
            If (SQLType.Equals("0")) Then
                WriteTxtStatus("データベースのバックアップを開始します。")

                Call BKUP_MDB(xmlDoc)

                WriteTxtStatus("データベースのバックアップが完了しました。")

            End If

            '-------------------------------------------------------------------------------
            ' --- 処理実行()   -------------------------------------------------------------
            '-------------------------------------------------------------------------------
            Dim resultFLG As Boolean

            ' "0" selects Access; any other value, including an empty one, takes the SQL Server
            ' path.
            If (SQLType.Equals("0")) Then
                resultFLG = UpdSyori_MDB(xmlDoc)
            Else
                resultFLG = UpdSyori_SQL(xmlDoc)
            End If

            '処理完了の場合
            If (resultFLG = True) Then
                WriteTxtStatus("リカバリーが完了しました。")

                ' The cursor is reset before each result dialog so the modal box is not shown
                ' under a wait cursor; Finally resets it again.
                Me.Cursor = Cursors.Default
                MsgBox("リカバリーが完了しました。" & vbCrLf & "ゆうプリRを起動し確認してください。", MsgBoxStyle.Information, "ゆうプリR")
            Else
                WriteTxtStatus("リカバリーが中断しました。")

                Me.Cursor = Cursors.Default
                MsgBox("リカバリーが中断しました。" & vbCrLf & "サポートセンターにお問い合わせしてください。", MsgBoxStyle.Critical, "ゆうプリR")

            End If

        Catch ex As Exception

            ' Exceptions from the bitness check, backups, builders and both update routines all
            ' end here. The full exception text goes to the trace file under the executable name,
            ' while the user sees only the generic message.
            WriteTxtStatus("リカバリーが中断しました。")

            WriteTraceLog(proName, ex.ToString())

            MsgBox("リカバリーが中断しました。" & vbCrLf & "サポートセンターにお問い合わせしてください。", MsgBoxStyle.Critical, "ゆうプリR")
            WriteTraceLog("", "")
        Finally
            ' The closing banner mirrors the opening one, so each run is bracketed in the trace
            ' file.
            WriteTraceLog("", LOG_BOUNDARY & DateTime.Now & LOG_BOUNDARY2)
            WriteTraceLog("", "----------------------End  ----------------------   ")
            WriteTraceLog(proName, "")
            WriteTraceLog("", "")

            Me.Cursor = Cursors.Default

        End Try

    End Sub
#End Region

#Region "キャンセルボタン　処理"
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click

        Close()

    End Sub
#End Region

#Region "時刻表示　処理"
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Uses the same format as the constructor, so the clock text keeps its shape from the
        ' first tick on.
        LblDate.Text = DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss")
    End Sub
#End Region

#Region "リカバリー--MDB　処理"

    ''' <summary>
    ''' Repairs up to four Access files in turn: first the main file named by AccessFile, then
    ''' labelprint01–03.accdb. For each file with more than zero steps, it stores settings under
    ''' that file's category, connects, opens a transaction, runs every step, and commits only if
    ''' ResultFLG is still True. ResultFLG is shared across files, so a failed step in one file
    ''' makes every later file roll back too. The final value is what BtnOK_Click reports.
    ''' </summary>
    Private Function UpdSyori_MDB(ByVal doc As System.Xml.XmlDocument) As Boolean

        Dim ResultFLG As Boolean = True

        Dim accessProvider As String                            'プロバイダ名称
        Dim accessEngine As String                              'エンジン名称
        Dim accessFile As String                                'ファイル名称
        Dim accessPassword As String                            'パスワード
        Dim accessInstanceStatus As String

        For idx As Integer = 0 To 3

            ' A fresh accessor per file; DataAccess.CloseAll in Finally runs after each file,
            ' before the next file is set up.
            Dim accessor As DataAccess = Nothing
            accessPassword = "<ACCESS_DB_PASSWORD>"

            ' Provider, engine and instance status are reread on every pass, although only the
            ' file name and step count differ between passes.
            accessProvider = doc.GetElementsByTagName("AccessProvider").Item(0).InnerText
            accessEngine = doc.GetElementsByTagName("AccessEngine").Item(0).InnerText
            accessFile = String.Empty
            accessInstanceStatus = doc.GetElementsByTagName("AccessInstanceStatus").Item(0).InnerText

            Dim SQLCNT As Integer = 0
            ' With the current counts only idx 0 has steps, so only the configured main file is
            ' touched.
            Select Case idx
                Case 0
                    accessFile = doc.GetElementsByTagName("AccessFile").Item(0).InnerText
                    SQLCNT = UpdSQLCNT_MDB_00
                Case 1
                    accessFile = "labelprint01.accdb"
                    SQLCNT = UpdSQLCNT_MDB_01
                Case 2
                    accessFile = "labelprint02.accdb"
                    SQLCNT = UpdSQLCNT_MDB_02
                Case 3
                    accessFile = "labelprint03.accdb"
                    SQLCNT = UpdSQLCNT_MDB_03
            End Select

            If (SQLCNT > 0) Then
                WriteTxtStatus("データベース「" & accessFile & "」への接続を開始します。")

                ' Category runs from "ct0" to "ct3". SetAccessProperty stores the settings under
                ' this key and GetInstance fetches by the same key, so both must receive the
                ' identical string.
                Dim category As String = "ct" + idx.ToString()
                SetAccessProperty(accessProvider, accessEngine, accessFile, accessPassword, accessInstanceStatus, category)

                accessor = DataAccess.GetInstance(category)

                WriteTxtStatus("データベースに接続しました。")

                Try

                    Dim argSql As String
                    Dim loopCount As Integer


                    ' Connect and BeginTransaction sit inside the Try, so a connection failure
                    ' still reaches CloseAll in Finally before it is rethrown.
                    accessor.Connect()

                    accessor.BeginTransaction()


                    '処理日時,取引区分をチェック
                    For i As Integer = 1 To SQLCNT

                        ' Reset so that an idx without a matching builder sends an empty statement
                        ' rather than the previous one.
                        argSql = ""

                        Select Case idx
                            Case 0
                                argSql = SQLCreat_MDB_00(i, doc)
                            Case 1
                                argSql = SQLCreat_MDB_01(i, doc)
                            Case 2
                                argSql = SQLCreat_MDB_02(i, doc)
                            Case 3
                                argSql = SQLCreat_MDB_03(i, doc)
                        End Select

                        ' UpdateSQL returns -2 only when a statement without "ALTER" throws. An
                        ' ALTER failure comes back as 0 and is counted as success here, and a
                        ' returned -1 is logged as a completed command.
                        loopCount = UpdateSQL(accessor, argSql, True)

                        ' A failed step does not stop the loop. The remaining steps still run in
                        ' the same transaction, and the flag set below forces a Rollback of all of
                        ' them.
                        If loopCount >= 0 Then

                            ' Progress uses full-width digits: step 3 of 21 is displayed as
                            ' （３／２１）.
                            WriteTxtStatus("処理中．．．（" & StrConv(i.ToString(), VbStrConv.Wide) & _
                                           "／" & StrConv(SQLCNT.ToString(), VbStrConv.Wide) & _
                                           "）")

                            WriteTraceLog("-> ", loopCount.ToString() & " record processing")
                            WriteTraceLog("", "")

                        ElseIf loopCount = -1 Then

                            WriteTxtStatus("処理中．．．（" & StrConv(i.ToString(), VbStrConv.Wide) & _
                                           "／" & StrConv(SQLCNT.ToString(), VbStrConv.Wide) & _
                                           "）")

                            WriteTraceLog("-> ", "The command was completed.")
                            WriteTraceLog("", "")
                        Else
                            WriteTxtStatus("処理が中断しました。")
                            WriteTraceLog("-> ", "Command failure")
                            WriteTraceLog("", "")

                            ResultFLG = False
                        End If
                    Next

                    ' Shown even when a step failed; the flag just below decides between commit
                    ' and rollback.
                    WriteTxtStatus("処理が完了しました。")
                    If ResultFLG = True Then
                        accessor.Commit()
                    Else
                        accessor.Rollback()
                    End If

                Catch ex As Exception

                    ' The exception goes on to BtnOK_Click, which reports an interrupted run;
                    ' CloseAll in Finally runs first.
                    Throw ex

                Finally
                    DataAccess.CloseAll()
                End Try
            End If
        Next

        ' True only if no step in any processed file produced a result below -1.
        Return ResultFLG

    End Function

#End Region

#Region "リカバリー--SQL　処理"
    '------------------------------------------------------------------------------------------------
    '機能：SQLサーバー処理
    '------------------------------------------------------------------------------------------------
    Private Function UpdSyori_SQL(ByVal doc As System.Xml.XmlDocument) As Boolean
        Dim accessor As DataAccess = Nothing

        ' Shared by both loops below. A failure in the pre-transaction steps therefore also makes
        ' the transactional steps roll back.
        Dim ResultFLG As Boolean = True

        Dim accessProvider As String                            'プロバイダ名称
        Dim accessDataSourse As String
        Dim accessDataCatalog As String
        Dim accessDataUserID As String
        Dim accessDataUserPass As String
        Dim accessInstanceStatus As String

        ' All six SQL Server settings are read up front; a missing element makes InnerText throw
        ' before any connection is configured.
        accessProvider = doc.GetElementsByTagName("SqlServerProvider").Item(0).InnerText
        accessDataSourse = doc.GetElementsByTagName("SqlServerDataSource").Item(0).InnerText
        accessDataCatalog = doc.GetElementsByTagName("SqlServerCatalog").Item(0).InnerText
        accessDataUserID = doc.GetElementsByTagName("SqlServerUserID").Item(0).InnerText
        accessDataUserPass = doc.GetElementsByTagName("SqlServerPass").Item(0).InnerText
        accessInstanceStatus = doc.GetElementsByTagName("SqlServerInstanceStatus").Item(0).InnerText

        WriteTxtStatus("データベース「" & accessDataCatalog & "」への接続を開始します。")

        Call SetSqlServerProperty(accessProvider, accessDataSourse, accessDataCatalog, accessDataUserID, accessDataUserPass, accessInstanceStatus)

        ' GetInstance without a category matches SetSqlServerProperty, which also stores its
        ' settings without one.
        accessor = DataAccess.GetInstance()

        WriteTxtStatus("データベースに接続しました。")

        Try

            Dim executeCount As Integer
            Dim argSql As String

            ' Backup, recovery-model change and log shrink run here, before Connect and
            ' BeginTransaction and outside the transaction finished below. SQL Server does not
            ' allow BACKUP DATABASE or ALTER DATABASE inside a user transaction.
            For i As Integer = 1 To UpdSQLCNT_SQL

                argSql = SQLCreat_SQL(i, doc)

                ' Uses the same return codes as UpdSyori_MDB. Step 2 can never yield -2, because
                ' UpdateSQL maps failures of statements containing ALTER to 0.
                executeCount = UpdateSQL(accessor, argSql, True)

                If executeCount >= 0 Then

                    WriteTxtStatus("処理が完了しました。")
                    WriteTraceLog("-> ", executeCount.ToString() & " record processing")
                    WriteTraceLog("", "")

                ElseIf executeCount = -1 Then

                    WriteTxtStatus("処理が完了しました。")
                    WriteTraceLog("-> ", "The command was completed.")
                    WriteTraceLog("", "")
                Else
                    WriteTxtStatus("処理が中断しました。")
                    WriteTraceLog("-> ", "Command failure")
                    WriteTraceLog("", "")

                    ResultFLG = False
                End If
            Next


            ' The data changes built by SQLCreat_SQL_T run together in one transaction.
            accessor.Connect()

            accessor.BeginTransaction()


            '処理日時,取引区分をチェック
            For i As Integer = 1 To UpdSQLCNT_SQL_T

                argSql = SQLCreat_SQL_T(i, doc)

                executeCount = UpdateSQL(accessor, argSql, True)

                If executeCount >= 0 Then

                    WriteTxtStatus("処理が完了しました。")
                    WriteTraceLog("-> ", executeCount.ToString() & " record processing")
                    WriteTraceLog("", "")

                ElseIf executeCount = -1 Then

                    WriteTxtStatus("処理が完了しました。")
                    WriteTraceLog("-> ", "The command was completed.")
                    WriteTraceLog("", "")
                Else
                    WriteTxtStatus("処理が中断しました。")
                    WriteTraceLog("-> ", "Command failure")
                    WriteTraceLog("", "")

                    ResultFLG = False
                End If
            Next

            ' Commits only when none of the seven steps across both loops reported a failure.
            If ResultFLG = True Then
                accessor.Commit()
            Else
                accessor.Rollback()
            End If

        Catch ex As Exception

            ' Passed on to BtnOK_Click after CloseAll in Finally has run.
            Throw ex

        Finally
            DataAccess.CloseAll()
        End Try

        Return ResultFLG
    End Function
#End Region


#Region "SQL文作成処理 MDB"
    ''' <summary>
    ''' SQL文作成処理（バージョン00）
    ''' </summary>
    Function SQLCreat_MDB_00(ByVal argKb As Integer, ByVal doc As System.Xml.XmlDocument) As String
        ' Builds the statement for step argKb (1–21) of the main Access file; any other argKb
        ' returns an empty string. Steps that call WriteTxtStatus open a group; the steps that
        ' follow in the group reach only the trace log, through UpdateSQL.
        Dim SQLWork As New Text.StringBuilder()

        ' Both fixed strings go through GetSqlCharForString, so they are quoted to match the
        ' current SQLType.
        Dim dateInfoStr As String = "19700101090000"
        Dim dateInfoStr999 As String = "99991231"

        Try
            Select Case argKb
                Case 1
                    WriteTxtStatus("バージョン管理テーブルのマスタバージョン値を更新します。")
                    SQLWork.AppendLine(" UPDATE T070VerInf set ")
                    ' For example, GetSqlCharForString("01") gives '01' when SQLType is "0" and
                    ' N'01' otherwise; the same rule quotes these values.
                    SQLWork.AppendLine("  download_ver      = " & GetSqlCharForString(dateInfoStr))
                    SQLWork.AppendLine(" ,update_ver        = " & GetSqlCharForString(dateInfoStr))
                    SQLWork.AppendLine(" ,before_check_date = " & GetSqlCharForString(dateInfoStr))
                    ' Always true, so ver_sbt on the next line is the only real filter.
                    SQLWork.AppendLine(" WHERE 1 = 1         ")
                    SQLWork.AppendLine(" AND ver_sbt = " & GetSqlCharForString("01"))
                Case 2
                    WriteTxtStatus("会員台帳マスタの経歴連携区分を更新します。")
                    ' No WHERE clause, so every row of T070MemberDic gets the flag.
                    SQLWork.AppendLine(" UPDATE T070MemberDic set ")
                    SQLWork.AppendLine(" acd_status_lbk_xst = " & GetSqlCharForString("1"))
                Case 3
                    WriteTxtStatus("会員台帳マスタの適用終了日を更新します。")
                    ' Only rows whose env_kbn is '0' get the new end date.
                    SQLWork.AppendLine(" UPDATE T070MemberDic set ")
                    SQLWork.AppendLine(" apl_tmt_ymd = " & GetSqlCharForString(dateInfoStr999))
                    SQLWork.AppendLine(" where env_kbn = " & GetSqlCharForString("0"))
                Case 4
                    WriteTxtStatus("会員台帳申請運賃マスタを再構築します。")
                    ' Steps 4–9 rebuild koshin_login_user_id as CHAR(30) NULL: add a work column,
                    ' copy into it, drop the old column, add the new one, copy back, then drop the
                    ' work column. The order matters, because dropping before the copy in step 5
                    ' would lose the data. A failing ALTER is reported as 0, but a failing UPDATE
                    ' returns -2 and forces a rollback.
                    SQLWork.AppendLine(" ALTER TABLE T070MemberFarPdtDic ADD COLUMN [koshin_login_user_id_wk] CHAR(30) NULL ")
                Case 5
                    ' The bracketed source name keeps its trailing space exactly as written, as in
                    ' step 6; the column added in step 7 is named without it.
                    SQLWork.AppendLine(" UPDATE T070MemberFarPdtDic SET [koshin_login_user_id_wk] = [koshin_login_user_id ] ")
                Case 6
                    SQLWork.AppendLine(" ALTER TABLE T070MemberFarPdtDic DROP COLUMN [koshin_login_user_id ] ")
                Case 7
                    SQLWork.AppendLine(" ALTER TABLE T070MemberFarPdtDic ADD COLUMN [koshin_login_user_id] CHAR(30) NULL ")
                Case 8
                    SQLWork.AppendLine(" UPDATE T070MemberFarPdtDic SET [koshin_login_user_id] = [koshin_login_user_id_wk] ")
                Case 9
                    SQLWork.AppendLine(" ALTER TABLE T070MemberFarPdtDic DROP COLUMN [koshin_login_user_id_wk] ")
                Case 10
                    WriteTxtStatus("入力テンプレートマスタ(固定値ヘッダ)を再構築します。")
                    ' Steps 10–21 do the same rebuild for two columns at once, CHAR(6) and
                    ' CHAR(5), interleaved pair by pair. The pairs are: add both work columns,
                    ' copy both, drop both originals, add both new columns, copy both back, drop
                    ' both work columns.
                    SQLWork.AppendLine(" ALTER TABLE T070DTplpcPlnTrxHer_2 ADD COLUMN [kuko_delvrydaynumpslnum_wk] CHAR(6) NULL ")
                Case 11
                    SQLWork.AppendLine(" ALTER TABLE T070DTplpcPlnTrxHer_2 ADD COLUMN [kuko_delvrydaynumobscod_wk] CHAR(5) NULL ")
                Case 12
                    SQLWork.AppendLine(" UPDATE T070DTplpcPlnTrxHer_2 SET [kuko_delvrydaynumpslnum_wk] = [kuko_delvrydaynumpslnum   ] ")
                Case 13
                    SQLWork.AppendLine(" UPDATE T070DTplpcPlnTrxHer_2 SET [kuko_delvrydaynumobscod_wk] = [kuko_delvrydaynumobscod   ] ")
                Case 14
                    SQLWork.AppendLine(" ALTER TABLE T070DTplpcPlnTrxHer_2 DROP COLUMN [kuko_delvrydaynumpslnum   ] ")
                Case 15
                    SQLWork.AppendLine(" ALTER TABLE T070DTplpcPlnTrxHer_2 DROP COLUMN [kuko_delvrydaynumobscod   ] ")
                Case 16
                    SQLWork.AppendLine(" ALTER TABLE T070DTplpcPlnTrxHer_2 ADD COLUMN [kuko_delvrydaynumpslnum] CHAR(6) NULL ")
                Case 17
                    SQLWork.AppendLine(" ALTER TABLE T070DTplpcPlnTrxHer_2 ADD COLUMN [kuko_delvrydaynumobscod] CHAR(5) NULL ")
                Case 18
                    SQLWork.AppendLine(" UPDATE T070DTplpcPlnTrxHer_2 SET [kuko_delvrydaynumpslnum] = [kuko_delvrydaynumpslnum_wk] ")
                Case 19
                    SQLWork.AppendLine(" UPDATE T070DTplpcPlnTrxHer_2 SET [kuko_delvrydaynumobscod] = [kuko_delvrydaynumobscod_wk] ")
                Case 20
                    SQLWork.AppendLine(" ALTER TABLE T070DTplpcPlnTrxHer_2 DROP COLUMN [kuko_delvrydaynumpslnum_wk] ")
                Case 21
                    SQLWork.AppendLine(" ALTER TABLE T070DTplpcPlnTrxHer_2 DROP COLUMN [kuko_delvrydaynumobscod_wk] ")

            End Select

        Catch ex As Exception

            Throw ex

        End Try

        Return SQLWork.ToString

    End Function

    ''' <summary>
    ''' SQL文作成処理　（バージョン01)
    ''' </summary>
    Function SQLCreat_MDB_01(ByVal argKb As Integer, ByVal doc As System.Xml.XmlDocument) As String

        ' No cases exist, so every argKb yields an empty string. UpdSyori_MDB never calls this
        ' while UpdSQLCNT_MDB_01 is 0; raising that count requires matching cases here.
        Dim SQLWork As New Text.StringBuilder()

        Try

            Select Case argKb

            End Select

        Catch ex As Exception

            Throw ex

        End Try

        Return SQLWork.ToString

    End Function

    ''' <summary>
    ''' SQL文作成処理　（バージョン02)
    ''' </summary>
    Function SQLCreat_MDB_02(ByVal argKb As Integer, ByVal doc As System.Xml.XmlDocument) As String

        ' Same as the builder above, tied to UpdSQLCNT_MDB_02.
        Dim SQLWork As New Text.StringBuilder()

        Try

            Select Case argKb

            End Select

        Catch ex As Exception

            Throw ex

        End Try

        Return SQLWork.ToString

    End Function

    ''' <summary>
    ''' SQL文作成処理　（バージョン03)
    ''' </summary>
    Function SQLCreat_MDB_03(ByVal argKb As Integer, ByVal doc As System.Xml.XmlDocument) As String

        ' Same as the builder above, tied to UpdSQLCNT_MDB_03.
        Dim SQLWork As New Text.StringBuilder()

        Try

            Select Case argKb

            End Select

        Catch ex As Exception

            Throw ex

        End Try

        Return SQLWork.ToString

    End Function
#End Region


#Region "SQL文作成処理 SQL"
    ''' <summary>
    ''' SQL文作成処理
    ''' </summary>
    Function SQLCreat_SQL(ByVal argKb As Integer, ByVal doc As System.Xml.XmlDocument) As String

        ' Builds the three pre-transaction SQL Server statements for UpdSyori_SQL; any other argKb
        ' gives an empty string.
        Dim SQLWork As New Text.StringBuilder()

        Try

            Select Case argKb
                Case 1

                    ' The backup path is a fixed name next to the executable. A file left by an
                    ' earlier run is deleted first, and WITH INIT also overwrites any backup sets
                    ' already in that file.
                    Dim BKUPFilName_SQL As String = Path.Combine(My.Application.Info.DirectoryPath, BKUPFileNM_SQL)
                    If (File.Exists(BKUPFilName_SQL)) Then
                        File.Delete(BKUPFilName_SQL)
                    End If

                    WriteTxtStatus("データベースのバックアップを開始します。")

                    SQLWork.Append(" BACKUP DATABASE ")
                    ' The configured catalog is wrapped in brackets with every ] doubled, so a
                    ' name such as a]b becomes [a]]b] and cannot end the identifier early.
                    SQLWork.Append(" [" + doc.GetElementsByTagName("SqlServerCatalog").Item(0).InnerText.Replace("]", "]]") + "] ")
                    ' The path is quoted through GetSqlCharForString, which doubles any apostrophe
                    ' in the folder name.
                    SQLWork.Append(" TO DISK = " & GetSqlCharForString(BKUPFilName_SQL))
                    SQLWork.Append(" WITH INIT ")

                    WriteTraceLog("バックアップパス：", BKUPFilName_SQL)
                    WriteTraceLog("", "")

                Case 2
                    WriteTxtStatus("データベースの復旧モデルを更新します。")
                    ' Names the database in the literal rather than the configured catalog.
                    SQLWork.AppendLine(" ALTER DATABASE [labelprint] SET RECOVERY SIMPLE WITH NO_WAIT ")
                Case 3
                    WriteTxtStatus("トランザクションログを圧縮します。")
                    ' Shrinks the log file by its logical name. TRUNCATEONLY releases free space
                    ' at the end of the file without moving pages, and the target size 0 is then
                    ' ignored.
                    SQLWork.AppendLine(" DBCC SHRINKFILE (N'LabelPrint_log' , 0, TRUNCATEONLY) ")
            End Select

        Catch ex As Exception

            Throw ex

        End Try

        Return SQLWork.ToString

    End Function

    ''' <summary>
    ''' 取引処理　を作成します。
    ''' </summary>
    Function SQLCreat_SQL_T(ByVal argKb As Integer, ByVal doc As System.Xml.XmlDocument) As String
        ' These statements run inside UpdSyori_SQL's transaction. Steps 1–3 are the same three
        ' updates as in SQLCreat_MDB_00, so the two builders must change together.
        Dim SQLWork As New Text.StringBuilder()

        Dim dateInfoStr As String = "19700101090000"
        Dim dateInfoStr999 As String = "99991231"

        Try
            Select Case argKb
                Case 1
                    WriteTxtStatus("バージョン管理テーブルのマスタバージョン値を更新します。")
                    SQLWork.AppendLine(" UPDATE T070VerInf set ")
                    SQLWork.AppendLine("  download_ver      = " & GetSqlCharForString(dateInfoStr))
                    SQLWork.AppendLine(" ,update_ver        = " & GetSqlCharForString(dateInfoStr))
                    SQLWork.AppendLine(" ,before_check_date = " & GetSqlCharForString(dateInfoStr))
                    SQLWork.AppendLine(" WHERE 1 = 1         ")
                    SQLWork.AppendLine(" AND ver_sbt = " & GetSqlCharForString("01"))
                Case 2
                    WriteTxtStatus("会員台帳マスタの経歴連携区分を更新します。")
                    SQLWork.AppendLine(" UPDATE T070MemberDic set ")
                    SQLWork.AppendLine(" acd_status_lbk_xst = " & GetSqlCharForString("1"))
                Case 3
                    WriteTxtStatus("会員台帳マスタの適用終了日を更新します。")
                    SQLWork.AppendLine(" UPDATE T070MemberDic set ")
                    SQLWork.AppendLine(" apl_tmt_ymd = " & GetSqlCharForString(dateInfoStr999))
                    SQLWork.AppendLine(" where env_kbn = " & GetSqlCharForString("0"))
                Case 4
                    WriteTxtStatus("排他テーブルのレコードを削除します。")
                    ' Removes every row of T070XclCtl; there is no condition.
                    SQLWork.AppendLine(" delete from T070XclCtl ")
            End Select

        Catch ex As Exception

            Throw ex

        End Try

        Return SQLWork.ToString

    End Function
#End Region

#Region "バックアップ処理--MDB"
    ''' <summary>
    ''' Copies each recognized Access data file in the executable folder to a sibling with _old
    ''' before the extension, replacing any earlier copy. For example, labelprint01.accdb becomes
    ''' labelprint01_old.accdb. The doc argument is not read.
    ''' </summary>
    Private Shared Sub BKUP_MDB(ByVal doc As System.Xml.XmlDocument)

        Try

            Dim dicinfo As New DirectoryInfo(My.Application.Info.DirectoryPath)
            Dim files() As String = Nothing
            Dim fileCnt As Integer = 0

            ' The wildcard also returns earlier _old copies and unrelated files. The exact-name
            ' test keeps only the seven listed names, so backups are never backed up again.
            For Each fin As FileInfo In dicinfo.GetFiles("labelprint*.*")

                ' The empty branches mean "keep"; only the final Else skips a file.
                If (fin.Name = "labelprint.accdb") Then
                ElseIf (fin.Name = "labelprint01.accdb") Then
                ElseIf (fin.Name = "labelprint02.accdb") Then
                ElseIf (fin.Name = "labelprint03.accdb") Then
                ElseIf (fin.Name = "labelprint01.mdb") Then
                ElseIf (fin.Name = "labelprint02.mdb") Then
                ElseIf (fin.Name = "labelprint03.mdb") Then
                Else
                    Continue For
                End If

                ' Grows the array by one slot per match; files stays Nothing until the first
                ' match.
                ReDim Preserve files(fileCnt)
                files(fileCnt) = fin.FullName
                fileCnt += 1

            Next

            Dim fi As FileInfo
            Dim backupFilName As String

            For idx As Integer = 0 To files.Count - 1

                fi = New FileInfo(files(idx))

                ' Built from the name without extension, the suffix and the original extension, in
                ' the same folder as the source.
                backupFilName = Path.Combine(fi.DirectoryName, Path.GetFileNameWithoutExtension(fi.Name) + BKUPFileNM_MDB + fi.Extension)
                If (File.Exists(backupFilName)) Then
                    File.Delete(backupFilName)
                End If

                File.Copy(fi.FullName, backupFilName, True)
                WriteTraceLog("バックアップパス：", backupFilName)
                WriteTraceLog("", "")

            Next

        Catch ex As Exception

            Throw ex

        End Try

    End Sub
#End Region


#Region "DBへの接続"
    ''' <summary>
    ''' AccessDBへの接続を行います
    ''' </summary>
    ''' <param name="AccessProvider"></param>
    ''' <param name="AccessEngine"></param>
    ''' <param name="AccessFile"></param>
    ''' <param name="AccessPassword"></param>
    ''' <param name="Category"></param>
    Private Shared Sub SetAccessProperty(ByVal AccessProvider As String, _
                                ByVal AccessEngine As String, _
                                ByVal AccessFile As String, _
                                ByVal AccessPassword As String, _
                                ByVal AccessInstanceStatus As String, _
                                ByVal Category As String)
        'プロバイダ名称取得
        DataAccess.SetProperty("provider", AccessProvider, Category)
        'エンジン・データソース・パスワード取得
        DataAccess.SetProperty("ConnectionString", _
                              "Provider=" & AccessEngine & _
                              "; Data Source=" & Application.StartupPath & "\" & AccessFile & _
                              "; Persist Security Info=False; Jet OLEDB:Database Password=" & AccessPassword, _
                              Category)

        'インスタンス状態
        DataAccess.SetProperty("InstanceStatus", AccessInstanceStatus, Category)

        ' Logs the connection details with the password masked; only the stored ConnectionString
        ' property holds the real value.
        WriteTraceLog( _
            "Connecting Provider=" & AccessEngine & _
            "; Data Source=" & Application.StartupPath & "\" & AccessFile & _
            "; Jet OLEDB:Database Password=" & "********", "")
        WriteTraceLog("", "")

    End Sub

    ''' <summary>
    ''' SqlServerDBへの接続を行います
    ''' </summary>
    ''' <param name="SqlServerProvider"></param>
    ''' <param name="SqlServerDataSource"></param>
    ''' <param name="SqlServerCatalog"></param>
    ''' <param name="SqlServerUserID"></param>
    ''' <param name="SqlServerPass"></param>
    Private Shared Sub SetSqlServerProperty(ByVal SqlServerProvider As String, _
                                ByVal SqlServerDataSource As String, _
                                ByVal SqlServerCatalog As String, _
                                ByVal SqlServerUserID As String, _
                                ByVal SqlServerPass As String, _
                                ByVal SqlServerInstanceStatus As String)

        'プロバイダ名称取得
        DataAccess.SetProperty("provider", SqlServerProvider)
        'エンジン・データソース・パスワード取得
        DataAccess.SetProperty("ConnectionString", _
                              String.Format("Data Source ={0};persist security info=False;initial catalog={1};User ID={2}; Password={3}", _
                                            SqlServerDataSource, SqlServerCatalog, SqlServerUserID, SqlServerPass))

        'インスタンス状態
        DataAccess.SetProperty("InstanceStatus", SqlServerInstanceStatus)

        ' The logged line shows server, database and user, with the password masked; the format
        ' differs from the stored connection string.
        WriteTraceLog( _
                        String.Format("Connecting Driver=SQL Server; server={0}; database={1}; uid={2}; pwd={3}", _
                                       SqlServerDataSource, SqlServerCatalog, SqlServerUserID, "********") _
                        , "")
        WriteTraceLog("", "")

    End Sub
#End Region

#Region "SQLの実行"

    ''' <summary>
    ''' Runs one statement and turns the outcome into a code. On success it is the value returned by
    ''' ExecuteNoQuery; if the statement throws, it is -2 without "ALTER" in the text and 0 with it.
    ''' Callers treat only values below -1 as failure, so a failing schema change is logged as "0
    ''' record processing".
    ''' </summary>
    Private Shared Function UpdateSQL(ByVal accessor As DataAccess, ByVal argSql As String, ByVal Logflg As Boolean) As Integer
        Dim Syori_result As Integer = 0

        Dim query As PreparedQuery = Nothing

        Try
            ' The statement text is logged before execution, so a failure can be matched to the
            ' exact SQL.
            If Logflg = True Then
                WriteTraceLog("Execute ", "")

                WriteTraceLog(argSql, "")

            End If

            ' An empty string from an out-of-range builder step is also passed to
            ' CreatePreparedQuery.
            query = accessor.CreatePreparedQuery(argSql)


            Syori_result = query.ExecuteNoQuery()

        Catch ex As Exception

            ' A case-sensitive search for the uppercase word anywhere in the text, including
            ' inside identifiers or quoted values.
            If (argSql.IndexOf("ALTER") < 0) Then
                Syori_result = -2
            Else
                Syori_result = 0
            End If

        End Try

        Return Syori_result
    End Function
#End Region


#Region "主な関数"

    ''' <summary>
    ''' データベースに設定する値を返す処理 (オーバーロード)
    ''' </summary>
    ''' <param name="objData"></param>
    Public Shared Function GetSqlCharForString(ByVal objData As Object) As String
        ' Uses the default options: empty or null input becomes '', and other text is quoted for
        ' the current SQLType.
        Return GetSqlCharForString(objData, False, False)
    End Function


    ''' <summary>
    ''' データベースに設定する値を返す処理 (オーバーロード)
    ''' </summary>
    ''' <param name="objData"></param>
    Public Shared Function GetSqlCharForString(ByVal objData As Object, _
                                        ByVal withoutQuot As Boolean, _
                                        ByVal isNullSet As Boolean) As String

        ' Traces with SQLType "0": "a'b" gives 'a''b', Nothing gives '', and "  " gives '  '. For
        ' SQL Server the first becomes N'a''b'. isNullSet turns any no-value input into NULL, and
        ' withoutQuot returns text without quotes.
        Dim retStr As String = String.Empty

        Try

            ' No value means Nothing, DBNull, an empty string or a string of only trailing
            ' whitespace, as decided by IsValue.
            If (IsValue(objData, VALUE_STATE.STS_STRING)) = False Then

                If (isNullSet = True) Then
                    retStr = "NULL"
                Else
                    If (withoutQuot = True) Then
                        retStr = String.Empty
                    Else
                        If (objData Is Nothing) Then
                            retStr = "''"
                        Else
                            ' Reached for whitespace-only strings and DBNull, whose ToString is
                            ' empty. The text is wrapped without escaping and without the N
                            ' prefix.
                            retStr = "'" & objData.ToString() & "'"
                        End If
                    End If
                End If

            Else

                If (withoutQuot = True) Then
                    retStr = ConvertSingleQuot(ReplaceNullValueAsString(objData, String.Empty))
                Else
                    ' Depends on the shared SQLType set in BtnOK_Click; while SQLType is still
                    ' empty, strings get the N prefix.
                    If (SQLType.Equals("0")) Then
                        retStr = "'" & ConvertSingleQuot(ReplaceNullValueAsString(objData, String.Empty)) & "'"
                    Else
                        retStr = "N'" & ConvertSingleQuot(ReplaceNullValueAsString(objData, String.Empty)) & "'"
                    End If
                End If

            End If

        Catch ex As Exception
            Throw ex
        End Try

        Return retStr

    End Function


    ''' <summary>
    ''' データベースへ問い合わせ時の文字列引数が値を持つ(空文字ではない)場合にTrueを返す処理
    ''' </summary>
    ''' <param name="objData">検証文字列オブジェクト</param>
    ''' <returns>True:値あり False:値なし</returns>
    Private Shared Function IsValue(ByVal objData As Object, ByVal enmState As VALUE_STATE) As Boolean
        ' Checks for Nothing, DBNull and empty text, in that order; only then does the state
        ' decide. For STS_STRING, a string of only trailing whitespace counts as no value. Bad
        ' dates and numbers throw instead of returning False.
        Dim ret As Boolean = False

        Try
            If Not IsNothing(objData) Then
                If Not DBNull.Value.Equals(objData) Then
                    If Not objData.ToString().Equals(String.Empty) Then
                        '-------------------------------------------------
                        ' 値が「""」出ないことを確認，ここで初めてTRUE確定
                        '-------------------------------------------------
                        Select Case enmState
                            Case VALUE_STATE.STS_STRING
                                If Not CType(objData, String).TrimEnd().Equals(String.Empty) Then
                                    ret = True
                                Else
                                    ret = False
                                End If
                            Case VALUE_STATE.STS_DATE
                                If IsDate(objData) Then
                                    ' A date whose Ticks is 0 throws with the same message as a
                                    ' value that is not a date at all.
                                    If CDate(objData).Ticks > 0 Then
                                        ret = True
                                    Else
                                        Throw New Exception("値が日付型ではありません。")
                                    End If
                                Else
                                    Throw New Exception("値が日付型ではありません。")
                                End If
                            Case VALUE_STATE.STS_NUMBER
                                If IsNumeric(objData) Then
                                    ret = True
                                Else
                                    Throw New Exception("値が数値型ではありません。")
                                End If
                            Case Else
                                ret = True
                        End Select
                    End If
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try

        Return ret

    End Function

    ''' <summary>
    ''' Doubles every apostrophe so the text can sit inside a single-quoted SQL literal: a'b becomes
    ''' a''b. A Nothing argument throws; GetSqlCharForString first passes its value through
    ''' ReplaceNullValueAsString, which turns Nothing into an empty string.
    ''' </summary>
    Public Shared Function ConvertSingleQuot(ByVal value As String) As String

        Dim returnValue As String = ""

        Dim result As String = value.Replace("'", "''")

        Return result

    End Function

    ''' <summary>
    ''' データベースからの文字列'\0'を，指定された文字列(String属性)に差し替える処理
    ''' ※データベースからの値が数値（中身Nullも含む）の場合，strReplace = "0"したほうが良い
    ''' </summary>
    ''' <param name="databaseValue">チェックする値</param>
    ''' <param name="replaceString">置換する値（NULLの場合：""）</param>
    ''' <returns>strReplace</returns>
    Public Shared Function ReplaceNullValueAsString(ByVal databaseValue As Object, ByVal replaceString As String) As String

        'NULLの場合の処理
        If Convert.IsDBNull(databaseValue) = True Or databaseValue Is Nothing Then

            ' Both Nothing and DBNull return the caller's replacement unchanged.
            Return replaceString

        End If

        Dim retStr As String = String.Empty

        '置換対象databaseValueをstring型にする
        retStr = Convert.ToString(databaseValue)

        'databaseValueに値が入っていて，'\0'を含む場合は，その手前までを取得
        If retStr.Length > 0 And retStr.IndexOf(ControlChars.NullChar) <> -1 Then
            ' Keeps the text before the first NUL: "ab" & NUL & "cd" gives "ab", and a string
            ' starting with NUL gives an empty string.
            retStr = retStr.Substring(0, retStr.IndexOf(ControlChars.NullChar))
        End If

        Return retStr

    End Function

#End Region

    ''' <summary>
    ''' Deletes a file, retrying on any exception. RETRY_LIMIT serves as both the retry cap and the
    ''' pause in milliseconds, so this tries 101 times with 100 ms waits, about 10 seconds, before
    ''' rethrowing. File.Delete on a missing file does not throw, so that case ends on the first
    ''' try.
    ''' </summary>
    Public Shared Sub DeleteFile(ByVal path As String)
        Dim retry As Integer = 1
        '削除するまでループ
        Do

            Try
                '削除の本処理
                File.Delete(path)
                '正常時は関数の処理を完了する
                Exit Do
            Catch ex As Exception
                'リトライ上限に達した場合、Exceptionを代わりに伝播する
                If retry > RETRY_LIMIT Then
                    ' Reached on the 101st failure, when retry has been incremented to 101.
                    Throw ex
                End If

            End Try
            'リトライ前にちょっと待つ
            System.Threading.Thread.Sleep(RETRY_LIMIT)
            'カウンタのインクリメント
            retry = retry + 1
            '先頭に戻ってリトライする
        Loop
    End Sub

    ''' <summary>
    ''' トレースログ書込み
    ''' </summary>
    ''' <param name="argMessageId">出力対象文字列</param>
    ''' <param name="argMessage">出力対象文字列</param>
    Public Shared Sub WriteTraceLog(ByVal argMessageId As String, _
                                    ByVal argMessage As String)
        ' Appends one line, argMessageId followed directly by argMessage, to the trace file in the
        ' executable folder. The file is opened and closed on every call. WriteTraceLog("", "")
        ' therefore writes an empty line, which serves as a separator throughout.
        Dim TraceFileInfo As DateTime = New DateTime
        Dim _file As String
        Dim _file2 As String
        Dim swTrace As FileStream


        Dim FileCreatDay As String = ""
        Dim FileName As String = ""
        Dim BackupFile As String = ""
        Dim BackupFile2 As String = ""
        Dim TraceIdStr As String = ""

        ' The current trace file and its single rotated predecessor.
        _file = Path.Combine(My.Application.Info.DirectoryPath, _FILE_NAME)
        _file2 = Path.Combine(My.Application.Info.DirectoryPath, _FILE_NAME2)


        Try
            ' OpenOrCreate followed by a seek to the end appends instead of truncating;
            ' FileShare.ReadWrite lets the file be read and copied while this handle is open.
            swTrace = New System.IO.FileStream(_file, System.IO.FileMode.OpenOrCreate, _
                                                System.IO.FileAccess.Write, _
                                                System.IO.FileShare.ReadWrite)

            Dim swMessage As StreamWriter = New StreamWriter(swTrace)
            ' Once Length reaches 1,048,576 bytes, the file is copied to the second file,
            ' replacing any earlier one, then deleted and reopened empty. The check runs before
            ' writing, so the file can pass the limit by the line written in the same call.
            swTrace.Seek(0, SeekOrigin.End)

            'サイズが上限を超えていたらバックアップファイルにコピー後、元のファイルを削除
            If swTrace.Length >= MAXFILESIZE Then
                'バックアップファイルがあれば消す
                If File.Exists(_file2) = True Then
                    'バックアップファイルを削除
                    File.Delete(_file2)
                End If
                'バックアップファイルにコピー
                File.Copy(_file, _file2)

                'スワップする
                swMessage.Close()
                swTrace.Close()

                If File.Exists(_file) = True Then
                    '元のファイルを削除
                    File.Delete(_file)
                End If

                ' The new stream and writer replace the closed ones, so the write below goes into
                ' the fresh file.
                swTrace = New System.IO.FileStream(_file, System.IO.FileMode.OpenOrCreate, _
                                                System.IO.FileAccess.Write, _
                                                System.IO.FileShare.ReadWrite)
                swMessage = New StreamWriter(swTrace)
                swTrace.Seek(0, SeekOrigin.End)
            End If


            ' クラス名の取得
            Dim trace As System.Diagnostics.StackTrace = New System.Diagnostics.StackTrace()

            'ファイルポインタを末尾に
            swTrace.Seek(0, SeekOrigin.End)
            ' Closing the writer also closes the underlying FileStream, releasing the file before
            ' the next call reopens it.
            swMessage.WriteLine(argMessageId & argMessage)
            swMessage.Flush()
            swMessage.Close()
        Catch ex As Exception
            ' IO failures are passed to the caller unchanged.
            Throw ex
        End Try
    End Sub

#Region "初期処理ログ書込み処理"
    ''' <summary>
    ''' ステータスメッセージに文字列を追加
    ''' </summary>
    ''' <param name="argTxt">出力対象文字列</param>
    Public Sub WriteTxtStatus(ByVal argTxt As String)

        ' Appends the text to the log box on a new line and copies it to the trace file, followed
        ' by a blank line. An empty string clears the box and writes nothing to the trace.
        If argTxt <> "" Then
            '改行コードを追加し貼り付け
            If TxtLog.Text <> "" Then
                TxtLog.Text = TxtLog.Text & vbCrLf & argTxt
            Else
                TxtLog.Text = argTxt
            End If

            ' Forces an immediate repaint, needed because the caller keeps the UI thread busy.
            TxtLog.Refresh()

            WriteTraceLog(argTxt, "")
            WriteTraceLog("", "")

        Else
            'クリア
            TxtLog.Text = ""
            TxtLog.Refresh()
        End If


    End Sub

    ''' <summary>
    ''' Same display behavior as WriteTxtStatus but without trace logging, for messages the caller
    ''' logs itself.
    ''' </summary>
    Public Sub WriteTxtStatus_TxtOnly(ByVal argTxt As String)

        If argTxt <> "" Then
            '改行コードを追加し貼り付け
            If TxtLog.Text <> "" Then
                TxtLog.Text = TxtLog.Text & vbCrLf & argTxt
            Else
                TxtLog.Text = argTxt
            End If

            TxtLog.Refresh()

        Else
            'クリア
            TxtLog.Text = ""
            TxtLog.Refresh()
        End If
    End Sub
#End Region

#End Region

End Class
