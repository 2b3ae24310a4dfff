' Stand-in for Excel's _Workbook/Workbook interfaces: a workbook read by ClosedXML, never saved.
Public Class _Workbook
    Protected _book As ClosedXML.Excel.XLWorkbook

    Public Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing, Optional ByVal RouteWorkbook As Object = Nothing)
        If _book IsNot Nothing Then _book.Dispose()
        _book = Nothing
    End Sub
End Class

Public Class Workbook
    Inherits _Workbook

    Friend Sub New(ByVal book As ClosedXML.Excel.XLWorkbook)
        _book = book
    End Sub

    ''' <summary>The worksheets in their order in the file.</summary>
    Public ReadOnly Property Sheets As Sheets
        Get
            Return New Sheets(_book.Worksheets.Select(Function(ws) New Worksheet(ws)).ToList())
        End Get
    End Property
End Class

' Stand-in for Excel's Sheets collection.
Public Class Sheets
    Implements IEnumerable

    Private ReadOnly _sheets As List(Of Worksheet)

    Friend Sub New(ByVal sheets As List(Of Worksheet))
        _sheets = sheets
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return _sheets.Count
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return _sheets.GetEnumerator()
    End Function
End Class
