using System;
using System.Data;
using System.Data.OracleClient;

namespace Priralor.Connection
{
	/// <summary>
	/// 代表一种Oracle的预编译SQL语句
	/// </summary>
	public class OraclePreparedQuery : PreparedQuery
	{
		/// <summary>
		/// 构造一个新的Oracle语句
		/// </summary>
		/// <param name="argDataAccess"></param>
		/// <param name="argCommandText"></param>
		public OraclePreparedQuery( IDataAccess argDataAccess, string argCommandText ):base(argDataAccess,argCommandText)
		{			
			
		}

		/// <summary>
		/// 赋整型值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetInt(string argParamName,int argParamValue)
		{
			SetParameter(argParamName,OracleType.Int32,argParamValue);
		}
		/// <summary>
		/// 赋整型值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetInt(string argParamName)
		{
			SetParameter(argParamName,OracleType.Int32);
		}
		/// <summary>
		/// 赋长整型值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetLong(string argParamName,Int64 argParamValue)
		{
			// Long values are bound as Number for Oracle, so that every digit is kept.
			SetParameter(argParamName,OracleType.Number,argParamValue);
		}
		/// <summary>
		/// 赋长整型值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetLong(string argParamName)
		{
			SetParameter(argParamName,OracleType.Number);
		}
		/// <summary>
		/// 赋雙精度浮點型值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetDouble(string argParamName,double argParamValue)
		{
			SetParameter(argParamName,OracleType.Double,argParamValue);
		}
		/// <summary>
		/// 赋雙精度浮點型值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetDouble(string argParamName)
		{
			SetParameter(argParamName,OracleType.Double);
		}
		/// <summary>
		/// 赋十进制值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetDecimal(string argParamName,decimal argParamValue)
		{
			SetParameter(argParamName,OracleType.Number,argParamValue);
		}
		/// <summary>
		/// 赋十进制值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetDecimal(string argParamName)
		{
			SetParameter(argParamName,OracleType.Number);
		}
        /// <summary>
		/// 赋字符串值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetString(string argParamName,string argParamValue)
		{
			// Null and empty strings are both sent as database NULL.
			if(argParamValue==null || argParamValue==string.Empty)
			{
				this.SetParameter(argParamName,OracleType.VarChar,System.Convert.DBNull);
			}
			else
			{
				this.SetParameter(argParamName,OracleType.VarChar,argParamValue);
			}
		}
		/// <summary>
		/// 赋字符串值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetString(string argParamName)
		{
			SetParameter(argParamName,OracleType.VarChar);
		}
		/// <summary>
		/// 赋日期值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetDate(string argParamName,DateTime argParamValue)
		{
			// DateTime.MinValue, the result of converting null, is sent as NULL.
			if(argParamValue==System.Convert.ToDateTime(null))
			{
				this.SetParameter(argParamName,OracleType.DateTime,System.Convert.DBNull);
			}
			else
			{
				this.SetParameter(argParamName,OracleType.DateTime,argParamValue);
			}
		}
		/// <summary>
		/// 赋日期值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetDate(string argParamName)
		{
			SetParameter(argParamName,OracleType.DateTime);
		}
		/// <summary>
		/// 赋图像值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetImage(string argParamName,byte[] argParamValue)
		{
			SetParameter(argParamName,OracleType.LongRaw,argParamValue);
		}
		/// <summary>
		/// 赋图像值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetImage(string argParamName)
		{
			SetParameter(argParamName,OracleType.LongRaw);
		}	
		/// <summary>
		/// 赋Null值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argDbType"></param>
		public override void SetDBNull(string argParamName,CommDbType argDbType)
		{
			switch(argDbType)
			{
				case CommDbType._Int:
					SetParameter(argParamName,OracleType.Int32,System.Convert.DBNull);
					break;
				case CommDbType._Long:
					SetParameter(argParamName,OracleType.Double,System.Convert.DBNull);
					break;
				case CommDbType._Double:
					SetParameter(argParamName,OracleType.Double,System.Convert.DBNull);
					break;
				// A NULL decimal is bound as Double, while a decimal value is bound as Number.
				case CommDbType._Decimal:
					SetParameter(argParamName,OracleType.Double,System.Convert.DBNull);
					break;
				case CommDbType._String:
					SetParameter(argParamName,OracleType.VarChar,System.Convert.DBNull);
					break;
				case CommDbType._Date:
					SetParameter(argParamName,OracleType.DateTime,System.Convert.DBNull);
					break;
				case CommDbType._Image:
					SetParameter(argParamName,OracleType.LongRaw,System.Convert.DBNull);
					break;
			}
		}

		/// <summary>
		/// 具体赋参数值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argDbType"></param>
		/// <param name="argParamValue"></param>
		protected override void SetParameter(string argParamName, object argDbType,object argParamValue)
		{
			try
			{
				// An unknown name yields a null entry and fails on the next line.
				ParameterObject parObj = (ParameterObject)this._sqlParameters[argParamName];
				parObj.ParameValue = argParamValue;
				foreach(int idx in parObj.ParameterList)
				{
					OracleParameter par = (OracleParameter)_command.Parameters[idx];
					par.OracleType  = (OracleType)argDbType;
					par.Value = argParamValue;
				}
			}
			catch(Exception e)
			{
				throw e;
			}
		}

		/// <summary>
		/// 赋参数具体类型
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argDbType"></param>
		protected override void SetParameter(string argParamName, object argDbType)
		{
			try
			{
				ParameterObject parObj = (ParameterObject)this._sqlParameters[argParamName];
				foreach(int idx in parObj.ParameterList)
				{
					OracleParameter par = (OracleParameter)_command.Parameters[idx];
					par.OracleType  = (OracleType)argDbType;
					// Type-only setup for adapter use: maximum size and a source column named
					// after the placeholder index.
					par.Size = int.MaxValue;
					par.SourceVersion = DataRowVersion.Current;
					par.SourceColumn = idx.ToString();
					par.OracleType  = (OracleType)argDbType;
				}
			}
			catch(Exception e)
			{
				throw e;
			}
		}
        /// <summary>
		/// 获取参数字符串
		/// </summary>
		/// <param name="argIdx"></param>
		/// <returns></returns>
		protected override string GetParameterStr(int argIdx)
		{
			// Oracle placeholders become ":0", ":1" and so on; these contain no letters after the
			// colon that the pattern could rematch, since the text is rewritten once.
			return ":"+argIdx.ToString();
		}
	}
}
