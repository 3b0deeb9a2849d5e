// Stands in for the native TurboDB engine (sessions, statements, table cursors, relations and
// record buffers) that the FenviRia.TurboDB provider calls. It does the real work on SQLite
// through Mono.Data.Sqlite: a database is one SQLite file at the connection's data source.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Text;
using Mono.Data.Sqlite;

namespace FenviRia.TurboDB
{
    internal static partial class TurboDBEngine
    {
        #region Types shared with the provider

        internal enum DBFType
        {
            ftp_string = 1,
            ftp_short = 2,
            ftp_float = 3,
            ftp_byte = 4,
            ftp_logical = 5,
            ftp_date = 6,
            ftp_ansi_memo = 7,
            ftp_blob = 8,
            ftp_unique_int = 9,
            ftp_bits = 10,
            ftp_baseref = 11,
            ftp_combit = 12,
            ftp_time = 13,
            ftp_longint_new = 14,
            ftp_timestamp = 15,
            ftp_wide_string = 16,
            ftp_unicode_memo = 17,
            ftp_int64 = 18,
            ftp_guid = 19,
            ftp_enum = 20,
            ftp_link = 21,
            ftp_relation = 22
        }

        /// <summary>
        /// ftp_undefined: the field carries a defined/null flag in the record buffer.
        /// ftp_empty_not_null: the field may hold null.
        /// </summary>
        [Flags]
        internal enum FieldOption
        {
            ftp_undefined = 1,
            ftp_empty_not_null = 2
        }

        internal struct FieldSpec
        {
            public string Name;
            /// <summary>1-based field number.</summary>
            public short No;
            public int FldType;
            /// <summary>Length of string fields, precision of float and time fields.</summary>
            public int Param;
            public int Options;
            public int InternalPosition;
            public int InternalSize;
        }

        internal struct TdbTableInfo
        {
            public short Level;
            public int FieldCount;
        }

        #endregion

        #region Error codes

        // Results of failed calls (ErrorCode) and their causes (ReasonCode). The pairs the
        // program tests: -60/-30 key violation, -60/-14 table exists, -60/-71 column exists,
        // -60/-72 index exists, -60/-3 unknown column, -60/-23 unknown table, -59/-56 unknown
        // index, -60/-105 database busy, -60/-115 table locked.
        internal const short ErrInvalidHandle = -1;
        internal const short ErrFileNotFound = -2;
        internal const short ErrFileExists = -4;
        internal const short ErrIndex = -59;
        internal const short ErrExecute = -60;
        internal const short ErrStatement = -64;
        internal const short ErrPosition = -80;

        internal const short ReasonNone = 0;
        internal const short ReasonUnknownColumn = -3;
        internal const short ReasonTableExists = -14;
        internal const short ReasonUnknownTable = -23;
        internal const short ReasonKeyViolation = -30;
        internal const short ReasonUnknownIndex = -56;
        internal const short ReasonColumnExists = -71;
        internal const short ReasonIndexExists = -72;
        internal const short ReasonBusy = -105;
        internal const short ReasonLocked = -115;
        internal const short ReasonSyntax = -1;
        internal const short ReasonUnknownParameter = -9;

        #endregion

        #region Handles

        private sealed class Session
        {
            public SqliteConnection Conn;
            public string Path;
            public int LastReason;
            public string LastMessage = "";
            public SqliteTransaction Transaction;
            public readonly Dictionary<string, short> Relations = new Dictionary<string, short>(StringComparer.OrdinalIgnoreCase);
        }

        private sealed class Relation
        {
            public Session Sess;
            public string Name;
        }

        private sealed class Param
        {
            public string Name;
            public int Type;
            public string Value = "";
            public int Length = -1;
        }

        private sealed class Statement
        {
            public Session Sess;
            public string Text = "";
            public readonly List<Param> Params = new List<Param>();
            public Translation Prepared;
            public Table Result;
        }

        private sealed class Column
        {
            public string Name;
            public int Type;
            public int Param;
            public int Options;
            public int Pos;
            public int Size;
            public string BaseTable = "";
            public string BaseColumn = "";
            public string[] EnumValues;
        }

        private sealed class Table
        {
            public Session Sess;
            public short Rltn;
            public string BaseTable;
            public Column[] Cols;
            public List<object[]> Rows;
            /// <summary>Current row, -1 before the first.</summary>
            public int Pos = -1;
            public int RecordSize;
            public object PendingBlob;
        }

        private static readonly object sync = new object();
        private static readonly Dictionary<short, object> objects = new Dictionary<short, object>();
        private static short lastHandle;

        private static short NewHandle(object o)
        {
            lock (sync)
            {
                for (int tries = 0; tries < short.MaxValue; tries++)
                {
                    lastHandle = lastHandle >= short.MaxValue - 1 ? (short)1 : (short)(lastHandle + 1);
                    if (!objects.ContainsKey(lastHandle))
                    {
                        objects[lastHandle] = o;
                        return lastHandle;
                    }
                }
            }
            throw new InvalidOperationException("Out of engine handles");
        }

        private static T Get<T>(short handle) where T : class
        {
            lock (sync)
            {
                object o;
                return objects.TryGetValue(handle, out o) ? o as T : null;
            }
        }

        private static void Free(short handle)
        {
            lock (sync) objects.Remove(handle);
        }

        private static short Fail(Session s, short error, int reason, string message)
        {
            if (s != null)
            {
                s.LastReason = reason;
                s.LastMessage = message;
            }
            return error;
        }

        /// <summary>
        /// Turns an exception from SQLite or from the engine's own checks into an error result,
        /// keeping the reason and text in the session.
        /// </summary>
        private static short Fail(Session s, Exception ex)
        {
            string msg = ex.Message ?? "";
            string m = msg.ToLowerInvariant();
            short error = ErrStatement;
            int reason = ReasonSyntax;
            if (ex is EngineException)
            {
                error = ((EngineException)ex).Error;
                reason = ((EngineException)ex).Reason;
            }
            else if (m.Contains("unique constraint") || m.Contains("is not unique") || m.Contains("primary key must be unique"))
            {
                error = ErrExecute; reason = ReasonKeyViolation;
            }
            else if (m.Contains("duplicate column name"))
            {
                error = ErrExecute; reason = ReasonColumnExists;
            }
            else if (m.Contains("already exists"))
            {
                error = ErrExecute;
                reason = m.Contains("index") ? ReasonIndexExists : ReasonTableExists;
            }
            else if (m.Contains("no such column"))
            {
                error = ErrExecute; reason = ReasonUnknownColumn;
            }
            else if (m.Contains("no such table"))
            {
                error = ErrExecute; reason = ReasonUnknownTable;
            }
            else if (m.Contains("no such index"))
            {
                error = ErrIndex; reason = ReasonUnknownIndex;
            }
            else if (m.Contains("table is locked"))
            {
                error = ErrExecute; reason = ReasonLocked;
            }
            else if (m.Contains("database is locked") || m.Contains("busy"))
            {
                error = ErrExecute; reason = ReasonBusy;
            }
            else if (m.Contains("constraint"))
            {
                error = ErrExecute; reason = ReasonKeyViolation;
            }
            return Fail(s, error, reason, msg.Replace("\r", " ").Replace("\n", " ").Trim());
        }

        private sealed class EngineException : Exception
        {
            public readonly short Error;
            public readonly int Reason;

            public EngineException(short error, int reason, string message) : base(message)
            {
                Error = error;
                Reason = reason;
            }
        }

        /// <summary>
        /// The reason and text of the last failed call of a session.
        /// </summary>
        internal static bool TdbGetLastError(short sessionHdl, out int reason, out string message)
        {
            Session s = Get<Session>(sessionHdl);
            if (s == null)
            {
                reason = 0;
                message = "";
                return false;
            }
            reason = s.LastReason;
            message = s.LastMessage;
            return true;
        }

        internal static string GetEngineVersion()
        {
            return "TurboDB engine on SQLite " + SqliteConnection.SQLiteVersion;
        }

        #endregion

        #region Sessions

        internal static short TdbSessCreate()
        {
            return NewHandle(new Session());
        }

        internal static void TdbSessDelete(short sessionHdl)
        {
            Session s = Get<Session>(sessionHdl);
            if (s == null) return;
            foreach (short r in s.Relations.Values) Free(r);
            s.Relations.Clear();
            if (s.Transaction != null)
            {
                try { s.Transaction.Rollback(); } catch (Exception) { }
                s.Transaction = null;
            }
            if (s.Conn != null)
            {
                s.Conn.Close();
                s.Conn.Dispose();
                s.Conn = null;
            }
            Free(sessionHdl);
        }

        /// <summary>
        /// Opens the database file. Backslashes in the path are taken as folder separators, and
        /// a path that does not match in case is looked up without regard to case.
        /// </summary>
        internal static short TdbSessOpenDatabase(short sessionHdl, string path, bool exclusive, bool readOnly, bool secureFlush, int cacheSize)
        {
            Session s = Get<Session>(sessionHdl);
            if (s == null) return ErrInvalidHandle;
            string file = ResolvePath(path);
            if (!File.Exists(file))
                return Fail(s, ErrFileNotFound, ErrFileNotFound, "Database file not found: " + path);
            try
            {
                SqliteConnection conn = new SqliteConnection("Data Source=" + file + ";FailIfMissing=True" + (readOnly ? ";Read Only=True" : ""));
                conn.Open();
                s.Conn = conn;
                s.Path = file;
                Exec(s, "PRAGMA busy_timeout = 10000");
                if (exclusive) Exec(s, "PRAGMA locking_mode = EXCLUSIVE");
                Exec(s, secureFlush ? "PRAGMA synchronous = FULL" : "PRAGMA synchronous = NORMAL");
                if (cacheSize > 0) Exec(s, "PRAGMA cache_size = -" + cacheSize.ToString(CultureInfo.InvariantCulture));
                // Reading the catalog tells a database file from any other file.
                Exec(s, "SELECT COUNT(*) FROM sqlite_master");
                return 0;
            }
            catch (Exception ex)
            {
                if (s.Conn != null)
                {
                    s.Conn.Dispose();
                    s.Conn = null;
                }
                return Fail(s, ex);
            }
        }

        internal static short TdbSessCreateDatabase(short sessionHdl, string path)
        {
            Session s = Get<Session>(sessionHdl);
            if (s == null) return ErrInvalidHandle;
            string file = ResolvePath(path);
            if (File.Exists(file))
                return Fail(s, ErrFileExists, ErrFileExists, "Database file already exists: " + path);
            try
            {
                using (SqliteConnection conn = new SqliteConnection("Data Source=" + file))
                {
                    conn.Open();
                    using (SqliteCommand cmd = conn.CreateCommand())
                    {
                        cmd.CommandText = "PRAGMA user_version = 1";
                        cmd.ExecuteNonQuery();
                    }
                }
                return 0;
            }
            catch (Exception ex)
            {
                return Fail(s, ex);
            }
        }

        internal static short TdbSessCompress(short sessionHdl)
        {
            Session s = Get<Session>(sessionHdl);
            if (s == null || s.Conn == null) return ErrInvalidHandle;
            try
            {
                Exec(s, "VACUUM");
                return 0;
            }
            catch (Exception ex)
            {
                return Fail(s, ex);
            }
        }

        internal static short TdbSessGetTableNames(short sessionHdl, out string[] names)
        {
            names = new string[0];
            Session s = Get<Session>(sessionHdl);
            if (s == null || s.Conn == null) return ErrInvalidHandle;
            try
            {
                names = QueryStrings(s, "SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite\\_%' ESCAPE '\\' ORDER BY name", 0).ToArray();
                return (short)Math.Min(names.Length, short.MaxValue);
            }
            catch (Exception ex)
            {
                return Fail(s, ex);
            }
        }

        internal static short TdbSessStartTransaction(short sessionHdl)
        {
            Session s = Get<Session>(sessionHdl);
            if (s == null || s.Conn == null) return ErrInvalidHandle;
            if (s.Transaction != null) return Fail(s, ErrExecute, ReasonNone, "A transaction is already running");
            try
            {
                s.Transaction = s.Conn.BeginTransaction();
                return 0;
            }
            catch (Exception ex)
            {
                return Fail(s, ex);
            }
        }

        internal static short TdbSessCommit(short sessionHdl)
        {
            return EndTransaction(sessionHdl, true);
        }

        internal static short TdbSessRollback(short sessionHdl)
        {
            return EndTransaction(sessionHdl, false);
        }

        private static short EndTransaction(short sessionHdl, bool commit)
        {
            Session s = Get<Session>(sessionHdl);
            if (s == null || s.Conn == null) return ErrInvalidHandle;
            if (s.Transaction == null) return Fail(s, ErrExecute, ReasonNone, "No transaction is running");
            try
            {
                if (commit) s.Transaction.Commit(); else s.Transaction.Rollback();
                return 0;
            }
            catch (Exception ex)
            {
                return Fail(s, ex);
            }
            finally
            {
                s.Transaction = null;
            }
        }

        /// <summary>
        /// The relation handle of a table, or a negative result when the database has no such
        /// table.
        /// </summary>
        internal static short TdbSessFindRltnHdl(short sessionHdl, string tableName)
        {
            Session s = Get<Session>(sessionHdl);
            if (s == null || s.Conn == null) return ErrInvalidHandle;
            try
            {
                string name = RealTableName(s, tableName);
                if (name == null) return Fail(s, ErrExecute, ReasonUnknownTable, "Unknown table " + tableName);
                short h;
                if (s.Relations.TryGetValue(name, out h)) return h;
                h = NewHandle(new Relation { Sess = s, Name = name });
                s.Relations[name] = h;
                return h;
            }
            catch (Exception ex)
            {
                return Fail(s, ex);
            }
        }

        /// <summary>
        /// Opens a table of the session. Passwords of protected tables are accepted as given.
        /// </summary>
        internal static short TdbSessOpenTable(short sessionHdl, string tableName, string password, ushort flags)
        {
            return TdbSessFindRltnHdl(sessionHdl, tableName);
        }

        #endregion

        #region Statements

        internal static short TdbSessCreateStatement(short sessionHdl)
        {
            Session s = Get<Session>(sessionHdl);
            if (s == null || s.Conn == null) return ErrInvalidHandle;
            return NewHandle(new Statement { Sess = s });
        }

        internal static short TdbStmtSetSQLText(short stmtHdl, string sqlText)
        {
            Statement st = Get<Statement>(stmtHdl);
            if (st == null) return ErrInvalidHandle;
            st.Text = sqlText ?? "";
            st.Prepared = null;
            return 0;
        }

        internal static short TdbStmtAddParam(short stmtHdl, string name, int engineType)
        {
            Statement st = Get<Statement>(stmtHdl);
            if (st == null) return ErrInvalidHandle;
            st.Params.Add(new Param { Name = (name ?? "").TrimStart(':'), Type = engineType });
            return 0;
        }

        /// <summary>
        /// Translates the statement. Every parameter it names must have been added before.
        /// </summary>
        internal static short TdbStmtPrepare(short stmtHdl)
        {
            Statement st = Get<Statement>(stmtHdl);
            if (st == null) return ErrInvalidHandle;
            try
            {
                Translation tr = Translate(st.Text, st.Sess);
                foreach (TranslatedStatement ts in tr.Statements)
                    foreach (string name in ts.ParamNames)
                        if (FindParam(st, name) == null)
                            throw new EngineException(ErrStatement, ReasonUnknownParameter, "Unknown parameter :" + name);
                st.Prepared = tr;
                return 0;
            }
            catch (Exception ex)
            {
                return Fail(st.Sess, ex);
            }
        }

        internal static short TdbStmtUnprepare(short stmtHdl)
        {
            Statement st = Get<Statement>(stmtHdl);
            if (st == null) return ErrInvalidHandle;
            st.Prepared = null;
            return 0;
        }

        internal static void TdbStmtDelete(short stmtHdl)
        {
            Free(stmtHdl);
        }

        private static Param FindParam(Statement st, string name)
        {
            foreach (Param p in st.Params)
                if (string.Compare(p.Name, name, StringComparison.OrdinalIgnoreCase) == 0) return p;
            return null;
        }

        /// <summary>
        /// Sets a parameter's value as the provider's string form; a length of -1 means null.
        /// </summary>
        internal static short TdbStmtSetParam(short stmtHdl, string name, string value, int length)
        {
            Statement st = Get<Statement>(stmtHdl);
            if (st == null) return ErrInvalidHandle;
            Param p = FindParam(st, (name ?? "").TrimStart(':'));
            if (p == null) return Fail(st.Sess, ErrStatement, ReasonUnknownParameter, "Unknown parameter :" + name);
            p.Value = value ?? "";
            p.Length = length;
            return 0;
        }

        /// <summary>
        /// Runs the statement. A query keeps its rows as the statement's result set. Returns the
        /// number of rows inserted, changed or deleted (0 for queries and other statements).
        /// </summary>
        internal static int TdbStmtExecute(short stmtHdl, int mode)
        {
            Statement st = Get<Statement>(stmtHdl);
            if (st == null) return ErrInvalidHandle;
            Session s = st.Sess;
            if (s.Conn == null) return Fail(s, ErrInvalidHandle, ReasonNone, "The database is closed");
            st.Result = null;
            try
            {
                Translation tr = st.Prepared ?? Translate(st.Text, s);
                int affected = 0;
                foreach (TranslatedStatement ts in tr.Statements)
                {
                    using (SqliteCommand cmd = s.Conn.CreateCommand())
                    {
                        cmd.CommandText = ts.Sql;
                        if (s.Transaction != null) cmd.Transaction = s.Transaction;
                        foreach (string name in ts.ParamNames)
                        {
                            Param p = FindParam(st, name);
                            if (p == null) throw new EngineException(ErrStatement, ReasonUnknownParameter, "Unknown parameter :" + name);
                            cmd.Parameters.Add(new SqliteParameter { Value = BindValue(p) });
                        }
                        using (SqliteDataReader reader = cmd.ExecuteReader())
                        {
                            if (reader.FieldCount > 0)
                            {
                                st.Result = Materialize(s, reader, null);
                            }
                            else
                            {
                                reader.Close();
                                if (reader.RecordsAffected > 0) affected += reader.RecordsAffected;
                                if (reader.RecordsAffected == 1) st.Result = InsertedRecord(s, ts.Sql) ?? st.Result;
                            }
                        }
                    }
                }
                if (tr.ChangesSchema) ClearSchemaCache(s);
                return affected;
            }
            catch (Exception ex)
            {
                return Fail(s, ex);
            }
        }

        /// <summary>
        /// Hands the statement's result set over as a table handle of its own, which outlives
        /// the statement. 0 when the statement returned no rows.
        /// </summary>
        internal static short TdbStmtCreateResultTableHdl(short stmtHdl)
        {
            Statement st = Get<Statement>(stmtHdl);
            if (st == null) return ErrInvalidHandle;
            if (st.Result == null) return 0;
            Table t = st.Result;
            st.Result = null;
            return NewHandle(t);
        }

        #endregion

        #region Tables

        /// <summary>
        /// Opens a cursor over all the records of a table.
        /// </summary>
        internal static short TdbTableCreate(short rltnHdl, string cursorName)
        {
            Relation r = Get<Relation>(rltnHdl);
            if (r == null) return ErrInvalidHandle;
            Session s = r.Sess;
            try
            {
                using (SqliteCommand cmd = s.Conn.CreateCommand())
                {
                    cmd.CommandText = "SELECT * FROM " + QuoteName(r.Name);
                    if (s.Transaction != null) cmd.Transaction = s.Transaction;
                    using (SqliteDataReader reader = cmd.ExecuteReader())
                    {
                        Table t = Materialize(s, reader, r.Name);
                        t.Rltn = rltnHdl;
                        t.BaseTable = r.Name;
                        return NewHandle(t);
                    }
                }
            }
            catch (Exception ex)
            {
                return Fail(s, ex);
            }
        }

        internal static void TdbTableDelete(short tableHdl)
        {
            if (Get<Table>(tableHdl) != null) Free(tableHdl);
        }

        internal static short TdbTableGetRltnHdl(short tableHdl)
        {
            Table t = Get<Table>(tableHdl);
            return t == null ? ErrInvalidHandle : t.Rltn;
        }

        internal static short TdbRltnGetTableInfo(short rltnHdl, out TdbTableInfo info)
        {
            info = new TdbTableInfo();
            Relation r = Get<Relation>(rltnHdl);
            if (r == null) return ErrInvalidHandle;
            try
            {
                info.Level = 6;
                info.FieldCount = TableColumns(r.Sess, r.Name).Count;
                return 0;
            }
            catch (Exception ex)
            {
                return Fail(r.Sess, ex);
            }
        }

        internal static short TdbTableGetNumFields(short tableHdl)
        {
            Table t = Get<Table>(tableHdl);
            return t == null ? ErrInvalidHandle : (short)t.Cols.Length;
        }

        internal static short TdbTableGetFieldSpec(short tableHdl, short fieldNo, out FieldSpec spec)
        {
            spec = new FieldSpec();
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            if (fieldNo < 1 || fieldNo > t.Cols.Length) return Fail(t.Sess, ErrExecute, ReasonUnknownColumn, "Field number out of range");
            Column c = t.Cols[fieldNo - 1];
            spec.Name = c.Name;
            spec.No = fieldNo;
            spec.FldType = c.Type;
            spec.Param = c.Param;
            spec.Options = c.Options;
            spec.InternalPosition = c.Pos;
            spec.InternalSize = c.Size;
            return 0;
        }

        /// <summary>
        /// The table and column a result field comes from; both empty for computed fields.
        /// </summary>
        internal static short TdbTableGetBaseField(short tableHdl, short fieldNo, StringBuilder tableName, int tableNameSize, StringBuilder columnName, int columnNameSize)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            if (fieldNo < 1 || fieldNo > t.Cols.Length) return Fail(t.Sess, ErrExecute, ReasonUnknownColumn, "Field number out of range");
            Column c = t.Cols[fieldNo - 1];
            tableName.Length = 0;
            tableName.Append(Clip(c.BaseTable, tableNameSize));
            columnName.Length = 0;
            columnName.Append(Clip(c.BaseColumn, columnNameSize));
            return 0;
        }

        internal static int TdbTableGetRecordSize(short tableHdl)
        {
            Table t = Get<Table>(tableHdl);
            return t == null ? ErrInvalidHandle : t.RecordSize;
        }

        internal static int TdbTableRecordCount(short tableHdl)
        {
            Table t = Get<Table>(tableHdl);
            return t == null ? ErrInvalidHandle : t.Rows.Count;
        }

        internal static int TdbTableFirst(short tableHdl)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            if (t.Rows.Count == 0)
            {
                t.Pos = -1;
                return Fail(t.Sess, ErrPosition, ReasonNone, "The table is empty");
            }
            t.Pos = 0;
            return 0;
        }

        internal static int TdbTableMoveBy(short tableHdl, int distance)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            int target = t.Pos + distance;
            if (target < 0 || target >= t.Rows.Count)
                return Fail(t.Sess, ErrPosition, ReasonNone, "No record at that position");
            t.Pos = target;
            return 0;
        }

        /// <summary>1-based number of the current record, 0 when there is none.</summary>
        internal static int TdbTableGetRecNo(short tableHdl)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            return t.Pos + 1;
        }

        internal static int TdbTableSetRecNo(short tableHdl, int recNo)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            if (recNo < 0 || recNo > t.Rows.Count)
                return Fail(t.Sess, ErrPosition, ReasonNone, "No record number " + recNo.ToString(CultureInfo.InvariantCulture));
            t.Pos = recNo - 1;
            return 0;
        }

        /// <summary>
        /// Copies the current record into the record buffer.
        /// </summary>
        internal static int TdbTableGetRecord(short tableHdl, byte[] buffer, int size)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            if (t.Pos < 0 || t.Pos >= t.Rows.Count) return Fail(t.Sess, ErrPosition, ReasonNone, "No current record");
            if (buffer == null || buffer.Length < t.RecordSize) return Fail(t.Sess, ErrExecute, ReasonNone, "Record buffer too small");
            Array.Clear(buffer, 0, t.RecordSize);
            object[] row = t.Rows[t.Pos];
            for (int i = 0; i < t.Cols.Length; i++)
                WriteField(buffer, t.Cols[i], row[i]);
            return 0;
        }

        /// <summary>
        /// Prepares reading a memo or blob field of the current record and returns its size in
        /// bytes (0 for null). blobFlags is even for data blobs.
        /// </summary>
        internal static int TdbTableInitGetBlob(short tableHdl, short fieldNo, int recNo, out ushort blobFlags)
        {
            blobFlags = 0;
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            if (fieldNo < 1 || fieldNo > t.Cols.Length) return Fail(t.Sess, ErrExecute, ReasonUnknownColumn, "Field number out of range");
            int pos = recNo > 0 ? recNo - 1 : t.Pos;
            if (pos < 0 || pos >= t.Rows.Count) return Fail(t.Sess, ErrPosition, ReasonNone, "No current record");
            object value = t.Rows[pos][fieldNo - 1];
            int type = t.Cols[fieldNo - 1].Type;
            if (value == null)
            {
                t.PendingBlob = null;
                return 0;
            }
            if (type == (int)DBFType.ftp_unicode_memo)
            {
                string text = Convert.ToString(value, CultureInfo.InvariantCulture);
                t.PendingBlob = text;
                return text.Length * 2;
            }
            if (type == (int)DBFType.ftp_baseref || type == (int)DBFType.ftp_blob)
            {
                byte[] data = value as byte[] ?? Encoding.UTF8.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture));
                t.PendingBlob = data;
                return data.Length;
            }
            byte[] ansi = Encoding.Default.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture));
            t.PendingBlob = ansi;
            return ansi.Length;
        }

        internal static int TdbTablePerformGetAnsiBlob(short tableHdl, byte[] buffer, int size)
        {
            return PerformGetBytes(tableHdl, buffer, size);
        }

        internal static int TdbTablePerformGetByteBlob(short tableHdl, byte[] buffer, int size)
        {
            return PerformGetBytes(tableHdl, buffer, size);
        }

        private static int PerformGetBytes(short tableHdl, byte[] buffer, int size)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            byte[] data = t.PendingBlob as byte[];
            if (data == null)
            {
                string text = t.PendingBlob as string;
                data = text == null ? new byte[0] : Encoding.Unicode.GetBytes(text);
            }
            int n = Math.Min(Math.Min(size, buffer.Length), data.Length);
            Array.Copy(data, buffer, n);
            return n;
        }

        internal static int TdbTablePerformGetUnicodeBlob(short tableHdl, char[] buffer, int size)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            string text = t.PendingBlob as string;
            if (text == null && t.PendingBlob is byte[]) text = Encoding.Default.GetString((byte[])t.PendingBlob);
            if (text == null) text = "";
            int n = Math.Min(Math.Min(size / 2, buffer.Length), text.Length);
            text.CopyTo(0, buffer, 0, n);
            return n * 2;
        }

        /// <summary>
        /// The text shown for a link: the number of the linked record.
        /// </summary>
        internal static int TdbTableGetLinkInfo1(short tableHdl, short fieldNo, int linkRecNo, StringBuilder text, short size)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            text.Length = 0;
            text.Append(Clip(linkRecNo.ToString(CultureInfo.InvariantCulture), size));
            return 0;
        }

        /// <summary>
        /// A field of the current record as text, by field name.
        /// </summary>
        internal static int TdbTableGetStr(short tableHdl, string fieldName, StringBuilder text, short size)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            int i = FindColumn(t, fieldName);
            if (i < 0) return Fail(t.Sess, ErrExecute, ReasonUnknownColumn, "Unknown field " + fieldName);
            if (t.Pos < 0 || t.Pos >= t.Rows.Count) return Fail(t.Sess, ErrPosition, ReasonNone, "No current record");
            text.Length = 0;
            object v = t.Rows[t.Pos][i];
            if (v != null) text.Append(Clip(ValueToText(t.Cols[i].Type, v), size));
            return 0;
        }

        /// <summary>
        /// Sets a field of the current record from text and writes the change to the table.
        /// </summary>
        internal static int TdbTableSetStr(short tableHdl, string fieldName, string value)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            int i = FindColumn(t, fieldName);
            if (i < 0) return Fail(t.Sess, ErrExecute, ReasonUnknownColumn, "Unknown field " + fieldName);
            if (t.Pos < 0 || t.Pos >= t.Rows.Count) return Fail(t.Sess, ErrPosition, ReasonNone, "No current record");
            if (string.IsNullOrEmpty(t.BaseTable)) return Fail(t.Sess, ErrExecute, ReasonNone, "A query result cannot be changed");
            try
            {
                object[] row = t.Rows[t.Pos];
                object newValue = value == null ? null : NormalizeValue(t.Cols[i].Type, value);
                StringBuilder where = new StringBuilder();
                List<object> args = new List<object>();
                args.Add(newValue == null ? DBNull.Value : ToStorage(t.Cols[i].Type, newValue));
                for (int c = 0; c < t.Cols.Length; c++)
                {
                    if (IsBlobType(t.Cols[c].Type)) continue;
                    if (where.Length > 0) where.Append(" AND ");
                    if (row[c] == null)
                        where.Append(QuoteName(t.Cols[c].Name)).Append(" IS NULL");
                    else
                    {
                        where.Append(QuoteName(t.Cols[c].Name)).Append(" = ?");
                        args.Add(ToStorage(t.Cols[c].Type, row[c]));
                    }
                }
                string sql = "UPDATE " + QuoteName(t.BaseTable) + " SET " + QuoteName(t.Cols[i].Name) + " = ?" + (where.Length > 0 ? " WHERE " + where : "");
                ExecArgs(t.Sess, sql, args);
                row[i] = newValue;
                return 0;
            }
            catch (Exception ex)
            {
                return Fail(t.Sess, ex);
            }
        }

        internal static string[] TdbTableGetEnumValues(short tableHdl, short fieldNo)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null || fieldNo < 1 || fieldNo > t.Cols.Length) return null;
            return t.Cols[fieldNo - 1].EnumValues;
        }

        /// <summary>
        /// Appends a record to the table the cursor was opened on. Fields whose null flag is
        /// set are left to the table's defaults; blobs holds the memo and blob values (null or
        /// DBNull for none).
        /// </summary>
        internal static int TdbTableAppendRecord(short tableHdl, byte[] buffer, object[] blobs)
        {
            Table t = Get<Table>(tableHdl);
            if (t == null) return ErrInvalidHandle;
            if (string.IsNullOrEmpty(t.BaseTable)) return Fail(t.Sess, ErrExecute, ReasonNone, "A query result cannot be changed");
            try
            {
                StringBuilder names = new StringBuilder();
                StringBuilder marks = new StringBuilder();
                List<object> args = new List<object>();
                object[] row = new object[t.Cols.Length];
                for (int i = 0; i < t.Cols.Length; i++)
                {
                    Column c = t.Cols[i];
                    object value;
                    if (IsBlobType(c.Type))
                        value = (blobs != null && i < blobs.Length && blobs[i] != null && !(blobs[i] is DBNull)) ? blobs[i] : null;
                    else
                        value = ReadField(buffer, c);
                    if (value == null) continue;
                    value = NormalizeValue(c.Type, value);
                    row[i] = value;
                    if (names.Length > 0)
                    {
                        names.Append(", ");
                        marks.Append(", ");
                    }
                    names.Append(QuoteName(c.Name));
                    marks.Append("?");
                    args.Add(ToStorage(c.Type, value));
                }
                string sql = names.Length == 0
                    ? "INSERT INTO " + QuoteName(t.BaseTable) + " DEFAULT VALUES"
                    : "INSERT INTO " + QuoteName(t.BaseTable) + " (" + names + ") VALUES (" + marks + ")";
                ExecArgs(t.Sess, sql, args);
                for (int i = 0; i < t.Cols.Length; i++)
                    if (row[i] == null && t.Cols[i].Type == (int)DBFType.ftp_unique_int)
                        row[i] = LastInsertRowId(t.Sess);
                t.Rows.Add(row);
                return 0;
            }
            catch (Exception ex)
            {
                return Fail(t.Sess, ex);
            }
        }

        private static int FindColumn(Table t, string name)
        {
            for (int i = 0; i < t.Cols.Length; i++)
                if (string.Compare(t.Cols[i].Name, name, StringComparison.OrdinalIgnoreCase) == 0) return i;
            return -1;
        }

        private static string Clip(string s, int size)
        {
            if (s == null) return "";
            return (size > 0 && s.Length > size) ? s.Substring(0, size) : s;
        }

        #endregion

        #region Relations: indexes

        private sealed class IndexInfo
        {
            public string Name;
            public string Fields;
            public TurboDBIndexType Kind;
        }

        /// <summary>
        /// The indexes of a table: the primary key as "Primary" and the others by the names they
        /// were created with.
        /// </summary>
        private static List<IndexInfo> TableIndexes(Session s, string table)
        {
            List<IndexInfo> list = new List<IndexInfo>();
            List<ColumnInfo> cols = TableColumns(s, table);
            ColumnInfo rowidKey = null;
            List<string> pk = new List<string>();
            foreach (ColumnInfo c in cols)
                if (c.PkOrder > 0) pk.Add(c.Name);
            if (pk.Count == 1)
                foreach (ColumnInfo c in cols)
                    if (c.PkOrder > 0 && string.Compare(c.DeclType, "INTEGER", StringComparison.OrdinalIgnoreCase) == 0) rowidKey = c;
            if (rowidKey != null)
                list.Add(new IndexInfo { Name = "Primary", Fields = rowidKey.Name, Kind = rowidKey.AutoInc ? TurboDBIndexType.Autoinc : TurboDBIndexType.Unique });
            using (SqliteCommand cmd = s.Conn.CreateCommand())
            {
                cmd.CommandText = "PRAGMA index_list(" + QuoteName(table) + ")";
                List<object[]> indexes = new List<object[]>();
                using (SqliteDataReader r = cmd.ExecuteReader())
                    while (r.Read())
                        indexes.Add(new object[] { r["name"], r["unique"], r["origin"] });
                foreach (object[] ix in indexes)
                {
                    string sqliteName = Convert.ToString(ix[0], CultureInfo.InvariantCulture);
                    bool unique = Convert.ToInt64(ix[1], CultureInfo.InvariantCulture) != 0;
                    string origin = Convert.ToString(ix[2], CultureInfo.InvariantCulture);
                    List<string> fields = QueryStrings(s, "PRAGMA index_info(" + QuoteName(sqliteName) + ")", 2);
                    string name = origin == "pk" ? "Primary" : ExternalIndexName(table, sqliteName);
                    list.Add(new IndexInfo { Name = name, Fields = string.Join(",", fields.ToArray()), Kind = unique ? TurboDBIndexType.Unique : TurboDBIndexType.NonUnique });
                }
            }
            return list;
        }

        internal static short TdbRltnGetIndexNames(short rltnHdl, StringBuilder names, short size)
        {
            names.Length = 0;
            Relation r = Get<Relation>(rltnHdl);
            if (r == null) return ErrInvalidHandle;
            try
            {
                List<IndexInfo> list = TableIndexes(r.Sess, r.Name);
                List<string> n = new List<string>();
                foreach (IndexInfo ix in list) n.Add(ix.Name);
                names.Append(Clip(string.Join(",", n.ToArray()), size));
                return (short)list.Count;
            }
            catch (Exception ex)
            {
                return Fail(r.Sess, ex);
            }
        }

        /// <summary>
        /// The comma-separated fields of an index; the result is the index's TurboDBIndexType.
        /// </summary>
        internal static short TdbRltnGetIndexDesc(short rltnHdl, string indexName, StringBuilder fields, short size, bool withNames, bool withOptions)
        {
            fields.Length = 0;
            Relation r = Get<Relation>(rltnHdl);
            if (r == null) return ErrInvalidHandle;
            try
            {
                foreach (IndexInfo ix in TableIndexes(r.Sess, r.Name))
                {
                    if (string.Compare(ix.Name, indexName, StringComparison.OrdinalIgnoreCase) == 0)
                    {
                        fields.Append(Clip(ix.Fields, size));
                        return (short)ix.Kind;
                    }
                }
                return Fail(r.Sess, ErrIndex, ReasonUnknownIndex, "Unknown index " + indexName);
            }
            catch (Exception ex)
            {
                return Fail(r.Sess, ex);
            }
        }

        #endregion

        #region SQLite helpers

        private static void Exec(Session s, string sql)
        {
            using (SqliteCommand cmd = s.Conn.CreateCommand())
            {
                cmd.CommandText = sql;
                if (s.Transaction != null) cmd.Transaction = s.Transaction;
                cmd.ExecuteNonQuery();
            }
        }

        private static void ExecArgs(Session s, string sql, List<object> args)
        {
            using (SqliteCommand cmd = s.Conn.CreateCommand())
            {
                cmd.CommandText = sql;
                if (s.Transaction != null) cmd.Transaction = s.Transaction;
                foreach (object a in args) cmd.Parameters.Add(new SqliteParameter { Value = a });
                cmd.ExecuteNonQuery();
            }
        }

        /// <summary>
        /// After an INSERT into a table numbered by its AUTOINC field, the record as stored, as the
        /// command's result: a data adapter that refreshes inserted rows from their command
        /// (UpdatedRowSource Both or FirstReturnedRecord) takes the number the database gave.
        /// Nothing for any other statement.
        /// </summary>
        private static Table InsertedRecord(Session s, string sql)
        {
            if (!sql.StartsWith("INSERT INTO [", StringComparison.OrdinalIgnoreCase)) return null;
            int end = sql.IndexOf(']');
            if (end < 13) return null;
            string table = sql.Substring(13, end - 13);
            bool autoInc = false;
            foreach (ColumnInfo c in TableColumns(s, table)) if (c.AutoInc) autoInc = true;
            if (!autoInc) return null;
            using (SqliteCommand cmd = s.Conn.CreateCommand())
            {
                cmd.CommandText = "SELECT * FROM " + QuoteName(table) + " WHERE rowid = last_insert_rowid()";
                if (s.Transaction != null) cmd.Transaction = s.Transaction;
                using (SqliteDataReader reader = cmd.ExecuteReader())
                    return Materialize(s, reader, table);
            }
        }

        private static long LastInsertRowId(Session s)
        {
            using (SqliteCommand cmd = s.Conn.CreateCommand())
            {
                cmd.CommandText = "SELECT last_insert_rowid()";
                return Convert.ToInt64(cmd.ExecuteScalar(), CultureInfo.InvariantCulture);
            }
        }

        private static List<string> QueryStrings(Session s, string sql, int column)
        {
            List<string> list = new List<string>();
            using (SqliteCommand cmd = s.Conn.CreateCommand())
            {
                cmd.CommandText = sql;
                if (s.Transaction != null) cmd.Transaction = s.Transaction;
                using (SqliteDataReader r = cmd.ExecuteReader())
                    while (r.Read())
                        list.Add(Convert.ToString(r.GetValue(column), CultureInfo.InvariantCulture));
            }
            return list;
        }

        private static string QuoteName(string name)
        {
            return "\"" + name.Replace("\"", "\"\"") + "\"";
        }

        private static string RealTableName(Session s, string name)
        {
            if (name == null) return null;
            string n = name.Trim();
            if (n.StartsWith("[") && n.EndsWith("]")) n = n.Substring(1, n.Length - 2);
            foreach (string t in QueryStrings(s, "SELECT name FROM sqlite_master WHERE type = 'table'", 0))
                if (string.Compare(t, n, StringComparison.OrdinalIgnoreCase) == 0) return t;
            return null;
        }

        private sealed class ColumnInfo
        {
            public string Name;
            public string DeclType;
            public bool NotNull;
            public int PkOrder;
            public bool AutoInc;
        }

        private static readonly Dictionary<string, List<ColumnInfo>> schemaCache = new Dictionary<string, List<ColumnInfo>>();

        private static void ClearSchemaCache(Session s)
        {
            lock (schemaCache)
            {
                List<string> keys = new List<string>(schemaCache.Keys);
                foreach (string k in keys)
                    if (k.StartsWith(s.Path + "|", StringComparison.Ordinal)) schemaCache.Remove(k);
            }
        }

        /// <summary>
        /// The columns of a table as SQLite declares them, with the AUTOINCREMENT key marked.
        /// </summary>
        private static List<ColumnInfo> TableColumns(Session s, string table)
        {
            string key = s.Path + "|" + table.ToLowerInvariant();
            lock (schemaCache)
            {
                List<ColumnInfo> cached;
                if (schemaCache.TryGetValue(key, out cached)) return cached;
            }
            List<ColumnInfo> cols = new List<ColumnInfo>();
            using (SqliteCommand cmd = s.Conn.CreateCommand())
            {
                cmd.CommandText = "PRAGMA table_info(" + QuoteName(table) + ")";
                if (s.Transaction != null) cmd.Transaction = s.Transaction;
                using (SqliteDataReader r = cmd.ExecuteReader())
                    while (r.Read())
                        cols.Add(new ColumnInfo
                        {
                            Name = Convert.ToString(r["name"], CultureInfo.InvariantCulture),
                            DeclType = Convert.ToString(r["type"], CultureInfo.InvariantCulture),
                            NotNull = Convert.ToInt64(r["notnull"], CultureInfo.InvariantCulture) != 0,
                            PkOrder = (int)Convert.ToInt64(r["pk"], CultureInfo.InvariantCulture)
                        });
            }
            List<string> sql = QueryStrings(s, "SELECT sql FROM sqlite_master WHERE type = 'table' AND name = '" + table.Replace("'", "''") + "'", 0);
            bool autoinc = sql.Count > 0 && sql[0].ToUpperInvariant().Contains("AUTOINCREMENT");
            if (autoinc)
            {
                int pks = 0;
                foreach (ColumnInfo c in cols) if (c.PkOrder > 0) pks++;
                foreach (ColumnInfo c in cols)
                    if (pks == 1 && c.PkOrder > 0 && string.Compare(c.DeclType, "INTEGER", StringComparison.OrdinalIgnoreCase) == 0) c.AutoInc = true;
            }
            if (cols.Count > 0)
                lock (schemaCache) schemaCache[key] = cols;
            return cols;
        }

        /// <summary>
        /// Turns backslashes into the platform's separator and finds each part of the path in
        /// its folder, without regard to case when no entry matches exactly. The folders are
        /// listed rather than asked with File.Exists, which may ignore case under MONO_IOMAP
        /// while SQLite's own file calls do not.
        /// </summary>
        private static string ResolvePath(string path)
        {
            string p = path.Trim();
            if (Path.DirectorySeparatorChar != '\\') p = p.Replace('\\', Path.DirectorySeparatorChar);
            string full = Path.GetFullPath(p);
            string root = Path.GetPathRoot(full);
            string current = root;
            foreach (string part in full.Substring(root.Length).Split(new char[] { Path.DirectorySeparatorChar }, StringSplitOptions.RemoveEmptyEntries))
            {
                string next = Path.Combine(current, part);
                if (Directory.Exists(current))
                {
                    string[] entries = Directory.GetFileSystemEntries(current);
                    bool exact = Array.Exists(entries, e => Path.GetFileName(e) == part);
                    if (!exact)
                    {
                        foreach (string entry in entries)
                        {
                            if (string.Compare(Path.GetFileName(entry), part, StringComparison.OrdinalIgnoreCase) == 0)
                            {
                                next = entry;
                                break;
                            }
                        }
                    }
                }
                current = next;
            }
            return current;
        }

        #endregion
    }
}
