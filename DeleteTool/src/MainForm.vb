' Runs a Windows Forms tool that deletes old shipment records from the local database, either
' Access or SQL Server, after checking how it was started. Main checks the application folder and
' compares the executable's bitness with the CPUMode setting in Settings.xml, then runs the form.
' The constructor loads connection settings through SystemContext. btnDelete_Click fetches this
' PC's member and PC IDs, builds one WHERE fragment per record category and passes each to
' Delete_Execute, which clears the related tables in a fixed order. It then empties the
' import-list tables, writes a trace log and closes the form.
Imports System.IO
Imports System.Text
Imports System.Xml
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Partial Public Class MainForm

#Region " 定数"

    ''' <summary>メッセージタイトル</summary>
    Public Const STR_MSG_TITLE As String = "ゆうプリＲ　発送データ削除ツール"

#End Region

    ''' <summary>
    ''' ツール実行エントリーポイント
    ''' </summary>
    ''' <remarks></remarks>
    <STAThread()> _
    Public Shared Sub Main()

        'フォルダチェック
        If Not File.Exists(Path.Combine(My.Application.Info.DirectoryPath, "420107K01P01V01.exe")) = True Then
            ' The tool must sit in the same folder as the main executable; End stops the process
            ' at once, so no form is ever created.
            MsgBox("ゆうプリＲフォルダ直下で実行してください。", MsgBoxStyle.Critical, STR_MSG_TITLE)
            End
        End If

        ' Any exception in this block, including a malformed Settings.xml, ends up in the catch
        ' below and stops the tool.
        Try

            'CPUモードとゆうプリＲのbit数チェック
            Dim _AppPath As String = Application.ExecutablePath
            Dim _XmlDoc As XmlDocument
            Dim _XmlNodeList As XmlNodeList
            Dim _CPUMode As String
            ' The settings file is looked up relative to the executable's folder, not the current
            ' directory.
            Dim _SettingFilePath As String = Path.Combine(My.Application.Info.DirectoryPath, _
                      "Configuration\" + "Settings.xml")
            If Not File.Exists(_SettingFilePath) = True Then
                MsgBox("「Settings.xml」が存在しません。", MsgBoxStyle.Critical, STR_MSG_TITLE)
                End
            End If
            _XmlDoc = New XmlDocument()
            _XmlDoc.Load(_SettingFilePath)
            _XmlNodeList = _XmlDoc.GetElementsByTagName("CPUMode")
            ' A missing CPUMode element counts as "x86", so only an explicit "x64" asks for the
            ' 64-bit build.
            If (_XmlNodeList.Count > 0) Then
                _CPUMode = _XmlDoc.GetElementsByTagName("CPUMode").Item(0).InnerText
            Else
                _CPUMode = "x86"
            End If
            _XmlDoc = Nothing
            _XmlNodeList = Nothing
            If _CPUMode = "x64" Then
                ' The build counts as 64-bit only when the executable path ends in "x64.exe":
                ' Right(path, 7) gives "x64.exe" and Left(…, 3) gives "x64". Any other name counts
                ' as 32-bit.
                If Strings.Left(Strings.Right(_AppPath, 7), 3) = "x64" Then
                    'OK
                Else
                    MsgBox("実行ファイルのbit数とゆうプリRのbit数に差異があります。", MsgBoxStyle.Critical, STR_MSG_TITLE)
                    End
                End If
            Else
                ' A CPUMode value other than "x64" is treated as 32-bit, so a 64-bit-named
                ' executable is rejected here.
                If Strings.Left(Strings.Right(_AppPath, 7), 3) = "x64" Then
                    MsgBox("実行ファイルのbit数とゆうプリRのbit数に差異があります。", MsgBoxStyle.Critical, STR_MSG_TITLE)
                    End
                End If
            End If
        Catch ex As Exception
            ' The exception detail is dropped; only a fixed message is shown before the process
            ' ends.
            MsgBox("実行CPUモードの取得処理に失敗しました。", MsgBoxStyle.Critical, STR_MSG_TITLE)
            End
        End Try

        Try
            System.Windows.Forms.Application.EnableVisualStyles()
            ' Run blocks until the form closes, so failures inside the constructor or the handlers
            ' that reach this point end here.
            System.Windows.Forms.Application.Run(New MainForm())
        Catch ex As Exception
            MsgBox("ツールの起動に失敗しました。", MsgBoxStyle.Critical, STR_MSG_TITLE)
            End
        End Try

    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        Try
            'データベース接続情報の取得
            If SystemContext.Initialize() = False Then
                ' A False result ends the process silently with the current exit code. Any message
                ' is left to Initialize.
                Environment.Exit(Environment.ExitCode)
            End If
        Catch ex As Exception
            MsgBox("データベース接続情報の取得に失敗しました。", MsgBoxStyle.Critical, STR_MSG_TITLE)
            End
        End Try

        ' Set after InitializeComponent so this value overrides the designer setting.
        StartPosition = FormStartPosition.CenterScreen

    End Sub

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Turning the IME off keeps full-width input out of the numeric days box.
        txtDays.ImeMode = Windows.Forms.ImeMode.Disable
        ' Under Mono the box is otherwise stacked below GroupBox2, neither drawn nor clickable.
        ckRireki_ListDel.BringToFront()

        ' Fills the cutoff preview label from whatever the designer put in txtDays.
        ChangeDays()

    End Sub

    ''' <summary>
    ''' 削除ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        '入力チェック
        If ckYotei_List.Checked = False And _
           ckYotei_ListDel.Checked = False And _
           ckRireki_List.Checked = False And _
           ckRireki_ListDel.Checked = False Then
            ' At least one of the four categories must be ticked; the import-list tables are
            ' cleared on every run whatever is ticked.
            MessageBox.Show("削除対象データを指定してください。", STR_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If txtDays.Text.Equals(String.Empty) Then
            MessageBox.Show("保持日数を入力してください。", STR_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtDays.Focus()
            Exit Sub
        End If

        'メッセ－ジボックス表示
        If MessageBox.Show("削除したデータは元に戻せませんがよろしいですか？", STR_MSG_TITLE, _
                MessageBoxButtons.OKCancel, MessageBoxIcon.Information, _
                MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Cancel Then
            ' Button2 (Cancel) is the default button, so pressing Enter on this dialog deletes
            ' nothing.
            Exit Sub
        End If

        '処理中フォームを表示する
        FrmWaiting.Show()
        ' Refresh paints the waiting form now, because the deletions below run on the UI thread
        ' and block repaints until they finish.
        FrmWaiting.Refresh()

        '会員、PCID取得
        Dim dt As DataTable
        Try
            dt = T070UsrLinMst.GetUserLinMstData()
            ' Only the first row of the user table is used; an empty table stops the run before
            ' anything is deleted.
            If dt.Rows.Count = 0 Then
                FrmWaiting.Close()
                MessageBox.Show("会員情報の取得に失敗しました。", STR_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Null columns become empty strings, so the SQL filters below always receive a string
            ' literal.
            SystemContext.ComMemberID = Core.ReplaceNullValueAsString(dt.Rows(0).Item("com_member_id"), String.Empty)
            SystemContext.ComPcID = Core.ReplaceNullValueAsString(dt.Rows(0).Item("com_pc_id"), String.Empty)
        Catch ex As Exception
            FrmWaiting.Close()
            WriteErrLog.WriteErrLog(ex, False)
            MsgBox("会員情報の取得に失敗しました。", MsgBoxStyle.Critical, STR_MSG_TITLE)
            Exit Sub
        End Try

        Dim iCnt As Integer = 0
        Dim iDays As Integer
        ' A second check is needed because the KeyPress filter does not see pasted text, and a
        ' digit string too long for Integer (for example eleven nines) fails TryParse.
        If Not Integer.TryParse(txtDays.Text, iDays) Then
            FrmWaiting.Close()
            MessageBox.Show("保持日数を入力してください。", STR_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtDays.Focus()
            Exit Sub
        End If
        Dim dtWork As Date
        Dim iCntWork As Integer
        Dim strsql As String
        Dim strLOG As String
        Dim iILH As Integer
        Dim iILB As Integer

        ' The cutoff is midnight iDays days before today. With 30 entered, a row dated 31 days ago
        ' matches "<= cutoff" and one dated 29 days ago does not. With 0 entered, every row dated
        ' today or earlier matches.
        dtWork = Now.AddDays(0 - iDays).Date
        ' strLOG collects the retention days plus per-category counts and is only written to the
        ' trace log at the end.
        strLOG = "「保持日数：" & CStr(iDays) & "日間」"

        ' Each category runs three filters in turn, and each filter goes through a full
        ' Delete_Execute pass. An exception in any pass abandons the rest, but deletions already
        ' run stay deleted.
        Try
            '発送予定情報一覧
            If ckYotei_List.Checked Then

                'OK
                strsql = " (syuka_renkei_kbn IS NULL OR syuka_renkei_kbn = '0')"
                ' Filter 1: unlinked rows (syuka_renkei_kbn null or '0') with no destination
                ' member, or whose destination member and PC equal this PC's IDs.
                strsql = strsql & " AND ((saki_com_member_id IS NULL)"
                strsql = strsql & " OR (saki_com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID)
                strsql = strsql & " AND saki_com_pc_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComPcID) & "))"
                strsql = strsql & " AND (del_kbn <> '1') AND"
                ' SQLType 0 selects Access syntax: FORMAT to a date string compared with a #…#
                ' literal. Otherwise SQL Server's CONVERT(date, …) is compared with a quoted
                ' string. Both drop the time part.
                If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
                    strsql = strsql & " (okuriprint_ymd IS NULL AND FORMAT(T070DpcPlnTrxHer_3.toroku_ymd, " _
                                  & "'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
                Else     'SQL Server
                    strsql = strsql & " (okuriprint_ymd IS NULL AND CONVERT(date, T070DpcPlnTrxHer_3.toroku_ymd) <= " _
                                  & "'" & CStr(dtWork) & "')"
                End If
                ' In the plan categories an unprinted or unsent row qualifies by its registration
                ' date, toroku_ymd.
                iCntWork = Delete_Execute(strsql)
                ' Filter 2: unlinked rows that have a destination member but neither a send nor a
                ' receive date.
                strsql = " (syuka_renkei_kbn IS NULL OR syuka_renkei_kbn = '0') AND (saki_com_member_id IS NOT NULL)"
                strsql = strsql & " AND (saki_renkeisoshin_ymd IS NULL AND saki_renkeijushin_ymd IS NULL)"
                strsql = strsql & " AND (del_kbn <> '1') AND"
                If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
                    strsql = strsql & " (saki_renkeisoshin_ymd IS NULL AND FORMAT(T070DpcPlnTrxHer_3.toroku_ymd, " _
                                  & "'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
                Else     'SQL Server
                    strsql = strsql & " (saki_renkeisoshin_ymd IS NULL AND CONVERT(date, T070DpcPlnTrxHer_3.toroku_ymd) <= " _
                                  & "'" & CStr(dtWork) & "')"
                End If
                iCntWork = iCntWork + Delete_Execute(strsql)
                ' Filter 3: rows with syuka_renkei_kbn '1' or '2' and no destination member,
                ' judged by the destination send date.
                strsql = " (syuka_renkei_kbn = '1' OR syuka_renkei_kbn = '2') AND (saki_com_member_id IS NULL)"
                strsql = strsql & " AND (del_kbn <> '1') AND"
                If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
                    strsql = strsql & " (saki_renkeisoshin_ymd IS NULL AND FORMAT(T070DpcPlnTrxHer_3.toroku_ymd, " _
                                  & "'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
                Else     'SQL Server
                    strsql = strsql & " (saki_renkeisoshin_ymd IS NULL AND CONVERT(date, T070DpcPlnTrxHer_3.toroku_ymd) <= " _
                                  & "'" & CStr(dtWork) & "')"
                End If
                iCntWork = iCntWork + Delete_Execute(strsql)
                ' iCntWork counts only Delete_Execute's T070DpcPlnTrxHer_2 deletions, so the total
                ' reflects header rows, not detail or orphan rows.
                iCnt = iCnt + iCntWork
                strLOG = strLOG & "「発送予定一覧：" & CStr(iCntWork) & "件」"
            End If

            '発送予定ゴミ箱
            If ckYotei_ListDel.Checked Then

                'OK
                strsql = " (syuka_renkei_kbn IS NULL OR syuka_renkei_kbn = '0')"
                strsql = strsql & " AND ((saki_com_member_id IS NULL)"
                strsql = strsql & " OR (saki_com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID)
                strsql = strsql & " AND saki_com_pc_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComPcID) & "))"
                ' The trash categories use the same three filters as their list counterparts; only
                ' del_kbn = '1' replaces del_kbn <> '1'.
                strsql = strsql & " AND (del_kbn = '1') AND"
                If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
                    strsql = strsql & " (okuriprint_ymd IS NULL AND FORMAT(T070DpcPlnTrxHer_3.toroku_ymd, " _
                                  & "'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
                Else     'SQL Server
                    strsql = strsql & " (okuriprint_ymd IS NULL AND CONVERT(date, T070DpcPlnTrxHer_3.toroku_ymd) <= " _
                                  & "'" & CStr(dtWork) & "')"
                End If
                iCntWork = Delete_Execute(strsql)
                strsql = " (syuka_renkei_kbn IS NULL OR syuka_renkei_kbn = '0') AND (saki_com_member_id IS NOT NULL)"
                strsql = strsql & " AND (saki_renkeisoshin_ymd IS NULL AND saki_renkeijushin_ymd IS NULL)"
                strsql = strsql & " AND (del_kbn = '1') AND"
                If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
                    strsql = strsql & " (saki_renkeisoshin_ymd IS NULL AND FORMAT(T070DpcPlnTrxHer_3.toroku_ymd, " _
                                  & "'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
                Else     'SQL Server
                    strsql = strsql & " (saki_renkeisoshin_ymd IS NULL AND CONVERT(date, T070DpcPlnTrxHer_3.toroku_ymd) <= " _
                                  & "'" & CStr(dtWork) & "')"
                End If
                iCntWork = iCntWork + Delete_Execute(strsql)
                strsql = " (syuka_renkei_kbn = '1' OR syuka_renkei_kbn = '2') AND (saki_com_member_id IS NULL)"
                strsql = strsql & " AND (del_kbn = '1') AND"
                If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
                    strsql = strsql & " (saki_renkeisoshin_ymd IS NULL AND FORMAT(T070DpcPlnTrxHer_3.toroku_ymd, " _
                                  & "'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
                Else     'SQL Server
                    strsql = strsql & " (saki_renkeisoshin_ymd IS NULL AND CONVERT(date, T070DpcPlnTrxHer_3.toroku_ymd) <= " _
                                  & "'" & CStr(dtWork) & "')"
                End If
                iCntWork = iCntWork + Delete_Execute(strsql)
                iCnt = iCnt + iCntWork
                strLOG = strLOG & "「発送予定ゴミ箱：" & CStr(iCntWork) & "件」"
            End If

            '発送履歴一覧
            If ckRireki_List.Checked Then

                'OK
                strsql = " (syuka_renkei_kbn IS NULL OR syuka_renkei_kbn = '0')"
                strsql = strsql & " AND ((saki_com_member_id IS NULL)"
                strsql = strsql & " OR (saki_com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID)
                strsql = strsql & " AND saki_com_pc_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComPcID) & "))"
                strsql = strsql & " AND (del_kbn <> '1') AND"
                If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
                    ' History categories require a print date and measure age from okuriprint_ymd
                    ' instead of the registration date.
                    strsql = strsql & " (okuriprint_ymd IS NOT NULL AND FORMAT(okuriprint_ymd, " _
                                  & "'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
                Else     'SQL Server
                    strsql = strsql & " (okuriprint_ymd IS NOT NULL AND CONVERT(date, okuriprint_ymd) <= " _
                                  & "'" & CStr(dtWork) & "')"
                End If
                iCntWork = Delete_Execute(strsql)
                strsql = " (syuka_renkei_kbn IS NULL OR syuka_renkei_kbn = '0') AND (saki_com_member_id IS NOT NULL)"
                ' The history variant of filter 2 takes rows already sent or received, the reverse
                ' of the plan variant.
                strsql = strsql & " AND (saki_renkeisoshin_ymd IS NOT NULL OR saki_renkeijushin_ymd IS NOT NULL)"
                strsql = strsql & " AND (del_kbn <> '1') AND"
                If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
                    strsql = strsql & " (okuriprint_ymd IS NOT NULL AND FORMAT(T070DpcPlnTrxHer_3.okuriprint_ymd, " _
                                  & "'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
                Else     'SQL Server
                    strsql = strsql & " (okuriprint_ymd IS NOT NULL AND CONVERT(date, T070DpcPlnTrxHer_3.okuriprint_ymd) <= " _
                                  & "'" & CStr(dtWork) & "')"
                End If
                iCntWork = iCntWork + Delete_Execute(strsql)
                strsql = " (syuka_renkei_kbn = '1' OR syuka_renkei_kbn = '2') AND (saki_com_member_id IS NULL)"
                strsql = strsql & " AND (del_kbn <> '1') AND"
                If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
                    ' For linked rows, history age comes from the destination send date, not the
                    ' print date.
                    strsql = strsql & " (saki_renkeisoshin_ymd IS NOT NULL AND FORMAT(saki_renkeisoshin_ymd, " _
                                  & "'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
                Else     'SQL Server
                    strsql = strsql & " (saki_renkeisoshin_ymd IS NOT NULL AND CONVERT(date, saki_renkeisoshin_ymd) <= " _
                                  & "'" & CStr(dtWork) & "')"
                End If
                iCntWork = iCntWork + Delete_Execute(strsql)
                iCnt = iCnt + iCntWork
                strLOG = strLOG & "「発送履歴一覧：" & CStr(iCntWork) & "件」"
            End If

            '発送履歴ゴミ箱
            If ckRireki_ListDel.Checked Then

                'OK
                strsql = " (syuka_renkei_kbn IS NULL OR syuka_renkei_kbn = '0')"
                strsql = strsql & " AND ((saki_com_member_id IS NULL)"
                strsql = strsql & " OR (saki_com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID)
                strsql = strsql & " AND saki_com_pc_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComPcID) & "))"
                ' Same three history filters as above, restricted to rows flagged deleted.
                strsql = strsql & " AND (del_kbn = '1') AND"
                If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
                    strsql = strsql & " (okuriprint_ymd IS NOT NULL AND FORMAT(okuriprint_ymd, " _
                                  & "'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
                Else     'SQL Server
                    strsql = strsql & " (okuriprint_ymd IS NOT NULL AND CONVERT(date, okuriprint_ymd) <= " _
                                  & "'" & CStr(dtWork) & "')"
                End If
                iCntWork = Delete_Execute(strsql)
                strsql = " (syuka_renkei_kbn IS NULL OR syuka_renkei_kbn = '0') AND (saki_com_member_id IS NOT NULL)"
                strsql = strsql & " AND (saki_renkeisoshin_ymd IS NOT NULL OR saki_renkeijushin_ymd IS NOT NULL)"
                strsql = strsql & " AND (del_kbn = '1') AND"
                If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
                    strsql = strsql & " (okuriprint_ymd IS NOT NULL AND FORMAT(T070DpcPlnTrxHer_3.okuriprint_ymd, " _
                                  & "'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
                Else     'SQL Server
                    strsql = strsql & " (okuriprint_ymd IS NOT NULL AND CONVERT(date, T070DpcPlnTrxHer_3.okuriprint_ymd) <= " _
                                  & "'" & CStr(dtWork) & "')"
                End If
                iCntWork = iCntWork + Delete_Execute(strsql)
                strsql = " (syuka_renkei_kbn = '1' OR syuka_renkei_kbn = '2') AND (saki_com_member_id IS NULL)"
                strsql = strsql & " AND (del_kbn = '1') AND"
                If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
                    strsql = strsql & " (saki_renkeisoshin_ymd IS NOT NULL AND FORMAT(saki_renkeisoshin_ymd, " _
                                  & "'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
                Else     'SQL Server
                    strsql = strsql & " (saki_renkeisoshin_ymd IS NOT NULL AND CONVERT(date, saki_renkeisoshin_ymd) <= " _
                                  & "'" & CStr(dtWork) & "')"
                End If
                iCntWork = iCntWork + Delete_Execute(strsql)
                iCnt = iCnt + iCntWork
                strLOG = strLOG & "「発送履歴ゴミ箱：" & CStr(iCntWork) & "件」"
            End If

            '取込リストテーブル
            strsql = String.Empty
            ' Both import-list tables are emptied whatever the retention days or ticked boxes.
            ' Their counts go only to the log, not to the total shown to the user.
            iCntWork = Delete_Execute_ImpList(strsql, iILH, iILB)
            strLOG = strLOG & "「取込リストテーブル（ヘッダ）：" & CStr(iILH) & "件」"
            strLOG = strLOG & "「取込リストテーブル（明細）：" & CStr(iILB) & "件」"
        Catch ex As Exception
            FrmWaiting.Close()
            WriteErrLog.WriteErrLog(ex, False)
            MsgBox("発送データの削除に失敗しました。", MsgBoxStyle.Critical, STR_MSG_TITLE)
            Exit Sub
        End Try

        'ログ出力
        Try
            ' A failure to write the trace log is ignored, so the completion message is still
            ' shown after data is already gone.
            WriteTraceLog.WriteTraceLog("発送データ削除ツール", strLOG)
        Catch ex As Exception
        End Try

        '処理終了
        FrmWaiting.Close()
        ' iCnt sums only the four checked categories.
        MsgBox("「" & CStr(iCnt) & "」件のデータを削除しました。", MsgBoxStyle.Information, STR_MSG_TITLE)

        '最適化実行
        If SystemContext.SysInfo.SQLType = 0 Then 'ACCESS
            ' Only under Access, RTBTOOL.exe starts with argument "000" and the tool does not wait
            ' for it (Wait = False) before closing.
            Shell("RTBTOOL.exe 000", vbNormalFocus, False)
        End If

        ' The form closes after one successful run, which also ends Application.Run in Main.
        Me.Close()

    End Sub

    ''' <summary>
    ''' 終了ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Closing the form returns control to Main and ends the tool.
        Close()
    End Sub

    ''' <summary>
    ''' 削除処理実行
    ''' </summary>
    ''' <param name="strWhere"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Delete_Execute(ByVal strWhere As String) As Integer

        ' Delete_Execute inserts strWhere into subqueries where T070DpcPlnTrxHer_2 and
        ' T070DpcPlnTrxHer_3 are in scope. It runs four DELETEs and returns only the row count of
        ' the T070DpcPlnTrxHer_2 delete.
        Dim query As Priralor.Connection.PreparedQuery = Nothing
        Dim iCnt As Integer = 0

        Try

            Dim sql As New StringBuilder

            ' Access needs the "DELETE table.*" form for a delete with a FROM clause, while SQL
            ' Server takes "DELETE table FROM …".
            If SystemContext.SysInfo.SQLType = 0 Then
                sql.AppendLine("DELETE T070DpcPlnTrxBDw.*")
            Else
                sql.AppendLine("DELETE T070DpcPlnTrxBDw")
            End If
            ' The detail rows (BDw) go first, because their EXISTS test needs the matching
            ' T070DpcPlnTrxHer_2 rows to still be present.
            sql.AppendLine(" FROM T070DpcPlnTrxBDw")
            sql.AppendLine(" WHERE EXISTS")
            sql.AppendLine(" (")
            sql.AppendLine(" SELECT *")
            sql.AppendLine(" FROM T070DpcPlnTrxHer_2")
            sql.AppendLine(" INNER JOIN T070DpcPlnTrxHer_3")
            sql.AppendLine(" ON T070DpcPlnTrxHer_2.kanri_no = T070DpcPlnTrxHer_3.kanri_no")
            sql.AppendLine(" WHERE")
            sql.AppendLine(strWhere)
            sql.AppendLine(" AND (T070DpcPlnTrxHer_2.kanri_no = T070DpcPlnTrxBDw.kanri_no)")
            sql.AppendLine(" )")

            Using access As Priralor.Connection.DataAccess = Priralor.Connection.DataAccess.GetInstance()
                query = access.CreatePreparedQuery(sql.ToString())
                query.ExecuteNoQuery()
            End Using

            ' T070DpcPlnTrxHer_2 rows are removed when their T070DpcPlnTrxHer_3 row meets the
            ' filter, joined by kanri_no.
            sql = New StringBuilder

            If SystemContext.SysInfo.SQLType = 0 Then
                sql.AppendLine("DELETE T070DpcPlnTrxHer_2.*")
            Else
                sql.AppendLine("DELETE T070DpcPlnTrxHer_2")
            End If
            sql.AppendLine(" FROM T070DpcPlnTrxHer_2")
            sql.AppendLine(" WHERE EXISTS")
            sql.AppendLine(" (")
            sql.AppendLine(" SELECT *")
            sql.AppendLine(" FROM T070DpcPlnTrxHer_3")
            sql.AppendLine(" WHERE")
            sql.AppendLine(strWhere)
            sql.AppendLine(" AND (T070DpcPlnTrxHer_2.kanri_no = T070DpcPlnTrxHer_3.kanri_no)")
            sql.AppendLine(" )")

            Using access As Priralor.Connection.DataAccess = Priralor.Connection.DataAccess.GetInstance()
                query = access.CreatePreparedQuery(sql.ToString())
                ' This count is the method's result; the other three statements' counts are
                ' discarded.
                iCnt = query.ExecuteNoQuery()
            End Using

            sql = New StringBuilder

            If SystemContext.SysInfo.SQLType = 0 Then
                sql.AppendLine("DELETE T070DpcPlnTrxHer_3.*")
            Else
                sql.AppendLine("DELETE T070DpcPlnTrxHer_3")
            End If
            ' Runs after the T070DpcPlnTrxHer_2 delete and removes every T070DpcPlnTrxHer_3 row
            ' left without a T070DpcPlnTrxHer_2 row, including ones orphaned before this run.
            sql.AppendLine(" FROM T070DpcPlnTrxHer_3 LEFT OUTER JOIN T070DpcPlnTrxHer_2")
            sql.AppendLine(" ON T070DpcPlnTrxHer_2.kanri_no = T070DpcPlnTrxHer_3.kanri_no")
            sql.AppendLine(" WHERE T070DpcPlnTrxHer_2.kanri_no IS NULL")

            Using access As Priralor.Connection.DataAccess = Priralor.Connection.DataAccess.GetInstance()
                query = access.CreatePreparedQuery(sql.ToString())
                query.ExecuteNoQuery()
            End Using

            sql = New StringBuilder

            If SystemContext.SysInfo.SQLType = 0 Then
                sql.AppendLine("DELETE T070DpcPlnTrxHer_1.*")
            Else
                sql.AppendLine("DELETE T070DpcPlnTrxHer_1")
            End If
            ' Same orphan cleanup for T070DpcPlnTrxHer_1. It must follow the T070DpcPlnTrxHer_2
            ' delete, or the just-removed headers would leave their T070DpcPlnTrxHer_1 rows
            ' behind.
            sql.AppendLine(" FROM T070DpcPlnTrxHer_1 LEFT OUTER JOIN T070DpcPlnTrxHer_2")
            sql.AppendLine(" ON T070DpcPlnTrxHer_1.kanri_no = T070DpcPlnTrxHer_2.kanri_no")
            sql.AppendLine(" WHERE T070DpcPlnTrxHer_2.kanri_no IS NULL")

            Using access As Priralor.Connection.DataAccess = Priralor.Connection.DataAccess.GetInstance()
                query = access.CreatePreparedQuery(sql.ToString())
                query.ExecuteNoQuery()
            End Using

        Catch ex As Exception
            ' Rethrows to btnDelete_Click, whose catch closes the waiting form and logs the error.
            Throw ex
        End Try

        Return iCnt

    End Function

    ''' <summary>
    ''' Deletes every row of the import-list header and body tables, ignoring strWhere. It reports
    ''' each table's count through the ByRef arguments and returns their sum.
    ''' </summary>
    Private Function Delete_Execute_ImpList(ByVal strWhere As String, ByRef argILH As Integer, ByRef argILB As Integer) As Integer

        Dim query As Priralor.Connection.PreparedQuery = Nothing
        Dim iCnt As Integer = 0

        Try
            Dim sql As New StringBuilder
            ' No WHERE clause is added, so the whole table is cleared.
            sql.AppendLine("DELETE FROM T070ImpListHeader")

            Using access As Priralor.Connection.DataAccess = Priralor.Connection.DataAccess.GetInstance()
                query = access.CreatePreparedQuery(sql.ToString())
                argILH = query.ExecuteNoQuery()
            End Using

            sql = New StringBuilder
            sql.AppendLine("DELETE FROM T070ImpListBody")

            Using access As Priralor.Connection.DataAccess = Priralor.Connection.DataAccess.GetInstance()
                query = access.CreatePreparedQuery(sql.ToString())
                argILB = query.ExecuteNoQuery()
            End Using

            ' Header and body counts are simply added; on an exception this line is skipped and
            ' the ByRef values set so far stay as they are.
            iCnt = argILH + argILB

        Catch ex As Exception
            ' The exception goes to btnDelete_Click, which aborts the run with an error message.
            Throw ex

        End Try

        Return iCnt

    End Function


    ''' <summary>
    ''' 保持日数入力制限
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDays_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDays.KeyPress

        ' Only digits 0–9 and Backspace get through; every other typed key is swallowed by setting
        ' Handled.
        If e.KeyChar < "0"c OrElse "9"c < e.KeyChar Then
            If e.KeyChar <> ControlChars.Back Then
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' 保持日数入力制限
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDays_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDays.TextChanged

        ' Keeps the cutoff preview in step with each edit, including pasted text.
        ChangeDays()

    End Sub

    ''' <summary>
    ''' Shows in lblHelp the same cutoff date that btnDelete_Click computes, so the user sees which
    ''' rows will go before deleting.
    ''' </summary>
    Private Sub ChangeDays()

        If txtDays.Text.Equals(String.Empty) Then
            lblHelp.Text = ""
            Exit Sub
        End If

        Dim iDays As Integer
        ' Text that is not a valid Integer, such as an overflowing digit string, clears the
        ' preview instead of throwing.
        If Not Integer.TryParse(txtDays.Text, iDays) Then
            lblHelp.Text = ""
            Exit Sub
        End If
        Dim dtWork As Date
        ' Same formula as the delete handler: with 7 entered, the label shows the date seven days
        ' before today.
        dtWork = Now.AddDays(0 - iDays).Date
        lblHelp.Text = "（ " & CStr(dtWork) & " 以前のデータを削除 ）"

    End Sub

End Class
