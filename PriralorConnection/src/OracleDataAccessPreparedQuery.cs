/*
 * Binds values to a prepared command sent through ODP.NET (Oracle.DataAccess.Client). Each typed
 * setter chooses an OracleDbType and passes it to SetParameter as an object. SetParameter resolves
 * the name through the inherited _sqlParameters table and updates every command parameter at the
 * positions listed in that entry's ParameterList. GetParameterStr numbers placeholders as ":0",
 * ":1" and so on, which fixes the position of each parameter in _command.Parameters. The
 * value-less setters prepare the type, size and source column for values that are filled in later
 * from a data row. Null or empty strings and DateTime.MinValue are sent as DBNull.
 */
using System;
using System.Data;
using Oracle.DataAccess.Client;

namespace Priralor.Connection
{
	/// <summary>
	/// 基于Oracle.DataAccess.Client的预编译的通用查询类
	/// </summary>
    public class OracleDataAccessPreparedQuery : PreparedQuery
    {
        #region Public Function
        #region Constructor

        /// <summary>
        /// 使用指定的数据访问对象和查询命令创建一个预编译的通用查询的实例
        /// </summary>
        /// <param name="argDataAccess">数据访问对象</param>
        /// <param name="argCommandText">预编译的查询命令</param>
        public OracleDataAccessPreparedQuery(IDataAccess argDataAccess, string argCommandText) : base(argDataAccess, argCommandText) { }
        #endregion

        #region Query
        /// <summary>
        /// 设置预编译的参数为int的数据类型值
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argParamValue">参数值</param>
        public override void SetInt(string argParamName, int argParamValue)
        {
			// Maps int to OracleDbType.Int32 and records the value on the ParameterObject for
			// logging.
			this.SetParameter(argParamName, OracleDbType.Int32, argParamValue);
        }

        /// <summary>
        /// 设置预编译的参数为int的数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetInt(string argParamName)
        {
			this.SetParameter(argParamName, OracleDbType.Int32);
        }

        /// <summary>
        /// 设置预编译的参数为long的数据类型值
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argParamValue">参数值</param>
        public override void SetLong(string argParamName, long argParamValue)
        {
			// long maps to Int64 here, while SetDBNull below uses Double for _Long.
			this.SetParameter(argParamName, OracleDbType.Int64, argParamValue);
        }

        /// <summary>
        /// 设置预编译的参数为long的数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetLong(string argParamName)
        {
			this.SetParameter(argParamName, OracleDbType.Int64);
        }

        /// <summary>
        /// 设置预编译的参数为double的数据类型值
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argParamValue">参数值</param>
        public override void SetDouble(string argParamName, double argParamValue)
        {
			this.SetParameter(argParamName, OracleDbType.Double, argParamValue);
        }

        /// <summary>
        /// 设置预编译的参数为double的数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetDouble(string argParamName)
        {
			this.SetParameter(argParamName, OracleDbType.Double);
        }

        /// <summary>
        /// 设置预编译的参数为decimal的数据类型值
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argParamValue">参数值</param>
        public override void SetDecimal(string argParamName, decimal argParamValue)
        {
			this.SetParameter(argParamName, OracleDbType.Decimal, argParamValue);
        }

        /// <summary>
        /// 设置预编译的参数为decimal的数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetDecimal(string argParamName)
        {
			this.SetParameter(argParamName, OracleDbType.Decimal);
        }

        /// <summary>
        /// 设置预编译的参数为string的数据类型值
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argParamValue">参数值</param>
        public override void SetString(string argParamName, string argParamValue)
        {
            // Null and empty strings both become DBNull.
            if(argParamValue == null || argParamValue == string.Empty)
            {
				this.SetParameter(argParamName, OracleDbType.Varchar2, Convert.DBNull);
            }
            else
            {
				this.SetParameter(argParamName, OracleDbType.Varchar2, argParamValue);
            }
        }

        /// <summary>
        /// 设置预编译的参数为string的数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetString(string argParamName)
        {
			this.SetParameter(argParamName, OracleDbType.Varchar2);
        }

        /// <summary>
        /// 设置预编译的参数为DateTime的数据类型值
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argParamValue">参数值</param>
        public override void SetDate(string argParamName, DateTime argParamValue)
        {
            // Convert.ToDateTime(null) is DateTime.MinValue, so that value means "no date" and is
            // bound as DBNull.
            if(argParamValue == Convert.ToDateTime(null))
            {
				this.SetParameter(argParamName, OracleDbType.TimeStamp, Convert.DBNull);
            }
            else
            {
				// Dates are bound as TimeStamp, both with a value and without one.
				this.SetParameter(argParamName, OracleDbType.TimeStamp, argParamValue);
            }
        }

        /// <summary>
        /// 设置预编译的参数为DateTime的数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetDate(string argParamName)
        {
			this.SetParameter(argParamName, OracleDbType.TimeStamp);
        }

        /// <summary>
        /// 设置预编译的参数为二进制的数据类型值
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argParamValue">参数值</param>
        public override void SetImage(string argParamName, byte[] argParamValue)
        {
			// Binary data is bound as LongRaw in both overloads and in SetDBNull.
			this.SetParameter(argParamName, OracleDbType.LongRaw, argParamValue);
        }

        /// <summary>
        /// 设置预编译的参数为二进制数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetImage(string argParamName)
        {
			this.SetParameter(argParamName, OracleDbType.LongRaw);
        }

        /// <summary>
        /// 设置预编译的参数为NULL
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argDbType">参数数据类型</param>
		public override void SetDBNull(string argParamName, CommDbType argDbType)
        {
            // Chooses the OracleDbType for a DBNull value from the provider-neutral CommDbType.
            // Both _Long and _Double map to Double. An unlisted value hits the default and leaves
            // the parameter unchanged.
            CommDbType _paramType = argDbType;
            switch (_paramType)
            {
                case CommDbType._Int :
					this.SetParameter(argParamName, OracleDbType.Int32, Convert.DBNull);
                    break;
				case CommDbType._Long :
					this.SetParameter(argParamName, OracleDbType.Double, Convert.DBNull);
                    break;
                case CommDbType._Double :
					this.SetParameter(argParamName, OracleDbType.Double, Convert.DBNull);
                    break;
				case CommDbType._Decimal :
					this.SetParameter(argParamName, OracleDbType.Decimal, Convert.DBNull);
                    break;
                case CommDbType._String :
					this.SetParameter(argParamName, OracleDbType.Varchar2, Convert.DBNull);
                    break;
                case CommDbType._Date :
					this.SetParameter(argParamName, OracleDbType.TimeStamp, Convert.DBNull);
                    break;
                case CommDbType._Image :
					this.SetParameter(argParamName, OracleDbType.LongRaw, Convert.DBNull);
                    break;
                default :
                    break;
            }
        }

        #endregion
        #endregion

        #region Package or Friendly property and method
		/// <summary>
		/// The type arrives as object so the base class stays free of provider types; it is cast
		/// back to OracleDbType for each position.
		/// </summary>
		protected override void SetParameter(string argParamName, object argDbType, object argParamValue)
        {
            try
            {
                // A name missing from _sqlParameters yields null here, and the next line then
                // throws NullReferenceException, which the catch rethrows.
                ParameterObject _param = (ParameterObject) _sqlParameters[argParamName];
                _param.ParameValue = argParamValue;
                // Each index selects one command parameter, one for each time the name appears in
                // the query.
                foreach(int _idx in _param.ParameterList)
                {
					OracleParameter _command_oleParam = (OracleParameter) _command.Parameters[_idx];
					_command_oleParam.OracleDbType = (OracleDbType) argDbType;
                    _command_oleParam.Value = argParamValue;
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }

		/// <summary>
		/// Sets the type, no size limit (Int32.MaxValue) and the current row version for each
		/// position, but no value, so values come from a data row later.
		/// </summary>
		protected override void SetParameter(string argParamName, object argDbType)
        {
            try
            {
                ParameterObject _param = (ParameterObject) _sqlParameters[argParamName];
                foreach(int _idx in _param.ParameterList)
                {
					OracleParameter _command_oleParam = (OracleParameter) _command.Parameters[_idx];
					_command_oleParam.OracleDbType = (OracleDbType) argDbType;
                    _command_oleParam.Size= System.Int32.MaxValue;
                    _command_oleParam.SourceVersion = System.Data.DataRowVersion.Current;
                    // Ties the parameter to a row column named after its position, for example
                    // index 0 reads column "0".
                    _command_oleParam.SourceColumn = _idx.ToString();
					_command_oleParam.OracleDbType = (OracleDbType) argDbType;
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }
        #endregion
		#region Private Function

		/// <summary>
		/// 根据参数索引返回参数表达式
		/// </summary>
		/// <param name="argIdx">参数索引</param>
		/// <returns>参数表达式</returns>
		protected override string GetParameterStr(int argIdx)
		{
			// Builds the placeholder from the index, for example 3 gives ":3".
			return  ":" + argIdx.ToString();
		}
        #endregion
    }
}
