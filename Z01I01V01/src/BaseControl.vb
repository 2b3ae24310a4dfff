''' <summary>
''' Base of the center-interface dialogs (C07P01V01 FrmUSB): a form whose long work runs inside a
''' WaitingForm. The WaitingForm calls ProcessWithWaitingForm once it is shown and
''' CancelWaitingForm when its cancel button is pressed.
''' </summary>
Public Class BaseControl
    Inherits Form

    Public Overridable Function ProcessWithWaitingForm(argWaitingForm As WaitingForm) As Boolean
        Return True
    End Function

    Public Overridable Sub CancelWaitingForm(argWaitingForm As WaitingForm)
    End Sub

End Class
