' Reads and changes rows of T070GrpDlivryPlcMst, and fills or clears the T070WrkTblFwdDat work
' table, by building SQL text in a StringBuilder and running it through a PreparedQuery that each
' method disposes in its Finally block. Every statement on the master table is limited to the
' current SystemContext member and PC id, and then to either one login user or one login group,
' depending on SystemContext.CommonCust. GetTodokeGroupData opens its own DataAccess instance. The
' writing methods take a DataAccess from the caller, so several calls can share one transaction.
' PhysicalDelete only removes rows that LogicDelete has already marked with del_kbn '1'.
Option Strict On
Option Explicit On
Imports System.Text
Imports System.Data.SqlClient
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

Partial Public Class EntT070GrpDlivryPlcMst
    Inherits T070GrpDlivryPlcMst

#Region "SEARCH"
    ''' <summary>
    ''' グループ届け先マスタ（T070GrpDlivryPlcMst)の情報を取得する
    ''' </summary>
    ''' <param name="condition">検索条件が設定されたテーブル</param>
    ''' <returns>取得したデータ</returns>
    Public Function GetTodokeGroupData(condition As DataTable) As DataTable
        Dim result As New DataTable
        Dim row As DataRow = Nothing
        Dim sql As New StringBuilder
        Dim query As PreparedQuery = Nothing
        If condition.Rows.Count > 0 Then
            row = condition.Rows(0)
        End If
        '   SQL文を作成
        sql.Append(" SELECT  DISTINCT                                                 ")
        ' The first column is a constant '0' selection flag. DeleteAndRevive in LogicMain reads it
        ' by index 0 and acts only on rows where it has been changed to "1", so this column must
        ' stay first.
        sql.Append(" '0' as [選択]                                                 ")
        sql.Append(",T070GrpDlivryPlcMst.com_member_id as [com_member_id]             ")
        sql.Append(",T070GrpDlivryPlcMst.com_pc_id as [com_pc_id]                     ")
        sql.Append(",T070GrpDlivryPlcMst.login_group_id as [login_group_id]           ")
        sql.Append(",T070GrpDlivryPlcMst.login_user_id as [login_user_id]             ")
        sql.Append(",T070GrpDlivryPlcMst.todoke_group_cd as [todoke_group_cd]   ")
        sql.Append(",T070GrpDlivryPlcMst.todoke_group_nm as [todoke_group_nm] ")
        sql.Append(",T070GrpDlivryPlcMst.del_kbn                as [del_kbn]          ")
        sql.Append(",'0'                               as [update_kbn]       ")
        sql.Append(" FROM T070GrpDlivryPlcMst                                         ")
        ' WHERE 1=1 lets every later condition start with AND, whether or not an optional filter
        ' comes before it.
        sql.Append(" WHERE 1=1                                               ")
        sql.Append(" AND T070GrpDlivryPlcMst.com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        sql.Append(" AND T070GrpDlivryPlcMst.com_pc_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        ' When CommonCust is 0 the rows belong to one user: login_group_id must be a single space
        ' and login_user_id the current user. Otherwise the rows are shared by the current login
        ' group, with no user filter. The same split is repeated in every master-table statement
        ' below, so a change here must be made in all of them.
        If SystemContext.CommonCust = 0 Then
            sql.AppendLine(" AND login_group_id = " & SqlHelper.GetSqlCharForString(Space(1)))
            sql.AppendLine(" AND login_user_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine(" AND login_group_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        '   条件が設定されている時はSQL文を追加
        If row IsNot Nothing Then
            '届け先グループCode
            If String.IsNullOrEmpty(row.Item("todoke_group_cd").ToString) = False Then
                sql.Append(" AND T070GrpDlivryPlcMst.todoke_group_cd = " & SqlHelper.GetSqlCharForString(row.Item("todoke_group_cd")))
            End If

            '届け先グループName
            If String.IsNullOrEmpty(row.Item("todoke_group_nm").ToString) = False Then
                ' The name is matched as a substring, so 東京 becomes LIKE '%東京%'. The surrounding
                ' quotes are written here, so only ConvertSingleQuot is applied to the text, not
                ' GetSqlCharForString.
                sql.Append(" AND   T070GrpDlivryPlcMst.todoke_group_nm LIKE '%" & SqlHelper.ConvertSingleQuot(row.Item("todoke_group_nm").ToString) & "%'")
            End If
            '削除区分
            If String.IsNullOrEmpty(row.Item("del_kbn").ToString) = False Then
                sql.Append(" AND T070GrpDlivryPlcMst.del_kbn = " & SqlHelper.GetSqlCharForString(row.Item("del_kbn")))
            End If
        End If
        sql.AppendLine(" ORDER BY  T070GrpDlivryPlcMst.com_member_id  ")
        sql.AppendLine(" , T070GrpDlivryPlcMst.com_pc_id                                         ")
        sql.AppendLine(" , T070GrpDlivryPlcMst.login_group_id ")
        sql.AppendLine(" , T070GrpDlivryPlcMst.login_user_id                                        ")
        ' An exception from creating or filling the query is rethrown to the caller, and the query
        ' is disposed either way. result is returned only after Fill succeeds.
        Try
            '   SQL分を実行してデータを取得
            query = DataAccess.GetInstance.CreatePreparedQuery(sql.ToString)
            query.Fill(result)

        Catch ex As Exception
            '   例外が発生した時
            Throw ex
        Finally
            If query IsNot Nothing Then
                query.Dispose()
            End If
        End Try
        Return result
    End Function
#End Region

#Region "UPDATEDATA"
    ''' <summary>
    ''' DB登録処理
    ''' </summary>
    ''' <returns>処理結果</returns>
    Public Function UpdateData(dAccess As DataAccess, com_member_id As String, ByRef com_pc_id As String, login_group_id As String, login_user_id As String, todoke_group_cd As String, todoke_group_nm As String) As Boolean

        Dim upTodokeQuery As New StringBuilder
        Dim query As PreparedQuery = Nothing
        Dim result = False

        upTodokeQuery.AppendLine("UPDATE T070GrpDlivryPlcMst ")
        upTodokeQuery.AppendLine("SET ")
        upTodokeQuery.AppendLine("todoke_group_nm =" & SqlHelper.GetSqlCharForString(todoke_group_nm))
        upTodokeQuery.AppendLine(",koshin_login_group_id =" & SqlHelper.GetSqlCharForString(login_group_id))
        upTodokeQuery.AppendLine(",koshin_login_user_id  =" & SqlHelper.GetSqlCharForString(login_user_id))
        upTodokeQuery.AppendLine(",koshin_ymd            = " & SqlHelper.ConvertSqlDate())
        upTodokeQuery.AppendLine(" WHERE 1 = 1             ")
        upTodokeQuery.AppendLine(" AND T070GrpDlivryPlcMst.com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        upTodokeQuery.AppendLine(" AND T070GrpDlivryPlcMst.com_pc_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonCust = 0 Then
            upTodokeQuery.AppendLine(" AND T070GrpDlivryPlcMst.login_group_id = " & SqlHelper.GetSqlCharForString(Space(1)))
            upTodokeQuery.AppendLine(" AND T070GrpDlivryPlcMst.login_user_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            upTodokeQuery.AppendLine(" AND T070GrpDlivryPlcMst.login_group_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        upTodokeQuery.AppendLine(" AND todoke_group_cd  =" & SqlHelper.GetSqlCharForString(todoke_group_cd))
        ' The statement runs on the caller's dAccess, so it belongs to any transaction the caller
        ' began there. The result is True whenever the method returns, even when no row matched. A
        ' database failure is rethrown rather than returned as False.
        Try
            query = dAccess.CreatePreparedQuery(upTodokeQuery.ToString)
            query.ExecuteNoQuery()
            result = True
        Catch ex As Exception
            Throw ex

        Finally
            If query IsNot Nothing Then
                query.Dispose()
            End If
        End Try
        Return result
    End Function
#End Region
    ''' <summary>
    ''' 論理削除
    ''' </summary>
    Public Sub LogicDelete(com_member_id As String, com_pc_id As String, login_group_id As String, login_user_id As String, todoke_group_cd As String, dAccess As DataAccess)
        Dim sqlBuilder As StringBuilder = New StringBuilder
        Dim query As PreparedQuery = Nothing
        sqlBuilder.AppendLine(" UPDATE T070GrpDlivryPlcMst ")
        sqlBuilder.AppendLine(" SET del_kbn = '1' ")
        sqlBuilder.AppendLine(" WHERE 1=1 ")
        sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.com_pc_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonCust = 0 Then
            sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.login_group_id = " & SqlHelper.GetSqlCharForString(Space(1)))
            sqlBuilder.Append(" AND T070GrpDlivryPlcMst.login_user_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.login_group_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.todoke_group_cd = " & SqlHelper.GetSqlCharForString(todoke_group_cd))

        Try
            query = dAccess.CreatePreparedQuery(sqlBuilder.ToString())
            query.ExecuteNoQuery()
        Catch ex As Exception
            Throw ex
        Finally
            If Not query Is Nothing Then
                query.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 回復
    ''' </summary>
    Public Sub Recover(com_member_id As String, com_pc_id As String, login_group_id As String, login_user_id As String, todoke_group_cd As String, dAccess As DataAccess)
        ' Reverses LogicDelete by setting del_kbn back to '0' for the same scope and group code.
        ' It does not check the current del_kbn, so a row that is not deleted simply stays '0'.
        Dim sqlBuilder As StringBuilder = New StringBuilder
        Dim query As PreparedQuery = Nothing
        sqlBuilder.AppendLine(" UPDATE T070GrpDlivryPlcMst ")
        sqlBuilder.AppendLine(" SET del_kbn = '0' ")
        sqlBuilder.AppendLine(" WHERE 1=1 ")
        sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.com_pc_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonCust = 0 Then
            sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.login_group_id = " & SqlHelper.GetSqlCharForString(Space(1)))
            sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.login_user_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.login_group_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.todoke_group_cd = " & SqlHelper.GetSqlCharForString(todoke_group_cd))

        Try
            query = dAccess.CreatePreparedQuery(sqlBuilder.ToString())
            query.ExecuteNoQuery()
        Catch ex As Exception
            Throw ex
        Finally
            If Not query Is Nothing Then
                query.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 物理削除
    ''' </summary>
    Public Sub PhysicalDelete(com_member_id As String, com_pc_id As String, login_group_id As String, login_user_id As String, todoke_group_cd As String, dAccess As DataAccess)
        ' The del_kbn = '1' condition means only logically deleted rows are removed. For example,
        ' a group with del_kbn '0' matches nothing here and stays in the table.
        Dim sqlBuilder As StringBuilder = New StringBuilder
        Dim query As PreparedQuery = Nothing
        sqlBuilder.AppendLine(" DELETE FROM T070GrpDlivryPlcMst ")
        sqlBuilder.AppendLine(" WHERE 1=1 ")
        sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.com_pc_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonCust = 0 Then
            sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.login_group_id = " & SqlHelper.GetSqlCharForString(Space(1)))
            sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.login_user_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.login_group_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.todoke_group_cd = " & SqlHelper.GetSqlCharForString(todoke_group_cd))
        sqlBuilder.AppendLine(" AND T070GrpDlivryPlcMst.del_kbn = '1'")
        Try
            query = dAccess.CreatePreparedQuery(sqlBuilder.ToString())
            query.ExecuteNoQuery()
        Catch ex As Exception
            Throw ex
        Finally
            If Not query Is Nothing Then
                query.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' ワークテーブルのデータを削除
    ''' </summary>
    ''' <param name="dAccess">データアクセス</param>
    Public Sub DeleteWorkTable(dAccess As DataAccess)

        ' Removes the work rows that InsertWorkTable writes for the current machine, matched on
        ' the same machine_id and process_id. Rows of other machines or other process ids stay.
        Dim query As PreparedQuery = Nothing
        Dim sqlBuilder As New StringBuilder

        Try

            '   SQL文を作成
            sqlBuilder.AppendLine(" DELETE FROM T070WrkTblFwdDat ")
            sqlBuilder.AppendLine(" WHERE   1=1                  ")
            sqlBuilder.AppendLine(" and machine_id =" & SqlHelper.GetSqlCharForString(SystemContext.MachineId))
            ' This literal must be identical to the one in InsertWorkTable, or the two methods
            ' would address different rows.
            sqlBuilder.AppendLine(" and process_id =" & SqlHelper.GetSqlCharForString("420107M12P01V02"))
            query = dAccess.CreatePreparedQuery(sqlBuilder.ToString)
            '   SQLを実行
            query.ExecuteNoQuery()
        Catch ex As Exception
            Throw ex
        Finally
            '   クエリを解放
            If query IsNot Nothing Then
                query.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' ワークテーブルに届け先グループのデータを挿入
    ''' </summary>
    ''' <param name="dAccess">データアクセス</param>
    Public Sub InsertWorkTable(todoke_group_cd As String, seq As Integer, dAccess As DataAccess)

        Dim query As PreparedQuery = Nothing
        Dim sqlBuilder As New StringBuilder

        Try

            '   SQL文を作成
            sqlBuilder = New StringBuilder
            ' value01 holds the group code, and sort_seq is passed through GetSqlCharForString
            ' like the text columns. LogicMain passes the ResultTable row index as seq, so for seq
            ' 2 the third row's code is written with sort_seq 2.
            sqlBuilder.AppendLine(" INSERT INTO T070WrkTblFwdDat ")
            sqlBuilder.AppendLine(" (                            ")
            sqlBuilder.AppendLine(" machine_id                   ")
            sqlBuilder.AppendLine(",process_id                   ")
            sqlBuilder.AppendLine(",sort_seq                     ")
            sqlBuilder.AppendLine(",value01                      ")
            sqlBuilder.AppendLine(" ) VALUES (                   ")
            sqlBuilder.AppendLine(SqlHelper.GetSqlCharForString(SystemContext.MachineId))
            sqlBuilder.AppendLine("," & SqlHelper.GetSqlCharForString("420107M12P01V02"))
            sqlBuilder.AppendLine("," & SqlHelper.GetSqlCharForString(seq))
            sqlBuilder.AppendLine("," & SqlHelper.GetSqlCharForString(todoke_group_cd))
            sqlBuilder.AppendLine(" )                            ")
            query = dAccess.CreatePreparedQuery(sqlBuilder.ToString)
            '   SQLを実行
            query.ExecuteNoQuery()
        Catch ex As Exception
            Throw ex
        Finally
            '   クエリを解放
            If query IsNot Nothing Then
                query.Dispose()
            End If
        End Try
    End Sub
End Class
