Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms

''' <summary>
''' The client's start (420107K01P01V01.exe). It opens the screen whose form ID is its first
''' argument; with none, or an argument that names no screen (such as the updater's result
''' fields), it lists the screens to pick one. When a screen closes with RetResult naming another
''' screen's form ID, that one opens next, until none is named.
''' </summary>
Public Module ClientMain

    <STAThread()>
    Public Sub Main(ByVal args As String())
        Application.EnableVisualStyles()
        If Not SystemContext.Initialize() Then Return
        Dim screen As ScreenEntry = ScreenList.Find(If(args.Length > 0, args(0), String.Empty))
        If screen Is Nothing Then screen = Pick()
        Do While screen IsNot Nothing
            screen = ShowScreen(screen)
        Loop
    End Sub

    ''' <summary>Shows the screen until it closes, and gives the screen it names next.</summary>
    Public Function ShowScreen(ByVal screen As ScreenEntry) As ScreenEntry
        Using frm As Form = screen.Create()
            frm.ShowDialog()
            Dim baseForm As BaseForm = TryCast(frm, BaseForm)
            If baseForm Is Nothing Then Return Nothing
            Return ScreenList.Find(baseForm.RetResult)
        End Using
    End Function

    ''' <summary>Lists the screens by form ID and name; Nothing when the list is closed.</summary>
    Private Function Pick() As ScreenEntry
        Using frm As New Form With {.Text = "420107K01P01V01", .StartPosition = FormStartPosition.CenterScreen, .Size = New Drawing.Size(420, 320)}
            Dim list As New ListBox With {.Dock = DockStyle.Fill}
            list.Items.AddRange(ScreenList.Screens.ToArray())
            Dim ok As New Button With {.Text = "OK", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.OK}
            AddHandler list.DoubleClick, Sub() frm.DialogResult = DialogResult.OK
            frm.Controls.Add(list)
            frm.Controls.Add(ok)
            frm.AcceptButton = ok
            If frm.ShowDialog() <> DialogResult.OK Then Return Nothing
            Return TryCast(list.SelectedItem, ScreenEntry)
        End Using
    End Function

End Module
