' A user control whose master toggle copies its on/off state onto every ToggleButton placed
' directly on it, except those tagged "all".
Option Strict On

Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Public Class ucl420107M30P01V01_Keep_08_02
  Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    If Me.DesignMode Then Exit Sub

  End Sub

  Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
    Dim c As System.Windows.Forms.Control
    For Each c In Me.Controls
      ' Exact type match, so ToggleButton subclasses and buttons nested inside child containers
      ' are left unchanged.
      If c.GetType.Equals(GetType(ToggleButton)) _
      And Priralor.Connection.DBHelper.GetString(c.Tag) <> "all" Then
        Dim tb As ToggleButton
        tb = CType(c, ToggleButton)
        tb.ToggleState = Me.btnKeepAll.ToggleState
      End If
    Next
  End Sub

End Class
