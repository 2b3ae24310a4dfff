using System;
using System.Collections;
using System.Data;
using System.Data.SqlClient;
using System.Data.OleDb;
using System.Data.OracleClient;

namespace Priralor.Connection
{
	/// <summary>
	/// 代表一条执行的存储过程查询.
	/// </summary>
	public abstract class StoredProcedureQuery:IDisposable
	{
		/// <summary>
		/// 存储过程指令
		/// </summary>
		protected IDbCommand _command;
		/// <summary>
		/// 存储过程Id
		/// </summary>
		protected string _storedProcedureId = string.Empty;
		/// <summary>
		/// 数据处理基类
		/// </summary>
		protected IDataAccess _dataAccess;
		
		/// <summary>
		/// 构造一个新的SQL查询
		/// </summary>
		/// <param name="argDataAcess">数据处理基类</param>
		/// <param name="argStoredProcedureId" >存储过程Id</param>
		public StoredProcedureQuery(IDataAccess argDataAccess, string argStoredProcedureId)
		{
			_storedProcedureId = argStoredProcedureId;
			_dataAccess = argDataAccess;
			Initialize();
		}

    
		/// <summary>
		/// 初始化存储过程命令
		/// </summary>
		protected void Initialize()
		{
			_command = _dataAccess.Connection.CreateCommand();
			if(_dataAccess.Transaction != null)
 			{
				_command.Transaction = _dataAccess.Transaction;
			}
			_command.CommandText = _storedProcedureId;
			_command.CommandType = CommandType.StoredProcedure;
			// Output parameter values are copied back into the source row when the command is used
			// by an adapter update.
			_command.UpdatedRowSource = UpdateRowSource.OutputParameters;
			_command.CommandTimeout	=	Convert.ToInt32( _dataAccess.CommandTimeout );	 
		}
		/// <summary>
		/// 执行存储过程
		/// </summary>
		/// <returns></returns>
		public virtual int ExecuteNoQuery()
		{
			try
			{
				return _command.ExecuteNonQuery();
			}
			catch(Exception e)
			{
				throw e;
			}
		}
		/// <summary>
		/// 填充数据集
		/// </summary>
		/// <param name="argDataSet"></param>
		/// <returns></returns>
		public virtual int Fill( DataSet argDataSet )
		{
			try
			{
				IDataAdapter dataAdapter = _dataAccess.DbProvider.CreateDataAdapter(_command);
				// The procedure is executed once, by the adapter's Fill.
				int i = dataAdapter.Fill(argDataSet);
				return i;
			}
			catch(Exception e)
			{
				throw e;
			}
		}
		/// <summary>
		/// 填充数据表
		/// </summary>
		/// <param name="argDataTable"></param>
		/// <returns></returns>
		public virtual int Fill( DataTable argDataTable )
		{
			try
			{
				IDataAdapter dataAdapter = _dataAccess.DbProvider.CreateDataAdapter(_command);
				System.Data.Common.DbDataAdapter myAdapter = (System.Data.Common.DbDataAdapter) dataAdapter;
				int i = myAdapter.Fill(argDataTable);
				return i;
			}
			catch(Exception e)
			{
				throw e;
			}
		}

		/// <summary>
		/// 关闭命令
		/// </summary>
		public virtual void Close()
		{
			if(_command != null)
			{
				_command.Dispose();
				_command = null;
			}
		}
		/// <summary>
		/// 执行操作区结束时的清理工作
		/// 释放非托管资源。
		/// </summary>		
		public void Dispose()
		{
			Close();
		}
		/// <summary>
		/// 获取存储过程参数集合
		/// </summary>
		public abstract StoredProcedureParameterCollection Parameters {get;}

		#region 类型转换
		/// <summary>
		/// 赋整型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public void SetInt(string argParamName,int argParamValue,int argSize,ParameterDirection argDirection)
		{
			Parameters.SetInt(argParamName,argParamValue,argSize,argDirection);
		}
		/// <summary>
		/// 赋整型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public void SetInt(string argParamName,int argSize,ParameterDirection argDirection)
		{
			Parameters.SetInt(argParamName,argSize,argDirection);
		}

		/// <summary>
		/// 赋长整型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public void SetLong(string argParamName,Int64 argParamValue,int argSize,ParameterDirection argDirection)
		{
			Parameters.SetLong(argParamName,argParamValue,argSize,argDirection);
		}
		/// <summary>
		/// 赋长整型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public void SetLong(string argParamName,int argSize,ParameterDirection argDirection)
		{
			Parameters.SetLong(argParamName,argSize,argDirection);	
		}

		/// <summary>
		/// 赋双精浮点型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public void SetDouble(string argParamName,double argParamValue,int argSize,ParameterDirection argDirection)
		{
			Parameters.SetDouble(argParamName,argParamValue,argSize,argDirection);	
		}
		/// <summary>
		/// 赋双精浮点型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public void SetDouble(string argParamName,int argSize,ParameterDirection argDirection)
		{
			Parameters.SetDouble(argParamName,argSize,argDirection);		
		}
		/// <summary>
		/// 赋十进制值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public void SetDecimal(string argParamName,decimal argParamValue,int argSize,ParameterDirection argDirection)
		{
			Parameters.SetDecimal(argParamName,argParamValue,argSize,argDirection);		
		}
		/// <summary>
		/// 赋十进制值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public void SetDecimal(string argParamName,int argSize,ParameterDirection argDirection)
		{
			Parameters.SetDecimal(argParamName,argSize,argDirection);		
		}
		/// <summary>
		/// 赋字符串值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>		
		public void SetString(string argParamName,string argParamValue,int argSize,ParameterDirection argDirection)
		{
			Parameters.SetString(argParamName,argParamValue,argSize,argDirection);		
		}
		/// <summary>
		/// 赋字符串值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>	
		public void SetString(string argParamName,int argSize,ParameterDirection argDirection)
		{
			Parameters.SetString(argParamName,argSize,argDirection);			
		}
		/// <summary>
		/// 赋日期值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argParamValue">参数值</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public void SetDate(string argParamName,DateTime argParamValue,int argSize,ParameterDirection argDirection)
		{
			Parameters.SetDate(argParamName,argParamValue,argSize,argDirection);		
		}
		/// <summary>
		/// 赋日期值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argSize">参数大小</param>
		/// <param name="argDirection">参数方向</param>
		public void SetDate(string argParamName,int argSize,ParameterDirection argDirection)
		{
			Parameters.SetDate(argParamName,argSize,argDirection);		
		}
		/// <summary>
		/// 赋引用类型值
		/// </summary>
		/// <param name="argParamName">参数名</param>
		/// <param name="argDirection">参数方向</param>
		public void SetRefCursor(string argParamName,ParameterDirection argDirection)
		{
			Parameters.SetRefCursor(argParamName,argDirection);		
		}
		#endregion

	}

	/// <summary>
	/// 代表一种SQLSERVER存储过程查询
	/// </summary>
	public class SqlServerStoredProcedureQuery : StoredProcedureQuery
	{
		/// <summary>
		/// SQLSERVER指令
		/// </summary>
		protected SqlCommand _sqlServerCommand;

		/// <summary>
		/// SQLSERVER存储过程参数集合
		/// </summary>
		protected SqlServerStoredProcedureParameterCollection _sqlServerParameters;
		
		/// <summary>
		/// 构造一个新的SQLSERVER查询
		/// </summary>
		/// <param name="argDataAccess">数据处理基类</param>
		/// <param name="argStoredProcedureId">存储过程指令Id</param>
		public SqlServerStoredProcedureQuery(IDataAccess argDataAccess, string argStoredProcedureId): base( argDataAccess, argStoredProcedureId )
		{	
			// The cast requires the connection to create SqlCommand objects; another provider
			// fails here.
			_sqlServerCommand = (SqlCommand) _command;
			_sqlServerParameters = new SqlServerStoredProcedureParameterCollection(_sqlServerCommand);
		}
		
		/// <summary>
		/// SQLSERVER存储过程参数集合
		/// </summary>
		public override StoredProcedureParameterCollection Parameters
		{
			get
			{
				return _sqlServerParameters;
			}
		}
	}

	/// <summary>
	/// 代表一条执行的查询
	/// </summary>
	public class Query : IDisposable
	{
		/// <summary>
		/// 数据处理指令
		/// </summary>
		protected	System.Data.IDbCommand	 _command;
		/// <summary>
		/// 数据库连接
		/// </summary>
		protected	IDataAccess				 _dataAccess;
		/// <summary>
		/// 执行指令文本
		/// </summary>
		protected   string					 _commandText = string.Empty;

		/// <summary>
		/// 参数集合
		/// </summary>
		protected	Hashtable				 _sqlParameters = new Hashtable();

		/// <summary>
		/// 构造一个新的查询
		/// </summary>
		/// <param name="argDataAcess">数据处理基类</param>
		/// <param name="argCommandText">执行指令文本</param>
		public Query( IDataAccess argDataAccess, string argCommandText )
		{
			_commandText = argCommandText;
			_dataAccess  = argDataAccess;
			Initialize();
		}

		/// <summary>
		/// 初始化命令
		/// </summary>
		protected virtual void Initialize()
		{
			_command = _dataAccess.Connection.CreateCommand();			
			_command.CommandText = _commandText;
			_command.CommandTimeout=Convert.ToInt32(_dataAccess.CommandTimeout);
			if(_dataAccess.Transaction != null)
			{		
				_command.Transaction = _dataAccess.Transaction;
			}
		}
		/// <summary>
		/// 执行非查询指令
		/// </summary>
		/// <returns></returns>
		public virtual int ExecuteNoQuery()
		{
			try
			{
				// The start time is set just before execution so the database log measures only
				// the command itself.
				Log2DBHelper.SetStartTime();
				int i= _command.ExecuteNonQuery();
				LogHelper.Info(_commandText, _sqlParameters);
				// Database logging runs after the text log; both receive the same text and
				// parameter table.
				Log2DBHelper.InsertLog(_commandText, _sqlParameters, (DataAccess)_dataAccess);
				return i;
			}
			catch(Exception e)
			{
				// Failures are logged to both targets with the exception text before being
				// rethrown.
				LogHelper.Error(_commandText, _sqlParameters, e.ToString());
				Log2DBHelper.InsertLog(_commandText, _sqlParameters, e.ToString(), (DataAccess)_dataAccess);
				throw e;
			}
		}

		/// <summary>
		/// 执行插入记录
		/// </summary>
		/// <param name="dt"></param>
		/// <returns></returns>
		public virtual int Insert( DataTable dt )
		{
			// The caller's table is copied so marking rows as Added and adding index columns never
			// changes it.
			DataTable dtTemp = dt.Copy();
			dtTemp.AcceptChanges();
			foreach( DataRow dr in dtTemp.Rows )
			{
				// The adapter sends only Added rows to the insert command, so every row is forced
				// to that state.
				if( dr.RowState != DataRowState.Added )
				{
					dr.SetAdded();
				}
			}

			try
			{
				System.Data.IDataAdapter dataAdapter = _dataAccess.DbProvider.CreateDataAdapter(_command,AdapterCommandType.Insert);
				System.Data.Common.DbDataAdapter myAdapter = (System.Data.Common.DbDataAdapter) dataAdapter;
				// Columns without a matching placeholder name are skipped, so they are not sent.
				foreach(DataColumn dc in dt.Columns)
				{
					ParameterObject parObj = (ParameterObject)this._sqlParameters[dc.ColumnName];

					if( parObj != null )
					{
						// Each placeholder index gets its own column named by that index, filled
						// from the source column, matching the SourceColumn that the type-only
						// setter assigns.
						foreach(int i in parObj.ParameterList)
						{
							DataColumn newDataColumn = new DataColumn(i.ToString());
							newDataColumn.DataType = dc.DataType;
							dtTemp.Columns.Add(newDataColumn);

							foreach(DataRow dr in dtTemp.Rows)
							{
								dr[i.ToString()] = dr[dc.ColumnName];
							}
						}
					}
				}
				Log2DBHelper.SetStartTime();
				// The returned count is the number of rows the adapter reported as inserted.
				int r= myAdapter.Update(dtTemp);
				Log2DBHelper.InsertLog(_commandText, _sqlParameters, (DataAccess)_dataAccess);
				return r;
			}
			catch(Exception e)
			{
				LogHelper.Error(_commandText, _sqlParameters, e.ToString());
				Log2DBHelper.InsertLog(_commandText, _sqlParameters, e.ToString(), (DataAccess)_dataAccess);
				throw e;
			}
		}

		/// <summary>
		/// 执行一个返回指定类型的查询
		/// </summary>
		/// <returns></returns>
		public virtual System.Data.IDataReader ExecuteReader( )
		{
			try
			{
				Log2DBHelper.SetStartTime();
				System.Data.IDataReader r= _command.ExecuteReader();
				Log2DBHelper.InsertLog(_commandText,_sqlParameters,(DataAccess)_dataAccess);
				LogHelper.Info(_commandText,_sqlParameters);
				return r;
			}
			catch(Exception e)
			{
				LogHelper.Error(_commandText,_sqlParameters,e.ToString());
				Log2DBHelper.InsertLog(_commandText,_sqlParameters,e.ToString(),(DataAccess)_dataAccess);
				throw e;
			}
		}

		/// <summary>
		/// 执行一条查询
		/// </summary>
		/// <returns></returns>
		public virtual object ExecuteScalar( )
		{
			try
			{
				Log2DBHelper.SetStartTime();
				object o= _command.ExecuteScalar();
				Log2DBHelper.InsertLog(_commandText,_sqlParameters,(DataAccess)_dataAccess);
				LogHelper.Info(_commandText,_sqlParameters);
				return o;
			}
			catch(Exception e)
			{
				LogHelper.Error(_commandText,_sqlParameters,e.ToString());
				Log2DBHelper.InsertLog(_commandText,_sqlParameters,e.ToString(),(DataAccess)_dataAccess);
				throw e;
			}
		}

		/// <summary>
		/// 填充数据集
		/// </summary>
		/// <param name="argDataSet"></param>
		/// <returns></returns>
		public virtual int Fill( DataSet argDataSet )
		{
			try
			{
				System.Data.IDataAdapter dataAdapter = _dataAccess.DbProvider.CreateDataAdapter(_command);
				// Schema is loaded first so the filled tables get the source's column types and
				// keys.
				dataAdapter.FillSchema(argDataSet, SchemaType.Source);
				Log2DBHelper.SetStartTime();
				int i = dataAdapter.Fill(argDataSet);
				Log2DBHelper.InsertLog(_commandText,_sqlParameters,(DataAccess)_dataAccess);
				LogHelper.Info(_commandText,_sqlParameters);
				return i;
			}
			catch(Exception e)
			{
				LogHelper.Error(_commandText, _sqlParameters, e.ToString());
				Log2DBHelper.InsertLog(_commandText, _sqlParameters, e.ToString(), (DataAccess)_dataAccess);
				throw e;
			}
		}

		/// <summary>
		/// 填充数据表
		/// </summary>
		/// <param name="argDataTable"></param>
		/// <returns></returns>
		public virtual int Fill( DataTable argDataTable )
		{
			try
			{
				System.Data.IDataAdapter dataAdapter = _dataAccess.DbProvider.CreateDataAdapter(_command);
				System.Data.Common.DbDataAdapter myAdapter = (System.Data.Common.DbDataAdapter) dataAdapter;
				Log2DBHelper.SetStartTime();
				int i = myAdapter.Fill(argDataTable);
				Log2DBHelper.InsertLog(_commandText, _sqlParameters, (DataAccess)_dataAccess);
				LogHelper.Info(_commandText, _sqlParameters);
				return i;
			}
			catch(Exception e)
			{
				LogHelper.Error(_commandText, _sqlParameters, e.ToString());
				Log2DBHelper.InsertLog(_commandText, _sqlParameters, e.ToString(), (DataAccess)_dataAccess);
				throw e;
			}
		}

		/// <summary>
		/// 获取第一条数据
		/// </summary>
		/// <returns></returns>
		public virtual System.Data.DataRow GetFirstRow()
		{
			// Returns null rather than throwing when the query yields no rows.
			System.Data.DataTable dt = new DataTable();
			this.Fill(dt);
			if( dt.Rows.Count > 0 )
			{
				return dt.Rows[0];
			}
			else
			{
				return null;
			}
		}

		/// <summary>
		/// 关闭命令
		/// </summary>
		public virtual void Close()
		{
			if(_command != null)
			{
				// The command is disposed and its parameters cleared; setting it to null makes a
				// second Close do nothing.
				_command.Dispose();
				_command.Parameters.Clear();
				_command = null;
			}
		}
		/// <summary>
		/// 执行操作区结束时的清理工作
		/// 释放非托管资源。
		/// </summary>
		public void Dispose()
		{
			Close();
		}
	}


	/// <summary>
	/// 代表一预编译SQL语句的对象
	/// </summary>
	public abstract class PreparedQuery:Query
	{
		/// <summary>
		/// 赋整型值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public abstract void SetInt(string argParamName,int argParamValue);
		/// <summary>
		/// 赋整型值
		/// </summary>
		/// <param name="argParamName"></param>
		public abstract void SetInt(string argParamName);
		/// <summary>
		/// 赋长整型值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public abstract void SetLong(string argParamName,Int64 argParamValue);
		/// <summary>
		/// 赋长整型值
		/// </summary>
		/// <param name="argParamName"></param>
		public abstract void SetLong(string argParamName);
		/// <summary>
		/// 赋雙精度浮點型值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public abstract void SetDouble(string argParamName,double argParamValue);
		/// <summary>
		/// 赋雙精度浮點型值
		/// </summary>
		/// <param name="argParamName"></param>
		public abstract void SetDouble(string argParamName);
		/// <summary>
		/// 赋十进制值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public abstract void SetDecimal(string argParamName,decimal argParamValue);
		/// <summary>
		/// 赋十进制值
		/// </summary>
		/// <param name="argParamName"></param>
		public abstract void SetDecimal(string argParamName);
		/// <summary>
		/// 赋字符串值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public abstract void SetString(string argParamName,string argParamValue);
		/// <summary>
		/// 赋字符串值
		/// </summary>
		/// <param name="argParamName"></param>
		public abstract void SetString(string argParamName);
		/// <summary>
		/// 赋日期值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public abstract void SetDate(string argParamName,DateTime argParamValue);
		/// <summary>
		/// 赋日期值
		/// </summary>
		/// <param name="argParamName"></param>
		public abstract void SetDate(string argParamName);
		/// <summary>
		/// 赋图像值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public abstract void SetImage(string argParamName,byte[] argParamValue);
		/// <summary>
		/// 赋图像值
		/// </summary>
		/// <param name="argParamName"></param>
		public abstract void SetImage(string argParamName);
		/// <summary>
		/// 赋Null值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argDbType"></param>
		public abstract void SetDBNull(string argParamName,CommDbType argDbType);

		/// <summary>
		/// 具体赋参数值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		/// <param name="argDbType"></param>
		protected abstract void SetParameter(string argParamName,object argDbType,object argParamValue);
		/// <summary>
		/// 赋参数具体类型
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argDbType"></param>
		protected abstract void SetParameter(string argParamName,object argDbType);
		/// <summary>
		/// 获取参数字符串
		/// </summary>
		/// <param name="argIdx"></param>
		/// <returns></returns>
		protected abstract string GetParameterStr(int argIdx);

		/// <summary>
		/// 构造一个新的语句
		/// </summary>
		/// <param name="argDataAccess"></param>
		/// <param name="argCommandText"></param>
		public PreparedQuery( IDataAccess argDataAccess, string argCommandText ):base(argDataAccess,argCommandText)
		{

		}

		/// <summary>
		/// 初始化语句命令
		/// </summary>
		protected override void Initialize()
		{
			_command = _dataAccess.Connection.CreateCommand();
			if(_dataAccess.Transaction != null)
			{
				_command.Transaction = _dataAccess.Transaction;
			}
			// Placeholders must be rewritten before Prepare, since the prepared text and the
			// parameter list both come from TagDivide.
			_command.CommandText = TagDivide(_commandText);
			_command.CommandTimeout=Convert.ToInt32(_dataAccess.CommandTimeout);
			try
			{
				_command.Prepare();
			}
			catch(Exception e)
			{
				throw e;
			}
		}
       
		/// <summary>
		/// 对要执行的命令文本进行标记区分
		/// </summary>
		/// <param name="argCommandText"></param>
		protected virtual string TagDivide( string argCommandText )
		{			
			// The pattern matches a colon and the name after it, stopping at quotes, operators,
			// commas, brackets, whitespace or end of text; each hit is either copied as-is or
			// replaced by a positional placeholder.
			string pattern = @":(.[^\'\!\/\+\-\*\|\{\}\,\(\)\<\>\=\s$]*)";
			System.Text.RegularExpressions.Regex regex
				= new System.Text.RegularExpressions.Regex(pattern);
			System.Text.StringBuilder sb = new System.Text.StringBuilder();

			string cText = String.Empty;
			int quotNum = 0;
			int paraIndex = 0;
			int preIndex = 0;
			System.Text.RegularExpressions.Match match = regex.Match(argCommandText,preIndex);
			while(match.Success)
			{
				cText = argCommandText.Substring(preIndex,match.Index - preIndex);
				sb.Append(cText);
				// Quotes are counted across all text copied so far, so an odd total means the
				// match sits inside a string literal and is left untouched.
				quotNum += System.Text.RegularExpressions.Regex.Matches(cText,"'").Count;
				if(quotNum % 2 != 0)
				{
					sb.Append(match.Value);
					// A literal match that swallowed a closing quote adds one so the running
					// parity still reflects the text after it.
					if(match.Value.LastIndexOf("'") > -1)
						quotNum ++;
				}
				else
				{
					// Positional names follow order of appearance, so the first placeholder
					// becomes index 0, the next 1, and so on; ":a and :b and :a" yields three
					// parameters 0, 1, 2, with 0 and 2 both listed under "a".
					sb.Append(this.GetParameterStr(paraIndex));

					string parameterName = match.Value.Substring(1);
					ArrayList parameterList;
					// A name used more than once keeps one entry whose list holds every index it
					// appears at, so one setter call fills all of them.
					if(this._sqlParameters.ContainsKey(parameterName))
					{
						parameterList = ((ParameterObject)this._sqlParameters[parameterName]).ParameterList;
					}
					else
					{
						ParameterObject obj = new ParameterObject();
						this._sqlParameters.Add(parameterName,obj);
						parameterList = obj.ParameterList;
					}
					parameterList.Add(paraIndex);

					System.Data.IDataParameter param = _command.CreateParameter();
					param.ParameterName = this.GetParameterStr(paraIndex);
					// The real type is set later by the typed setters; until then each parameter
					// is created as Object.
					param.DbType = DbType.Object;
					_command.Parameters.Add(param);
					paraIndex ++;
				}
				preIndex = match.Index + match.Length;
				match = regex.Match(argCommandText,preIndex);
			}
			// Text after the last match is appended unchanged, so a command with no placeholders
			// returns as given.
			sb.Append(argCommandText.Substring(preIndex));
			return sb.ToString();

		}

	}

	/// <summary>
	/// 代表一种SQLSTERVER的预编译SQL语句
	/// </summary>
	public class SqlServerPreparedQuery:PreparedQuery
	{
        /// <summary>
		/// 构造一个新的SQLSERVER语句
		/// </summary>
		/// <param name="argDataAccess"></param>
		/// <param name="argCommandText"></param>
		public SqlServerPreparedQuery(IDataAccess argDataAccess, string argCommandText):base(argDataAccess,argCommandText)
		{

		}

		/// <summary>
		/// 赋整型值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetInt(string argParamName,int argParamValue)
		{
			SetParameter(argParamName,SqlDbType.Int,argParamValue);
		}
		/// <summary>
		/// 赋整型值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetInt(string argParamName)
		{
			SetParameter(argParamName,SqlDbType.Int);
		}
		/// <summary>
		/// 赋长整型值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetLong(string argParamName,Int64 argParamValue)
		{
			// Long values are sent as BigInt.
			SetParameter(argParamName,SqlDbType.BigInt,argParamValue);
		}
		/// <summary>
		/// 赋长整型值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetLong(string argParamName)
		{
			SetParameter(argParamName,SqlDbType.BigInt);
		}
		/// <summary>
		/// 赋雙精度浮點型值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetDouble(string argParamName,double argParamValue)
		{
			SetParameter(argParamName,SqlDbType.Float,argParamValue);
		}
		/// <summary>
		/// 赋雙精度浮點型值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetDouble(string argParamName)
		{
			SetParameter(argParamName,SqlDbType.Float);
		}
		/// <summary>
		/// 赋十进制值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetDecimal(string argParamName,decimal argParamValue)
		{
			SetParameter(argParamName,SqlDbType.Decimal,argParamValue);
		}
		/// <summary>
		/// 赋十进制值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetDecimal(string argParamName)
		{
			SetParameter(argParamName,SqlDbType.Decimal);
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
				this.SetParameter(argParamName,SqlDbType.VarChar,System.Convert.DBNull);
			}
			else
			{
				this.SetParameter(argParamName,SqlDbType.VarChar,argParamValue);
			}
		}
		/// <summary>
		/// 赋字符串值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetString(string argParamName)
		{
			SetParameter(argParamName,SqlDbType.VarChar);
		}
		/// <summary>
		/// 赋日期值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetDate(string argParamName,DateTime argParamValue)
		{
			// Convert.ToDateTime(null) gives DateTime.MinValue, so that value is sent as NULL.
			if(argParamValue==System.Convert.ToDateTime(null))
			{
				this.SetParameter(argParamName,SqlDbType.DateTime,System.Convert.DBNull);
			}
			else
			{
				this.SetParameter(argParamName,SqlDbType.DateTime,argParamValue);
			}
		}
		/// <summary>
		/// 赋日期值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetDate(string argParamName)
		{
			SetParameter(argParamName,SqlDbType.DateTime);
		}
		/// <summary>
		/// 赋图像值
		/// </summary>
		/// <param name="argParamName"></param>
		/// <param name="argParamValue"></param>
		public override void SetImage(string argParamName,byte[] argParamValue)
		{
			SetParameter(argParamName,SqlDbType.Image,argParamValue);
		}
		/// <summary>
		/// 赋图像值
		/// </summary>
		/// <param name="argParamName"></param>
		public override void SetImage(string argParamName)
		{
			SetParameter(argParamName,SqlDbType.Image);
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
					SetParameter(argParamName,SqlDbType.Int,System.Convert.DBNull);
					break;
				case CommDbType._Long:
					SetParameter(argParamName,SqlDbType.Float,System.Convert.DBNull);
					break;
				case CommDbType._Double:
					SetParameter(argParamName,SqlDbType.Float,System.Convert.DBNull);
					break;
				case CommDbType._Decimal:
					SetParameter(argParamName,SqlDbType.Decimal,System.Convert.DBNull);
					break;
				case CommDbType._String:
					SetParameter(argParamName,SqlDbType.VarChar,System.Convert.DBNull);
					break;
				case CommDbType._Date:
					SetParameter(argParamName,SqlDbType.DateTime,System.Convert.DBNull);
					break;
				case CommDbType._Image:
					SetParameter(argParamName,SqlDbType.Image,System.Convert.DBNull);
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
				// An unknown name gives a null entry from the hashtable and fails at the next
				// line.
				ParameterObject parObj = (ParameterObject)this._sqlParameters[argParamName];
				parObj.ParameValue = argParamValue;
				foreach(int idx in parObj.ParameterList)
				{
					SqlParameter par = (SqlParameter)_command.Parameters[idx];
					par.SqlDbType  = (SqlDbType)argDbType;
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
		protected override void SetParameter(string argParamName,object argDbType)
		{
			try
			{
				ParameterObject parObj = (ParameterObject)this._sqlParameters[argParamName];
				foreach(int idx in parObj.ParameterList)
				{
					SqlParameter par = (SqlParameter)_command.Parameters[idx];
					par.SqlDbType  = (SqlDbType)argDbType;
					// Type-only setters prepare the parameter for adapter use: maximum size and a
					// source column named by the index, as created by Insert.
					par.Size = int.MaxValue;
					par.SourceVersion = DataRowVersion.Current;
					par.SourceColumn = idx.ToString();
					par.SqlDbType  = (SqlDbType)argDbType;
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
			// SQL Server placeholders become "@0", "@1" and so on.
			return "@"+argIdx.ToString();
		}
	}

	/// <summary>
	/// 代表一种OLE存储过程查询
	/// </summary>
	public class OleStoredProcedureQuery : StoredProcedureQuery
	{
		/// <summary>
		/// Ole命令
		/// </summary>
		protected OleDbCommand _oleCommand;
		/// <summary>
		/// OLE存储过程参数集合
		/// </summary>
		protected OleStoredProcedureParameterCollection _oleParameters;
		
		/// <summary>
		/// 构造一个新的Ole查询
		/// </summary>
		/// <param name="argDataAccess">数据处理基类</param>
		/// <param name="argStoredProcedureId">存储过程指令Id</param>
		public OleStoredProcedureQuery(IDataAccess argDataAccess, string argStoredProcedureId):base(argDataAccess,argStoredProcedureId)
		{
			// The cast requires the connection to create OleDbCommand objects.
			_oleCommand = (OleDbCommand)_command;
			_oleParameters = new OleStoredProcedureParameterCollection(_oleCommand);
		}
		
		/// <summary>
		/// OLE存储过程参数集合
		/// </summary>
		public override StoredProcedureParameterCollection Parameters
		{
			get
			{
				return _oleParameters;
			}
		}
	}
}
