' Home of the name Priralor.Connection.ControlEx.ComboBoxEx, which M30P01V01 casts the
' framework's DropDown to. Controls.DropDown derives from it.
Namespace Global.Priralor.Connection.ControlEx

    Public Class ComboBoxEx
        Inherits System.Windows.Forms.ComboBox
    End Class

End Namespace
