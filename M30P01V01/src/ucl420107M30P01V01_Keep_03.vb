' Group box in which the keep-all toggle button sets every other toggle button directly inside the
' box to its own state. On each click, btnKeepAll's ToggleState is copied to each ToggleButton
' child whose Tag does not read as "all".
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01

Public Class ucl420107M30P01V01_Keep_03
    Inherits uclKeepGroupBoxBase

#Region "フィールド"

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "メソッド"

#Region "初期処理"

#End Region

#End Region

#Region "イベント"

    ''' <summary>
    ''' ロード時の処理（非表示）
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.DesignMode Then

        End If

    End Sub

    ''' <summary>
    ''' 全てを保持する・全てを保持しないボタン
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>内容</remarks>
    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        Dim ctrl As Control

        ' Only direct children of this box are visited, so toggle buttons inside nested containers
        ' keep their state.
        For Each ctrl In Me.Controls
            ' The exact type must match, so subclasses of ToggleButton are skipped, and buttons
            ' tagged "all" are excluded.
            If ctrl.GetType.Equals(GetType(Z01I01V01.Controls.ToggleButton)) _
            And Not DBHelper.GetString(ctrl.Tag) = "all" Then
                Dim toggleButton As Z01I01V01.Controls.ToggleButton = CType(ctrl, Z01I01V01.Controls.ToggleButton)
                ' If the click leaves btnKeepAll on, every matching button is turned on. If it
                ' leaves btnKeepAll off, they are all turned off.
                toggleButton.ToggleState = btnKeepAll.ToggleState
            End If
        Next

    End Sub

#End Region

End Class
