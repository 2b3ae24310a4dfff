' Sets one toggle state on each control placed directly on this group box whose runtime type is
' exactly ToggleButton, so callers can switch them all with one call.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Public Class uclKeepGroupBoxBase

    Public Sub SetButtonToggleState(ByVal argToggleState As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState)
        Dim objControlA As Control
        For Each objControlA In Me.Controls
            ' An exact type match skips ToggleButton subclasses, and controls inside child
            ' containers are never reached.
            If objControlA.GetType.Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)) Then
                Dim targetControl As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton = DirectCast(objControlA, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)
                targetControl.ToggleState = argToggleState
            End If
        Next
    End Sub

End Class
