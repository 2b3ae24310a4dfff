' Stand-in for ComponentOne's C1FlexGrid (C1.Win.C1FlexGrid): rows, columns and their
' collections. Indexes count the fixed rows/columns, as the grid's own do; see C1FlexGrid.vb.

Public MustInherit Class RowCol
    Public Overridable Property AllowEditing As Boolean = True

    ''' <summary>Codes (keys) stored in the cells, shown and picked as their values.</summary>
    Public Overridable Property DataMap As IDictionary
End Class

''' <summary>A grid row: its cells by column index or name, and the bound item behind it.</summary>
Public Class Row
    Inherits RowCol

    Private ReadOnly m_Grid As C1FlexGrid
    Private ReadOnly m_Index As Integer

    Friend Sub New(ByVal grid As C1FlexGrid, ByVal index As Integer)
        m_Grid = grid
        m_Index = index
    End Sub

    Default Public Property Item(ByVal col As Integer) As Object
        Get
            Return m_Grid(m_Index, col)
        End Get
        Set(ByVal value As Object)
            m_Grid(m_Index, col) = value
        End Set
    End Property

    Default Public Property Item(ByVal colName As String) As Object
        Get
            Return m_Grid(m_Index, colName)
        End Get
        Set(ByVal value As Object)
            m_Grid(m_Index, colName) = value
        End Set
    End Property

    ''' <summary>The DataRowView shown in this row; Nothing for fixed rows, the new-row line and unbound grids.</summary>
    Public ReadOnly Property DataSource As Object
        Get
            Return m_Grid.RowItem(m_Index)
        End Get
    End Property
End Class

''' <summary>A grid column. Column 0 (when the grid has a fixed column) is the row-header column.</summary>
Public Class Column
    Inherits RowCol

    Private ReadOnly m_Grid As C1FlexGrid
    Friend ReadOnly IsFixed As Boolean
    Friend IsCheck As Boolean
    Friend View As DataGridViewColumn
    Private m_Name As String = ""
    Private m_Caption As String = ""
    Private m_Width As Integer
    Private m_Visible As Boolean = True
    Private m_AllowResizing As Boolean = True
    Private m_ComboList As String
    Private m_TextAlign As TextAlignEnum

    Friend Sub New(ByVal grid As C1FlexGrid, ByVal width As Integer, Optional ByVal fixedCol As Boolean = False)
        m_Grid = grid
        m_Width = width
        IsFixed = fixedCol
    End Sub

    Public Property Name As String
        Get
            Return m_Name
        End Get
        Set(ByVal value As String)
            m_Name = If(value, "")
            m_Grid.Invalidate()
        End Set
    End Property

    Public Property Caption As String
        Get
            Return m_Caption
        End Get
        Set(ByVal value As String)
            m_Caption = If(value, "")
            If View IsNot Nothing Then View.HeaderText = m_Caption
        End Set
    End Property

    Public Property Width As Integer
        Get
            If IsFixed Then Return m_Grid.RowHeadersWidth
            If View IsNot Nothing Then m_Width = View.Width
            Return m_Width
        End Get
        Set(ByVal value As Integer)
            m_Width = value
            If IsFixed Then m_Grid.RowHeadersWidth = Math.Max(4, value)
            If View IsNot Nothing Then View.Width = Math.Max(View.MinimumWidth, value)
        End Set
    End Property

    Public Property WidthDisplay As Integer
        Get
            ' WidthDisplay is only Width here. In C1FlexGrid it is the width actually shown, which
            ' differs from Width when Width is left at its default.
            Return Width
        End Get
        Set(ByVal value As Integer)
            Width = value
        End Set
    End Property

    Public Property Visible As Boolean
        Get
            Return m_Visible
        End Get
        Set(ByVal value As Boolean)
            m_Visible = value
            If IsFixed Then m_Grid.RowHeadersVisible = value
            If View IsNot Nothing Then View.Visible = value
        End Set
    End Property

    Public Property AllowResizing As Boolean
        Get
            Return m_AllowResizing
        End Get
        Set(ByVal value As Boolean)
            m_AllowResizing = value
            If View IsNot Nothing Then View.Resizable = If(value, DataGridViewTriState.True, DataGridViewTriState.False)
        End Set
    End Property

    ''' <summary>"..." gives the cells an ellipsis button (CellButtonClick) and no text editing;
    ''' "|..." the button and text editing.</summary>
    Public Property ComboList As String
        Get
            Return m_ComboList
        End Get
        Set(ByVal value As String)
            m_ComboList = value
            m_Grid.Invalidate()
        End Set
    End Property

    Public Property TextAlign As TextAlignEnum
        Get
            Return m_TextAlign
        End Get
        Set(ByVal value As TextAlignEnum)
            m_TextAlign = value
            ' Only CenterCenter changes the alignment in this stub, and any other value resets the
            ' column to the DataGridView default. C1FlexGrid applies each TextAlignEnum value to
            ' the cells.
            If View IsNot Nothing Then View.DefaultCellStyle.Alignment = If(value = TextAlignEnum.CenterCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.NotSet)
        End Set
    End Property

    Public Overrides Property DataMap As IDictionary
        Get
            Return MyBase.DataMap
        End Get
        Set(ByVal value As IDictionary)
            MyBase.DataMap = value
            m_Grid.SyncColumns()
        End Set
    End Property

    Friend ReadOnly Property HasButton As Boolean
        Get
            Return m_ComboList IsNot Nothing AndAlso m_ComboList.EndsWith("...")
        End Get
    End Property

    Friend ReadOnly Property IsMapped As Boolean
        Get
            Return DataMap IsNot Nothing AndAlso Not TypeOf View Is DataGridViewCheckBoxColumn
        End Get
    End Property

    ''' <summary>The shown text of a stored code, or Nothing when the map lacks it.</summary>
    Friend Function MapToValue(ByVal key As Object) As Object
        Dim en As IDictionaryEnumerator = DataMap.GetEnumerator()
        While en.MoveNext()
            If Convert.ToString(en.Key) = Convert.ToString(key) Then Return en.Value
        End While
        Return Nothing
    End Function

    ''' <summary>A new DataGridView column showing this one.</summary>
    Friend Function MakeView(ByVal check As Boolean) As DataGridViewColumn
        If View IsNot Nothing Then m_Width = View.Width
        ' A DataMap column is a text column showing the values; the grid opens its own list to pick one.
        View = If(check, DirectCast(New DataGridViewCheckBoxColumn(), DataGridViewColumn), New DataGridViewTextBoxColumn())
        View.SortMode = DataGridViewColumnSortMode.NotSortable
        View.HeaderText = m_Caption
        View.Width = Math.Max(View.MinimumWidth, m_Width)
        View.Visible = m_Visible
        AllowResizing = m_AllowResizing
        TextAlign = m_TextAlign
        Return View
    End Function
End Class

Public Class RowCollection
    Private ReadOnly m_Grid As C1FlexGrid
    Private m_Fixed As Integer = 1

    Friend Sub New(ByVal grid As C1FlexGrid)
        m_Grid = grid
    End Sub

    ''' <summary>Fixed rows + data rows + the new-row line when AllowAddNew. Setting it sizes an unbound grid.</summary>
    Public Property Count As Integer
        Get
            Return m_Fixed + m_Grid.DataRowCount + If(m_Grid.AllowAddNew, 1, 0)
        End Get
        Set(ByVal value As Integer)
            m_Grid.SetUnboundRowCount(value - m_Fixed)
        End Set
    End Property

    ''' <summary>Number of header rows: 1 (the column captions) or 0.</summary>
    Public Property Fixed As Integer
        Get
            Return m_Fixed
        End Get
        Set(ByVal value As Integer)
            ' C1FlexGrid accepts any number of fixed rows, but this stub keeps Fixed at 0 or 1, so
            ' a larger value gives one header row and a negative one gives none.
            m_Fixed = Math.Min(1, Math.Max(0, value))
            m_Grid.ColumnHeadersVisible = m_Fixed > 0
            ' Without column headers Mono gives row 0 a top border, and its text then no longer fits the
            ' row; cells keep only their right and bottom borders.
            m_Grid.AdvancedCellBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.None
            m_Grid.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        End Set
    End Property

    Public Property DefaultSize As Integer
        Get
            Return m_Grid.RowTemplate.Height
        End Get
        Set(ByVal value As Integer)
            m_Grid.RowTemplate.Height = value
        End Set
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As Row
        Get
            If index < 0 OrElse index >= Count Then Throw New IndexOutOfRangeException("Row " & index & " is out of range.")
            Return New Row(m_Grid, index)
        End Get
    End Property

    Public Sub Remove(ByVal index As Integer)
        m_Grid.RemoveItem(index)
    End Sub
End Class

Public Class ColumnCollection
    Private ReadOnly m_Grid As C1FlexGrid
    Friend ReadOnly List As New List(Of Column)

    Friend Sub New(ByVal grid As C1FlexGrid)
        m_Grid = grid
        List.Add(New Column(grid, 20, True))
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return List.Count
        End Get
    End Property

    Friend ReadOnly Property Fixed As Integer
        Get
            Return If(List.Count > 0 AndAlso List(0).IsFixed, 1, 0)
        End Get
    End Property

    ''' <summary>Width given to new columns.</summary>
    Public Property DefaultSize As Integer = 75

    Default Public ReadOnly Property Item(ByVal index As Integer) As Column
        Get
            Return List(index)
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal name As String) As Column
        Get
            Dim col As Column = List.Find(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) AndAlso Not c.IsFixed)
            If col Is Nothing Then Throw New ArgumentException("The grid has no column named '" & name & "'.")
            Return col
        End Get
    End Property

    Public Function Add() As Column
        Dim col As New Column(m_Grid, DefaultSize)
        List.Add(col)
        m_Grid.SyncColumns()
        Return col
    End Function

    Public Sub RemoveRange(ByVal index As Integer, ByVal count As Integer)
        List.RemoveRange(index, count)
        m_Grid.SyncColumns()
    End Sub

    ''' <summary>Reads the ColumnInfo lines (format at the top of C1FlexGrid.vb).</summary>
    Friend Sub Parse(ByVal info As String)
        List.Clear()
        Dim fixedCol As New Column(m_Grid, 20, True)
        List.Add(fixedCol)
        For Each line As String In If(info, "").Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim f() As String = (line & "|||").Split("|"c)
            If f(0).Trim() = "" Then Continue For
            If f(0).Trim() = "Fixed" Then
                If f(1).Trim() = "0" Then List.Remove(fixedCol)
                If f(2).Trim() <> "" Then fixedCol.Width = CInt(f(2))
                Continue For
            End If
            Dim col As New Column(m_Grid, If(f(2).Trim() = "", DefaultSize, CInt(f(2))))
            col.Name = f(0).Trim()
            col.Caption = If(f(1).Trim() = "", col.Name, f(1).Trim())
            Dim flags() As String = f(3).ToLowerInvariant().Split({" "c, ","c}, StringSplitOptions.RemoveEmptyEntries)
            col.Visible = Not flags.Contains("hidden")
            col.AllowEditing = Not flags.Contains("readonly")
            col.IsCheck = flags.Contains("check")
            List.Add(col)
        Next
        m_Grid.SyncColumns()
    End Sub

    ''' <summary>One column per DataColumn, keeping the settings of columns already named so.</summary>
    Friend Sub Generate(ByVal table As DataTable)
        Dim old As New List(Of Column)(List)
        List.RemoveAll(Function(c) Not c.IsFixed)
        For Each dc As DataColumn In table.Columns
            Dim col As Column = old.Find(Function(c) String.Equals(c.Name, dc.ColumnName, StringComparison.OrdinalIgnoreCase) AndAlso Not c.IsFixed)
            If col Is Nothing Then
                col = New Column(m_Grid, DefaultSize)
                col.Name = dc.ColumnName
                col.Caption = dc.ColumnName
            End If
            List.Add(col)
        Next
    End Sub
End Class
