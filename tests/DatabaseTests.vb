Imports System.IO
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class DatabaseTests

    Private Shared ReadOnly SettingsFile As String = Path.Combine(TestDb.Folder, "Configuration", "Settings.xml")

    ''' <summary>Runs body with Settings.xml naming another SQLType, then puts the file back.</summary>
    Friend Shared Sub WithSqlType(ByVal sqlType As String, ByVal body As Action)
        Dim original As String = File.ReadAllText(SettingsFile)
        Try
            File.WriteAllText(SettingsFile, original.Replace("<SQLType>1</SQLType>", "<SQLType>" & sqlType & "</SQLType>"))
            TestDb.Reset()
            body()
        Finally
            File.WriteAllText(SettingsFile, original)
            TestDb.Reset()
        End Try
    End Sub

    <Fact>
    Public Sub SqlHelperQuotesTextForSqlServerAndAccess()
        TestDb.Reset()
        Assert.Equal("N'O''Neil'", SqlHelper.GetSqlCharForString("O'Neil"))
        Assert.Equal("O''Neil", SqlHelper.GetSqlCharForString("O'Neil", True, False))
        Assert.Equal("GETDATE()", SqlHelper.ConvertSqlDate())
        Assert.Equal("convert(datetime2, '2024/01/15 10:20:30', 120)", SqlHelper.GetSqlCharForDate(New DateTime(2024, 1, 15, 10, 20, 30), True))
        Assert.Equal(" WITH (TABLOCKX) ", SqlHelper.LockTable())
        WithSqlType("0", Sub()
                             Assert.Equal("'O''Neil'", SqlHelper.GetSqlCharForString("O'Neil"))
                             Assert.Equal("Now()", SqlHelper.ConvertSqlDate())
                             Assert.Equal("cdate('2024/01/15')", SqlHelper.GetSqlCharForDate(New DateTime(2024, 1, 15)))
                             Assert.Equal("", SqlHelper.LockTable())
                         End Sub)
    End Sub

    <Fact>
    Public Sub SqlHelperNullRules()
        TestDb.Reset()
        ' A value that is missing or only blanks is NULL with isNullSet, empty with withoutQuot,
        ' else '' for Nothing and the blanks quoted as they are.
        Assert.Equal("NULL", SqlHelper.GetSqlCharForString(Nothing, False, True))
        Assert.Equal("NULL", SqlHelper.GetSqlCharForString(DBNull.Value, , True))
        Assert.Equal("NULL", SqlHelper.GetSqlCharForString("  ", True, True))
        Assert.Equal("", SqlHelper.GetSqlCharForString("  ", True, False))
        Assert.Equal("''", SqlHelper.GetSqlCharForString(Nothing))
        Assert.Equal("'  '", SqlHelper.GetSqlCharForString("  "))
        Assert.Equal("NULL", SqlHelper.GetSqlCharForNumber(""))
        Assert.Equal("12", SqlHelper.GetSqlCharForNumber(12))
        Assert.Throws(Of Exception)(Function() SqlHelper.GetSqlCharForNumber("12a"))
        Assert.Equal("NULL", SqlHelper.GetSqlCharForDate(DBNull.Value))
    End Sub

    <Fact>
    Public Sub InitializeReadsTheSettingsAndTheLoggedInUser()
        TestDb.Reset()
        Assert.True(SystemContext.Initialize())
        Assert.Equal(1, SystemContext.SysInfo.SQLType)
        Assert.Equal("0000000001", SystemContext.ComMemberID)
        Assert.Equal("user01", SystemContext.LoginUserID)
        Assert.Equal("出荷グループ", SystemContext.LoginGroupNM)
        Assert.True(SystemContext.AllowConfirmMsg)
        Assert.Equal("PC00000001", SystemContext.MemberDic.pc_discrm_cd)
        Assert.True(File.Exists(Path.Combine(TestDb.Folder, "labelprint.db")))
        Assert.Equal("郵便番号は3桁以上入力してください。", MessageManger.GetMessage("E0742019041", "郵便番号", "3"))
    End Sub

    <Fact>
    Public Sub InitializeFailsWithoutTheSettingsFile()
        Dim moved As String = SettingsFile & ".moved"
        File.Move(SettingsFile, moved)
        Try
            Assert.False(SystemContext.Initialize())
        Finally
            File.Move(moved, SettingsFile)
        End Try
        Assert.True(SystemContext.Initialize())
    End Sub

    <Fact>
    Public Sub InsertSelectAndRollbackThroughDataAccess()
        TestDb.Reset()
        Dim da As DataAccess = DataAccess.GetInstance()
        da.BeginTransaction()
        Dim insert As PreparedQuery = da.CreatePreparedQuery( _
            "INSERT INTO T070AtcMst (com_member_id, com_pc_id, login_group_id, login_user_id, kiji_cd, kiji_nm, del_kbn, toroku_ymd, koshin_ymd)" & _
            " VALUES (:m, :p, ' ', :u, :cd, :nm, '0', " & SqlHelper.ConvertSqlDate() & ", " & SqlHelper.GetSqlCharForDate(New DateTime(2024, 1, 15, 10, 20, 30), True) & ")")
        insert.SetString("m", SystemContext.ComMemberID)
        insert.SetString("p", SystemContext.ComPcID)
        insert.SetString("u", SystemContext.LoginUserID)
        insert.SetString("cd", "K01")
        insert.SetString("nm", "割れ物注意")
        Assert.Equal(1, insert.ExecuteNoQuery())
        insert.Dispose()
        Dim inside As New DataTable()
        Using select1 As PreparedQuery = da.CreatePreparedQuery("SELECT kiji_nm, toroku_ymd, koshin_ymd FROM T070AtcMst WHERE kiji_cd = N'K01'")
            select1.Fill(inside)
        End Using
        Assert.Equal("割れ物注意", inside.Rows(0)("kiji_nm"))
        Assert.Equal(Date.Today, CDate(inside.Rows(0)("toroku_ymd")).Date)
        Assert.Equal(New DateTime(2024, 1, 15, 10, 20, 30), inside.Rows(0)("koshin_ymd"))
        da.Rollback()
        Assert.Equal(0, TestDb.Query("SELECT * FROM T070AtcMst").Rows.Count)
    End Sub

    ''' <summary>009's article list (ISNULL, N'..', [aliases]) and 001's RTRIM(..) + RTRIM(..).</summary>
    <Fact>
    Public Sub FirstCommitTSqlGivesTheRightRows()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO T070AtcMst (com_member_id, com_pc_id, login_group_id, login_user_id, kiji_cd, kiji_nm, bunrui_kbn, del_kbn, toroku_ymd)" & _
                       " VALUES (:p0, :p1, ' ', :p2, :p3, :p4, :p5, '0', :p6)", _
                       "0000000001", "001", "user01", "K02", "天地無用", Nothing, New DateTime(2024, 2, 1))
        TestDb.Execute("INSERT INTO T070AtcMst (com_member_id, com_pc_id, login_group_id, login_user_id, kiji_cd, kiji_nm, bunrui_kbn, del_kbn, toroku_ymd)" & _
                       " VALUES (:p0, :p1, ' ', :p2, :p3, :p4, :p5, '0', :p6)", _
                       "0000000001", "001", "user01", "K01", "割れ物", "01", New DateTime(2024, 1, 1))
        Dim sql As String = " SELECT '0' as [選択], T070AtcMst.kiji_cd as [kiji_cd], isnull(T070AtcMst.bunrui_kbn,'') as [bunrui_kbn]" & _
            " FROM T070AtcMst WHERE 1=1" & _
            " AND T070AtcMst.com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID) & _
            " AND T070AtcMst.login_group_id = " & SqlHelper.GetSqlCharForString(Space(1)) & _
            " AND T070AtcMst.login_user_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID) & _
            " ORDER BY  T070AtcMst.toroku_ymd , T070AtcMst.kiji_cd"
        Dim dt As DataTable = TestDb.Query(sql)
        Assert.Equal(New Object() {"K01", "K02"}, dt.Rows.Cast(Of DataRow).Select(Function(r) r("kiji_cd")).ToArray())
        Assert.Equal("", dt.Rows(1)("bunrui_kbn"))

        TestDb.Execute("INSERT INTO T070CliMst (kokyaku_long_seq, kokyaku1_nm, kokyaku2_nm, kokyaku_otodoke_sbt) VALUES ('C1', '郵便 ', '太郎 ', '1')")
        Dim names As DataTable = TestDb.Query("SELECT RTRIM(CM.kokyaku1_nm) + RTRIM(CM.kokyaku2_nm) AS kokyaku_nm FROM T070CliMst AS CM WHERE CM.kokyaku_otodoke_sbt = '1'")
        Assert.Equal("郵便太郎", names.Rows(0)("kokyaku_nm"))
    End Sub

    ''' <summary>016's tracking-number list: parenthesised outer joins to the seeded settings and codes.</summary>
    <Fact>
    Public Sub FirstCommitSelectReturnsTheSeededRows()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO T070TsuisekiNo (com_member_id, com_pc_id, tsuisekinoshikibetsucd, kamotsushohincD, tsuisekino_sbt, tsuisekinofrom, tsuisekinoto, tsuiseki_no_now, loop_kbn)" & _
                       " VALUES (:p0, :p1, '2', '105', '1', '100', '199', '150', '0')", SystemContext.ComMemberID, SystemContext.ComPcID)
        Dim sql As String = "SELECT STG.CONSTANT01 AS kamotsushohinNM, COD1.code_nm AS tsuisekino_sbt, COD2.code_nm AS loop_kbn" & vbCrLf & _
            "FROM ((T070TsuisekiNo T LEFT OUTER JOIN T070SigStgMst AS STG ON (STG.SYS_CODE_ID = '36' AND STG.CODE_NO = T.kamotsushohincD))" & vbCrLf & _
            "LEFT OUTER JOIN T070CodMst AS COD1 ON (COD1.syscode1 = '追跡番号種別' AND COD1.CODE_NO = T.tsuisekino_sbt))" & vbCrLf & _
            "LEFT OUTER JOIN T070CodMst AS COD2 ON (COD2.syscode1 = 'ループ区分' AND COD2.CODE_NO = T.loop_kbn)" & vbCrLf & _
            "WHERE T.com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID) & " AND T.canter_delete_flg = '0'"
        Dim dt As DataTable = TestDb.Query(sql)
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("ゆうパック", dt.Rows(0)("kamotsushohinNM"))
        Assert.Equal("ゆうパック", dt.Rows(0)("tsuisekino_sbt"))
        Assert.Equal("しない", dt.Rows(0)("loop_kbn"))
    End Sub

    ''' <summary>017's delete of old shipments, in the SQL Server form and in the Access form.</summary>
    <Theory>
    <InlineData("1")>
    <InlineData("0")>
    Public Sub FirstCommitDeleteOfOldShipments(ByVal sqlType As String)
        WithSqlType(sqlType, Sub()
            For Each k In New Object()() {New Object() {"OLD", Date.Today.AddDays(-40)}, New Object() {"NEW", Date.Today}}
                TestDb.Execute("INSERT INTO T070DpcPlnTrxHer_2 (kanri_no, syuka_renkei_kbn) VALUES (:p0, '0')", k(0))
                TestDb.Execute("INSERT INTO T070DpcPlnTrxHer_3 (kanri_no, del_kbn, toroku_ymd) VALUES (:p0, '0', :p1)", k(0), k(1))
                TestDb.Execute("INSERT INTO T070DpcPlnTrxBDw (kanri_no, meisai_no) VALUES (:p0, 1)", k(0))
            Next
            Dim dtWork As Date = Now.AddDays(-30).Date
            Dim strWhere As String = " (syuka_renkei_kbn IS NULL OR syuka_renkei_kbn = '0') AND ((saki_com_member_id IS NULL)) AND (del_kbn <> '1') AND"
            If SystemContext.SysInfo.SQLType = 0 Then
                strWhere &= " (okuriprint_ymd IS NULL AND FORMAT(T070DpcPlnTrxHer_3.toroku_ymd, 'YYYY/MM/DD') <= #" & CStr(dtWork) & "#)"
            Else
                strWhere &= " (okuriprint_ymd IS NULL AND CONVERT(date, T070DpcPlnTrxHer_3.toroku_ymd) <= '" & CStr(dtWork) & "')"
            End If
            Dim head As String = If(SystemContext.SysInfo.SQLType = 0, ".*", "")
            TestDb.Execute("DELETE T070DpcPlnTrxBDw" & head & vbCrLf & " FROM T070DpcPlnTrxBDw WHERE EXISTS ( SELECT * FROM T070DpcPlnTrxHer_2" & _
                           " INNER JOIN T070DpcPlnTrxHer_3 ON T070DpcPlnTrxHer_2.kanri_no = T070DpcPlnTrxHer_3.kanri_no WHERE" & vbCrLf & strWhere & _
                           " AND (T070DpcPlnTrxHer_2.kanri_no = T070DpcPlnTrxBDw.kanri_no) )")
            Assert.Equal(1, TestDb.Execute("DELETE T070DpcPlnTrxHer_2" & head & vbCrLf & " FROM T070DpcPlnTrxHer_2 WHERE EXISTS ( SELECT * FROM T070DpcPlnTrxHer_3 WHERE" & vbCrLf & strWhere & _
                                           " AND (T070DpcPlnTrxHer_2.kanri_no = T070DpcPlnTrxHer_3.kanri_no) )"))
            TestDb.Execute("DELETE T070DpcPlnTrxHer_3" & head & vbCrLf & " FROM T070DpcPlnTrxHer_3 LEFT OUTER JOIN T070DpcPlnTrxHer_2" & _
                           " ON T070DpcPlnTrxHer_2.kanri_no = T070DpcPlnTrxHer_3.kanri_no WHERE T070DpcPlnTrxHer_2.kanri_no IS NULL")
            For Each table As String In New String() {"T070DpcPlnTrxHer_2", "T070DpcPlnTrxHer_3", "T070DpcPlnTrxBDw"}
                Assert.Equal("NEW", TestDb.Query("SELECT kanri_no FROM " & table).Rows.Cast(Of DataRow).Single()("kanri_no"))
            Next
        End Sub)
    End Sub

End Class
