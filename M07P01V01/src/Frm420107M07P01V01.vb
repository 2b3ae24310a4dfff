' Shows printer-setting rows in frgGrid so the user can assign a printer and tray to each row,
' edit top and left margins, save, and preview one row. The constructors run
' SystemContext.Initialize and only then create the service and function objects, so on failure
' both stay Nothing. InitializeForm has the service bind a DataTable to frgGrid.DataSource, then
' applies the saved column order and the printer-column button. Margin edits are range-checked in
' CheckGridItem. Modify asks for confirmation and calls service.UpdateData, which reads the rows
' back from the grid. Preview works only when exactly one row has 選択 set to "1".
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

''' <summary>
''' プリンタ設定画面
''' </summary>
Public Class Frm420107M07P01V01

#Region "Const"
    ''' <summary>
    ''' 画面ID
    ''' </summary>
    Public Const FORM_ID As String = "420107M07P01V01"

    ''' <summary>
    ''' プリンタ設定
    ''' </summary>
    Public Const FORM_NM As String = "プリンタ設定"
#End Region

#Region "メンバ変数"
    ''' <summary>サービス</summary>
    Private service As Svc420107M07P01V01 = Nothing
    ''' <summary>ファンクション</summary>
    Private fnc As Fnc420107M07P01V01 = Nothing
    ''' <summary>改ページ制御用変数</summary>
    Private NowPage As Integer = 0
    Private _al As New ArrayList


    ''' <summary>
    ''' 配達メールの振分区分コンボボックスの値
    ''' </summary>
    ''' <remarks>属性を宣言</remarks>
    Private _cmbHaitatsumail_kbn As Object

    Private Property cmbHaitatsumail_kbn() As Object
        Get
            Return _cmbHaitatsumail_kbn
        End Get
        Set(ByVal value As Object)
            _cmbHaitatsumail_kbn = value
        End Set
    End Property
#End Region


#Region "Public Constructor/Destructor"
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    Public Sub New()
        Call MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        Dim mode As String = "0"
        ' Index 0 of GetCommandLineArgs is the program path, so a first real argument only exists
        ' when the length is above 1.
        If Environment.GetCommandLineArgs().Length > 1 Then
            mode = Environment.GetCommandLineArgs()(1)
        End If

        ' ソリューション共通初期化
        If Not SystemContext.Initialize() Then
            'ログインフォームで初期化をしているため処理無し
            Return
        End If

        ' サービス作成
        service = New Svc420107M07P01V01(Me)
        ' ファクション作成
        fnc = New Fnc420107M07P01V01(Me)
    End Sub

    Public Sub New(ByVal mode As Integer)
        Call MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' ソリューション共通初期化
        If Not SystemContext.Initialize() Then
            'ログインフォームで初期化をしているため処理無し
            Return
        End If

        ' サービス作成
        service = New Svc420107M07P01V01(Me)
        ' ファクション作成
        fnc = New Fnc420107M07P01V01(Me)
    End Sub
#End Region

#Region "Protected Method"
    ''' <summary>
    ''' フォーム項目初期化処理
    ''' </summary>
    ''' <remarks>フォーム項目の初期化処理を行う</remarks>
    Protected Overrides Sub Initialize()
        ' The base Initialize runs first; the identity values below come from SystemContext, which
        ' the constructor has already initialized.
        MyBase.Initialize()

        Me.Text = FORM_NM

        FormID = FORM_ID
        Member = SystemContext.ComMemberID        ' 企業IDの設定
        GroupID = SystemContext.LoginGroupID       ' ログイングループIDの設定
        UserID = SystemContext.LoginUserID         ' ログインユーザIDの設定
        ProgramName = FORM_NM

        'フォーカス移動用に要素を追加
        m_Controls.Add(frgGrid)

    End Sub

    ''' <summary>
    ''' フォームを初期化
    ''' </summary>
    ''' <remarks>親クラスのメソッドをオーバーライドする</remarks>
    Protected Overrides Sub InitializeForm()
        ' 基本クラス呼び出し
        MyBase.InitializeForm()

        ' Noを０で明示的にセット
        MyBase.ClearControlsValue()

        ' サービスのデータセット処理を呼び出す
        service.SetPageData(fnc, NowPage)

        frgGrid.AllCheckBox = chkAll
        ' 初期化
        InitializeGrid()

        AddImage("margin_img", New Point(720, 38))
    End Sub


#End Region

#Region "Clear"
#End Region

#Region "Group"

    ''' <summary>
    ''' グリッドを初期化
    ''' </summary>
    Private Sub InitializeGrid()

        ' グリッドのユーザー設定順を行う
        Me.frgGrid.SortByTable(Me.FormID, Me.frgGrid.Name)

        Dim column As C1.Win.C1FlexGrid.Column = Nothing
        column = Me.frgGrid.Cols.Item("printer_nm")
        ' A C1FlexGrid ComboList of "..." gives the cell an ellipsis button, which raises the
        ' CellButtonClick event handled in frgGrid_CellButtonClick.
        column.ComboList = "..."

        ' Passing -1 for every bound leaves no cell selected when the form opens.
        Me.frgGrid.Select(-1, -1, -1, -1)
    End Sub

#End Region

#Region "Control  Method"

    ''' <summary>
    ''' グリッドの変更エンドイベント
    ''' </summary>
    Protected Overrides Function CheckGridItem(ByVal argGrid As Object, ByVal argRow As Integer, ByVal argCol As Integer) As Boolean

        ' Row 0 is the grid's header row, so it is accepted without checks.
        If argRow < 1 Then
            Return True
        End If

        Select Case Me.frgGrid.Cols.Item(argCol).Name
            Case "yohaku_top"
                'Double型整数、小数点含む5桁までをNumericTXに設定する
                Dim yohaku_top As Double
                ' A null cell counts as 0. The accepted range is -10.0 to 999.99, ends included:
                ' -10 passes, while -10.5 or 1000 fails.
                yohaku_top = Utility.Core.ReplaceNullValueAsDouble(Me.frgGrid.Rows(argRow).Item(argCol), 0)
                If (yohaku_top > 999.99) Or (yohaku_top < -10.0) Then
                    '領域2-F-016
                    MessageBox.Show(MessageManger.GetMessage("E0742019029"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Returning False here skips the base class check, so the edit is rejected.
                    Return False
                End If
            Case "yohaku_left"
                'Double型整数、小数点含む5桁までをNumericTXに設定する
                Dim yohaku_left As Double
                yohaku_left = Utility.Core.ReplaceNullValueAsDouble(Me.frgGrid.Rows(argRow).Item(argCol), 0)
                ' The left margin allows a lower bound of -18.0 instead of -10.0: -18 passes and
                ' -18.01 fails. It shows the same message ID as the top margin.
                If (yohaku_left > 999.99) Or (yohaku_left < -18.0) Then
                    '領域2-F-020
                    MessageBox.Show(MessageManger.GetMessage("E0742019029"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
        End Select
        ' The base check runs only for columns other than the two margin columns, or when the
        ' margin value is in range.
        Return MyBase.CheckGridItem(argGrid, argRow, argCol)
    End Function

    Private Sub frgGrid_CellButtonClick(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.CellButtonClick
        If e.Row < 1 Then
            Return
        End If

        ' Only the printer_nm column reacts. On OK the chosen printer name, tray code and tray
        ' name are written through the row's DataRowView into the bound DataTable, which is where
        ' GetGridData later reads them.
        Select Case Me.frgGrid.Cols.Item(e.Col).Name
            Case "printer_nm"
                Dim frm As SubPrinterForm = New SubPrinterForm
                Dim r As Entity.T070MstPrintrStg.ProductRow = Nothing
                If frm.showSubDialog(r) = DialogResult.OK Then
                    CType(Me.frgGrid.Rows(e.Row).DataSource, DataRowView)("printer_nm") = r.printer_nm
                    CType(Me.frgGrid.Rows(e.Row).DataSource, DataRowView)("tray_cd") = r.tray_cd
                    CType(Me.frgGrid.Rows(e.Row).DataSource, DataRowView)("tray_nm") = r.tray_nm
                End If
        End Select
    End Sub

#End Region

#Region "Modify/Delete/Insert"
    ''' <summary>
    ''' 登録
    ''' </summary>
    Public Sub Modify()
        ' 権限チェック
        If Not CheckGroup() Then
            ' Without group permission nothing is saved and no message is shown here.
            Return
        End If

        Dim ret As Boolean = False

        ' 設定に応じて終了前の確認メッセージを表示
        If SystemContext.AllowConfirmMsg Then
            ' ret becomes True only when the user clicks OK. When AllowConfirmMsg is off, the save
            ' goes ahead without asking.
            ret = (MessageBox.Show(MessageManger.GetMessage("I0742010009", "プリンター設定"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK)
        Else
            ret = True
        End If

        If ret Then
            ' 更新処理        
            service.UpdateData()
        End If
    End Sub

#End Region


#Region "検索"

    '■■■２−Ｆ−００１

    ''' <summary>
    ''' ２−Ｆ−００１
    ''' </summary>
    Public Sub PrinterSearch()
        'グリッドデータ
        Dim dt As DataTable = DirectCast(Me.frgGrid.DataSource, DataTable)

        ' Bulk assignment: a single dialog choice is copied to every row whose 選択 equals 1. Rows
        ' that are not selected keep their values.
        Dim frm As SubPrinterForm = New SubPrinterForm
        Dim r As jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070MstPrintrStg.ProductRow
        r = New jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070MstPrintrStg.ProductRow

        If frm.showSubDialog(r) = DialogResult.OK Then
            For Each dr As DataRow In dt.Rows
                '行の選択値が"1"の時
                If dr("選択") = 1 Then
                    ' dt is the grid's DataSource itself, so these writes show up in the grid and
                    ' in the next save.
                    dr("printer_nm") = r.printer_nm
                    dr("tray_cd") = r.tray_cd
                    dr("tray_nm") = r.tray_nm
                End If
            Next
        End If

    End Sub

#End Region

#Region "すべて選択する"
    Private Sub chkAll_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkAll.CheckedChanged

    End Sub
#End Region

#Region "列変更"
    ''' <summary>
    ''' 列変更
    ''' </summary>
    Public Sub DisplayColumnChange()
        ' The dialog receives the form ID and the grid. On OK, SortByTable is called again so the
        ' saved column layout takes effect at once.
        Dim frm As New SubDispColumnChange(FormID, Me.frgGrid)
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' グリッドのユーザー設定変更を行う
            Me.frgGrid.SortByTable(Me.FormID, Me.frgGrid.Name)
        End If
    End Sub

#End Region

#Region "preview"
    ''' <summary>
    ''' プリント
    ''' </summary>
    Public Sub Preview()

        ' When the grid is not bound to a DataTable, Preview does nothing.
        If TypeOf (Me.frgGrid.DataSource) Is DataTable Then
            Dim dt As DataTable = Me.frgGrid.DataSource

            ' The selection flag is compared as trimmed text. A value of " 1" counts as selected,
            ' but a null or any other value does not.
            Dim row As EnumerableRowCollection(Of DataRow) = dt.AsEnumerable().Where(Function(r) r("選択").ToString.Trim() = "1").Select(Function(r) r)
            Dim message As String = String.Empty

            ' Exactly one selected row is required. Two or more rows give one error and zero rows
            ' give another, and either stops here.
            If row.Count > 1 Then
                message = MessageManger.GetMessage("E0742019050", "プレビュー時は送り状")
                MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            ElseIf row.Count <= 0 Then
                message = MessageManger.GetMessage("E0742019009", "送り状")
                MessageBox.Show(message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            ' The number and branch number are both taken from the single selected row.
            Dim comprintno As String = row(0)("comprint_no").ToString
            Dim comprinteda As String = row(0)("comprint_eda_no").ToString

            ' When CheckMstKriPrtNo finds the number in T070MstKnrPrtNo, preview is refused.
            ' Otherwise an info message is shown and the preview starts with the fixed first
            ' argument "printpreviewdata".
            If service.CheckMstKriPrtNo(comprintno) Then
                message = MessageManger.GetMessage("E0742019063")
                MessageBox.Show(message)
                Exit Sub
            Else
                message = MessageManger.GetMessage("I0742010027")
                MessageBox.Show(message)
                service.Preview("printpreviewdata", comprintno, comprinteda)
            End If
        End If

    End Sub

#End Region

End Class
