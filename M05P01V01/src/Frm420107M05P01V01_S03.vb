' Modal dialog that asks the user for an item count and hands it back to the caller. Execute shows
' the form with ShowDialog and returns -1 on Cancel or the entered count on OK. btnOk_Click checks
' the value first and rejects a blank or zero value, so an OK close carries a nonzero count.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

''' <summary>
''' 補助情報取込画面
''' </summary>
Public Class Frm420107M05P01V01_S03
    Inherits BaseSubForm

#Region "初期処理"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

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
        m_Controls.Add(txtCnt)
    End Sub
#End Region

#Region "処理"
    ''' <summary>
    ''' フォームの処理
    ''' </summary>
    Public Function Execute() As Integer
        Dim result As DialogResult
        result = ShowDialog()
        ' Cancel, whether from btnCancel or from closing the window, maps to -1, so callers must
        ' check for -1 before using the result as a count.
        If result = DialogResult.Cancel Then
            Return -1
        End If
        ' The text is converted to Integer on return, and it is read only after an OK close that
        ' passed the blank and zero check.
        Return Me.txtCnt.Text
    End Function

#End Region

#Region "イベント"
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If txtCnt.Value.ToString = String.Empty OrElse txtCnt.Value = 0 Then
            'エラーメッセージを表示し、処理を終了
            MessageBox.Show(MessageManger.GetMessage("E0742019030", "項目数"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Refocusing and leaving DialogResult unset keeps the modal dialog open so the user
            ' can correct the value.
            Me.txtCnt.Focus()
            Exit Sub
        End If
        ' Setting DialogResult closes the modal dialog and makes ShowDialog in Execute return OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

#End Region

End Class
