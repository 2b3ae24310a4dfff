' Handles the submit and cancel buttons of a template input form. Submit first checks the group
' selection, then asks for confirmation when confirmation messages are enabled. It then inserts
' when ProcessMode is 1 or updates when it is 2 through service, and clears the screen only if
' that call returns True.
Option Explicit On

Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlClient

Imports jp.pelrora.LabelPrintClient
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Partial Public Class Frm420107M30P01V01_4
    Inherits BaseTempForm

#Region "Field"

#End Region

#Region "Event"

    ''' <summary>
    ''' btnSubmitクリックイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        'グループ選択数チェック
        If Not CheckGroup() Then
            ' A failed group check stops here, before any prompt or save.
            Return
        End If
        ' Stays False for any mode other than 1 or 2 while prompts are on, so nothing is saved in
        ' that case.
        Dim allowConfirm As Boolean = False

        '確認メッセージ表示
        If SystemContext.AllowConfirmMsg() Then
            Select Case ProcessMode
                Case 1
                    ' Only OK sets True; Cancel leaves it False and skips the save.
                    allowConfirm = MessageBox.Show(MessageManger.GetMessage("I0742010009", _
                                    New String() {"入力テンプレートデータ"}), _
                                                   "情報", _
                                                   MessageBoxButtons.OKCancel, _
                                                   MessageBoxIcon.Question) = DialogResult.OK
                    '変更の時確認するメッセージ
                Case 2
                    allowConfirm = MessageBox.Show(MessageManger.GetMessage("I0742010010", _
                                    New String() {"入力テンプレートデータ"}), _
                                                   "情報", _
                                                   MessageBoxButtons.OKCancel, _
                                                   MessageBoxIcon.Question) = DialogResult.OK
                Case Else
            End Select
        Else
            ' With prompts switched off, the save runs without asking.
            allowConfirm = True
        End If

        If allowConfirm Then

            ' Stays False for modes other than 1 or 2, so the screen is not cleared.
            Dim result As Boolean = False
            '操作モードで処理を分岐
            Select Case ProcessMode

                '追加処理
                Case 1
                    result = service.InsertData()
                    '更新処理
                Case 2
                    result = service.UpdateData()
            End Select

            '成功の時画面をクリアする
            If result Then
                ' Calls the clear handler directly with Nothing for sender and e, so that handler
                ' must not rely on them.
                Me.btnClear_Click(Nothing, Nothing)
            End If
        End If


    End Sub

    ''' <summary>
    ''' btnCancelクリックイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Closes the form without saving anything.
        Me.Close()

    End Sub

#End Region

End Class
