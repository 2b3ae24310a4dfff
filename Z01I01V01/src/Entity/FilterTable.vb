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

        Friend Shared Function Fill(ByVal sql As String, ByVal ParamArray nameValues As String()) As DataTable
            Return EntityQuery.Fill(sql, Pairs(sql, nameValues).Select(Function(v) CStr(v)).ToArray())
        End Function

        Friend Shared Sub Execute(ByVal da As DataAccess, ByVal sql As String, ByVal ParamArray nameValues As Object())
            Using q As PreparedQuery = da.CreatePreparedQuery(sql)
                Dim values As Object() = Pairs(sql, nameValues)
                For i As Integer = 0 To values.Length - 1 Step 2
                    Dim name As String = CStr(values(i))
                    Dim value As Object = values(i + 1)
                    If value Is Nothing OrElse IsDBNull(value) Then
                        q.SetDBNull(name, CommDbType._String)
                    ElseIf TypeOf value Is DateTime Then
                        q.SetDate(name, CDate(value))
                    Else
                        q.SetString(name, value.ToString())
                    End If
                Next
                q.ExecuteNoQuery()
            End Using
        End Sub

        ''' <summary>
        ''' The rows of the filter <paramref name="filterNm"/> in a detail table, in the order <paramref name="orderBy"/>
        ''' (" ORDER BY ..." or ""), narrowed by the column/value pairs whose value is not empty.
        ''' </summary>
        Friend Shared Function SelectFilter(ByVal table As String, ByVal filterNm As String, ByVal orderBy As String, ByVal ParamArray columnValues As String()) As DataTable
            Dim sql As String = "SELECT * FROM " & table & " WHERE " & UserScope & " AND filter_nm = :filter_nm"
            For i As Integer = 0 To columnValues.Length - 1 Step 2
                If columnValues(i + 1) <> String.Empty Then sql &= " AND " & columnValues(i) & " = :" & columnValues(i)
            Next
            Return Fill(sql & orderBy, {"filter_nm", filterNm}.Concat(columnValues).ToArray())
        End Function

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

        ''' <summary>The user's IDs when sql has their marks, then the given pairs whose mark sql has.</summary>
        Private Shared Function Pairs(ByVal sql As String, ByVal nameValues As Object()) As Object()
            Dim list As New List(Of Object)
            If sql.Contains(":login_user_id") Then
                list.AddRange({"com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID,
                               "login_group_id", SystemContext.LoginGroupID, "login_user_id", SystemContext.LoginUserID})
            End If
            For i As Integer = 0 To nameValues.Length - 1 Step 2
                If sql.Contains(":" & CStr(nameValues(i))) Then list.AddRange({nameValues(i), nameValues(i + 1)})
            Next
            Return list.ToArray()
        End Function
    End Class
End Namespace
