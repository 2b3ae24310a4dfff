' Stand-in for a printer, the device the print service and the printer dialog need. On a machine
' with no printer installed (Mono here has none), this is the one printer offered, named
' FilePrinter, with two trays; what is printed on it (FilePrintDocument.PrintToFile) is written
' page by page as PNG images into print/ of the program's folder (bin/print/), each page with a
' line in print/print.log. Installed printers are used as they are.

''' <summary>The printers and trays to choose from, and the stand-in printer's output folder.</summary>
Public NotInheritable Class FilePrinter

    ''' <summary>The stand-in printer's name.</summary>
    Public Const Name As String = "FilePrinter"

    ''' <summary>bin/print/: the page images and print.log.</summary>
    Public Shared ReadOnly Property Folder As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "print")
        End Get
    End Property

    ''' <summary>The installed printers, or the stand-in when none is installed.</summary>
    Public Shared Function PrinterNames() As List(Of String)
        Dim names As List(Of String) = PrinterSettings.InstalledPrinters.Cast(Of String)().ToList()
        If names.Count = 0 Then names.Add(Name)
        Return names
    End Function

    ''' <summary>True when the printer is one installed on this machine (not the stand-in).</summary>
    Public Shared Function IsInstalled(ByVal printerName As String) As Boolean
        Return PrinterSettings.InstalledPrinters.Cast(Of String)().Contains(printerName)
    End Function

    ''' <summary>The trays of an installed printer, or the stand-in's (RawKind 257, 258).</summary>
    Public Shared Function PaperSources(ByVal printerName As String) As List(Of PaperSource)
        If IsInstalled(printerName) Then
            Return New PrinterSettings With {.PrinterName = printerName}.PaperSources.Cast(Of PaperSource)().ToList()
        End If
        Return New List(Of PaperSource) From {
            New PaperSource With {.RawKind = 257, .SourceName = "トレイ1"},
            New PaperSource With {.RawKind = 258, .SourceName = "トレイ2"}}
    End Function

End Class
