' Modal preview dialog that shows, in the frgPreviewList grid, a DataTable passed in by the
' caller. The constructor keeps the table, InitializeForm binds it to the grid after the base
' setup, and the OK button only closes the dialog with an OK result.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

''' <summary>
''' プレビュー画面
''' </summary>
Public Class Frm420107M05P01V01_S04
    Inherits BaseSubForm

#Region "定数、変数定義"
    ''' <summary>データソース（モジュールから渡されたプレビュー対象のデータソース）</summary>
    Private dataSource As System.Data.DataTable
#End Region

#Region "初期処理"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal argDataSource As System.Data.DataTable)

        ' The table is held in this field until InitializeForm sets it as the grid's data source.
        dataSource = argDataSource
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

    ''' <summary>
    ''' 子ウィンドウの初期位置を設定します。
    ''' </summary>
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
    End Sub

    ''' <summary>
    ''' フォームの初期処理
    ''' </summary>
    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()
        ClearControlsValue()

        'クリアボタンを使用可能にする
        m_Controls.Add(frgPreviewList)

        '親画面で選択されたデータをデータグリッドに設定
        frgPreviewList.DataSource = dataSource

    End Sub
#End Region

#Region "イベントハンドラ"
    ''' <summary>
    ''' 「OK」ボタン押下時
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' 親画面に戻る
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

End Class
