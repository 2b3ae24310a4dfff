' User control where the keep-all toggle copies its on/off state onto the ToggleButtons placed
' directly on it.
Imports jp.pelrora.LabelPrintClient.Z01I01V01 '3.2Add 20150807
Imports Priralor.Connection
Public Class ucl420107M30P01V01_Keep_06

#Region " フィールド/プロパティ "

#End Region

#Region " コンストラクタ/デストラクタ "
    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

    End Sub
#End Region

#Region " イベントハンドラ "
    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim _DesignMode As Boolean = Me.DesignMode

    End Sub
#End Region

#Region " メソッド "
    '全選択
    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        Dim ctrl As Windows.Forms.Control
        Dim btn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        For Each ctrl In Me.Controls
            ' Only exact ToggleButton types match, so subclasses are skipped, and buttons inside
            ' nested containers are not reached; the "all" tag excludes the master button itself.
            If ctrl.GetType.Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)) And DBHelper.GetString(ctrl.Tag) <> "all" Then
                btn = ctrl
                ' Setting the state copies the master's value rather than flipping it.
                btn.ToggleState = Me.btnKeepAll.ToggleState
            End If
        Next

    End Sub
#End Region

End Class
