' Copies and clears table data in Access database files through one connection opened on a file
' inside a configured folder. The constructor stores the folder and password and calls init, which
' reads the SQL type, provider and file name through cXMLTOOL; a negative SQL type marks the
' object unusable. Connection must be called next: it accepts only type 0, checks that the folder
' and file exist, opens the connection and creates the one shared command. Delete_all and
' Insert_all reuse that command to run SQL naming external files opened with the same password,
' and close disposes the connection. Errors are shown in message boxes rather than thrown.
Imports System
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Text
Imports System.Windows.Forms

Namespace MDBTOOL
    Public Class cMDBTOOL
        '// member
        Private s_Mdbtool_yprmdb_fold_id As String = ""
        ''' <summary>
        ''' Used both as the connection password and as the PWD= value in every external file
        ''' reference built by Delete_all and Insert_all.
        ''' </summary>
        Private s_Mdbtool_password As String = ""
        ''' <summary>
        ''' -1 means the settings were not loaded or failed checks; Connection proceeds only when
        ''' this is 0.
        ''' </summary>
        Public i_Mdbtool_sqltype As Int32 = -1
        Private s_Mdbtool_AccessEngine As String = ""
        Private s_Mdbtool_AccessFile As String = ""
        ''' <summary>
        ''' Stays Nothing until Connection succeeds, so Delete_all and Insert_all fail into their
        ''' Catch blocks and return -1 if Connection was never called.
        ''' </summary>
        Private cMdbtool_Connection As System.Data.IDbConnection = Nothing
        Private cMdbtool_Accessor As System.Data.IDbCommand = Nothing
        '// constructor
        Public Sub New(ByVal s_P_yprmdb_fold_id As String, ByVal s_P_password As String)
            ' The constructor does not throw: init failures and exceptions only show a message and
            ' leave the type at -1.
            Dim i_ret As Int32 = 0
            Try
                s_Mdbtool_yprmdb_fold_id = s_P_yprmdb_fold_id
                s_Mdbtool_password = s_P_password
                i_Mdbtool_sqltype = -1
                s_Mdbtool_AccessEngine = ""
                s_Mdbtool_AccessFile = ""
                cMdbtool_Connection = Nothing
                i_ret = init()
                ' init can fail with a non-negative type (for example an empty engine name), so
                ' the type is forced back to -1 here to make Connection refuse.
                If (i_ret < 0) Then
                    i_Mdbtool_sqltype = -1
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生500")
            Finally

            End Try
        End Sub
        '// public
        Public Function close() As Int32
            Try
                ' The Nothing check and reset make repeated close calls harmless; the result is 0
                ' in every case.
                If (Not cMdbtool_Connection Is Nothing) Then
                    cMdbtool_Connection.Close()
                    cMdbtool_Connection.Dispose()
                    cMdbtool_Connection = Nothing
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生501")
            Finally

            End Try
            Return (0)
        End Function
        '// private
        Public Function init() As Int32
            Dim i_ret As Int32 = 0
            Dim XMLTool As Global.RTBTOOL.XMLTOOL.cXMLTOOL = Nothing
            Try
                i_ret = -1
                XMLTool = New Global.RTBTOOL.XMLTOOL.cXMLTOOL
                ' After this call a negative SQL type, or an empty engine or file name, ends init
                ' with -1.
                Call XMLTool.Sub_Settings_get(s_Mdbtool_yprmdb_fold_id, i_Mdbtool_sqltype, s_Mdbtool_AccessEngine, s_Mdbtool_AccessFile)
                If (i_Mdbtool_sqltype < 0) Then
                    Call MsgBox("データベース設定ファイル無し", MsgBoxStyle.OkOnly, "データベース移行処理")
                    i_ret = -1
                    GoTo FUNCEND
                End If

                If (s_Mdbtool_AccessEngine = "") OrElse (s_Mdbtool_AccessFile = "") Then
                    Call MsgBox("データベース設定ファイル無し", MsgBoxStyle.OkOnly, "データベース移行処理")
                    i_ret = -1
                    GoTo FUNCEND
                End If
                i_ret = 0
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生502")
                i_ret = -1
            Finally
                ' This Finally also runs when a GoTo leaves the Try, so the settings reader is
                ' closed on every path.
                If (Not XMLTool Is Nothing) Then
                    XMLTool.close()
                End If
            End Try
FUNCEND:
            Return (i_ret)
        End Function
        Public Function Connection() As Int32
            Dim i_ret As Int32 = 0
            Dim strConnection As String = ""
            Try
                i_ret = -1
                ' Only type 0 is handled; any other value, including -1 from a failed init,
                ' returns -1 before the folder and file checks.
                If (i_Mdbtool_sqltype <> 0) THEN
                    Call MsgBox("データベースタイプがaccess以外です", MsgBoxStyle.OkOnly, "データベース移行処理")
                    i_ret = -1
                    GoTo FUNCEND
                End If
                '//access
                If (Not Directory.Exists(s_Mdbtool_yprmdb_fold_id)) OrElse (Not File.Exists(s_Mdbtool_yprmdb_fold_id & "\" & s_Mdbtool_AccessFile)) Then
                    Call MsgBox("データベースがありません", MsgBoxStyle.OkOnly, "データベース移行処理")
                    i_ret = -1
                    GoTo FUNCEND
                End If

                ' With folder D:\data and file x.mdb the data source becomes D:\data\x.mdb, and
                ' the stored password is placed in the connection string.
                strConnection = String.Format("Provider={0};Data Source={1};Persist Security Info=False;Jet OLEDB:Database Password={2}", _
                                              s_Mdbtool_AccessEngine, _
                                              s_Mdbtool_yprmdb_fold_id & "\" & s_Mdbtool_AccessFile, _
                                              s_Mdbtool_password)
                '参照設定が必要
                cMdbtool_Connection = New Priralor.Connection.SQLiteProvider().CreateConnection(strConnection)
                cMdbtool_Connection.Open()
                ' CreateCommand makes the command bound to the opened connection. Both copy
                ' methods reuse it.
                cMdbtool_Accessor = cMdbtool_Connection.CreateCommand
                ' 7200 seconds is two hours, so long bulk DELETE or INSERT statements are not
                ' stopped by the shorter default timeout.
                cMdbtool_Accessor.CommandTimeout = 7200
                i_ret = 0
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生503")
                i_ret = -1
            Finally

            End Try
FUNCEND:
            Return (i_ret)
        End Function
        Public Function Delete_all(ByVal s_P_accdb_file_id As String, ByVal s_P_accdb_tbl_id As String) As Int32
            Dim i_ret As Int32 = 0
            Dim s_update As New StringBuilder
            Try
                i_ret = -1
                s_update.Length = 0
                ' With file C:\a.accdb and table T this builds DELETE from
                ' [C:\a.accdb;PWD=password].[T], which removes every row of a table in another
                ' file.
                s_update.Append("DELETE from [")
                s_update.Append(s_P_accdb_file_id)
                s_update.Append(";PWD=")
                s_update.Append(s_Mdbtool_password)
                s_update.Append("].[")
                s_update.Append(s_P_accdb_tbl_id)
                s_update.Append("]")
                cMdbtool_Accessor.CommandText = s_update.ToString
                ' The affected row count is returned as is; 0 means the table was already empty,
                ' and a negative count is reduced to -1.
                i_ret = cMdbtool_Accessor.ExecuteNonQuery()
                If (i_ret < 0) Then
                    i_ret = -1
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生504")
                i_ret = -1
            Finally

            End Try
            Return (i_ret)
        End Function
        Public Function Insert_all(ByVal s_P_mdb_file_id As String, ByVal s_P_mdb_tbl_id As String, _
                                   ByVal s_P_accdb_file_id As String, ByVal s_P_accdb_tbl_id As String) As Int32
            Dim i_ret As Int32 = 0
            Dim s_update As New StringBuilder
            Try
                i_ret = -1
                s_update.Length = 0
                ' This builds Insert into [dst;PWD=password].[T] Select * from
                ' [src;PWD=password].[S], so both files must accept the same stored password.
                s_update.Append("Insert into [")
                s_update.Append(s_P_accdb_file_id)
                s_update.Append(";PWD=")
                s_update.Append(s_Mdbtool_password)
                s_update.Append("].[")
                s_update.Append(s_P_accdb_tbl_id)
                s_update.Append("] ")
                s_update.Append("Select * from [")
                s_update.Append(s_P_mdb_file_id)
                s_update.Append(";PWD=")
                s_update.Append(s_Mdbtool_password)
                s_update.Append("].[")
                s_update.Append(s_P_mdb_tbl_id)
                s_update.Append("]")
                cMdbtool_Accessor.CommandText = s_update.ToString
                ' Returns the number of rows copied, or -1 on failure; Delete_all is usually run
                ' first if the target rows must be replaced.
                i_ret = cMdbtool_Accessor.ExecuteNonQuery()
                If (i_ret < 0) Then
                    i_ret = -1
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "例外発生505")
                i_ret = -1
            Finally

            End Try
            Return (i_ret)
        End Function
    End Class
End Namespace
