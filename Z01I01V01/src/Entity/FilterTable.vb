Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity
    ''' <summary>
    ''' Reads and writes of the six filter tables of M05 (T070MstStgInpOupHer and its detail tables).
    ''' Every row belongs to the logged-in user: reads take UserScope, and inserted rows get the
    ''' user's four IDs whatever the row held (so a filter imported from another PC becomes this user's).
    ''' Values are bound to :name marks, given as name/value pairs.
    ''' </summary>
    Friend NotInheritable Class FilterTable
        Friend Const UserScope As String = "com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND login_group_id = :login_group_id AND login_user_id = :login_user_id"
        Private Shared ReadOnly UserColumns As String() = {"com_member_id", "com_pc_id", "login_group_id", "login_user_id"}

        Friend Shared Function Fill(ByVal sql As String, ByVal ParamArray nameValues As Object()) As DataTable
            Dim dt As New DataTable
            Using q As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(sql)
                Bind(q, sql, nameValues)
                q.Fill(dt)
            End Using
            Return dt
        End Function

        Friend Shared Sub Execute(ByVal da As DataAccess, ByVal sql As String, ByVal ParamArray nameValues As Object())
            Using q As PreparedQuery = da.CreatePreparedQuery(sql)
                Bind(q, sql, nameValues)
                q.ExecuteNoQuery()
            End Using
        End Sub

        ''' <summary>Deletes the rows of the filter <paramref name="filterNm"/> from a detail table.</summary>
        Friend Shared Sub DeleteFilter(ByVal da As DataAccess, ByVal table As String, ByVal filterNm As String)
            Execute(da, "DELETE FROM " & table & " WHERE " & UserScope & " AND filter_nm = :filter_nm", "filter_nm", filterNm)
        End Sub

        ''' <summary>Replaces the rows of the filter <paramref name="filterNm"/> in a detail table by those of <paramref name="dt"/>.</summary>
        Friend Shared Sub ReplaceFilter(ByVal da As DataAccess, ByVal table As String, ByVal dt As DataTable, ByVal filterNm As String)
            DeleteFilter(da, table, filterNm)
            Insert(da, table, dt, "filter_nm", filterNm)
        End Sub

        ''' <summary>
        ''' Inserts the rows of <paramref name="dt"/> (deleted ones left out) into <paramref name="table"/>:
        ''' the columns both have, the user's IDs, and the given name/value pairs in place of the row's values.
        ''' </summary>
        Friend Shared Sub Insert(ByVal da As DataAccess, ByVal table As String, ByVal dt As DataTable, ByVal ParamArray nameValues As Object())
            Dim schema As New DataTable
            Using q As PreparedQuery = da.CreatePreparedQuery("SELECT * FROM " & table & " WHERE 1 = 0")
                q.Fill(schema)
            End Using
            Dim given As New List(Of String)
            For i As Integer = 0 To nameValues.Length - 1 Step 2
                given.Add(CStr(nameValues(i)))
            Next
            Dim cols As List(Of DataColumn) = schema.Columns.Cast(Of DataColumn).Where(Function(c) dt.Columns.Contains(c.ColumnName) OrElse
                given.Contains(c.ColumnName) OrElse UserColumns.Contains(c.ColumnName)).ToList()
            Dim sql As String = "INSERT INTO " & table & " (" & String.Join(", ", cols.Select(Function(c) c.ColumnName)) &
                ") VALUES (:" & String.Join(", :", cols.Select(Function(c) c.ColumnName)) & ")"

            For Each row As DataRow In dt.Rows
                If row.RowState = DataRowState.Deleted Then Continue For
                Dim values As New List(Of Object)(nameValues)
                For Each c As DataColumn In cols
                    If given.Contains(c.ColumnName) OrElse UserColumns.Contains(c.ColumnName) Then Continue For
                    Dim value As Object = row(c.ColumnName)
                    ' Dates read from an exported file come as text.
                    If c.DataType Is GetType(DateTime) AndAlso TypeOf value Is String Then value = DateTime.Parse(CStr(value))
                    values.Add(c.ColumnName)
                    values.Add(value)
                Next
                Execute(da, sql, values.ToArray())
            Next
        End Sub

        Private Shared Sub Bind(ByVal q As PreparedQuery, ByVal sql As String, ByVal nameValues As Object())
            If sql.Contains(":login_user_id") Then
                q.SetString("com_member_id", SystemContext.ComMemberID)
                q.SetString("com_pc_id", SystemContext.ComPcID)
                q.SetString("login_group_id", SystemContext.LoginGroupID)
                q.SetString("login_user_id", SystemContext.LoginUserID)
            End If
            For i As Integer = 0 To nameValues.Length - 1 Step 2
                Dim name As String = CStr(nameValues(i))
                Dim value As Object = nameValues(i + 1)
                If Not sql.Contains(":" & name) Then Continue For
                If value Is Nothing OrElse IsDBNull(value) Then
                    q.SetDBNull(name, CommDbType._String)
                ElseIf TypeOf value Is DateTime Then
                    q.SetDate(name, CDate(value))
                Else
                    q.SetString(name, value.ToString())
                End If
            Next
        End Sub
    End Class
End Namespace
