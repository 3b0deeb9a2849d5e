// Stands in for the native TurboDB engine's SQL: statements arrive in TurboDB's dialect and are
// translated to SQLite where the two differ (parameters, column types, AUTOINC, table passwords,
// ALTER TABLE lists, index names per table, date literals, NOW/TODAY, TOP, a few functions).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;

namespace FenviRia.TurboDB
{
    internal static partial class TurboDBEngine
    {
        private sealed class TranslatedStatement
        {
            public string Sql;
            public readonly List<string> ParamNames = new List<string>();
        }

        private sealed class Translation
        {
            public readonly List<TranslatedStatement> Statements = new List<TranslatedStatement>();
            public bool ChangesSchema;
        }

        private enum TokKind { Space, Word, Number, Str, QuotedId, BracketId, Param, Symbol }

        private struct Tok
        {
            public TokKind Kind;
            public string Text;

            public Tok(TokKind kind, string text)
            {
                Kind = kind;
                Text = text;
            }

            public bool Is(string word)
            {
                return Kind == TokKind.Word && string.Compare(Text, word, StringComparison.OrdinalIgnoreCase) == 0;
            }

            public bool IsSym(string s)
            {
                return Kind == TokKind.Symbol && Text == s;
            }

            public bool IsName
            {
                get { return Kind == TokKind.Word || Kind == TokKind.BracketId || Kind == TokKind.QuotedId; }
            }
        }

        #region Tokens

        private static List<Tok> Tokenize(string sql)
        {
            List<Tok> list = new List<Tok>();
            int i = 0, n = sql.Length;
            while (i < n)
            {
                char c = sql[i];
                int start = i;
                if (char.IsWhiteSpace(c))
                {
                    while (i < n && char.IsWhiteSpace(sql[i])) i++;
                    list.Add(new Tok(TokKind.Space, " "));
                }
                else if (c == '-' && i + 1 < n && sql[i + 1] == '-')
                {
                    while (i < n && sql[i] != '\n') i++;
                    list.Add(new Tok(TokKind.Space, " "));
                }
                else if (c == '/' && i + 1 < n && sql[i + 1] == '*')
                {
                    int end = sql.IndexOf("*/", i + 2, StringComparison.Ordinal);
                    i = end < 0 ? n : end + 2;
                    list.Add(new Tok(TokKind.Space, " "));
                }
                else if (c == '\'' || c == '"')
                {
                    i++;
                    while (i < n)
                    {
                        if (sql[i] == c)
                        {
                            if (i + 1 < n && sql[i + 1] == c) i += 2;
                            else break;
                        }
                        else i++;
                    }
                    if (i >= n) throw new EngineException(ErrStatement, ReasonSyntax, "Unterminated literal in statement");
                    i++;
                    list.Add(new Tok(c == '\'' ? TokKind.Str : TokKind.QuotedId, sql.Substring(start, i - start)));
                }
                else if (c == '[')
                {
                    int end = sql.IndexOf(']', i);
                    if (end < 0) throw new EngineException(ErrStatement, ReasonSyntax, "Missing ] in statement");
                    i = end + 1;
                    list.Add(new Tok(TokKind.BracketId, sql.Substring(start, i - start)));
                }
                else if (c == ':' && i + 1 < n && (char.IsLetter(sql[i + 1]) || sql[i + 1] == '_'))
                {
                    i++;
                    while (i < n && (char.IsLetterOrDigit(sql[i]) || sql[i] == '_' || sql[i] == '$' || sql[i] == '#')) i++;
                    list.Add(new Tok(TokKind.Param, sql.Substring(start + 1, i - start - 1)));
                }
                else if (char.IsLetter(c) || c == '_')
                {
                    while (i < n && (char.IsLetterOrDigit(sql[i]) || sql[i] == '_' || sql[i] == '$' || sql[i] == '#')) i++;
                    list.Add(new Tok(TokKind.Word, sql.Substring(start, i - start)));
                }
                else if (char.IsDigit(c) || (c == '.' && i + 1 < n && char.IsDigit(sql[i + 1])))
                {
                    while (i < n && (char.IsDigit(sql[i]) || sql[i] == '.')) i++;
                    if (i < n && (sql[i] == 'e' || sql[i] == 'E') && i + 1 < n && (char.IsDigit(sql[i + 1]) || sql[i + 1] == '-' || sql[i + 1] == '+'))
                    {
                        i += 2;
                        while (i < n && char.IsDigit(sql[i])) i++;
                    }
                    list.Add(new Tok(TokKind.Number, sql.Substring(start, i - start)));
                }
                else
                {
                    i++;
                    list.Add(new Tok(TokKind.Symbol, c.ToString()));
                }
            }
            return list;
        }

        private static List<Tok> Significant(List<Tok> toks)
        {
            List<Tok> list = new List<Tok>();
            foreach (Tok t in toks) if (t.Kind != TokKind.Space) list.Add(t);
            return list;
        }

        /// <summary>
        /// Splits at commas outside parentheses.
        /// </summary>
        private static List<List<Tok>> SplitTopLevel(List<Tok> toks)
        {
            List<List<Tok>> parts = new List<List<Tok>>();
            List<Tok> current = new List<Tok>();
            int depth = 0;
            foreach (Tok t in toks)
            {
                if (t.IsSym("(")) depth++;
                else if (t.IsSym(")")) depth--;
                if (depth == 0 && t.IsSym(","))
                {
                    parts.Add(current);
                    current = new List<Tok>();
                }
                else current.Add(t);
            }
            parts.Add(current);
            return parts;
        }

        private static string Unquote(Tok t)
        {
            if (t.Kind == TokKind.BracketId) return t.Text.Substring(1, t.Text.Length - 2);
            if (t.Kind == TokKind.QuotedId) return t.Text.Substring(1, t.Text.Length - 2).Replace("\"\"", "\"");
            if (t.Kind == TokKind.Str) return t.Text.Substring(1, t.Text.Length - 2).Replace("''", "'");
            return t.Text;
        }

        private static string Bracket(string name)
        {
            return "[" + name.Replace("]", "") + "]";
        }

        private static string SqlString(string text)
        {
            return "'" + text.Replace("'", "''") + "'";
        }

        #endregion

        #region Statements

        private static Translation Translate(string sql, Session session)
        {
            Translation tr = new Translation();
            List<Tok> toks = Tokenize(sql ?? "");
            List<Tok> sig = Significant(toks);
            // A trailing semicolon ends the statement.
            while (sig.Count > 0 && sig[sig.Count - 1].IsSym(";")) sig.RemoveAt(sig.Count - 1);
            if (sig.Count == 0) return tr;

            if (sig[0].Is("CREATE") || sig[0].Is("ALTER") || sig[0].Is("DROP"))
            {
                tr.ChangesSchema = true;
                if (sig[0].Is("CREATE") && sig.Count > 1 && sig[1].Is("TABLE"))
                    TranslateCreateTable(sig, tr);
                else if (sig[0].Is("ALTER") && sig.Count > 1 && sig[1].Is("TABLE"))
                    TranslateAlterTable(sig, tr, session);
                else if (sig[0].Is("CREATE") && IndexKeywordAt(sig, 1) > 0)
                    TranslateCreateIndex(sig, tr);
                else if (sig[0].Is("DROP") && sig.Count > 2 && sig[1].Is("INDEX"))
                    TranslateDropIndex(sig, tr);
                else
                    tr.Statements.Add(Emit(sig));
                return tr;
            }
            if (sig[0].Is("INSERT")) sig = CompleteInsertColumns(sig, session);
            tr.Statements.Add(Emit(sig));
            return tr;
        }

        /// <summary>
        /// INSERT INTO table VALUES (...) with fewer values than the table has fields fills the
        /// first fields in order and leaves the others to their defaults.
        /// </summary>
        private static List<Tok> CompleteInsertColumns(List<Tok> sig, Session session)
        {
            if (session == null || sig.Count < 6 || !sig[1].Is("INTO") || !sig[2].IsName || !sig[3].Is("VALUES") || !sig[4].IsSym("("))
                return sig;
            int depth = 0, close = -1;
            for (int i = 4; i < sig.Count; i++)
            {
                if (sig[i].IsSym("(")) depth++;
                else if (sig[i].IsSym(")") && --depth == 0) { close = i; break; }
            }
            if (close < 0) return sig;
            int values = SplitTopLevel(sig.GetRange(5, close - 5)).Count;
            string table = RealTableName(session, Unquote(sig[2]));
            if (table == null) return sig;
            List<ColumnInfo> cols = TableColumns(session, table);
            if (values >= cols.Count) return sig;
            List<Tok> list = new List<Tok>(sig.GetRange(0, 3));
            list.Add(new Tok(TokKind.Symbol, "("));
            for (int i = 0; i < values; i++)
            {
                if (i > 0) list.Add(new Tok(TokKind.Symbol, ","));
                list.Add(new Tok(TokKind.BracketId, Bracket(cols[i].Name)));
            }
            list.Add(new Tok(TokKind.Symbol, ")"));
            list.AddRange(sig.GetRange(3, sig.Count - 3));
            return list;
        }

        /// <summary>
        /// Writes tokens back as SQLite text, turning :Name parameters into positional ones and
        /// rewriting TurboDB's literals, keywords and functions on the way.
        /// </summary>
        private static TranslatedStatement Emit(List<Tok> sig)
        {
            TranslatedStatement ts = new TranslatedStatement();
            StringBuilder sb = new StringBuilder();
            EmitInto(sig, sb, ts);
            ts.Sql = sb.ToString().Trim();
            return ts;
        }

        private static void EmitInto(List<Tok> sig, StringBuilder sb, TranslatedStatement ts)
        {
            string limit = null;
            // Closing text to use at the parenthesis depth where a rewritten function ends.
            Stack<KeyValuePair<int, string>> closers = new Stack<KeyValuePair<int, string>>();
            HashSet<int> substringDepths = new HashSet<int>();
            int depth = 0;
            for (int i = 0; i < sig.Count; i++)
            {
                Tok t = sig[i];
                Tok prev = i > 0 ? sig[i - 1] : new Tok(TokKind.Space, "");
                bool nextIsParen = i + 1 < sig.Count && sig[i + 1].IsSym("(");
                string text = t.Text;

                if (t.Kind == TokKind.Param)
                {
                    ts.ParamNames.Add(t.Text);
                    text = "?";
                }
                else if (t.Kind == TokKind.Str)
                {
                    if (prev.Is("FROM") || prev.Is("JOIN"))
                        text = Bracket(TableNameOfFile(Unquote(t)));
                    else
                        text = TranslateDateLiteral(t.Text);
                }
                else if (t.Is("TOP") && i + 1 < sig.Count && sig[i + 1].Kind == TokKind.Number && (prev.Is("SELECT") || prev.Is("DISTINCT")))
                {
                    limit = sig[i + 1].Text;
                    i++;
                    continue;
                }
                else if (t.Is("NOW") || t.Is("TODAY"))
                {
                    text = t.Is("NOW")
                        ? "(strftime('%Y-%m-%d %H:%M:%f','now','localtime'))"
                        : "(date('now','localtime') || ' 00:00:00.000')";
                    if (nextIsParen && i + 2 < sig.Count && sig[i + 2].IsSym(")")) i += 2;
                }
                else if (nextIsParen && (t.Is("YEAR") || t.Is("MONTH") || t.Is("DAY") || t.Is("HOUR") || t.Is("MINUTE") || t.Is("SECOND")))
                {
                    string f = t.Is("YEAR") ? "%Y" : t.Is("MONTH") ? "%m" : t.Is("DAY") ? "%d" : t.Is("HOUR") ? "%H" : t.Is("MINUTE") ? "%M" : "%S";
                    sb.Append(" CAST(strftime('").Append(f).Append("', ");
                    i++;
                    depth++;
                    closers.Push(new KeyValuePair<int, string>(depth, ") AS INTEGER)"));
                    continue;
                }
                else if (nextIsParen && (t.Is("SUBSTRING") || t.Is("SUBSTR")))
                {
                    sb.Append(" substr(");
                    i++;
                    depth++;
                    substringDepths.Add(depth);
                    continue;
                }
                else if ((t.Is("FROM") || t.Is("FOR")) && substringDepths.Contains(depth))
                {
                    text = ",";
                }
                else if (t.IsSym("("))
                {
                    depth++;
                }
                else if (t.IsSym(")"))
                {
                    substringDepths.Remove(depth);
                    if (closers.Count > 0 && closers.Peek().Key == depth)
                        text = closers.Pop().Value;
                    depth--;
                }

                if (sb.Length > 0 && NeedsSpace(sb[sb.Length - 1], text)) sb.Append(' ');
                sb.Append(text);
            }
            if (limit != null) sb.Append(" LIMIT ").Append(limit);
        }

        private static bool NeedsSpace(char last, string next)
        {
            if (next.Length == 0) return false;
            char first = next[0];
            if (last == '(' || first == ')' || first == ',' || last == '.' || first == '.') return false;
            // Operators of two characters (<>, <=, >=, !=, ||) stay together.
            const string operators = "<>=!|";
            if (operators.IndexOf(last) >= 0 && operators.IndexOf(first) >= 0) return false;
            return true;
        }

        private static string TableNameOfFile(string file)
        {
            string name = file.Replace('\\', '/');
            int slash = name.LastIndexOf('/');
            if (slash >= 0) name = name.Substring(slash + 1);
            int dot = name.LastIndexOf('.');
            return dot > 0 ? name.Substring(0, dot) : name;
        }

        private static readonly Regex UsDate = new Regex(@"^'(\d{1,2})/(\d{1,2})/(\d{4})(?:\s+(\d{1,2}):(\d{2})(?::(\d{2})(?:\.(\d{1,3}))?)?)?'$");
        private static readonly Regex EuDate = new Regex(@"^'(\d{1,2})\.(\d{1,2})\.(\d{4})(?:\s+(\d{1,2}):(\d{2})(?::(\d{2})(?:\.(\d{1,3}))?)?)?'$");
        private static readonly Regex IsoDate = new Regex(@"^'(\d{4})-(\d{2})-(\d{2})(?:[ T](\d{2}):(\d{2})(?::(\d{2})(?:\.(\d{1,3}))?)?)?'$");

        /// <summary>
        /// Date literals ('mm/dd/yyyy', 'dd.mm.yyyy', 'yyyy-mm-dd', each with an optional time)
        /// become the stored date form. Other literals stay as they are.
        /// </summary>
        private static string TranslateDateLiteral(string literal)
        {
            Match m;
            int year, month, day;
            if ((m = UsDate.Match(literal)).Success)
            {
                month = int.Parse(m.Groups[1].Value, Inv); day = int.Parse(m.Groups[2].Value, Inv); year = int.Parse(m.Groups[3].Value, Inv);
            }
            else if ((m = EuDate.Match(literal)).Success)
            {
                day = int.Parse(m.Groups[1].Value, Inv); month = int.Parse(m.Groups[2].Value, Inv); year = int.Parse(m.Groups[3].Value, Inv);
            }
            else if ((m = IsoDate.Match(literal)).Success)
            {
                year = int.Parse(m.Groups[1].Value, Inv); month = int.Parse(m.Groups[2].Value, Inv); day = int.Parse(m.Groups[3].Value, Inv);
            }
            else return literal;
            if (month < 1 || month > 12 || day < 1 || day > DateTime.DaysInMonth(year, month)) return literal;
            int hour = m.Groups[4].Success ? int.Parse(m.Groups[4].Value, Inv) : 0;
            int minute = m.Groups[5].Success ? int.Parse(m.Groups[5].Value, Inv) : 0;
            int second = m.Groups[6].Success ? int.Parse(m.Groups[6].Value, Inv) : 0;
            int ms = m.Groups[7].Success ? int.Parse(m.Groups[7].Value.PadRight(3, '0'), Inv) : 0;
            if (hour > 23 || minute > 59 || second > 59) return literal;
            return "'" + new DateTime(year, month, day, hour, minute, second, ms).ToString(StoredDateTimeFormat, Inv) + "'";
        }

        #endregion

        #region Data definition

        /// <summary>
        /// Drops a table password clause: ENCRYPTION [method] [PASSWORD 'text'] or PASSWORD 'text'.
        /// Passwords are accepted as given and not kept.
        /// </summary>
        private static List<Tok> RemovePasswordClauses(List<Tok> sig)
        {
            List<Tok> list = new List<Tok>();
            for (int i = 0; i < sig.Count; i++)
            {
                if (sig[i].Is("ENCRYPTION"))
                {
                    if (i + 1 < sig.Count && (sig[i + 1].Kind == TokKind.Word || sig[i + 1].Kind == TokKind.Str) && !sig[i + 1].Is("PASSWORD") && !IsAlterOperation(sig[i + 1]))
                        i++;
                    if (i + 2 < sig.Count && sig[i + 1].Is("PASSWORD") && sig[i + 2].Kind == TokKind.Str)
                        i += 2;
                    continue;
                }
                if (sig[i].Is("PASSWORD") && i + 1 < sig.Count && sig[i + 1].Kind == TokKind.Str)
                {
                    i++;
                    continue;
                }
                list.Add(sig[i]);
            }
            return list;
        }

        private static bool IsAlterOperation(Tok t)
        {
            return t.Is("ADD") || t.Is("DROP") || t.Is("MODIFY") || t.Is("ALTER") || t.Is("RENAME");
        }

        private static bool IsConstraintStart(Tok t)
        {
            return t.Is("PRIMARY") || t.Is("CONSTRAINT") || t.Is("UNIQUE") || t.Is("FOREIGN") || t.Is("CHECK");
        }

        private static void TranslateCreateTable(List<Tok> sig, Translation tr)
        {
            List<Tok> all = RemovePasswordClauses(sig);
            int open = -1;
            for (int i = 0; i < all.Count; i++)
                if (all[i].IsSym("(")) { open = i; break; }
            if (open < 0)
            {
                tr.Statements.Add(Emit(all));
                return;
            }
            int depth = 0, close = -1;
            for (int i = open; i < all.Count; i++)
            {
                if (all[i].IsSym("(")) depth++;
                else if (all[i].IsSym(")") && --depth == 0) { close = i; break; }
            }
            if (close < 0) throw new EngineException(ErrStatement, ReasonSyntax, "Missing ) in CREATE TABLE");

            List<List<Tok>> items = SplitTopLevel(all.GetRange(open + 1, close - open - 1));
            string autoIncColumn = null;
            foreach (List<Tok> item in items)
                if (item.Count > 1 && !IsConstraintStart(item[0]) && item[1].Is("AUTOINC")) autoIncColumn = Unquote(item[0]);

            TranslatedStatement ts = new TranslatedStatement();
            StringBuilder sb = new StringBuilder();
            EmitInto(all.GetRange(0, open), sb, ts);
            sb.Append(" (");
            bool first = true;
            foreach (List<Tok> item in items)
            {
                if (item.Count == 0) continue;
                // The AUTOINC column is SQLite's key already; a PRIMARY KEY naming only it is dropped.
                if (autoIncColumn != null && item[0].Is("PRIMARY"))
                {
                    List<Tok> s = item.FindAll(x => x.IsName && !x.Is("PRIMARY") && !x.Is("KEY"));
                    if (s.Count == 1 && string.Compare(Unquote(s[0]), autoIncColumn, StringComparison.OrdinalIgnoreCase) == 0) continue;
                }
                if (!first) sb.Append(", ");
                first = false;
                if (IsConstraintStart(item[0])) EmitInto(item, sb, ts);
                else EmitColumnDefinition(item, sb, ts, false);
            }
            sb.Append(")");
            if (close + 1 < all.Count)
                EmitInto(all.GetRange(close + 1, all.Count - close - 1), sb, ts);
            ts.Sql = sb.ToString().Trim();
            tr.Statements.Add(ts);
        }

        /// <summary>
        /// A column definition: name, TurboDB type (turned into the SQLite declared type the
        /// engine reads back) and the rest as written.
        /// </summary>
        private static void EmitColumnDefinition(List<Tok> item, StringBuilder sb, TranslatedStatement ts, bool forAlter)
        {
            if (sb.Length > 0 && sb[sb.Length - 1] != '(' && sb[sb.Length - 1] != ' ') sb.Append(' ');
            sb.Append(Bracket(Unquote(item[0])));
            int i = 1;
            if (i < item.Count && item[i].Kind == TokKind.Word && !item[i].Is("NOT") && !item[i].Is("NULL") && !item[i].Is("DEFAULT") && !IsConstraintStart(item[i]))
            {
                string type = item[i].Text.ToUpperInvariant();
                i++;
                if (type == "DOUBLE" && i < item.Count && item[i].Is("PRECISION")) i++;
                if ((type == "TIME") && i < item.Count && item[i].Is("PRECISION")) i++;
                string args = null;
                if (i < item.Count && item[i].IsSym("("))
                {
                    int depth = 0, j = i;
                    StringBuilder a = new StringBuilder();
                    for (; j < item.Count; j++)
                    {
                        if (item[j].IsSym("(")) depth++;
                        else if (item[j].IsSym(")") && --depth == 0) break;
                        else if (depth >= 1 && !(depth == 1 && item[j].IsSym("("))) a.Append(item[j].Text);
                    }
                    args = a.ToString();
                    i = j + 1;
                }
                sb.Append(' ').Append(SqliteColumnType(type, args, forAlter));
            }
            List<Tok> rest = item.GetRange(Math.Min(i, item.Count), item.Count - Math.Min(i, item.Count));
            if (forAlter)
            {
                // SQLite adds a NOT NULL column only with a default.
                bool hasDefault = rest.Exists(x => x.Is("DEFAULT"));
                if (!hasDefault)
                {
                    for (int k = 0; k + 1 < rest.Count; k++)
                        if (rest[k].Is("NOT") && rest[k + 1].Is("NULL")) { rest.RemoveRange(k, 2); break; }
                }
            }
            if (rest.Count > 0)
            {
                sb.Append(' ');
                EmitInto(rest, sb, ts);
            }
        }

        private static string SqliteColumnType(string type, string args, bool forAlter)
        {
            string len = args;
            switch (type)
            {
                case "AUTOINC":
                    return forAlter ? "INTEGER" : "INTEGER PRIMARY KEY AUTOINCREMENT";
                case "CHAR":
                case "VARCHAR":
                case "STRING":
                case "ALPHANUMERIC":
                case "CHARACTER":
                    return len != null ? "CHAR(" + len + ")" : "CHAR(255)";
                case "TEXT":
                    return len != null ? "CHAR(" + len + ")" : "LONGVARCHAR";
                case "WCHAR":
                case "NCHAR":
                case "NVARCHAR":
                case "WIDESTRING":
                    return len != null ? "WCHAR(" + len + ")" : "WCHAR(255)";
                case "MEMO":
                case "LONGVARCHAR":
                case "CLOB":
                    return "LONGVARCHAR";
                case "WIDEMEMO":
                case "LONGVARWCHAR":
                case "NCLOB":
                case "NTEXT":
                    return "LONGVARWCHAR";
                case "BLOB":
                case "LONGVARBINARY":
                case "VARBINARY":
                case "BINARY":
                case "IMAGE":
                case "GRAPHIC":
                    return "BLOB";
                case "BYTE":
                case "TINYINT":
                    return "TINYINT";
                case "SMALLINT":
                case "SHORT":
                    return "SMALLINT";
                case "INTEGER":
                case "INT":
                case "LONGINT":
                    return "INTEGER";
                case "BIGINT":
                case "LARGEINT":
                case "INT64":
                    return "BIGINT";
                case "FLOAT":
                case "DOUBLE":
                case "REAL":
                case "NUMERIC":
                case "DECIMAL":
                case "CURRENCY":
                case "MONEY":
                    return "DOUBLE";
                case "BOOLEAN":
                case "BOOL":
                case "BIT":
                case "LOGICAL":
                    return "BOOLEAN";
                case "DATE":
                    return "DATE";
                case "TIME":
                    return "TIME";
                case "TIMESTAMP":
                case "DATETIME":
                    return "TIMESTAMP";
                case "GUID":
                case "UNIQUEIDENTIFIER":
                    return "GUID";
                case "ENUM":
                    return "CHAR(255)";
                case "LINK":
                    return "INTEGER";
                case "RELATION":
                    return "LONGVARCHAR";
                default:
                    return args != null ? type + "(" + args + ")" : type;
            }
        }

        /// <summary>
        /// ALTER TABLE with a list of operations becomes one SQLite statement per operation.
        /// MODIFY (changing a column's type) rewrites the column's declared type, which SQLite
        /// keeps only in the table's CREATE TABLE text (the field's length is read from it); a
        /// statement left with no operation does nothing.
        /// </summary>
        private static void TranslateAlterTable(List<Tok> sig, Translation tr, Session session)
        {
            List<Tok> all = RemovePasswordClauses(sig);
            if (all.Count < 3) throw new EngineException(ErrStatement, ReasonSyntax, "ALTER TABLE needs a table name");
            string table = Bracket(Unquote(all[2]));
            List<Tok> ops = all.GetRange(3, all.Count - 3);
            if (ops.Count == 0) return;
            // "ADD a INTEGER, b CHAR(2)" carries on the ADD of the item before.
            string lastOp = null;
            foreach (List<Tok> item in SplitTopLevel(ops))
            {
                if (item.Count == 0) continue;
                int i = 0;
                string op;
                if (IsAlterOperation(item[0]))
                {
                    op = item[0].Text.ToUpperInvariant();
                    i = 1;
                }
                else if (lastOp != null) op = lastOp;
                else throw new EngineException(ErrStatement, ReasonSyntax, "Unknown ALTER TABLE operation " + item[0].Text);
                lastOp = op;
                if (i < item.Count && item[i].Is("COLUMN")) i++;
                List<Tok> rest = item.GetRange(i, item.Count - i);
                if (rest.Count == 0) throw new EngineException(ErrStatement, ReasonSyntax, "ALTER TABLE " + op + " needs a column");
                TranslatedStatement ts = new TranslatedStatement();
                StringBuilder sb = new StringBuilder("ALTER TABLE " + table + " ");
                switch (op)
                {
                    case "ADD":
                        sb.Append("ADD COLUMN");
                        EmitColumnDefinition(rest, sb, ts, true);
                        break;
                    case "DROP":
                        sb.Append("DROP COLUMN ").Append(Bracket(Unquote(rest[0])));
                        break;
                    case "RENAME":
                        if (rest[0].Is("TO")) sb.Append("RENAME TO ").Append(Bracket(Unquote(rest[1])));
                        else if (rest.Count >= 3 && rest[1].Is("TO")) sb.Append("RENAME COLUMN ").Append(Bracket(Unquote(rest[0]))).Append(" TO ").Append(Bracket(Unquote(rest[2])));
                        else throw new EngineException(ErrStatement, ReasonSyntax, "RENAME needs TO");
                        break;
                    case "MODIFY":
                        ModifyColumnType(session, table, rest, tr);
                        continue;
                    default:
                        continue;
                }
                ts.Sql = sb.ToString();
                tr.Statements.Add(ts);
            }
        }

        /// <summary>
        /// The column's type in the table's CREATE TABLE text becomes the new one, as SQLite's
        /// documentation gives it for a change that leaves the stored rows as they are: schema
        /// editing on, the text changed, the schema version raised, schema editing off.
        /// </summary>
        private static void ModifyColumnType(Session session, string table, List<Tok> rest, Translation tr)
        {
            StringBuilder def = new StringBuilder();
            EmitColumnDefinition(rest, def, new TranslatedStatement(), false);
            string column = Bracket(Unquote(rest[0]));
            string name = RealTableName(session, table);
            if (name == null) throw new EngineException(ErrExecute, ReasonUnknownTable, "Unknown table " + table);
            string create = QueryStrings(session, "SELECT sql FROM sqlite_master WHERE type = 'table' AND name = " + SqlString(name), 0)[0];
            create = Regex.Replace(create, @"(?<=[(,]\s*" + Regex.Escape(column) + @"\s+)\w+(\s*\([^)]*\))?", def.ToString().Substring(column.Length).Trim(), RegexOptions.IgnoreCase);
            long version = Convert.ToInt64(QueryStrings(session, "PRAGMA schema_version", 0)[0], CultureInfo.InvariantCulture);
            foreach (string sql in new[] { "SAVEPOINT modify_column", "PRAGMA writable_schema = ON",
                "UPDATE sqlite_master SET sql = " + SqlString(create) + " WHERE type = 'table' AND name = " + SqlString(name),
                "PRAGMA schema_version = " + (version + 1).ToString(CultureInfo.InvariantCulture), "PRAGMA writable_schema = OFF", "RELEASE modify_column" })
                tr.Statements.Add(new TranslatedStatement { Sql = sql });
        }

        private static int IndexKeywordAt(List<Tok> sig, int i)
        {
            if (i < sig.Count && sig[i].Is("INDEX")) return i;
            if (i + 1 < sig.Count && sig[i].Is("UNIQUE") && sig[i + 1].Is("INDEX")) return i + 1;
            return -1;
        }

        /// <summary>
        /// Index names belong to their table in TurboDB but to the database in SQLite, so an
        /// index is stored as "table!name".
        /// </summary>
        private static void TranslateCreateIndex(List<Tok> sig, Translation tr)
        {
            int ix = IndexKeywordAt(sig, 1);
            if (ix + 3 >= sig.Count || !sig[ix + 2].Is("ON"))
                throw new EngineException(ErrStatement, ReasonSyntax, "CREATE INDEX needs name ON table");
            string name = Unquote(sig[ix + 1]);
            string table = Unquote(sig[ix + 3]);
            List<Tok> list = new List<Tok>(sig);
            list[ix + 1] = new Tok(TokKind.BracketId, Bracket(InternalIndexName(table, name)));
            tr.Statements.Add(Emit(list));
        }

        private static void TranslateDropIndex(List<Tok> sig, Translation tr)
        {
            // DROP INDEX table.name, or DROP INDEX name ON table.
            string table, name;
            if (sig.Count >= 5 && sig[3].IsSym("."))
            {
                table = Unquote(sig[2]);
                name = Unquote(sig[4]);
            }
            else if (sig.Count >= 5 && sig[3].Is("ON"))
            {
                name = Unquote(sig[2]);
                table = Unquote(sig[4]);
            }
            else
            {
                tr.Statements.Add(Emit(sig));
                return;
            }
            tr.Statements.Add(new TranslatedStatement { Sql = "DROP INDEX " + Bracket(InternalIndexName(table, name)) });
        }

        private static string InternalIndexName(string table, string name)
        {
            return table + "!" + name;
        }

        private static string ExternalIndexName(string table, string sqliteName)
        {
            string prefix = table + "!";
            return sqliteName.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) ? sqliteName.Substring(prefix.Length) : sqliteName;
        }

        #endregion
    }
}
