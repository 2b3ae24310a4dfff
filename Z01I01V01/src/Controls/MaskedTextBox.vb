Namespace Controls

    ''' <summary>The framework's masked text box, the base of MaskedEditText (screens cast to it).</summary>
    Public Class MaskedTextBox
        Inherits Global.Priralor.Connection.ControlEx.MaskedTextBoxEx
    End Class

End Namespace
