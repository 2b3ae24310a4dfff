Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

''' <summary>
''' Print service. TestPrint prints a test page of a report form on the printer and tray set for
''' it in the printer settings (T070MstPrintrStg), its drawing shifted by the form's top and left
''' margins (mm). A printer not installed on this machine (under Mono there is none) is the
''' stand-in FilePrinter, which writes the page to bin/print/.
''' </summary>
Public Class Svc420107P01P01V02

    Private ReadOnly m_DataAccess As DataAccess

    ''' <summary>The form's setting row being printed.</summary>
    Private m_Row As DataRow

    Public Sub New(ByVal argDataAccess As DataAccess)
        m_DataAccess = argDataAccess
    End Sub

    ''' <summary>
    ''' Prints the test page of form argComprintNo / argComprintEdaNo of the login, as the print
    ''' job argMachineID_&lt;form&gt;_&lt;branch&gt;. Without a stored setting the default printer and
    ''' no margins are used.
    ''' </summary>
    Public Sub TestPrint(ByVal argMachineID As String, ByVal argComprintNo As String, ByVal argComprintEdaNo As String)
        Dim dt As New DataTable()
        Using query As PreparedQuery = m_DataAccess.CreatePreparedQuery(
            "SELECT HR.comprint_no, HR.comprint_eda_no, HR.report_nm, PS.printer_nm, PS.tray_cd, PS.tray_nm, PS.yohaku_top, PS.yohaku_left" &
            " FROM T070SepDefLdgShtMstHer AS HR LEFT JOIN T070MstPrintrStg AS PS" &
            " ON PS.com_member_id = HR.com_member_id AND PS.com_pc_id = HR.com_pc_id" &
            " AND PS.login_group_id = HR.login_group_id AND PS.login_user_id = HR.login_user_id" &
            " AND PS.comprint_no = HR.comprint_no AND PS.comprint_eda_no = HR.comprint_eda_no" &
            " WHERE HR.com_member_id = :com_member_id AND HR.com_pc_id = :com_pc_id" &
            " AND HR.login_group_id = :login_group_id AND HR.login_user_id = :login_user_id" &
            " AND HR.comprint_no = :comprint_no AND HR.comprint_eda_no = :comprint_eda_no")
            query.SetString("com_member_id", SystemContext.ComMemberID)
            query.SetString("com_pc_id", SystemContext.ComPcID)
            query.SetString("login_group_id", SystemContext.LoginGroupID)
            query.SetString("login_user_id", SystemContext.LoginUserID)
            query.SetString("comprint_no", argComprintNo)
            query.SetInt("comprint_eda_no", DBHelper.GetInt(argComprintEdaNo))
            query.Fill(dt)
        End Using
        If dt.Rows.Count = 0 Then
            Throw New ApplicationException("帳票 " & argComprintNo & "-" & argComprintEdaNo & " がありません。")
        End If
        m_Row = dt.Rows(0)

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
