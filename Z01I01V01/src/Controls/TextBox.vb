Namespace Controls

    ''' <summary>The framework's text box, the base of its edit controls (screens cast EditText to it).</summary>
    Public Class TextBox
        Inherits Global.Priralor.Connection.ControlEx.TextBoxEx
    End Class

End Namespace
