/*
 * Creates System.Data.OracleClient objects behind the IProvider interface: unopened connections,
 * Select or Insert data adapters, and the matching OraclePreparedQuery and
 * OracleStoredProcedureQuery. Callers work only with System.Data interfaces, and each method casts
 * to the Oracle types internally.
 */
using System;
using System.Data;
using System.Data.OracleClient;

namespace Priralor.Connection
{

	/// <summary>
	/// 基于System.Data.OracleClient的数据提供类，通常用于访问Oracle数据库。
	/// </summary>
	public class OracleDbProvider : IProvider
    {
		#region Public Function
		/// <summary>
		/// 使用指定的连接字符串创建一个<code>Oracle</code>的连接对象。
		/// </summary>
		/// <param name="argConnectionString">有效的连接字符串</param>
		/// <returns>Oracle数据库的连接对象</returns>
		public IDbConnection CreateConnection(string argConnectionString)
		{
			OracleConnection _oracleConn = null;
			try
			{
				// The connection string is only stored at this point; the connection is not
				// opened.
				_oracleConn = new OracleConnection();
				_oracleConn.ConnectionString = argConnectionString;
			}
            catch (Exception ex)
            {
				throw ex;
            }
            return _oracleConn;

		}

		/// <summary>
		/// 使用指定的数据库命令创建一个Oracle适配器的实例（只用于Select操作）
		/// </summary>
		/// <param name="argCommand">数据库命令</param>
		/// <returns>Oracle的数据适配器对象</returns>
		public IDataAdapter CreateDataAdapter(IDbCommand argCommand)
		{
			// Defaults to a Select adapter.
			return CreateDataAdapter(argCommand, AdapterCommandType.Select);
		}

		/// <summary>
		/// 使用指定的数据库命令和命令类型创建一个Oracle适配器的实例。
		/// </summary>
		/// <param name="argCommand">数据库命令</param>
		/// <param name="argType">命令类型</param>
		/// <returns>Oracle适配器对象</returns>
		public IDataAdapter CreateDataAdapter(IDbCommand argCommand, AdapterCommandType argType)
		{
			OracleDataAdapter _oracleDataAdapter = new OracleDataAdapter();
            // Only Select and Insert are assigned. Other command types yield an adapter with no
            // command.
            switch (argType)
            {
                case AdapterCommandType.Select:
                    // Throws InvalidCastException if the command is not a System.Data.OracleClient
                    // command.
                    _oracleDataAdapter.SelectCommand = (OracleCommand) argCommand;
                    break;
                case AdapterCommandType.Insert:
                    _oracleDataAdapter.InsertCommand = (OracleCommand) argCommand;
                    break;
            }
            return _oracleDataAdapter;
		}

		/// <summary>
		/// 使用指定数据访问对象创建一个预编译的通用查询对象
		/// </summary>
		/// <param name="argDataAccess">有效数据访问对象</param>
		/// <param name="argCommandText">有效查询命令</param>
		/// <returns>通用查询对象</returns>
		public PreparedQuery CreatePreparedQuery(IDataAccess argDataAccess, string argCommandText)
		{
			// The returned query is created from argDataAccess and argCommandText.
			return new OraclePreparedQuery(argDataAccess, argCommandText);
		}

		/// <summary>
		/// 使用指定数据访问对象创建一个存储过程查询对象
		/// </summary>
		/// <param name="argDataAccess">有效数据访问对象</param>
		/// <param name="argStoredProcedureId">有效存储过程名称</param>
		/// <returns>存储过程查询实例</returns>
		public StoredProcedureQuery CreateStoredProcedureQuery(IDataAccess argDataAccess, string argStoredProcedureId)
		{
			// The returned query runs the procedure named by argStoredProcedureId.
			return new OracleStoredProcedureQuery(argDataAccess, argStoredProcedureId);
		}
		#endregion
	}
}
