Imports System.IO
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class DatabaseTests

    Private Shared ReadOnly SettingsFile As String = Path.Combine(TestDb.Folder, "Configuration", "Settings.xml")

    <Fact>
    Public Sub SqlHelperQuotesTextForSqlServerAndAccess()
        TestDb.Reset()
        Assert.Equal("N'O''Neil'", SqlHelper.GetSqlCharForString("O'Neil"))
        Assert.Equal("O''Neil", SqlHelper.GetSqlCharForString("O'Neil", True, False))
        Assert.Equal("GETDATE()", SqlHelper.ConvertSqlDate())
        Assert.Equal("convert(datetime2, '2024/01/15 10:20:30', 120)", SqlHelper.GetSqlCharForDate(New DateTime(2024, 1, 15, 10, 20, 30), True))
        Assert.Equal(" WITH (TABLOCKX) ", SqlHelper.LockTable())
        TestDb.WithSqlType("0", Sub()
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

    ''' <summary>009's article list (ISNULL, N'..', [aliases]).</summary>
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
    End Sub

End Class
