Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection
''' <summary>
''' (420107)内外面画像一覧　商品情報
''' </summary>
''' <remarks></remarks>
Partial Public Class ucl420107M30P01V01_Keep_07_01
    Inherits uclKeepGroupBoxBase

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' コントロールがロードされたときに発生するイベント
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub goirai_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ''終了
        If Me.DesignMode Then Exit Sub
    End Sub
    ''' <summary>
    ''' 全て保持するボタンクリック時
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub btnKeepAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        ' Only direct children are visited, and the exact-type check skips subclasses of
        ' ToggleButton. The Tag "all" test leaves btnKeepAll itself out.
        For Each c As Control In Me.Controls
            '選択グループ内にコントロールがToggleButtonならば
            If c.GetType.Equals(GetType(ToggleButton)) And _
                DBHelper.GetString(c.Tag) <> "all" Then
                '設定
                Dim t As ToggleButton = CType(c, ToggleButton)
                ' Every field button takes btnKeepAll's state at click time, so one click sets all
                ' six fields alike.
                t.ToggleState = Me.btnKeepAll.ToggleState
            End If
        Next
    End Sub
End Class
