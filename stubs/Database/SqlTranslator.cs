// Stand-in for the SQL Server and Access (Jet/ACE) database servers: rewrites the T-SQL and Jet
// SQL the client writes into SQLite. Only what the client's statements use and SQLite lacks is
// rewritten here; the functions SQLite lacks are in SqlFunctions.cs.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;

namespace Priralor.Connection
{
    /// <summary>
    /// Rewrites one command text, token by token:
    /// N'..' becomes '..'; a quoted date ('2024/01/15', '1/15/2024 10:00:00') and a Jet date
    /// #2024/01/15# become ISO text ('2024-01-15'), the Jet one compared as a date (COLLATE JETDATE);
    /// ISNULL( becomes IFNULL(; the type of CONVERT(date|datetime2, x) becomes text; "+" next to text
    /// or RTRIM(..) is "||" and a number compared with "=" to RTRIM(..) is written as text;
    /// DELETE t FROM ... and Jet DELETE t.* FROM ... become DELETE FROM t WHERE rowid IN (SELECT ...);
    /// the table hint WITH (TABLOCKX) of SqlHelper.LockTable is dropped; BACKUP DATABASE ... TO
    /// DISK = 'f' becomes VACUUM INTO 'f', DBCC SHRINKFILE becomes VACUUM and ALTER DATABASE does nothing.
    /// </summary>
    public static class SqlTranslator
    {
        private enum Kind { Space, Text, Bracket, JetDate, Word, Number, Punct }

        private class Token
        {
            public Kind Kind;
            public string Value;
            public Token(Kind kind, string value) { Kind = kind; Value = value; }
        }

        private static readonly string[] DateFormats = {
            "yyyy/M/d", "yyyy/M/d H:m", "yyyy/M/d H:m:s", "yyyy/M/d H:m:s.FFFFFFF",
            "M/d/yyyy", "M/d/yyyy H:m", "M/d/yyyy H:m:s", "M/d/yyyy h:m:s tt",
            "yyyy-M-d", "yyyy-M-d H:m", "yyyy-M-d H:m:s", "yyyy-M-d H:m:s.FFFFFFF", "yyyy-M-dTH:m:s.FFFFFFF" };

        private static readonly Regex QuotedDate = new Regex(
            @"^(\d{4}/\d{1,2}/\d{1,2}|\d{1,2}/\d{1,2}/\d{4})( \d{1,2}:\d{1,2}(:\d{1,2})?( [AP]M)?)?$");

        /// <summary>Parses the date forms the client writes; null when the value is no date.</summary>
        public static DateTime? ParseDate(object value)
        {
            if (value == null || value is DBNull) return null;
            if (value is DateTime) return (DateTime)value;
            DateTime d;
            if (DateTime.TryParseExact(value.ToString().Trim(), DateFormats, CultureInfo.InvariantCulture,
                DateTimeStyles.AllowWhiteSpaces, out d)) return d;
            return null;
        }

        /// <summary>ISO text of a date as SQLite keeps it; the time is left out when it is midnight and
        /// the source had none.</summary>
        public static string IsoDate(DateTime d, bool withTime)
        {
            return d.ToString(withTime ? "yyyy-MM-dd HH:mm:ss" : "yyyy-MM-dd", CultureInfo.InvariantCulture);
        }

        public static string Translate(string sql)
        {
            if (string.IsNullOrEmpty(sql)) return sql;
            List<Token> t = Tokenize(sql);
            RewriteWholeStatements(t);
            for (int i = 0; i < t.Count; i++)
            {
                Token k = t[i];
                if (k.Kind == Kind.Text)
                {
                    if (k.Value.StartsWith("N", StringComparison.OrdinalIgnoreCase)) k.Value = k.Value.Substring(1);
                    string inner = k.Value.Substring(1, k.Value.Length - 2);
                    if (QuotedDate.IsMatch(inner))
                    {
                        DateTime? d = ParseDate(inner);
                        if (d.HasValue) k.Value = "'" + IsoDate(d.Value, inner.Contains(":")) + "'";
                    }
                }
                else if (k.Kind == Kind.JetDate)
                {
                    string inner = k.Value.Substring(1, k.Value.Length - 2);
                    DateTime? d = ParseDate(inner);
                    k.Kind = Kind.Text;
                    k.Value = "'" + (d.HasValue ? IsoDate(d.Value, inner.Contains(":")) : inner) + "' COLLATE JETDATE";
                }
                else if (k.Kind == Kind.Word && Next(t, i) >= 0 && t[Next(t, i)].Value == "(")
                {
                    int open = Next(t, i);
                    if (Is(k, "ISNULL")) k.Value = "IFNULL";
                    else if (Is(k, "CONVERT")) QuoteConvertType(t, open);
                    else if (Is(k, "WITH") && IsTableHint(t, open)) RemoveGroup(t, i, open);
                }
                else if (k.Kind == Kind.Punct && k.Value == "+" && IsTextOperand(t, i))
                {
                    k.Value = "||";
                }
                else if (k.Kind == Kind.Number && Prev(t, i) >= 0 && t[Prev(t, i)].Value == "=" && IsTextOperand(t, Prev(t, i)))
                {
                    // RTRIM(int column) = 3: SQL Server compares the text as a number; SQLite never
                    // finds text equal to a number, so the number is compared as text.
                    k.Value = "'" + k.Value + "'";
                }
            }
            StringBuilder sb = new StringBuilder();
            foreach (Token k in t) sb.Append(k.Value);
            return sb.ToString();
        }

        // ---- statements SQLite has under another form ----

        private static void RewriteWholeStatements(List<Token> t)
        {
            int first = Next(t, -1);
            if (first < 0 || t[first].Kind != Kind.Word) return;
            if (Is(t[first], "DELETE")) RewriteDeleteFrom(t, first);
            else if (Is(t[first], "BACKUP"))
            {
                int to = FindWord(t, first, "DISK");
                int file = to < 0 ? -1 : Next(t, Next(t, to));
                if (file >= 0 && t[file].Kind == Kind.Text)
                    Replace(t, "VACUUM INTO " + t[file].Value.TrimStart('N', 'n'));
            }
            else if (Is(t[first], "DBCC")) Replace(t, "VACUUM");
            else if (Is(t[first], "ALTER") && Next(t, first) >= 0 && Is(t[Next(t, first)], "DATABASE"))
                Replace(t, "SELECT 0 WHERE 0");
        }

        /// <summary>DELETE name [.*] FROM rest -> DELETE FROM name WHERE rowid IN (SELECT name.rowid FROM rest)</summary>
        private static void RewriteDeleteFrom(List<Token> t, int del)
        {
            int name = Next(t, del);
            if (name < 0 || Is(t[name], "FROM") || (t[name].Kind != Kind.Word && t[name].Kind != Kind.Bracket)) return;
            int from = Next(t, name);
            if (from >= 0 && t[from].Value == ".") from = Next(t, Next(t, from));
            if (from < 0 || !Is(t[from], "FROM")) return;
            string table = t[name].Value;
            t.RemoveRange(del + 1, from - del);
            t.Insert(del + 1, new Token(Kind.Punct, " FROM " + table + " WHERE rowid IN (SELECT " + table + ".rowid FROM"));
            t.Add(new Token(Kind.Punct, ")"));
        }

        private static void Replace(List<Token> t, string sql)
        {
            t.Clear();
            t.Add(new Token(Kind.Punct, sql));
        }

        // ---- pieces ----

        private static void QuoteConvertType(List<Token> t, int open)
        {
            int type = Next(t, open);
            int comma = type < 0 ? -1 : Next(t, type);
            if (comma >= 0 && t[type].Kind == Kind.Word && t[comma].Value == ",")
                t[type] = new Token(Kind.Text, "'" + t[type].Value + "'");
        }

        /// <summary>WITH (TABLOCKX), the one table hint the code gives.</summary>
        private static bool IsTableHint(List<Token> t, int open)
        {
            int hint = Next(t, open);
            int close = hint < 0 ? -1 : Next(t, hint);
            return close >= 0 && Is(t[hint], "TABLOCKX") && t[close].Value == ")";
        }

        private static void RemoveGroup(List<Token> t, int word, int open)
        {
            int close = Close(t, open);
            t.RemoveRange(word, close - word + 1);
            t.Insert(word, new Token(Kind.Space, " "));
        }

        private static bool IsTextOperand(List<Token> t, int plus)
        {
            int l = Prev(t, plus), r = Next(t, plus);
            if (l >= 0 && t[l].Kind == Kind.Text) return true;
            if (r >= 0 && t[r].Kind == Kind.Text) return true;
            if (r >= 0 && Is(t[r], "RTRIM")) return true;
            if (l >= 0 && t[l].Value == ")")
            {
                int depth = 0;
                for (int i = l; i >= 0; i--)
                {
                    if (t[i].Value == ")") depth++;
                    else if (t[i].Value == "(" && --depth == 0)
                    {
                        int f = Prev(t, i);
                        return f >= 0 && Is(t[f], "RTRIM");
                    }
                }
            }
            return false;
        }

        private static bool Is(Token k, string word)
        {
            return k.Kind == Kind.Word && string.Equals(k.Value, word, StringComparison.OrdinalIgnoreCase);
        }

        private static int Next(List<Token> t, int i)
        {
            for (i++; i < t.Count; i++) if (t[i].Kind != Kind.Space) return i;
            return -1;
        }

        private static int Prev(List<Token> t, int i)
        {
            for (i--; i >= 0; i--) if (t[i].Kind != Kind.Space) return i;
            return -1;
        }

        private static int Close(List<Token> t, int open)
        {
            int depth = 0;
            for (int i = open; i < t.Count; i++)
            {
                if (t[i].Value == "(") depth++;
                else if (t[i].Value == ")" && --depth == 0) return i;
            }
            return -1;
        }

        private static int FindWord(List<Token> t, int from, string word)
        {
            for (int i = from; i < t.Count; i++) if (Is(t[i], word)) return i;
            return -1;
        }

        private static List<Token> Tokenize(string s)
        {
            List<Token> t = new List<Token>();
            int i = 0, n = s.Length;
            while (i < n)
            {
                char c = s[i];
                int j = i + 1;
                Kind kind;
                if (char.IsWhiteSpace(c))
                {
                    while (j < n && char.IsWhiteSpace(s[j])) j++;
                    kind = Kind.Space;
                }
                else if (c == '-' && j < n && s[j] == '-')
                {
                    while (j < n && s[j] != '\n') j++;
                    kind = Kind.Space;
                }
                else if (c == '\'' || ((c == 'N' || c == 'n') && j < n && s[j] == '\''))
                {
                    if (c != '\'') j++;
                    while (j < n)
                    {
                        if (s[j] == '\'') { if (j + 1 < n && s[j + 1] == '\'') j += 2; else { j++; break; } }
                        else j++;
                    }
                    kind = Kind.Text;
                }
                else if (c == '[')
                {
                    while (j < n && s[j] != ']') j++;
                    j = Math.Min(j + 1, n);
                    kind = Kind.Bracket;
                }
                else if (c == '#' && Regex.IsMatch(s.Substring(i), @"^#[0-9/:\- APMapm]+#"))
                {
                    j = s.IndexOf('#', i + 1) + 1;
                    kind = Kind.JetDate;
                }
                else if (char.IsLetter(c) || c == '_' || c == '@' || c > 0x7f)
                {
                    while (j < n && (char.IsLetterOrDigit(s[j]) || s[j] == '_' || s[j] == '@' || s[j] == '$' || s[j] > 0x7f)) j++;
                    kind = Kind.Word;
                }
                else if (char.IsDigit(c))
                {
                    while (j < n && (char.IsDigit(s[j]) || s[j] == '.')) j++;
                    kind = Kind.Number;
                }
                else
                {
                    kind = Kind.Punct;
                }
                t.Add(new Token(kind, s.Substring(i, j - i)));
                i = j;
            }
            return t;
        }
    }
}
