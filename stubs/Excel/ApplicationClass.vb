' Stand-in for Microsoft.Office.Interop.Excel.ApplicationClass (Excel's COM application object):
' no Excel process, the workbooks are read with ClosedXML. Only the members the client calls.
Public Class ApplicationClass
    Public Property Visible As Boolean
    Public Property DisplayAlerts As Boolean
    Public ReadOnly Property Workbooks As New Workbooks

    Public Sub Quit()
        Workbooks.Close()
    End Sub
End Class

' Stand-in for Excel's Workbooks collection: opens .xlsx files read-only.
Public Class Workbooks
    Private ReadOnly _opened As New List(Of Workbook)

    Public Function Open(ByVal Filename As String, Optional ByVal UpdateLinks As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing,
                         Optional ByVal Format As Object = Nothing, Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing,
                         Optional ByVal IgnoreReadOnlyRecommended As Object = Nothing, Optional ByVal Origin As Object = Nothing, Optional ByVal Delimiter As Object = Nothing,
                         Optional ByVal Editable As Object = Nothing, Optional ByVal Notify As Object = Nothing, Optional ByVal Converter As Object = Nothing,
                         Optional ByVal AddToMru As Object = Nothing, Optional ByVal Local As Object = Nothing, Optional ByVal CorruptLoad As Object = Nothing) As Workbook
        Dim book As New Workbook(New ClosedXML.Excel.XLWorkbook(Filename))
        _opened.Add(book)
        Return book
    End Function

    Public Sub Close()
        For Each book As Workbook In _opened.ToArray()
            book.Close()
        Next
        _opened.Clear()
    End Sub
End Class
