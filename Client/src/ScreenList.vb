''' <summary>
''' The screens of the client, by form ID. A screen part that comes into the build adds its line.
''' </summary>
Public Module ScreenList

    Public ReadOnly Screens As New List(Of ScreenEntry)

    Sub New()
        Screens.Add(New ScreenEntry("420107M26P01V01", M26P01V01.Frm420107M26P01V01.FORM_NM, Function() New M26P01V01.Frm420107M26P01V01()))
        Screens.Add(New ScreenEntry("420107M30P01V01", "入力テンプレート選択", Function() New M30P01V01.MainForm()))
        Screens.Add(New ScreenEntry("420107M04P01V01", M04P01V01.ArticleListForm.FORM_NM, Function() New M04P01V01.ArticleListForm()))
        Screens.Add(New ScreenEntry("420107C07P01V01", "媒体データ取込", Function() New C07P01V01.FrmUSB()))
        Screens.Add(New ScreenEntry("420107M05P01V01", M05P01V01.Frm420107M05P01V01_F01.FORM_NM, Function() New M05P01V01.Frm420107M05P01V01_F01()))
        Screens.Add(New ScreenEntry("420107M12P01V01", M12P01V01.Frm420107M12P01V01.FORM_NM, Function() New M12P01V01.Frm420107M12P01V01()))
    End Sub

    ''' <summary>The screen of the form ID, or Nothing when the client has none of that ID.</summary>
    Public Function Find(ByVal formID As String) As ScreenEntry
        Return Screens.FirstOrDefault(Function(s) s.FormID = formID)
    End Function

End Module
