Imports System.IO
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class DatabaseTests

    ''' <summary>
    ''' Settings file in the test install folder; InitializeFailsWithoutTheSettingsFile moves it
    ''' aside and back.
    ''' </summary>
    Private Shared ReadOnly SettingsFile As String = Path.Combine(TestDb.Folder, "Configuration", "Settings.xml")

    <Fact>
    Public Sub SqlHelperQuotesTextForSqlServerAndAccess()
        TestDb.Reset()
        ' The default SQL type (1, as Initialize reads it) gives SQL Server text: N prefix and
        ' doubled quotes; withoutQuot True with isNullSet False gives the escaped text bare.
        Assert.Equal("N'O''Neil'", SqlHelper.GetSqlCharForString("O'Neil"))
        Assert.Equal("O''Neil", SqlHelper.GetSqlCharForString("O'Neil", True, False))
        Assert.Equal("GETDATE()", SqlHelper.ConvertSqlDate())
        ' With True the time is kept, converted with style 120.
        Assert.Equal("convert(datetime2, '2024/01/15 10:20:30', 120)", SqlHelper.GetSqlCharForDate(New DateTime(2024, 1, 15, 10, 20, 30), True))
        Assert.Equal(" WITH (TABLOCKX) ", SqlHelper.LockTable())
        ' Inside this call the SQL type is 0, the Access forms: no N prefix, Now(), cdate of the
        ' date alone and no lock hint.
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
        ' The skipped argument keeps its default.
        Assert.Equal("NULL", SqlHelper.GetSqlCharForString(DBNull.Value, , True))
        Assert.Equal("NULL", SqlHelper.GetSqlCharForString("  ", True, True))
        Assert.Equal("", SqlHelper.GetSqlCharForString("  ", True, False))
        Assert.Equal("''", SqlHelper.GetSqlCharForString(Nothing))
        Assert.Equal("'  '", SqlHelper.GetSqlCharForString("  "))
        ' For numbers, empty text is NULL, a number is written as it is, and text that is not a
        ' number throws.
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
        ' Initialize leaves the database file labelprint.db in the test folder.
        Assert.True(File.Exists(Path.Combine(TestDb.Folder, "labelprint.db")))
        ' The two arguments fill the message's placeholders in order.
        Assert.Equal("郵便番号は3桁以上入力してください。", MessageManger.GetMessage("E0742019041", "郵便番号", "3"))
    End Sub

    <Fact>
    Public Sub InitializeFailsWithoutTheSettingsFile()
        Dim moved As String = SettingsFile & ".moved"
        File.Move(SettingsFile, moved)
        Try
            ' Without Settings.xml, Initialize returns False rather than throwing.
            Assert.False(SystemContext.Initialize())
        Finally
            ' Moved back in Finally so later tests, and the check below, find the file again.
            File.Move(moved, SettingsFile)
        End Try
        Assert.True(SystemContext.Initialize())
    End Sub

End Class
