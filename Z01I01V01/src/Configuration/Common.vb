Namespace Configuration

    ''' <summary>
    ''' Shared codes of the framework.
    ''' </summary>
    Public Class Common

        ''' <summary>
        ''' Database kind, the values of SystemContext.SysInfo.SQLType (Settings.xml SQLType): 0 is
        ''' Access, any other SQL Server.
        ''' </summary>
        Public Enum CONNECTION_TYPE As Integer
            ACCESSDB = 0
            SQLSERVER = 1
        End Enum

    End Class

End Namespace
