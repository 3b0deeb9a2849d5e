/*
 * Keeps a TurboDB connection's settings and its engine session. The settings live in fields that
 * the ConnectionString setter parses and the getter rebuilds. ConnectionString and SetDataSource
 * refuse changes unless the connection is closed. Open creates a session, opens the database with
 * those settings and stores the session handle. Close deletes the session and resets the handle to
 * 0. Every change of state goes through SetState, which raises StateChange with the owner
 * connection as sender, and the table, compress and transaction calls first require the Open state
 * and turn negative engine results into TurboDBException.
 */
using System;
using System.Data;
using System.Data.Common;
using System.Globalization;
using System.IO;
using System.Text;

namespace FenviRia.TurboDB
{
    /// <summary>
    /// State and work behind TurboDBConnection: the connection string, the engine session and
    /// the connection's events. A session handle of 0 means the connection is closed.
    /// </summary>
    internal sealed class TurboDBConnectionImpl : IDisposable
    {
        /// <summary>
        /// The public connection object: it is the sender of StateChange and the connection given
        /// to each new transaction.
        /// </summary>
        private readonly TurboDBConnection owner;
        private string dataSource = "";
        private bool exclusive;
        private bool readOnly;
        /// <summary>
        /// These defaults must match the values the ConnectionString getter leaves out, so that a
        /// default setting is not written back.
        /// </summary>
        private TurboDBFlushMode flushMode = TurboDBFlushMode.Fast;
        private int cacheSize = 40000;
        /// <summary>
        /// Engine session handle, set only by a successful Open and reset to 0 by Close.
        /// </summary>
        private short handle;
        private ConnectionState state = ConnectionState.Closed;

        public event StateChangeEventHandler StateChange;
        public event TurboDBPasswordNeededEventHandler PasswordNeeded;

        public TurboDBConnectionImpl(TurboDBConnection owner)
        {
            this.owner = owner;
        }

        /// <summary>
        /// Copies only the settings: the new instance has no session, is Closed and starts without
        /// StateChange or PasswordNeeded handlers.
        /// </summary>
        public TurboDBConnectionImpl(TurboDBConnection owner, TurboDBConnectionImpl source)
        {
            this.owner = owner;
            dataSource = source.dataSource;
            exclusive = source.exclusive;
            readOnly = source.readOnly;
            flushMode = source.flushMode;
            cacheSize = source.cacheSize;
        }

        public TurboDBConnectionImpl(TurboDBConnection owner, string dataSource)
        {
            this.owner = owner;
            // A null data source is stored as "", so later checks only need to test for length 0.
            this.dataSource = dataSource ?? "";
        }

        #region Settings

        public string ConnectionString
        {
            get
            {
                // DataSource and Exclusive are always written, the other keys only when they
                // differ from their defaults; a fresh instance with data source x gives
                // "DataSource=x;Exclusive=False".
                StringBuilder sb = new StringBuilder();
                sb.Append("DataSource=").Append(dataSource);
                sb.Append(";Exclusive=").Append(exclusive ? "True" : "False");
                if (readOnly) sb.Append(";ReadOnly=True");
                if (flushMode != TurboDBFlushMode.Fast) sb.Append(";FlushMode=").Append(flushMode.ToString());
                if (cacheSize != 40000) sb.Append(";CacheSize=").Append(cacheSize.ToString(CultureInfo.InvariantCulture));
                return sb.ToString();
            }
            set
            {
                if (state != ConnectionState.Closed)
                    throw new InvalidOperationException("The connection string cannot be changed while the connection is open.");
                // Keys are matched without regard to case or spaces; unknown keys are rejected.
                string newDataSource = "";
                // Parsing into locals means a bad element throws before any field changes, so the
                // old settings survive a failed assignment; keys missing from the new string fall
                // back to these defaults.
                bool newExclusive = false, newReadOnly = false;
                TurboDBFlushMode newFlushMode = TurboDBFlushMode.Fast;
                int newCacheSize = 40000;
                foreach (string part in (value ?? "").Split(';'))
                {
                    // Empty elements, such as the one after a trailing ';', are skipped.
                    if (part.Trim().Length == 0) continue;
                    // Only the first '=' splits key from value, so a value may itself contain '='.
                    int eq = part.IndexOf('=');
                    if (eq < 0) throw new ArgumentException("Invalid connection string element: " + part);
                    // For example " Data Source " becomes "datasource" and matches the first case.
                    string key = part.Substring(0, eq).Replace(" ", "").Trim().ToLowerInvariant();
                    string val = part.Substring(eq + 1).Trim();
                    switch (key)
                    {
                        case "datasource":
                            newDataSource = val;
                            break;
                        case "exclusive":
                            newExclusive = ParseBool(val);
                            break;
                        case "readonly":
                            newReadOnly = ParseBool(val);
                            break;
                        case "flushmode":
                            // Case is ignored, so "secure" gives Secure; a name that is not in the
                            // enum makes Enum.Parse throw ArgumentException.
                            newFlushMode = (TurboDBFlushMode)Enum.Parse(typeof(TurboDBFlushMode), val, true);
                            break;
                        case "cachesize":
                            // A non-numeric value throws FormatException and one beyond the int
                            // range throws OverflowException, both before any field is changed.
                            newCacheSize = int.Parse(val, CultureInfo.InvariantCulture);
                            break;
                        default:
                            throw new ArgumentException("Unknown connection string keyword: " + part.Substring(0, eq).Trim());
                    }
                }
                dataSource = newDataSource;
                exclusive = newExclusive;
                readOnly = newReadOnly;
                flushMode = newFlushMode;
                cacheSize = newCacheSize;
            }
        }

        private static bool ParseBool(string value)
        {
            // Any text other than true, yes or 1 gives false, so "on" or a typo silently means
            // false.
            string v = value.Trim().ToLowerInvariant();
            return v == "true" || v == "yes" || v == "1";
        }

        public string DataSource { get { return dataSource; } }

        /// <summary>
        /// The database name: the data source's file name without its folder and extension.
        /// </summary>
        public string Database
        {
            // Backslashes are turned into '/' so both separators work; with no separator
            // LastIndexOf gives -1 and the whole string is kept. For example "C:\db\Sales.tdbd"
            // gives "Sales".
            get { return dataSource.Length == 0 ? "" : Path.GetFileNameWithoutExtension(dataSource.Replace('\\', '/').Substring(dataSource.Replace('\\', '/').LastIndexOf('/') + 1)); }
        }

        public bool Exclusive { get { return exclusive; } set { exclusive = value; } }
        public bool ReadOnly { get { return readOnly; } set { readOnly = value; } }
        public TurboDBFlushMode FlushMode { get { return flushMode; } set { flushMode = value; } }
        public int CacheSize { get { return cacheSize; } set { cacheSize = value; } }

        public TurboDBDatabaseType Type
        {
            // The type depends only on whether a data source is set; the file itself is not
            // examined.
            get { return dataSource.Length == 0 ? TurboDBDatabaseType.Unknown : TurboDBDatabaseType.SingleFile; }
        }

        public string ServerVersion
        {
            get { return TurboDBEngine.GetEngineVersion(); }
        }

        public void SetDataSource(string dataSource)
        {
            if (state != ConnectionState.Closed)
                throw new InvalidOperationException("The data source cannot be changed while the connection is open.");
            this.dataSource = dataSource ?? "";
        }

        #endregion

        #region Session

        public short Handle { get { return handle; } }

        public ConnectionState State { get { return state; } }

        public void Open()
        {
            // Only the Open state is rejected, so Open can be called again after Close.
            if (state == ConnectionState.Open)
                throw new InvalidOperationException("The connection is already open.");
            if (string.IsNullOrEmpty(dataSource))
                throw new TurboDBException("The connection has no data source.");
            short session = TurboDBEngine.TdbSessCreate();
            // Secure flush mode is passed to the engine as a true flag, and Fast as false.
            short result = TurboDBEngine.TdbSessOpenDatabase(session, dataSource, exclusive, readOnly, flushMode == TurboDBFlushMode.Secure, cacheSize);
            if (result < 0)
            {
                // The exception is built before the session is deleted because its constructor
                // reads the session's last error; the session is then deleted so a failed open
                // leaves nothing behind.
                TurboDBException ex = new TurboDBException(session, "Opening database " + dataSource, result);
                TurboDBEngine.TdbSessDelete(session);
                throw ex;
            }
            // The handle is stored only after success, so a failed Open leaves the connection
            // closed with handle 0.
            handle = session;
            SetState(ConnectionState.Open);
        }

        public void Close()
        {
            // Close can be called any number of times; StateChange is raised only when the state
            // really changes.
            if (handle != 0)
            {
                TurboDBEngine.TdbSessDelete(handle);
                handle = 0;
            }
            if (state != ConnectionState.Closed)
                SetState(ConnectionState.Closed);
        }

        private void SetState(ConnectionState newState)
        {
            ConnectionState oldState = state;
            state = newState;
            // Copying the handler to a local keeps it from becoming null between the test and the
            // call.
            StateChangeEventHandler h = StateChange;
            if (h != null) h(owner, new StateChangeEventArgs(oldState, newState));
        }

        private void CheckOpen()
        {
            if (state != ConnectionState.Open)
                throw new InvalidOperationException("The connection is not open.");
        }

        private void Check(int result, string context)
        {
            // The connection's own session handle is passed so that the exception reads that
            // session's last error.
            if (result < 0) throw new TurboDBException(handle, context, (short)result);
        }

        public void ChangeDatabase(string databaseName)
        {
            // The new database lies beside the current one, with the same extension.
            string current = dataSource.Replace('\\', '/');
            // The folder is cut from dataSource with its original separators; the index from the
            // normalized copy fits because Replace keeps the length. With "C:\db\Sales.tdbd",
            // ChangeDatabase("Stock") gives "C:\db\Stock.tdbd", while "Stock.dat" keeps its own
            // extension.
            string folder = current.LastIndexOf('/') >= 0 ? dataSource.Substring(0, current.LastIndexOf('/') + 1) : "";
            string ext = Path.GetExtension(current);
            // A closed connection stays closed, while an open one is reopened on the new file,
            // raising Closed and then Open.
            bool wasOpen = state == ConnectionState.Open;
            Close();
            dataSource = folder + databaseName + (Path.HasExtension(databaseName) ? "" : ext);
            if (wasOpen) Open();
        }

        public void CompressDatabase()
        {
            CheckOpen();
            Check(TurboDBEngine.TdbSessCompress(handle), "Compressing database");
        }

        /// <summary>
        /// Creates an empty database at the data source. The file must not exist yet.
        /// </summary>
        public void CreateDatabase(TurboDBDatabaseType databaseType)
        {
            if (databaseType == TurboDBDatabaseType.Directory)
                throw new NotSupportedException("Only single-file databases can be created.");
            if (string.IsNullOrEmpty(dataSource))
                throw new TurboDBException("The connection has no data source.");
            // A temporary session of its own is used and deleted in finally, whether creation
            // succeeds or fails, so the connection's session and state are untouched.
            short session = TurboDBEngine.TdbSessCreate();
            try
            {
                short result = TurboDBEngine.TdbSessCreateDatabase(session, dataSource);
                // The exception is created inside try, before finally deletes the session it reads
                // the error from.
                if (result < 0) throw new TurboDBException(session, "Creating database " + dataSource, result);
            }
            finally
            {
                TurboDBEngine.TdbSessDelete(session);
            }
        }

        public string[] GetTableNames()
        {
            CheckOpen();
            string[] names;
            Check(TurboDBEngine.TdbSessGetTableNames(handle, out names), "Reading table names");
            return names;
        }

        /// <summary>
        /// The relation handle of a table of this database; the table is opened when needed.
        /// </summary>
        public short GetBaseTableRltnHdl(string rltnName)
        {
            CheckOpen();
            // A result of 0 or less means the table is not open yet, so it is opened; Check then
            // rejects a negative result of that open.
            short rltn = TurboDBEngine.TdbSessFindRltnHdl(handle, rltnName);
            if (rltn <= 0) rltn = TurboDBEngine.TdbSessOpenTable(handle, rltnName, "", 0);
            Check(rltn, "Opening table " + rltnName);
            return rltn;
        }

        public DbTransaction BeginDbTransaction(IsolationLevel isolationLevel)
        {
            CheckOpen();
            // The transaction begins in TurboDBTransaction's constructor, so an engine failure
            // throws here.
            return new TurboDBTransaction(owner, isolationLevel);
        }

        /// <summary>
        /// Moves the other connection's password handlers to this one.
        /// </summary>
        public void StealPasswordEvent(TurboDBConnectionImpl other)
        {
            // Handlers are combined onto this connection and cleared on the other, so each handler
            // is raised by one connection only.
            PasswordNeeded += other.PasswordNeeded;
            other.PasswordNeeded = null;
        }

        public void Dispose()
        {
            // Disposing is the same as Close: the session is deleted and Closed is raised if the
            // connection was open.
            Close();
        }

        #endregion
    }
}
