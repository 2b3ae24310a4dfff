Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01

''' <summary>
''' Print service. TestPrint prints a test page of a report form on the printer and tray set for
''' it in the printer settings (T070MstPrintrStg), its drawing shifted by the form's top and left
''' margins (mm). A printer not installed on this machine (under Mono there is none) is the
''' stand-in FilePrinter, which writes the page to bin/print/.
''' </summary>
Public Class Svc420107P01P01V02

    ''' <summary>The form's setting row being printed.</summary>
    Private m_Row As DataRow

    ''' <summary>The settings are read through the entities, on the shared DataAccess the caller hands in.</summary>
    Public Sub New(ByVal argDataAccess As DataAccess)
    End Sub

    ''' <summary>
    ''' Prints the test page of form argComprintNo / argComprintEdaNo of the login, as the print
    ''' job argMachineID_&lt;form&gt;_&lt;branch&gt;. Without a stored setting the default printer and
    ''' no margins are used.
    ''' </summary>
    Public Sub TestPrint(ByVal argMachineID As String, ByVal argComprintNo As String, ByVal argComprintEdaNo As String)
        Dim rows() As DataRow = Entity.T070MstPrintrStg.GetReportData().AsEnumerable() _
            .Where(Function(r) DBHelper.GetString(r("comprint_no")) = argComprintNo AndAlso DBHelper.GetString(r("comprint_eda_no")) = argComprintEdaNo).ToArray()
        If rows.Length = 0 Then
            Throw New ApplicationException("帳票 " & argComprintNo & "-" & argComprintEdaNo & " がありません。")
        End If
        m_Row = rows(0)

        Dim printerName As String = DBHelper.GetString(m_Row("printer_nm")).Trim()
        Dim tray As PaperSource = FilePrinter.FilePrinter.PaperSources(printerName) _
            .FirstOrDefault(Function(s) s.RawKind.ToString() = DBHelper.GetString(m_Row("tray_cd")).Trim())
        Using doc As New FilePrinter.FilePrintDocument With {.DocumentName = argMachineID & "_" & argComprintNo & "_" & argComprintEdaNo}
            AddHandler doc.PrintPage, AddressOf PrintTestPage
            If FilePrinter.FilePrinter.IsInstalled(printerName) Then
                doc.PrinterSettings.PrinterName = printerName
            ElseIf printerName <> String.Empty OrElse Not doc.PrinterSettings.IsValid Then
                doc.PrintToFile(If(printerName = String.Empty, FilePrinter.FilePrinter.Name, printerName), tray)
                Return
            End If
            If tray IsNot Nothing Then doc.DefaultPageSettings.PaperSource = tray
            doc.Print()
        End Using
    End Sub

    ''' <summary>
    ''' The test page: from the margins' origin a 5 mm black square, a frame and the form, printer,
    ''' tray and margins.
    ''' </summary>
    Private Sub PrintTestPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' The page unit of a printer's graphics: 1/100 inch.
        Const MM As Single = 100.0F / 25.4F
        Dim g As Graphics = e.Graphics
        g.TranslateTransform(CSng(DBHelper.GetDouble(m_Row("yohaku_left"))) * MM, CSng(DBHelper.GetDouble(m_Row("yohaku_top"))) * MM)
        g.FillRectangle(Brushes.Black, 0, 0, 5 * MM, 5 * MM)
        Using font As New Font(FontFamily.GenericSansSerif, 10.0F)
            g.DrawRectangle(Pens.Black, 0, 0, 150 * MM, 100 * MM)
            Dim lines() As String = {
                "テスト印刷",
                "帳票：" & DBHelper.GetString(m_Row("comprint_no")) & "-" & DBHelper.GetString(m_Row("comprint_eda_no")) & " " & DBHelper.GetString(m_Row("report_nm")),
                "プリンタ：" & DBHelper.GetString(m_Row("printer_nm")),
                "トレイ：" & DBHelper.GetString(m_Row("tray_nm")),
                "余白：上 " & DBHelper.GetString(m_Row("yohaku_top")) & " mm　左 " & DBHelper.GetString(m_Row("yohaku_left")) & " mm"}
            For i As Integer = 0 To lines.Length - 1
                g.DrawString(lines(i), font, Brushes.Black, 10 * MM, (10 + i * 8) * MM)
            Next
        End Using
        e.HasMorePages = False
    End Sub

End Class
