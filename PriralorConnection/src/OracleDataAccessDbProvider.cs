/*
 * Creates ODP.NET (Oracle.DataAccess.Client) objects behind the IProvider interface: connections,
 * data adapters, and the matching prepared and stored-procedure query classes. Callers stay on the
 * System.Data interfaces, and each method casts to the Oracle types where it needs them.
 */
using System;
using System.Data;
using Oracle.DataAccess.Client;

namespace Priralor.Connection
{

	/// <summary>
	/// 基于Oracle.DataAccess.Client的数据提供类，通常用于访问Oracle数据库。
	/// </summary>
	public class OracleDataAccessDbProvider : IProvider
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
				// The connection is only created and given its connection string here; it is
				// returned unopened.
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
			// The one-argument overload always builds a Select adapter.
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
            // Only Select and Insert are handled. Any other AdapterCommandType returns an adapter
            // with no command assigned.
            switch (argType)
            {
                case AdapterCommandType.Select:
                    // The cast throws InvalidCastException if the command was not created by this
                    // Oracle client.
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
			// The query receives the data access object, so its command comes from there rather
			// than from this provider.
			return new OracleDataAccessPreparedQuery(argDataAccess, argCommandText);
		}

		/// <summary>
		/// 使用指定数据访问对象创建一个存储过程查询对象
		/// </summary>
		/// <param name="argDataAccess">有效数据访问对象</param>
		/// <param name="argStoredProcedureId">有效存储过程名称</param>
		/// <returns>存储过程查询实例</returns>
		public StoredProcedureQuery CreateStoredProcedureQuery(IDataAccess argDataAccess, string argStoredProcedureId)
		{
			// Returns the ODP.NET stored-procedure query that pairs with this provider.
			return new OracleDataAccessStoredProcedureQuery(argDataAccess, argStoredProcedureId);
		}
		#endregion
	}
}
