/*
 * Formats a SQL command and its parameters into one text entry and writes it to the log4net logger
 * named "SQL". The entry goes out at Error level when exception text is supplied and at Info level
 * otherwise. Parameters arrive as a Hashtable keyed by parameter name, with ParameterObject
 * values, the same type the prepared-query classes store. The static LogType, shared by every
 * caller in the process, picks the layout: "normal" prints the command followed by a name/value
 * table, and "replaced" prints the command with each placeholder swapped for its quoted value. The
 * single-string overloads skip all formatting.
 */
using System;
using System.Collections;
using System.Text;
using log4net;

namespace Priralor.Connection
{
	/// <summary>
	/// 日志记录帮助类
	/// </summary>
	public class LogHelper
	{
		#region Private or protected property and method
        #region fields
        /// <summary>
        /// These are the only two layouts WriteLog recognises; comparisons against them are exact
        /// and case-sensitive.
        /// </summary>
        private const string LOG_TYPE_NORMAL = "normal";
        private const string LOG_TYPE_PARAMETER_REPLACED = "replaced";
        #endregion
        #endregion

        #region Public property and method
        #region fields and constructor
        /// <summary>
        /// Setting any value other than the two layout names falls back to "normal". For example,
        /// null, "  " or "Replaced" (different case) all end up as "normal".
        /// </summary>
        public static string LogType
        {
            get
            {
                return _logType;
            }

            set
            {
                _logType = value;
                if (_logType == null || _logType.Trim() == string.Empty)
                {
                    _logType = LOG_TYPE_NORMAL;
                }
                else if (_logType != LOG_TYPE_NORMAL && _logType != LOG_TYPE_PARAMETER_REPLACED)
                {
                    _logType = LOG_TYPE_NORMAL;
                }
            }
        }
        #endregion
        #region fields
        /// <summary>
        /// Static, so one setting applies to every log call in the process until it is changed
        /// again.
        /// </summary>
        private static string _logType = LOG_TYPE_NORMAL;
        #endregion
        
		#region Package or friendly property and method
		#region methods
        /// <summary>
        /// Passes the exception text through so WriteLog appends it under an " Exception:" heading
        /// and logs at Error level.
        /// </summary>
        public static void Error(string argCommandText, Hashtable argParamHash, string argExceptionInfo)
        {
            WriteLog(argCommandText, argParamHash, true, argExceptionInfo);
        }

        /// <summary>
        /// Logs the text unchanged, with no parameter table or layout applied.
        /// </summary>
        public static void Error(string argText)
        {
            ILog _log = LogManager.GetLogger("SQL");
            _log.Error(argText);
        }

        public static void Info(string argCommandText, Hashtable argParamHash)
        {
            WriteLog(argCommandText, argParamHash, false, string.Empty);
        }

        public static void Info(string argText)
        {
            ILog _log = LogManager.GetLogger("SQL");
            _log.Info(argText);
        }

        /// <summary>
        /// Builds the entry in three steps: the parameter table, then the command in the layout
        /// chosen by LogType, then an optional exception block. Each value in argParamHash is cast
        /// to ParameterObject, so a value of any other type throws InvalidCastException.
        /// </summary>
        private static void WriteLog(string argCommandText, Hashtable argParamHash, bool argHasError, string argExceptionInfo)
        {
            StringBuilder _fullLogSb = new StringBuilder();
            StringBuilder _paramterLogSb = new StringBuilder();
            // Hashtable key order is not defined, so table rows may not follow the order in which
            // the parameters appear in the command.
            foreach(string _key in argParamHash.Keys)
            {
                ParameterObject _param = (ParameterObject) argParamHash[_key];
                AddParameterLogString(_paramterLogSb, _key, _param.ParameValue);
            }
			_fullLogSb.Append("\r\n");
            // The "normal" layout prints the table header and rows only when at least one
            // parameter with a non-empty name was recorded.
            if(LogType == LOG_TYPE_NORMAL)
            {
				_fullLogSb.Append(argCommandText + "\r\n");
                if(_paramterLogSb !=null && _paramterLogSb.Length > 0)
                {
                    _fullLogSb.Append("  Parameter name                     Parameter value\r\n");
                    _fullLogSb.Append("  ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++\r\n");
                    _fullLogSb.Append(_paramterLogSb.ToString() + "\r\n");
                }
            }
            else if(LogType == LOG_TYPE_PARAMETER_REPLACED)
            {
                // Each key is substituted in turn, so every replacement runs on the text the
                // previous ones already rewrote.
                foreach(string _key in argParamHash.Keys)
                {
                    ParameterObject _param = (ParameterObject) argParamHash[_key];
                    AddParameterLogString(_paramterLogSb, _key, _param.ParameValue);
                    argCommandText = ReplaceParameter(argCommandText, _key, _param.ParameValue);
                }
				_fullLogSb.Append(argCommandText + "\r\n");
            }
            // The exception block is appended after either layout, so error entries still show the
            // command first.
            if(argHasError)
            {
				_fullLogSb.Append(" Exception: \r\n");
				_fullLogSb.Append("  " + argExceptionInfo + "\r\n");
                ILog _SqlErrorLog = LogManager.GetLogger("SQL");
                _SqlErrorLog.Error(_fullLogSb.ToString());
            }
            else
            {
                ILog _SqlInfoLog = LogManager.GetLogger("SQL");
                _SqlInfoLog.Info(_fullLogSb.ToString());
            }
        }

        /// <summary>
        /// Picks a placeholder prefix by checking for SpecialCharacter.QUESTION_MARK, then
        /// AT_SYMBOL, then COLON_SYMBOL anywhere in the text; the first one found wins, even if it
        /// only occurs inside a literal. It then replaces every occurrence of prefix plus name with
        /// the value in single quotes. For example, with the colon prefix, name "1" and value 5,
        /// "where id = :1" becomes "where id = '5'".
        /// </summary>
        private static string ReplaceParameter(string argCommandText, string argParamName, object argParamValue)
        {
            string _paramHead = string.Empty;
            if(argCommandText.IndexOf(SpecialCharacter.QUESTION_MARK) >= 0)
            {
                _paramHead = SpecialCharacter.QUESTION_MARK;
            }
            else if(argCommandText.IndexOf(SpecialCharacter.AT_SYMBOL) >= 0)
            {
                _paramHead = SpecialCharacter.AT_SYMBOL;
            }
            else if(argCommandText.IndexOf(SpecialCharacter.COLON_SYMBOL) >= 0)
            {
                _paramHead = SpecialCharacter.COLON_SYMBOL;
            }
            // When none of the three characters occurs, the prefix stays empty and the bare
            // parameter name is searched for instead.
            string _replacedParam = _paramHead + argParamName;
            string _resultCommandText = argCommandText;
            int _replacedIdx = argCommandText.IndexOf(_replacedParam);
            while(_replacedIdx >= 0)
            {
                // Every value is quoted as text whatever its type; a DBNull value prints as its
                // ToString result between the quotes.
                string _quotedValue = "'" + argParamValue.ToString() + "'";
				_resultCommandText = _resultCommandText.Substring(0, _replacedIdx) + _quotedValue
									+ _resultCommandText.Substring((_replacedIdx + _replacedParam.Length));
                // The search runs again on the rewritten text, starting after the inserted value.
                _replacedIdx = _resultCommandText.IndexOf(_replacedParam, _replacedIdx + _quotedValue.Length);
            }
            return _resultCommandText;
        }

        /// <summary>
        /// Appends one row with the name padded to 30 characters, so values line up under the
        /// header written in WriteLog.
        /// </summary>
        private static void AddParameterLogString(StringBuilder argParamterLogSb, string argKey, Object argValue)
        {
            // Entries with a null or empty name produce no row.
            if(argKey == null || argKey == string.Empty)
            {
                return;
            }
            argParamterLogSb.Append(string.Format("  {0}     {1}", argKey.PadRight(30), argValue) + "\r\n");
        }
        #endregion
		#region properties
		#endregion
		#endregion

		#endregion
	}
}
