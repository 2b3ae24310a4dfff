' Frame control whose "keep all" toggle pushes its own state onto the frame's other toggle
' buttons; loading does no runtime setup.
Imports Priralor
Imports Priralor.Connection
Imports C1.Win.C1FlexGrid
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports System.Drawing.Printing
Imports System.Text
Imports jp.pelrora.LabelPrintClient.M11P01V01.CL
Imports jp.pelrora.LabelPrintClient.Z01I01V01.CL
Imports jp.pelrora.LabelPrintClient.M08P01V01.CL
''' <summary>
''' 郵便物宛名情報入力　フレームコントロール
''' </summary>
''' <remarks></remarks>
Partial Public Class ucl420107M30P01V01_Keep_07_03
    Inherits uclKeepGroupBoxBase



    ''' <summary>
    ''' イニシャライズ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' デザインモード判定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not DesignMode Then
        End If
    End Sub


    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        ' Only direct children of this control are visited, so toggles nested inside a panel or
        ' group box are not reached.
        For Each c As Control In MyClass.Controls
            ' The exact-type test skips subclasses of ToggleButton, and any button tagged "all" is
            ' left unchanged.
            If c.GetType().Equals(GetType(ToggleButton)) And DBHelper.GetString(c.Tag) <> "all" Then
                Dim tgl As ToggleButton = DirectCast(c, ToggleButton)
                ' Each matching toggle takes btnKeepAll's current state, so all of them switch on
                ' or off together.
                tgl.ToggleState = btnKeepAll.ToggleState
            End If
        Next
    End Sub
End Class
