Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>
''' Frm420107M30P01V01_7 のテンプレート選択と画面のイベント（Frm_4.6・Frm_5.7 と同じ作り）
''' </summary>
Partial Public Class Frm420107M30P01V01_7
    Inherits BaseTempForm

    ''' <summary>
    ''' テンプレートを確かめる契機（ProcessMode1）と処理モード（ProcessMode）
    ''' </summary>
    Private Enum ProcessKbn
        ''' <summary>テンプレートを確かめない（選択・新規作成のほか）</summary>
        MODE_MAIN_TEMPLATE = 0
        ''' <summary>新規作成（登録）</summary>
        MODE_FREE_ADD = 1
        ''' <summary>テンプレートの選択（更新）</summary>
        MODE_USER_TEMPLATE = 2
    End Enum

    Private Sub Frm420107M30P01V01_7_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' 住所検索モジュール解放
        Z01I01V01.SearchJisBridge.ShrJIS_FinZip()
        Z01I01V01.SearchJisBridge.ShrJIS_FinJis()
        Z01I01V01.SearchJisBridge.ShrJIS_EndZip()
    End Sub

    ''' <summary>
    ''' The Alt test masks a single bit of KeyData, so Ctrl+Alt+A and Alt+Shift+A also toggle, while
    ''' plain A does nothing.
    ''' </summary>
    Private Sub Frm420107M30P01V01_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Alt+A で明細をすべて選択する／選択を外す
        If e.KeyCode = Keys.A AndAlso (e.KeyData And Keys.Alt) = Keys.Alt AndAlso Ucl420107M30P01V01_Value_171.chkSelectAll.Enabled Then
            ' The value is flipped rather than set, so pressing Alt+A a second time undoes the
            ' first press.
            Ucl420107M30P01V01_Value_171.chkSelectAll.Checked = Not Ucl420107M30P01V01_Value_171.chkSelectAll.Checked
            Ucl420107M30P01V01_Value_171.chkSelectAll.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only the tab at index 1 is blocked. Every other tab can still be selected while AcceptHeader
    ''' is False.
    ''' </summary>
    Private Sub TabControlEx1_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControlEx1.Selecting
        ' テンプレートが決まるまでキープのタブは開けない
        If Not AcceptHeader AndAlso e.TabPageIndex = 1 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub cmbTemplate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbTemplate.KeyDown
        ' Handled is reset for Left and Right only. Those two keys keep the combo's default
        ' handling even if an earlier handler claimed them.
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' テンプレートが選ばれたら読み込む
    ''' </summary>
    Private Sub cmbTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' An index of -1 means no list item is selected, so there is no template to load.
        If cmbTemplate.SelectedIndex = -1 Then
            Return
        End If
        CheckTemplate(ProcessKbn.MODE_USER_TEMPLATE)
    End Sub

    ''' <summary>
    ''' 新規テンプレート作成
    ''' </summary>
    Private Sub btnNewTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewTemplate.Click
        CheckTemplate(ProcessKbn.MODE_FREE_ADD)
    End Sub

    ''' <summary>
    ''' テンプレート名を確かめて読込み・新規作成する。ProcessMode1 は CheckItem のあいだだけ argMode。
    ''' </summary>
    Private Sub CheckTemplate(ByVal argMode As Integer)
        ' ProcessMode1 holds argMode only while CheckItem runs. Checks started elsewhere, such as
        ' after leaving the group code, then see MODE_MAIN_TEMPLATE.
        ProcessMode1 = argMode
        ' The check runs with IsEnterAction cleared, unlike checks started from a key press in the
        ' group code box.
        IsEnterAction = False
        If Not CheckItem(cmbTemplate) Then
            cmbTemplate.SetFocus()
        End If
        ' The reset runs whether CheckItem passed or failed.
        ProcessMode1 = ProcessKbn.MODE_MAIN_TEMPLATE
    End Sub

    Protected Overrides Sub Control_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' お届け先グループコードでのキー操作のあいだだけ IsEnterAction
        If sender Is Ucl420107M30P01V01_Value_141.txtTodoke_group_cd Then
            ' The flag is set before the base handler runs, so any check it starts sees True.
            IsEnterAction = True
        End If
        MyBase.Control_KeyDown(sender, e)
        ' The flag is cleared after the base handler returns, so later checks on other controls
        ' see False.
        IsEnterAction = False
    End Sub

    ''' <summary>
    ''' BeginInvoke queues the check, so it runs after this Leave handler has returned.
    ''' </summary>
    Private Sub Ucl420107M30P01V01_Value_14_txtTodoke_group_cd_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' フォーカスの移動が終わってから確かめる
        Ucl420107M30P01V01_Value_141.txtTodoke_group_cd.BeginInvoke(New MethodInvoker(
            Sub()
                CheckItem(Ucl420107M30P01V01_Value_141.txtTodoke_group_cd)
            End Sub))
    End Sub

    ''' <summary>
    ''' 発送予定日が入力されたときのチェック
    ''' </summary>
    Public Sub txtYmdChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only the shipping date box is checked, matched by Id, and only when its text has been
        ' edited.
        If CType(sender, IControlEx).Id = Ucl420107M30P01V01_Value_01_011.txtHaisoyoteidd_ymd.Id AndAlso Ucl420107M30P01V01_Value_01_011.IsTextChange Then
            ' The flag is cleared before checking, so a later event with no new edit skips the
            ' check.
            Ucl420107M30P01V01_Value_01_011.IsTextChange = False
            CheckItem(CType(sender, IControlEx))
        End If
    End Sub

End Class
