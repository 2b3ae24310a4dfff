' Shows a grid of data for the logged-in user, with the member ID, user name and, when present,
' group name above it. Initialize creates the service and fills these header values, and
' InitializeForm then clears the controls and binds the grid.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

''' <summary>
''' お問い合わせ番号一覧画面
''' </summary>
''' <remarks></remarks>
Public Class Frm420107M26P01V01
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    '画面ID
    Public Const FORM_ID As String = "420107M26P01V01"
    '画面名称
    Public Const FORM_NM As String = "お問い合わせ番号一覧"

    Private frm As Frm420107M26P01V01 = Nothing
    Private service As Ent420107M26P01V01 = Nothing


    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        '画面上コントロールの初期化を行う
        service = New Ent420107M26P01V01
        m_Controls.Add(btnExit)
        m_Controls.Add(frgGridData)

        Member.Text = Z01I01V01.Configuration.SystemContext.ComMemberID

        ' A group ID that is empty or only spaces counts as no group, so the group label and name
        ' are hidden and the user name row moves up 24 pixels to close the gap.
        If SystemContext.LoginGroupID.Trim = String.Empty Then
            'グループなし
            lblGroup.Visible = False
            GroupName.Visible = False

            lblUserNM.Location = New System.Drawing.Point(lblUserNM.Location.X, lblUserNM.Location.Y - 24)
            UserID.Location = New System.Drawing.Point(UserID.Location.X, UserID.Location.Y - 24)
        Else
            'グループあり
            GroupName.Text = SystemContext.LoginGroupNM
        End If

        Me.Text = FORM_NM

        UserID.Text = SystemContext.LoginUserNM

    End Sub

    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()
        ClearControlsValue()
        InitialzeFlexGrid()
    End Sub




    Public Sub InitialzeFlexGrid()
        ' Binds the result of GetData directly as the grid's data source, so this throws if it
        ' runs before Initialize has created the service.
        frgGridData.DataSource = service.GetData()
    End Sub


    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。 
        InitializeComponent()

        'SystemContext クラスの初期化
        If Not SystemContext.Initialize Then Exit Sub

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
