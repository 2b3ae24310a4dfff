''' <summary>
''' The screens of the client, by form ID. A screen part that comes into the build adds its line.
''' </summary>
Public Module ScreenList

    Public ReadOnly Screens As ScreenEntry() = {
        New ScreenEntry("420107M26P01V01", M26P01V01.Frm420107M26P01V01.FORM_NM, Function() New M26P01V01.Frm420107M26P01V01()),
        New ScreenEntry("420107M12P01V01", M12P01V01.Frm420107M12P01V01.FORM_NM, Function() New M12P01V01.Frm420107M12P01V01())
    }

    ''' <summary>The screen of the form ID, or Nothing when the client has none of that ID.</summary>
    Public Function Find(ByVal formID As String) As ScreenEntry
        Return Screens.FirstOrDefault(Function(s) s.FormID = formID)
    End Function

End Module
