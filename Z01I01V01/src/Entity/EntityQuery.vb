Imports Priralor.Connection

Namespace Entity

    ''' <summary>The shared way the common entities run their parameterised SELECTs.</summary>
    Friend Class EntityQuery

        ''' <summary>Runs sql with the values bound to its :name marks (names and values in pairs).</summary>
        Friend Shared Function Fill(ByVal sql As String, ByVal ParamArray nameValues() As String) As DataTable
            Dim dt As New DataTable()
            Dim query As PreparedQuery = Nothing
            Try
                query = DataAccess.GetInstance().CreatePreparedQuery(sql)
                For i As Integer = 0 To nameValues.Length - 1 Step 2
                    query.SetString(nameValues(i), nameValues(i + 1))
                Next
                query.Fill(dt)
            Finally
                If query IsNot Nothing Then
                    query.Dispose()
                End If
            End Try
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

    End Class

End Namespace
