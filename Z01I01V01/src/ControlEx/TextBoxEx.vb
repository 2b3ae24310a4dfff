' Home of the name Priralor.Connection.ControlEx.TextBoxEx, which M30P01V01 (Frm420107M30P01V01_3.5)
' casts the framework's EditText to. The framework's own
' Controls.TextBox derives from it, so those casts hold.
Namespace Global.Priralor.Connection.ControlEx

    Public Class TextBoxEx
        Inherits System.Windows.Forms.TextBox
    End Class

End Namespace
