/*
 * Converts raw database values, such as reader columns, into plain .NET values without throwing.
 * Null, DBNull and any failed conversion give an empty string, zero, false or DateTime.MinValue.
 * The numeric getters go through GetString and strip commas first, and GetBoolean builds on
 * GetDecimal.
 */
using System;

namespace Priralor.Connection
{
	/// <summary>
	/// Summary description for DBHelper.
	/// </summary>
	public class DBHelper
	{

		public static string GetString(object obj)
		{	
			if ( obj == null ||  Convert.IsDBNull(obj) )
			{
				return string.Empty;
			}
			try
			{
				return Convert.ToString(obj);
			}
			catch
			{
				return string.Empty;
			}
		}

		public static int GetInt(object obj)
		{
			if ( obj == null ||  Convert.IsDBNull(obj) )
			{
				return 0;
			}
			try
			{
				// Commas are removed as thousands separators, so "1,234" gives 1234. A fractional
				// text such as "12.5" fails Convert.ToInt32 and falls back to 0.
				return Convert.ToInt32(GetString(obj).Replace(",", ""));
			}
			catch
			{
				return 0;
			}
		}

		public static long GetLong(object obj)
		{
			if ( obj == null ||  Convert.IsDBNull(obj) )
			{
				return 0L;
			}
			try
			{
				return Convert.ToInt64(GetString(obj).Replace(",", ""));
			}
			catch
			{
				return 0L;
			}
		}

		public static double GetDouble(object obj)
		{
			if ( obj == null ||  Convert.IsDBNull(obj) )
			{
				return 0d;
			}
			try
			{
				// The same comma stripping applies here, so "1,234.5" gives 1234.5.
				return Convert.ToDouble(GetString(obj).Replace(",", ""));
			}
			catch
			{
				return 0d;
			}
		}

		public static decimal GetDecimal(object obj)
		{
			if ( obj == null ||  Convert.IsDBNull(obj) )
			{
				return 0;
			}
			try
			{
				return Convert.ToDecimal(GetString(obj).Replace(",", ""));
			}
			catch
			{
				return 0;
			}
		}

		public static DateTime GetDateTime(object obj)
		{
			if ( obj == null ||  Convert.IsDBNull(obj) )
			{
				// Both null branches return DateTime.MinValue, so callers must treat that value as
				// missing.
				return Convert.ToDateTime(null);
			}
			try
			{
				return Convert.ToDateTime(obj);
			}
			catch
			{
				return Convert.ToDateTime(null);
			}
		}

		public static bool GetBoolean(object obj)
		{
			if ( obj == null ||  Convert.IsDBNull(obj) )
			{
				return false;
			}
			try
			{
				// Returns true only when the value is numerically non-zero, e.g. 1 gives true and 0 gives
				// false. Non-numeric values convert to 0 inside GetDecimal, so they return
				// false as well.
				if (DBHelper.GetDecimal(obj) != 0)
				{return true;}
				else
				{return false;}
			}
			catch
			{
				return false;
			}
		}
	}
}
