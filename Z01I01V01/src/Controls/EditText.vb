Namespace Controls

    ''' <summary>Text input. With AllowSpace False a text of spaces only counts as empty for IsRequired.</summary>
    Public Class EditText
        Inherits EditBase

        Public Property AllowSpace As Boolean

    End Class

End Namespace
