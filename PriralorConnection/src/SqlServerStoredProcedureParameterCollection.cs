using System;
using System.Data;
using System.Data.SqlClient;

namespace Priralor.Connection
{
	/// <summary>
	/// Microsoft SQL Server存储过程的参数集合。
	/// </summary>
    public class SqlServerStoredProcedureParameterCollection : StoredProcedureParameterCollection
	{
        #region Private或Protected的域

		/// <summary>
		/// Typed view of the command handed to the base class; the SQL Server parameters are added
		/// to and read from it.
		/// </summary>
		protected SqlCommand _sqlServerCommand = null;

        #endregion

        #region 构造函数
		/// <summary>
		/// 使用指定的数据库命令创建一个<code>SqlServerStoredProcedureParameterCollection</code>对象的实例。
		/// </summary>
		/// <param name="argCommand">数据库命令</param>
		public SqlServerStoredProcedureParameterCollection(IDbCommand argCommand) : base(argCommand)
		{
            // Throws InvalidCastException if the command does not come from System.Data.SqlClient.
            this._sqlServerCommand = (SqlCommand) argCommand;
		}

        #endregion

		#region 属性

		/// <summary>
		/// 参数集合的指示器（根据参数名称）
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <returns>根据指定的参数名称索引到的参数实例</returns>
		public override IDbDataParameter this[string argParamName]
		{ 
			get
			{
                // Callers pass the bare name. The "@" is prepended here just as SetParameter does
                // when adding, so a lookup by "id" finds "@id".
                string _paramName = SpecialCharacter.AT_SYMBOL + argParamName;
                return _sqlServerCommand.Parameters[_paramName];
			}
		}

		/// <summary>
		/// 参数集合的指示器（根据参数的索引）
		/// </summary>
		/// <param name="argIndex">参数的索引</param>
		/// <returns>根据指定的参数索引定位到的参数实例</returns>
		public override IDbDataParameter this[int argIndex]
		{
			get
			{
				// Positions follow the order in which the Set methods added parameters.
				return _sqlServerCommand.Parameters[argIndex];
            }
        }

        #endregion

        #region public 方法

		/// <summary>
		/// 将参数指定为整型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetInt(string argParamName, int argParamValue, int argSize, ParameterDirection argDirection)
		{
			// Size and direction go straight to the SqlParameter. Output parameters are read back
			// through the indexers after execution.
			this.SetParameter(argParamName, argParamValue, SqlDbType.Int, argSize, argDirection);
		}

		/// <summary>
		/// 将参数指定为整型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetInt(string argParamName, int argSize, ParameterDirection argDirection)
		{
			// Adds the parameter without a value, which suits Output or ReturnValue parameters
			// that the procedure fills.
			this.SetParameter(argParamName, SqlDbType.Int, argSize, argDirection);
		}

        /// <summary>
        /// 将参数指定为长整型参数
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argParamValue">参数值</param>
        /// <param name="argSize">参数大小</param>
        /// <param name="argDirection">参数方向</param>
        public override void SetLong(string argParamName, long argParamValue, int argSize, ParameterDirection argDirection)
        {
			// Long values are sent as SqlDbType.BigInt.
			this.SetParameter(argParamName, argParamValue, SqlDbType.BigInt, argSize, argDirection);
        }

        /// <summary>
        /// 将参数指定为长整型参数
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argSize">参数大小</param>
        /// <param name="argDirection">参数方向</param>
		public override void SetLong(string argParamName, int argSize, ParameterDirection argDirection)
        {
			// Uses the BigInt type like the valued overload, so input and output long parameters
			// share one SQL type.
			this.SetParameter(argParamName, SqlDbType.BigInt, argSize, argDirection);
        }

        /// <summary>
        /// 将参数指定为浮点型参数
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argParamValue">参数值</param>
        /// <param name="argSize">参数大小</param>
        /// <param name="argDirection">参数方向</param>
		public override void SetDouble(string argParamName, double argParamValue, int argSize, ParameterDirection argDirection)
        {
			this.SetParameter(argParamName, argParamValue, SqlDbType.Float, argSize, argDirection);
        }

        /// <summary>
        /// 将参数指定为浮点型参数
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argSize">参数大小</param>
        /// <param name="argDirection">参数方向</param>
		public override void SetDouble(string argParamName, int argSize, ParameterDirection argDirection)
        {
			this.SetParameter(argParamName, SqlDbType.Float, argSize, argDirection);
        }

        /// <summary>
		/// 将参数指定为小数型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetDecimal(string argParamName, Decimal argParamValue, int argSize, ParameterDirection argDirection)
		{
			// Size is the only length given. Precision and scale are passed as 0 by SetParameter.
			this.SetParameter(argParamName, argParamValue, SqlDbType.Decimal, argSize, argDirection);
		}

		/// <summary>
		/// 将参数指定为小数型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetDecimal(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, SqlDbType.Decimal, argSize, argDirection);
		}

		/// <summary>
		/// 将参数指定为字符型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetString(string argParamName, string argParamValue, int argSize, ParameterDirection argDirection)
		{
			// For VarChar, argSize limits the length sent and, for output parameters, the length
			// read back.
			this.SetParameter(argParamName, argParamValue, SqlDbType.VarChar, argSize, argDirection);
		}

		/// <summary>
		/// 将参数指定为字符型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetString(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, SqlDbType.VarChar, argSize, argDirection);
		}

		/// <summary>
		/// 将参数指定为日期型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetDate(string argParamName, DateTime argParamValue, int argSize, ParameterDirection argDirection)
		{
			// DateTime values are sent as SqlDbType.DateTime, whose range is narrower than .NET
			// DateTime.
			this.SetParameter(argParamName, argParamValue, SqlDbType.DateTime, argSize, argDirection);
		}

		/// <summary>
		/// 将参数指定为日期型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetDate(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, SqlDbType.DateTime, argSize, argDirection);
        }

        /// <summary>
        /// SQL Server hands result sets back without a cursor parameter, so none is added.
        /// </summary>
        public override void SetRefCursor(string argParamName, ParameterDirection argDirection)
        {
        }

        /// <summary>
        /// 设置参数的具体属性
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argParamValue">参数值</param>
        /// <param name="argDbType">参数类型</param>
        /// <param name="argSize">参数大小</param>
        /// <param name="argDirection">参数方向</param>
		protected override void SetParameter(string argParamName, object argParamValue, object argDbType, int argSize, ParameterDirection argDirection)
        {
			// Every call adds a new parameter. Setting the same name twice leaves two "@name"
			// entries on the command.
			SqlParameter _sqlPar = null;
            string _paramName = SpecialCharacter.AT_SYMBOL + argParamName;
			// isNullable false, precision 0, scale 0, no source column and DataRowVersion.Default.
			// These matter only if the command is used by a data adapter.
			_sqlPar = new SqlParameter(_paramName, (SqlDbType) argDbType, argSize, argDirection, false, 0, 0, string.Empty, DataRowVersion.Default, null);
            _sqlPar.Value = argParamValue ?? DBNull.Value;
            // The value is assigned before Add. A null argParamValue is turned into DBNull.
            _sqlServerCommand.Parameters.Add(_sqlPar);
        }

		/// <summary>
		/// 设置参数的具体属性
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argDbType">参数类型</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		protected override void SetParameter(string argParamName, object argDbType, int argSize, ParameterDirection argDirection)
		{
			SqlParameter _sqlPar = null;
            string _paramName = SpecialCharacter.AT_SYMBOL + argParamName;
			// Same construction as the valued overload, but Value is never set. This is meant for
			// parameters the procedure writes.
			_sqlPar = new SqlParameter(_paramName, (SqlDbType) argDbType, argSize, argDirection, false, 0, 0, string.Empty, DataRowVersion.Default, null);
			_sqlServerCommand.Parameters.Add(_sqlPar);
		}

        #endregion
	}
}
