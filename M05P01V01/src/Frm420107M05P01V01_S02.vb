''' <summary>
''' Modal sub-dialog that lets the user choose a form kind and a filter type, then returns both to
''' the caller. The constructor stores the input/output kind before the form initializes.
''' InitializeForm uses that kind, a flag read from T070UsrLinMst and
''' T070MemberFarDic.GetOptfixDatKbn to decide whether the filter combo leaves out code_no '2'.
''' showSubDialog blocks until OK or Cancel sets DialogResult, then copies the fields set by
''' btnOk_Click into its ByRef arguments.
''' </summary>
Public Class Frm420107M05P01V01_S02
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    '**********************************************************************************
    '機能　：　コンストラクタ
    '引数　：　==========
    '    　　　　(I)  argioKbn 1: 出力　2: 入力
    '　　　　  ==========
    '**********************************************************************************
    Private retFormKbn As String = String.Empty
    Private retFilterType As String = String.Empty
    Private gIoKbn As String = String.Empty
    Public Sub New(argioKbn As String)
        gIoKbn = argioKbn
        InitializeComponent()
    End Sub

    Protected Overrides Sub Initialize()
        MyBase.Initialize()
    End Sub

    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()

        ClearControlsValue()

        Dim drOps As DataRow
        ' Defaults to "0", so when no row is found the combo is restricted in output mode.
        Dim strTzikanGurptKbn = "0"
        drOps = jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070UsrLinMst.FindByPrimaryKey()

        If drOps IsNot Nothing Then
            strTzikanGurptKbn = Priralor.Connection.DBHelper.GetString(drOps.Item("tsuiseki_no_torikomi_flg"))
        End If

        Dim whereClause As String = String.Empty
        ' For example, if the flag is "0" and gIoKbn is "1", code_no '2' is excluded; if the flag
        ' is "1" and GetOptfixDatKbn is True, all items are listed; if gIoKbn is "2", the list is
        ' never filtered.
        If strTzikanGurptKbn.Equals("0") OrElse Not jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070MemberFarDic.GetOptfixDatKbn() Then
            If gIoKbn.Equals("1") Then
                whereClause = "AND code_no <> '2'"
            End If
        End If

        Me.cmbFilterType.SetItems(whereClause)

    End Sub

    Public Function showSubDialog(ByRef argFormKbn As String, ByRef argFilterType As String) As DialogResult

        Me.ShowDialog()
        '結果取得
        argFormKbn = Me.retFormKbn
        argFilterType = Me.retFilterType
        Return Me.DialogResult

    End Function

    '***********************************************************************************
    '機能　：　OKボタン処理　
    '引数　：　sender As System.Object　：　イベント発生元
    '　　　　　e As System.EventArgs　：　イベントデータを格納しているオブジェクト
    '戻り値：　None
    '***********************************************************************************
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' If neither radio is checked, retFormKbn keeps its earlier value, which starts empty.
        If Me.rdoSimpleEdit.Checked Then
            Me.retFormKbn = "1"
        ElseIf Me.rdoComplexEdit.Checked Then
            Me.retFormKbn = "2"
        End If
        Me.retFilterType = Me.cmbFilterType.SelectedValue.ToString.Trim
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    '***********************************************************************************
    '機能　：　キャンセルボタン処理　
    '引数　：　sender As System.Object　：　イベント発生元
    '　　　　　e As System.EventArgs　：　イベントデータを格納しているオブジェクト
    '戻り値：　None
    '***********************************************************************************
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The return fields are not changed here, so callers should check the returned
        ' DialogResult before using the ByRef values.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
