// Stand-in for the SQL Server and Access (Jet/ACE) database servers: an IProvider of PriralorConnection that
// hands every connection on to an SQLite file through Mono.Data.Sqlite. SQL Server and ODBC
// connection strings map to <folder of the running program>/<catalog>.db, Access ones to the named
// file itself (its contents are SQLite). A missing file is made from db/schema.sql beside the program.
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using Mono.Data.Sqlite;

namespace Priralor.Connection
{
    public class SQLiteProvider : IProvider
    {
        private static readonly object FileLock = new object();

        static SQLiteProvider()
        {
            SqlFunctions.Register();
        }

        public IDbConnection CreateConnection(string argConnectionString)
        {
            return new SQLiteConnectionWrapper(argConnectionString, DatabaseFile(argConnectionString));
        }

        public IDataAdapter CreateDataAdapter(IDbCommand argCommand)
        {
            return CreateDataAdapter(argCommand, AdapterCommandType.Select);
        }

        public IDataAdapter CreateDataAdapter(IDbCommand argCommand, AdapterCommandType argType)
        {
            SqliteDataAdapter adapter = new SqliteDataAdapter();
            SqliteCommand command = ((SQLiteCommandWrapper)argCommand).Inner;
            if (argType == AdapterCommandType.Select)
            {
                adapter.SelectCommand = command;
            }
            else if (argType == AdapterCommandType.Insert)
            {
                adapter.InsertCommand = command;
            }
            return adapter;
        }

        public PreparedQuery CreatePreparedQuery(IDataAccess argDataAccess, string argCommandText)
        {
            return new SQLitePreparedQuery(argDataAccess, argCommandText);
        }

        public StoredProcedureQuery CreateStoredProcedureQuery(IDataAccess argDataAccess, string argStoredProcedureName)
        {
            throw new NotSupportedException("The SQLite stand-in has no stored procedures.");
        }

        /// <summary>
        /// The file a connection string names: Provider=...;Data Source=&lt;file&gt; (Jet/ACE), else the
        /// catalog of Data Source=..;initial catalog=.. (SqlClient) or Driver=..;database=.. (ODBC).
        /// </summary>
        public static string DatabaseFile(string connectionString)
        {
            Dictionary<string, string> keys = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            foreach (string part in (connectionString ?? string.Empty).Split(';'))
            {
                int eq = part.IndexOf('=');
                if (eq > 0) keys[part.Substring(0, eq).Trim()] = part.Substring(eq + 1).Trim();
            }
            string folder = AppDomain.CurrentDomain.BaseDirectory;
            string value;
            if (keys.ContainsKey("Provider") && keys.TryGetValue("Data Source", out value))
            {
                return Path.Combine(folder, value.Replace('\\', Path.DirectorySeparatorChar));
            }
            if (!keys.TryGetValue("initial catalog", out value) && !keys.TryGetValue("database", out value))
            {
                value = "labelprint";
            }
            return Path.Combine(folder, value + ".db");
        }

        /// <summary>Makes the database file from db/schema.sql when it is missing or empty.</summary>
        internal static void EnsureDatabase(string file)
        {
            lock (FileLock)
            {
                if (File.Exists(file) && new FileInfo(file).Length > 0) return;
                string schema = Path.Combine(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db"), "schema.sql");
                using (SqliteConnection cn = new SqliteConnection("Data Source=" + file))
                {
                    cn.Open();
                    using (SqliteTransaction tr = cn.BeginTransaction())
                    using (SqliteCommand cmd = cn.CreateCommand())
                    {
                        cmd.Transaction = tr;
                        cmd.CommandText = File.ReadAllText(schema);
                        cmd.ExecuteNonQuery();
                        tr.Commit();
                    }
                }
            }
        }
    }

    /// <summary>The connection DataAccess holds; it opens the SQLite file and hands out translating commands.</summary>
    public class SQLiteConnectionWrapper : IDbConnection
    {
        private readonly SqliteConnection _inner;
        private readonly string _file;
        private string _connectionString;

        public SQLiteConnectionWrapper(string connectionString, string file)
        {
            _connectionString = connectionString;
            _file = file;
            _inner = new SqliteConnection("Data Source=" + file + ";Default Timeout=30");
        }

        public SqliteConnection Inner { get { return _inner; } }

        public string ConnectionString
        {
            get { return _connectionString; }
            set { _connectionString = value; }
        }

        public int ConnectionTimeout { get { return _inner.ConnectionTimeout; } }
        public string Database { get { return _inner.Database; } }
        public ConnectionState State { get { return _inner.State; } }

        public void Open()
        {
            SQLiteProvider.EnsureDatabase(_file);
            _inner.Open();
        }

        public void Close() { _inner.Close(); }
        public void Dispose() { _inner.Dispose(); }
        public void ChangeDatabase(string databaseName) { _inner.ChangeDatabase(databaseName); }
        // Deferred (SQLite takes its lock at the first write), as SQL Server lets other connections write
        // while a transaction that has not touched their rows is open (C07P01V01 stores tracking-number frames so).
        public IDbTransaction BeginTransaction() { return _inner.BeginTransaction(IsolationLevel.ReadCommitted); }
        public IDbTransaction BeginTransaction(IsolationLevel il) { return _inner.BeginTransaction(il); }

        public IDbCommand CreateCommand()
        {
            return new SQLiteCommandWrapper(this, _inner.CreateCommand());
        }
    }

    /// <summary>A command whose text is translated from T-SQL/Jet into SQLite when it is set.</summary>
    public class SQLiteCommandWrapper : IDbCommand
    {
        private readonly SqliteCommand _inner;
        private IDbConnection _connection;
        private string _text;

        public SQLiteCommandWrapper(IDbConnection connection, SqliteCommand inner)
        {
            _connection = connection;
            _inner = inner;
        }

        public SqliteCommand Inner { get { return _inner; } }

        public string CommandText
        {
            get { return _text; }
            set { _text = value; _inner.CommandText = SqlTranslator.Translate(JetEngine.AttachFiles(_inner.Connection, value)); }
        }

        /// <summary>0 is SQL Server's "no limit"; SQLite keeps its own wait for a locked file then.</summary>
        public int CommandTimeout
        {
            get { return _inner.CommandTimeout; }
            set { if (value > 0) _inner.CommandTimeout = value; }
        }

        public CommandType CommandType
        {
            get { return _inner.CommandType; }
            set { _inner.CommandType = value; }
        }

        public IDbConnection Connection
        {
            get { return _connection; }
            set
            {
                _connection = value;
                _inner.Connection = value == null ? null : ((SQLiteConnectionWrapper)value).Inner;
            }
        }

        public IDataParameterCollection Parameters { get { return _inner.Parameters; } }

        public IDbTransaction Transaction
        {
            get { return _inner.Transaction; }
            set { _inner.Transaction = (SqliteTransaction)value; }
        }

        public UpdateRowSource UpdatedRowSource
        {
            get { return _inner.UpdatedRowSource; }
            set { _inner.UpdatedRowSource = value; }
        }

        public void Cancel() { _inner.Cancel(); }
        public IDbDataParameter CreateParameter() { return _inner.CreateParameter(); }
        public int ExecuteNonQuery() { return _inner.ExecuteNonQuery(); }
        public IDataReader ExecuteReader() { return _inner.ExecuteReader(); }
        public IDataReader ExecuteReader(CommandBehavior behavior) { return _inner.ExecuteReader(behavior); }
        public object ExecuteScalar() { return _inner.ExecuteScalar(); }

        /// <summary>SQLite prepares each statement when it runs.</summary>
        public void Prepare() { }

        public void Dispose() { _inner.Dispose(); }
    }
}
