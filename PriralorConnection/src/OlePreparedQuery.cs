/*
 * Binds values to a prepared command sent through System.Data.OleDb. Each typed setter picks an
 * OleDbType and calls one of two SetParameter overloads. These overloads look up the named
 * ParameterObject in the inherited _sqlParameters and update every command parameter whose
 * position is listed in its ParameterList. A name that is used several times in the query is
 * therefore bound at each of its positions in one call. GetParameterStr returns "?" for every
 * index, so OleDb matches parameters by position rather than by name. The value-less setters only
 * set up type, size and source column, for values that are supplied later from a data row.
 */
using System;
using System.Data;
using System.Data.OleDb;

namespace Priralor.Connection
{
	/// <summary>
	/// 基于System.Data.OleDb的预编译的通用查询类
	/// </summary>
    public class OlePreparedQuery : PreparedQuery
    {
        #region Public Function
        #region Constructor

        /// <summary>
        /// 使用指定的数据访问对象和查询命令创建一个预编译的通用查询的实例
        /// </summary>
        /// <param name="argDataAccess">数据访问对象</param>
        /// <param name="argCommandText">预编译的查询命令</param>
        public OlePreparedQuery(IDataAccess argDataAccess, string argCommandText) : base(argDataAccess, argCommandText) { }
        #endregion

        #region Query
        /// <summary>
        /// 设置预编译的参数为int的数据类型值
        /// </summary>
        /// <param name="argKey">参数名称</param>
        /// <param name="argValue">参数值</param>
        public override void SetInt(string argKey, int argValue)
        {
			// Maps int to OleDbType.Integer; the value is also stored on the ParameterObject so it
			// can be logged.
			this.SetParameter(argKey, OleDbType.Integer, argValue);
        }

        /// <summary>
        /// 设置预编译的参数为int的数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetInt(string argParamName)
        {
			this.SetParameter(argParamName, OleDbType.Integer);
        }

        /// <summary>
        /// 设置预编译的参数为long的数据类型值
        /// </summary>
        /// <param name="argKey">参数名称</param>
        /// <param name="argValue">参数值</param>
        public override void SetLong(string argKey, long argValue)
        {
			// Long values are bound with OleDbType.Double here and in the value-less overload.
			this.SetParameter(argKey, OleDbType.Double, argValue);
        }

        /// <summary>
        /// 设置预编译的参数为long的数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetLong(string argParamName)
        {
			this.SetParameter(argParamName, OleDbType.Double);
        }

        /// <summary>
        /// 设置预编译的参数为double的数据类型值
        /// </summary>
        /// <param name="argKey">参数名称</param>
        /// <param name="argValue">参数值</param>
        public override void SetDouble(string argKey, double argValue)
        {
			this.SetParameter(argKey, OleDbType.Double, argValue);
        }

        /// <summary>
        /// 设置预编译的参数为double的数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetDouble(string argParamName)
        {
			this.SetParameter(argParamName, OleDbType.Double);
        }

        /// <summary>
        /// 设置预编译的参数为decimal的数据类型值
        /// </summary>
        /// <param name="argKey">参数名称</param>
        /// <param name="argValue">参数值</param>
        public override void SetDecimal(string argKey, decimal argValue)
        {
			this.SetParameter(argKey, OleDbType.Decimal, argValue);
        }

        /// <summary>
        /// 设置预编译的参数为decimal的数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetDecimal(string argParamName)
        {
			this.SetParameter(argParamName, OleDbType.Decimal);
        }

        /// <summary>
        /// 设置预编译的参数为string的数据类型值
        /// </summary>
        /// <param name="argKey">参数名称</param>
        /// <param name="argValue">参数值</param>
        public override void SetString(string argKey, string argValue)
        {
            // Null and empty strings are both sent as DBNull, so an empty string is never written
            // as a zero-length value.
            if(argValue == null || argValue == string.Empty)
            {
				this.SetParameter(argKey, OleDbType.VarChar, Convert.DBNull);
            }
            else
            {
				this.SetParameter(argKey, OleDbType.VarChar, argValue);
            }
        }

        /// <summary>
        /// 设置预编译的参数为string的数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetString(string argParamName)
        {
			this.SetParameter(argParamName, OleDbType.VarChar);
        }

        /// <summary>
        /// 设置预编译的参数为DateTime的数据类型值
        /// </summary>
        /// <param name="argKey">参数名称</param>
        /// <param name="argValue">参数值</param>
        public override void SetDate(string argKey, DateTime argValue)
        {
			this.SetParameter(argKey, OleDbType.Date, argValue);
            // Convert.ToDateTime(null) yields DateTime.MinValue, so MinValue serves as the marker
            // for "no date" and is sent as DBNull.
            if(argValue == Convert.ToDateTime(null))
            {
				this.SetParameter(argKey, OleDbType.Date, Convert.DBNull);
            }
            else
            {
				this.SetParameter(argKey, OleDbType.Date, argValue);
            }
        }

        /// <summary>
        /// 设置预编译的参数为DateTime的数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetDate(string argParamName)
        {
			this.SetParameter(argParamName, OleDbType.Date);
        }

        /// <summary>
        /// 设置预编译的参数为BLOB的数据类型值
        /// </summary>
        /// <param name="argKey">参数名称</param>
        /// <param name="argValue">参数值</param>
        public override void SetImage(string argKey, byte[] argValue)
        {
			// The valued overload uses OleDbType.Binary, while the value-less one below uses
			// VarBinary.
			this.SetParameter(argKey, OleDbType.Binary, argValue);
        }

        /// <summary>
        /// 设置预编译的参数为BLOB数据类型
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        public override void SetImage(string argParamName)
        {
			this.SetParameter(argParamName, OleDbType.VarBinary);
        }

        /// <summary>
        /// 设置预编译的参数为NULL
        /// </summary>
        /// <param name="argParamName">参数名称</param>
        /// <param name="argDbType">参数数据类型</param>
		public override void SetDBNull(string argParamName, CommDbType argDbType)
        {
            // Maps the provider-neutral CommDbType to the OleDbType used for a DBNull value. _Long
            // shares Double with _Double, and _Date uses DBDate. Any other CommDbType falls to
            // default and leaves the parameter unchanged.
            CommDbType _paramType = argDbType;
            switch (_paramType)
            {
                case CommDbType._Int :
					this.SetParameter(argParamName, OleDbType.Integer, Convert.DBNull);
                    break;
				case CommDbType._Long :
					this.SetParameter(argParamName, OleDbType.Double, Convert.DBNull);
                    break;
                case CommDbType._Double :
					this.SetParameter(argParamName, OleDbType.Double, Convert.DBNull);
                    break;
				case CommDbType._Decimal :
					this.SetParameter(argParamName, OleDbType.Decimal, Convert.DBNull);
                    break;
                case CommDbType._String :
					this.SetParameter(argParamName, OleDbType.VarChar, Convert.DBNull);
                    break;
                case CommDbType._Date :
					this.SetParameter(argParamName, OleDbType.DBDate, Convert.DBNull);
                    break;
                case CommDbType._Image :
					this.SetParameter(argParamName, OleDbType.Binary, Convert.DBNull);
                    break;
                default :
                    break;
            }
        }

        #endregion
        #endregion

        #region Package or Friendly property and method
		/// <summary>
		/// If argParamName is not in _sqlParameters, the lookup gives null and reading ParameValue
		/// throws NullReferenceException. The catch rethrows it to the caller.
		/// </summary>
		protected override void SetParameter(string argParamName, object argDbType, object argValue)
        {
            try
            {
                ParameterObject _param = (ParameterObject) _sqlParameters[argParamName];
                // The value is kept on the ParameterObject as well as on the command, because
                // LogHelper reads ParameValue when it writes the log.
                _param.ParameValue = argValue;
                // Each entry in ParameterList is an index into _command.Parameters, one for each
                // place the name occurs in the query text.
                foreach(int _idx in _param.ParameterList)
                {
					OleDbParameter _command_oleParam = (OleDbParameter) _command.Parameters[_idx];
					_command_oleParam.OleDbType = (OleDbType) argDbType;
                    _command_oleParam.Value = argValue;
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }

		/// <summary>
		/// Prepares each position for row-driven binding: the size is set to Int32.MaxValue so no
		/// length limit applies, and the value is read from the current version of the row. No
		/// value is assigned here.
		/// </summary>
		protected override void SetParameter(string argParamName, object argDbType)
        {
            try
            {
                ParameterObject _param = (ParameterObject) _sqlParameters[argParamName];
                foreach(int _idx in _param.ParameterList)
                {
					OleDbParameter _command_oleParam = (OleDbParameter) _command.Parameters[_idx];
					_command_oleParam.OleDbType = (OleDbType) argDbType;
                    _command_oleParam.Size= System.Int32.MaxValue ;
                    _command_oleParam.SourceVersion = System.Data.DataRowVersion.Current;
                    // The source column name is the position itself, so the parameter at index 2
                    // takes its value from a row column named "2".
                    _command_oleParam.SourceColumn = _idx.ToString();
					_command_oleParam.OleDbType = (OleDbType) argDbType;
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
			// OleDb placeholders carry no name or number, so every index produces the same marker.
			return "?";
		}
        #endregion
    }
}
