' Lists delivery group records in a grid, filtered by code, name and a trash checkbox, and
' dispatches the screen's buttons to edit, delete or recover, batch update, file input and output,
' and new-shipment dialogs. Searches build a one-row condition table from the input controls, pass
' it to the Svc420107M12P01V01 instance and bind the returned table to frgGrid. Ticking chkGomi
' only raises gomiFlg; the next search or refresh then switches the grid between normal and trash
' mode, changing its alternate row colour, read-only state and buttons. Navigation methods set
' RetResult to a target screen ID and close the form.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01T01V02
Imports jp.pelrora.LabelPrintClient.M12P01V02
Imports Priralor.Connection


Public Class Frm420107M12P01V01
    Inherits BaseForm

#Region "メンバー"

    '-----------------------------------------------------------
    ' 変数
    '-----------------------------------------------------------

    '標準メニュー
    Dim gomiFlg As Boolean = False             'ゴミ箱フラグ
    ''' <summary>
    ''' True while the grid is in trash mode; it blocks double-click editing and is passed to the
    ''' recover and delete calls.
    ''' </summary>
    Dim gomiSerchFlg As Boolean = False        'ゴミ箱検索中フラグ

    ''' <summary>
    ''' Both helpers are created in Initialize and stay Nothing until then, so any handler that uses
    ''' them must run after Initialize.
    ''' </summary>
    Dim service As Svc420107M12P01V01 = Nothing
    Dim fnc As Fnc420107M12P01V01 = Nothing

    ''' <summary>
    ''' Stays 0 unless the string constructor succeeds; 1 and 2 change which new-shipment buttons
    ''' are enabled and which entry type NewYupack sends.
    ''' </summary>
    Private m_startMode As Integer = 0

#End Region

#Region "定数"

    '-----------------------------------------------------------
    ' 定数
    '-----------------------------------------------------------
    Public Const FORM_ID As String = "420107M12P01V01"
    Public Const FORM_NM As String = "お届け先グループデータ一覧"


#End Region

    '-----------------------------------------------------------
    ' コンストラクタ
    '-----------------------------------------------------------
#Region "New(コンストラクタ)"
    ''' <remarks></remarks>
    Public Sub New()

        ' If SystemContext.Initialize fails, the constructor returns right after
        ' InitializeComponent and leaves the form's start mode at 0.
        MyBase.New()

        '初期処理
        InitializeComponent()

        If SystemContext.Initialize() = False Then                                  'システムコンテキストの初期処理
            Return
        End If

    End Sub

    ''' <remarks></remarks>
    Public Sub New(ByVal argStartMode As String)

        MyBase.New()

        '初期処理
        InitializeComponent()

        If SystemContext.Initialize() = False Then
            'システムコンテキストの初期処理
            Return
        End If

        ' CInt throws on a string that is not numeric, so callers must pass digits such as "1" or
        ' "2".
        m_startMode = CInt(argStartMode)

    End Sub
#End Region

#Region "初期処理。"

    ''' <summary>
    ''' 初期化処理 
    ''' </summary>
    Protected Overrides Sub Initialize()
        MyBase.Initialize()

        ' These must be created before InitializeGrid runs below, because it calls
        ' fnc.InitDataTable.
        fnc = New Fnc420107M12P01V01(Me)
        service = New Svc420107M12P01V01(Me)

        m_Controls.Add(todoke_group_cd)
        m_Controls.Add(todoke_group_nm)
        m_Controls.Add(chkGomi)

        m_Controls.Add(chkAll)

        m_Controls.Add(frgGrid)

        ' FORM_ID set here is later used as the key for sort settings, toggle state and file
        ' transfer data.
        Me.Member = SystemContext.ComMemberID                                       'メンバーID
        Me.ProgramName = FORM_NM                                                    'フォーム名
        Me.Text = FORM_NM                                                        'フォーム名

        Me.GroupID = SystemContext.LoginGroupID                                     'グループID
        Me.FormID = FORM_ID                                                         'フォームID

        '初期処理（グリッドヘッダの設定）
        InitializeGrid()
    End Sub

    ''' <summary>
    ''' 画面表示時の処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitializeForm()
        Dim drWrk As DataRow
        MyBase.InitializeForm()

        ' Editing and trashing stay disabled until a row is checked; the grid's AfterEdit and
        ' AfterSelChange handlers re-enable them.
        SetButtonEnable("修正", False)
        SetButtonEnable("ゴミ箱へ", False)

        '追跡番号登録フラグの設定
        Dim strTsuisekiNoTorokuFlg As String = "0"                                  '0＝一括印字　1＝発行予定
        ' With no user row found, the flag stays "0" and the ゆうパック button then depends only on the
        ' start mode.
        drWrk = T070UsrLinMst.FindByPrimaryKey()
        If Not drWrk Is Nothing Then
            strTsuisekiNoTorokuFlg = DBHelper.GetString(drWrk.Item("tsuiseki_no_torikomi_flg"))
        End If

        ' Example: start mode 1 with flag "0" disables 郵便商品 but enables ゆうパック; start mode 2
        ' disables both; start mode 0 with flag "1" disables only ゆうパック.
        If m_startMode <> 0 Then
            SetButtonEnable("郵便商品@1新規", False)
        Else
            SetButtonEnable("郵便商品@1新規", True)
        End If

        If strTsuisekiNoTorokuFlg.Equals("1") Then
            SetButtonEnable("ゆうパック@1新規", False)
        Else
            If m_startMode = 2 Then
                SetButtonEnable("ゆうパック@1新規", False)
            Else
                SetButtonEnable("ゆうパック@1新規", True)
            End If
        End If

        '全選択チェックボックスを設定する。
        frgGrid.AllCheckBox = chkAll

        ' 初期条件表示
        Me.ClearControlsValue()

        'データ表示
        RefreshData()

    End Sub

    ''' <summary>
    ''' グリッドコントロールの初期化
    ''' </summary>
    Private Sub InitializeGrid()

        ' Applies the saved sort for this form and grid, then locks the key columns so only the
        ' other cells can be edited and marked for update.
        frgGrid.SortByTable(FormID, frgGrid.Name)

        frgGrid.Cols("com_member_id").AllowEditing = False
        frgGrid.Cols("com_pc_id").AllowEditing = False
        frgGrid.Cols("login_group_id").AllowEditing = False
        frgGrid.Cols("login_user_id").AllowEditing = False
        frgGrid.Cols("todoke_group_cd").AllowEditing = False

        frgGrid.DataSource = fnc.InitDataTable()

    End Sub

#End Region

#Region "検索条件クリアボタン"

    ''' <summary>
    ''' 検索条件クリアボタン処理
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' 検索条件クリア
        ClearControlsValue(GroupKey.Primary)
    End Sub

#End Region

#Region "検索ボタン"
    '-----------------------------------------------------------
    ' イベント(Click)：
    '-----------------------------------------------------------
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        'ゴミ箱フラグがたっている場合
        If gomiFlg = True Then
            '通常とゴミ箱が異なる場合、ボタン制御
            If chkGomi.Checked = True And frgGrid.Styles.Alternate.BackColor = System.Drawing.Color.FromName(SystemContext.SysInfo.NormalColor) Or _
                chkGomi.Checked = False And frgGrid.Styles.Alternate.BackColor <> System.Drawing.Color.FromName(SystemContext.SysInfo.NormalColor) Then
                ' VB evaluates And before Or, so this is true when the checkbox and the current
                ' row colour disagree, i.e. the grid still shows the other mode. Only then are the
                ' trash buttons swapped and gomiSerchFlg updated.
                ChangeGomiButton(chkGomi.Checked)
                '処理中ゴミ箱検索フラグに現在のゴミ箱状態を設定
                gomiSerchFlg = chkGomi.Checked
            End If

            'ゴミ箱内にある場合、色を反転し、更新ボタンを消す
            If chkGomi.Checked = True Then
                SetButtonEnable("更新", False)
                ' The alternate row colour doubles as the stored mode marker that the colour test
                ' above reads on the next search.
                frgGrid.Styles.Alternate.BackColor = (System.Drawing.Color.FromName(SystemContext.SysInfo.GomiColor))
                Call frgGrid.SetGridReadOnly()
            Else
                SetButtonEnable("更新", True)
                frgGrid.Styles.Alternate.BackColor = (System.Drawing.Color.FromName(SystemContext.SysInfo.NormalColor))
                Call frgGrid.UnSetGridReadOnly()
            End If

            'ゴミ箱再検索する前にグリッドをからにする。
            frgGrid.DataSource = New DataTable

            ' Clearing the flag means later searches skip the mode switch until chkGomi changes
            ' again.
            gomiFlg = False
        End If

        Dim dtCond As DataTable                                                     '検索条件用
        dtCond = SetCondition()
        ' Only the grid's predefined columns are shown; extra columns in the result table are not
        ' added.
        frgGrid.AutoGenerateColumns = False
        Dim dtGrid As DataTable = service.GetTodokeGroupData(dtCond)                 'グリッドに設定するデータテーブル
        ' The count uses the "#,##0" format, so 1234 rows show as 1,234.
        lblRowCnt.Text = String.Format("表示件数：{0}", dtGrid.Rows.Count.ToString("#,##0"))

        ' On an empty result the message is shown but the empty table is still bound, so old rows
        ' never stay visible.
        If dtGrid.Rows.Count = 0 Then

            Dim str As String = MessageManger.GetMessage("I0742010202", New String() {"お届けグループマスタデータ"})
            MessageBox.Show(str, "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
            frgGrid.DataSource = dtGrid
            Return
        End If

        frgGrid.DataSource = dtGrid

        ' Called with -1 for every index after rebinding.
        frgGrid.Select(-1, -1, -1, -1)

    End Sub

#End Region

#Region "内部処理(データ表示)"

    '-----------------------------------------------------------
    ' 内部処理
    '-----------------------------------------------------------

    ''' <summary>
    ''' データ表示時の処理
    ''' </summary>
    Private Sub RefreshData()
        'ゴミ箱フラグがたっている場合
        If gomiFlg = True Then
            '通常とゴミ箱が異なる場合、ボタン制御
            If chkGomi.Checked = True And frgGrid.Styles.Alternate.BackColor = System.Drawing.Color.FromName(SystemContext.SysInfo.NormalColor) Or _
                chkGomi.Checked = False And frgGrid.Styles.Alternate.BackColor <> System.Drawing.Color.FromName(SystemContext.SysInfo.NormalColor) Then
                ' Same mode-switch logic as the search button. Unlike the search, a refresh shows
                ' no message when the result is empty.
                ChangeGomiButton(chkGomi.Checked)
                '処理中ゴミ箱検索フラグに現在のゴミ箱状態を設定
                gomiSerchFlg = chkGomi.Checked
            End If

            'ゴミ箱内にある場合、色を反転し、更新ボタンを消す
            If chkGomi.Checked = True Then
                SetButtonEnable("更新", False)
                frgGrid.Styles.Alternate.BackColor = (System.Drawing.Color.FromName(SystemContext.SysInfo.GomiColor))
                Call frgGrid.SetGridReadOnly()
            Else
                SetButtonEnable("更新", True)
                frgGrid.Styles.Alternate.BackColor = (System.Drawing.Color.FromName(SystemContext.SysInfo.NormalColor))
                Call frgGrid.UnSetGridReadOnly()
            End If

            'ゴミ箱再検索する前にグリッドをからにする。
            frgGrid.DataSource = New DataTable

            ' Cleared here so that the call from InitializeForm or after an edit does not redo the
            ' switch.
            gomiFlg = False
        End If

        Dim dtCond As DataTable                                                                                 '検索条件用
        dtCond = SetCondition()
        ' Uses the current condition controls, so a refresh after an edit keeps the user's filter.
        Dim dtGrid As DataTable = service.GetTodokeGroupData(dtCond)                                             'グリッドに設定するデータテーブル
        lblRowCnt.Text = String.Format("表示件数：{0}", dtGrid.Rows.Count.ToString("#,##0"))
        frgGrid.DataSource = dtGrid

        frgGrid.Select(-1, -1, -1, -1)

    End Sub

    ''' <summary>
    ''' コントロールの値を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetCondition() As DataTable

        Dim dt As New DataTable
        Dim dr As DataRow = Nothing

        dt.Columns.Add("todoke_group_cd", GetType(String))
        dt.Columns.Add("todoke_group_nm", GetType(String))
        dt.Columns.Add("del_kbn", GetType(String))

        dr = dt.NewRow()

        dr("todoke_group_cd") = ControlComGetter(todoke_group_cd)
        dr("todoke_group_nm") = ControlComGetter(todoke_group_nm)
        ' The checkbox becomes "1" when checked and "0" otherwise, via ControlComGetter.
        dr("del_kbn") = ControlComGetter(chkGomi)

        dt.Rows.Add(dr)

        Return dt

    End Function

    ''' <summary>
    ''' Matches the exact runtime type only, so a type derived from one of these controls falls
    ''' through and yields an empty string.
    ''' </summary>
    Private Function ControlComGetter(ByVal control As IControlEx) As String
        If control.GetType.Equals(GetType(EditText)) Then
            Return CType(control, EditText).Text

        ElseIf control.GetType.Equals(GetType(EditNumber)) Then
            Return CType(control, EditNumber).Text

        ElseIf control.GetType.Equals(GetType(EditDate)) Then
            Return CType(control, EditDate).Text

        ElseIf control.GetType.Equals(GetType(DropDown)) Then
            ' A dropdown with nothing selected gives "" instead of throwing on ToString.
            If CType(control, DropDown).SelectedValue Is Nothing Then
                Return ""
            Else
                Return CType(control, DropDown).SelectedValue.ToString
            End If

        ElseIf control.GetType.Equals(GetType(CheckBoxEx)) Then
            If CType(control, CheckBoxEx).Checked Then
                Return "1"
            Else
                Return "0"
            End If

        End If

        ' Any other control type yields an empty string condition.
        Return ""
    End Function

#End Region

#Region "KeyDownイベント制御"

    Protected Overrides Sub Control_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        MyBase.Control_KeyDown(sender, e)

        Select Case e.KeyCode
            Case Keys.Enter, Keys.Down
                If CType(sender, Control).Name.Equals(chkGomi.Name) Then

                Else

                End If
        End Select

    End Sub

#End Region

#Region "全選択チェックボックス"

    '-----------------------------------------------------------
    ' 全選択チェックボックス
    '-----------------------------------------------------------
    Private Sub Frm420107M03P01V01_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Ctrl+A ticks chkAll, which InitializeForm bound to the grid as its select-all checkbox.
        If e.KeyCode = Keys.A AndAlso _
           (e.KeyData And Keys.Control) = Keys.Control Then
            ' すべて選択する。（Ctrl+A）
            chkAll.Checked = True
        End If

    End Sub

#End Region

#Region "itemの値が変更された時"
    'itemの値が変更された時
    Private Sub frgGrid_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.AfterEdit
        '更新区分に１を設定。
        frgGrid.Item(e.Row, "update_kbn") = "1"
        ' Every edit marks its row with update_kbn "1" for UpdateDB; column 1 is treated as the
        ' selection checkbox, so only edits there recount the selection and reset the buttons.
        If e.Col = 1 Then
            lblSelectedCnt.Text = String.Format("選択件数：{0}", frgGrid.GetSelectCount().ToString("#,##0"))
            '選択している場合
            If frgGrid.GetSelectCount() > 0 Then
                '修正ボタンを押す。
                SetButtonEnable("修正", True)
                SetButtonEnable("ゴミ箱へ", True)
                SetButtonEnable("ファイル出力", True)

            Else
                '修正ボタンを押す。
                SetButtonEnable("修正", False)
                SetButtonEnable("ゴミ箱へ", False)
                SetButtonEnable("ファイル出力", False)

            End If
        End If
    End Sub
#End Region

#Region "グリッドのデータが変更された時。"

    '-----------------------------------------------------------
    ' カーソルの移動
    '-----------------------------------------------------------
    Private Sub frgGrid_AfterSelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles frgGrid.AfterSelChange

        ' Keeps the selected count and the three row-action buttons in step with the checked rows
        ' after any selection move.
        lblSelectedCnt.Text = String.Format("選択件数：{0}", frgGrid.GetSelectCount().ToString("#,##0"))

        '選択している場合
        If frgGrid.GetSelectCount() > 0 Then
            '修正ボタンを押す。
            SetButtonEnable("修正", True)
            SetButtonEnable("ゴミ箱へ", True)
            SetButtonEnable("ファイル出力", True)

        Else
            '修正ボタンを押す。
            SetButtonEnable("修正", False)
            SetButtonEnable("ゴミ箱へ", False)
            SetButtonEnable("ファイル出力", False)

        End If


    End Sub

#End Region

#Region "グリッドダブルクリック"

    ''' <summary>
    ''' Double-clicking a data row opens it for editing through _Modify, passing the DataRow bound
    ''' to that grid row.
    ''' </summary>
    Private Sub frgGrid_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles frgGrid.MouseDoubleClick
        'ヘッダー上をダブルクリックした場合、その行を修正行とする
        If frgGrid.HitTest(e.X, e.Y).Row = 0 Then
            Return
        End If

        ' Leaves when no data row is selected, e.g. RowSel 0 or -1 on an empty grid.
        If frgGrid.RowSel <= 0 Then
            Return
        End If

        'ゴミ箱検索中の場合、リターン
        If gomiSerchFlg = True Then Return

        ' Relies on the grid being bound to a DataTable, so each row's DataSource is a
        ' DataRowView.
        Dim datRow As DataRow = CType(frgGrid.Rows(frgGrid.RowSel).DataSource, DataRowView).Row
        _Modify(datRow)
    End Sub

    '-----------------------------------------------------------
    ' データチェック
    '-----------------------------------------------------------

#End Region

#Region "項目チェック"

    ''' <summary>
    ''' グリッドアイテムチェック処理
    ''' 引数にセットしたインスタンスのチェック処理を行います。
    ''' </summary>
    '''<param name="argGrid"></param>
    '''<param name="argRow"></param>
    '''<param name="argCol"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function CheckGridItem(ByVal argGrid As Object, ByVal argRow As Integer, ByVal argCol As Integer) As Boolean

        ' 明細データ以外はチェックしない
        If argRow < 1 Then
            Return True
        End If

        '【処理】
        'グリッドIDの取得
        Dim gridId As String
        Dim strTmp As String

        ' Only the name column has a local rule; every other column goes straight to the base
        ' check.
        If argCol > 0 Then
            gridId = frgGrid.Cols(argCol).Name
            Select Case gridId
                Case "todoke_group_nm"
                    strTmp = Core.ReplaceNullValueAsString(frgGrid.Rows(argRow)(argCol), "")
                    ' Example: a 51-character name shows the error and returns False; 50
                    ' characters pass to the base check. A null cell counts as an empty string.
                    If strTmp.Length > 50 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019016", New String() {}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If

            End Select
        End If
        '【戻り値】

        Return MyBase.CheckGridItem(argGrid, argRow, argCol)

    End Function

    ''' <summary>
    ''' Restores the expanded or collapsed state of grpDetail saved by SaveToggleStatus under this
    ''' form's ID.
    ''' </summary>
    Public Overrides Sub SetToggleStatus()
        If T070WrkToggleState.GetToggleState(FORM_ID, "grpDetail") Then
            grpDetail.Maxmize()
        Else
            grpDetail.Minimize()
        End If
    End Sub

    ''' <summary>
    ''' A plus box means the group is collapsed, which is saved as False so the next SetToggleStatus
    ''' minimizes it.
    ''' </summary>
    Public Overrides Sub SaveToggleStatus()
        If grpDetail.collapseBox.IsPlus Then
            T070WrkToggleState.SaveToggleState(FORM_ID, "grpDetail", False)
        Else
            T070WrkToggleState.SaveToggleState(FORM_ID, "grpDetail", True)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Runs the base check first and returns its result, except when the name field is checked
    ''' during a control-character check.
    ''' </summary>
    Protected Overrides Function CheckItem(argControl As Z01I01V01.Controls.IControlEx) As Boolean
        Dim blnResult As Boolean = MyBase.CheckItem(argControl)
        Select Case argControl.Id

            Case todoke_group_cd.Id
                'お届け先グループコードのフォーカスアウト
                Try
                    'お届け先グループコードが空の場合は、何もしない。
                    If todoke_group_cd.Text.Trim = String.Empty Then
                        Exit Select
                    End If
                    ' Fills the name from the code using the full condition table, so the trash
                    ' setting is part of the lookup. Any exception leaves the name as it was.
                    todoke_group_nm.Text = service.GetTodokeGroupNameByCode(SetCondition())
                Catch
                End Try
            Case todoke_group_nm.Id
                'お届け先グループ名のフォーカスアウト
                If m_IsCheckGroup Then '制御文字チェックの場合
                    ' Returning here skips both the refresh and the base result.
                    Return True
                Else
                    RefreshData()
                End If
        End Select
        Return blnResult
    End Function

#Region "ゴミ箱チェックボックス"

    '-----------------------------------------------------------
    ' ゴミ箱チェックボックス
    '-----------------------------------------------------------
    Private Sub chkGomi_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGomi.CheckStateChanged
        ' Only raises the flag; the grid colour, read-only state and buttons change on the next
        ' search or refresh.
        gomiFlg = True
    End Sub

#End Region

#Region "ボタンイベント処理部"

    '-----------------------------------------------------------
    ' 
    '-----------------------------------------------------------
    '発行予定照会
    Public Sub HasouYotei()
        ' Each navigation method stores the target screen ID in RetResult and then closes this
        ' form.
        Me.RetResult = "420107M01P01V01"
        Me.Close()
    End Sub

    '接続先画面に遷移する。
    Public Sub GotoHasouRireki()
        Me.RetResult = "420107M01P02V01"

        Me.Close()
    End Sub

    'ゆうパック新規
    Public Sub NewYupack()
        Dim entryType As String = String.Empty
        Dim reservLnkageUtlPbyFlg As String     '予約データ連携（EXPACK）遷移元の画面種別（0=郵便商品 1=ゆうパック）
        Dim fixLnkageUtlPbyFlg As String        'データ連携による自動伝票枚数確定（0=しない 1=する）

        ' Entry type comes from system info, with "01" when that is empty; start modes 1 and 2
        ' then override it with "05" and "07".
        If String.IsNullOrEmpty(SystemContext.SysInfo.EntryType_Yupack) Then
            entryType = "01"
        Else
            entryType = SystemContext.SysInfo.EntryType_Yupack
        End If

        If m_startMode = 1 Then
            entryType = "05"
        ElseIf m_startMode = 2 Then
            entryType = "07"
        End If

        'お届け先コードを保存するためのリスト。
        Dim lstTodoke_group_cd As New List(Of Dictionary(Of String, String))
        'お届けコードリストにお届けコードをセットする。
        '行数分ループする。
        For i As Integer = 1 To frgGrid.Rows.Count - 1
            '行の先頭にチェックされている場合、商品コードを取得する。
            If CBool(frgGrid.Item(i, "選択")) Then
                Dim SyohinDic As Dictionary(Of String, String) = New Dictionary(Of String, String)
                SyohinDic.Item("todoke_group_cd") = CStr(frgGrid.Item(i, "todoke_group_cd"))
                'リストに追加する。
                lstTodoke_group_cd.Add(SyohinDic)
            End If
        Next

        ' Exactly one checked row is required: none and more than one each show their own error
        ' and stop before any dialog opens.
        If lstTodoke_group_cd.Count = 0 Then
            Dim strMsg As String = MessageManger.GetMessage("E0742019037", New String() {"お届けグループデータ"})
            MessageBox.Show(strMsg, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        ' The list still holds dictionaries even though only one entry can pass this check.
        If lstTodoke_group_cd.Count > 1 Then
            Dim strMsg As String = MessageManger.GetMessage("E0742019036", New String() {"お届けグループデータ"})
            MessageBox.Show(strMsg, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        reservLnkageUtlPbyFlg = SystemContext.MemberDic.ReservLnkageUtlPbyFlg       '予約データ連携（EXPACK）遷移元の画面種別（0=郵便商品 1=ゆうパック）
        fixLnkageUtlPbyFlg = SystemContext.MemberDic.FixLnkageUtlPbyFlg             'データ連携による自動伝票枚数確定（0=しない 1=する）

        ' Example: start mode 0, empty system entry type and either linkage flag "1" give "01" and
        ' open MainForm_1; with start mode 1, or both flags not "1", MainForm opens.
        If reservLnkageUtlPbyFlg.Equals("1") Or fixLnkageUtlPbyFlg.Equals("1") Then
            If entryType = "05" Or entryType = "07" Then
                'ゆうパック新規@
                Dim f As New H02P01V01.MainForm("3", lstTodoke_group_cd, entryType) 'お届け先基本データの項目数分の「１行入力画面」を表示
                f.ShowDialog()
            Else
                'データ連携付ゆうパック新規@
                Dim f As New H02P01V01.MainForm_1("3", lstTodoke_group_cd, entryType) 'お届け先基本データの項目数分の「１行入力画面」を表示
                f.ShowDialog()
            End If
        Else
            'ゆうパック新規@
            Dim f2 As New H02P01V01.MainForm("3", lstTodoke_group_cd, entryType) 'お届け先基本データの項目数分の「１行入力画面」を表示
            f2.ShowDialog()
        End If

    End Sub

    '郵便商品新規
    Public Sub NewYubin()

        Dim entryType As String = String.Empty
        ' Entry type comes from system info, with "02" when that is empty, and is not affected by
        ' the start mode.
        If String.IsNullOrEmpty(SystemContext.SysInfo.EntryType_Yubian) Then
            entryType = "02"
        Else
            entryType = SystemContext.SysInfo.EntryType_Yubian
        End If

        'お届け先コードを保存するためのリスト。
        Dim lstTodoke_group_cd As New List(Of Dictionary(Of String, String))
        'お届けコードリストにお届けコードをセットする。
        '行数分ループする。
        For i As Integer = 1 To frgGrid.Rows.Count - 1
            '行の先頭にチェックされている場合、商品コードを取得する。
            If CBool(frgGrid.Item(i, "選択")) Then
                Dim SyohinDic As Dictionary(Of String, String) = New Dictionary(Of String, String)
                SyohinDic.Item("todoke_group_cd") = CStr(frgGrid.Item(i, "todoke_group_cd"))
                'リストに追加する。
                lstTodoke_group_cd.Add(SyohinDic)
            End If
        Next

        If lstTodoke_group_cd.Count = 0 Then
            Dim strMsg As String = MessageManger.GetMessage("E0742019037", New String() {"お届けグループデータ"})
            MessageBox.Show(strMsg, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        If lstTodoke_group_cd.Count > 1 Then
            Dim strMsg As String = MessageManger.GetMessage("E0742019036", New String() {"お届けグループデータ"})
            MessageBox.Show(strMsg, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        '郵便商品新規@
        Dim f As New H02P01V01.MainForm("3", lstTodoke_group_cd, entryType)
        ' Unlike NewYupack, the linkage flags are not checked, so MainForm is always used.
        f.ShowDialog()


    End Sub


    'DB更新処理
    Public Sub UpdateDB()
        'DB更新処理
        '権限がない場合、処理終了
        If CheckGroup() = False Then
            Exit Sub
        End If
        'グリッドの行数だけループする
        For i As Integer = 1 To frgGrid.Rows.Count - 1
            '未チェック行もカウントするため、SelectCount（）は使わない
            If CStr(frgGrid.Item(i, "update_kbn")) = "1" Then

                'メッセージを表示してからデータ更新処理に行く
                If SystemContext.AllowConfirmMsg() = True Then
                    '確認メッセージを表示する。
                    Dim str As String = MessageManger.GetMessage("I0742010208", New String() {"お届けグループマスタ"})
                    ' The confirmation appears at most once, for the first row marked with
                    ' update_kbn "1"; Cancel leaves before anything is saved.
                    Dim dr As DialogResult
                    dr = MessageBox.Show(str, "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    If dr <> DialogResult.OK Then
                        Exit Sub
                    End If
                End If

                ' If no row is marked, no confirmation is shown and the method still goes on to
                ' the empty check and the service update.
                Exit For
            End If
        Next

        Dim dtGrid As DataTable = CType(frgGrid.DataSource, DataTable)
        ' Assumes the grid source is a DataTable; with zero rows an information message is shown
        ' and the update is skipped.
        If dtGrid.Rows.Count = 0 Then

            Dim str As String = MessageManger.GetMessage("I0742010202", New String() {"お届け先データ"})
            MessageBox.Show(str, "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Return
        End If

        ' The form passes no rows here; the service works from its own state.
        service.UpdateData()

    End Sub

    '新規
    Public Sub Insert()
        Try
            Dim f As New DeliveryGroupEditForm(1)
            ' The list is hidden while the modal edit form is open and shown again afterwards,
            ' then refreshed so the new record appears.
            Me.Hide()
            f.ShowDialog()
            Me.Show()

            RefreshData()
        Catch ex As Exception
            ' Brings the list back even if the edit form throws, before reporting the message.
            Me.Show()
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '修正
    Public Sub Modify()
        _Modify(Nothing)
    End Sub

    Public Sub _Modify(ByVal dRow As DataRow)
        ' The Modify button passes Nothing and a double-click passes the clicked row; a True
        ' return skips the refresh.
        If service.Recover(dRow, gomiSerchFlg) Then
            Return
        End If

        RefreshData()
    End Sub


    '削除
    Public Sub Delete()
        ' The trash flag tells the service which mode the grid is showing; a True return leaves
        ' the grid as it is.
        If service.DeleteProcess(gomiSerchFlg) Then
            Return
        End If

        'データ表示
        RefreshData()
    End Sub

    '商品画面に遷移
    Public Sub GotoPruduct()
        Me.RetResult = "420107M03P01V01"
        Me.Close()
    End Sub

    '貼付票データ一覧画面に遷移
    Public Sub GotoKiji()
        Me.RetResult = "420107M04P01V01"

        Me.Close()
    End Sub

    '商品データ一覧画面に遷移
    Public Sub GotoShohin()
        Me.RetResult = "420107M02P01V01"
        Me.Close()
    End Sub

    '表示列選択画面に遷移する
    Public Sub DisplayColumnChange()
        ' After the user confirms the column dialog, the stored sort is applied again so the grid
        ' order matches the new layout.
        Dim blnRtn As New SubDispColumnChange(FormID, frgGrid)
        If blnRtn.ShowDialog() = DialogResult.OK Then
            'ソートを再設定する。
            frgGrid.SortByTable(FormID, frgGrid.Name)
        End If
    End Sub

    'ファイル入力処理
    Public Sub FileInput()
        'ファイル入力画面の表示
        Dim f As New jp.pelrora.LabelPrintClient.Z01T01V02.Frm420107Z01T01V02_F01("1", "6", FORM_ID)
        ' The same file dialog as FileOutput, opened with "1" as its first argument instead of
        ' "2".
        f.ShowDialog()

    End Sub

    'ファイル出力処理
    Public Sub FileOutput()
        'T070WrkTblFwdDat	テーブルに選択したデータを挿入する。
        Dim dt As New DataTable

        'ソート順カウンタ初期値設定
        Dim sort_counter As Integer = 0

        'ソート順、出力項目
        dt.Columns.Add("sort_seq")
        ' value01 and value02 hold the group code and name of each checked row, in grid order.
        dt.Columns.Add("value01")
        dt.Columns.Add("value02")

        ' Row 0 is the header, so data rows start at 1.
        For i As Integer = 1 To frgGrid.Rows.Count - 1
            '先頭行が選択されている場合
            If CBool(frgGrid.Item(i, "選択")) Then
                'ソート順、出力項目
                dt.Rows.Add(sort_counter, _
                            CType(frgGrid.Item(i, "todoke_group_cd"), String), _
                            CType(frgGrid.Item(i, "todoke_group_nm"), String))

                ' Example: checked rows 2 and 5 become sort_seq 0 and 1.
                sort_counter += 1
            End If
        Next

        'SELECTされている行があれば
        If dt.Rows.Count > 0 Then

            'T070WrkTblFwdDat	テーブルに選択したデータを挿入する。
            T070WrkTblFwdDat.UpdateT070WrkTblFwdDat(dt, FORM_ID)

            'ファイル出力の画面へ
            Dim f As New jp.pelrora.LabelPrintClient.Z01T01V02.Frm420107Z01T01V02_F01("2", "6", FORM_ID)
            ' Opened only after the checked rows are written under FORM_ID; with no rows checked
            ' nothing is written and no dialog opens.
            f.ShowDialog()

        End If

    End Sub
#End Region

End Class
