/*
 * Runs SQL text or opens a whole table against a TurboDB connection by calling the native
 * TurboDBEngine statement API through an engine statement handle. The field handle is the shared
 * state: zero means no engine statement exists, and Prepare, Unprepare, Execute and ExecuteHandle
 * all test it. Prepare creates the statement, sets its text and declares each parameter's name and
 * type, and Execute then sends each parameter's current value and runs it. An execution method
 * that finds no prepared statement prepares one itself and releases it afterwards. A statement the
 * caller prepared stays alive until Unprepare, a CommandText change or Dispose.
 */
using System;
using System.ComponentModel;
using System.Data;

namespace FenviRia.TurboDB {
    internal sealed class TurboDBCommandImpl : ICloneable {
        #region Variables

        private string commandText;
        private int commandTimeout = 30;
        private CommandType commandType;
        private TurboDBConnection connection;
        private UpdateRowSource updatedRowSource;
        private TurboDBParameterCollection parameters;
        /// <summary>
        /// Engine statement handle. 0 means no statement exists; Prepared tests this, and Unprepare
        /// restores it after deleting a statement.
        /// </summary>
        private short handle;
        private bool designTimeVisible = false;
        /// <summary> 
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.Container components;
        #endregion

        #region Non-public methods
        /// <summary>
        /// Executes the command against the database and returns the handle.
        /// </summary>
        /// <returns>Handle to the command</returns>
        internal short ExecuteHandle(out int recordsAffected) {
            // Both command types below need the connection: TableDirect to resolve a table and
            // Text to create a statement on its session.
            if (connection == null) {
                throw new TurboDBException("Command needs connection to execute");
            }

            // This local hides the statement-handle field. It holds the cursor or result-table
            // handle returned to the caller, while this.handle keeps the statement.
            short handle;
            if (commandType == System.Data.CommandType.TableDirect) {
                // TableDirect treats CommandText as a table name that the connection resolves to a
                // relation handle. No statement runs, so no row count exists and -1 is reported.
                short rltnHdl = connection.GetRltnHdl(commandText);
                recordsAffected = -1;
                handle = TurboDBEngine.TdbTableCreate(rltnHdl, "TurboDBCommand");
                if (handle <= 0) {
                    throw new TurboDBException(connection.Implementation.Handle, "Creating direct table cursor", handle);
                }
            } else if (commandType == System.Data.CommandType.Text) {
                // Records whether the caller had already prepared, so the finally block releases
                // only a statement that this call created.
                bool prepared = Prepared;
                if (!prepared) {
                    Prepare();
                }
                try {
                    // Execute finds the statement prepared here and leaves it alive, so the result
                    // table can still be taken from this.handle before the finally block releases
                    // the statement.
                    recordsAffected = Execute();
                    handle = TurboDBEngine.TdbStmtCreateResultTableHdl(this.handle);
                } finally {
                    if (!prepared) {
                        Unprepare();
                    }
                }
                if (handle < 0) {
                    throw new TurboDBException(connection.Implementation.Handle, "Creating result set", handle);
                }
            } else {
                throw new ArgumentNullException();
            }
            return handle;
        }

        /// <summary>
        /// Execute the command and return the results.
        /// </summary>
        /// <param name="commandBehavior">Options for statement execution and data retrieval</param>
        /// <returns>A TurboDBDataReader object.</returns>
        internal TurboDBDataReader DoExecuteReader(CommandBehavior commandBehavior) {
            int recordsAffected;
            // The engine handle and row count from ExecuteHandle are passed with the behavior to
            // the new reader, which reads rows through that handle.
            short hResult = ExecuteHandle(out recordsAffected);
            return new TurboDBDataReader(connection, hResult, recordsAffected, commandBehavior);
        }

        #endregion
        #region Handle management
        private bool Prepared { get { return (handle != 0); } }
        /// <summary>
        /// Unprepares and then deletes the engine statement. Resetting handle to 0 makes a second
        /// call do nothing and lets Prepare run again.
        /// </summary>
        private void Unprepare() {
            if (Prepared) {
                TurboDBEngine.TdbStmtUnprepare(handle);
                TurboDBEngine.TdbStmtDelete(handle);
                handle = 0;
            }
        }
        #endregion


        /// <summary>
        /// Binds every parameter's current value by name and runs the statement. It returns the
        /// engine's non-negative result, which ExecuteNonQuery and ExecuteHandle report as records
        /// affected. A statement this method had to prepare is released in the finally block even
        /// when binding or running throws.
        /// </summary>
        private int Execute() {
            int result = 0;

            bool prepared = Prepared;
            if (!prepared) {
                Prepare();
            }

            try {
                foreach (TurboDBParameter item in parameters) {
                    string paramValue;
                    int paramLength;
                    // Values are turned into engine text on every run, so changing a parameter's
                    // Value needs no new Prepare.
                    item.Implementation.GetValueAsParamString(out paramValue, out paramLength);

                    short hResult = TurboDBEngine.TdbStmtSetParam(handle, item.ParameterName, paramValue, paramLength);
                    if (hResult < 0) {
                        throw new TurboDBException(connection.Implementation.Handle, handle, "Setting parameter " + item.ParameterName, hResult);
                    }
                }
                result = TurboDBEngine.TdbStmtExecute(handle, 1);
                // A negative result is an engine error code. It is narrowed to short for the
                // exception, matching the other engine calls.
                if (result < 0) {
                    throw new TurboDBException(connection.Implementation.Handle, handle, string.Format("Executing statement \"{0}\"", CommandText), (short)result);
                }
            } finally {
                if (!prepared) {
                    Unprepare();
                }
            }

            return result;
        }

        #region Constructors and destructors
        /// <summary>
        /// Constructor
        /// </summary>
        public TurboDBCommandImpl() {
            Initialize();
            commandText = "";
            commandType = CommandType.Text;
            connection = null;
        }
        public TurboDBCommandImpl(string cmdText) {
            Initialize();
            commandText = cmdText;
            commandType = CommandType.Text;
            connection = null;
        }
        public TurboDBCommandImpl(string cmdText, TurboDBConnection connection) {
            Initialize();
            commandText = cmdText;
            commandType = CommandType.Text;
            this.connection = connection;
        }
        /// <summary>
        /// Copies text, type and connection and clones each parameter, so the copy's collection
        /// holds its own parameter objects. The statement handle is not copied, so the copy starts
        /// unprepared even when the source is prepared.
        /// </summary>
        public TurboDBCommandImpl(TurboDBCommandImpl value) {
            Initialize();
            commandText = value.commandText;
            commandType = value.commandType;
            connection = value.connection;
            foreach (TurboDBParameter parameter in value.parameters) {
                Parameters.Add(parameter.Clone());
            }
        }

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        public void Dispose() {
            // Frees any engine statement that is still held, including one prepared explicitly by
            // the caller.
            Unprepare();
            System.GC.SuppressFinalize(this);
        }
        /// <summary> 
        /// Required method for Designer support - do not modify 
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent() {
            components = new System.ComponentModel.Container();
        }
	    #endregion


	
	    public object Clone() { return new TurboDBCommandImpl(this); }
        public void Cancel() { }
        public TurboDBParameter CreateParameter() { return new TurboDBParameter(); }
        public int ExecuteNonQuery() { return Execute(); }

        public TurboDBDataReader ExecuteReader() { return DoExecuteReader(CommandBehavior.Default); }
        public TurboDBDataReader ExecuteReader(CommandBehavior behavior) { return DoExecuteReader(behavior); }

        /// <summary>
        /// Returns the first column of the first row, or null when the result has no rows. The
        /// reader is disposed before returning.
        /// </summary>
        public object ExecuteScalar() {
            object result;
            IDataReader columns = ExecuteReader();
            if (columns.Read()) {
                result = columns[0];
            } else {
                result = null;
            }
            columns.Dispose();
            return result;
        }
	    /// <summary>
	    /// Requires that no statement exists yet and that the connection is open. It creates a
	    /// statement on the connection's session, sets the SQL text, declares every parameter in
	    /// collection order and then prepares.
	    /// </summary>
	    public void Prepare() {
            if (handle != 0) {
                throw new TurboDBException("Command is already prepared.");
            }
            if (connection.State != ConnectionState.Open) {
                throw new TurboDBException("Open the connection before executing a command against it.");
            }

            handle = TurboDBEngine.TdbSessCreateStatement(connection.Implementation.Handle);
            short hResult = TurboDBEngine.TdbStmtSetSQLText(handle, this.commandText);
            if (hResult < 0) {
                throw new TurboDBException(connection.Implementation.Handle, handle, "Setting statement: " + this.commandText, hResult);
            }

            foreach (TurboDBParameter parameter in parameters) {
                // Only the names and engine types are declared here. Values are sent later by
                // Execute on each run.
                hResult = TurboDBEngine.TdbStmtAddParam(handle, parameter.ParameterName, TurboDBEngine.TurboDBTypeToEngineType(parameter.TurboDBType));
                if (hResult < 0) {
                    throw new TurboDBException(connection.Implementation.Handle, handle, "Adding parmameter: " + parameter.ParameterName, hResult);
                }
            }

            // Prepare might throw an exception that we want passed on,
            // but we want to free the statement handle too
            try {
                hResult = TurboDBEngine.TdbStmtPrepare(handle);
                if (hResult < 0) {
                    throw new TurboDBException(connection.Implementation.Handle, handle, "Preparing statement: " + this.commandText, hResult);
                }
            } catch {
                Unprepare();
                throw;
            }
        }
        
        /// <summary>
        /// Changing the text drops any prepared statement, so the next execution prepares the new
        /// text.
        /// </summary>
        public string CommandText { get { return commandText; } set { if (Prepared) Unprepare(); commandText = value; } }
        public int CommandTimeout { get { return commandTimeout; } set { commandTimeout = value; } }
        public CommandType CommandType { get { return commandType; } set { commandType = value; } }
        public TurboDBConnection Connection { get { return connection; } set { connection = value; } }
        public TurboDBTransaction Transaction { get { return null; } set { } }
        public UpdateRowSource UpdatedRowSource { get { return updatedRowSource; } set { updatedRowSource = value; } }
        public TurboDBParameterCollection Parameters { get { return parameters; } }

        private void Initialize() {
            InitializeComponent();
            parameters = new TurboDBParameterCollection();
            CommandTimeout = 30;
            UpdatedRowSource = UpdateRowSource.Both;
            // Going through the property also calls TypeDescriptor.Refresh, so design-time
            // property views read the command again.
            DesignTimeVisible = true;
        }

        public bool DesignTimeVisible { get { return designTimeVisible; } set { designTimeVisible = value; TypeDescriptor.Refresh(this); } }
    }
}
