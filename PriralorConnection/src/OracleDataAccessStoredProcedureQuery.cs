/*
 * Stored-procedure query for ODP.NET. It exposes an Oracle-specific parameter collection that
 * wraps the base class's command, so parameters added through Parameters land on that same
 * command.
 */
using Oracle.DataAccess.Client;
namespace Priralor.Connection
{
	/// <summary>
	/// OracleOracleDataAccess存储过程命令类
	/// </summary>
	public class OracleDataAccessStoredProcedureQuery : StoredProcedureQuery
	{
		#region Field

		protected OracleCommand _oracleCommand;
		protected OracleDataAccessStoredProcedureParameterCollection _oracleParameters;

		#endregion

		#region Constructor

		public OracleDataAccessStoredProcedureQuery(IDataAccess argDataAccess, string argStoredProcedureId) : base(argDataAccess, argStoredProcedureId)
		{
			// Throws unless the base command is an ODP.NET OracleCommand.
			_oracleCommand = (OracleCommand) _command;
			_oracleParameters = new OracleDataAccessStoredProcedureParameterCollection(_oracleCommand);
		}

		#endregion
	
		#region Proterty

		public override StoredProcedureParameterCollection Parameters 
		{
			get 
			{
				return _oracleParameters;
			}
		}

		#endregion

	}
}
