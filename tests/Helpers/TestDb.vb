Imports System.IO
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

''' <summary>
''' The test database. Reset() deletes the database files in bin/ (SQL Server's labelprint.db and
''' Access's labelprint.accdb), closes DataAccess and runs SystemContext.Initialize(), so the next
''' statement makes a fresh database from db/schema.sql and its seed rows.
''' Execute and Query bind their values to the marks :p0, :p1 ... in order (PreparedQuery marks):
''' String, Integer, Long, Decimal, Double, Date, and Nothing/DBNull for NULL.
''' </summary>
Public NotInheritable Class TestDb

    Public Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    Public Shared Sub Reset()
        DataAccess.CloseAll()
        ' Connections the code never closes (DataAccess "new") are finalized before their file goes.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        For Each name As String In New String() {"labelprint.db", "labelprint.accdb"}
            File.Delete(Path.Combine(Folder, name))
            File.Delete(Path.Combine(Folder, name & "-journal"))
        Next
        If Not SystemContext.Initialize() Then
            Throw New InvalidOperationException("SystemContext.Initialize failed")
        End If
    End Sub

    ''' <summary>Runs body with Settings.xml naming another SQLType (on a fresh database), then puts the file back.</summary>
    Public Shared Sub WithSqlType(ByVal sqlType As String, ByVal body As Action)
        Dim settings As String = Path.Combine(Folder, "Configuration", "Settings.xml")
        Dim original As String = File.ReadAllText(settings)
        Try
            File.WriteAllText(settings, original.Replace("<SQLType>1</SQLType>", "<SQLType>" & sqlType & "</SQLType>"))
            Reset()
            body()
        Finally
            File.WriteAllText(settings, original)
            Reset()
        End Try
    End Sub

    Public Shared Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using query As PreparedQuery = Prepare(sql, values)
            Return query.ExecuteNoQuery()
        End Using
    End Function

    Public Shared Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim dt As New DataTable()
        Using q As PreparedQuery = Prepare(sql, values)
            q.Fill(dt)
        End Using
        Return dt
    End Function

    Private Shared Function Prepare(ByVal sql As String, ByVal values() As Object) As PreparedQuery
        Dim query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(sql)
        For i As Integer = 0 To values.Length - 1
            Dim name As String = "p" & i
            Dim value As Object = values(i)
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                query.SetDBNull(name, CommDbType._String)
            ElseIf TypeOf value Is Integer Then
                query.SetInt(name, CInt(value))
            ElseIf TypeOf value Is Long Then
                query.SetLong(name, CLng(value))
            ElseIf TypeOf value Is Decimal Then
                query.SetDecimal(name, CDec(value))
            ElseIf TypeOf value Is Double Then
                query.SetDouble(name, CDbl(value))
            ElseIf TypeOf value Is Date Then
                query.SetDate(name, CDate(value))
            Else
                query.SetString(name, value.ToString())
            End If
        Next
        Return query
    End Function

End Class
