' Lets one keep-all toggle set the other toggle buttons on this control, copying its state to each
' one when it is clicked.
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Keep_02_01

#Region "コントロールの操作"

    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim DesignFlg As Boolean

        DesignFlg = Me.DesignMode

    End Sub

    '全て保持ボタン押下時
    Private Sub btnKeepAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeepAll.Click
        For Each ct As Control In Me.Controls
            ' Matches the exact type only, so subclasses and buttons inside nested containers are
            ' skipped, and any button whose Tag reads "all" is left unchanged.
            If (ct.GetType.Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton)) And DBHelper.GetString(ct.Tag) <> "all") Then
                Dim btn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton = ct
                btn.ToggleState = btnKeepAll.ToggleState
            End If
        Next
    End Sub

#End Region

End Class
