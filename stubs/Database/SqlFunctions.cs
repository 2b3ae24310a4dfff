// Stand-in for the SQL Server and Access (Jet/ACE) database servers: the functions of T-SQL and
// Jet that the client's statements call and SQLite lacks, registered with SQLite. Dates are kept
// as ISO text ('yyyy-MM-dd HH:mm:ss').
using System;
using System.Globalization;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace Priralor.Connection
{
    internal static class SqlFunctions
    {
        private static bool _registered;

        public static void Register()
        {
            if (_registered) return;
            SqliteFunction.RegisterFunction(typeof(GetDateFunction));
            SqliteFunction.RegisterFunction(typeof(NowFunction));
            SqliteFunction.RegisterFunction(typeof(ConvertFunction));
            SqliteFunction.RegisterFunction(typeof(ConvertStyleFunction));
            SqliteFunction.RegisterFunction(typeof(CDateFunction));
            SqliteFunction.RegisterFunction(typeof(FormatFunction));
            SqliteFunction.RegisterFunction(typeof(JetDateCollation));
            _registered = true;
        }

        internal static string Now()
        {
            return SqlTranslator.IsoDate(DateTime.Now, true);
        }

        /// <summary>CONVERT(type, value) to the types the client converts to: date, or a date and time.</summary>
        internal static object Convert(object type, object value)
        {
            if (value == null || value is DBNull) return DBNull.Value;
            DateTime? d = SqlTranslator.ParseDate(value);
            if (!d.HasValue) throw new FormatException("Conversion failed when converting date and/or time from character string.");
            return SqlTranslator.IsoDate(d.Value, !string.Equals(type.ToString(), "date", StringComparison.OrdinalIgnoreCase));
        }
    }

    /// <summary>T-SQL GETDATE()</summary>
    [SqliteFunction(Name = "GETDATE", Arguments = 0, FuncType = FunctionType.Scalar)]
    internal class GetDateFunction : SqliteFunction
    {
        public override object Invoke(object[] args) { return SqlFunctions.Now(); }
    }

    /// <summary>Jet Now()</summary>
    [SqliteFunction(Name = "NOW", Arguments = 0, FuncType = FunctionType.Scalar)]
    internal class NowFunction : SqliteFunction
    {
        public override object Invoke(object[] args) { return SqlFunctions.Now(); }
    }

    /// <summary>T-SQL CONVERT(type, value); the translator has made the type a text.</summary>
    [SqliteFunction(Name = "CONVERT", Arguments = 2, FuncType = FunctionType.Scalar)]
    internal class ConvertFunction : SqliteFunction
    {
        public override object Invoke(object[] args) { return SqlFunctions.Convert(args[0], args[1]); }
    }

    /// <summary>T-SQL CONVERT(type, value, style); the styles the client gives (120) read the same
    /// date forms.</summary>
    [SqliteFunction(Name = "CONVERT", Arguments = 3, FuncType = FunctionType.Scalar)]
    internal class ConvertStyleFunction : SqliteFunction
    {
        public override object Invoke(object[] args) { return SqlFunctions.Convert(args[0], args[1]); }
    }

    /// <summary>Jet CDate(text)</summary>
    [SqliteFunction(Name = "CDATE", Arguments = 1, FuncType = FunctionType.Scalar)]
    internal class CDateFunction : SqliteFunction
    {
        public override object Invoke(object[] args) { return SqlFunctions.Convert("datetime", args[0]); }
    }

    /// <summary>Jet Format(date, 'YYYY/MM/DD'), the one form the client gives.</summary>
    [SqliteFunction(Name = "FORMAT", Arguments = 2, FuncType = FunctionType.Scalar)]
    internal class FormatFunction : SqliteFunction
    {
        public override object Invoke(object[] args)
        {
            if (args[0] == null || args[0] is DBNull) return DBNull.Value;
            DateTime? d = SqlTranslator.ParseDate(args[0]);
            if (!d.HasValue) return args[0].ToString();
            string net = Regex.Replace(args[1].ToString(), "yyyy|mm|dd|/", m =>
                m.Value == "/" ? "'/'" : m.Value.ToLowerInvariant() == "mm" ? "MM" : m.Value.ToLowerInvariant(), RegexOptions.IgnoreCase);
            return d.Value.ToString(net, CultureInfo.InvariantCulture);
        }
    }

    /// <summary>
    /// Jet compares a date with text as dates: a Jet date literal #..# carries this collation, so
    /// Format(x, 'YYYY/MM/DD') &lt;= #2024/01/15# compares the two as dates.
    /// </summary>
    [SqliteFunction(Name = "JETDATE", FuncType = FunctionType.Collation)]
    internal class JetDateCollation : SqliteFunction
    {
        public override int Compare(string param1, string param2)
        {
            DateTime? a = SqlTranslator.ParseDate(param1), b = SqlTranslator.ParseDate(param2);
            if (a.HasValue && b.HasValue) return a.Value.CompareTo(b.Value);
            return string.CompareOrdinal(param1, param2);
        }
    }
}
