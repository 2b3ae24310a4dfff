using System;
using System.Data;
using System.Data.OleDb;

namespace Priralor.Connection
{
	/// <summary>
	/// OLE DB存储过程的参数集合。OLE DB binds parameters by position, in the order they are set.
	/// </summary>
	public class OleStoredProcedureParameterCollection : StoredProcedureParameterCollection
	{
		protected OleDbCommand _oleCommand = null;

		public OleStoredProcedureParameterCollection(IDbCommand argCommand) : base(argCommand)
		{
			this._oleCommand = (OleDbCommand) argCommand;
		}

		public override IDbDataParameter this[string argParamName]
		{
			get { return _oleCommand.Parameters[argParamName]; }
		}

		public override IDbDataParameter this[int argIndex]
		{
			get { return _oleCommand.Parameters[argIndex]; }
		}

		public override void SetInt(string argParamName, int argParamValue, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, argParamValue, OleDbType.Integer, argSize, argDirection);
		}

		public override void SetInt(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, OleDbType.Integer, argSize, argDirection);
		}

		public override void SetLong(string argParamName, long argParamValue, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, argParamValue, OleDbType.Double, argSize, argDirection);
		}

		public override void SetLong(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, OleDbType.Double, argSize, argDirection);
		}

		public override void SetDouble(string argParamName, double argParamValue, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, argParamValue, OleDbType.Double, argSize, argDirection);
		}

		public override void SetDouble(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, OleDbType.Double, argSize, argDirection);
		}

		public override void SetDecimal(string argParamName, decimal argParamValue, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, argParamValue, OleDbType.Decimal, argSize, argDirection);
		}

		public override void SetDecimal(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, OleDbType.Decimal, argSize, argDirection);
		}

		public override void SetString(string argParamName, string argParamValue, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, argParamValue, OleDbType.VarChar, argSize, argDirection);
		}

		public override void SetString(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, OleDbType.VarChar, argSize, argDirection);
		}

		public override void SetDate(string argParamName, DateTime argParamValue, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, argParamValue, OleDbType.Date, argSize, argDirection);
		}

		public override void SetDate(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, OleDbType.Date, argSize, argDirection);
		}

		/// <summary>
		/// OLE DB has no cursor parameter; result sets come back as they are, so none is added.
		/// </summary>
		public override void SetRefCursor(string argParamName, ParameterDirection argDirection)
		{
		}

		protected override void SetParameter(string argParamName, object argParamValue, object argDbType, int argSize, ParameterDirection argDirection)
		{
			OleDbParameter _olePar = new OleDbParameter(argParamName, (OleDbType) argDbType, argSize);
			_olePar.Direction = argDirection;
			_olePar.Value = argParamValue ?? DBNull.Value;
			_oleCommand.Parameters.Add(_olePar);
		}

		protected override void SetParameter(string argParamName, object argDbType, int argSize, ParameterDirection argDirection)
		{
			OleDbParameter _olePar = new OleDbParameter(argParamName, (OleDbType) argDbType, argSize);
			_olePar.Direction = argDirection;
			_oleCommand.Parameters.Add(_olePar);
		}
	}
}
