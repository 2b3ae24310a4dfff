' Shows the print label settings in a grid, lets the user edit them and saves them through
' Svc420107M06P01V01. The constructor creates the service and helper objects. Initialize sets the
' form identity from the login context and registers the grid. InitializeForm then sets the scope
' label and loads the grid. Editing a cell flags its row with update_kbn "1", and UpdateDB passes
' the flagged rows to the service, reloading the grid from the database only when the save
' succeeds.
Option Explicit On
Imports System
Imports System.Data
Imports jp.pelrora.LabelPrintClient.Z01I01V01

Public Class Frm420107M06P01V01
    Inherits Z01I01V01.Forms.BaseForm

#Region " 変数定義 "
    ''' <summary>フォームＩＤ</summary>
    Public Const FORM_ID As String = "420107M06P01V01"

    '''<summary>フォーム名称</summary>
    Public Const FORM_NM As String = "印刷送り状設定"


#End Region
#Region "変数宣言"
    '画面の参照
    Dim service As Svc420107M06P01V01 = Nothing
    Dim fnc As Fnc420107M06P01V01 = Nothing
#End Region
#Region " 基底クラスの処理をオーバーライド "
    ''' <summary>
    ''' 各フォームの初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        Me.Text = FORM_NM
        Me.FormID = FORM_ID
        Me.Member = Z01I01V01.Configuration.SystemContext.ComMemberID
        Me.GroupID = Z01I01V01.Configuration.SystemContext.LoginGroupNM
        Me.UserID = Z01I01V01.Configuration.SystemContext.LoginUserNM
        Me.ProgramName = FORM_NM

        ' データグリッドをコントロール項目として追加
        Me.m_Controls.Add(Me.frgGrid)
    End Sub

    ''' <summary>
    ''' 各フォームの項目初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()
        ' The grid is loaded after the controls are cleared, so no later clear follows the data
        ' that InitializeGrid binds.
        MyBase.ClearControlsValue()
        InitForm()
        InitializeGrid()
    End Sub

#End Region


#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()


        'アプリケーションコンテキスト初期化
        If Not Z01I01V01.Configuration.SystemContext.Initialize() Then
            ' When context initialization fails, the constructor returns here and leaves service
            ' and fnc as Nothing.
            Exit Sub
        End If

        'サービスの生成
        service = New Svc420107M06P01V01(Me)
        fnc = New Fnc420107M06P01V01(Me)

    End Sub

#End Region
    Private Sub InitForm()
        'グループ共通とユーザー個別の切り替え
        If Z01I01V01.Configuration.SystemContext.LoginGroupID <> Space(1) Then
            lbl2.Text = "グループ共通設定"
        Else
            lbl2.Text = "ユーザー個別設定"
        End If
    End Sub

    Private Sub InitializeGrid()
        'グリッド項目の設定を読み込み・ソート
        frgGrid.SortByTable(FormID, frgGrid.Name)


        ' The member, PC, group, user and print number columns are read-only, and the save passes
        ' their values back unchanged as update keys.
        Me.frgGrid.Cols("com_member_id").AllowEditing = False
        Me.frgGrid.Cols("com_pc_id").AllowEditing = False
        Me.frgGrid.Cols("login_group_id").AllowEditing = False
        Me.frgGrid.Cols("login_user_id").AllowEditing = False
        Me.frgGrid.Cols("comprint_no").AllowEditing = False
        ' The DataMap displays use_kbn codes through the label-use lookup supplied by fnc.
        Me.frgGrid.Cols("use_kbn").DataMap = fnc.GetComboHash("印刷ラベル使用区分")
        ' The grid is bound last, after the column settings and the lookup map are in place.
        Me.frgGrid.DataSource = service.GetComprintData()
    End Sub

    Private Sub frgGrid_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles frgGrid.AfterEdit

        ' Marks the edited row as changed; UpdateData writes only rows whose update_kbn is "1" and
        ' resets them to "0" after commit.
        Me.frgGrid.Item(e.Row, "update_kbn") = "1"


    End Sub
    '*****************************************************
    '* 機能：DBの更新処理をする機能
    '* 戻値：無し
    '*****************************************************
    Public Sub UpdateDB()
        ' UpdateData returns True on failure. A successful save reloads the grid from the
        ' database, and a failed one keeps the user's edits and their flags for another try.
        If service.UpdateData = False Then
            Me.frgGrid.DataSource = service.GetComprintData
        End If
    End Sub
    '*****************************************************
    '* 機能：表示列変更ボタンイベント
    '* 戻値：無し
    '*****************************************************
    Public Sub DisplayColumnChange()
        ' The dialog edits the column display settings for this form and grid, and on OK they are
        ' read again and applied.
        Dim dcc As New SubDispColumnChange(FormID, frgGrid)

        If dcc.ShowDialog = Windows.Forms.DialogResult.OK Then
            '表示設定を読み込み・ソート
            frgGrid.SortByTable(FormID, frgGrid.Name)
        End If


    End Sub

    Private Sub btnOpenBrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenBrowser.Click

        '送り状イメージマスタより設定されている場所を取得してブラウザを起動する
        Dim dr As DataRow
        ' Looks up the settings row by a fixed key pair; if the row is missing or CONSTANT01 is
        ' null, nothing is opened.
        dr = Entity.T070SigStgMst.FindByPrimaryKey("35", "0")
        If Not dr Is Nothing AndAlso Not IsDBNull(dr.Item("CONSTANT01")) Then
            Dim url As String
            url = Priralor.Connection.DBHelper.GetString(dr.Item("CONSTANT01"))
            ' Process.Start passes the string to the shell, so a URL opens in the default
            ' browser; Mono's cannot, so there the desktop's handler xdg-open is started with it.
            If Type.GetType("Mono.Runtime") IsNot Nothing Then
                Call System.Diagnostics.Process.Start("xdg-open", url)
            Else
                Call System.Diagnostics.Process.Start(url)
            End If
        End If
    End Sub
End Class
