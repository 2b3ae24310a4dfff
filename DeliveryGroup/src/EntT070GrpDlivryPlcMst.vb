Option Strict On

Imports System.Text
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility.SqlHelper
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

''' <summary>
''' Adds SQL-building read and write methods to the inherited entity type for the same table.
''' </summary>
Public Class EntT070GrpDlivryPlcMst
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070GrpDlivryPlcMst

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' 顧客別グループデータを取得する
    ''' </summary>
    ''' <param name="machineID">PCマシンキー</param>
    ''' <returns>明細部用DataTable</returns>
    Public Function GetKokyakuGroupDetailData(ByVal machineID As String, ByVal NowPage As Integer) As DataTable

        ' Returns one row per live customer entry of the group that page NowPage points to. The
        ' table is empty if the page has no work row or the group has no matching entries.
        Dim dt As New DataTable()
        Dim prep As PreparedQuery = Nothing
        Dim sql As New StringBuilder

        sql.AppendLine(" SELECT                 ")
        sql.AppendLine(" CG.com_member_id           ") '-- 共通会員ID
        sql.AppendLine(",CG.com_pc_id               ") '-- 共通端末ID
        sql.AppendLine(",CG.login_group_id          ") '-- ログイングループID
        sql.AppendLine(",CG.login_user_id           ") '-- ログインユーザID
        sql.AppendLine(",CG.kokyaku_long_cd               ") '-- 顧客長コード
        ' This is a second copy of the stored customer code under its own name. The delete methods
        ' key on this copy, not on kokyaku_long_cd, so a row is still matched by the value read
        ' here even if kokyaku_long_cd in the DataTable is edited later.
        sql.AppendLine(",kokyaku_long_cd AS gen_kokyaku_long_cd        ") '-- 顧客長コード
        sql.AppendLine(",CG.todoke_group_cd               ") '-- 届けグループコード
        sql.AppendLine(",CG.todoke_group_nm               ") '-- 届けグループ名
        ' Each part is trimmed before concatenation to drop the padding of fixed-width columns.
        ' For example, "ABC  " and "DEF " give "ABCDEF".
        sql.AppendLine(",RTRIM(CM.kokyaku1_nm) + RTRIM(CM.kokyaku2_nm) AS kokyaku_nm            ") '-- 顧客名
        sql.AppendLine(",RTRIM(CM.kokyaku_adr1) + RTRIM(CM.kokyaku_adr2) + RTRIM(CM.kokyaku_adr3)  AS kokyaku_adr               ") '-- 顧客住所
        sql.AppendLine(",CM.kokyaku_zip                ") '-- 顧客郵便番号
        sql.AppendLine(",CM.kokyaku_tel                ") '-- 顧客電話番号
        sql.AppendLine(",CG.sort_seq                ") '-- ソート順
        sql.AppendLine(",CG.del_kbn            ") '-- 削除区分
        sql.AppendLine(",CG.toroku_ymd              ") '-- 登録日時
        sql.AppendLine(",CG.koshin_login_group_id   ") '-- 更新ログイングループID
        sql.AppendLine(",CG.koshin_login_user_id    ") '-- 更新ログインユーザID
        sql.AppendLine(",CG.koshin_ymd              ") '-- 更新日時
        ' These four constant columns are not stored in the table. They give every row read from
        ' the database an update and change state of '0', a data source of 'Server', and a
        ' selection flag holding the string 'False'.
        sql.AppendLine(",'0' AS update_kbn              ") '-- 更新区分(ローカル・UI)
        sql.AppendLine(",'0' AS change_kbn              ") '-- 変更区分(一覧・明細)
        sql.AppendLine(",'Server' AS data_kbn              ") '-- データ区分(ローカル・DB)
        sql.AppendLine(",'False' AS 選択              ") '-- 選択
        sql.AppendLine(" FROM                    ")
        sql.AppendLine("   T070GrpDlivryPlcMst AS CG       ")
        sql.AppendLine("   ,T070CliMst         AS CM       ")
        sql.AppendLine("   ,T070WrkTblFwdDat   AS WK       ")
        sql.AppendLine(" WHERE 1 = 1             ")
        ' Work-table rows are limited to this machine and a fixed process id, so only rows written
        ' for this machine under that id supply group codes.
        sql.AppendLine(" AND WK.machine_id = " & GetSqlCharForString(machineID))
        sql.AppendLine(" AND WK.process_id = " & GetSqlCharForString("420107M12P01V02"))
        sql.AppendLine(" AND CG.com_member_id = " & GetSqlCharForString(SystemContext.ComMemberID))
        sql.AppendLine(" AND CG.com_pc_id = " & GetSqlCharForString(SystemContext.ComPcID))
        ' Scope rule used by every statement here: when CommonCust is 0, rows are matched on a
        ' single-space login_group_id and the login user id. Any other value matches the login
        ' group id alone, so the rows are shared by all users of that group.
        If SystemContext.CommonCust = 0 Then
            sql.AppendLine(" AND CG.login_group_id = " & GetSqlCharForString(Space(1)))
            sql.AppendLine(" AND CG.login_user_id = " & GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine(" AND CG.login_group_id = " & GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        ' Trimming both sides lets a padded code match an unpadded one; for example, 'G01  '
        ' equals 'G01'.
        sql.AppendLine(" AND RTRIM(CG.todoke_group_cd) = RTRIM(WK.value01)  ")
        ' The page number selects the work rows whose sort_seq equals it. Page 3, for example,
        ' reads the group code held in value01 of the work row with sort_seq 3.
        sql.AppendLine(" AND WK.sort_seq = " & GetSqlCharForNumber(NowPage))
        sql.AppendLine(" AND RTRIM(CM.kokyaku_long_seq) = RTRIM(CG.kokyaku_long_cd)  ")
        ' Only customers of type '1' and entries that are not logically deleted are listed, so
        ' rows marked by LogicDetailDataDelete drop out of this result.
        sql.AppendLine(" AND CM.kokyaku_otodoke_sbt = '1'  ")
        sql.AppendLine(" AND CG.del_kbn = '0'  ")
        sql.AppendLine(" ORDER BY")
        sql.AppendLine("   CG.kokyaku_long_cd")

        Try

            ' Reads use the instance from DataAccess.GetInstance rather than a DataAccess passed
            ' in.
            prep = DataAccess.GetInstance.CreatePreparedQuery(sql.ToString)

            prep.Fill(dt)

        Catch ex As Exception
            Throw ex
        Finally
            ' prep is still Nothing if CreatePreparedQuery throws, hence the check before Dispose.
            If prep IsNot Nothing Then
                prep.Dispose()
            End If
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' 顧客別グループヘッドデータを取得する
    ''' </summary>
    ''' <param name="machineID">PCマシンキー</param>
    ''' <returns>ヘッド部用DataTable</returns>
    Public Function GetKokyakuGroupHeadData(ByVal machineID As String, ByVal NowPage As Integer) As DataTable

        ' Returns the page's group code and name without joining the customer master. There is one
        ' row per entry of that group, with no del_kbn filter, and each row repeats the same code
        ' and name.
        Dim dt As New DataTable()
        Dim prep As PreparedQuery = Nothing
        Dim sql As New StringBuilder

        sql.AppendLine(" SELECT                 ")
        sql.AppendLine(" CG.todoke_group_cd               ") '-- 届けグループコード
        sql.AppendLine(",CG.todoke_group_nm               ") '-- 届けグループ名
        sql.AppendLine(" FROM                    ")
        sql.AppendLine("   T070GrpDlivryPlcMst AS CG       ")
        sql.AppendLine("   ,T070WrkTblFwdDat   AS WK       ")
        sql.AppendLine(" WHERE 1 = 1             ")
        sql.AppendLine(" AND WK.machine_id = " & GetSqlCharForString(machineID))
        sql.AppendLine(" AND WK.process_id = " & GetSqlCharForString("420107M12P01V02"))
        sql.AppendLine(" AND CG.com_member_id = " & GetSqlCharForString(SystemContext.ComMemberID))
        sql.AppendLine(" AND CG.com_pc_id = " & GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonCust = 0 Then
            sql.AppendLine(" AND CG.login_group_id = " & GetSqlCharForString(Space(1)))
            sql.AppendLine(" AND CG.login_user_id = " & GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine(" AND CG.login_group_id = " & GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        sql.AppendLine(" AND RTRIM(CG.todoke_group_cd) = RTRIM(WK.value01)  ")
        sql.AppendLine(" AND WK.sort_seq = " & GetSqlCharForNumber(NowPage))
        sql.AppendLine(" ORDER BY")
        sql.AppendLine("   CG.kokyaku_long_cd")

        Try

            prep = DataAccess.GetInstance.CreatePreparedQuery(sql.ToString)

            prep.Fill(dt)

        Catch ex As Exception
            Throw ex
        Finally
            If prep IsNot Nothing Then
                prep.Dispose()
            End If
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' 顧客グループ詳細論理削除
    ''' </summary>
    Public Sub LogicDetailDataDelete(ByVal dAccess As DataAccess, ByVal dt As DataTable)
        Dim sql As New StringBuilder
        Dim prep As PreparedQuery = Nothing

        Dim dr As DataRow

        ' Only the first row of dt is used, and an empty table throws at this index.
        dr = dt.Rows(0)

        sql.AppendLine(" UPDATE T070GrpDlivryPlcMst ")
        ' A logical delete only sets del_kbn to '1' and leaves the row in place.
        ' GetKokyakuGroupDataDeleteKbn1Cnt now counts the row, while the detail query and
        ' GetKokyakuGroupDataDeleteKbn0Cnt no longer see it.
        sql.AppendLine(" SET del_kbn = '1' ")
        sql.AppendLine(" WHERE 1=1 ")
        sql.AppendLine(" AND T070GrpDlivryPlcMst.com_member_id = " & GetSqlCharForString(SystemContext.ComMemberID))
        sql.AppendLine(" AND T070GrpDlivryPlcMst.com_pc_id = " & GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonCust = 0 Then
            sql.AppendLine(" AND T070GrpDlivryPlcMst.login_group_id = " & GetSqlCharForString(Space(1)))
            sql.AppendLine(" AND T070GrpDlivryPlcMst.login_user_id = " & GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine(" AND T070GrpDlivryPlcMst.login_group_id = " & GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        ' The customer key comes from gen_kokyaku_long_cd, so dt must carry that column as
        ' GetKokyakuGroupDetailData builds it; a table without the column throws here.
        sql.AppendLine(" AND T070GrpDlivryPlcMst.kokyaku_long_cd  =" & GetSqlCharForString(dr("gen_kokyaku_long_cd")))
        sql.AppendLine(" AND T070GrpDlivryPlcMst.todoke_group_cd  =" & GetSqlCharForString(dr("todoke_group_cd")))

        Try

            prep = dAccess.CreatePreparedQuery(sql.ToString)

            prep.ExecuteNoQuery()

        Catch ex As Exception

            Throw ex

        Finally
            If prep IsNot Nothing Then
                prep.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 顧客グループ詳細物理削除
    ''' </summary>
    Public Sub PhysicalDetailDataDelete(ByVal dAccess As DataAccess, ByVal dt As DataTable)
        Dim sql As New StringBuilder
        Dim prep As PreparedQuery = Nothing

        Dim dr As DataRow

        dr = dt.Rows(0)

        ' A physical delete removes the matching entries outright, whatever their del_kbn.
        sql.AppendLine(" DELETE FROM T070GrpDlivryPlcMst ")
        sql.AppendLine(" WHERE 1=1 ")
        sql.AppendLine(" AND T070GrpDlivryPlcMst.com_member_id = " & GetSqlCharForString(SystemContext.ComMemberID))
        sql.AppendLine(" AND T070GrpDlivryPlcMst.com_pc_id = " & GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonCust = 0 Then
            sql.AppendLine(" AND T070GrpDlivryPlcMst.login_group_id = " & GetSqlCharForString(Space(1)))
            sql.AppendLine(" AND T070GrpDlivryPlcMst.login_user_id = " & GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine(" AND T070GrpDlivryPlcMst.login_group_id = " & GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        sql.AppendLine(" AND T070GrpDlivryPlcMst.kokyaku_long_cd = " & GetSqlCharForString(dr("gen_kokyaku_long_cd")))
        sql.AppendLine(" AND T070GrpDlivryPlcMst.todoke_group_cd = " & GetSqlCharForString(dr("todoke_group_cd")))

        Try

            prep = dAccess.CreatePreparedQuery(sql.ToString)

            prep.ExecuteNoQuery()

        Catch ex As Exception

            Throw ex

        Finally
            If prep IsNot Nothing Then
                prep.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 顧客別グループ名を更新する
    ''' </summary>
    ''' <param name="code">顧客グループコード</param>
    ''' <param name="name">顧客グループ名</param>
    Public Function UpdateKokyakuGroupName(ByVal dAcces As DataAccess, ByVal code As String, ByVal name As String) As Boolean

        Dim prep As PreparedQuery = Nothing
        Dim sql As New StringBuilder
        Dim result As Boolean = False

        ' Renames every entry with this group code in the login scope in one statement, because
        ' the group name is stored on each entry row.
        sql.AppendLine("UPDATE T070GrpDlivryPlcMst ")
        sql.AppendLine("SET ")
        sql.AppendLine(" todoke_group_nm    =" & GetSqlCharForString(name))
        sql.AppendLine(" WHERE 1 = 1             ")
        sql.AppendLine(" AND com_member_id = " & GetSqlCharForString(SystemContext.ComMemberID))
        sql.AppendLine(" AND com_pc_id = " & GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonCust = 0 Then
            sql.AppendLine(" AND login_group_id = " & GetSqlCharForString(Space(1)))
            sql.AppendLine(" AND login_user_id = " & GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine(" AND login_group_id = " & GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        sql.AppendLine(" AND todoke_group_cd  =" & GetSqlCharForString(code))

        Try

            prep = dAcces.CreatePreparedQuery(sql.ToString)

            prep.ExecuteNoQuery()

            ' result becomes True only after ExecuteNoQuery returns, and a failure throws instead.
            ' The method therefore never returns False, and it returns True even when no row
            ' matched.
            result = True

        Catch ex As Exception

            Throw ex

        Finally
            If prep IsNot Nothing Then
                prep.Dispose()
            End If
        End Try

        Return result

    End Function

    ''' <summary>
    ''' 顧客別グループデータ一覧データ数を取得する
    ''' </summary>
    ''' <param name="machineID">PCマシンキー</param>
    ''' <returns>件数</returns>
    Public Function GetKokyakuGroupDataCnt(ByVal machineID As String) As Integer

        ' Counts the distinct group codes that appear in this machine's work rows and have at
        ' least one entry in scope, which is how many groups the pages can refer to. Here the
        ' codes are compared without RTRIM, so their padding must match exactly, and no del_kbn
        ' filter applies.
        Dim dt As New DataTable()
        Dim prep As PreparedQuery = Nothing
        Dim sql As New StringBuilder

        sql.AppendLine(" SELECT                  ")
        sql.AppendLine("  COUNT(1)  AS CNT       ")
        sql.AppendLine(" FROM (                   ")
        sql.AppendLine(" SELECT                  ")
        sql.AppendLine("  DISTINCT MK.todoke_group_cd       ")
        sql.AppendLine(" FROM                    ")
        sql.AppendLine("   T070GrpDlivryPlcMst AS  MK     ")
        sql.AppendLine("   ,T070WrkTblFwdDat  AS WK       ")
        sql.AppendLine(" WHERE 1 = 1             ")
        sql.AppendLine(" AND WK.machine_id = " & GetSqlCharForString(machineID))
        sql.AppendLine(" AND WK.process_id = " & GetSqlCharForString("420107M12P01V02"))
        sql.AppendLine(" AND MK.com_member_id = " & GetSqlCharForString(SystemContext.ComMemberID))
        sql.AppendLine(" AND MK.com_pc_id = " & GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonCust = 0 Then
            sql.AppendLine(" AND MK.login_group_id = " & GetSqlCharForString(Space(1)))
            sql.AppendLine(" AND MK.login_user_id = " & GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine(" AND MK.login_group_id = " & GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        sql.AppendLine(" AND MK.todoke_group_cd = WK.value01  ")
        sql.AppendLine(" )  AS GDPM                 ")

        Try

            prep = DataAccess.GetInstance.CreatePreparedQuery(sql.ToString)

            prep.Fill(dt)

        Catch ex As Exception
            Throw ex
        Finally
            If prep IsNot Nothing Then
                prep.Dispose()
            End If
        End Try

        ' COUNT always yields exactly one row, so Rows(0) exists; its value is converted with
        ' CType.
        Return CType(dt.Rows(0)(0), Integer)
    End Function

    ''' <summary>
    ''' 顧客別グループデータ件数を取得する
    ''' </summary>
    Public Function GetKokyakuGroupDataCnt(ByVal todoke_group_cd As String, ByVal kokyaku_long_cd As String) As Integer

        ' Counts every entry for one group and customer pair, whatever its del_kbn. Together with
        ' the two del_kbn variants below, it separates three cases: no row (total 0), a live row
        ' (live 1), or only a logically deleted row (total 1, live 0, deleted 1).
        Dim dt As New DataTable()
        Dim prep As PreparedQuery = Nothing
        Dim sql As New StringBuilder

        sql.AppendLine(" SELECT                  ")
        sql.AppendLine("  COUNT(1)  AS CNT       ")
        sql.AppendLine(" FROM                    ")
        sql.AppendLine("   T070GrpDlivryPlcMst AS  MK     ")
        sql.AppendLine(" WHERE 1 = 1             ")
        sql.AppendLine(" AND MK.com_member_id = " & GetSqlCharForString(SystemContext.ComMemberID))
        sql.AppendLine(" AND MK.com_pc_id = " & GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonCust = 0 Then
            sql.AppendLine(" AND MK.login_group_id = " & GetSqlCharForString(Space(1)))
            sql.AppendLine(" AND MK.login_user_id = " & GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine(" AND MK.login_group_id = " & GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        sql.AppendLine(" AND MK.kokyaku_long_cd = " & GetSqlCharForString(kokyaku_long_cd))
        sql.AppendLine(" AND MK.todoke_group_cd = " & GetSqlCharForString(todoke_group_cd))

        Try

            prep = DataAccess.GetInstance.CreatePreparedQuery(sql.ToString)

            prep.Fill(dt)

        Catch ex As Exception
            Throw ex
        Finally
            If prep IsNot Nothing Then
                prep.Dispose()
            End If
        End Try

        ' The count comes back in the single row's first column.
        Return CType(dt.Rows(0)(0), Integer)
    End Function

    ''' <summary>
    ''' 顧客別グループデータ件数を取得する 削除区分=0
    ''' </summary>
    Public Function GetKokyakuGroupDataDeleteKbn0Cnt(ByVal todoke_group_cd As String, ByVal kokyaku_long_cd As String) As Integer

        Dim dt As New DataTable()
        Dim prep As PreparedQuery = Nothing
        Dim sql As New StringBuilder

        sql.AppendLine(" SELECT                  ")
        sql.AppendLine("  COUNT(1)  AS CNT       ")
        sql.AppendLine(" FROM                    ")
        sql.AppendLine("   T070GrpDlivryPlcMst AS  MK     ")
        sql.AppendLine(" WHERE 1 = 1             ")
        sql.AppendLine(" AND MK.com_member_id = " & GetSqlCharForString(SystemContext.ComMemberID))
        sql.AppendLine(" AND MK.com_pc_id = " & GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonCust = 0 Then
            sql.AppendLine(" AND MK.login_group_id = " & GetSqlCharForString(Space(1)))
            sql.AppendLine(" AND MK.login_user_id = " & GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine(" AND MK.login_group_id = " & GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        sql.AppendLine(" AND MK.todoke_group_cd = " & GetSqlCharForString(todoke_group_cd))
        sql.AppendLine(" AND MK.kokyaku_long_cd = " & GetSqlCharForString(kokyaku_long_cd))
        ' Same filter as the pair count above, narrowed to entries that are not logically deleted.
        sql.AppendLine(" AND MK.del_kbn = '0' ")

        Try

            prep = DataAccess.GetInstance.CreatePreparedQuery(sql.ToString)

            prep.Fill(dt)

        Catch ex As Exception
            Throw ex
        Finally
            If prep IsNot Nothing Then
                prep.Dispose()
            End If
        End Try

        ' A result of 0 with a nonzero total means the pair exists only as logically deleted rows.
        Return CType(dt.Rows(0)(0), Integer)
    End Function

    ''' <summary>
    ''' 顧客別グループデータ件数を取得する 削除区分=1
    ''' </summary>
    Public Function GetKokyakuGroupDataDeleteKbn1Cnt(ByVal todoke_group_cd As String, ByVal kokyaku_long_cd As String) As Integer

        Dim dt As New DataTable()
        Dim prep As PreparedQuery = Nothing
        Dim sql As New StringBuilder

        sql.AppendLine(" SELECT                  ")
        sql.AppendLine("  COUNT(1)  AS CNT       ")
        sql.AppendLine(" FROM                    ")
        sql.AppendLine("   T070GrpDlivryPlcMst AS  MK     ")
        sql.AppendLine(" WHERE 1 = 1             ")
        sql.AppendLine(" AND MK.com_member_id = " & GetSqlCharForString(SystemContext.ComMemberID))
        sql.AppendLine(" AND MK.com_pc_id = " & GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.CommonCust = 0 Then
            sql.AppendLine(" AND MK.login_group_id = " & GetSqlCharForString(Space(1)))
            sql.AppendLine(" AND MK.login_user_id = " & GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine(" AND MK.login_group_id = " & GetSqlCharForString(SystemContext.LoginGroupID))
        End If
        sql.AppendLine(" AND MK.todoke_group_cd = " & GetSqlCharForString(todoke_group_cd))
        sql.AppendLine(" AND MK.kokyaku_long_cd = " & GetSqlCharForString(kokyaku_long_cd))
        ' Narrowed to logically deleted entries, i.e. those marked by LogicDetailDataDelete.
        sql.AppendLine(" AND MK.del_kbn = '1' ")

        Try

            prep = DataAccess.GetInstance.CreatePreparedQuery(sql.ToString)

            prep.Fill(dt)

        Catch ex As Exception
            Throw ex
        Finally
            If prep IsNot Nothing Then
                prep.Dispose()
            End If
        End Try

        ' The count comes back in the single row's first column.
        Return CType(dt.Rows(0)(0), Integer)
    End Function

    ''' <summary>
    ''' 顧客グループ詳細登録: row 0 of dt (the row GetGridData builds) becomes one entry of the group in
    ''' the login scope, not deleted. A new group (mode 1) is registered today; in other modes the
    ''' row's own toroku_ymd is kept when it has one.
    ''' </summary>
    Public Sub InsertDetailData(ByVal dAccess As DataAccess, ByVal dt As DataTable, ByVal mode As Integer)
        Dim dr As DataRow = dt.Rows(0)
        ' toroku_ymd is read as text, and DBNull becomes an empty string so the date choice below
        ' can fall back to the current time.
        Dim toroku As String = Core.ReplaceNullValueAsString(dr("toroku_ymd"), "")
        ' Unlike the other methods, this one binds values as named parameters. del_kbn is fixed to
        ' '0', so every inserted entry starts out live.
        Dim prep As PreparedQuery = dAccess.CreatePreparedQuery(
            "INSERT INTO T070GrpDlivryPlcMst (com_member_id, com_pc_id, login_group_id, login_user_id, todoke_group_cd," &
            " todoke_group_nm, kokyaku_long_cd, sort_seq, del_kbn, toroku_ymd, koshin_login_group_id, koshin_login_user_id, koshin_ymd)" &
            " VALUES (:com_member_id, :com_pc_id, :login_group_id, :login_user_id, :todoke_group_cd, :todoke_group_nm," &
            " :kokyaku_long_cd, :sort_seq, '0', :toroku_ymd, :koshin_login_group_id, :koshin_login_user_id, :koshin_ymd)")
        Try
            prep.SetString("com_member_id", SystemContext.ComMemberID)
            prep.SetString("com_pc_id", SystemContext.ComPcID)
            ' Follows the same scope rule as the WHERE clauses: a single space when CommonCust is
            ' 0, otherwise the login group id. This lets the reads and deletes above find the new
            ' row.
            prep.SetString("login_group_id", If(SystemContext.CommonCust = 0, Space(1), SystemContext.LoginGroupID))
            prep.SetString("login_user_id", SystemContext.LoginUserID)
            ' DBNull values in the row become an empty string, or 0 for sort_seq, so no null is
            ' bound.
            prep.SetString("todoke_group_cd", Core.ReplaceNullValueAsString(dr("todoke_group_cd"), ""))
            prep.SetString("todoke_group_nm", Core.ReplaceNullValueAsString(dr("todoke_group_nm"), ""))
            prep.SetString("kokyaku_long_cd", Core.ReplaceNullValueAsString(dr("kokyaku_long_cd"), ""))
            prep.SetInt("sort_seq", Core.ReplaceNullValueAsInteger(dr("sort_seq"), 0))
            ' Mode 1 or an empty value stamps Now. Otherwise the text is parsed by CDate using the
            ' current culture, so in mode 2, for example, a row that carries a registration time
            ' keeps it.
            prep.SetDate("toroku_ymd", If(mode = 1 OrElse toroku = "", Now, CDate(toroku)))
            ' The update fields always take the login group id, even when CommonCust is 0 and
            ' login_group_id gets a space.
            prep.SetString("koshin_login_group_id", SystemContext.LoginGroupID)
            prep.SetString("koshin_login_user_id", SystemContext.LoginUserID)
            prep.SetDate("koshin_ymd", Now)
            prep.ExecuteNoQuery()
        Finally
            ' There is no Catch here, so exceptions propagate unchanged. prep is created before
            ' Try, so it always exists to dispose.
            prep.Dispose()
        End Try
    End Sub
End Class
