' Stand-in for Excel's Worksheet/WorksheetClass, Range and XlCellType: cell reads of a sheet read by
' ClosedXML. Row and column numbers are 1-based as in Excel; a sheet has Excel's 1048576 x 16384 cells.
Public Class Worksheet
    Friend ReadOnly Sheet As ClosedXML.Excel.IXLWorksheet

    Public Sub New()
    End Sub

    Friend Sub New(ByVal sheet As ClosedXML.Excel.IXLWorksheet)
        Me.Sheet = sheet
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return Sheet.Name
        End Get
    End Property

    ''' <summary>All cells of the sheet; Cells(row, column) is one cell.</summary>
    Public ReadOnly Property Cells As Range
        Get
            Return New Excel.Range(Sheet, 1, 1, Excel.Range.MaxRow, Excel.Range.MaxColumn)
        End Get
    End Property

    ''' <summary>The cells of an address such as "A1" or "A1:C3".</summary>
    Public ReadOnly Property Range(ByVal Cell1 As Object) As Range
        Get
            Dim r As ClosedXML.Excel.IXLRangeAddress = Sheet.Range(CStr(Cell1)).RangeAddress
            Return New Range(Sheet, r.FirstAddress.RowNumber, r.FirstAddress.ColumnNumber, r.LastAddress.RowNumber, r.LastAddress.ColumnNumber)
        End Get
    End Property
End Class

Public Class WorksheetClass
    Inherits Worksheet
End Class

Public Enum XlCellType
    xlCellTypeLastCell = 11
End Enum

Public Class Range
    Friend Const MaxRow As Integer = 1048576
    Friend Const MaxColumn As Integer = 16384
    Private ReadOnly _sheet As ClosedXML.Excel.IXLWorksheet
    Private ReadOnly _row1, _col1, _row2, _col2 As Integer

    Friend Sub New(ByVal sheet As ClosedXML.Excel.IXLWorksheet, ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer)
        _sheet = sheet
        _row1 = row1 : _col1 = col1 : _row2 = row2 : _col2 = col2
    End Sub

    ''' <summary>The cell at (row, column) counted from the range's first cell.</summary>
    Default Public ReadOnly Property Item(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Range
        Get
            Dim r As Integer = _row1 + CInt(RowIndex) - 1, c As Integer = _col1 + CInt(ColumnIndex) - 1
            Return New Range(_sheet, r, c, r, c)
        End Get
    End Property

    Public ReadOnly Property Row As Integer
        Get
            Return _row1
        End Get
    End Property

    Public ReadOnly Property Column As Integer
        Get
            Return _col1
        End Get
    End Property

    ''' <summary>Number of cells.</summary>
    Public ReadOnly Property Count As Integer
        Get
            Return (_row2 - _row1 + 1) * (_col2 - _col1 + 1)
        End Get
    End Property

    ''' <summary>The columns of the range (its first row, so Count is the number of columns).</summary>
    Public ReadOnly Property Columns As Range
        Get
            Return New Range(_sheet, _row1, _col1, _row1, _col2)
        End Get
    End Property

    Public ReadOnly Property EntireRow As Range
        Get
            Return New Range(_sheet, _row1, 1, _row2, MaxColumn)
        End Get
    End Property

    ''' <summary>Value of the first cell: Nothing when empty, Double for numbers, else the text (or date, boolean).</summary>
    Public ReadOnly Property Value As Object
        Get
            Dim v As ClosedXML.Excel.XLCellValue = _sheet.Cell(_row1, _col1).Value
            If v.IsBlank Then Return Nothing
            If v.IsNumber Then Return v.GetNumber()
            If v.IsDateTime Then Return v.GetDateTime()
            If v.IsBoolean Then Return v.GetBoolean()
            Return v.ToString()
        End Get
    End Property

    ''' <summary>
    ''' Ctrl+Left from the first cell, whatever the direction (the client passes 1). Like Excel,
    ''' from a filled cell next to a filled one it goes to the end of that block, otherwise to the
    ''' next filled cell or the sheet's edge.
    ''' </summary>
    Public ReadOnly Property [End](ByVal Direction As Integer) As Range
        Get
            Dim c As Integer = _col1
            If c = 1 Then Return New Range(_sheet, _row1, c, _row1, c)
            Dim inBlock As Boolean = Filled(_row1, c) AndAlso Filled(_row1, c - 1)
            c -= 1
            Do While c > 1 AndAlso (If(inBlock, Filled(_row1, c - 1), Not Filled(_row1, c)))
                c -= 1
            Loop
            Return New Range(_sheet, _row1, c, _row1, c)
        End Get
    End Property

    ''' <summary>xlCellTypeLastCell: the cell at the last used row and the last used column.</summary>
    Public Function SpecialCells(ByVal Type As XlCellType) As Range
        Dim lastRow As ClosedXML.Excel.IXLRow = _sheet.LastRowUsed()
        Dim lastCol As ClosedXML.Excel.IXLColumn = _sheet.LastColumnUsed()
        Dim r As Integer = If(lastRow Is Nothing, 1, lastRow.RowNumber())
        Dim c As Integer = If(lastCol Is Nothing, 1, lastCol.ColumnNumber())
        Return New Range(_sheet, r, c, r, c)
    End Function

    Private Function Filled(ByVal r As Integer, ByVal c As Integer) As Boolean
        Return Not _sheet.Cell(r, c).IsEmpty()
    End Function
End Class
