' Stand-in for a printer (see FilePrinter.vb): the part that prints a document on it.

''' <summary>A PrintDocument that can also be printed on the stand-in printer.</summary>
Public Class FilePrintDocument
    Inherits PrintDocument

    ''' <summary>A4 in hundredths of an inch, one pixel each.</summary>
    Private Shared ReadOnly PageBounds As New Rectangle(0, 0, 827, 1169)

    ''' <summary>
    ''' Prints the document's pages on the stand-in: each page is drawn on a white A4 image at
    ''' 100 dpi, saved as print/&lt;DocumentName&gt;_&lt;page&gt;.png, and logged in print/print.log as
    ''' "time, document, printer, tray, file" (tab separated).
    ''' </summary>
    Public Sub PrintToFile(ByVal printerName As String, ByVal tray As PaperSource)
        Directory.CreateDirectory(FilePrinter.Folder)
        Dim args As New PrintEventArgs()
        OnBeginPrint(args)
        If args.Cancel Then Return
        Dim page As Integer = 0
        Dim more As Boolean = True
        While more
            page += 1
            Dim file As String = Path.Combine(FilePrinter.Folder, DocumentName & "_" & page & ".png")
            Using image As New Bitmap(PageBounds.Width, PageBounds.Height)
                image.SetResolution(100, 100)
                Using g As Graphics = Graphics.FromImage(image)
                    g.Clear(Color.White)
                    Dim e As New PrintPageEventArgs(g, Rectangle.Inflate(PageBounds, -100, -100), PageBounds, DefaultPageSettings)
                    OnPrintPage(e)
                    more = e.HasMorePages AndAlso Not e.Cancel
                End Using
                image.Save(file, Imaging.ImageFormat.Png)
            End Using
            IO.File.AppendAllText(Path.Combine(FilePrinter.Folder, "print.log"),
                String.Join(vbTab, Now.ToString("yyyy/MM/dd HH:mm:ss"), DocumentName, printerName, If(tray Is Nothing, "", tray.SourceName), file) & vbLf)
        End While
        OnEndPrint(args)
    End Sub

End Class
