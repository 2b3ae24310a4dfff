Imports Priralor.Connection
Imports Priralor.Connection.Exceptions

Public Class ConnectionTests

    <Fact>
    Public Sub HoldKeepsOneInstanceNewMakesAnother()
        DataAccess.SetProperty(DataAccess.PROVIDER, "Priralor.Connection.SqlServerDbProvider", "T1")
        DataAccess.SetProperty(DataAccess.CONNECTION_STRING, "Data Source=x;Initial Catalog=y", "T1")
        DataAccess.SetProperty(DataAccess.INSTANCE_STATUS, "hold", "T1")
        Assert.Same(DataAccess.GetInstance("T1"), DataAccess.GetInstance("T1"))
        DataAccess.SetProperty(DataAccess.INSTANCE_STATUS, "new", "T1")
        Assert.NotSame(DataAccess.GetInstance("T1"), DataAccess.GetInstance("T1"))
        DataAccess.SetProperty(DataAccess.INSTANCE_STATUS, "", "T1")
        Assert.Throws(Of InvalidParameterException)(Function() DataAccess.GetInstance("T1"))
    End Sub

End Class
