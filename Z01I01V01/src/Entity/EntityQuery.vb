Imports Priralor.Connection

Namespace Entity

    ''' <summary>The shared way the framework runs its parameterised statements.</summary>
    Friend Class EntityQuery

        ''' <summary>Runs sql with the values bound to its :name marks (names and values in pairs).</summary>
        Friend Shared Function Fill(ByVal sql As String, ByVal ParamArray nameValues() As String) As DataTable
            Dim dt As New DataTable()
            Using query As PreparedQuery = Prepare(sql, nameValues)
                query.Fill(dt)
            End Using
            Return dt
        End Function

        ''' <summary>The first row of Fill, or Nothing.</summary>
        Friend Shared Function FirstRow(ByVal sql As String, ByVal ParamArray nameValues() As String) As DataRow
            Dim dt As DataTable = Fill(sql, nameValues)
            If dt.Rows.Count = 0 Then
                Return Nothing
            End If
            Return dt.Rows(0)
        End Function

        ''' <summary>Runs a statement with the values bound to its :name marks; the rows it changed.</summary>
        Friend Shared Function Execute(ByVal sql As String, ByVal ParamArray nameValues() As String) As Integer
            Return Execute(DataAccess.GetInstance(), sql, nameValues)
        End Function

        ''' <summary>Execute on the connection (and open transaction) of db.</summary>
        Friend Shared Function Execute(ByVal db As DataAccess, ByVal sql As String, ByVal ParamArray nameValues() As String) As Integer
            Using query As PreparedQuery = Prepare(db, sql, nameValues)
                Return query.ExecuteNoQuery()
            End Using
        End Function

        Private Shared Function Prepare(ByVal sql As String, ByVal nameValues() As String) As PreparedQuery
            Return Prepare(DataAccess.GetInstance(), sql, nameValues)
        End Function

        Private Shared Function Prepare(ByVal db As DataAccess, ByVal sql As String, ByVal nameValues() As String) As PreparedQuery
            Dim query As PreparedQuery = db.CreatePreparedQuery(sql)
            For i As Integer = 0 To nameValues.Length - 1 Step 2
                query.SetString(nameValues(i), nameValues(i + 1))
            Next
            Return query
        End Function

    End Class

End Namespace
