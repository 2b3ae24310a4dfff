' A group box whose master toggle button copies its on/off state onto the other toggle buttons
' placed directly inside it.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports System.Windows.Forms
Imports Priralor.Connection

''' <summary>
'''ご依頼主ユーザーコントロールクラス
''' </summary>
''' <remarks></remarks>
Partial Public Class ucl420107M30P01V01_Keep_05_03
    Inherits uclKeepGroupBoxBase

    ''' <summary>
    ''' ロード時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'デザイナーモードなら抜ける
        If Me.DesignMode Then
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' とじ込み設定クリック時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnKeepAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        Dim ctl As Control
        ' Only the box's direct children are visited, so toggles nested inside a child container
        ' keep their own state.
        For Each ctl In Me.Controls
            ' GetType.Equals matches the exact ToggleButton type, so subclasses are skipped; a Tag
            ' of "all" excludes a button from the copy, and And always evaluates both sides.
            If ctl.GetType.Equals(GetType(ToggleButton)) And DBHelper.GetString(ctl.Tag) <> "all" Then
                CType(ctl, ToggleButton).ToggleState = Me.btnKeepAll.ToggleState
            End If
        Next
    End Sub
End Class
