Namespace Controls

    ''' <summary>Date input; the screens read its Value as yyyy/MM/dd or eight digits yyyyMMdd.</summary>
    Public Class EditDate
        Inherits EditBase

        Public Property DateFormat As NH_DateTimeFormat

    End Class

End Namespace
