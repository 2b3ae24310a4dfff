/*
 * Wraps one ADO.NET connection and its optional transaction for a named configuration category,
 * built from settings in a static property table. Callers fill that table with SetProperty and
 * then obtain an instance through GetInstance. Depending on the category's InstanceStatus,
 * GetInstance builds a new instance or returns one cached per category. Construction resolves the
 * provider, creates the connection and pushes logging settings into the static LogHelper and
 * Log2DBHelper state. CreateQuery and its siblings open the connection first, and Close or Dispose
 * closes it and discards any pending transaction.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.Data.OleDb;
using System.Collections;
using System.Text;

using Priralor.Connection.Exceptions;

using log4net;

namespace Priralor.Connection
{
    /// <summary>
    /// SQL操作类，所有的与数据库相关的操作都通过这个类实现。
    /// 
    /// 主要功能分为一下几个部分：
    /// a 与数据库的连接，事务管理
    /// a SQL语句的执行，sotred procedure的执行
    /// a 连接数据源方式[ADO.NET,OleDb]
    /// 生成其他对象：create Query对象
    /// !注：此对象使用了连接池，当创建了此对象后，请记得使用Dispose()来关闭连接！
    /// </summary>
    public class DataAccess : IDataAccess, IDisposable
    {
        #region Field

        /// <summary>
        /// Configuration values keyed by category followed by setting name, e.g. category "main"
        /// with key "provider" is stored under "mainprovider". The keys PGID, EXECUTE_USER,
        /// IsWriteDBLog and DBLogHoldDays are read without a prefix, so they must be set through
        /// the two-argument SetProperty.
        /// </summary>
        private static Hashtable _propertyHashTable = new Hashtable();
        /// <summary>
        /// Instances cached per category when its InstanceStatus is "hold". Instances made for
        /// "new" are never stored here, so CloseAll does not reach them.
        /// </summary>
        private static Hashtable _dataAccessInstanceHash = new Hashtable();
        #endregion

        #region client HOLD/NEW の差分文字列定数

        /// <summary>
        /// provider(データベース属性)のキー
        /// </summary>
        public const string PROVIDER = "provider";
        /// <summary>
        /// connectionString(データベース接続情報)のキー
        /// </summary>
        public const string CONNECTION_STRING = "ConnectionString";
        /// <summary>
        /// instanceStatus(インスタンス状態)のキー
        /// </summary>
        public const string INSTANCE_STATUS = "InstanceStatus";
        /// <summary>
        /// logType(ログ名称)のキー
        /// </summary>
        public const string LOG_TYPE = "LogType";
        /// <summary>
        /// ★new(インスタンス再作成値)
        /// </summary>
        private const string INSTANCE_STATUS_NEW = "new";
        /// <summary>
        /// ★hold(インスタンス作成済値)
        /// </summary>
        private const string INSTANCE_STATUS_HOLD = "hold";
        /// <summary>
        /// PGID
        /// </summary>
        public const string PGID = "PGID";
        /// <summary>
        /// 執行人
        /// </summary>
        public const string EXECUTE_USER = "EXECUTE_USER";
        /// <summary>
        /// DBログ出力却下
        /// </summary>
        public const string IS_WRITE_DBLOG = "IsWriteDBLog";
        /// <summary>
        /// DBログ保存日数
        /// </summary>
        public const string DBLOG_HOLD_DAYS = "DBLogHoldDays";
        /// <summary>
        /// DBコマンドタイムアウトシンボル
        /// </summary>
        public const string COMMAND_TIMEOUT = "CommandTimeout";
        /// <summary>
        /// DBコマンドタイムアウト値
        /// </summary>
        private string _commandTimeout = string.Empty;

        #endregion

        #region Fields

        /// <summary>
        /// Created by the provider in GetEnvParameter and left closed until Connect opens it. After
        /// Close it can be opened again, so the same instance is reusable.
        /// </summary>
        private IDbConnection _dbConnection;
        /// <summary>
        /// Set by BeginTransaction and reset to null by Commit, Rollback and Close; null means no
        /// transaction is pending.
        /// </summary>
        private IDbTransaction _dbTransaction;
        private IProvider _provider;

        #endregion

        #region Constructor & Methods

        /// <summary>
        /// 环境参数设置
        /// </summary>
        private DataAccess(string argCategory)
        {
            // 参数检查
            GetEnvParameter(argCategory);
        }
        /// <summary>
        /// 环境参数设置
        /// </summary>
        public void GetEnvParameter(string argCategory)
        {
            //从配置文件中读取数据provider
            string strProvider = (string)_propertyHashTable[argCategory + PROVIDER];
            // If the provider key is missing, null reaches ProviderFactory, which wraps the
            // resulting error in its own exception. The category's provider must therefore be set
            // before GetInstance.
            _provider = ProviderFactory.CreateProvider(strProvider);
            //从配置文件中读取连接数据库字符串
            string strConnection = (string)_propertyHashTable[argCategory + CONNECTION_STRING];
            //根据constr和provider建立datachannel
            _dbConnection = _provider.CreateConnection(strConnection);
            // LogTypeの取得
            LogHelper.LogType = (string)_propertyHashTable[argCategory + LOG_TYPE];
            //DBコマンドタイムアウトの取得
            _commandTimeout = (string)_propertyHashTable[argCategory + COMMAND_TIMEOUT];
            // These logging settings live in static fields, so each construction overwrites them
            // for every instance. The most recently built instance decides whether and where SQL
            // is logged.
            try
            {
                Log2DBHelper.PGID = (string)_propertyHashTable[PGID];
                Log2DBHelper.ExecuteUser = (string)_propertyHashTable[EXECUTE_USER];
                Log2DBHelper.ConnectionString = strConnection;
                Log2DBHelper.Provider = strProvider;
                // bool.Parse accepts only "true" or "false" in any letter case, and other text
                // throws out of the constructor. Without the keys, DB logging stays off and logs
                // are kept 7 days.
                Log2DBHelper.IsWriteDBLog = _propertyHashTable[IS_WRITE_DBLOG] != null ? bool.Parse((string)_propertyHashTable[IS_WRITE_DBLOG]) : false;
                Log2DBHelper.DBLogHoldDays = _propertyHashTable[DBLOG_HOLD_DAYS] != null ? int.Parse((string)_propertyHashTable[DBLOG_HOLD_DAYS]) : 7;
                // Must run after the assignments above, because it reads IsWriteDBLog, Provider
                // and the connection string from them.
                Log2DBHelper.CreateLogTable(this);
            }
            catch (Exception ex)
            {
                throw ex;
            }

        }

        /// <summary>
        /// From Instance een prosess out the table
        /// </summary>
        /// <returns></returns>
        public static DataAccess GetInstance()
        {
            // The empty category means keys are looked up with no prefix, e.g. "provider" and
            // "InstanceStatus".
            return DataAccess.GetInstance(string.Empty);
        }

        /// <summary>
        /// From Instance een prosess out the table
        /// InstanceStatus是new时，创建新对象。
        /// InstanceStatus是hold时，只创建一次，如果已有值，返回值。
        /// </summary>
        /// <returns></returns>
        public static DataAccess GetInstance(string argCategory)
        {
            DataAccess dataAccess = (DataAccess)_dataAccessInstanceHash[argCategory];
            string instanceStatus = (string)_propertyHashTable[argCategory + INSTANCE_STATUS];

            // 参数检查
            if (instanceStatus == null || instanceStatus.Trim() == string.Empty)
            {
                // A missing or blank InstanceStatus for the category is rejected before any
                // connection is created.
                throw new InvalidParameterException(@"parameter 'RUN_TYPE' invalid。");
            }

            // new
            if (instanceStatus.Trim().ToLower() == INSTANCE_STATUS_NEW)
            {
                // The comparison is trimmed and lower-cased, so " New " also matches. Each call
                // yields a separate instance that the caller must Dispose.
                return new DataAccess(argCategory);
            }

            // hold
            if (instanceStatus.Trim().ToLower() == INSTANCE_STATUS_HOLD)
            {
                // Creates and caches the first instance lazily, so later calls with the same
                // category share its connection and transaction.
                if (dataAccess == null)
                {
                    dataAccess = new DataAccess(argCategory);
                    _dataAccessInstanceHash[argCategory] = dataAccess;
                }

                return dataAccess;
            }

            // Any other InstanceStatus value, such as "shared", is rejected.
            throw new InvalidParameterException(@"parameter 'RUN_TYPE' invalid。");

        }


        public IDbConnection Connection
        {
            get
            {
                return _dbConnection;
            }
        }
        /// <summary>
        /// DBコマンドタイムアウト
        /// </summary>
        public string CommandTimeout
        {
            get
            {
                // Returned as stored in the property table, so it is null when the category has no
                // CommandTimeout key.
                return _commandTimeout;
            }
        }

        public IDbTransaction Transaction
        {
            get
            {
                return _dbTransaction;
            }
        }

        /// <summary>
        /// wether it is oppening or closing
        /// </summary>
        public bool IsOpening
        {
            get
            {
                // With no connection this reports false. Otherwise only the exact Open state
                // counts, so Closed or Broken gives false.
                if (_dbConnection == null)
                {
                    return false;
                }
                return _dbConnection.State == ConnectionState.Open;
            }
        }
        public IProvider DbProvider
        {
            get
            {
                return _provider;
            }
        }

        #endregion

        #region public method

        /// <summary>
        /// configファイルのkey値、value値をセットする
        /// </summary>
        /// <param name="argKey">key値</param>
        /// <param name="argValue">value値</param>
        public static void SetProperty(string argKey, string argValue)
        {
            SetProperty(argKey, argValue, string.Empty);
        }

        /// <summary>
        /// configファイルのkey値、value値をセットする
        /// </summary>
        /// <param name="argKey">key値</param>
        /// <param name="argValue">value値</param>
        /// <param name="argCategory">id,別称</param>
        public static void SetProperty(string argKey, string argValue, string argCategory)
        {
            // The category is a plain prefix with no separator, so category "a" with key
            // "bprovider" and category "ab" with key "provider" share the entry "abprovider".
            string key = argCategory + argKey;
            // A later call overwrites an earlier value, but an instance already built keeps the
            // settings it read at construction.
            _propertyHashTable[key] = argValue;
        }
        /// <summary>
        /// initialize Connection information 
        /// </summary>
        public void Connect()
        {
            try
            {
                // Only a Closed connection is opened. Repeated calls while open do nothing, and a
                // closed instance is reopened on demand.
                if (_dbConnection.State == ConnectionState.Closed)
                {
                    _dbConnection.Open();
                    StringBuilder conectionMessage = new StringBuilder();
                    conectionMessage.Append("\n");
                    // The connection's hash code identifies it across the open, failure and close
                    // log lines.
                    conectionMessage.Append("  Connection(" + _dbConnection.GetHashCode().ToString() + ") open successful" + "\n");
                    //コネクション設定文字列のパスワードが***で隠される。
                    conectionMessage.Append("  ConnectionString:" + System.Text.RegularExpressions.Regex.Replace(_dbConnection.ConnectionString, "(?<=Password=)(?<password>[^;]*)", "******", System.Text.RegularExpressions.RegexOptions.IgnoreCase) + "\n");
                    LogHelper.Info(conectionMessage.ToString());
                }
            }
            catch (Exception ex)
            {
                // On failure the message is logged at error level and the exception is rethrown,
                // so the caller still sees why Open failed.
                StringBuilder conectionMessage = new StringBuilder();
                conectionMessage.Append("\n");
                conectionMessage.Append("  Connection(" + _dbConnection.GetHashCode().ToString() + ") open failed" + "\n");
                // The lookbehind keeps "Password=" and replaces its value up to the next
                // semicolon, e.g. "User Id=u;Password=abc;" is logged as "User
                // Id=u;Password=******;".
                conectionMessage.Append("  ConnectionString:" + System.Text.RegularExpressions.Regex.Replace(_dbConnection.ConnectionString, "(?<=Password=)(?<password>[^;]*)", "******", System.Text.RegularExpressions.RegexOptions.IgnoreCase) + "\n");
                LogHelper.Error(conectionMessage.ToString());
                throw (ex);
            }
        }

        /// <summary>
        /// initialize Transaction object 
        /// </summary>
        public void BeginTransaction()
        {
            // open Connection
            if (!IsOpening)
            {
                this.Connect();
            }
            // Connect above guarantees an open connection, since BeginTransaction cannot start on
            // a closed one.
            _dbTransaction = _dbConnection.BeginTransaction();
        }

        /// <summary>
        /// Rollback  
        /// </summary>
        public void Rollback()
        {
            // Without a pending transaction this is a no-op. Clearing the field afterwards makes a
            // second Rollback or a later Commit do nothing.
            if (_dbTransaction != null)
            {
                _dbTransaction.Rollback();
                _dbTransaction = null;
            }
        }

        /// <summary>
        /// Commit
        /// </summary>
        public void Commit()
        {
            // Clearing the field after Commit lets BeginTransaction start a fresh transaction and
            // makes a repeated Commit a no-op.
            if (_dbTransaction != null)
            {
                _dbTransaction.Commit();
                _dbTransaction = null;
            }
        }

        /// <summary>
        /// わざわざで，Connection bieリース したいときこれで呼び出す
        /// </summary>
        public void Close()
        {
            //Connectionのclose
            if (_dbConnection != null)
            {
                StringBuilder conectionMessage = new StringBuilder();
                conectionMessage.Append("\n");
                conectionMessage.Append("  Connection(" + _dbConnection.GetHashCode().ToString() + ") closed" + "\n");
                LogHelper.Info(conectionMessage.ToString());
                // The connection is only closed, not disposed, so Connect can open it again later.
                _dbConnection.Close();
            }

            //Transactionのclose
            if (_dbTransaction != null)
            {
                // The connection is closed before the transaction is disposed. Uncommitted work is
                // not committed here, and the field is cleared.
                _dbTransaction.Dispose();
                _dbTransaction = null;
            }


        }
        #endregion
        
        #region IDisposable メンバ

        /// <summary>
        /// Connection bieリース
        /// </summary>
        public void Dispose()
        {
            // Dispose only closes, so a "hold" instance still cached in the static table stays
            // usable and reopens on its next query.
            Close();
        }

        #endregion
        
        #region DataAccess This [object of]

        /// <summary>
        /// 创建QUERY
        /// </summary>
        /// <param name="argCommandText">要执行的SQL命令文本</param>
        /// <returns>创建的Query</returns>
        public Query CreateQuery(string argCommandText)
        {
            // Opening first means the connection is already open when the Query is constructed.
            Connect();
            Query query = new Query(this, argCommandText);
            return query;
        }
        /// <summary>
        /// 创建PreparedQuery
        /// </summary>
        /// <param name="argCommandText">要执行的SQL命令文本</param>
        /// <returns>创建的PreparedQuery</returns>
        public PreparedQuery CreatePreparedQuery(string argCommandText)
        {
            Connect();
            // The provider picks the concrete PreparedQuery subclass, e.g. OlePreparedQuery for
            // OleDbProvider.
            PreparedQuery pq = _provider.CreatePreparedQuery(this, argCommandText);
            return pq;

        }
        /// <summary>
        /// 创建StoredProcedureQuery
        /// </summary>
        /// <param name="argStoredProcedureId">要执行的存储过程名</param>
        /// <returns>创建的sotred procedure</returns>
        public StoredProcedureQuery CreateStoredProcedureQuery(string argStoredProcedureId)
        {
            Connect();
            // Also provider-specific, e.g. SqlServerStoredProcedureQuery for SqlServerDbProvider.
            StoredProcedureQuery pq = _provider.CreateStoredProcedureQuery(this, argStoredProcedureId);
            return pq;

        } 

        #endregion

        /// <summary>
        /// Auto Release All Connection object in class object
        /// </summary>
        public static void CloseAll()
        {
            // Only cached "hold" instances are closed here; instances made for "new" categories
            // must be disposed by their owners. Each closed instance stays in the table and
            // reopens on demand.
            foreach (object key in _dataAccessInstanceHash.Keys)
            {
                if (_dataAccessInstanceHash[key] != null
                    && _dataAccessInstanceHash[key] is DataAccess)
                {
                    ((DataAccess)_dataAccessInstanceHash[key]).Close();
                }
            }
        }

    }

}
