' Main window of a tool that runs one of three database operations (optimise, relink, change
' format) on a folder, either interactively or unattended, as chosen by a four-character
' command-line argument. Load parses that argument, calls Sub_Run_Init, then either runs the
' chosen operation and terminates the process or lays the window out for it. Each run path
' disables the buttons, shows Form2 as a progress window refreshed by timer2, calls Sub_Run with
' operation 0, 1 or 2, and restores everything in a Finally block. While a run is going, the timer
' tick reads shared state (mThread_run_kbn, i_Run_syori_kbn and the s_Run_yprmdb_* names) to
' refresh Form2.
Imports System.IO
Public Class Form1
    ''' <summary>
    ''' Drives the progress animation on Form2. It is created once per form, and its Tick handler is
    ''' reattached on every run by Sub_Form2_Run.
    ''' </summary>
    Private timer2 As New Timer
    ''' <summary>
    ''' Dot-animation phase, 0 to 3, advanced by Sub_Form2_Dsp and reset to 0 at the start of each
    ''' run.
    ''' </summary>
    Private timer2_cnt As Integer = 0
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim pkg As String = Nothing
        Dim s_cmds(3) As String
        Dim i_max As Integer = 4
        Try
            pkg = Diagnostics.Process.GetCurrentProcess().ProcessName
            ' Single-instance guard: if another process with the same name is already running,
            ' this one closes and End ends the process at once.
            If Diagnostics.Process.GetProcessesByName(pkg).Length > 1 Then
                Me.Close()
                End
            End If

            ' Each of the first four characters of the first argument becomes one element of
            ' s_cmds. For example, "0101" gives {"0","1","0","1"}.
            Call Sub_Command_get(s_cmds, i_max)
            ' An empty first element means the argument was missing or invalid, so the process
            ' ends without showing the window.
            If s_cmds(0) = "" Then
                End
            End If


            ' i_Run_auto_kbn and i_Run_syori_kbn are read only after this call. In auto mode the
            ' window is hidden so that only the progress window appears.
            Call Sub_Run_Init(s_cmds(0), s_cmds(1), s_cmds(2), s_cmds(3))
            If i_Run_auto_kbn = 1 Then
                Me.Visible = False
            End If

            yprmdb_fold_id.Text = s_yprmdb_fold_id
            RadioButton_rtb_compact.Checked = False
            RadioButton_rtb_rtb.Checked = False
            RadioButton_rtb_tb.Checked = False
            ' The third character selects the optimise variant. Any value other than "0", "1" or
            ' "2", including the empty string left by a "9" argument, falls back to compact.
            If s_cmds(2) = "0" Then
                RadioButton_rtb_compact.Checked = True
            ElseIf s_cmds(2) = "1" Then
                RadioButton_rtb_rtb.Checked = True
            ElseIf s_cmds(2) = "2" Then
                RadioButton_rtb_tb.Checked = True
            Else
                RadioButton_rtb_compact.Checked = True
            End If

            ' Unattended mode runs the selected operation on the UI thread and then End terminates
            ' the process, so the window is never shown interactively.
            If i_Run_auto_kbn = 1 Then
                If i_Run_syori_kbn = 0 Then
                    Call Sub_Button_run()
                ElseIf i_Run_syori_kbn = 1 Then
                    Call Sub_Button_link()
                ElseIf i_Run_syori_kbn = 2 Then
                    Call Sub_Button_mdbaccdb()
                End If

                End
                Exit Sub
            End If

            ' A fourth character other than "0" narrows the window to one operation. With argument
            ' "9", s_cmds(3) is "", which also counts as not "0".
            If s_cmds(3) <> "0" Then
                Call Sub_Form1_redsp(i_Run_syori_kbn)
            End If
            Call Sub_Form1_Activate()

            Me.TopMost = True
            GroupBox_yprmdb.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生201")
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Reads only the first command-line argument and splits it into single characters, padding
    ''' with "" when it is shorter than i_P_max. s_P_cmd must have at least i_P_max elements.
    ''' </summary>
    Private Sub Sub_Command_get(ByRef s_P_cmd() As String, ByVal i_P_max As Integer)
        Dim i_cnt As Integer = 0
        Dim s_cmd As String = ""
        Try
            s_cmd = ""
            Dim orig As String
            For Each orig In My.Application.CommandLineArgs
                s_cmd = orig
                Exit For
            Next
            For i_cnt = 0 To i_P_max - 1
                If i_cnt < s_cmd.Length Then
                    s_P_cmd(i_cnt) = s_cmd.Substring(i_cnt, 1)
                Else
                    s_P_cmd(i_cnt) = ""
                End If
            Next

            ' A valid operation code has its missing flags defaulted to "0": for example, "1"
            ' becomes {"1","0","0","0"}. A code of "9" is kept with its blanks as they are, and
            ' any other first character is cleared. "5ab" therefore becomes {"","a","b",""}, and
            ' Form1_Load ends.
            If s_P_cmd(0) = "0" OrElse s_P_cmd(0) = "1" OrElse s_P_cmd(0) = "2" Then
                If s_P_cmd(1) = "" Then
                    s_P_cmd(1) = "0"
                End If
                If s_P_cmd(2) = "" Then
                    s_P_cmd(2) = "0"
                End If
                If s_P_cmd(3) = "" Then
                    s_P_cmd(3) = "0"
                End If
            Else
                If s_P_cmd(0) <> "9" Then
                    s_P_cmd(0) = ""
                End If
            End If

            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生203")
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Shrinks the window to the single group for the current operation. The hidden groups are
    ''' removed, the kept group is moved up to where GroupBox_link sits, and the container, the end
    ''' button and the form height are recalculated in that order.
    ''' </summary>
    Private Sub Sub_Form1_redsp(ByVal i_P_syori_kbn As Integer)
        Try
            If i_Run_syori_kbn = 0 Then
                GroupBox_link.Visible = False
                GroupBox_mdbaccdb.Visible = False
                GroupBox_compact.Top = GroupBox_link.Top
                GroupBox_yprmdb.Height = GroupBox_compact.Bottom + 10
                Me.Text = "ゆうプリＲ［データベース最適化］"
                ' Unchecked variants are hidden and the remaining buttons slide left into the
                ' first slot. For example, with tb checked: compact is hidden, tb moves to rtb's
                ' old position and rtb moves to compact's position. Then rtb is hidden and tb
                ' moves to rtb's new position, which is the first slot.
                If RadioButton_rtb_compact.Checked = False Then
                    RadioButton_rtb_compact.Visible = False
                    RadioButton_rtb_tb.Left = RadioButton_rtb_rtb.Left
                    RadioButton_rtb_rtb.Left = RadioButton_rtb_compact.Left
                End If
                If RadioButton_rtb_rtb.Checked = False Then
                    RadioButton_rtb_rtb.Visible = False
                    RadioButton_rtb_tb.Left = RadioButton_rtb_rtb.Left
                Else
                    RadioButton_rtb_rtb.Text = "最適化［→access2003]"
                End If
                If RadioButton_rtb_tb.Checked = False Then
                    RadioButton_rtb_tb.Visible = False
                Else
                    RadioButton_rtb_tb.Text = "最適化［→access2010]"
                End If
            ElseIf i_Run_syori_kbn = 1 Then
                GroupBox_compact.Visible = False
                GroupBox_mdbaccdb.Visible = False
                GroupBox_yprmdb.Height = GroupBox_link.Bottom + 10
                Me.Text = "ゆうプリＲ［データベース再リンク］"
                Label_link.Visible = True
            ElseIf i_Run_syori_kbn = 2 Then
                GroupBox_link.Visible = False
                GroupBox_compact.Visible = False
                GroupBox_mdbaccdb.Top = GroupBox_link.Top
                GroupBox_yprmdb.Height = GroupBox_mdbaccdb.Bottom + 10
                Me.Text = "ゆうプリＲ［データベース形式変更］"
                Label_mdbaccdb.Visible = True
            End If

            ' Each size depends on the previous one: end button below the group, form height from
            ' the button, and then the form is centred in the screen's working area using the new
            ' height.
            Button_end.Top = GroupBox_yprmdb.Bottom + 10
            Me.Height = Button_end.Bottom + 30
            Me.Location = New System.Drawing.Point( _
                                         CInt((System.Windows.Forms.SystemInformation.WorkingArea.Width - Me.Width) / 2), _
                                         CInt((System.Windows.Forms.SystemInformation.WorkingArea.Height - Me.Height) / 2))
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生203")
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Whenever the main window gains focus, the progress window is brought forward as well, so it
    ''' is not left behind Form1 during a run.
    ''' </summary>
    Private Sub Form1_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Try
            Call Sub_Form2_Activate()
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生202")
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Starts a new one-second timer on each call that keeps Label_date showing the current time.
    ''' The timer is held only by the local variable and its Tick handler.
    ''' </summary>
    Private Sub Timer_date_Run()
        Dim timer3 As Timer = Nothing
        Try
            timer3 = New Timer
            Label_date.Visible = True
            AddHandler timer3.Tick, AddressOf Timer_date_Ymd_dsp
            '間隔を1秒に設定
            timer3.Interval = 1000
            timer3.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生203")
        Finally
        End Try
    End Sub
    Public Sub Timer_date_Ymd_dsp(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim ourDate As DateTime = DateTime.Now
            ' Packs the date and time into one number whose digits read YYYYMMDDhhmmss, for
            ' example 9:05:07 contributes 90507, then the format mask inserts the separators. CLng
            ' on the year keeps the arithmetic in Long, since year times 10^10 exceeds Integer.
            Label_date.Text = Format((CLng(ourDate.Year) * 10000000000 + ourDate.Month * 100000000 + ourDate.Day * 1000000 + ourDate.Hour * 10000 + ourDate.Minute * 100 + ourDate.Second), "0000/00/00 00:00:00")
            Label_date.Update()
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生204")
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Enter and Down move focus forward (+1) and Up moves it back (-1), but only while the folder
    ''' box is the active control. Other keys and other controls are ignored.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim i_key_code As Short = 0
        Try
            i_key_code = CShort(e.KeyCode)
            Select Case i_key_code
                Case System.Windows.Forms.Keys.Enter
                    Select Case Me.ActiveControl.Name
                        Case yprmdb_fold_id.Name
                            Call Sub_yprmdb_fold_id(1)
                    End Select
                Case System.Windows.Forms.Keys.Down
                    Select Case Me.ActiveControl.Name
                        Case yprmdb_fold_id.Name
                            Call Sub_yprmdb_fold_id(1)
                    End Select
                Case System.Windows.Forms.Keys.Up
                    Select Case Me.ActiveControl.Name
                        Case yprmdb_fold_id.Name
                            Call Sub_yprmdb_fold_id(-1)
                    End Select
            End Select
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生205")
        Finally
        End Try
    End Sub

    Private Sub saki_file_id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Call Sub_Focus_Next_s(1)
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生206")
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Turns the control's position plus the step into a target position that wraps within 1 to 3.
    ''' For example, from the folder box (position 1), Up gives 0, which wraps to 3, and Down gives
    ''' 2. A step of 0 is treated as forward.
    ''' </summary>
    Private Sub Sub_Focus(ByVal i_P_next As Integer, ByVal s_P_name As String)
        Dim i_name_max As Integer = 0
        Dim i_name_pot As Integer = 0
        Try
            i_name_max = 3
            i_name_pot = Sub_Name_pot(s_P_name) + i_P_next
            If i_name_pot > i_name_max Then
                i_name_pot = 1
            ElseIf i_name_pot <= 0 Then
                i_name_pot = i_name_max
            End If
            Select Case i_P_next
                Case 0
                    Call Sub_Focus_Next(i_name_pot)
                Case 1
                    Call Sub_Focus_Next(i_name_pot)
                Case -1
                    Call Sub_Focus_Back(i_name_pot)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生207")
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' If the target position cannot take focus (Sub_Focus_Next_s returns -1), focus wraps to
    ''' position 1. With the folder box as the only position handled, position 2 ends up there as
    ''' well.
    ''' </summary>
    Private Sub Sub_Focus_Next(ByVal i_P_name_pot As Integer)
        Try
            If Sub_Focus_Next_s(i_P_name_pot) < 0 Then
                Call Sub_Focus_Next_s(1)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生208")
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Returns 0 after focusing the folder box with all of its text selected, otherwise -1. It
    ''' accepts only positions up to 1, and only while the box is enabled.
    ''' </summary>
    Private Function Sub_Focus_Next_s(ByVal i_P_name_pot As Integer) As Integer
        Dim i_P_return As Integer = -1
        Try
            i_P_return = -1
            If i_P_name_pot <= 1 And yprmdb_fold_id.Enabled = True Then
                yprmdb_fold_id.SelectionStart = 0
                yprmdb_fold_id.SelectionLength = yprmdb_fold_id.MaxLength
                yprmdb_fold_id.Focus()
                i_P_return = 0
                Return i_P_return
            End If
            i_P_return = -1
            Return i_P_return
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生209")
            i_P_return = -1
        Finally
        End Try
        Return i_P_return
    End Function
    Private Sub Sub_Focus_Back(ByVal i_P_name_pot As Integer)
        Try
            If Sub_Focus_Back_s(i_P_name_pot) < 0 Then
                Call Sub_Focus_Back_s(1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生210")
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of Sub_Focus_Next_s for backward movement: any position of 1 or more focuses the
    ''' folder box when it is enabled. Wrapped position 3 from an Up key therefore also lands on it.
    ''' </summary>
    Private Function Sub_Focus_Back_s(ByVal i_P_name_pot As Integer) As Integer
        Dim i_P_return As Integer = -1
        Try
            i_P_return = -1
            If i_P_name_pot >= 1 And yprmdb_fold_id.Enabled = True Then
                yprmdb_fold_id.SelectionStart = 0
                yprmdb_fold_id.SelectionLength = yprmdb_fold_id.MaxLength
                yprmdb_fold_id.Focus()
                i_P_return = 0
                Return i_P_return
            End If
            i_P_return = -1
            Return i_P_return
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生211")
            i_P_return = -1
        Finally
        End Try
        Return i_P_return
    End Function
    ''' <summary>
    ''' Maps a control name to its focus position: 1 for the folder box, 0 for anything else. A
    ''' result of 0 makes Sub_Focus treat the move as starting from before the first control.
    ''' </summary>
    Private Function Sub_Name_pot(ByVal s_P_name As String) As Integer
        Dim i_name_pot As Integer = 0
        Try
            i_name_pot = 0
            Select Case s_P_name
                Case yprmdb_fold_id.Name
                    i_name_pot = 1
                Case Else
                    i_name_pot = 0
            End Select
            Return i_name_pot
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生212")
            i_name_pot = 0
        Finally
        End Try
        Return i_name_pot
    End Function
    Private Sub Sub_yprmdb_fold_id(ByVal i_P_next As Integer)
        Try
            Call Sub_Focus(i_P_next, yprmdb_fold_id.Name)
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生213")
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Opens a folder picker that starts at the current folder text when that path exists. The text
    ''' box is updated only when the user confirms with OK, so cancelling keeps the old value.
    ''' </summary>
    Private Sub Button_yprmdb_file_id_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_yprmdb_file_id.Click
        Dim fd As New FolderBrowserDialog
        Try
            fd.Description = "開くフォルダを選択してください"
            'ディレクトリが存在しないときは、C:を初期位置にする
            If System.IO.Directory.Exists(yprmdb_fold_id.Text) Then
                fd.SelectedPath = yprmdb_fold_id.Text
            Else
                fd.SelectedPath = "C:"
            End If
            '新しいフォルダを作成ボタンを表示しない
            fd.ShowNewFolderButton = False

            'ダイアログを表示する
            If fd.ShowDialog(Me) = DialogResult.OK Then
                'OKボタン
                yprmdb_fold_id.Text = fd.SelectedPath
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生214")
        Finally
        End Try
    End Sub


    ''' <summary>
    ''' Close alone would only raise the closing events; End then terminates the process
    ''' immediately.
    ''' </summary>
    Private Sub Button_end_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_end.Click
        Try
            Me.Close()
            End
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生215")
        Finally
        End Try
    End Sub

    Private Sub Button_run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_run.Click
        ' Clears the TopMost flag set during load so that the progress window and any message
        ' boxes are not kept underneath this form while the work runs.
        Me.TopMost = False
        Call Sub_Button_run()

    End Sub
    ''' <summary>
    ''' The sequence is: lock the buttons, tint the background, set mThread_run_kbn to 1 so the
    ''' progress label reads as in progress, start the progress window, then call Sub_Run for
    ''' operation 0 with the variant taken from the radio buttons (0 compact, 1 rtb, 2 tb).
    ''' </summary>
    Private Sub Sub_Button_run()
        Dim colback As System.Drawing.Color
        Dim i_cnt As Integer = 0
        Dim i_syori_kbn As Integer
        i_syori_kbn = 0

        Try
            colback = Me.BackColor
            Call Sub_Form1_Item_Enabled(False)
            Me.BackColor = System.Drawing.Color.CornflowerBlue
            mThread_run_kbn = 1
            Call Sub_Form2_Run()
            If RadioButton_rtb_compact.Checked Then
                i_syori_kbn = 0
            ElseIf RadioButton_rtb_rtb.Checked Then
                i_syori_kbn = 1
            ElseIf RadioButton_rtb_tb.Checked Then
                i_syori_kbn = 2
            Else
                i_syori_kbn = 0
            End If

            Call Sub_Run(0, yprmdb_fold_id.Text.Trim, s_yprmdb_password, i_syori_kbn)
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生216")
        Finally
            ' Runs whether Sub_Run returns or throws: it restores the saved colour, stops the
            ' timer, closes Form2 and unlocks the buttons. Skipping this would leave the window
            ' locked and tinted.
            Me.BackColor = colback
            Call Sub_Form2_Stop()
            Call Sub_Form1_Item_Enabled(True)
            GroupBox_yprmdb.Focus()
        End Try

    End Sub
    Private Sub Button_link_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_link.Click
        Me.TopMost = False
        Call Sub_Button_link()

    End Sub
    Private Sub Sub_Button_link()
        Dim colback As System.Drawing.Color
        Dim i_cnt As Integer = 0
        Dim i_syori_kbn As Integer
        i_syori_kbn = 0

        Try
            colback = Me.BackColor
            Call Sub_Form1_Item_Enabled(False)
            Me.BackColor = System.Drawing.Color.CornflowerBlue
            mThread_run_kbn = 1
            Call Sub_Form2_Run()
            ' Relinking has no sub-variant, so -1 is passed to Sub_Run in place of a radio-button
            ' choice.
            i_syori_kbn = -1

            Call Sub_Run(1, yprmdb_fold_id.Text.Trim, s_yprmdb_password, i_syori_kbn)
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生217")
        Finally
            Me.BackColor = colback
            Call Sub_Form2_Stop()
            Call Sub_Form1_Item_Enabled(True)
            GroupBox_yprmdb.Focus()
        End Try

    End Sub
    Private Sub Button_mdbaccdb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mdbaccdb.Click
        Me.TopMost = False
        Call Sub_Button_mdbaccdb()

    End Sub
    Private Sub Sub_Button_mdbaccdb()
        Dim colback As System.Drawing.Color
        Dim i_cnt As Integer = 0
        Dim i_syori_kbn As Integer
        i_syori_kbn = 0

        Try
            colback = Me.BackColor
            Call Sub_Form1_Item_Enabled(False)
            Me.BackColor = System.Drawing.Color.CornflowerBlue
            mThread_run_kbn = 1
            Call Sub_Form2_Run()
            ' As with relinking, -1 is passed because the format-change operation takes no variant
            ' from the radio buttons.
            i_syori_kbn = -1

            Call Sub_Run(2, yprmdb_fold_id.Text.Trim, s_yprmdb_password, i_syori_kbn)
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生217")
        Finally
            Me.BackColor = colback
            Call Sub_Form2_Stop()
            Call Sub_Form1_Item_Enabled(True)
            GroupBox_yprmdb.Focus()
        End Try

    End Sub
    ''' <summary>
    ''' Includes the end button, so the window cannot be closed through it while an operation is
    ''' running.
    ''' </summary>
    Private Sub Sub_Form1_Item_Enabled(ByVal i_Enabled As Boolean)
        Try
            Button_link.Enabled = i_Enabled
            Button_run.Enabled = i_Enabled
            Button_mdbaccdb.Enabled = i_Enabled
            Button_end.Enabled = i_Enabled
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生218")
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Resets the dot phase and shows Form2 before starting timer2. The first Tick comes after 10
    ''' ms, and Sub_Form2_Dsp then slows the interval to 300 ms.
    ''' </summary>
    Private Sub Sub_Form2_Run()
        Try
            timer2_cnt = 0
            Call Sub_Form2_Show()
            '何秒ごとにタイマーイベントを発生させるか指定
            RemoveHandler timer2.Tick, AddressOf Sub_Form2_Dsp
            AddHandler timer2.Tick, AddressOf Sub_Form2_Dsp

            timer2.Interval = 10
            '開始
            timer2.Enabled = True
            timer2.Start()

            ' The pause plus DoEvents gives pending window messages, including the first timer
            ' tick, a chance to be processed before the caller goes on to Sub_Run.
            System.Threading.Thread.Sleep(100)
            My.Application.DoEvents()
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生219")
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Clears the shared file-name strings so that names from a previous run are not shown in the
    ''' new progress window, then positions the window relative to Form1.
    ''' </summary>
    Private Sub Sub_Form2_Show()
        Try
            Form2.Visible = False
            '位置設定
            s_Run_yprmdb_file_id = ""
            s_Run_yprmdb_dsp_file_id = ""
            s_Run_yprmdb_new_file_id = ""
            Form2.Label_yprmdb_file_id.Text = ""
            ' A smaller Form2 is placed three quarters of the way down the vertical slack and
            ' centred horizontally. For example, a 400-high main form and a 200-high Form2 leave
            ' 200 of slack; 200 \ 4 * 3 = 150, so Form2's top is 150 below Form1's top.
            If Form2.Height >= Me.Height Then
                Form2.Top = Me.Top
            Else
                Form2.Top = Me.Top + ((Me.Height - Form2.Height) \ 4) * 3
            End If
            If Form2.Width >= Me.Width Then
                Form2.Left = Me.Left
            Else
                Form2.Left = Me.Left + ((Me.Width - Form2.Width) \ 2)
            End If

            ' In auto mode Form1 is hidden, so Form2 is made topmost to keep the only visible
            ' window in front.
            If i_Run_auto_kbn = 1 Then
                Form2.TopMost = True
            End If

            Form2.Visible = True
            Form2.Show()
            Form2.Update()
            My.Application.DoEvents()
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生220")
        Finally
        End Try
    End Sub

    Private Sub Sub_Form1_Activate()
        Try
            ' Only acts when visible, so in auto mode, where Load hid the form, this does not show
            ' it again.
            If Me.Visible Then
                Me.Show()
                Me.Activate()
                Me.Update()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生221")
        Finally
        End Try
    End Sub
    Private Sub Sub_Form2_Activate()
        Try
            If Form2.Visible Then
                Form2.Activate()
                Form2.Update()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生221")
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Timer tick for the progress window. It appends 0 to 3 dots in a cycle to a status word
    ''' chosen from mThread_run_kbn (positive means in progress, otherwise cancelling), then shows
    ''' the current file name. DoEvents at the end lets the window repaint while the work continues.
    ''' </summary>
    Public Sub Sub_Form2_Dsp(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim finfo1 As FileInfo = Nothing
        Dim finfo2 As FileInfo = Nothing
        Dim i_size1 As Long = 0
        Dim i_size2 As Long = 0
        Dim i_size3 As Long = 0
        Dim s_dsp As String = ""
        Try
            '何秒ごとにタイマーイベントを発生させるか指定
            timer2.Interval = 300
            If mThread_run_kbn > 0 Then
                s_dsp = "処理中"
            Else
                s_dsp = "ｷｬﾝｾﾙ中"
            End If
            ' Phase 0 shows no dots and phases 1 to 3 show one to three. After phase 3 the counter
            ' returns to 0, so the animation repeats every four ticks.
            If timer2_cnt = 0 Then
                timer2_cnt = timer2_cnt + 1
            ElseIf timer2_cnt = 1 Then
                s_dsp = s_dsp + "．"
                timer2_cnt = timer2_cnt + 1
            ElseIf timer2_cnt = 2 Then
                s_dsp = s_dsp + "．．"
                timer2_cnt = timer2_cnt + 1
            ElseIf timer2_cnt = 3 Then
                s_dsp = s_dsp + "．．．"
                timer2_cnt = 0
            End If

            Form2.Label_dsp.Text = s_dsp

            ' For optimisation only, the output size is shown as a percentage of the source size.
            ' For example, source 1000 and output 250 give (25000 + 99) / 1000 = 25.099, which
            ' CLng rounds to 25, shown as "25%". If either size is 0 or less, only the name is
            ' shown.
            If i_Run_syori_kbn = 0 Then
                i_size1 = Sub_Run_size(s_Run_yprmdb_file_id)
                i_size2 = Sub_Run_size(s_Run_yprmdb_new_file_id)
                If i_size1 <= 0 OrElse i_size2 <= 0 Then
                    Form2.Label_yprmdb_file_id.Text = s_Run_yprmdb_dsp_file_id
                Else
                    i_size3 = CLng(((i_size2 * 100) + 99) / i_size1)
                    Form2.Label_yprmdb_file_id.Text = i_size3.ToString & "%   " & s_Run_yprmdb_dsp_file_id
                End If
            Else
                Form2.Label_yprmdb_file_id.Text = s_Run_yprmdb_dsp_file_id
            End If
            Form2.Label_dsp.Update()
            My.Application.DoEvents()
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生222")
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Stops the animation and closes Form2. The OpenForms check skips the close when Form2 is not
    ''' currently open.
    ''' </summary>
    Private Sub Sub_Form2_Stop()
        Try
            If timer2.Enabled = True Then
                timer2.Enabled = False
            End If
            If Application.OpenForms.Item("Form2") IsNot Nothing Then
                Form2.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生223")
        Finally
        End Try
    End Sub

End Class
