Namespace Controls

    ''' <summary>
    ''' What every framework input control offers the base forms: an Id unique to the instance
    ''' (CheckItem overrides tell controls apart with Select Case argControl.Id), its value, its
    ''' clear group and SetFocus.
    ''' </summary>
    Public Interface IControlEx
        ReadOnly Property Id As String
        Property Value As Object
        Property Group As GroupKey
        Sub SetFocus()
    End Interface

End Namespace
