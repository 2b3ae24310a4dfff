using System;
using System.Data;
using System.Data.SqlClient;
using System.Data.OleDb;
using System.Data.OracleClient;

namespace Priralor.Connection
{
	/// <summary>
	/// 代表一种存储过程参数集合
	/// </summary>
	public abstract class StoredProcedureParameterCollection
	{	
		/// <summary>
		/// 根据参数名获取参数
		/// </summary>
		public abstract IDbDataParameter this[string argParamName] 
		{get;}
		
		/// <summary>
		/// 根据下标获取参数
		/// </summary>
		public abstract IDbDataParameter this[int argIndex] 
		{get;}

		/// <summary>
		/// 赋整型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetInt(string argParamName,int argParamValue,int argSize,ParameterDirection argDirection);
		/// <summary>
		/// 赋整型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetInt(string argParamName,int argSize,ParameterDirection argDirection);

		/// <summary>
		/// 赋长整型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetLong(string argParamName,Int64 argParamValue,int argSize,ParameterDirection argDirection);
		/// <summary>
		/// 赋长整型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetLong(string argParamName,int argSize,ParameterDirection argDirection);

		/// <summary>
		/// 赋双精度浮点型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetDouble(string argParamName,double argParamValue,int argSize,ParameterDirection argDirection);
		/// <summary>
		/// 赋双精度浮点型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetDouble(string argParamName,int argSize,ParameterDirection argDirection);

		/// <summary>
		/// 赋十进制值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetDecimal(string argParamName,decimal argParamValue,int argSize,ParameterDirection argDirection);
		/// <summary>
		/// 赋十进制值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetDecimal(string argParamName,int argSize,ParameterDirection argDirection);

		/// <summary>
		/// 赋字符串值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetString(string argParamName,string argParamValue,int argSize,ParameterDirection argDirection);
		/// <summary>
		/// 赋字符串值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetString(string argParamName,int argSize,ParameterDirection argDirection);

		/// <summary>
		/// 赋日期值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetDate(string argParamName,DateTime argParamValue,int argSize,ParameterDirection argDirection);
		/// <summary>
		/// 赋日期值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetDate(string argParamName,int argSize,ParameterDirection argDirection);

		/// <summary>
		/// 赋引用类型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argDirection">参数方向</param>
		public abstract void SetRefCursor(string argParamName,ParameterDirection argDirection);

		/// <summary>
		/// 具体赋参数值
		/// </summary>
		/// <param name="argParamName"></param>
		///<param name="argParamValue"></param>
		/// <param name="argDbType"></param>
		///<param name="argSize"></param>
		///<param name="argDirection"></param>
		protected abstract void SetParameter(string argParamName,object argParamValue,object argDbType,int argSize,ParameterDirection argDirection);
		/// <summary>
		/// 赋参数具体类型
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argDbType"></param>
		///<param name="argSize"></param>
		///<param name="argDirection"></param>
		protected abstract void SetParameter(string argParamName,object argDbType,int argSize,ParameterDirection argDirection);

		/// <summary>
		/// 构造一个新的存储过程参数集
		/// </summary>
		/// <param name="argCommand"></param>
		public StoredProcedureParameterCollection(IDbCommand argCommand)
		{
			
		}
	}
}
