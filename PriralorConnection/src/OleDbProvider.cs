/*
 * Supplies OLE DB implementations of the provider interface. It creates an unopened
 * OleDbConnection for a connection string, data adapters wired to a given command, and the OLE DB
 * prepared and stored-procedure query classes. DataAccess uses the connection and query factories,
 * so its callers never name OLE DB types.
 */
using System;
using System.Data;
using System.Data.OleDb;

namespace Priralor.Connection
{
    /// <summary>
    /// Summary description for OleDbProvider.
    /// </summary>
    public class OleDbProvider : IProvider
    {
        #region	IProvider 成员

        public IDbConnection CreateConnection(string argConnectionString)
        {
            OleDbConnection cnn;
            try
            {
                cnn = new OleDbConnection();
                // The setter parses the string and throws on malformed syntax. The connection is
                // returned closed and is opened later by DataAccess.Connect.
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
            OleDbDataAdapter oleDbDataAdapter = new OleDbDataAdapter();

            // Only Select and Insert set a command, and any other type returns an adapter with no
            // command. The cast throws if argCommand is not an OleDbCommand.
            if (argType == AdapterCommandType.Select)
            {
                oleDbDataAdapter.SelectCommand = (OleDbCommand)argCommand;
            }
            else if (argType == AdapterCommandType.Insert)
            {
                oleDbDataAdapter.InsertCommand = (OleDbCommand)argCommand;                
            }

            return oleDbDataAdapter;
        }

        #endregion

        #region IProvider メンバ


        public PreparedQuery CreatePreparedQuery(IDataAccess argDataAccess, string argCommandText)
        {
            return new OlePreparedQuery(argDataAccess, argCommandText);
        }

        #endregion

        #region IProvider メンバ


        public StoredProcedureQuery CreateStoredProcedureQuery(IDataAccess argDataAccess, string argStoredProcedureName)
        {
            return new OleStoredProcedureQuery(argDataAccess, argStoredProcedureName);
        }

        #endregion
    }
}
