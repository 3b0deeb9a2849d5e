namespace FenviRia.TurboDB  {
using System;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Data;
using System.Data.Common;

/// <summary>    
/// This class implements the TurboDB Command class illustrating the use of the DesignerAttribute 
/// and the EditorAttribute.
/// 
/// 
///  </summary>
#pragma warning disable 0200

[Designer("FenviRia.TurboDB.Design.TurboDBCommandDesigner, FenviRia.TurboDB.Native20.Designer")]
[Editor("FenviRia.TurboDB.Design.TurboDBCommandEditor, FenviRia.TurboDB.Native20.Designer", "System.Drawing.Design.UITypeEditor, System.Drawing")]
[ToolboxItem(true)]
public sealed class TurboDBCommand : DbCommand, ICloneable {
    private TurboDBCommandImpl implementation = new TurboDBCommandImpl();
    
    /// <summary>
    /// The default constructor.
    /// </summary>
    /// <remarks>
    /// <para>
    /// The base constructor initializes all fields to their default values.
    /// 
    /// </para>
    /// </remarks>
    public TurboDBCommand() : base() {
    }

    /// <summary>
    /// Initializes a new instance of TurboDBCommand with a connection and an empty command text.
    /// 
    /// </summary>
    /// <param name="connection">
    /// <para>
    /// A <see cref="TurboDBConnection"/> object representing the connection to a TurboDB 
    /// Database.
    /// </para>
    /// </param>
    public TurboDBCommand(TurboDBConnection connection) : base() {
        // Command text starts as an empty string, matching the DefaultValue("") declared on
        // CommandText.
        implementation.Connection = connection;
        implementation.CommandText = "";
    }

    /// <summary>
    /// Initializes a new instance of TurboDBCommand with a copy of the specified command.
    /// </summary>
    /// <param name="value">The <see cref="TurboDBCommand"/> object to copy.</param>
    /// <remarks>
    /// TurboDBCommand implements ICloneable.  Therefore, you can use the
    /// the copy constructor to create new instances.  Syntax for C# is 
    /// <code>TurboDBCommand newCommand = new TurboDBCommand(oldCommand);</code>
    /// </remarks>
    public TurboDBCommand(TurboDBCommand value) : base() 
    {
	    // This replaces the TurboDBCommandImpl made by the field initializer with one built from
	    // the source command, so the two commands do not share one implementation object.
	    implementation = new TurboDBCommandImpl(value.implementation);
    }

    /// <summary>
    /// Initializes a new instance of the <see cref="TurboDBCommand"/> class with the text of the query 
    /// and a <see cref="TurboDBConnection"/>.
    /// </summary>
    /// <param name="cmdText">The text of the query.</param>
    /// <param name="connection">A <see cref="TurboDBConnection"/> that represents the connection.</param>
    public TurboDBCommand(string cmdText, TurboDBConnection connection) : base() 
    {
        // Text and connection go straight to the implementation; nothing here checks that either
        // is non-null.
        implementation.CommandText = cmdText;
        implementation.Connection = connection;
    }

	/// <summary>
	/// The explicit ICloneable member returns object and forwards to the typed Clone, so both paths
	/// give the same kind of copy.
	/// </summary>
	object System.ICloneable.Clone() 
    {
	    return Clone();
    }

	/// <summary>
	/// Creates a duplicate of this command.
	/// </summary>
	/// <returns>
	/// A TurboDBCommand object that is a duplicate of this TurboDBCommand.  
	/// </returns>
	public TurboDBCommand Clone() 
	{
		return new TurboDBCommand(this);
	}

    /// <summary>
    /// Attempts to cancel the execution of a <see cref="TurboDBCommand"/>.
    /// </summary>
    public override void Cancel() {
         // Cancel is passed on to the implementation without any check of its own.
         implementation.Cancel();
     }

    /// <summary>
    /// Gets or sets the <see cref="TurboDBConnection"/> used by this <see cref="TurboDBCommand"/>.
    /// </summary>
    /// <value>The connection to a data source. The default value is a null reference.</value>
    [DefaultValue((string)null)]
    [Category("Data")]
    [Description("Connection to data source used for this command.")]
    public TurboDBConnection Connection {
        // Every public property only forwards to the implementation, so the command wrapper keeps
        // no state of its own.
        get { return implementation.Connection; }
        set { implementation.Connection = value; }
    }

    /// <summary>
    /// Gets or sets the <see cref="TurboDBTransaction"/> within which the <see cref="TurboDBCommand"/> executes.
    /// </summary>
    /// <value>The transaction within which a Command object of a .NET Data Provider executes.  
    /// The default value is 'no trasaction'; null reference.
    /// </value>
    // DesignerSerializationVisibility.Hidden prevents VS IDE from trying to serialize TurboDBCommand.Transaction
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
    public TurboDBTransaction Transaction {
        get { return implementation.Transaction; }
        set { implementation.Transaction = value; }
    }

    /// <summary>
    /// Gets or sets the SQL statement or table name to execute at
    ///  the data source.
    /// </summary>
    /// <value>The SQL statement or table name to execute. The default value is an empty string.</value>
    [ Editor("FenviRia.TurboDB.Design.TurboDBQueryEditor, FenviRia.TurboDB.Native20.Designer", "System.Drawing.Design.UITypeEditor, System.Drawing"),
    RefreshProperties(RefreshProperties.All), DefaultValue(""), Category("Data"), Description("Table name (CommandType == TableDirect) or SQL statement (CommandType == Text)")]
    public override string CommandText {
        get { return implementation.CommandText; }
        set { implementation.CommandText = value;}
    }
    /// <summary>
    /// Gets or sets the wait time before terminating the attempt to execute a command and generating an error.
    /// </summary>
    /// <value>
    /// The time (in seconds) to wait for the command to execute. The default value is 30 seconds.
    /// </value>
    [Category("Data"),
    Description("No effect with a file-based database"),
    DefaultValue(30)]
    public override int CommandTimeout {
        // The Description says the timeout has no effect with a file-based database; the value is
        // only stored and read back.
        get { return implementation.CommandTimeout; }
        set { implementation.CommandTimeout = value; }
    }

    /// <summary>
    /// Indicates or specifies how the <see cref="CommandText"/> property is interpreted.
    /// </summary>
    /// <value>One of the <see cref="System.Data.CommandType"/> values. The default is CommandType.Text.</value>
    [Category("Data"),
    Description("Indicates whether CommandText is just a table name (TableDirect) or a SQL statement (Text). StoredProcedure is not supported."),
    RefreshProperties(RefreshProperties.All), DefaultValue(CommandType.Text)]
    public override CommandType CommandType { 
        // TableDirect makes CommandText a table name, and Text makes it a SQL statement; the
        // Description says StoredProcedure is not supported.
        get { return implementation.CommandType; }
        set { implementation.CommandType = value; } 
    }

    /// <summary>
    /// Gets the <see cref="TurboDBParameterCollection"/>.
    /// </summary>
    /// <value>The parameters of the SQL statement. 
    /// The default is an empty collection.</value>
    // DesignerSerializationVisibility.DesignerSerializationVisibility.Content make VS show TurboDBCommand.Parameters
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Content), Description("Collection of parameters used in the command text."), Category("Data")]
    public TurboDBParameterCollection Parameters {
        get { return implementation.Parameters; }
    }

    /// <summary>
    /// Creates a new instance of a <see cref="TurboDBParameter"/> object.
    /// </summary>
    /// <returns>A TurboDBParameter object.</returns>
    public TurboDBParameter CreateParameter() {
        return implementation.CreateParameter();
    }

    /// <summary>
    /// Gets or sets a value indicating whether the command object should be visible in a customized interface control.
    /// </summary>
    /// <value>true if visible; otherwise no. The default is true.</value>
    //Hide this property from the other designer since it is only applicable to the Winforms designer
    [EditorBrowsable(EditorBrowsableState.Never), Browsable(false), DesignOnly(true), DefaultValue(true)]
    public override bool DesignTimeVisible {
        // This property is hidden from designers other than the WinForms one, so it is never shown
        // in a property grid.
        get { return implementation.DesignTimeVisible; }
        set { 
            implementation.DesignTimeVisible = value;
            // TypeDescriptor.Refresh is called after the value changes, so a designer redraws with
            // the new visibility.
            TypeDescriptor.Refresh(this); // Notifies the designer that it should update the UI.
        }
    }

    /// <summary>
    /// Both execute methods run through the same implementation object as the readers, and
    /// therefore share its connection and transaction.
    /// </summary>
    public override int ExecuteNonQuery() {
        return implementation.ExecuteNonQuery();
    }

    public override object ExecuteScalar() {
        return implementation.ExecuteScalar();
    }

    /// <summary>
    /// Sends the <see cref="CommandText"/> to the <see cref="TurboDBCommand.Connection"/> and builds a <see cref="TurboDBDataReader"/>.
    /// </summary>
    /// <returns>A TurboDBDataReader object.</returns>
    public new TurboDBDataReader ExecuteReader() {
        // This hides DbCommand.ExecuteReader with a typed TurboDBDataReader return, so callers
        // need no cast.
        return implementation.ExecuteReader();
    }

    /// <summary>
    /// Sends the <see cref="CommandText"/> to the <see cref="TurboDBCommand.Connection"/>, and builds a <see cref="TurboDBDataReader"/> using one of the <see cref="CommandBehavior"/> values.
    /// </summary>
    /// <param name="behavior">One of the <see cref="CommandBehavior"/> values.</param>
    /// <returns>A TurboDBDataReader object.</returns>
    public new TurboDBDataReader ExecuteReader(CommandBehavior behavior) {
        return implementation.ExecuteReader(behavior);
    }

    public override void Prepare() {
        implementation.Prepare();
    }

    /// <summary>
    /// Gets or sets a value that specifies how query results will be applied to the <see cref="System.Data.DataRow"/> when used by the Update method of a <see cref="TurboDBDataAdapter"/>.
    /// </summary>
    /// <value>One of the <see cref="UpdateRowSource"/> values.</value>
    [Description("Indicates how query results will be applied to the existing data set"), 
    Category("Update"), 
    DefaultValue(UpdateRowSource.Both)]
    public override UpdateRowSource UpdatedRowSource {
        get { return implementation.UpdatedRowSource; }
        set { implementation.UpdatedRowSource = value; }
    }
    
    /// <summary>
    /// The DbCommand factory reuses CreateParameter, which gives the base-class path the same
    /// parameter type.
    /// </summary>
    protected override DbParameter CreateDbParameter() {
        return CreateParameter();
    }

    protected override DbConnection DbConnection {
        get { return Connection; }
        // The cast throws InvalidCastException if a DbConnection of another provider is assigned
        // through the base class.
        set { Connection = (TurboDBConnection)value; }
    }

    protected override DbParameterCollection DbParameterCollection {
        get { return Parameters; }
    }

    protected override DbTransaction DbTransaction {
        get { return Transaction; }
        // The cast throws InvalidCastException if a DbTransaction from another provider is
        // assigned through the base class.
        set { Transaction = (TurboDBTransaction) value; }
    }

    // Main method: ExecuteDbDataReader is called by ExecuteReader to execute the query, and return a data reader
    protected override DbDataReader ExecuteDbDataReader(CommandBehavior behavior) {
        // The base-class ExecuteReader ends up here, and it uses the same implementation call as
        // the typed overload.
        return implementation.ExecuteReader(behavior);
    }
    
    protected override void Dispose(bool disposing) {
        // The implementation is disposed only on an explicit Dispose, never from a finalizer, and
        // the base cleanup runs in both cases.
        if (disposing) {
            implementation.Dispose();
        }
        base.Dispose(disposing);
    }

    /// <summary>
    /// Other types in the assembly use this property to get at the implementation behind the public
    /// command.
    /// </summary>
    internal TurboDBCommandImpl Implementation {
        get { return implementation; }
    }
}
#pragma warning restore 0200
}
