using System.Data;

namespace Priralor.Connection
{
    /// <summary>
    /// What a query needs of the data access object that created it.
    /// </summary>
    public interface IDataAccess
    {
        IDbConnection Connection { get; }
        IDbTransaction Transaction { get; }
        string CommandTimeout { get; }
        IProvider DbProvider { get; }
    }
}
