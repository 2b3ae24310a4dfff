' Stand-in for the ADODB.Connection COM object (Microsoft ActiveX Data Objects) that the updater
' (K01P01V01) creates with CreateObject("ADODB.Connection"). There is no COM here: Mono's CreateObject
' takes the class of the program's folder whose ProgId attribute (or full name) fits, so this
' assembly only has to lie beside the program. The SQL goes to the database stand-in
' (Priralor.Connection.SQLiteProvider) for the database file the connection string names.
<ProgId("ADODB.Connection")>
Public Class Connection

    Private _conn As IDbConnection

    ''' <summary>Opens the database the ACE or ODBC connection string names.</summary>
    Public Sub Open(connectionString As String)
        _conn = New Priralor.Connection.SQLiteProvider().CreateConnection(connectionString)
        _conn.Open()
    End Sub

    ''' <summary>
    ''' Runs the SQL (all its statements) and returns a Recordset on the first record of the first
    ''' result; recordsAffected gets the number of rows the statements changed.
    ''' </summary>
    Public Function Execute(commandText As String, Optional ByRef recordsAffected As Object = Nothing) As Recordset
        Dim rs As New Recordset()
        Using cmd As IDbCommand = _conn.CreateCommand()
            cmd.CommandText = commandText
            Using rd As IDataReader = cmd.ExecuteReader()
                Do
                    rs.Load(rd)
                Loop While rd.NextResult()
                recordsAffected = rd.RecordsAffected
            End Using
        End Using
        Return rs
    End Function

    Public Sub Close()
        If _conn IsNot Nothing Then _conn.Dispose()
        _conn = Nothing
    End Sub

End Class
