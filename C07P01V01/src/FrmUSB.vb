' Lets the user pick a drive, reads import data from it through UsbImport, and then runs a fixed
' chain of ResponseOnly requests that refresh local tables before the form closes. Load makes sure
' the shared SystemContext holds a member ID and PC ID, then lists the logical drives. OK stores
' the chosen drive and the "USB" mode in SystemContext, shows a WaitingForm that is handed this
' control, and clears both settings afterwards. ProcessWithWaitingForm does the import, then
' ShoriMain runs the stages, each in its own transaction, and CheckShori decides after each stage
' whether to stop. Errors reach the user through the ErrMessage field, and cancellation through
' isCancel.
Imports System.Data.OleDb
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.CenterInterface
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility


Public Class FrmUSB
    Inherits Z01I01V01.BaseControl

    ''' <summary>
    ''' Success code. Every errData("ReturnCD") returned by a request or import is compared against
    ''' this value.
    ''' </summary>
    Private Const RETURN_VALUE_OK As String = "0000"
    ''' <summary>エラーメッセージ格納用変数</summary>
    Dim ErrMessage As String = String.Empty
    ''' <summary>
    ''' Set by CancelWaitingForm and polled in ProcessWithWaitingForm and CheckShori. Nothing shown
    ''' here resets it, so once set it stays true for the life of the form.
    ''' </summary>
    Dim isCancel As Boolean = False

    ''' <summary>
    ''' Download処理から渡される、USBデータ処理に必要なデータが格納されているフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private ExistDownloadFiles As Boolean



    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub FrmUSB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Context setup runs only when no member ID is cached yet. A later load with an ID already
        ' set goes straight to listing the drives.
        If Configuration.SystemContext.ComMemberID = String.Empty Then
            'Configurationの初期化
            If Not Configuration.SystemContext.Initialize() Then
                ' A failed Initialize ends the whole process, not just this form.
                Environment.Exit(Environment.ExitCode)
            End If
            Dim dt As DataTable = Entity.T070UsrLinMst.GetUserLinMstData()

            ' With no user line row, the method returns before the drive list is filled, so the
            ' combo stays empty.
            If dt.Rows.Count = 0 Then
                MessageBox.Show(MessageManger.GetMessage("E0742019014"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Return
            End If
            '会員ID
            Configuration.SystemContext.ComMemberID = Utility.Core.ReplaceNullValueAsString(dt.Rows(0)("com_member_id"), String.Empty)
            'PCID
            Configuration.SystemContext.ComPcID = Utility.Core.ReplaceNullValueAsString(dt.Rows(0)("com_pc_id"), String.Empty)
        End If
        Me.cmbUSB.Items.Clear()
        ' Each entry is a drive root such as "C:\", and it is offered as-is for the USBDrive
        ' setting.
        Dim drives As String() = System.Environment.GetLogicalDrives()
        Dim drv As String

        For Each drv In drives
            Me.cmbUSB.Items.Add(drv)
        Next
    End Sub


    ''' <summary>
    ''' キャンセルボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnConcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConcel.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' OKボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Both settings live in the shared SystemContext, so they must be in place before the
        ' waiting form starts the import.
        Configuration.SystemContext.USBDrive = Me.cmbUSB.Text
        Configuration.SystemContext.CenterIFMode = "USB"

        Dim flg As Boolean
        Dim db As Priralor.Connection.DataAccess
        Try
            '待機画面起動
            Dim waitingForm As New WaitingForm(Me)

            ' ShowDialog blocks until the waiting form closes. The Finally then clears the USB
            ' settings even if it throws, and shows any message that CheckShori or ShoriMain left
            ' in ErrMessage.
            waitingForm.ShowDialog()
        Finally
            '処理結果表示
            If ErrMessage <> String.Empty Then
                MessageBox.Show(ErrMessage, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            Configuration.SystemContext.USBDrive = String.Empty
            Configuration.SystemContext.CenterIFMode = String.Empty
        End Try

        ' This code runs after every normal return from the dialog, including failure or cancel,
        ' so ChakuRecMake always follows an attempted import.
        db = Priralor.Connection.DataAccess.GetInstance

        flg = Entity.T070MemberFarPdtDic.ChakuRecMake(db)
        Me.Close()
    End Sub


    Public Overrides Sub CancelWaitingForm(argWaitingForm As WaitingForm)
        ' This only raises the flag. Work already in progress keeps going until the next check of
        ' isCancel.
        isCancel = True
    End Sub


    ''' <summary>
    ''' Returns False on an import error, on cancel, or when ShoriMain reports -1. Otherwise it
    ''' returns True.
    ''' </summary>
    Public Overrides Function ProcessWithWaitingForm(argWaitingForm As WaitingForm) As Boolean
        Dim errData As New Hashtable()
        Dim result As Integer
        Dim usbImportClass As CenterInterface.UsbImport
        Dim dt As DataTable
        Dim Flg As Boolean
        Dim dr As DataRow

        usbImportClass = New CenterInterface.UsbImport()
        dt = New DataTable
        Flg = False
        ' UsbImport.Receive is given a one-column, one-row table holding only the logged-in user's
        ' ID.
        dt.Columns.Add("UserID", Type.GetType("System.String"))

        dr = dt.NewRow()
        dr("UserID") = Configuration.SystemContext.LoginUserID
        dt.Rows.Add(dr)

        argWaitingForm.SetMessage("ドライブからデータを取り込み中．．．")
        result = 0
        usbImportClass.ExecMode = "ResponseOnly"
        Flg = usbImportClass.Receive(dt, errData)

        '処理が失敗したときの処理
        If errData("ReturnCD") <> RETURN_VALUE_OK Then
            MessageBox.Show(errData("ErrorInfo").ToString(), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        If isCancel Then
            Return False
        End If
        ' This is recorded before ShoriMain runs, so ShoriMain can read it at its end.
        ExistDownloadFiles = usbImportClass.ExistsDownloadFiles()
        result = ShoriMain(argWaitingForm)

        If result = -1 Then
            Return False
        ElseIf result = 1 Then
            ' ShoriMain returns 1 whenever it reaches its end, so this notice appears after every
            ' successful run.
            MessageBox.Show("プログラムが更新されています。" & vbCrLf & "メニューを終了して、ゆうプリＲを再起動してください。", "情報", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Runs the stages in order: PC code, master download, master update, tracking status, tracking
    ''' number blocks, settlement details, and version check. A -1 return means a stage failed or
    ''' the user cancelled. After any stage, a non-empty nextHaitatsuNinshikiNo is copied into
    ''' NewVer, and NewVer gates the settlement updates.
    ''' </summary>
    Private Function ShoriMain(argWaitingForm As WaitingForm) As Integer

        Const ER02_DATE As String = "19700101090000"
        Dim rtnFlg As Boolean = False
        Dim rtnYusenShori As Integer = 0
        Dim nextHaitatsuNinshikiNo As String = String.Empty
        Dim NewVer As String = String.Empty
        Dim hashData As New Hashtable()
        Dim MasterTable As DataTable = Nothing
        Dim ClientVersionTable As DataTable = Nothing
        Dim ver_mst As DataTable
        Dim ComMemberInfo As DataRow
        Dim AcdStatusLbkXst As String
        Dim ver_ds As DataTable
        Dim db As Priralor.Connection.DataAccess
        Dim currentDate As DateTime
        Dim jyuho As Entity.T070DpcPlnTrxHer

        Dim WK_TABLE As DataTable = New DataTable()
        'PC判別コード新規取得(R01A)
        Dim PCHanbetsuCDNew As CenterInterface.PCHanbetsuCDNewReq
        'バージョン情報取得(VR01)
        Dim VersionInfoClass As New CenterInterface.VersionInfoNewReq()
        '共通／個別マスタダウンロード
        Dim MasterReqClass As New CenterInterface.MasterReq()
        '通常データダウンロード(MR01)
        Dim ClientSetUpClass As New CenterInterface.ClientSetUpReq()
        '追跡情報(ステータス)取得(Tr01)
        Dim TsuisekiInfoStatus As New CenterInterface.TsuisekiInfoStatusNewReq()
        '追跡番号枠取得(Tr02)
        Dim TsuisekiNoClass As New CenterInterface.TsuisekiNoNewReq()
        '出荷先/貨物仕分単位取得(Tr06)
        Dim ShukkaSakiInjiSWInfoClass As New CenterInterface.ShukkaSakiInjiSWInfoNewReq()
        '出荷先/貨物仕分情報取得(Tr07)
        Dim ShukkaSakiInjiInfoClass As New CenterInterface.ShukkaSakiInjiInfoNewReq()
        'DEN事前印字ファイル取得(TrG1)
        Dim DENFDClass As New CenterInterface.DENFDReq()
        'ソフトウエア種別、会員拡張取得(Trm1)
        Dim SoftMemberClass As New CenterInterface.SoftMemberReq()
        '回収精算内容詳細取得(Tr05)
        Dim SeisanInfoClass As New CenterInterface.CollectSeisanInfoNewReq()
        Dim dt As DataTable

        ver_mst = New DataTable()

        'ダウンロード
        db = Priralor.Connection.DataAccess.GetInstance
        ' トランザクションの開始
        db.BeginTransaction()

        'PC判別コード新規取得
        Dim ComMemberID As String = Configuration.SystemContext.ComMemberID
        ' The member ID is repeated four times, encoded as UTF-8 and hashed by GetHashValue. The
        ' key is "rf" plus the first 8 of the 32 hex characters, so it is always 10 characters
        ' long.
        Dim hashStr As String = GetHashValue(ComMemberID + ComMemberID + ComMemberID + ComMemberID)
        Dim haitatsuNinshikiNo As String = "rf" + hashStr.Substring(0, 8)

        PCHanbetsuCDNew = New CenterInterface.PCHanbetsuCDNewReq()
        PCHanbetsuCDNew.ExecMode = "ResponseOnly"
        rtnFlg = PCHanbetsuCDNew.Request(haitatsuNinshikiNo, nextHaitatsuNinshikiNo, hashData)

        ' From here on, each failed check rolls back the open transaction and returns -1. The
        ' error text is left in ErrMessage for btnOK.
        If Not Me.CheckShori(hashData) Then
            db.Rollback()
            Return -1
        End If
        ' コミットを行う。
        db.Commit()


        If Not Configuration.SystemContext.MemberDic.pc_discrm_cd Is Nothing Then
            If Configuration.SystemContext.MemberDic.pc_discrm_cd = String.Empty Then
            End If
        End If
        ' トランザクション開始 
        db.BeginTransaction()

        argWaitingForm.SetMessage("共通／個別マスタダウンロード処理中．．．")
        ver_mst = New DataTable()

        MasterReqClass.ExecMode = "ResponseOnly"
        rtnFlg = MasterReqClass.Request(Nothing, ver_mst, nextHaitatsuNinshikiNo, hashData)

        If Not Me.CheckShori(hashData) Then
            db.Rollback()
            Return -1
        End If
        db.Commit()

        argWaitingForm.SetMessage("共通／個別マスタ更新処理中．．．")
        MasterTable = Nothing
        ' Update runs after the commit with no transaction open, so a failure here returns without
        ' a rollback.
        rtnFlg = MasterReqClass.Update(MasterTable, hashData)

        If Not Me.CheckShori(hashData) Then Return -1

        'マスタ更新が成功した場合
        If nextHaitatsuNinshikiNo <> String.Empty Then
            NewVer = nextHaitatsuNinshikiNo
        End If

        ' This is never changed afterwards, so a run that completes returns 1.
        rtnYusenShori = 1   '優先処理データがある場合

        'トランザクション開始
        db.BeginTransaction()

        ComMemberInfo = Entity.T070MemberDic.GetCurrentComMemberInfo()
        AcdStatusLbkXst = Priralor.Connection.DBHelper.GetString(ComMemberInfo("acd_status_lbk_xst"))

        ver_ds = New DataTable()
        ' The tracking status stage runs only when the member's acd_status_lbk_xst is "0". For any
        ' other value, this block is skipped and only an empty transaction is committed.
        If AcdStatusLbkXst = "0" Then
            '代引発送情報のステータス更新、および二重発送防止処理
            argWaitingForm.SetMessage("追跡情報(ステータス)取得処理中．．．")
            TsuisekiInfoStatus.ExecMode = "ResponseOnly"
            rtnFlg = TsuisekiInfoStatus.Request(String.Empty, ver_ds, nextHaitatsuNinshikiNo, hashData)
            If Not Me.CheckShori(hashData) Then
                db.Rollback()
                Return -1
            End If
            If ver_ds.Rows.Count > 0 Then

                Entity.T070VerInf.UpdateVer(db, nextHaitatsuNinshikiNo, (New String() {"AA"}), Space(1), 1)

                Entity.T070MemberHndlngPlcLnkageDic.TableInit()

                Entity.T070DpcPlnTrxHer.BizEx = Nothing

                For Each dr As DataRow In ver_ds.Rows
                    ' Rows whose TsuisekiNo has no local kanNo are skipped.
                    Dim kanNo As String = Entity.T070DpcPlnTrxHer.GetKanNoByTsuisekiNo(Priralor.Connection.DBHelper.GetString(dr("TsuisekiNo")))
                    If Not String.IsNullOrEmpty(kanNo) Then
                        Dim ShukkaStatusKbn As String = Priralor.Connection.DBHelper.GetString(dr("ShukkaStatusKbn"))
                        If ShukkaStatusKbn = "1" Then

                            '出荷済の場合
                            Entity.T070DpcPlnTrxHer.UpdateTsuisekiNo(db, kanNo, dr, AcdStatusLbkXst)

                        ElseIf ShukkaStatusKbn = "2" Then '取消データの場合

                            ' AcdStatusLbkXst is always "0" inside this branch, so only JikoKbn =
                            ' "1" decides whether a cancelled row's tracking number is cleared.
                            If AcdStatusLbkXst = "0" And Priralor.Connection.DBHelper.GetString(dr("JikoKbn")) = "1" Then

                                '確認中、または取消済みの場合
                                Entity.T070DpcPlnTrxHer.ClearTsuisekiNo(db, kanNo, dr)

                            End If

                        End If
                    End If
                Next
            End If
            If nextHaitatsuNinshikiNo <> String.Empty Then
                NewVer = nextHaitatsuNinshikiNo
            End If

        End If
        ' コミットを行う。
        db.Commit()

        'トランザクション開始
        db.BeginTransaction()

        '追跡番号枠取得
        argWaitingForm.SetMessage("追跡番号枠取得処理中．．．")
        ' Repeats KamotsuRequest until it leaves dt as Nothing. Result codes are not checked in
        ' this loop, and hashData is replaced after each call, so the next CheckShori sees only
        ' the settlement request's result.
        Do While True
            dt = New DataTable
            TsuisekiNoClass.ExecMode = "ResponseOnly"
            rtnFlg = TsuisekiNoClass.KamotsuRequest(Nothing, dt, nextHaitatsuNinshikiNo, hashData)
            hashData = New Hashtable

            ErrMessage = String.Empty
            If dt Is Nothing Then
                Exit Do
            End If
            If nextHaitatsuNinshikiNo <> String.Empty Then
                NewVer = nextHaitatsuNinshikiNo
            End If

        Loop

        db.Commit()

        'トランザクション開始
        db.BeginTransaction()

        ver_ds = New DataTable()

        SeisanInfoClass.ExecMode = "ResponseOnly"
        rtnFlg = SeisanInfoClass.Request(String.Empty, ver_ds, nextHaitatsuNinshikiNo, hashData)
        If Not Me.CheckShori(hashData) Then
            db.Rollback()
            Return -1
        End If
        If nextHaitatsuNinshikiNo <> String.Empty Then
            NewVer = nextHaitatsuNinshikiNo
        End If

        ' The settlement rows are written only when some stage produced a non-empty NewVer.
        ' Otherwise ver_ds is fetched but not applied.
        If NewVer <> String.Empty Then
            Try
                Dim strMaxSagyoNo As String = String.Empty
                'バージョン情報テーブル更新
                Entity.T070VerInf.UpdABUpdateVer(db, NewVer)
                ' GetMaxKANRI_NO is called for every row, but only rows with NyukinStatus "1"
                ' update the payment data for that management number.
                For Each dr As DataRow In ver_ds.Rows

                    '代引の場合
                    strMaxSagyoNo = Entity.T070DpcPlnTrxHer.GetMaxKANRI_NO(dr("TsuisekiNo").ToString)
                    If dr("NyukinStatus").ToString() = "1" Then
                        Entity.T070DpcPlnTrxHer.UpdDaibikiSokinJyoho(db, strMaxSagyoNo, dr)
                    End If

                Next dr
            Catch ex As Exception
                ' An exception rolls back and returns -1 after copying its message into ErrMessage
                ' for btnOK to show.
                ErrMessage = ex.Message
                ' The Catch covers both the version update and the row loop, so neither is kept
                ' when either one fails.
                db.Rollback()
                Return -1
            End Try

        End If
        ' コミットを行う。
        db.Commit()

        'トランザクション開始
        db.BeginTransaction()

        currentDate = SqlHelper.GetNowDate
        jyuho = New Entity.T070DpcPlnTrxHer()


        ' コミットを行う。
        db.Commit()

        'トランザクション開始
        db.BeginTransaction()


        argWaitingForm.SetMessage("バージョン情報更新処理中．．．")

        'PL01 FD取込時に使用するma_kanri_tekiyo_taishoidに対応するver_sbtを設定
        Dim PL01ver_sbt As String() = New String(2) {"01", "02", "06"}

        'データ取得
        Dim ver_old_ds As DataTable = Entity.T070VerInf.GetMasterVer(PL01ver_sbt, String.Empty)
        ver_ds = New DataTable
        VersionInfoClass.ExecMode = "ResponseOnly"
        rtnFlg = VersionInfoClass.Request(ver_ds, Nothing, nextHaitatsuNinshikiNo, hashData)
        If Not Me.CheckShori(hashData) Then
            db.Rollback()
            Return -1
        End If

        '処理の正常終了したデータ
        db.Commit()
        'トランザクション開始
        db.BeginTransaction()

        MasterTable = Nothing

        ClientVersionTable = Nothing

        For Each dr As DataRow In ver_ds.Rows
            If Priralor.Connection.DBHelper.GetString(dr("VersionInfoCategory")) = "01" OrElse _
                Priralor.Connection.DBHelper.GetString(dr("VersionInfoCategory")) = "02" Then
                Dim row As DataRow = Nothing
                Dim where As String = String.Empty

                ' Matches the local row by category and table name. Only the first match from
                ' Select is used.
                where = where & "ver_sbt = '" & Priralor.Connection.DBHelper.GetString(dr("VersionInfoCategory")) & "'"
                where = where & " AND table_name = '" & Priralor.Connection.DBHelper.GetString(dr("VersionKanriTekiyoTaishoID")) & "'"

                For Each r As DataRow In ver_old_ds.Select(where)
                    row = r
                    Exit For
                Next
                ' A server version with no local row is ignored.
                If row Is Nothing Then
                Else
                    Dim er02Date As String = ER02_DATE

                    ' 住所履歴時に00で更新するような処理を追加した為、すべてのテーブルで00の場合は00で更新するよう変更する
                    If Priralor.Connection.DBHelper.GetString(dr("VersionKanriTekiyoTaishoID")).Substring(0, 4).Equals("T030") Then
                        '住所マスタテーブルの場合
                        row("update_ver") = er02Date
                    End If

                    'バージョン情報の相違があれば
                    If Priralor.Connection.DBHelper.GetString(row("update_ver")) < Priralor.Connection.DBHelper.GetString(dr("NewMasterUpdate")) Then
                        ' The table is created on the first master that needs an update, and each
                        ' later master adds a row to it.
                        If MasterTable Is Nothing Then
                            MasterTable = New DataTable
                            MasterTable.Columns.Add("MasterCategory", Type.GetType("System.String"))
                            MasterTable.Columns.Add("MasterVersion", Type.GetType("System.String"))
                            MasterTable.Columns.Add("BeforeCheckDate", Type.GetType("System.String"))
                        End If

                        Dim drWork As DataRow = MasterTable.NewRow()
                        drWork("MasterCategory") = Priralor.Connection.DBHelper.GetString(dr("VersionKanriTekiyoTaishoID"))
                        drWork("MasterVersion") = Priralor.Connection.DBHelper.GetString(dr("NewMasterUpdate"))
                        drWork("BeforeCheckDate") = Priralor.Connection.DBHelper.GetString(row("before_check_date"))

                        If Priralor.Connection.DBHelper.GetString(row("update_ver")).Equals(er02Date) Then
                            drWork("BeforeCheckDate") = er02Date
                        End If

                        MasterTable.Rows.Add(drWork)
                    End If
                End If

                'クライアントバージョン情報
            ElseIf Priralor.Connection.DBHelper.GetString(dr("VersionInfoCategory")) = "06" Then
                Dim rowClientWk As DataRow = Nothing
                Dim whereWkClt As String = String.Empty

                whereWkClt = whereWkClt & "ver_sbt = '" & Priralor.Connection.DBHelper.GetString(dr("VersionInfoCategory")) & "'"

                ' Client versions match on category alone. Only the first "06" row is used.
                For Each rClientWk As DataRow In ver_old_ds.Select(whereWkClt)
                    rowClientWk = rClientWk
                    Exit For
                Next

                If rowClientWk Is Nothing Then
                Else
                    'バージョン情報の相違があれば
                    If VersionComp(Priralor.Connection.DBHelper.GetString(rowClientWk("update_ver")), _
                                   Priralor.Connection.DBHelper.GetString(dr("NewVersionClientNo"))) < 0 Then

                        ' A new table is created for each matching row, so it holds at most one
                        ' row at a time.
                        ClientVersionTable = New DataTable
                        ClientVersionTable.Columns.Add("PlatformCode", Type.GetType("System.String"))
                        ClientVersionTable.Columns.Add("ClientVersionNo", Type.GetType("System.String"))

                        Dim drWork As DataRow = ClientVersionTable.NewRow
                        Dim drWorkSysCode As DataRow = Entity.T070CodMst.FindByPrimaryKey( _
                                                       "プラットフォームコード", "1")
                        ' The platform code comes from the code master. It falls back to an empty
                        ' string when the key is missing.
                        If Not drWorkSysCode Is Nothing Then
                            drWork("PlatformCode") = Priralor.Connection.DBHelper.GetString(drWorkSysCode("syscode_nm"))
                        Else
                            drWork("PlatformCode") = String.Empty
                        End If

                        drWork("ClientVersionNo") = Priralor.Connection.DBHelper.GetString(dr("NewVersionClientNo"))
                        ClientVersionTable.Rows.Add(drWork)
                    End If
                End If
            End If

        Next

        If nextHaitatsuNinshikiNo <> String.Empty Then
            NewVer = nextHaitatsuNinshikiNo
        End If
        ' コミットを行う。
        db.Commit()

        ' Both branches return rtnYusenShori, so ExistDownloadFiles does not change the result.
        If ExistDownloadFiles Then

            Return rtnYusenShori

        Else
            Return rtnYusenShori

        End If

    End Function

    Private Function CheckShori(errData As Hashtable) As Boolean
        ' Assigning to the function name makes True the result on any path that does not return
        ' explicitly.
        CheckShori = True
        If errData("ReturnCD") <> RETURN_VALUE_OK Then
            ' Only a server error sets ErrMessage. A cancel returns False without a message, so
            ' btnOK shows nothing in that case.
            ErrMessage = errData("ErrorInfo").ToString()
            Return False
        Else
            If isCancel = True Then
                Return False
            End If
        End If
    End Function

    '▼===================================================================================
    ''' <summary>
    ''' 配達認識番号ハッシュ変換
    ''' </summary>
    ''' <param name="strBuff">配達認識番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetHashValue(ByVal strBuff As String) As String

        'ハッシュ値を求める
        Dim bs As Byte()
        Dim hashValue As String = String.Empty

        Dim md5Data As Byte()
        ' The bytes are UTF-8, so the same member ID always gives the same digest.
        md5Data = System.Text.Encoding.UTF8.GetBytes(strBuff)
        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
        bs = md5.ComputeHash(md5Data)

        'byte型配列を16進数の文字列に変換し、まとめる
        Dim result As New System.Text.StringBuilder()
        For Each b As Byte In bs
            ' "x2" writes each byte as two lowercase hex digits (the byte 10 becomes "0a"), so the
            ' 16-byte digest becomes a 32-character string.
            result.Append(b.ToString("x2"))
        Next

        hashValue = result.ToString()

        Return hashValue

    End Function

    '▲=======================================================================================
    ''' <summary>
    ''' バージョン比較
    ''' </summary>
    ''' <param name="ver1">1つめのバージョン</param>
    ''' <param name="ver2">2つめのバージョン</param>
    ''' <returns>-1(ver1 &lt; ver2)、 0(ver1 = ver2)、 1(ver1 &gt; ver2)</returns>
    ''' <remarks></remarks>
    Private Shared Function VersionComp(ByVal ver1 As String, _
                                        ByVal ver2 As String) As Integer
        Dim ret As Integer = 0

        ' Both values must have exactly three dot-separated parts for the numeric path, and each
        ' part must parse as an Integer, or Parse throws. Any other shape falls back to ordinal
        ' string ordering.
        If ver1.Split(CChar(".")).Length = 3 And ver2.Split(CChar(".")).Length = 3 Then
            'バージョン比較ができる場合
            ret = Integer.Parse(ver1.Split(CChar("."))(0)) - Integer.Parse(ver2.Split(CChar("."))(0))
            If ret = 0 Then
                ret = Integer.Parse(ver1.Split(CChar("."))(1)) - Integer.Parse(ver2.Split(CChar("."))(1))
            End If
            If ret = 0 Then
                ret = Integer.Parse(ver1.Split(CChar("."))(2)) - Integer.Parse(ver2.Split(CChar("."))(2))
            End If
        Else
            '日付形式の場合
            If ver1 > ver2 Then
                ret = 1
            ElseIf ver1 = ver2 Then
                ret = 0
            Else
                ret = -1
            End If
        End If

        Return ret

    End Function

End Class
