' Mirrors the keep-all toggle's state onto the other toggle buttons placed directly on this
' control, so one click sets them all to keep or release together.
Imports Priralor
Imports Priralor.Connection.DBHelper
Imports System.Data.SqlClient
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Params
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Dac
Imports Priralor.Connection

Public Partial Class ucl420107M30P01V01_Keep_12

#Region "画面ロード"
    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim mode As Boolean = Me.DesignMode
    End Sub
#End Region

#Region "PG独自処理"

    ''' <summary>
    ''' 枠内を全て保持するボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnKeepAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        Dim cont As System.Windows.Forms.Control
        Dim tb As Z01I01V01.Controls.ToggleButton
        For Each cont In Me.Controls
            ' The exact type comparison means subclasses of ToggleButton, and toggles nested
            ' inside panels or other containers, are left alone; any control whose tag is "all" is
            ' skipped too.
            If cont.GetType().Equals(GetType(Z01I01V01.Controls.ToggleButton)) And GetString(cont.Tag) <> "all" Then
                tb = CType(cont, Z01I01V01.Controls.ToggleButton)
                tb.ToggleState = Me.btnKeepAll.ToggleState
            End If
        Next
    End Sub
#End Region
End Class
