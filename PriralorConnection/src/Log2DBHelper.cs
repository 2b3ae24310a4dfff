/*
 * Records executed SQL statements in an Oracle table named T_SQL_LOG, using static settings that
 * DataAccess assigns when it builds an instance. CreateLogTable, SetStartTime and InsertLog do
 * nothing unless IsWriteDBLog is true and Provider equals the Oracle provider type name exactly.
 * CreateLogTable makes the table when absent, and SetStartTime marks the start of a statement.
 * InsertLog then writes one row with the elapsed time, parameters and any exception text. Each
 * database call opens its own connection from the stored connection string and closes it
 * afterwards, and database errors are swallowed.
 */
using System;
using System.Text;
using System.Data;
using System.Data.OracleClient;
using System.Collections;
namespace Priralor.Connection
{
    /// <summary>
    /// DBハンドル用のPGLog出力クラス
    /// </summary>
    public class Log2DBHelper
    {
        #region　SQL

        /// <summary>
        /// DBログテーブル生成
        /// </summary>
        private const string CREATE_LOG_TABLE = @"
            CREATE TABLE T_SQL_LOG
            (
              GUID           VARCHAR2(60) NOT NULL,
              SQL            CLOB,
              PARAM          CLOB,
              START_TIME     DATE,
              RUN_TIME       VARCHAR2(50),
              PGID           VARCHAR2(50),
              EXECUTE_USER   VARCHAR2(50),
              EXCEPTION_FLAG VARCHAR2(1),
              EXCEPTION_TEXT CLOB
            )
        ";
        /// <summary>
        /// DBログテーブル生成用（テーブル確認）
        /// </summary>
        private const string SELECT_TABLE_NAME =
            @"
            SELECT TABLE_NAME 
            FROM USER_TABLES
            WHERE TABLE_NAME='T_SQL_LOG'
        ";
        /// <summary>
        /// Insert DB Log
        /// </summary>
        private const string INSERT_LOG =
            @"
            INSERT INTO T_SQL_LOG  
            (
                GUID
                ,SQL
                ,PARAM
                ,START_TIME
                ,RUN_TIME
                ,PGID
                ,EXECUTE_USER
                ,EXCEPTION_FLAG
                ,EXCEPTION_TEXT
            )VALUES(
                :GUID
                ,:SQL
                ,:PARAM
                ,:START_TIME
                ,:RUN_TIME
                ,:PGID
                ,:EXECUTE_USER
                ,:EXCEPTION_FLAG
                ,:EXCEPTION_TEXT
            )
        ";

        /// <summary>
        /// 削除DBログ
        /// </summary>
        private const string DELETE_LOG =
            @"
            DELETE 
                T_SQL_LOG 
            WHERE START_TIME < SYSDATE-:DBLOG_HOLD_DAYS
        ";
        #endregion

        #region　Field

        /// <summary>
        /// プロバイダ：ORACLE
        /// </summary>
        private const string ORACLE_PROVIDER = @"Priralor.Connection.OracleDbProvider";
        /// <summary>
        /// プロバイダ：OLE DB
        /// </summary>
        private const string OLE_PROVIDER = @"Priralor.Connection.OleDbProvider";
        /// <summary>
        /// プロバイダ：SQL
        /// </summary>
        private const string SQL_SERVER_PROVIDER = @"Priralor.Connection.SqlServerDbProvider";

        /// <summary>
        /// DBログクエリ開始時間
        /// </summary>
        private static DateTime _startTime = DateTime.Now;
        /// <summary>
        /// PGID
        /// </summary>
        private static string _strPGID = string.Empty;
        /// <summary>
        /// 実行人
        /// </summary>
        private static string _strExecuteUser = string.Empty;
        /// <summary>
        /// 接続型式
        /// </summary>
        private static string _strConnectionString = string.Empty;
        /// <summary>
        /// DBログ出力却下
        /// </summary>
        private static bool _isWriteDBLog = false;
        /// <summary>
        /// DBログ保存日数
        /// </summary>
        private static int _iDBLogHoldDays = 7;
        /// <summary>
        /// Provider type 
        /// </summary>
        private static string _strProvider = string.Empty;
        #endregion

        #region　Property

        /// <summary>
        /// PGID
        /// </summary>
        public static string PGID
        {
            get
            {
                // DataAccess assigns this from the property table, which yields null when the PGID
                // key is unset. The getter turns that null into an empty string before it reaches
                // the log row.
                if (_strPGID != null)
                {
                    return _strPGID;
                }
                else
                {
                    return string.Empty;
                }
            }
            set
            {
                _strPGID = value;
            }
        }
        /// <summary>
        /// 実行人
        /// </summary>
        public static string ExecuteUser
        {
            get
            {
                // Same null handling as PGID, for the EXECUTE_USER setting.
                if (_strExecuteUser != null)
                {
                    return _strExecuteUser;
                }
                else
                {
                    return string.Empty;
                }
            }
            set
            {
                _strExecuteUser = value;
            }
        }
        /// <summary>
        /// 接続型式
        /// </summary>
        public static string ConnectionString
        {
            get
            {
                // The plain connection string used to open the separate logging connections;
                // DataAccess copies its own category's string here.
                return _strConnectionString;
            }
            set
            {
                _strConnectionString = value;
            }
        }
        /// <summary>
        /// DBログ出力却下
        /// </summary>
        public static bool IsWriteDBLog
        {
            get
            {
                return _isWriteDBLog;
            }
            set
            {
                _isWriteDBLog = value;
            }
        }
        /// <summary>
        /// DBログ保存日数
        /// </summary>
        public static int DBLogHoldDays
        {
            get
            {
                // Days of history DeletePastDueLogs keeps; 7 unless the DBLogHoldDays setting says
                // otherwise.
                return _iDBLogHoldDays;
            }
            set
            {
                _iDBLogHoldDays = value;
            }
        }
        /// <summary>
        /// Provider type 
        /// </summary>
        public static string Provider
        {
            get
            {
                // Holds the provider type name from configuration, which gates every logging
                // method by exact string comparison.
                return _strProvider;
            }
            set
            {
                _strProvider = value;
            }
        }
        #endregion

        #region Methods


        /// <summary>
        /// DBログ出力テーブル作成
        /// </summary>
        /// <param name="argDataAccess">IDataAccess</param>
        public static void CreateLogTable(DataAccess argDataAccess)
        {
            // Both checks come first, so disabled or non-Oracle configurations never open a
            // connection here. The SQL below uses Oracle-only syntax such as VARCHAR2 and
            // USER_TABLES.
            if (!IsWriteDBLog)
            {
                return;
            }
            if(Provider!=ORACLE_PROVIDER)
            {
                return ;
            }
            IDbConnection conn = null;
            IDbCommand command = null;
            try
            {

                //コネクション
                conn = argDataAccess.DbProvider.CreateConnection(_strConnectionString);
                // A fresh connection is opened instead of using argDataAccess.Connection, which is
                // still closed while DataAccess is being constructed.
                conn.Open();
                //コマンド
                command = conn.CreateCommand();
                command.CommandText = SELECT_TABLE_NAME;
                // USER_TABLES lists only the current schema's tables, so the table is created
                // there when the lookup returns no row and the scalar is null.
                if (command.ExecuteScalar() == null)
                {
                    command.CommandText = CREATE_LOG_TABLE;
                    command.ExecuteNonQuery();
                }
            }
            catch
            {
                // Any failure, e.g. missing rights to create the table, is ignored, so the
                // DataAccess constructor still completes.
                return;
            }
            finally
            {
                // The command is disposed and the connection closed on every path, including the
                // swallowed failure.
                if (command != null)
                {
                    command.Dispose();
                }
                if (conn != null)
                {
                    conn.Close();
                }
            }
            return;
        }

        /// <summary>
        /// SQL開始時間保存
        /// </summary>
        public static void SetStartTime()
        {
            if (!IsWriteDBLog)
            {
                return;
            }
            if (Provider != ORACLE_PROVIDER)
            {
                return;
            }
            // A single static start time is shared by all callers. SetStartTime must run just
            // before the statement and InsertLog just after it, with no other statement in
            // between.
            _startTime = DateTime.Now;
        }


        /// <summary>
        /// DBログ出力
        /// </summary>
        /// <param name="argSQL">SQL</param>
        /// <param name="argParam">param</param>
        /// <param name="argDataAccess"></param>
        public static void InsertLog(string argSQL, Hashtable argParam, DataAccess argDataAccess)
        {
            // An empty exception text marks the row as a normal execution, with EXCEPTION_FLAG
            // "0".
            InsertLog(argSQL, argParam, string.Empty, argDataAccess);
        }
        /// <summary>
        /// DBログ出力
        /// </summary>
        /// <param name="argSQL">SQL</param>
        /// <param name="argParam">param</param>
        /// <param name="argDataAccess"></param>
        /// <param name="argExceptionText">例外内容</param>
        public static void InsertLog(string argSQL, Hashtable argParam, string argExceptionText, DataAccess argDataAccess)
        {
            // Returns without logging unless enabled for the Oracle provider. Any exception text
            // other than the empty string, including null, sets EXCEPTION_FLAG to "1".
            if (!IsWriteDBLog)
            {
                return;
            }
            if (Provider != ORACLE_PROVIDER)
            {
                return;
            }
            IDbConnection conn = null;
            IDbCommand command = null;
            try
            {
                // Elapsed time is measured from the last SetStartTime, or from class load if it
                // was never called, e.g. 1.5 seconds is stored as RUN_TIME "1500". It is taken
                // before the log connection opens, so that time is not counted.
                TimeSpan ts = DateTime.Now - _startTime;

                //コネクション
                conn = argDataAccess.DbProvider.CreateConnection(_strConnectionString);
                // The log row is written on its own connection, not inside the IDbTransaction of
                // argDataAccess.
                conn.Open();
                //コマンド
                command = conn.CreateCommand();
                command.CommandText = INSERT_LOG;

                // Nine parameters match the nine placeholders of INSERT_LOG and are then named and
                // filled by index. The casts assume the provider's command creates
                // System.Data.OracleClient parameters; any other type throws into the catch below.
                for (int i = 0; i < 9; i++)
                {
                    command.Parameters.Add(command.CreateParameter());
                }
                // GUID
                ((OracleParameter)command.Parameters[0]).ParameterName = @"GUID";
                ((OracleParameter)command.Parameters[0]).Value = Guid.NewGuid().ToString();
                // SQL
                ((OracleParameter)command.Parameters[1]).ParameterName = @"SQL";
                ((OracleParameter)command.Parameters[1]).Value = argSQL;
                // PARAM
                StringBuilder paramLogSb = new StringBuilder();
                // argParam maps each bind name to a ParameterObject, of which only ParameValue is
                // logged. A null argParam or an entry of another type throws into the catch, and
                // no row is written.
                foreach (string key in argParam.Keys)
                {
                    ParameterObject paramObj = (ParameterObject)argParam[key];
                    AddParameterLogString(paramLogSb, key, paramObj.ParameValue);
                }
                // Drops the trailing comma, e.g. ID=5 and NAME=A give "[ID]=5,[NAME]=A". Entries
                // appear in Hashtable enumeration order, not insertion order.
                if (argParam.Keys.Count > 0)
                {
                    paramLogSb = paramLogSb.Remove(paramLogSb.Length - 1, 1);
                }
                ((OracleParameter)command.Parameters[2]).ParameterName = @"PARAM";
                ((OracleParameter)command.Parameters[2]).Value = paramLogSb.ToString();
                // START_TIME
                ((OracleParameter)command.Parameters[3]).ParameterName = @"START_TIME";
                ((OracleParameter)command.Parameters[3]).Value = _startTime;
                // RUN_TIME
                ((OracleParameter)command.Parameters[4]).ParameterName = @"RUN_TIME";
                ((OracleParameter)command.Parameters[4]).Value = ts.TotalMilliseconds.ToString();
                // PGID
                ((OracleParameter)command.Parameters[5]).ParameterName = @"PGID";
                ((OracleParameter)command.Parameters[5]).Value = PGID;
                // EXECUTE_USER
                ((OracleParameter)command.Parameters[6]).ParameterName = @"EXECUTE_USER";
                ((OracleParameter)command.Parameters[6]).Value = ExecuteUser;
                // EXCEPTION_FLAG 例外が起きた場合文“1”，そうでなけれ文“0”
                string tmpFlag = (argExceptionText == string.Empty) ? "0" : "1";
                ((OracleParameter)command.Parameters[7]).ParameterName = @"EXCEPTION_FLAG";
                ((OracleParameter)command.Parameters[7]).Value = tmpFlag;
                // EXCEPTION_TEXT
                ((OracleParameter)command.Parameters[8]).ParameterName = @"EXCEPTION_TEXT";
                ((OracleParameter)command.Parameters[8]).Value = argExceptionText;

                //insert出力
                command.ExecuteNonQuery();

            }
            catch
            {
                // Logging failures are swallowed, so they never replace the result or exception of
                // the statement being logged.
                return;
            }
            finally
            {
                if (command != null)
                {
                    command.Dispose();
                }
                if (conn != null)
                {
                    conn.Close();
                }
            }
            return;

        }

        /// <summary>
        /// paramによるDBログ出力を作成します
        /// </summary>
        /// <param name="argParamterLogSb">StringBuilder</param>
        /// <param name="argKey">Key</param>
        /// <param name="argValue">Value</param>
        private static void AddParameterLogString(StringBuilder argParamterLogSb, string argKey, object argValue)
        {
            // Entries with an empty key are skipped and add no text, comma included.
            if (argKey == null || argKey == string.Empty)
            {
                return;
            }
            // Each entry ends with a comma, which InsertLog removes from the last one. A null
            // value prints as nothing, e.g. "[ID]=,".
            argParamterLogSb.Append(string.Format("[{0}]={1}", argKey, argValue) + ",");
        }
        /// <summary>
        /// 保存期限切れログ削除
        /// </summary>
        /// <param name="argDataAccess">IDataAccess</param>
        private static void DeletePastDueLogs(DataAccess argDataAccess)
        {
            IDbConnection conn = null;
            IDbCommand command = null;
            try
            {
                //コネクション
                conn = argDataAccess.DbProvider.CreateConnection(_strConnectionString);
                conn.Open();
                //コマンド
                command = conn.CreateCommand();
                // Oracle date arithmetic subtracts whole days. With DBLogHoldDays 7, every row
                // whose START_TIME is more than 7 days before the database's current time is
                // deleted.
                command.CommandText = DELETE_LOG;
                command.Parameters.Add(command.CreateParameter());
                ((OracleParameter)command.Parameters[0]).ParameterName = @"DBLOG_HOLD_DAYS";
                ((OracleParameter)command.Parameters[0]).Value = DBLogHoldDays;

                //delete
                command.ExecuteNonQuery();

            }
            catch
            {
                // As with InsertLog, failures are ignored and the old rows simply stay.
                return;
            }
            finally
            {
                if (command != null)
                {
                    command.Dispose();
                }
                if (conn != null)
                {
                    conn.Close();
                }
            }
            return;
        }
        #endregion

    }
}
