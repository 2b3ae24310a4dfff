' Home of the name Priralor.Connection.ControlEx.MaskedTextBoxEx, which M30P01V01 casts the
' framework's MaskedEditText to. Controls.MaskedTextBox derives from it.
Namespace Global.Priralor.Connection.ControlEx

    Public Class MaskedTextBoxEx
        Inherits System.Windows.Forms.MaskedTextBox
    End Class

End Namespace
