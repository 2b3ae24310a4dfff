using System.Data;

namespace Priralor.Connection
{
    /// <summary>
    /// Creates the connection, adapters and queries of one kind of database.
    /// </summary>
    public interface IProvider
    {
        IDbConnection CreateConnection(string argConnectionString);
        IDataAdapter CreateDataAdapter(IDbCommand argCommand);
        IDataAdapter CreateDataAdapter(IDbCommand argCommand, AdapterCommandType argType);
        PreparedQuery CreatePreparedQuery(IDataAccess argDataAccess, string argCommandText);
        StoredProcedureQuery CreateStoredProcedureQuery(IDataAccess argDataAccess, string argStoredProcedureName);
    }

    /// <summary>
    /// Parameter types of PreparedQuery.SetDBNull.
    /// </summary>
    public enum CommDbType
    {
        _Int,
        _Long,
        _Double,
        _Decimal,
        _String,
        _Date,
        _Image
    }

    /// <summary>
    /// The command an adapter is given.
    /// </summary>
    public enum AdapterCommandType
    {
        Select,
        Insert
    }

    /// <summary>
    /// Parameter marks of the providers' SQL.
    /// </summary>
    public class SpecialCharacter
    {
        public const string QUESTION_MARK = "?";
        public const string AT_SYMBOL = "@";
        public const string COLON_SYMBOL = ":";
    }
}
