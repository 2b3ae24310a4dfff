Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

''' <summary>
''' 記事データ一覧: lists the articles of T070AtcMst in frgGrid, where new rows are added (新規) and
''' rows are edited and then registered (更新). Ticked rows go to the trash (ゴミ箱へ); in the trash
''' view (ゴミ箱表示) they are restored (復帰) or removed for good (削除). ArticleService does the
''' jobs on this form's grid.
''' </summary>
Public Class ArticleListForm
    Inherits BaseForm

#Region "メンバー"

    Dim gomiFlg As Boolean = False             'ゴミ箱フラグ
    ''' <summary>True while the grid shows the trash; the service's delete and restore act on it.</summary>
    Dim gomiSerchFlg As Boolean = False        'ゴミ箱検索中フラグ

    Dim service As ArticleService = Nothing
    Dim fnc As ArticleFunctions = Nothing

#End Region

#Region "定数"

    Public Const FORM_ID As String = "420107M04P01V01"
    Public Const FORM_NM As String = "記事データ一覧"

    '分類区分のコード名称
    Private Const BUNRUI_KBN_NM As String = "記事分類区分"

#End Region

    Public Sub New()

        MyBase.New()

        '初期処理
        InitializeComponent()

    End Sub

#Region "初期処理"

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    Protected Overrides Sub Initialize()
        MyBase.Initialize()

        fnc = New ArticleFunctions(Me)
        service = New ArticleService(Me)

        m_Controls.Add(txtKiji_cd)
        m_Controls.Add(txtKiji_nm)
        m_Controls.Add(chkBunrui_kbn)
        m_Controls.Add(chkGomi)

        m_Controls.Add(chkAll)

        m_Controls.Add(frgGrid)

        Me.Member = SystemContext.ComMemberID                                       'メンバーID
        Me.ProgramName = FORM_NM                                                    'フォーム名
        Me.Text = FORM_NM                                                           'フォーム名
        Me.GroupID = SystemContext.LoginGroupID                                     'グループID
        Me.UserID = SystemContext.LoginUserID                                       'ユーザID
        Me.FormID = FORM_ID                                                         'フォームID

        '分類区分：検索条件のリストとグリッドの選択肢
        Dim bunruiHash As Dictionary(Of String, String) = fnc.GetComboHash(BUNRUI_KBN_NM)
        Dim items As New DropDownItems
        For Each pair As KeyValuePair(Of String, String) In bunruiHash
            items.Add(pair.Key, pair.Value)
        Next
        chkBunrui_kbn.SetItems(items)
        frgGrid.Cols("bunrui_kbn").DataMap = bunruiHash
    End Sub

    ''' <summary>
    ''' 画面表示時の処理を行います。
    ''' </summary>
    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()

        '復帰はゴミ箱表示中だけ
        SetButtonEnable("復帰", False)

        '全選択チェックボックスを設定する。
        frgGrid.AllCheckBox = chkAll

        ' 初期条件表示
        Me.ClearControlsValue()

        'データ表示
        RefreshData()
    End Sub

#End Region

#Region "検索・クリア"

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' 検索条件クリア
        ClearControlsValue(GroupKey.Primary)
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If RefreshData() = 0 Then
            MessageBox.Show(MessageManger.GetMessage("I0742010202", "記事データ"), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Searches with the conditions into the grid and returns the number of rows. After the trash box
    ''' was ticked or cleared, the grid first switches mode: colour, read-only columns and buttons.
    ''' </summary>
    Private Function RefreshData() As Integer
        If gomiFlg = True Then
            gomiSerchFlg = chkGomi.Checked
            ChangeGomiButton(gomiSerchFlg)
            SetButtonEnable("新規", Not gomiSerchFlg)
            SetButtonEnable("更新", Not gomiSerchFlg)
            SetButtonEnable("復帰", gomiSerchFlg)
            If gomiSerchFlg Then
                frgGrid.Styles.Alternate.BackColor = System.Drawing.Color.FromName(SystemContext.SysInfo.GomiColor)
                frgGrid.SetGridReadOnly()
            Else
                frgGrid.Styles.Alternate.BackColor = System.Drawing.Color.FromName(SystemContext.SysInfo.NormalColor)
                frgGrid.UnSetGridReadOnly()
            End If
            gomiFlg = False
        End If

        Dim dtGrid As DataTable = service.GetKijiData(SetCondition())
        frgGrid.DataSource = dtGrid
        frgGrid.Select(-1, -1, -1, -1)
        Return dtGrid.Rows.Count
    End Function

    ''' <summary>
    ''' 検索条件（1 行：kiji_cd, kiji_nm, bunrui_kbn, del_kbn）
    ''' </summary>
    Private Function SetCondition() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("kiji_cd", GetType(String))
        dt.Columns.Add("kiji_nm", GetType(String))
        dt.Columns.Add("bunrui_kbn", GetType(String))
        dt.Columns.Add("del_kbn", GetType(String))
        dt.Rows.Add(txtKiji_cd.Text, txtKiji_nm.Text, Core.ReplaceNullValueAsString(chkBunrui_kbn.SelectedValue, ""), If(chkGomi.Checked, "1", "0"))
        Return dt
    End Function

    Private Sub chkGomi_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGomi.CheckStateChanged
        ' The mode switches on the next search.
        gomiFlg = True
    End Sub

#End Region

#Region "グリッド"

    Private Sub frgGrid_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.AfterEdit
        '選択列以外が変更された行は更新区分に１を設定。
        If frgGrid.Cols(e.Col).Name <> "選択" Then
            frgGrid.Item(e.Row, "update_kbn") = "1"
        End If
    End Sub

#End Region

#Region "ボタンイベント処理部"

    '新規：空行を追加する
    Public Sub Insert()
        Dim dt As DataTable = CType(frgGrid.DataSource, DataTable)
        dt.Rows.Add(fnc.EmptyDataRow(dt))
        frgGrid.Select(frgGrid.Rows.Count - 1, 6) '記事コード
        frgGrid.SetFocus()
    End Sub

    '復帰
    Public Sub Recover()
        If service.Recover(gomiSerchFlg) Then
            Return
        End If
        RefreshData()
    End Sub

    'ゴミ箱へ・削除
    Public Sub Delete()
        If service.DeleteProcess(gomiSerchFlg) Then
            Return
        End If
        RefreshData()
    End Sub

    'DB更新処理
    Public Sub UpdateDB()
        service.UpdateData()
    End Sub

#End Region

End Class
