// Stand-in for what the Access (Jet/ACE) engine does for the database tool RTBTOOL
// besides running SQL: compacting a database file into a new one (JRO's JetEngine.CompactDatabase)
// and reading a table of another database file named in a statement as [file;PWD=..].[table].
// The files are SQLite files: compaction is VACUUM INTO, the other file an attached database.
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace Priralor.Connection
{
    public class JetEngine
    {
        private static readonly Regex FileTable = new Regex(@"\[([^\[\];]+);PWD=[^\]]*\]\.", RegexOptions.IgnoreCase);

        /// <summary>Writes a compacted copy of the database file the first connection string names
        /// into the file the second names, which must not exist yet.</summary>
        public void CompactDatabase(string sourceConnection, string destConnection)
        {
            using (SqliteConnection cn = new SqliteConnection("Data Source=" + SQLiteProvider.DatabaseFile(sourceConnection)))
            {
                cn.Open();
                using (SqliteCommand cmd = cn.CreateCommand())
                {
                    cmd.CommandText = "VACUUM INTO @file";
                    cmd.Parameters.Add(new SqliteParameter("@file", SQLiteProvider.DatabaseFile(destConnection)));
                    cmd.ExecuteNonQuery();
                }
            }
        }

        /// <summary>Names each [file;PWD=..]. of a statement by the schema of that file on the (open)
        /// connection, attaching the file the first time.</summary>
        internal static string AttachFiles(SqliteConnection cn, string sql)
        {
            if (sql == null || sql.IndexOf(";PWD=", System.StringComparison.OrdinalIgnoreCase) < 0) return sql;
            return FileTable.Replace(sql, m => Attach(cn, SQLiteProvider.DatabaseFile("Provider=;Data Source=" + m.Groups[1].Value)) + ".");
        }

        private static string Attach(SqliteConnection cn, string file)
        {
            using (SqliteCommand cmd = cn.CreateCommand())
            {
                cmd.Parameters.Add(new SqliteParameter("@file", file));
                cmd.CommandText = "SELECT name FROM pragma_database_list WHERE file = @file";
                object name = cmd.ExecuteScalar();
                if (name != null) return (string)name;
                cmd.CommandText = "SELECT 'jet' || COUNT(*) FROM pragma_database_list";
                string alias = (string)cmd.ExecuteScalar();
                cmd.CommandText = "ATTACH DATABASE @file AS " + alias;
                cmd.ExecuteNonQuery();
                return alias;
            }
        }
    }
}
