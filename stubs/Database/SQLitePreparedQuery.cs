// Stand-in for the SQL Server and Access (Jet/ACE) database servers: the PreparedQuery of the
// SQLite provider. PreparedQuery.TagDivide turns each :name mark into @p0, @p1 ... and the Set*
// calls bind the values, as SqlServerPreparedQuery does (empty text and DateTime.MinValue are NULL).
using System;
using System.Data;
using Mono.Data.Sqlite;

namespace Priralor.Connection
{
    public class SQLitePreparedQuery : PreparedQuery
    {
        public SQLitePreparedQuery(IDataAccess argDataAccess, string argCommandText)
            : base(argDataAccess, argCommandText)
        {
        }

        public override void SetInt(string argParamName, int argParamValue) { SetParameter(argParamName, DbType.Int32, argParamValue); }
        public override void SetInt(string argParamName) { SetParameter(argParamName, DbType.Int32); }
        public override void SetLong(string argParamName, Int64 argParamValue) { SetParameter(argParamName, DbType.Int64, argParamValue); }
        public override void SetLong(string argParamName) { SetParameter(argParamName, DbType.Int64); }
        public override void SetDouble(string argParamName, double argParamValue) { SetParameter(argParamName, DbType.Double, argParamValue); }
        public override void SetDouble(string argParamName) { SetParameter(argParamName, DbType.Double); }
        public override void SetDecimal(string argParamName, decimal argParamValue) { SetParameter(argParamName, DbType.Decimal, argParamValue); }
        public override void SetDecimal(string argParamName) { SetParameter(argParamName, DbType.Decimal); }

        public override void SetString(string argParamName, string argParamValue)
        {
            SetParameter(argParamName, DbType.String, string.IsNullOrEmpty(argParamValue) ? (object)DBNull.Value : argParamValue);
        }

        public override void SetString(string argParamName) { SetParameter(argParamName, DbType.String); }

        public override void SetDate(string argParamName, DateTime argParamValue)
        {
            SetParameter(argParamName, DbType.DateTime, argParamValue == DateTime.MinValue ? (object)DBNull.Value : argParamValue);
        }

        public override void SetDate(string argParamName) { SetParameter(argParamName, DbType.DateTime); }
        public override void SetImage(string argParamName, byte[] argParamValue) { SetParameter(argParamName, DbType.Binary, argParamValue); }
        public override void SetImage(string argParamName) { SetParameter(argParamName, DbType.Binary); }

        public override void SetDBNull(string argParamName, CommDbType argDbType)
        {
            DbType[] types = { DbType.Int32, DbType.Int64, DbType.Double, DbType.Decimal, DbType.String, DbType.DateTime, DbType.Binary };
            SetParameter(argParamName, types[(int)argDbType], DBNull.Value);
        }

        protected override void SetParameter(string argParamName, object argDbType, object argParamValue)
        {
            ParameterObject parObj = (ParameterObject)_sqlParameters[argParamName];
            parObj.ParameValue = argParamValue;
            foreach (int idx in parObj.ParameterList)
            {
                SqliteParameter par = (SqliteParameter)_command.Parameters[idx];
                par.DbType = (DbType)argDbType;
                par.Value = argParamValue;
            }
        }

        protected override void SetParameter(string argParamName, object argDbType)
        {
            ParameterObject parObj = (ParameterObject)_sqlParameters[argParamName];
            foreach (int idx in parObj.ParameterList)
            {
                SqliteParameter par = (SqliteParameter)_command.Parameters[idx];
                par.DbType = (DbType)argDbType;
                par.SourceVersion = DataRowVersion.Current;
                par.SourceColumn = idx.ToString();
            }
        }

        protected override string GetParameterStr(int argIdx)
        {
            return "@p" + argIdx.ToString();
        }
    }
}
