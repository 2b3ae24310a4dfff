Imports Priralor.Connection
Imports Priralor.Connection.Exceptions

Public Class ConnectionTests

    <Fact>
    Public Sub HoldKeepsOneInstanceNewMakesAnother()
        DataAccess.SetProperty(DataAccess.PROVIDER, "Priralor.Connection.SqlServerDbProvider", "T1")
        DataAccess.SetProperty(DataAccess.CONNECTION_STRING, "Data Source=x;Initial Catalog=y", "T1")
        DataAccess.SetProperty(DataAccess.INSTANCE_STATUS, "hold", "T1")
        ' With status hold, two calls for T1 give the same object; with new, each call builds
        ' another; an empty status makes GetInstance throw.
        Assert.Same(DataAccess.GetInstance("T1"), DataAccess.GetInstance("T1"))
        DataAccess.SetProperty(DataAccess.INSTANCE_STATUS, "new", "T1")
        Assert.NotSame(DataAccess.GetInstance("T1"), DataAccess.GetInstance("T1"))
        DataAccess.SetProperty(DataAccess.INSTANCE_STATUS, "", "T1")
        Assert.Throws(Of InvalidParameterException)(Function() DataAccess.GetInstance("T1"))
    End Sub

    <Fact>
    Public Sub ReplacedLogEndsWhenAValueHoldsItsOwnMark()
        TestDb.Reset()
        DataAccess.SetProperty(DataAccess.LOG_TYPE, "replaced")
        Try
            ' The bound value itself holds the mark :p0, so the replaced log meets its own mark
            ' again; the query must still return the value unchanged.
            Assert.Equal("2-1 :p0 Bldg", TestDb.Query("SELECT :p0 AS address", "2-1 :p0 Bldg").Rows(0)("address"))
        Finally
            ' Runs even if the assertion fails: clears the log type and fetches the default
            ' instance again before the next test.
            DataAccess.SetProperty(DataAccess.LOG_TYPE, Nothing)
            DataAccess.GetInstance()
        End Try
    End Sub

End Class
