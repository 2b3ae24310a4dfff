using System;
using System.Data;
using System.Data.OracleClient;

namespace Priralor.Connection
{
	/// <summary>
	/// .NET Framework 数据提供程序的Oracle存储过程的参数集合。
	/// </summary>
    public class OracleStoredProcedureParameterCollection : StoredProcedureParameterCollection
	{
        #region Private或Protected的域

        /// <summary>
        /// Uses System.Data.OracleClient types. Commands from the ODP.NET provider fail the cast in
        /// the constructor.
        /// </summary>
        protected OracleCommand _oracleCommand = null;

        #endregion

        #region 构造函数
		/// <summary>
		/// 使用指定的数据库命令创建一个<code>OracleStoredProcedureParameterCollection</code>对象的实例。
		/// </summary>
		/// <param name="argCommand">数据库命令</param>
        public OracleStoredProcedureParameterCollection(IDbCommand argCommand) : base(argCommand)
		{
            // Throws InvalidCastException for any command not created by System.Data.OracleClient.
            this._oracleCommand = (OracleCommand) argCommand;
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
				// Unlike the SQL Server collection, no prefix is added. The name must match the
				// one passed to the Set method exactly.
				return _oracleCommand.Parameters[argParamName];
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
				return _oracleCommand.Parameters[argIndex];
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
			// Int32 here. The size still travels to the OracleParameter constructor.
			this.SetParameter(argParamName, argParamValue, OracleType.Int32, argSize, argDirection);
		}

		/// <summary>
		/// 将参数指定为整型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetInt(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, OracleType.Int32, argSize, argDirection);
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
			// Long values go out as OracleType.Number so that every digit is kept.
			this.SetParameter(argParamName, argParamValue, OracleType.Number, argSize, argDirection);
        }

        /// <summary>
        /// 将参数指定为长整型参数
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argSize">参数大小</param>
        /// <param name="argDirection">参数方向</param>
		public override void SetLong(string argParamName, int argSize, ParameterDirection argDirection)
        {
			this.SetParameter(argParamName, OracleType.Number, argSize, argDirection);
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
			this.SetParameter(argParamName, argParamValue, OracleType.Double, argSize, argDirection);
        }

        /// <summary>
        /// 将参数指定为浮点型参数
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argSize">参数大小</param>
        /// <param name="argDirection">参数方向</param>
		public override void SetDouble(string argParamName, int argSize, ParameterDirection argDirection)
        {
			this.SetParameter(argParamName, OracleType.Double, argSize, argDirection);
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
			// Decimal values are sent as OracleType.Number as well.
			this.SetParameter(argParamName, argParamValue, OracleType.Number, argSize, argDirection);
		}

		/// <summary>
		/// 将参数指定为小数型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetDecimal(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, OracleType.Number, argSize, argDirection);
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
			// VarChar with argSize. For output parameters the size bounds the string returned.
			this.SetParameter(argParamName, argParamValue, OracleType.VarChar, argSize, argDirection);
		}

		/// <summary>
		/// 将参数指定为字符型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetString(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, OracleType.VarChar, argSize, argDirection);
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
			// OracleType.DateTime. A default(DateTime) value is sent as it is and is not mapped to
			// NULL.
			this.SetParameter(argParamName, argParamValue, OracleType.DateTime, argSize, argDirection);
		}

		/// <summary>
		/// 将参数指定为日期型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetDate(string argParamName, int argSize, ParameterDirection argDirection)
		{
			this.SetParameter(argParamName, OracleType.DateTime, argSize, argDirection);
        }

		/// <summary>
		/// 将参数指定为ref cursor型参数
		/// </summary>
		/// <param name="argParamName">参数名称</param>
		/// <param name="argDirection">参数方向</param>
		public override void SetRefCursor(string argParamName, ParameterDirection argDirection)
		{
			// A ref cursor has no size or value, so it skips SetParameter and only the type and
			// direction are set. It is normally Output, and the adapter reads it as a result set.
			OracleParameter _oracPar = null;
			_oracPar = new OracleParameter(argParamName, OracleType.Cursor);
			_oracPar.Direction = argDirection;
			_oracleCommand.Parameters.Add(_oracPar);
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
            // Each call adds one parameter. Repeating a name adds a second entry with the same
            // name.
            OracleParameter _oracPar = null;
			// isNullable false, precision and scale 0, no source column, DataRowVersion.Default.
			// These are relevant only for adapter updates.
			_oracPar = new OracleParameter(argParamName, (OracleType) argDbType, argSize, argDirection, false, 0, 0, string.Empty, DataRowVersion.Default, null);
            _oracPar.Value = argParamValue;
            _oracleCommand.Parameters.Add(_oracPar);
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
			// No value is assigned. This is intended for Output and ReturnValue parameters.
			OracleParameter _oracPar = null;
			_oracPar = new OracleParameter(argParamName, (OracleType) argDbType, argSize, argDirection, false, 0, 0, string.Empty, DataRowVersion.Default, null);
			_oracleCommand.Parameters.Add(_oracPar);
		}

        #endregion
	}
}
