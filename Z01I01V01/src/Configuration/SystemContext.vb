Imports System.IO
Imports System.Xml
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Namespace Configuration

    ''' <summary>
    ''' What every screen shares: the database settings of Configuration\Settings.xml and the
    ''' logged-in member, PC and user.
    ''' </summary>
    Public Class SystemContext

        ''' <summary>設定ファイル（プログラムのフォルダ\Configuration\Settings.xml）</summary>
        Private Const SETTING_FOLDER As String = "Configuration"
        Private Const SETTING_FILE As String = "Settings.xml"

        ''' <summary>Accessデータベースのパスワード</summary>
        Private Const ACCESS_PASSWORD As String = ""

        ''' <summary>Settings.xml から読むシステム情報</summary>
        Public Class SystemInfo
            ''' <summary>0: Access、それ以外: SQL Server</summary>
            Public SQLType As Integer
            ''' <summary>一覧の通常表示色（Color名）</summary>
            Public NormalColor As String = String.Empty
            ''' <summary>一覧のゴミ箱表示色（Color名）</summary>
            Public GomiColor As String = String.Empty
            ''' <summary>ゆうパック新規の入力種別（空のとき画面の既定値）</summary>
            Public EntryType_Yupack As String = String.Empty
            ''' <summary>郵便商品新規の入力種別（空のとき画面の既定値）</summary>
            Public EntryType_Yubian As String = String.Empty
        End Class

        ''' <summary>ログイン会員の会員台帳（T070MemberDic）のフラグ</summary>
        Public Class MemberDicInfo
            ''' <summary>凍結利用可否フラグ</summary>
            Public FrzUtlPbyFlg As String = String.Empty
            ''' <summary>予約データ連携利用可否フラグ</summary>
            Public ReservLnkageUtlPbyFlg As String = String.Empty
            ''' <summary>データ連携による自動伝票枚数確定利用可否フラグ</summary>
            Public FixLnkageUtlPbyFlg As String = String.Empty
            ''' <summary>PC判別コード</summary>
            Public pc_discrm_cd As String = String.Empty
            ''' <summary>複数アドレスモード区分</summary>
            Public mlt_add_mode_kbn As String = String.Empty
        End Class

        ''' <summary>
        ''' Initialize replaces these objects whole rather than changing their fields. A caller that
        ''' kept an earlier SysInfo or MemberDic reference keeps seeing the old values. Before
        ''' Initialize runs, SQLType is 0 and every string is empty.
        ''' </summary>
        Private Shared _sysInfo As New SystemInfo
        Private Shared _memberDic As New MemberDicInfo

        ''' <summary>
        ''' These are set only from the login user row in Initialize and stay empty until that row
        ''' is read.
        ''' </summary>
        Public Shared Property ComMemberID As String = String.Empty
        Public Shared Property ComPcID As String = String.Empty
        Public Shared Property LoginGroupID As String = String.Empty
        Public Shared Property LoginGroupNM As String = String.Empty
        Public Shared Property LoginUserID As String = String.Empty
        Public Shared Property LoginUserNM As String = String.Empty

        ''' <summary>顧客の共有（0: ユーザごと、1: ログイングループで共有）</summary>
        Public Shared Property CommonCust As Integer

        ''' <summary>記事の共有（0: ユーザごと、1: ログイングループで共有）</summary>
        Public Shared Property CommonKiji As Integer

        ''' <summary>確認メッセージを出すか（ログインユーザの設定）</summary>
        Public Shared Property AllowConfirmMsg As Boolean

        ''' <summary>センター連携に使うUSBドライブ</summary>
        Public Shared Property USBDrive As String = String.Empty

        ''' <summary>センター連携の方式（"USB" など）</summary>
        Public Shared Property CenterIFMode As String = String.Empty

        ''' <summary>
        ''' Returns whichever instance Initialize stored last, so reading it again after a new
        ''' Initialize gives the new settings.
        ''' </summary>
        Public Shared ReadOnly Property SysInfo As SystemInfo
            Get
                Return _sysInfo
            End Get
        End Property

        Public Shared ReadOnly Property MemberDic As MemberDicInfo
            Get
                Return _memberDic
            End Get
        End Property

        ''' <summary>この端末のマシンキー（ワークテーブルの区切り）</summary>
        Public Shared ReadOnly Property MachineId As String
            Get
                ' The Windows machine name is used, so two copies of the program on the same
                ' computer get the same key.
                Return Environment.MachineName
            End Get
        End Property

        ''' <summary>
        ''' Settings.xml を読んでデータベース接続を設定し、ログインユーザ（T070UsrLinMst）と会員台帳
        ''' （T070MemberDic）の情報を取得します。設定ファイルが無い、または読めないときは False。
        ''' </summary>
        Public Shared Function Initialize() As Boolean
            ' The program's base directory is used rather than the working directory, so the
            ' settings file is found wherever the program is started from.
            Dim filePath As String = Path.Combine(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, SETTING_FOLDER), SETTING_FILE)
            If Not File.Exists(filePath) Then
                Return False
            End If

            Try
                Dim doc As New XmlDocument()
                doc.Load(filePath)

                Dim info As New SystemInfo
                ' A missing or empty SQLType element gives "", which CInt cannot convert. The
                ' exception is caught below and Initialize returns False.
                info.SQLType = CInt(GetElement(doc, "SQLType"))
                info.NormalColor = GetElement(doc, "NormalColor")
                info.GomiColor = GetElement(doc, "GomiColor")
                info.EntryType_Yupack = GetElement(doc, "EntryType_Yupack")
                info.EntryType_Yubian = GetElement(doc, "EntryType_Yubian")
                ' Stored before the database is set up, so if a later step fails, SysInfo already
                ' holds the new settings while Initialize returns False.
                _sysInfo = info

                ' Only 0 selects Access; any other number, for example 2, takes the SQL Server
                ' branch.
                If info.SQLType = 0 Then
                    SetAccessProperty(GetElement(doc, "AccessProvider"), GetElement(doc, "AccessEngine"), _
                                      GetElement(doc, "AccessFile"), GetElement(doc, "AccessInstanceStatus"))
                Else
                    SetSqlServerProperty(GetElement(doc, "SqlServerProvider"), GetElement(doc, "SqlServerDataSource"), _
                                         GetElement(doc, "SqlServerCatalog"), GetElement(doc, "SqlServerUserID"), _
                                         GetElement(doc, "SqlServerPass"), GetElement(doc, "SqlServerInstanceStatus"))
                End If

                ' ログインユーザ
                Dim users As DataTable = T070UsrLinMst.GetUserLinMstData()
                ' When this returns False, the connection has already been configured and _sysInfo
                ' replaced, while the login fields and _memberDic keep their earlier values.
                If users.Rows.Count = 0 Then
                    Return False
                End If
                ' Only the first user row is used, even when the query returns several.
                Dim user As DataRow = users.Rows(0)
                ComMemberID = DBHelper.GetString(user("com_member_id"))
                ComPcID = DBHelper.GetString(user("com_pc_id"))
                LoginGroupID = DBHelper.GetString(user("login_group_id"))
                LoginGroupNM = DBHelper.GetString(user("login_group_nm"))
                LoginUserID = DBHelper.GetString(user("login_user_id"))
                LoginUserNM = DBHelper.GetString(user("login_user_name"))
                ' Only "0" turns confirmation messages off; any other value, including an empty
                ' one, turns them on.
                AllowConfirmMsg = DBHelper.GetString(user("confirm_msg_kbn")) <> "0"

                ' 会員台帳
                Dim member As New MemberDicInfo
                ' When no member row is found, the flags stay empty and CommonCust and CommonKiji
                ' keep their previous values, which are 0 on the first run.
                Dim memberRow As DataRow = T070MemberDic.GetCurrentComMemberInfo()
                If memberRow IsNot Nothing Then
                    member.FrzUtlPbyFlg = DBHelper.GetString(memberRow("FrzUtlPbyFlg"))
                    member.ReservLnkageUtlPbyFlg = DBHelper.GetString(memberRow("ReservLnkageUtlPbyFlg"))
                    member.FixLnkageUtlPbyFlg = DBHelper.GetString(memberRow("FixLnkageUtlPbyFlg"))
                    member.pc_discrm_cd = DBHelper.GetString(memberRow("pc_discrm_cd"))
                    member.mlt_add_mode_kbn = DBHelper.GetString(memberRow("mlt_add_mode_kbn"))
                    CommonCust = DBHelper.GetInt(memberRow("common_cust_kbn"))
                    CommonKiji = DBHelper.GetInt(memberRow("common_kiji_kbn"))
                End If
                ' Assigned even when no member row was found, so earlier member flags are reset to
                ' empty.
                _memberDic = member

                Return True
            Catch ex As Exception
                ' Errors from loading the XML, converting SQLType or querying the database all end
                ' here. They are logged and turn into False, leaving whatever state was already
                ' set in place.
                WriteErrLog.WriteErrLog(ex, False)
                Return False
            End Try
        End Function

        ''' <summary>要素の値（無いときは空文字）</summary>
        Private Shared Function GetElement(ByVal doc As XmlDocument, ByVal name As String) As String
            ' GetElementsByTagName searches the whole document at any depth and matches names
            ' case-sensitively. The first match wins.
            Dim nodes As XmlNodeList = doc.GetElementsByTagName(name)
            If nodes.Count = 0 Then
                Return String.Empty
            End If
            Return nodes.Item(0).InnerText
        End Function

        ''' <summary>Accessへの接続を設定します</summary>
        Private Shared Sub SetAccessProperty(ByVal accessProvider As String, ByVal accessEngine As String, _
                                             ByVal accessFile As String, ByVal accessInstanceStatus As String)
            DataAccess.SetProperty(DataAccess.PROVIDER, accessProvider)
            ' The data source is the program folder with any trailing slash removed and one
            ' backslash added, so "C:\App\" with AccessFile "label.mdb" gives "C:\App\label.mdb".
            ' This makes AccessFile a path relative to the program folder.
            DataAccess.SetProperty(DataAccess.CONNECTION_STRING, _
                                   "Provider=" & accessEngine & _
                                   "; Data Source=" & AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & "\" & accessFile & _
                                   "; Persist Security Info=False; Jet OLEDB:Database Password=" & ACCESS_PASSWORD)
            DataAccess.SetProperty(DataAccess.INSTANCE_STATUS, accessInstanceStatus)
        End Sub

        ''' <summary>SQL Serverへの接続を設定します</summary>
        Private Shared Sub SetSqlServerProperty(ByVal sqlServerProvider As String, ByVal sqlServerDataSource As String, _
                                                ByVal sqlServerCatalog As String, ByVal sqlServerUserID As String, _
                                                ByVal sqlServerPass As String, ByVal sqlServerInstanceStatus As String)
            DataAccess.SetProperty(DataAccess.PROVIDER, sqlServerProvider)
            ' The provider goes in the separate PROVIDER property set just above. This string
            ' carries the server, catalog, user and password from Settings.xml, inserted as they
            ' are.
            DataAccess.SetProperty(DataAccess.CONNECTION_STRING, _
                                   String.Format("Data Source ={0};persist security info=False;initial catalog={1};User ID={2}; Password={3}", _
                                                 sqlServerDataSource, sqlServerCatalog, sqlServerUserID, sqlServerPass))
            DataAccess.SetProperty(DataAccess.INSTANCE_STATUS, sqlServerInstanceStatus)
        End Sub

    End Class

End Namespace
