' Cancel click calls Sub_Run_Cancel, disables the button against repeat clicks, then repaints and
' pumps pending messages.
Imports System
Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class Form2

    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        Sub_Run_Cancel()
        Button_Cancel.Enabled = False
        Update()
        My.Application.DoEvents()
    End Sub
End Class
