' Stand-in for ComponentOne's C1FlexGrid (C1.Win.C1FlexGrid): the enums, ranges, event args
' and styles the screens name. Only the members the code uses; see C1FlexGrid.vb.

Public Enum AllowDraggingEnum
    None
End Enum

Public Enum AllowSortingEnum
    None
    ''' <summary>A click on a column header sorts the bound view by that column.</summary>
    SingleColumn
End Enum

Public Enum KeyActionEnum
    ''' <summary>Enter moves down (the grid's own behaviour).</summary>
    MoveDown
    ''' <summary>Enter moves to the next cell of the row, then to the next row, and leaves the grid after the last cell.</summary>
    MoveAcrossOut
End Enum

Public Enum ScrollFlags
    None = 0
    DelayedScroll = 1
    AlwaysVisible = 2
End Enum

Public Enum SelectionModeEnum
    [Default]
    Row
    ListBox
End Enum

Public Enum ShowButtonsEnum
    WithFocus = 1
    Always = 2
End Enum

Public Enum ShowSortPositionEnum
    None
End Enum

Public Enum TextAlignEnum
    GeneralCenter
    CenterCenter
End Enum

''' <summary>A block of cells in grid coordinates (fixed rows and columns included).</summary>
Public Structure CellRange
    Public r1 As Integer
    Public c1 As Integer
    Public r2 As Integer
    Public c2 As Integer

    Friend Sub New(ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer)
        r1 = row1 : c1 = col1 : r2 = row2 : c2 = col2
    End Sub
End Structure

''' <summary>The grid cell under a point; Row 0 is the header row, -1 nothing.</summary>
Public Structure HitTestInfo
    Public ReadOnly Row As Integer
    Public ReadOnly Column As Integer

    Friend Sub New(ByVal r As Integer, ByVal c As Integer)
        Row = r : Column = c
    End Sub
End Structure

Public Class RowColEventArgs
    Inherits EventArgs

    Public ReadOnly Row As Integer
    Public ReadOnly Col As Integer
    Public Cancel As Boolean

    Friend Sub New(ByVal r As Integer, ByVal c As Integer)
        Row = r : Col = c
    End Sub
End Class

Public Class RangeEventArgs
    Inherits EventArgs

    Public ReadOnly NewRange As CellRange

    Friend Sub New(ByVal newR As CellRange)
        NewRange = newR
    End Sub
End Class

Public Delegate Sub RowColEventHandler(ByVal sender As Object, ByVal e As RowColEventArgs)
Public Delegate Sub RangeEventHandler(ByVal sender As Object, ByVal e As RangeEventArgs)

''' <summary>A named style of the grid; it wraps the DataGridView style it stands for.</summary>
Public Class CellStyle
    Private ReadOnly m_Grid As DataGridView
    Friend ReadOnly Style As DataGridViewCellStyle

    Friend Sub New(ByVal grid As DataGridView, ByVal style As DataGridViewCellStyle)
        m_Grid = grid
        Me.Style = style
    End Sub

    Public Property BackColor As Color
        Get
            Return Style.BackColor
        End Get
        Set(ByVal value As Color)
            Style.BackColor = value
            m_Grid.Invalidate()
        End Set
    End Property
End Class

Public Class CellStyleCollection
    Public ReadOnly Property Alternate As CellStyle

    Friend Sub New(ByVal grid As DataGridView)
        Alternate = New CellStyle(grid, grid.AlternatingRowsDefaultCellStyle)
    End Sub
End Class
