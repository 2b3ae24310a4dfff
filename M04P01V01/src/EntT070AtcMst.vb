' Builds SQL text for the T070AtcMst table and runs it through PreparedQuery objects. There are
' two filtered reads that return DataTables, a soft delete that sets del_kbn to '1', a recover
' that sets it back to '0', a hard delete, and an insert. Every statement is scoped to
' SystemContext.ComMemberID and SystemContext.ComPcID, and SystemContext.CommonKiji chooses the
' ownership rule: when it is 0, rows belong to one user under a single-space login_group_id;
' otherwise they belong to the whole login group. The reads open their query from
' DataAccess.GetInstance, while the writes use the DataAccess the caller passes in. Each method
' disposes its query in Finally and passes any exception on to the caller.
Imports System.Text
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

Public Class EntT070AtcMst
    Inherits T070AtcMst



    ''' <summary>
    ''' Only the first row of condition is read, and it must have the columns kiji_cd, kiji_nm,
    ''' bunrui_kbn and del_kbn; a DBNull or empty value in any of them leaves that filter out. The
    ''' result also carries three computed columns: [選択] and update_kbn are always the literal '0',
    ''' and gen_kiji_cd and gen_kiji_nm repeat kiji_cd and kiji_nm. Because of the copies, edits to
    ''' kiji_cd or kiji_nm in the returned table still leave the values as read.
    ''' </summary>
    Public Function GetKijiData(ByVal condition As DataTable) As DataTable

        Dim result As New DataTable
        Dim dataCondition1 As DataRow = Nothing
        Dim pQuery As PreparedQuery = Nothing
        Dim strSQL As New StringBuilder()

        ' With no rows, dataCondition1 stays Nothing and the filters below are left out.
        If condition.Rows.Count > 0 Then
            dataCondition1 = condition.Rows(0)
        End If

        strSQL.AppendLine(" SELECT                                                  ")
        strSQL.AppendLine(" '0' as [選択]                                           ")
        strSQL.AppendLine(",T070AtcMst.com_member_id as [com_member_id]             ")
        strSQL.AppendLine(",T070AtcMst.com_pc_id as [com_pc_id]                     ")
        strSQL.AppendLine(",T070AtcMst.login_group_id as [login_group_id]           ")
        strSQL.AppendLine(",T070AtcMst.login_user_id as [login_user_id]           ")
        strSQL.AppendLine(",T070AtcMst.kiji_cd as [kiji_cd]             ")
        strSQL.AppendLine(",T070AtcMst.kiji_nm as [kiji_nm]             ")
        strSQL.AppendLine(",T070AtcMst.kiji_cd as [gen_kiji_cd]             ")
        strSQL.AppendLine(",T070AtcMst.kiji_nm as [gen_kiji_nm]             ")
        ' Both branches turn a NULL bunrui_kbn into an empty string, using iif when SQLType is 0
        ' and isnull otherwise, so callers of this method never see DBNull in that column.
        If SystemContext.SysInfo.SQLType = 0 Then
            strSQL.AppendLine(",iif(T070AtcMst.bunrui_kbn is null,'',T070AtcMst.bunrui_kbn) as [bunrui_kbn]             ")
        Else
            strSQL.AppendLine(",isnull(T070AtcMst.bunrui_kbn,'') as [bunrui_kbn]             ")
        End If

        strSQL.AppendLine(",T070AtcMst.del_kbn as [del_kbn]             ")
        strSQL.AppendLine(",T070AtcMst.toroku_ymd as [toroku_ymd]             ")
        strSQL.AppendLine(",T070AtcMst.koshin_login_group_id as [koshin_login_group_id]             ")
        strSQL.AppendLine(",T070AtcMst.koshin_login_user_id as [koshin_login_user_id]             ")
        strSQL.AppendLine(",T070AtcMst.koshin_ymd as [koshin_ymd]             ")
        strSQL.AppendLine(",'0' as [update_kbn]             ")

        strSQL.AppendLine(" FROM T070AtcMst                                         ")
        ' The constant true condition lets every later filter begin with AND, whichever of them
        ' are actually added.
        strSQL.AppendLine(" WHERE 1=1                                               ")
        strSQL.AppendLine(" AND T070AtcMst.com_member_id = " + SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        strSQL.AppendLine(" AND T070AtcMst.com_pc_id = " + SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        ' With CommonKiji 0, rows are private to the logged-in user, and login_group_id must be a
        ' single space. Any other value shares the rows across the login group, whatever their
        ' login_user_id is. The write methods below use the same scope, so rows this query returns
        ' are the rows they can touch.
        If SystemContext.CommonKiji = 0 Then
            strSQL.AppendLine(" AND T070AtcMst.login_group_id = " + SqlHelper.GetSqlCharForString(Space(1)))
            strSQL.AppendLine(" AND T070AtcMst.login_user_id = " + SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            strSQL.AppendLine(" AND T070AtcMst.login_group_id = " + SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
        End If

        ' DataRow values are read through ToString, so DBNull gives an empty string and the filter
        ' is skipped, just as it is for an empty value.
        If dataCondition1 IsNot Nothing AndAlso Not String.IsNullOrEmpty(dataCondition1("kiji_cd").ToString) Then
            strSQL.AppendLine(" AND T070AtcMst.kiji_cd = " + SqlHelper.GetSqlCharForString(dataCondition1("kiji_cd")))
        End If
        If dataCondition1 IsNot Nothing AndAlso Not String.IsNullOrEmpty(dataCondition1("kiji_nm").ToString) Then
            ' Unlike the other filters, the name is a partial match: kiji_nm "abc" adds AND
            ' T070AtcMst.kiji_nm LIKE '%abc%'. The value is built into the literal through
            ' ConvertSingleQuot instead of GetSqlCharForString, because it has to sit between the
            ' % signs.
            strSQL.AppendLine(" AND T070AtcMst.kiji_nm LIKE '%" & SqlHelper.ConvertSingleQuot(dataCondition1("kiji_nm").ToString) & "%'")
        End If
        If dataCondition1 IsNot Nothing AndAlso Not String.IsNullOrEmpty(dataCondition1("bunrui_kbn").ToString) Then
            strSQL.AppendLine(" AND T070AtcMst.bunrui_kbn = " + SqlHelper.GetSqlCharForString(dataCondition1("bunrui_kbn")))
        End If
        If dataCondition1 IsNot Nothing AndAlso Not String.IsNullOrEmpty(dataCondition1("del_kbn").ToString) Then
            strSQL.AppendLine(" AND T070AtcMst.del_kbn = " + SqlHelper.GetSqlCharForString(dataCondition1("del_kbn")))
        End If
        ' Rows come out oldest registration first, and kiji_cd breaks ties when two rows share a
        ' toroku_ymd.
        strSQL.AppendLine(" ORDER BY  T070AtcMst.toroku_ymd  ")
        strSQL.AppendLine(" ,T070AtcMst.kiji_cd  ")

        ' The query is disposed in Finally whether Fill succeeds or throws, and pQuery stays
        ' Nothing if CreatePreparedQuery itself fails.
        Try
            pQuery = DataAccess.GetInstance.CreatePreparedQuery(strSQL.ToString)
            pQuery.Fill(result)

        Catch ex As Exception
            Throw ex
        Finally
            If Not pQuery Is Nothing Then
                pQuery.Dispose()
            End If
        End Try
        Return result
    End Function


    ''' <summary>
    ''' Same scope and columns as GetKijiData, with four differences. bunrui_kbn is returned without
    ''' NULL replacement, kiji_nm must match exactly, del_kbn is never filtered so soft-deleted rows
    ''' are included, and the rows are ordered by kiji_cd alone.
    ''' </summary>
    Public Function GetAllKijiData(ByVal condition As DataTable) As DataTable

        Dim result As New DataTable
        Dim dataCondition1 As DataRow = Nothing
        Dim pQuery As PreparedQuery = Nothing
        Dim strSQL As New StringBuilder

        If condition.Rows.Count > 0 Then
            dataCondition1 = condition.Rows(0)
        End If

        strSQL.AppendLine(" SELECT                                                  ")
        strSQL.AppendLine(" '0' as [選択]                                           ")
        strSQL.AppendLine(",T070AtcMst.com_member_id as [com_member_id]             ")
        strSQL.AppendLine(",T070AtcMst.com_pc_id as [com_pc_id]                     ")
        strSQL.AppendLine(",T070AtcMst.login_group_id as [login_group_id]           ")
        strSQL.AppendLine(",T070AtcMst.login_user_id as [login_user_id]           ")
        strSQL.AppendLine(",T070AtcMst.kiji_cd as [kiji_cd]             ")
        strSQL.AppendLine(",T070AtcMst.kiji_nm as [kiji_nm]             ")
        strSQL.AppendLine(",T070AtcMst.kiji_cd as [gen_kiji_cd]             ")
        strSQL.AppendLine(",T070AtcMst.kiji_nm as [gen_kiji_nm]             ")
        strSQL.AppendLine(",T070AtcMst.bunrui_kbn as [bunrui_kbn]             ")
        strSQL.AppendLine(",T070AtcMst.del_kbn as [del_kbn]             ")
        strSQL.AppendLine(",T070AtcMst.toroku_ymd as [toroku_ymd]             ")
        strSQL.AppendLine(",T070AtcMst.koshin_login_group_id as [koshin_login_group_id]             ")
        strSQL.AppendLine(",T070AtcMst.koshin_login_user_id as [koshin_login_user_id]             ")
        strSQL.AppendLine(",T070AtcMst.koshin_ymd as [koshin_ymd]             ")
        strSQL.AppendLine(",'0' as [update_kbn]             ")

        strSQL.AppendLine(" FROM T070AtcMst                                         ")
        strSQL.AppendLine(" WHERE 1=1                                               ")
        strSQL.AppendLine(" AND T070AtcMst.com_member_id = " + SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        strSQL.AppendLine(" AND T070AtcMst.com_pc_id = " + SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonKiji = 0 Then
            strSQL.AppendLine(" AND T070AtcMst.login_group_id = " + SqlHelper.GetSqlCharForString(Space(1)))
            strSQL.AppendLine(" AND T070AtcMst.login_user_id = " + SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            strSQL.AppendLine(" AND T070AtcMst.login_group_id = " + SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
        End If

        If dataCondition1 IsNot Nothing AndAlso Not String.IsNullOrEmpty(dataCondition1("kiji_cd").ToString) Then
            strSQL.AppendLine(" AND T070AtcMst.kiji_cd = " + SqlHelper.GetSqlCharForString(dataCondition1("kiji_cd")))
        End If
        If dataCondition1 IsNot Nothing AndAlso Not String.IsNullOrEmpty(dataCondition1("kiji_nm").ToString) Then
            ' An exact match here, where GetKijiData uses LIKE. A search for "abc" therefore does
            ' not return a row named "abcd".
            strSQL.AppendLine(" AND T070AtcMst.kiji_nm = " + SqlHelper.GetSqlCharForString(dataCondition1("kiji_nm")))
        End If
        If dataCondition1 IsNot Nothing AndAlso Not String.IsNullOrEmpty(dataCondition1("bunrui_kbn").ToString) Then
            strSQL.AppendLine(" AND T070AtcMst.bunrui_kbn = " + SqlHelper.GetSqlCharForString(dataCondition1("bunrui_kbn")))
        End If
        ' Here toroku_ymd plays no part in the order, so the order depends only on kiji_cd.
        strSQL.AppendLine(" ORDER BY  T070AtcMst.kiji_cd  ")

        Try
            pQuery = DataAccess.GetInstance.CreatePreparedQuery(strSQL.ToString)
            pQuery.Fill(result)

        Catch ex As Exception
            Throw ex
        Finally
            If Not pQuery Is Nothing Then
                pQuery.Dispose()
            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Marks rows deleted by setting del_kbn to '1' instead of removing them, so they can still be
    ''' found by GetAllKijiData, or by GetKijiData with a del_kbn filter. Rows are matched on the
    ''' SystemContext scope plus both kiji_cd and kiji_nm; the scope values come from SystemContext,
    ''' not from the ID arguments.
    ''' </summary>
    Public Sub LogicDelete(ByVal com_member_id As String, ByVal com_pc_id As String, ByVal login_group_id As String, ByVal login_user_id As String, ByVal kiji_cd As String, ByVal kiji_nm As String, ByVal dAccess As DataAccess)

        Dim pQuery As PreparedQuery = Nothing
        Dim strSQL As New StringBuilder

        strSQL.AppendLine(" UPDATE T070AtcMst ")
        strSQL.AppendLine(" SET del_kbn = '1' ")
        strSQL.AppendLine(" WHERE 1=1 ")
        strSQL.AppendLine(" AND T070AtcMst.com_member_id = " + SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        strSQL.AppendLine(" AND T070AtcMst.com_pc_id = " + SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonKiji = 0 Then
            strSQL.AppendLine(" AND T070AtcMst.login_group_id = " + SqlHelper.GetSqlCharForString(Space(1)))
            strSQL.AppendLine(" AND T070AtcMst.login_user_id = " + SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            strSQL.AppendLine(" AND T070AtcMst.login_group_id = " + SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        strSQL.AppendLine(" AND T070AtcMst.kiji_cd = " + SqlHelper.GetSqlCharForString(kiji_cd))
        strSQL.AppendLine(" AND T070AtcMst.kiji_nm = " + SqlHelper.GetSqlCharForString(kiji_nm))

        Try
            ' The statement runs through the caller's dAccess and not the shared GetInstance. This
            ' lets the caller run several writes through the same DataAccess object.
            pQuery = dAccess.CreatePreparedQuery(strSQL.ToString)
            pQuery.ExecuteNoQuery()

        Catch ex As Exception
            Throw ex
        Finally
            If Not pQuery Is Nothing Then
                pQuery.Dispose()
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 記事復活処理 
    ''' </summary>
    Public Sub Recover(ByVal com_member_id As String, ByVal com_pc_id As String, ByVal login_group_id As String, ByVal login_user_id As String, ByVal kiji_cd As String, ByVal dAccess As DataAccess)

        ' Sets del_kbn back to '0' for rows in the SystemContext scope. Only kiji_cd is matched,
        ' not kiji_nm, so every row with that code in scope is restored, even though LogicDelete
        ' needed both code and name to mark it.
        Dim pQuery As PreparedQuery = Nothing
        Dim strSQL As New StringBuilder

        strSQL.AppendLine(" UPDATE T070AtcMst ")
        strSQL.AppendLine(" SET del_kbn = '0' ")
        strSQL.AppendLine(" WHERE 1=1 ")
        strSQL.AppendLine(" AND T070AtcMst.com_member_id = " + SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        strSQL.AppendLine(" AND T070AtcMst.com_pc_id = " + SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonKiji = 0 Then
            strSQL.AppendLine(" AND T070AtcMst.login_group_id = " + SqlHelper.GetSqlCharForString(Space(1)))
            strSQL.AppendLine(" AND T070AtcMst.login_user_id = " + SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            strSQL.AppendLine(" AND T070AtcMst.login_group_id = " + SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        strSQL.AppendLine(" AND T070AtcMst.kiji_cd = " + SqlHelper.GetSqlCharForString(kiji_cd))

        Try
            pQuery = dAccess.CreatePreparedQuery(strSQL.ToString)
            pQuery.ExecuteNoQuery()

        Catch ex As Exception
            Throw ex
        Finally
            If Not pQuery Is Nothing Then
                pQuery.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' データ削除処理 
    ''' </summary>
    Public Sub PhysicalDelete(ByVal com_member_id As String, ByVal com_pc_id As String, ByVal login_group_id As String, ByVal login_user_id As String, ByVal kiji_cd As String, ByVal kiji_nm As String, ByVal dAccess As DataAccess)

        ' Removes rows outright, whatever their del_kbn. The match is the same as LogicDelete's:
        ' the SystemContext scope plus both kiji_cd and kiji_nm. If no row matches, the statement
        ' simply affects nothing.
        Dim pQuery As PreparedQuery = Nothing
        Dim strSQL As New StringBuilder

        strSQL.AppendLine(" DELETE FROM T070AtcMst ")
        strSQL.AppendLine(" WHERE 1=1 ")
        strSQL.AppendLine(" AND T070AtcMst.com_member_id = " + SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        strSQL.AppendLine(" AND T070AtcMst.com_pc_id = " + SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonKiji = 0 Then
            strSQL.AppendLine(" AND T070AtcMst.login_group_id = " + SqlHelper.GetSqlCharForString(Space(1)))
            strSQL.AppendLine(" AND T070AtcMst.login_user_id = " + SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            strSQL.AppendLine(" AND T070AtcMst.login_group_id = " + SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        strSQL.AppendLine(" AND T070AtcMst.kiji_cd = " + SqlHelper.GetSqlCharForString(kiji_cd))
        strSQL.AppendLine(" AND T070AtcMst.kiji_nm = " + SqlHelper.GetSqlCharForString(kiji_nm))
        Try
            pQuery = dAccess.CreatePreparedQuery(strSQL.ToString)
            pQuery.ExecuteNoQuery()

        Catch ex As Exception
            Throw ex
        Finally
            If Not pQuery Is Nothing Then
                pQuery.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other statements, the member, PC and user values come from the arguments and not
    ''' from SystemContext. A row is only visible to the reads above if the caller passes values
    ''' equal to SystemContext.ComMemberID, ComPcID and, under CommonKiji 0, LoginUserID.
    ''' </summary>
    Public Sub Insert(ByVal com_member_id As String, ByVal com_pc_id As String, ByVal login_group_id As String, ByVal login_user_id As String, ByVal kiji_cd As String, ByVal kiji_nm As String, ByVal bunrui_kbn As String, ByVal toroku_ymd As DateTime, ByVal dAccess As DataAccess)
        Dim pQuery As PreparedQuery = Nothing
        Dim sqlstr As New StringBuilder
        Try
            sqlstr = New StringBuilder
            sqlstr.AppendLine(" INSERT INTO T070AtcMst ")
            sqlstr.AppendLine(" (                            ")
            sqlstr.AppendLine(" com_member_id                   ")
            sqlstr.AppendLine(",com_pc_id                   ")
            sqlstr.AppendLine(",login_group_id                   ")
            sqlstr.AppendLine(",login_user_id                   ")
            sqlstr.AppendLine(",kiji_cd                   ")
            sqlstr.AppendLine(",kiji_nm                  ")
            sqlstr.AppendLine(",bunrui_kbn                   ")
            sqlstr.AppendLine(",del_kbn                   ")
            sqlstr.AppendLine(",toroku_ymd                     ")
            sqlstr.AppendLine(",koshin_login_group_id                     ")
            sqlstr.AppendLine(",koshin_login_user_id                     ")
            sqlstr.AppendLine(",koshin_ymd                      ")
            sqlstr.AppendLine(" ) VALUES (                   ")
            ' The values must stay in the same order as the column list above, since the INSERT
            ' pairs them by position.
            sqlstr.AppendLine(SqlHelper.GetSqlCharForString(com_member_id))
            sqlstr.AppendLine("," & SqlHelper.GetSqlCharForString(com_pc_id))
            ' Under CommonKiji 0 the group column is written as a single space, which is what the
            ' private-row filter in every other method looks for. Otherwise the login_group_id
            ' argument is stored, so the row is shared by that group.
            If SystemContext.CommonKiji = 0 Then
                sqlstr.AppendLine("," & SqlHelper.GetSqlCharForString(Space(1)))
            Else
                sqlstr.AppendLine("," & SqlHelper.GetSqlCharForString(login_group_id))
            End If

            sqlstr.AppendLine("," & SqlHelper.GetSqlCharForString(login_user_id))
            sqlstr.AppendLine("," & SqlHelper.GetSqlCharForString(kiji_cd, False, False))
            sqlstr.AppendLine("," & SqlHelper.GetSqlCharForString(kiji_nm))
            sqlstr.AppendLine("," & SqlHelper.GetSqlCharForString(bunrui_kbn))
            ' New rows always start as not deleted; del_kbn is written as an unquoted 0, while the
            ' reads and updates compare it with the quoted '0' and '1'.
            sqlstr.AppendLine("," & "0")
            ' A DateTime left at its default value (Nothing) falls back to
            ' SqlHelper.ConvertSqlDate(), the same expression used for koshin_ymd below. Any other
            ' value is formatted through GetSqlCharForDate.
            If toroku_ymd = Nothing Then
                sqlstr.AppendLine("," & SqlHelper.ConvertSqlDate())
            Else
                sqlstr.AppendLine("," & SqlHelper.GetSqlCharForDate(toroku_ymd, True))
            End If
            ' The koshin_ group ID always takes the argument as given, even when CommonKiji 0
            ' stored a single space in login_group_id above.
            sqlstr.AppendLine("," & SqlHelper.GetSqlCharForString(login_group_id))
            sqlstr.AppendLine("," & SqlHelper.GetSqlCharForString(login_user_id))
            sqlstr.AppendLine("," & SqlHelper.ConvertSqlDate())
            sqlstr.AppendLine(" )                            ")

            pQuery = dAccess.CreatePreparedQuery(sqlstr.ToString)
            pQuery.ExecuteNoQuery()

        Catch ex As Exception
            Throw ex
        Finally
            If Not pQuery Is Nothing Then
                pQuery.Dispose()
            End If
        End Try
    End Sub

End Class
