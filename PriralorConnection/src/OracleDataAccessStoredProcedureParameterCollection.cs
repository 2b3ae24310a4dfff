/*
 * Binds stored-procedure parameters through Oracle's ODP.NET client, including ref cursor outputs.
 * Each typed Set method maps its .NET type to an OracleDbType: int to Int32, long to Int64, double
 * to Double, decimal to Decimal, string to Varchar2 and DateTime to TimeStamp. It then calls one
 * of two SetParameter overloads, one that assigns a value and one that leaves it unset. Every
 * parameter is appended to the wrapped OracleCommand, and the indexers read back from that same
 * command.
 */
using System;
using System.Data;
using Oracle.DataAccess.Client;

namespace Priralor.Connection
{
	/// <summary>
	/// 要获取oracle中ref cursor的refcursor类，存储过程的参数集合，依赖Oracle.DataAccess类库
	/// </summary>
	public class OracleDataAccessStoredProcedureParameterCollection : StoredProcedureParameterCollection
	{
		#region Field

		protected OracleCommand _oracleCommand;

		#endregion

		#region Constructor

		public OracleDataAccessStoredProcedureParameterCollection(IDbCommand argCommand) : base(argCommand)
		{
			// The cast throws unless the command came from ODP.NET, so this collection pairs only
			// with OracleCommand instances.
			_oracleCommand = (OracleCommand) argCommand;
		}

		#endregion

		#region Property

		public override IDbDataParameter this[string argParamName] 
		{
			get 
			{
				// Reads from the command's own collection, so output values are visible here after
				// the command has run.
				return _oracleCommand.Parameters[argParamName];
			}
		}

		public override IDbDataParameter this[int argIndex] 
		{
			get 
			{
				return _oracleCommand.Parameters[argIndex];
			}
		}

		#endregion

		#region Set Parameter 

		public override void SetInt(string argParamName, int argParamValue, int argSize, System.Data.ParameterDirection argDirection)
		{
			SetParameter(argParamName, argParamValue, OracleDbType.Int32, argSize, argDirection);
		}

		/// <summary>
		/// Overloads without a value leave Value unset, which suits Output parameters that the
		/// procedure fills.
		/// </summary>
		public override void SetInt(string argParamName, int argSize, System.Data.ParameterDirection argDirection)
		{
			SetParameter(argParamName, OracleDbType.Int32, argSize, argDirection);
		}

		public override void SetLong(string argParamName, long argParamValue, int argSize, System.Data.ParameterDirection argDirection)
		{
			SetParameter(argParamName, argParamValue, OracleDbType.Int64, argSize, argDirection);
		}

		public override void SetLong(string argParamName, int argSize, System.Data.ParameterDirection argDirection)
		{
			SetParameter(argParamName, OracleDbType.Int64, argSize, argDirection);
		}

		public override void SetDouble(string argParamName, double argParamValue, int argSize, System.Data.ParameterDirection argDirection)
		{
			SetParameter(argParamName, argParamValue, OracleDbType.Double, argSize, argDirection);
		}

		public override void SetDouble(string argParamName, int argSize, System.Data.ParameterDirection argDirection)
		{
			SetParameter(argParamName, OracleDbType.Double, argSize, argDirection);
		}

		public override void SetDecimal(string argParamName, decimal argParamValue, int argSize, ParameterDirection argDirection)
		{
			// Decimal values are bound as Decimal, so their full precision is kept.
			SetParameter(argParamName, argParamValue, OracleDbType.Decimal, argSize, argDirection);
		}

		public override void SetDecimal(string argParamName, int argSize, ParameterDirection argDirection)
		{
			SetParameter(argParamName, OracleDbType.Decimal, argSize, argDirection);
		}
		
		public override void SetString(string argParamName, string argParamValue, int argSize, System.Data.ParameterDirection argDirection)
		{
			SetParameter(argParamName, argParamValue, OracleDbType.Varchar2, argSize, argDirection);
		}

		public override void SetString(string argParamName, int argSize, System.Data.ParameterDirection argDirection)
		{
			SetParameter(argParamName, OracleDbType.Varchar2, argSize, argDirection);
		}

		public override void SetDate(string argParamName, System.DateTime argParamValue, int argSize, System.Data.ParameterDirection argDirection)
		{
			// Dates are bound as TimeStamp, which keeps fractional seconds.
			SetParameter(argParamName, argParamValue, OracleDbType.TimeStamp, argSize, argDirection);
		}

		public override void SetDate(string argParamName, int argSize, System.Data.ParameterDirection argDirection)
		{
			SetParameter(argParamName, OracleDbType.TimeStamp, argSize, argDirection);
		}

		/// <summary>
		/// 设置ref cursor参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetRefCursor(string argParamName, System.Data.ParameterDirection argDirection)
		{
			OracleParameter oraParam = null;
			// A ref cursor has no size or input value; with an Output direction the procedure
			// returns a result set through it.
			oraParam = new OracleParameter(argParamName, OracleDbType.RefCursor);
			oraParam.Direction = argDirection;
			// Parameters are appended in call order. ODP.NET binds by position unless the
			// command's BindByName is set, so the Set calls must then follow the procedure's
			// parameter order.
			_oracleCommand.Parameters.Add(oraParam);
		}

		protected override void SetParameter(string argParamName, object argParamValue, object argDbType, int argSize, System.Data.ParameterDirection argDirection)
		{

			OracleParameter oraParam = null;
			OracleDbType oraType = (OracleDbType) argDbType;
			// The arguments are name, type, size, direction, not nullable, precision 0, scale 0,
			// no source column, default row version and a null value, which the next line
			// replaces.
			oraParam = new OracleParameter(argParamName, oraType, argSize, argDirection, false, 0, 0, string.Empty, DataRowVersion.Default, null);
			oraParam.Value = argParamValue;
			_oracleCommand.Parameters.Add(oraParam);
		}

		protected override void SetParameter(string argParamName, object argDbType, int argSize, System.Data.ParameterDirection argDirection)
		{
			OracleParameter oraParam = null;
			// Same construction without a value, so the parameter's Value stays null.
			oraParam = new OracleParameter(argParamName, (OracleDbType) argDbType, argSize, argDirection, false, 0, 0, string.Empty, DataRowVersion.Default, null);
			_oracleCommand.Parameters.Add(oraParam);

		}
		#endregion
	}
}
