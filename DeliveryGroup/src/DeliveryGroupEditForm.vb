' Edits a group of delivery destinations, made of a group code, a group name and a grid of member
' rows, in mode 1 (new, shown as 【新規】) or mode 2 (edit, shown as 【修正】). A constructor fixes the
' mode and creates DeliveryGroupService and DeliveryGroupEditFunctions around the form.
' InitializeForm then sets control states and either binds an empty row (mode 1) or loads page
' NowPage through SetPageData, which also fills the header fields and the paging buttons. Grid
' content changes through the text-changed handlers, the cell-button dialog and the delete button,
' and btnExecute runs CheckGroup over the registered controls before handing the save to the
' service.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Partial Public Class DeliveryGroupEditForm
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

#Region "定数"

    ''' <summary>画面ID</summary>
    Public Const FORM_ID As String = "420107M12P01V02"

    ''' <summary>画面名</summary>
    Public Const FORM_NM As String = "お届け先グループデータ編集"

#End Region

#Region "変数"

    ''' <summary>
    ''' Zero-based page cursor shared by SetPageData, SetHead and the paging buttons; it is 0 on the
    ''' first load because nothing assigns it before InitializeGrid.
    ''' </summary>
    Private NowPage As Integer

    ''' <summary>
    ''' 1 means a new group and 2 means editing an existing one; it is set once in a constructor and
    ''' read by every mode-dependent branch below.
    ''' </summary>
    Private ProcessMode As Integer

    Private _al As New ArrayList()

    Private service As DeliveryGroupService

    Private fnc As DeliveryGroupEditFunctions

#End Region

#Region "Init"

    ''' <summary>
    ''' Constructor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        Me.InitializeComponent()

        ' If SystemContext.Initialize fails, the constructor returns before any control is
        ' registered and before service and fnc are created.
        If Not SystemContext.Initialize() Then

            Exit Sub

        End If

        ' Assigns fixed login values to SystemContext so this constructor can run without a prior
        ' login; the mode constructor does not assign them.
        SystemContext.ComMemberID = "001"
        SystemContext.ComPcID = "001"
        SystemContext.LoginGroupID = "001"
        SystemContext.LoginGroupNM = "テストグループ"
        SystemContext.LoginUserNM = "testuser"
        SystemContext.LoginUserID = "testuser"
        SystemContext.CommonCust = 1

        ' CheckGroup validates and focuses controls in this registration order; this list leaves
        ' out chkAll and btnBack.
        m_Controls.Add(Me.txtCode)
        m_Controls.Add(Me.txtName)
        m_Controls.Add(Me.frgGrid)
        m_Controls.Add(Me.btnNextPage)
        m_Controls.Add(Me.btnFrontPage)
        m_Controls.Add(Me.btnDelete)
        m_Controls.Add(Me.btnExecute)

        ProcessMode = 2

        service = New DeliveryGroupService(Me)

        fnc = New DeliveryGroupEditFunctions(Me)
    End Sub

    Public Sub New(mode As Integer)

        Me.InitializeComponent()

        If Not SystemContext.Initialize() Then

            Exit Sub

        End If

        ' This list also registers chkAll and btnBack, so validation order differs from the
        ' parameterless constructor.
        m_Controls.Add(Me.txtCode)
        m_Controls.Add(Me.txtName)
        m_Controls.Add(Me.chkAll)
        m_Controls.Add(Me.btnDelete)
        m_Controls.Add(Me.frgGrid)
        m_Controls.Add(Me.btnBack)
        m_Controls.Add(Me.btnFrontPage)
        m_Controls.Add(Me.btnNextPage)
        m_Controls.Add(Me.btnExecute)

        ProcessMode = mode

        service = New DeliveryGroupService(Me)

        fnc = New DeliveryGroupEditFunctions(Me)

    End Sub

    ''' <summary>
    ''' 画面共通初期処理
    ''' </summary>
    ''' <remarks>イベント中でも他の初期化処理より前に記述してください。</remarks>
    Protected Overrides Sub Initialize()
        MyBase.Initialize()

        lblPGNM.Text = FORM_NM
        lblMemberID.Text = "会員ID：" & SystemContext.ComMemberID

        ' With no login group, the group label is hidden and the user label moves up 25 pixels to
        ' fill the gap.
        If SystemContext.LoginGroupID.Trim = String.Empty Then
            lblGroup.Visible = False
            lblUserNM.Location = New Point(lblUserNM.Location.X, lblUserNM.Location.Y - 25)
        Else
            lblGroup.Text = "グループ：" & SystemContext.LoginGroupNM
        End If
        lblUserNM.Text = "ユーザー：" & SystemContext.LoginUserNM

        Me.Text = FORM_NM
    End Sub

    ''' <summary>
    ''' 画面初期処理
    ''' </summary>
    ''' <remarks>
    ''' 項目クリア処理を行い、処理モードに応じて画面とグリッドを初期化します。
    ''' </remarks>
    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()

        ' Links chkAll to the grid so the check-all box drives the grid's selection column.
        frgGrid.AllCheckBox = chkAll

        Me.ClearControlsValue()

        SetControlStatus(ProcessMode)

        InitializeGrid()

    End Sub

    Private Sub InitializeGrid()

        ' Both branches show the 選択 column; only the data source differs: one empty row for a new
        ' group, or the stored page for editing.
        If ProcessMode = 1 Then
            frgGrid.Cols.Item("選択").Visible = True

            frgGrid.DataSource = fnc.EmptyDataRow()
        Else
            frgGrid.Cols.Item("選択").Visible = True

            SetPageData(NowPage)
        End If

        ' Passing -1 for every bound clears the grid selection after rebinding.
        frgGrid.Select(-1, -1, -1, -1)

        Dim col As C1.Win.C1FlexGrid.Column = Nothing

        col = frgGrid.Cols.Item("kokyaku_nm")
        ' A ComboList of "..." makes the cell show an ellipsis button, which raises
        ' CellButtonClick and opens the customer picker.
        col.ComboList = "..."

    End Sub

    ''' <summary>
    ''' Set Control Status
    ''' </summary>
    ''' <param name="ProcessMode">Process Mode</param>
    ''' <remarks></remarks>
    Public Sub SetControlStatus(ByVal ProcessMode As Integer)

        ' Mode 1 unlocks the code and name boxes and locks paging; mode 2 does the reverse. Any
        ' other value leaves the controls unchanged but still shows 【修正】.
        Select Case ProcessMode
            Case 1
                chkAll.Visible = False

                btnFrontPage.Enabled = False
                btnNextPage.Enabled = False
                txtCode.Enabled = True
                txtName.Enabled = True
                btnDelete.Enabled = True
            Case 2
                chkAll.Visible = True

                btnFrontPage.Enabled = True
                btnNextPage.Enabled = True
                txtCode.Enabled = False
                txtName.Enabled = False
                btnDelete.Enabled = True

        End Select

        If ProcessMode = 1 Then
            lblMode.Text = "【新規】"
        Else
            lblMode.Text = "【修正】"
        End If

    End Sub

    ''' <summary>
    ''' Set Navigation Status
    ''' </summary>
    ''' <param name="AllCnt">All Count</param>
    ''' <param name="NowPage">Now Page</param>
    Public Sub SetNavigationStatus(ByVal AllCnt As Integer, ByVal NowPage As Integer)

        ' AllCnt is treated as a page count. For example, with AllCnt 3: page 0 disables front and
        ' enables next, page 1 enables both, and page 2 disables next.
        If AllCnt = 0 Then
            btnFrontPage.Enabled = False
            btnNextPage.Enabled = False
            Exit Sub
        End If

        If NowPage = 0 Then
            btnFrontPage.Enabled = False
        Else
            btnFrontPage.Enabled = True
        End If
        If NowPage = AllCnt - 1 Then
            btnNextPage.Enabled = False
        Else
            btnNextPage.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Set Page Data
    ''' </summary>
    ''' <param name="NowPage">Now Page</param>
    Public Sub SetPageData(ByVal NowPage As Integer)

        ' Loads the detail rows for the given page and pads them through EmptyDataRow before
        ' binding. It then rereads the total count for the buttons and refreshes the header
        ' fields.
        Dim dtResult As DataTable = service.GetKokyakuGroupDetailData(SystemContext.MachineId, NowPage)

        fnc.EmptyDataRow(dtResult)

        frgGrid.DataSource = dtResult

        frgGrid.Select(-1, -1, -1, -1)

        Dim AllCnt As Integer = service.GetKokyakuGroupDataCnt(SystemContext.MachineId)

        SetNavigationStatus(AllCnt, NowPage)

        SetHead()

    End Sub

    ''' <summary>
    ''' Reads the field NowPage, not SetPageData's argument; the callers pass the field, so both
    ''' point to the same page. When no header row comes back, the code and name boxes keep their
    ''' previous text.
    ''' </summary>
    Private Sub SetHead()

        Dim dtResultHead As DataTable = service.GetKokyakuGroupHeadData(SystemContext.MachineId, NowPage)

        If dtResultHead.Rows.Count > 0 Then
            txtCode.Text = Utility.Core.ReplaceNullValueAsString(dtResultHead.Rows(0).Item("todoke_group_cd"), "")
            txtName.Text = Utility.Core.ReplaceNullValueAsString(dtResultHead.Rows(0).Item("todoke_group_nm"), "")
        End If

    End Sub

#End Region

#Region "Event"

    ''' <summary>
    ''' In mode 1, each keystroke copies the trimmed code and name into every data row, starting at
    ''' row 1 so the header row is skipped.
    ''' </summary>
    Private Sub txtCode_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.TextChanged

        If ProcessMode = 1 Then

            For Row As Integer = 1 To frgGrid.Rows.Count - 1
                fnc.SetGridData(Row, (txtCode.Text.Trim), txtName.Text.Trim)
            Next

        End If

    End Sub

    ''' <summary>
    ''' Same propagation as txtCode_Changed, so a change to either box keeps both grid values
    ''' current.
    ''' </summary>
    Private Sub txtText_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

        If ProcessMode = 1 Then

            For Row As Integer = 1 To frgGrid.Rows.Count - 1
                fnc.SetGridData(Row, (txtCode.Text.Trim), txtName.Text.Trim)
            Next

        End If

    End Sub

    Private Function SetCondition() As DataTable

        Dim SetDataTable As DataTable = fnc.InitDataTable()
        Dim SetDr As DataRow = SetDataTable.NewRow()

        SetDr("todoke_group_cd") = txtCode.Text.Trim
        SetDataTable.Rows.Add(SetDr)

        Return SetDataTable

    End Function

    ''' <summary>
    ''' Matches the exact runtime type, so a subclass of one of these controls falls through to "".
    ''' A DropDown with no selection also yields "", and a CheckBoxEx yields "1" or "0".
    ''' </summary>
    Private Function ControlComGetter(ByVal control As Controls.IControlEx) As String

        If control.GetType().Equals(GetType(Controls.EditText)) Then
            Return (DirectCast(control, Controls.EditText)).Text
        ElseIf control.GetType().Equals(GetType(Controls.EditNumber)) Then
            Return (DirectCast(control, Controls.EditNumber)).Text
        ElseIf control.GetType().Equals(GetType(Controls.EditDate)) Then
            Return (DirectCast(control, Controls.EditDate)).Text
        ElseIf control.GetType().Equals(GetType(Controls.DropDown)) Then
            If (DirectCast(control, Controls.DropDown)).SelectedValue Is Nothing Then
                Return ""
            End If

            Return (DirectCast(control, Controls.DropDown)).SelectedValue.ToString()
        ElseIf control.GetType().Equals(GetType(Controls.CheckBoxEx)) Then
            If (DirectCast(control, Controls.CheckBoxEx)).Checked Then
                Return "1"
            Else
                Return "0"
            End If
        End If

        Return ""

    End Function

    ''' <summary>
    ''' Control KeyDown Event
    ''' </summary>
    ''' <param name="sender">Event Sender</param>
    ''' <param name="e">Event Args</param>
    ''' <remarks></remarks>
    Protected Overrides Sub Control_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.Control_KeyDown(sender, e)

        Select Case e.KeyCode
            Case Keys.Enter
            Case Keys.Down
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Check Grid Item
    ''' </summary>
    ''' <param name="argGrid">Grid Object</param>
    ''' <param name="argRow">Check Row</param>
    ''' <param name="argCol">Check Col</param>
    ''' <returns>True or False</returns>
    ''' <remarks></remarks>
    Protected Overrides Function CheckGridItem(ByVal argGrid As Object, ByVal argRow As Integer, ByVal argCol As Integer) As Boolean

        ' Rows below 1 (the header) always pass, and column 0 is never checked; only a blank
        ' kokyaku_nm cell fails.
        If argRow < 1 Then Return True

        If argCol > 0 Then

            Dim ColName As String = frgGrid.Cols(argCol).Name

            If ColName = "kokyaku_nm" Then
                Dim checkValue As String = Utility.Core.ReplaceNullValueAsString(DirectCast(frgGrid.Rows(argRow).Item(argCol), Object), "")
                If checkValue.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019001", "お届け先名称"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

            End If

        End If

        Return True

    End Function

    ''' <summary>
    ''' Check Group
    ''' </summary>
    ''' <returns>True or False</returns>
    ''' <remarks></remarks>
    Protected Overrides Function CheckGroup() As Boolean

        ' Stops at the first failing control, focuses it and returns False, so the user sees one
        ' problem at a time.
        For Each target As Controls.IControlEx In m_Controls

            If target.GetType() Is GetType(Controls.FlexGridEx) Then

                ' In mode 1, row 1 is checked whatever its change_kbn, so a new group needs at
                ' least one named customer.
                If ProcessMode = 1 Then
                    For j As Integer = 0 To frgGrid.Cols.Count - 1
                        If CheckGridItem(frgGrid, 1, j) = False Then
                            frgGrid.Row = 1
                            frgGrid.Col = j
                            target.SetFocus()
                            Return False
                        End If
                    Next

                End If

                ' After that, only rows whose change_kbn is "1" are validated; focus moves to the
                ' failing cell before returning.
                For i As Integer = 1 To frgGrid.Rows.Count - 1
                    If frgGrid.Item(i, "change_kbn") = "1" Then
                        For j As Integer = 0 To frgGrid.Cols.Count - 1
                            If CheckGridItem(frgGrid, i, j) = False Then
                                frgGrid.Row = i
                                frgGrid.Col = j
                                target.SetFocus()
                                Return False
                            End If
                        Next
                    End If
                Next

            Else

                If CheckItem(target) = False Then
                    target.SetFocus()
                    Return False
                End If

            End If

        Next

        Return True

    End Function

    ''' <summary>
    ''' KeyDown Event
    ''' </summary>
    ''' <param name="sender">Event Sender</param>
    ''' <param name="e">Event Args</param>
    ''' <remarks></remarks>
    Private Sub Frm420107M03P01V01_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Ctrl+A checks chkAll, which through AllCheckBox marks every grid row.
        If e.KeyCode = Keys.A AndAlso ((e.KeyData And Keys.Control) = Keys.Control) Then
            chkAll.Checked = True
        End If

    End Sub

    Private Sub frgGrid_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.AfterEdit
        ' Flags the edited row through its update_kbn column.
        frgGrid.Item(e.Row, "update_kbn") = "1"
    End Sub

    Private Sub frgGrid_CellButtonClick(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.CellButtonClick

        Dim dt As DataTable = frgGrid.DataSource

        ' The grid row count includes the header row, so with 3 data rows, selecting grid row 3
        ' (the last data row) gives 3 >= 3 and EmptyDataRow(dt) is rebound.
        If frgGrid.RowSel >= dt.Rows.Count Then

            frgGrid.DataSource = fnc.EmptyDataRow(dt)

        End If

        Dim frmKM As New SubCliMstForm("2")
        Dim mumrow As Entity.T070CliMst.ProductRow = Nothing

        ' The picked row is written into the selected grid row only when the dialog closes with
        ' OK.
        If frmKM.showSubDialog(mumrow) = DialogResult.OK Then

            fnc.SetGridData(frgGrid.RowSel, mumrow)
        End If

    End Sub

    Private Sub frgGrid_AfterSelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles frgGrid.AfterSelChange

    End Sub

    Protected Overrides Function CheckItem(argControl As Controls.IControlEx) As Boolean

        ' Starts from the base check and can only turn it to False, so base failures are kept.
        Dim blnret As Boolean = MyBase.CheckItem(argControl)

        Select Case argControl.Id

            Case txtCode.Id

                If txtCode.Text.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019001", "お届け先グループコード"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    blnret = False
                End If

                ' The trimmed code is limited to 15 characters; for example, 16 characters shows
                ' E0742019016.
                If txtCode.Text.Trim.Length > 15 Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019016"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    blnret = False
                End If

                ' The lookup runs only when the earlier checks passed. In mode 1, a non-empty name
                ' returned for the code means the code already exists.
                If blnret Then
                    Try

                        If ProcessMode = 1 Then
                            If service.GetTodokeGroupNameByCode(SetCondition()) <> String.Empty Then
                                MessageBox.Show(MessageManger.GetMessage("E0742019007", "お届け先グループコード"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                blnret = False
                            End If
                        End If

                    Catch ex As Exception

                        ' A lookup exception becomes an error message and a False result instead
                        ' of propagating.
                        MessageBox.Show(MessageManger.GetMessage("E0742019013", "お届け先グループデータ"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                        blnret = False

                    End Try
                End If

            Case txtName.Id

                If txtName.Text.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019001", "お届け先グループ名"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    blnret = False
                End If

                ' The name limit of 50 counts the untrimmed text, so surrounding spaces count
                ' toward it.
                If txtName.Text.Length > 50 Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019016"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    blnret = False
                End If


        End Select

        Return blnret

    End Function

    Private Sub btnFrontPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFrontPage.Click

        ' Relies on SetNavigationStatus having disabled this button on page 0.
        NowPage = NowPage - 1

        SetPageData(NowPage)

    End Sub

    Private Sub btnNextPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNextPage.Click

        ' Relies on SetNavigationStatus having disabled this button on the last page (AllCnt - 1).
        NowPage = NowPage + 1

        SetPageData(NowPage)

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' In edit mode, the service delete is tried first; when it returns True the grid is left
        ' as is, otherwise the checked rows are removed locally below.
        If ProcessMode = 2 Then

            If service.DeleteProcess() Then
                Exit Sub
            End If

        End If

        Dim MoveOrg As DataTable = frgGrid.DataSource
        Dim TempDt As DataTable = fnc.InitDataTable()
        Dim RowOrg As DataRow
        Dim RowTempInfo As DataRow

        ' Keeps only rows whose 選択 value is False by copying their ItemArray into a fresh table,
        ' which drops every checked row.
        For Each DR As DataRow In MoveOrg.Select("選択 = 'False'")
            RowOrg = DR

            RowTempInfo = TempDt.NewRow()
            RowTempInfo.ItemArray = RowOrg.ItemArray
            TempDt.Rows.Add(RowTempInfo)

        Next

        ' If every row was checked, a single empty row is bound so the grid never becomes empty.
        If TempDt.Rows.Count > 0 Then
            frgGrid.DataSource = TempDt
        Else
            frgGrid.DataSource = fnc.EmptyDataRow()
        End If

    End Sub

    Private Sub btnExecute_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExecute.Click
        ' Nothing is saved unless every registered control passes CheckGroup.
        If Not CheckGroup() Then Exit Sub

        ' When TourokuProcess returns False, mode 1 closes the form and mode 2 stays open.
        If Not service.TourokuProcess(ProcessMode) Then
            If ProcessMode = 1 Then Close()
            Exit Sub
        End If

    End Sub

    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Close()
    End Sub

#End Region

End Class
