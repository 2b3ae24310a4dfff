Namespace Controls

    ''' <summary>Command button of the screens and of the function-key bar.</summary>
    Public Class FunctionButton
        Inherits ButtonBase
    End Class

End Namespace
