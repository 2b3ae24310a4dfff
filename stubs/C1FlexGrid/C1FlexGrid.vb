' Stand-in for ComponentOne's C1FlexGrid (assembly and namespace C1.Win.C1FlexGrid), which no
' registry serves. A DataGridView in virtual mode carrying only the members the screens use,
' with the grid's own indexing: Rows and Cols count the fixed rows/columns, so with the usual
' one header row and one fixed (row-header) column the first data cell is (1, 1), and loops run
' "For i = 1 To grid.Rows.Count - 1". With AllowAddNew an empty new-row line follows the data
' rows and is counted in Rows.Count; typing into it or clicking a cell's "..." on it adds a row to
' the bound table (AfterAddRow).
' DataSource takes a DataTable (shown through its DefaultView) or a DataView; Item/Rows(i)(col)
' read and write the bound DataRow; an unbound grid keeps its cells itself.
'
' ColumnInfo (the string the screens' .resx files give, key "<grid>.ColumnInfo"):
'   One line per column, in grid order, for grid columns 1, 2, 3 ... (after the fixed column).
'   Fields are separated by "|":   Name|Caption|Width|Flags
'     Name     the column name: Cols("Name"), Item(r, "Name"); a bound grid shows the DataTable
'              column of that name (matched ignoring case).
'     Caption  header text; empty gives the Name.
'     Width    pixels; empty gives 75.
'     Flags    words separated by spaces, any of:
'                hidden    Visible = False
'                readonly  AllowEditing = False
'                check     shown as a check box (a column bound to a Boolean DataColumn is one
'                          anyway); stored True/False, read back as whatever the DataColumn holds
'   An optional line "Fixed|<count>|<width>" sets the fixed column: count 1 (default) or 0 (no
'   fixed column, grid column 0 is then the first data column) and its width (default 20).
'   Blank lines are skipped. Drop-down lists (DataMap) and ellipsis buttons (ComboList "...") are
'   set by the code, not here; a column carrying either must not be readonly, or the list or
'   button is not offered. Example (M04P01V01: kiji_cd is grid column 6):
'     Fixed|1|20
'     選択|選択|40|check
'     com_member_id|||hidden readonly
'     com_pc_id|||hidden readonly
'     login_group_id|||hidden readonly
'     login_user_id|||hidden readonly
'     kiji_cd|記事コード|100
'     kiji_nm|記事内容|300
'   With AutoGenerateColumns True (the default) binding a table makes one column per DataColumn,
'   keeping the settings of listed columns of the same name; designers set it False to keep
'   exactly the listed columns.
'
' StyleInfo (key "<grid>.StyleInfo"):
'   "Alternate.BackColor=<Colour>", the back colour of every second data row, a colour name
'   ("LightCyan") or "#RRGGBB". Empty: the grid's own colours. Example:
'     Alternate.BackColor=LightCyan

Public Class C1FlexGrid
    Inherits DataGridView

    Private ReadOnly m_Rows As RowCollection
    Private ReadOnly m_Cols As ColumnCollection
    Private ReadOnly m_Styles As CellStyleCollection
    ''' <summary>Rows of an unbound grid; its cells live in m_Extra.</summary>
    Private ReadOnly m_Unbound As New DataTable()
    ''' <summary>Cells of columns the bound table lacks, per row.</summary>
    Private ReadOnly m_Extra As New Dictionary(Of DataRow, Dictionary(Of Column, Object))
    Private m_DataSource As Object
    Private m_View As DataView
    Private m_ColumnInfo As String
    Private m_StyleInfo As String
    Private m_AllowAddNew As Boolean
    Private m_SelectionMode As SelectionModeEnum
    Private m_ShowButtons As ShowButtonsEnum = ShowButtonsEnum.WithFocus
    Private m_Editor As Control
    ''' <summary>The list opened to pick a value of a DataMap column, and the keys of its items.</summary>
    Private WithEvents m_MapList As ComboBox
    Private ReadOnly m_MapKeys As New List(Of Object)
    Private m_MapCell As Point
    Private m_Range As New CellRange(-1, -1, -1, -1)
    Private m_Syncing As Boolean
    ''' <summary>Set while the cursor is being moved in several steps, so the selection events come once.</summary>
    Private m_Moving As Boolean

    Public Event AfterEdit As RowColEventHandler
    Public Event BeforeEdit As RowColEventHandler
    Public Event CellButtonClick As RowColEventHandler
    Public Event AfterAddRow As RowColEventHandler
    Public Event CellChanged As RowColEventHandler
    Public Event BeforeRowColChange As RangeEventHandler
    Public Event AfterSelChange As RangeEventHandler
    Public Event SelChange As EventHandler
    Public Event EnterCell As EventHandler
    Public Event ChangeEdit As EventHandler

    Public Sub New()
        VirtualMode = True
        AllowUserToAddRows = False
        AllowUserToDeleteRows = False
        AllowUserToResizeRows = False
        MyBase.AutoGenerateColumns = False
        RowHeadersWidth = 20
        m_Rows = New RowCollection(Me)
        m_Cols = New ColumnCollection(Me)
        m_Styles = New CellStyleCollection(Me)
        SelectionMode = SelectionModeEnum.Default
        Bind(m_Unbound.DefaultView)
    End Sub

#Region "Data"

    Public Shadows ReadOnly Property Rows As RowCollection
        Get
            Return m_Rows
        End Get
    End Property

    Public ReadOnly Property Cols As ColumnCollection
        Get
            Return m_Cols
        End Get
    End Property

    Public ReadOnly Property Styles As CellStyleCollection
        Get
            Return m_Styles
        End Get
    End Property

    ''' <summary>Cell (row, col) in grid coordinates; row 0 of a grid with a header row is the captions.</summary>
    Default Public Shadows Property Item(ByVal row As Integer, ByVal col As Integer) As Object
        Get
            Return GetData(row, col)
        End Get
        Set(ByVal value As Object)
            SetData(row, col, value)
        End Set
    End Property

    Default Public Shadows Property Item(ByVal row As Integer, ByVal colName As String) As Object
        Get
            Return GetData(row, m_Cols.List.IndexOf(m_Cols(colName)))
        End Get
        Set(ByVal value As Object)
            SetData(row, m_Cols.List.IndexOf(m_Cols(colName)), value)
        End Set
    End Property

    ''' <summary>The DataTable or DataView shown, as it was set.</summary>
    Public Shadows Property DataSource As Object
        Get
            Return m_DataSource
        End Get
        Set(ByVal value As Object)
            If IsCurrentCellInEditMode Then EndEdit()
            ' Setting the same table again keeps the cursor where it was.
            Dim keep As Point = If(value IsNot Nothing AndAlso value Is m_DataSource, New Point(Col, Row), New Point(-1, -1))
            m_DataSource = value
            Dim view As DataView = TryCast(value, DataView)
            If view Is Nothing AndAlso TypeOf value Is DataTable Then view = DirectCast(value, DataTable).DefaultView
            If view Is Nothing Then
                m_Unbound.Rows.Clear()
                view = m_Unbound.DefaultView
            ElseIf AutoGenerateColumns Then
                m_Cols.Generate(view.Table)
            End If
            Bind(view)
            SyncColumns()
            If keep.Y >= 0 Then MoveTo(keep.Y, keep.X)
        End Set
    End Property

    Public Shadows Property AutoGenerateColumns As Boolean = True

    Public Property ColumnInfo As String
        Get
            Return m_ColumnInfo
        End Get
        Set(ByVal value As String)
            m_ColumnInfo = value
            m_Cols.Parse(value)
        End Set
    End Property

    Public Property StyleInfo As String
        Get
            Return m_StyleInfo
        End Get
        Set(ByVal value As String)
            m_StyleInfo = value
            For Each line As String In If(value, "").Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim kv() As String = line.Split("="c)
                If kv.Length = 2 AndAlso kv(0).Trim() = "Alternate.BackColor" Then AlternatingRowsDefaultCellStyle.BackColor = ColorTranslator.FromHtml(kv(1).Trim())
            Next
        End Set
    End Property

    Friend ReadOnly Property DataRowCount As Integer
        Get
            Return m_View.Count
        End Get
    End Property

    ''' <summary>The bound item of grid row <paramref name="row"/> (Row.DataSource).</summary>
    Friend Function RowItem(ByVal row As Integer) As Object
        If m_View Is m_Unbound.DefaultView Then Return Nothing
        Return ViewRow(row)
    End Function

    Private Function ViewRow(ByVal row As Integer) As DataRowView
        If row < 0 OrElse row >= m_Rows.Count Then Throw New IndexOutOfRangeException("Row " & row & " is out of range.")
        Dim i As Integer = row - m_Rows.Fixed
        If i < 0 OrElse i >= m_View.Count Then Return Nothing
        Return m_View(i)
    End Function

    Private Function GetData(ByVal row As Integer, ByVal col As Integer) As Object
        Dim c As Column = m_Cols(col)
        If row >= 0 AndAlso row < m_Rows.Fixed Then Return If(c.IsFixed, Nothing, c.Caption)
        Dim item As DataRowView = ViewRow(row)
        If item Is Nothing OrElse c.IsFixed Then Return Nothing
        If item.Row.Table.Columns.Contains(c.Name) Then Return item.Row(c.Name)
        Dim cells As Dictionary(Of Column, Object) = Nothing
        If m_Extra.TryGetValue(item.Row, cells) AndAlso cells.ContainsKey(c) Then Return cells(c)
        Return Nothing
    End Function

    ''' <summary>Writes a cell (through to the bound DataRow) and raises CellChanged when its value changed.</summary>
    Private Sub SetData(ByVal row As Integer, ByVal col As Integer, ByVal value As Object)
        Dim c As Column = m_Cols(col)
        If row >= 0 AndAlso row < m_Rows.Fixed Then
            If Not c.IsFixed Then c.Caption = Convert.ToString(value)
            Return
        End If
        Dim item As DataRowView = ViewRow(row)
        If item Is Nothing OrElse c.IsFixed Then Return
        Dim old As Object = GetData(row, col)
        Dim table As DataTable = item.Row.Table
        If table.Columns.Contains(c.Name) Then
            ' An empty text clears a cell of a non-text column.
            If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "" AndAlso table.Columns(c.Name).DataType IsNot GetType(String)) Then value = DBNull.Value
            item.Row(c.Name) = value
        Else
            If Not m_Extra.ContainsKey(item.Row) Then m_Extra(item.Row) = New Dictionary(Of Column, Object)
            m_Extra(item.Row)(c) = value
            Invalidate()
        End If
        If Not Object.Equals(old, GetData(row, col)) Then RaiseEvent CellChanged(Me, New RowColEventArgs(row, col))
    End Sub

    ''' <summary>Deletes data row <paramref name="row"/> (from the bound table); fixed rows and the new-row line stay.</summary>
    Public Sub RemoveItem(ByVal row As Integer)
        Dim item As DataRowView = ViewRow(row)
        If item Is Nothing Then Return
        m_Extra.Remove(item.Row)
        item.Delete()
    End Sub

    Friend Sub SetUnboundRowCount(ByVal count As Integer)
        If m_View IsNot m_Unbound.DefaultView Then Return
        While m_Unbound.Rows.Count < count
            m_Unbound.Rows.Add()
        End While
        While m_Unbound.Rows.Count > Math.Max(0, count)
            m_Extra.Remove(m_Unbound.Rows(m_Unbound.Rows.Count - 1))
            m_Unbound.Rows.RemoveAt(m_Unbound.Rows.Count - 1)
        End While
    End Sub

    Private Sub Bind(ByVal view As DataView)
        If m_View IsNot Nothing Then RemoveHandler m_View.ListChanged, AddressOf View_ListChanged
        m_View = view
        m_Extra.Clear()
        AddHandler m_View.ListChanged, AddressOf View_ListChanged
    End Sub

    Private Sub View_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        RefreshRows()
    End Sub

    ''' <summary>Rebuilds the DataGridView columns from Cols (after ColumnInfo, DataSource, Cols.Add, DataMap ...).</summary>
    Friend Sub SyncColumns()
        If m_View Is Nothing Then Return
        m_Syncing = True
        Try
            If IsCurrentCellInEditMode Then CancelEdit()
            Columns.Clear()
            RowHeadersVisible = m_Cols.Fixed > 0 AndAlso m_Cols(0).Visible
            For Each c As Column In m_Cols.List
                If c.IsFixed Then Continue For
                Dim bound As DataColumn = If(m_View.Table.Columns.Contains(c.Name), m_View.Table.Columns(c.Name), Nothing)
                Columns.Add(c.MakeView(c.IsCheck OrElse (bound IsNot Nothing AndAlso bound.DataType Is GetType(Boolean))))
            Next
            RefreshRows()
        Finally
            m_Syncing = False
        End Try
        m_Range = Selection
    End Sub

    Private Sub RefreshRows()
        Dim n As Integer = If(ColumnCount = 0, 0, m_View.Count + If(m_AllowAddNew, 1, 0))
        If RowCount <> n Then RowCount = n
        Invalidate()
    End Sub

    Protected Overrides Sub OnCellValueNeeded(ByVal e As DataGridViewCellValueEventArgs)
        MyBase.OnCellValueNeeded(e)
        If e.RowIndex >= m_View.Count Then Return
        Dim col As Integer = e.ColumnIndex + m_Cols.Fixed
        Dim value As Object = GetData(e.RowIndex + m_Rows.Fixed, col)
        If TypeOf Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
            e.Value = ToBoolean(value)
        ElseIf m_Cols(col).IsMapped Then
            e.Value = If(m_Cols(col).MapToValue(value), value)
        Else
            e.Value = value
        End If
    End Sub

    Protected Overrides Sub OnCellValuePushed(ByVal e As DataGridViewCellValueEventArgs)
        MyBase.OnCellValuePushed(e)
        StoreEdit(e.RowIndex, e.ColumnIndex, If(e.Value Is DBNull.Value, "", e.Value))
    End Sub

    ''' <summary>Stores an edited value; an edit on the new-row line first adds a row (AfterAddRow).</summary>
    Private Sub StoreEdit(ByVal rowIndex As Integer, ByVal columnIndex As Integer, ByVal value As Object)
        Dim row As Integer = rowIndex + m_Rows.Fixed
        Dim col As Integer = columnIndex + m_Cols.Fixed
        AddRowOnNewRowLine(rowIndex, columnIndex)
        Try
            SetData(row, col, value)
        Catch ex As Exception
            ' A text the column's type cannot hold leaves the cell as it was.
        End Try
    End Sub

    ''' <summary>On the new-row line, adds a row to the bound table first (AfterAddRow).</summary>
    Private Sub AddRowOnNewRowLine(ByVal rowIndex As Integer, ByVal columnIndex As Integer)
        If rowIndex < m_View.Count Then Return
        m_View.AddNew().EndEdit()
        RaiseEvent AfterAddRow(Me, New RowColEventArgs(rowIndex + m_Rows.Fixed, columnIndex + m_Cols.Fixed))
    End Sub

    Private Shared Function ToBoolean(ByVal value As Object) As Boolean
        If value Is Nothing OrElse value Is DBNull.Value OrElse Convert.ToString(value).Trim() = "" Then Return False
        Try
            Return CBool(value)
        Catch ex As InvalidCastException
            Return False
        End Try
    End Function

    ''' <summary>The grid binds nothing through the DataGridView; its rebind on a new binding context
    ''' (Mono runs one when a list control first asks the form for one) would move the cursor.</summary>
    Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
    End Sub

    Protected Overrides Sub OnDataError(ByVal displayErrorDialogIfNoHandler As Boolean, ByVal e As DataGridViewDataErrorEventArgs)
        e.ThrowException = False
        MyBase.OnDataError(False, e)
    End Sub

#End Region

#Region "Settings"

    Public Property AllowEditing As Boolean = True

    Public Property AllowAddNew As Boolean
        Get
            Return m_AllowAddNew
        End Get
        Set(ByVal value As Boolean)
            m_AllowAddNew = value
            RefreshRows()
        End Set
    End Property

    Public Property AllowSorting As AllowSortingEnum = AllowSortingEnum.SingleColumn
    Public Property AllowDragging As AllowDraggingEnum
    Public Property KeyActionEnter As KeyActionEnum
    Public Property ScrollOptions As ScrollFlags
    Public Property ShowSortPosition As ShowSortPositionEnum

    Public Shadows Property SelectionMode As SelectionModeEnum
        Get
            Return m_SelectionMode
        End Get
        Set(ByVal value As SelectionModeEnum)
            m_SelectionMode = value
            MyBase.SelectionMode = If(value = SelectionModeEnum.Default, DataGridViewSelectionMode.CellSelect, DataGridViewSelectionMode.FullRowSelect)
            MultiSelect = value <> SelectionModeEnum.Row
        End Set
    End Property

    Public Property ShowButtons As ShowButtonsEnum
        Get
            Return m_ShowButtons
        End Get
        Set(ByVal value As ShowButtonsEnum)
            m_ShowButtons = value
            Invalidate()
        End Set
    End Property

#End Region

#Region "Cursor and selection"

    ''' <summary>Row of the cursor cell, -1 when none.</summary>
    Public Property Row As Integer
        Get
            Return If(CurrentCell Is Nothing, -1, CurrentCell.RowIndex + m_Rows.Fixed)
        End Get
        Set(ByVal value As Integer)
            MoveTo(value, Col)
        End Set
    End Property

    ''' <summary>Column of the cursor cell, -1 when none.</summary>
    Public Property Col As Integer
        Get
            Return If(CurrentCell Is Nothing, -1, CurrentCell.ColumnIndex + m_Cols.Fixed)
        End Get
        Set(ByVal value As Integer)
            MoveTo(If(Row < 0, m_Rows.Fixed, Row), value)
        End Set
    End Property

    ''' <summary>The selection follows the cursor cell, so RowSel is Row.</summary>
    Public ReadOnly Property RowSel As Integer
        Get
            Return Row
        End Get
    End Property

    Public ReadOnly Property ColSel As Integer
        Get
            Return Col
        End Get
    End Property

    ''' <summary>The rows and columns spanned by the selected cells (the cursor cell when none).</summary>
    Public ReadOnly Property Selection As CellRange
        Get
            Dim r As New CellRange(Row, Col, Row, Col)
            If CurrentCell Is Nothing Then Return r
            For Each cell As DataGridViewCell In SelectedCells
                r.r1 = Math.Min(r.r1, cell.RowIndex + m_Rows.Fixed)
                r.r2 = Math.Max(r.r2, cell.RowIndex + m_Rows.Fixed)
                r.c1 = Math.Min(r.c1, cell.ColumnIndex + m_Cols.Fixed)
                r.c2 = Math.Max(r.c2, cell.ColumnIndex + m_Cols.Fixed)
            Next
            Return r
        End Get
    End Property

    Public Overloads Sub [Select](ByVal row As Integer, ByVal col As Integer)
        MoveTo(row, col)
    End Sub

    Public Overloads Sub [Select](ByVal row As Integer, ByVal col As Integer, ByVal show As Boolean)
        MoveTo(row, col)
    End Sub

    ''' <summary>Moves the cursor to (row, col); a negative row or col leaves no cell selected.</summary>
    Public Overloads Sub [Select](ByVal row As Integer, ByVal col As Integer, ByVal rowSel As Integer, ByVal colSel As Integer)
        If row < 0 OrElse col < 0 Then
            m_Moving = True
            Try
                CurrentCell = Nothing
                ClearSelection()
            Finally
                m_Moving = False
            End Try
            OnSelectionChanged(EventArgs.Empty)
        Else
            MoveTo(row, col)
        End If
    End Sub

    ''' <summary>Puts the cursor on grid cell (row, col), or the row's first shown cell when col is fixed or hidden.</summary>
    Private Sub MoveTo(ByVal row As Integer, ByVal col As Integer)
        Dim r As Integer = row - m_Rows.Fixed
        Dim c As Integer = col - m_Cols.Fixed
        If r < 0 OrElse r >= RowCount Then Return
        If c < 0 OrElse c >= ColumnCount OrElse Not Columns(c).Visible Then c = NextShownColumn(-1)
        If c < 0 Then Return
        m_Moving = True
        Try
            If CurrentCell Is Nothing OrElse CurrentCell.RowIndex <> r OrElse CurrentCell.ColumnIndex <> c Then
                CurrentCell = MyBase.Rows(r).Cells(c)
            End If
            ClearSelection()
            MyBase.Rows(r).Cells(c).Selected = True
            If MyBase.SelectionMode = DataGridViewSelectionMode.FullRowSelect Then MyBase.Rows(r).Selected = True
        Finally
            m_Moving = False
        End Try
        OnSelectionChanged(EventArgs.Empty)
    End Sub

    ''' <summary>Index of the first shown DataGridView column after <paramref name="index"/>, -1 when none.</summary>
    Private Function NextShownColumn(ByVal index As Integer) As Integer
        For i As Integer = index + 1 To ColumnCount - 1
            If Columns(i).Visible Then Return i
        Next
        Return -1
    End Function

    Public Shadows Function HitTest(ByVal x As Integer, ByVal y As Integer) As Global.C1.Win.C1FlexGrid.HitTestInfo
        Dim hit As DataGridView.HitTestInfo = MyBase.HitTest(x, y)
        If hit.Type = DataGridViewHitTestType.None Then Return New Global.C1.Win.C1FlexGrid.HitTestInfo(-1, -1)
        Return New Global.C1.Win.C1FlexGrid.HitTestInfo(If(hit.RowIndex < 0, 0, hit.RowIndex + m_Rows.Fixed), If(hit.ColumnIndex < 0, 0, hit.ColumnIndex + m_Cols.Fixed))
    End Function

    Protected Overrides Sub OnCellEnter(ByVal e As DataGridViewCellEventArgs)
        MyBase.OnCellEnter(e)
        If m_Syncing Then Return
        Dim r As Integer = e.RowIndex + m_Rows.Fixed
        Dim c As Integer = e.ColumnIndex + m_Cols.Fixed
        RaiseEvent BeforeRowColChange(Me, New RangeEventArgs(New CellRange(r, c, r, c)))
    End Sub

    Protected Overrides Sub OnCurrentCellChanged(ByVal e As EventArgs)
        MyBase.OnCurrentCellChanged(e)
        Invalidate()
        If m_Syncing OrElse CurrentCell Is Nothing Then Return
        RaiseEvent EnterCell(Me, EventArgs.Empty)
    End Sub

    Protected Overrides Sub OnSelectionChanged(ByVal e As EventArgs)
        MyBase.OnSelectionChanged(e)
        If m_Syncing OrElse m_Moving OrElse m_View Is Nothing Then Return
        m_Range = Selection
        RaiseEvent SelChange(Me, EventArgs.Empty)
        RaiseEvent AfterSelChange(Me, New RangeEventArgs(m_Range))
    End Sub

    Protected Overrides Sub OnColumnHeaderMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
        MyBase.OnColumnHeaderMouseClick(e)
        Dim name As String = m_Cols(e.ColumnIndex + m_Cols.Fixed).Name
        If AllowSorting = AllowSortingEnum.None OrElse m_View Is m_Unbound.DefaultView OrElse Not m_View.Table.Columns.Contains(name) Then Return
        Dim sort As String = "[" & name & "]"
        m_View.Sort = If(m_View.Sort = sort, sort & " DESC", sort)
    End Sub

#End Region

#Region "Editing"

    ''' <summary>The control editing the current cell, Nothing when no cell is being edited.</summary>
    Public ReadOnly Property Editor As Control
        Get
            If m_MapList IsNot Nothing AndAlso m_MapList.Visible Then Return m_MapList
            Return EditingControl
        End Get
    End Property

    Private Function CanEdit(ByVal c As Column) As Boolean
        Return AllowEditing AndAlso c.AllowEditing
    End Function

    Protected Overrides Sub OnCellBeginEdit(ByVal e As DataGridViewCellCancelEventArgs)
        Dim c As Column = m_Cols(e.ColumnIndex + m_Cols.Fixed)
        If Not CanEdit(c) OrElse c.ComboList = "..." Then
            e.Cancel = True
        Else
            Dim args As New RowColEventArgs(e.RowIndex + m_Rows.Fixed, e.ColumnIndex + m_Cols.Fixed)
            RaiseEvent BeforeEdit(Me, args)
            e.Cancel = args.Cancel
            If Not e.Cancel AndAlso c.IsMapped Then
                e.Cancel = True
                OpenMapList(e.RowIndex, e.ColumnIndex)
            End If
        End If
        MyBase.OnCellBeginEdit(e)
    End Sub

    ''' <summary>Opens the list of a DataMap column's values over the cell.</summary>
    Private Sub OpenMapList(ByVal rowIndex As Integer, ByVal columnIndex As Integer)
        If m_MapList Is Nothing Then
            m_MapList = New ComboBox()
            m_MapList.DropDownStyle = ComboBoxStyle.DropDownList
            Controls.Add(m_MapList)
        End If
        Dim c As Column = m_Cols(columnIndex + m_Cols.Fixed)
        Dim current As String = Convert.ToString(c.MapToValue(GetData(rowIndex + m_Rows.Fixed, columnIndex + m_Cols.Fixed)))
        m_MapList.Items.Clear()
        m_MapKeys.Clear()
        Dim en As IDictionaryEnumerator = c.DataMap.GetEnumerator()
        While en.MoveNext()
            m_MapKeys.Add(en.Key)
            m_MapList.Items.Add(Convert.ToString(en.Value))
        End While
        m_MapList.SelectedIndex = m_MapList.Items.IndexOf(current)
        m_MapCell = New Point(columnIndex, rowIndex)
        m_MapList.Bounds = GetCellDisplayRectangle(columnIndex, rowIndex, False)
        m_MapList.Visible = True
        m_MapList.Focus()
        m_MapList.DroppedDown = True
    End Sub

    ''' <summary>Closes the list, storing the picked value's key unless cancelled, and raises AfterEdit.</summary>
    Private Sub CloseMapList(ByVal store As Boolean)
        If Not m_MapList.Visible Then Return
        Dim hadFocus As Boolean = m_MapList.Focused
        m_MapList.Visible = False
        If store AndAlso m_MapList.SelectedIndex >= 0 Then StoreEdit(m_MapCell.Y, m_MapCell.X, m_MapKeys(m_MapList.SelectedIndex))
        If hadFocus Then Focus()
        RaiseEvent AfterEdit(Me, New RowColEventArgs(m_MapCell.Y + m_Rows.Fixed, m_MapCell.X + m_Cols.Fixed))
    End Sub

    Private Sub m_MapList_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles m_MapList.DropDownClosed
        CloseMapList(True)
    End Sub

    Private Sub m_MapList_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles m_MapList.Leave
        CloseMapList(True)
    End Sub

    Private Sub m_MapList_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles m_MapList.KeyDown
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Escape Then CloseMapList(e.KeyCode = Keys.Enter)
    End Sub

    Protected Overrides Sub OnCellEndEdit(ByVal e As DataGridViewCellEventArgs)
        MyBase.OnCellEndEdit(e)
        RaiseEvent AfterEdit(Me, New RowColEventArgs(e.RowIndex + m_Rows.Fixed, e.ColumnIndex + m_Cols.Fixed))
    End Sub

    ''' <summary>A check box takes its new state at once, as the grid's do.</summary>
    Protected Overrides Sub OnCellContentClick(ByVal e As DataGridViewCellEventArgs)
        MyBase.OnCellContentClick(e)
        If IsCurrentCellInEditMode AndAlso TypeOf CurrentCell Is DataGridViewCheckBoxCell Then EndEdit()
    End Sub

    Protected Overrides Sub OnEditingControlShowing(ByVal e As DataGridViewEditingControlShowingEventArgs)
        MyBase.OnEditingControlShowing(e)
        If e.Control Is Nothing OrElse e.Control Is m_Editor Then Return
        If m_Editor IsNot Nothing Then RemoveHandler m_Editor.TextChanged, AddressOf Editor_TextChanged
        m_Editor = e.Control
        AddHandler m_Editor.TextChanged, AddressOf Editor_TextChanged
    End Sub

    Private Sub Editor_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        If IsCurrentCellInEditMode Then RaiseEvent ChangeEdit(Me, EventArgs.Empty)
    End Sub

    ''' <summary>Enter with KeyActionEnter MoveAcrossOut: next cell across, then the next row, then out of the grid.</summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If keyData = Keys.Enter AndAlso KeyActionEnter = KeyActionEnum.MoveAcrossOut Then Return MoveAcross()
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        If e.KeyData = Keys.Enter AndAlso KeyActionEnter = KeyActionEnum.MoveAcrossOut Then Return MoveAcross()
        Return MyBase.ProcessDataGridViewKey(e)
    End Function

    Private Function MoveAcross() As Boolean
        EndEdit()
        Dim cell As DataGridViewCell = CurrentCell
        If cell IsNot Nothing Then
            Dim c As Integer = NextShownColumn(cell.ColumnIndex)
            If c >= 0 Then
                CurrentCell = MyBase.Rows(cell.RowIndex).Cells(c)
                Return True
            End If
            If cell.RowIndex + 1 < RowCount Then
                CurrentCell = MyBase.Rows(cell.RowIndex + 1).Cells(NextShownColumn(-1))
                Return True
            End If
        End If
        If FindForm() IsNot Nothing Then FindForm().SelectNextControl(Me, True, True, True, True)
        Return True
    End Function

#End Region

#Region "Cell buttons (ComboList ""..."", DataMap drop-down)"

    Private Function ShowsButton(ByVal rowIndex As Integer, ByVal columnIndex As Integer) As Boolean
        If rowIndex < 0 OrElse columnIndex < 0 Then Return False
        Dim c As Column = m_Cols(columnIndex + m_Cols.Fixed)
        If Not (c.HasButton OrElse c.IsMapped) OrElse Not CanEdit(c) Then Return False
        Return m_ShowButtons = ShowButtonsEnum.Always OrElse (CurrentCell IsNot Nothing AndAlso CurrentCell.RowIndex = rowIndex AndAlso CurrentCell.ColumnIndex = columnIndex)
    End Function

    Private Shared Function ButtonBounds(ByVal cell As Rectangle) As Rectangle
        Return New Rectangle(cell.Right - 18, cell.Top + 1, 17, cell.Height - 3)
    End Function

    Protected Overrides Sub OnCellPainting(ByVal e As DataGridViewCellPaintingEventArgs)
        MyBase.OnCellPainting(e)
        If e.Handled OrElse Not ShowsButton(e.RowIndex, e.ColumnIndex) Then Return
        e.Paint(e.ClipBounds, DataGridViewPaintParts.All)
        Dim r As Rectangle = ButtonBounds(e.CellBounds)
        If m_Cols(e.ColumnIndex + m_Cols.Fixed).IsMapped Then
            ControlPaint.DrawComboButton(e.Graphics, r, ButtonState.Normal)
        Else
            ControlPaint.DrawButton(e.Graphics, r, ButtonState.Normal)
            TextRenderer.DrawText(e.Graphics, "...", Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End If
        e.Handled = True
    End Sub

    Protected Overrides Sub OnCellMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
        MyBase.OnCellMouseClick(e)
        If Not ShowsButton(e.RowIndex, e.ColumnIndex) OrElse e.X < Columns(e.ColumnIndex).Width - 18 Then Return
        If m_Cols(e.ColumnIndex + m_Cols.Fixed).IsMapped Then
            BeginEdit(False)
        Else
            AddRowOnNewRowLine(e.RowIndex, e.ColumnIndex)
            RaiseEvent CellButtonClick(Me, New RowColEventArgs(e.RowIndex + m_Rows.Fixed, e.ColumnIndex + m_Cols.Fixed))
        End If
    End Sub

#End Region

End Class
