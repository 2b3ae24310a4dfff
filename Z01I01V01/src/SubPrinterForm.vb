Imports System.Drawing.Printing

''' <summary>
''' プリンタ選択: picks a printer from the installed printers (the stand-in FilePrinter when none
''' is installed) and one of its trays; the first of each is chosen at the start.
''' </summary>
Public Class SubPrinterForm
    Inherits Form

    Private ReadOnly cboPrinter As New ComboBox With {.Name = "cboPrinter", .DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(90, 17), .Width = 260}
    Private ReadOnly cboTray As New ComboBox With {.Name = "cboTray", .DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(90, 52), .Width = 260, .DisplayMember = "SourceName"}

    Public Sub New()
        Dim btnOK As New Button With {.Text = "決定", .DialogResult = DialogResult.OK, .Location = New Point(180, 90)}
        Dim btnCancel As New Button With {.Text = "キャンセル", .DialogResult = DialogResult.Cancel, .Location = New Point(270, 90)}
        SetDialogFrame(Me, "プリンタ選択", btnCancel)
        Me.ClientSize = New Size(370, 130)
        Me.Controls.AddRange(New Control() {
            New Label With {.Text = "プリンタ", .AutoSize = True, .Location = New Point(15, 20)}, cboPrinter,
            New Label With {.Text = "トレイ", .AutoSize = True, .Location = New Point(15, 55)}, cboTray, btnOK, btnCancel})
        Me.AcceptButton = btnOK
        AddHandler cboPrinter.SelectedIndexChanged, AddressOf cboPrinter_SelectedIndexChanged
        cboPrinter.Items.AddRange(FilePrinter.FilePrinter.PrinterNames().ToArray())
        cboPrinter.SelectedIndex = 0
    End Sub

    Private Sub cboPrinter_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        cboTray.Items.Clear()
        cboTray.Items.AddRange(FilePrinter.FilePrinter.PaperSources(CStr(cboPrinter.SelectedItem)).ToArray())
        If cboTray.Items.Count > 0 Then cboTray.SelectedIndex = 0
    End Sub

    ''' <summary>Shows the dialog; on OK argRow is a new row of the chosen printer and tray (code RawKind, name SourceName).</summary>
    Public Function showSubDialog(ByRef argRow As Entity.T070MstPrintrStg.ProductRow) As DialogResult
        Dim result As DialogResult = Me.ShowDialog()
        If result = DialogResult.OK Then
            Dim tray As PaperSource = TryCast(cboTray.SelectedItem, PaperSource)
            argRow = New Entity.T070MstPrintrStg.ProductRow With {
                .printer_nm = CStr(cboPrinter.SelectedItem),
                .tray_cd = If(tray Is Nothing, String.Empty, tray.RawKind.ToString()),
                .tray_nm = If(tray Is Nothing, String.Empty, tray.SourceName)}
        End If
        Return result
    End Function

End Class
