/*
 * Supplies SQL Server implementations of the provider interface through SqlClient. It creates a
 * closed SqlConnection for a connection string, data adapters wrapping a given command, and the
 * SQL Server prepared and stored-procedure query classes. It mirrors OleDbProvider and differs
 * only in the concrete types it creates.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.Data.OleDb;
namespace Priralor.Connection
{
    /// <summary>
    /// Summary description for SqlServerDbProvider.
    /// </summary>
    public class SqlServerDbProvider : IProvider
    {
        #region	IProvider 成员

        public IDbConnection CreateConnection(string argConnectionString)
        {
            SqlConnection cnn = null;
            try
            {
                cnn = new SqlConnection();
                // Malformed connection strings throw here, from the setter, rather than later in
                // Open. The connection stays closed until DataAccess.Connect opens it.
                cnn.ConnectionString = argConnectionString;
            }
            catch (Exception ex)
            {
                throw ex;
            }
            return cnn;
        }



        #endregion

        #region IProvider メンバ


        public IDataAdapter CreateDataAdapter(IDbCommand argCommand)
        {
            return CreateDataAdapter(argCommand, AdapterCommandType.Select);
        }

        #endregion

        #region IProvider メンバ


        public IDataAdapter CreateDataAdapter(IDbCommand argCommand, AdapterCommandType argType)
        {
            SqlDataAdapter sqlDataAdapter = new SqlDataAdapter();

            // The one-argument overload passes Select, and Insert sets InsertCommand. Any other
            // type leaves the adapter with no command, and a non-SqlCommand argument fails the
            // cast.
            if (argType == AdapterCommandType.Select)
            {
                sqlDataAdapter.SelectCommand = (SqlCommand)argCommand;
            }
            else if (argType == AdapterCommandType.Insert)
            {
                sqlDataAdapter.InsertCommand = (SqlCommand)argCommand;
            }

            return sqlDataAdapter;
        }

        #endregion

        #region IProvider メンバ


        public PreparedQuery CreatePreparedQuery(IDataAccess argDataAccess, string argCommandText)
        {
            return new SqlServerPreparedQuery(argDataAccess, argCommandText);
        }

        #endregion

        #region IProvider メンバ


        public StoredProcedureQuery CreateStoredProcedureQuery(IDataAccess argDataAccess, string argStoredProcedureId)
        {
            return new SqlServerStoredProcedureQuery(argDataAccess, argStoredProcedureId);
        }

        #endregion
    }
}
