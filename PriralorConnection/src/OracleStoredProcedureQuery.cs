/*
 * Runs an Oracle stored procedure through System.Data.OracleClient. The constructor takes the
 * command built by the base class and wraps it in an OracleStoredProcedureParameterCollection.
 * Every parameter added through Parameters therefore lands on that same command.
 */
using System.Data.OracleClient;

namespace Priralor.Connection
{
	/// <summary>
	/// Oracle存储过程查询。
	/// </summary>
	public class OracleStoredProcedureQuery : StoredProcedureQuery
	{
		#region Private or protected property and method
        #region fields
        protected OracleCommand _oracleCommand = null;
        protected OracleStoredProcedureParameterCollection _oracleParameters = null;
        #endregion
        #endregion
        #region Public property and method
        #region fields and constructor
		/// <summary>
		/// 以指定的数据访问对象和存储过程名称创建一个通用的存储过程查询对象
		/// </summary>
		/// <param name="argDataAccess">有效数据访问对象</param>
		/// <param name="argStoredProcedureId">有效存储过程名称</param>
        public OracleStoredProcedureQuery(IDataAccess argDataAccess, string argStoredProcedureId) : base(argDataAccess, argStoredProcedureId)
		{
			// Assumes the base class built an OracleCommand; any other command type throws
			// InvalidCastException here.
			_oracleCommand = (OracleCommand) _command;
            _oracleParameters = new OracleStoredProcedureParameterCollection(_oracleCommand);
		}
        #endregion
		#region Package or friendly property and method
		#region methods
		#endregion
		#region properties
		/// <summary>
		/// 获取当前存储过程的参数集合
		/// </summary>
		/// <returns>存储过程参数集合</returns>
		public override StoredProcedureParameterCollection Parameters
		{
			// Returns the collection made in the constructor, so repeated reads share one
			// parameter list.
			get
			{
				return _oracleParameters;
			}
		}
        #endregion		
        #endregion
        #endregion
	}
}
