/*
 * Gives the TurboDB engine an ADO.NET connection object. Each constructor creates a
 * TurboDBConnectionImpl, and almost every property, event and method forwards to it, so connection
 * state lives there rather than here. The class keeps just that implementation and the assembly
 * that called the constructor. Only the GetSchema overloads do real work locally: some collections
 * are fixed tables built in code, while Tables, Columns, Indexes and IndexColumns are filled from
 * GetTableNames, from a query run on this connection, or from TurboDBEngine calls made with the
 * session Handle.
 */
using System;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Data;
using System.Data.Common;
using System.Reflection;
using System.Security;
using System.Text;

namespace FenviRia.TurboDB {
	/// <summary>
	/// Sealed connection class whose designer and license behaviour come from the attribute types
	/// named here, while runtime behaviour is delegated to the implementation object held in the
	/// field at the bottom of the class.
	/// </summary>
	[
	ToolboxItem(true), 
	LicenseProvider(typeof(TurboDBLicenseProvider)), 
	Designer("FenviRia.TurboDB.Design.TurboDBConnectionDesigner, FenviRia.TurboDB.Native20.Designer")
	]

	public sealed class TurboDBConnection : System.Data.Common.DbConnection, ICloneable
	{

		public TurboDBConnection () 
		{	
			// GetCallingAssembly yields the assembly whose code invoked this constructor, and that
			// assembly is kept for the internal CreatingAssembly property.
			creatingAssembly = Assembly.GetCallingAssembly ();
			implementation = new TurboDBConnectionImpl (this);
		}

		/// <summary>
		/// Copy constructor: the new implementation is seeded from the source connection's
		/// implementation, and a null value throws NullReferenceException when value.implementation
		/// is read.
		/// </summary>
		public TurboDBConnection (TurboDBConnection value)
		{
			creatingAssembly = Assembly.GetCallingAssembly ();
			implementation = new TurboDBConnectionImpl (this, value.implementation);
		}

		public TurboDBConnection (string dataSource)
		{
			creatingAssembly = Assembly.GetCallingAssembly ();
			implementation = new TurboDBConnectionImpl (this, dataSource);
		}

		/// <summary>
		/// Explicit implementation so ICloneable callers get an object, while direct callers use
		/// the typed Clone below.
		/// </summary>
		object ICloneable.Clone () { 
			return Clone (); 
		}

		/// <summary>
		/// Because the copy constructor is called from here, the clone records this class's own
		/// assembly as its creator, not the assembly that called Clone.
		/// </summary>
		public TurboDBConnection Clone () { 
			return new TurboDBConnection (this); 
		}

		public void CompressDatabase () { 
			implementation.CompressDatabase (); 
		}

		public void CreateDatabase (TurboDBDatabaseType databaseType) { 
			implementation.CreateDatabase (databaseType); 
		}

		/// <summary>
		/// Commands start with empty text and are bound to this connection; CreateDbCommand also
		/// comes here, so both routes return the same kind of command.
		/// </summary>
		public TurboDBCommand CreateCommand ()
		{
			return new TurboDBCommand ("", this);
		}

		[Description("The version of the TurboDB engine")]
		[Category("Data")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]		
		public override string ServerVersion
		{
			// Read through the implementation on every access; nothing is cached here.
			get { return implementation.ServerVersion; }
		}
	
		[Category("Data")]
		[DefaultValue(TurboDBDatabaseType.Unknown)]
		[Description("Indicates, whether the database is a set of files or a single file containing all database objects.")]
		public TurboDBDatabaseType Type
		{
			// Read-only here: there is no setter, so the value can only change inside the
			// implementation.
			get { return implementation.Type; }
		}

		[DefaultValue(false)]
		[Category ("Data")]
		[Description("A database opened in exclusive mode cannot be used by any other connection.")]
		public bool Exclusive
		{
			get { return implementation.Exclusive; }
			set { implementation.Exclusive = value; }
		}

		[DefaultValue(false)]
		[Category ("Data")]
		[Description("With a read-only connection you cannot execute write commands like INSERT, UPDATE and DELETE.")]
		public bool ReadOnly 
		{
			get { return implementation.ReadOnly; }
			set { implementation.ReadOnly = value; }
		}

		[Category ("Data")]
		[DefaultValue(TurboDBFlushMode.Fast)]
		[Description("With FlushMode == Secure each modification to the database will be written to disk immediately.")]
		public TurboDBFlushMode FlushMode
		{
			// The DefaultValue attributes in this class only steer designer serialization and
			// reset; the real initial values are whatever the implementation starts with.
			get { return implementation.FlushMode; }
			set { implementation.FlushMode = value; }
		}

		[DefaultValue(40000)]
		[Category ("Data")]
		[Description("Size of the cache for this connection in KB")]
		public int CacheSize
		{
			// The 40000 in DefaultValue is what the designer treats as the unchanged value; it
			// does not set the cache size on a new connection.
			get { return implementation.CacheSize; }
			set { implementation.CacheSize = value; }
		}

		// Actual ADO.NET Interface

		public override void ChangeDatabase (string databaseName) { 
			implementation.ChangeDatabase (databaseName); 
		}

		public override void Close () {
			// Closing is left entirely to the implementation, which also owns State and raises any
			// state change.
			implementation.Close ();
		}

		/// <summary>
		/// RefreshProperties.All makes the designer re-read every property after the string
		/// changes, so read-only values such as DataSource and Database are shown again.
		/// </summary>
		[EditorAttribute("FenviRia.TurboDB.Design.TurboDBDataSourceEditor, FenviRia.TurboDB.Native20.Designer", "System.Drawing.Design.UITypeEditor, System.Drawing")]
		[RefreshProperties(RefreshProperties.All)]
		[
		Description("key/value pairs to describe the connection properties"),
		DefaultValue(""),
		SettingsBindable(true)
		]
		[Category ("Data")]
		public override string ConnectionString
		{
			get { return implementation.ConnectionString; }
			set { implementation.ConnectionString = value; }
		}

		[Category ("Data")]
		[Description("Gets the server name or file name of the data source.")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public override string DataSource
		{
			get { return implementation.DataSource; }
		}

		[Category ("Data")]
		[Description("Gets the name of the current database or the database to be used after a connection is opened.")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public override string Database
		{
			get { return implementation.Database; }
		}

		public override DataTable GetSchema ()
		{
			// With no argument, the list of supported collections is returned, as built in the
			// branch below.
			return GetSchema (DbMetaDataCollectionNames.MetaDataCollections);
		}

		/// <summary>
		/// Dispatches on the collection name. The first four checks use == and so match
		/// case-sensitively, while Columns, Indexes and IndexColumns match ignoring case. A null
		/// name fails every == check and then throws NullReferenceException at the Equals call, and
		/// any other unknown name throws NotSupportedException.
		/// </summary>
		public override DataTable GetSchema (string collectionName)
		{
			DataTable dt;

			// Lists each collection with its number of restrictions and identifier parts, e.g.
			// IndexColumns takes three.
			if (collectionName == DbMetaDataCollectionNames.MetaDataCollections) {
				dt = new DataTable ();
				dt.Columns.Add ("CollectionName", typeof (string));
				dt.Columns.Add ("NumberOfRestriction", typeof (int));
				dt.Columns.Add ("NumberOfIdentifierParts", typeof (int));
				dt.Rows.Add (new object [] { DbMetaDataCollectionNames.DataSourceInformation, 0, 0 });
				dt.Rows.Add (new object [] { DbMetaDataCollectionNames.DataTypes, 0, 0 });
				dt.Rows.Add (new object [] { DbMetaDataCollectionNames.ReservedWords, 0, 0 });
				dt.Rows.Add (new object [] { "Tables", 1, 1 });
				dt.Rows.Add (new object [] { "Columns", 2, 2 });
				dt.Rows.Add (new object [] { "Indexes", 2, 2 });
				dt.Rows.Add (new object [] { "IndexColumns", 3, 3 });
				return dt;
			}

			// One row describing the SQL dialect. Parameters use a colon prefix, so formatting
			// ":{0}" with id gives :id; quoted identifiers use double quotes with an embedded
			// quote doubled; string literals use single quotes with '' inside.
			if (collectionName == DbMetaDataCollectionNames.DataSourceInformation) {
				dt = new DataTable ();
				dt.Columns.Add ("CompositeIdentifierSeparatorPattern", typeof (string));
				dt.Columns.Add ("DataSourceProductName", typeof (string));
				dt.Columns.Add ("DataSourceProductVersion", typeof (string));
				dt.Columns.Add ("DataSourceProductVersionNormalized", typeof (string));
				dt.Columns.Add ("GroupByBehavior", typeof (GroupByBehavior));
				dt.Columns.Add ("IdentifierPattern", typeof (string));
				dt.Columns.Add ("IdentifierCase", typeof (IdentifierCase));
				dt.Columns.Add ("OrderByColumnsInSelect", typeof (bool));
				dt.Columns.Add ("ParameterMarkerFormat", typeof (string));
				dt.Columns.Add ("ParameterMarkerPattern", typeof (string));
				dt.Columns.Add ("ParameterNameMaxLength", typeof (int));
				dt.Columns.Add ("ParameterNamePattern", typeof (string));
				dt.Columns.Add ("QuotedIdentifierPattern", typeof (string));
				dt.Columns.Add ("QuotedIdentifierCase", typeof (IdentifierCase));
				dt.Columns.Add ("StatementSeparatorPattern", typeof (string));
				dt.Columns.Add ("StringLiteralPattern", typeof (string));
				dt.Columns.Add ("SupportedJoinOperators", typeof (SupportedJoinOperators));
				dt.Rows.Add (new object [] {
					".",
					"TurboDB Native",
					"5.0.5",
					"05.00.005",
					GroupByBehavior.ExactMatch,
					"[A-Za-z0-9_#$]*",
					IdentifierCase.Insensitive,
					true,
					":{0}",
					":([A-Za-z0-9_$#]*)",
					40,
					"[A-Za-z0-9_#$]*",
					"([^\"]|\"\")*",
					IdentifierCase.Insensitive,
					";",
					"'([^']|'')*'",
					SupportedJoinOperators.Inner | SupportedJoinOperators.LeftOuter | SupportedJoinOperators.RightOuter | SupportedJoinOperators.FullOuter
					});

				return dt;
			}
			// One row per TurboDBType, written through AddSchemaDataTypesRow, whose argument order
			// must match the column order set up here.
			if (collectionName == DbMetaDataCollectionNames.DataTypes) {
				dt = new DataTable ();
				dt.Columns.Add ("TypeName", typeof (string));
				dt.Columns.Add ("ProviderDbType", typeof (int));
				dt.Columns.Add ("ColumnSize", typeof (long));
				dt.Columns.Add ("CreateFormat", typeof (string));
				dt.Columns.Add ("CreateParameters", typeof (string));
				dt.Columns.Add ("DataType", typeof (string));
				dt.Columns.Add ("IsAutoincrementable", typeof (bool));
				dt.Columns.Add ("IsBestMatch", typeof (bool));
				dt.Columns.Add ("IsCaseSensitive", typeof (bool));
				dt.Columns.Add ("IsFixedLength", typeof (bool));
				dt.Columns.Add ("IsFixedPrecisionScale", typeof (bool));
				dt.Columns.Add ("IsLong", typeof (bool));
				dt.Columns.Add ("IsNullable", typeof (bool));
				dt.Columns.Add ("IsSearchable", typeof (bool));
				dt.Columns.Add ("IsSearchableWithLike", typeof (bool));
				dt.Columns.Add ("IsUnsigned", typeof (bool));
				dt.Columns.Add ("MaximumScale", typeof (short));
				dt.Columns.Add ("MinimumScale", typeof (short));
				dt.Columns.Add ("IsConcurrencyType", typeof (short));
				dt.Columns.Add ("IsLiteralsSupported", typeof (bool));
				dt.Columns.Add ("LiteralPrefix", typeof (string));
				dt.Columns.Add ("LiteralSuffix", typeof (string));
				dt.Columns.Add ("NativeDataType", typeof (string));

				// TypeName comes from the enum member's name and ProviderDbType from its integer
				// value. CreateFormat takes CreateParameters as its placeholders, e.g. CHAR({0})
				// with length 40 gives CHAR(40).
				AddSchemaDataTypesRow (dt, TurboDBType.AutoInc, 7, "AUTOINC('{0}')", "id index description", "System.Int32", true, false, false, true, true, false, false, true, false, true, 0, 0, false, true, "", "");
				// Scale columns get DBNull where scale does not apply; literal prefix and suffix
				// are quotes for types written as quoted literals.
				AddSchemaDataTypesRow (dt, TurboDBType.Blob, 2147483647, "LONGVARBINARY", "", "System.Byte[]", false, true, false, false, false, true, true, false, false, true, DBNull.Value, DBNull.Value, false, true, "'", "'");
				AddSchemaDataTypesRow (dt, TurboDBType.Boolean, 4, "BOOLEAN", "", "System.Boolean", false, true, false, true, true, false, true, true, false, true, DBNull.Value, DBNull.Value, false, true, "", "");
				AddSchemaDataTypesRow (dt, TurboDBType.Byte, 3, "BYTE", "", "System.Byte", false, true, false, true, true, false, true, true, false, true, 0, 0, false, true, "", "");
				AddSchemaDataTypesRow (dt, TurboDBType.Date, 10, "DATE", "", "System.DateTime", false, false, false, true, true, false, true, true, false, true, DBNull.Value, DBNull.Value, false, true, "'", "'");
				AddSchemaDataTypesRow (dt, TurboDBType.DateTime, 23, "TIMESTAMP", "", "System.DateTime", false, true, false, true, true, false, true, true, false, false, DBNull.Value, DBNull.Value, false, true, "'", "'");
				AddSchemaDataTypesRow (dt, TurboDBType.Enum, 40, "ENUM({0})", "value list", "System.Enum", false, true, false, true, true, false, true, true, false, true, DBNull.Value, DBNull.Value, false, true, "'", "'");
				AddSchemaDataTypesRow (dt, TurboDBType.Float, 19, "DOUBLE PRECISION({0}", "scale", "System.Double", false, true, false, true, false, false, true, true, false, false, 13, 0, false, true, "", "");
				AddSchemaDataTypesRow (dt, TurboDBType.Guid, 38, "GUID", "", "System.Guid", false, true, false, true, true, false, true, true, false, true, DBNull.Value, DBNull.Value, false, true, "'", "'");
				AddSchemaDataTypesRow (dt, TurboDBType.Integer, 10, "INTEGER", "", "System.Int32", false, true, false, true, true, false, true, true, false, false, 0, 0, false, true, "", "");
				AddSchemaDataTypesRow (dt, TurboDBType.LargeInt, 19, "BIGINT", "", "System.Int64", false, true, false, true, true, false, true, true, false, false, 0, 0, false, true, "", "");
				AddSchemaDataTypesRow (dt, TurboDBType.Link, 80, "LINK('{0}')", "parent table", "System.Int32", false, false, false, false, false, false, true, true, false, true, DBNull.Value, DBNull.Value, false, true, "", "");
				AddSchemaDataTypesRow (dt, TurboDBType.Memo, 2147483647, "LONGVARCHAR", "", "System.String", false, false, false, false, false, true, true, false, false, true, DBNull.Value, DBNull.Value, false, true, "'", "'");
				AddSchemaDataTypesRow (dt, TurboDBType.Relation, 255, "RELATION('{0}')", "parent table", "System.String", false, false, false, false, false, true, true, false, false, true, DBNull.Value, DBNull.Value, false, true, "'", "'");
				AddSchemaDataTypesRow (dt, TurboDBType.SmallInt, 5, "SMALLINT", "", "System.Int16", false, true, false, true, true, false, true, true, false, false, 0, 0, false, true, "", "");
				AddSchemaDataTypesRow (dt, TurboDBType.String, 1024, "CHAR({0})", "length", "System.String", false, false, true, false, false, false, true, true, true, true, DBNull.Value, DBNull.Value, false, true, "'", "'");
				AddSchemaDataTypesRow (dt, TurboDBType.Time, 12, "TIME PRECISION({0})", "precision (1=hours, 2=minutes, 3=seconds, 4=milliseconds)", "String.DateTime", false, false, false, false, false, false, true, true, false, true, DBNull.Value, DBNull.Value, false, true, "'", "'");
				AddSchemaDataTypesRow (dt, TurboDBType.WideMemo, 2147483647, "LONGVARWCHAR", "", "System.String", false, false, true, false, false, true, true, false, false, true, DBNull.Value, DBNull.Value, false, true, "'", "'");
				AddSchemaDataTypesRow (dt, TurboDBType.WideString, 1024, "WCHAR({0})", "length", "System.String", false, true, true, false, false, false, true, true, true, true, DBNull.Value, DBNull.Value, false, true, "'", "'");

				return dt;
			}
			// Catalog and schema are always DBNull and every entry is typed "Table"; an empty name
			// array gives a table with no rows.
			if (collectionName == "Tables") {
				dt = new DataTable ();
				dt.Columns.Add ("table_catalog", typeof (string));
				dt.Columns.Add ("table_schema", typeof (string));
				dt.Columns.Add ("table_name", typeof (string));
				dt.Columns.Add ("table_type", typeof (string));
				string [] tables = GetTableNames ();
				foreach (string tableName in tables) {
					dt.Rows.Add (new object [] { DBNull.Value, DBNull.Value, tableName, "Table" });
				}
				return dt;
			}
			// Lists only these five keywords.
			if (collectionName == DbMetaDataCollectionNames.ReservedWords) {
				dt = new DataTable ();
				dt.Columns.Add ("ReservedWord", typeof (string));
				dt.Rows.Add (new object [] { "SELECT" });
				dt.Rows.Add (new object [] { "FROM" });
				dt.Rows.Add (new object [] { "WHERE" });
				dt.Rows.Add (new object [] { "GROUP" });
				dt.Rows.Add (new object [] { "BY" });
				return dt;
			}
			else if (collectionName.Equals ("Columns", StringComparison.InvariantCultureIgnoreCase) ||
					 collectionName.Equals ("Indexes", StringComparison.InvariantCultureIgnoreCase) ||
					 collectionName.Equals ("IndexColumns", StringComparison.InvariantCultureIgnoreCase)) {
				// Delegates with three empty restrictions. The Columns branch treats an empty
				// first value as every table, and the index branches pass it on to the engine as
				// the table name.
				return GetSchema (collectionName, new string [] { "" , "", "" });

			} else
				throw new NotSupportedException (String.Format ("Schema collection '{0}'", collectionName));

		}

		/// <summary>
		/// Handles the restricted collections; any other name falls back to the single-argument
		/// overload. A null array, or one too short for the index read, throws before any row is
		/// added.
		/// </summary>
		public override DataTable GetSchema (string collectionName, string [] restrictionValues)
		{
			if (collectionName.Equals ("Columns", StringComparison.InvariantCultureIgnoreCase)) {
				DataTable dt = new DataTable ();
				dt.Columns.Add ("table_catalog", typeof (string));
				dt.Columns.Add ("table_schema", typeof (string));
				dt.Columns.Add ("table_name", typeof (string));
				dt.Columns.Add ("column_name", typeof (string));
				dt.Columns.Add ("ordinal_position", typeof (short));
				dt.Columns.Add ("column_default", typeof (string));
				dt.Columns.Add ("is_nullable", typeof (bool));
				dt.Columns.Add ("data_type", typeof (string));
				dt.Columns.Add ("character_maximum_length", typeof (int));
				dt.Columns.Add ("numeric_precision", typeof (byte));
				dt.Columns.Add ("numeric_scale", typeof (int));

				// The first restriction is an exact, case-sensitive table name, or an empty string
				// for all tables.
				string [] tables = GetTableNames (); 
				foreach (string tableName in tables) {
					if (restrictionValues [0] == "" || restrictionValues [0] == tableName) {
						DataTable tst;
						// Double quotes in the name are doubled so it survives quoting, e.g. my"t
						// becomes "my""t"; the reader only provides the schema and is disposed
						// before its rows are read.
						using (TurboDBCommand schemaCommand = new TurboDBCommand (String.Format ("select * from \"{0}\"", tableName.Replace ("\"", "\"\"")), this))
						using (IDataReader schemaReader = schemaCommand.ExecuteReader ())
							tst = schemaReader.GetSchemaTable ();
						// Maps each row of the reader's schema table onto the
						// INFORMATION_SCHEMA-style columns; data_type is the name of the
						// TurboDBType cast from ProviderType.
						foreach (DataRow row in tst.Rows) {
						    dt.Rows.Add (new object [] { DBNull.Value, DBNull.Value, tableName, row["ColumnName"], row["ColumnOrdinal"], DBNull.Value, row["AllowDBNull"], ((TurboDBType)row["ProviderType"]).ToString (), row["ColumnSize"], row["NumericPrecision"], row["NumericScale"] });
						}
					}
				}
				return dt;
			}
			else if (collectionName.Equals ("Indexes", StringComparison.InvariantCultureIgnoreCase)) {
				DataTable dt = new DataTable ();
				dt.Columns.Add ("constraint_catalog", typeof (string));
				dt.Columns.Add ("constraint_schema", typeof (string));
				dt.Columns.Add ("constraint_name", typeof (string));
				dt.Columns.Add ("table_catalog", typeof (string));
				dt.Columns.Add ("table_schema", typeof (string));
				dt.Columns.Add ("table_name", typeof (string));
				dt.Columns.Add ("is_unique", typeof (bool));
				dt.Columns.Add ("is_primary", typeof (bool));
				// Receives the index description text, which this branch does not read; only the
				// key type returned by the call is used.
				StringBuilder indexName = new StringBuilder (1024);
				short keyType;
				// Reuses a relation handle already held by the session for the table; a value of
				// zero or less means none was found, and the table is opened instead.
				short baseTableHandle = TurboDBEngine.TdbSessFindRltnHdl (Handle, restrictionValues [0]);
				if (baseTableHandle <= 0 ) {
					baseTableHandle = TurboDBEngine.TdbSessOpenTable (this.Handle, restrictionValues [0], "", (ushort) 65279);
				}
				// A handle of zero or less after the open attempt yields an empty result table
				// rather than an error.
				if (baseTableHandle > 0) {
					StringBuilder indexNames = new StringBuilder (1024);
					TurboDBEngine.TdbRltnGetIndexNames (baseTableHandle, indexNames, 1024);
					// Index names arrive comma-separated in a 1024-character buffer; if the text
					// is empty, Split still returns one empty name, so one row with an empty
					// constraint_name is added.
					string [] indexNamesArray = indexNames.ToString ().Split (',');
					foreach (string name in indexNamesArray) {
						keyType = TurboDBEngine.TdbRltnGetIndexDesc (baseTableHandle, name, indexName, 1024, true, false);

						// is_unique is true for Unique or Autoinc keys, while is_primary is true
						// only for Unique.
						dt.Rows.Add (new object [] {DBNull.Value, DBNull.Value, name, DBNull.Value, DBNull.Value, restrictionValues [0], (keyType == (short)TurboDBIndexType.Unique || keyType == (short)TurboDBIndexType.Autoinc), (keyType ==(short)TurboDBIndexType.Unique), });
					}
				}
				return dt;
			} 
			else if (collectionName.Equals ("IndexColumns", StringComparison.InvariantCultureIgnoreCase)) {
				DataTable dt = new DataTable ();
				dt.Columns.Add ("constraint_catalog", typeof (string));
				dt.Columns.Add ("constraint_schema", typeof (string));
				dt.Columns.Add ("constraint_name", typeof (string));
				dt.Columns.Add ("table_catalog", typeof (string));
				dt.Columns.Add ("table_schema", typeof (string));
				dt.Columns.Add ("table_name", typeof (string));
				dt.Columns.Add ("column_name", typeof (string));
				dt.Columns.Add ("ordinal_position", typeof (string));
				dt.Columns.Add ("KeyType", typeof (ushort));
				StringBuilder indexName = new StringBuilder (1024);
								
				// Same handle lookup and fallback open as the Indexes branch, keyed on the first
				// restriction.
				short baseTableHandle = TurboDBEngine.TdbSessFindRltnHdl (Handle, restrictionValues [0]);
				if (baseTableHandle <= 0 ) {
					baseTableHandle = TurboDBEngine.TdbSessOpenTable (this.Handle, restrictionValues [0], "", (ushort) 65279);
				}
				if (baseTableHandle > 0) {
				    	StringBuilder indexNames = new StringBuilder (1024);
					TurboDBEngine.TdbRltnGetIndexNames (baseTableHandle, indexNames, 1024);
					string [] indexNamesArray = indexNames.ToString ().Split (',');
					foreach (string name in indexNamesArray) {
						// A null second restriction selects every index; otherwise only the index
						// whose name matches ignoring case is expanded.
						if (restrictionValues [1] == null || restrictionValues [1].Equals (name, StringComparison.InvariantCultureIgnoreCase))
						{
							TurboDBEngine.TdbRltnGetIndexDesc (baseTableHandle, name, indexName, 1024, true, false);
							// The description text is split on commas into column names numbered
							// from 1, so "LastName,FirstName" gives ordinals 1 and 2.
							string [] colNames = indexName.ToString ().Split (',');
							int col = 0;
							foreach (string colName in colNames) {
								col++;
								// The key type is always written as 0 here.
								AddSchemaIndexColumnsRow (dt, restrictionValues [0], name, colName, col, 0);
							}
						}
					}
				}
				return dt;
			}
			else
				return GetSchema (collectionName);
		}

		public string [] GetTableNames ()
		{
			// Table names come from the implementation; the schema branches above rely on this
			// list.
			return implementation.GetTableNames ();
		}

		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public short Handle
		{
			// The session handle that the schema branches pass to TurboDBEngine.
			get { return implementation.Handle; }
		}

		public override void Open ()
		{
			implementation.Open ();
		}

		public void SetDataSource (string dataSource)
		{
			// Public route to change the data source through the implementation.
			implementation.SetDataSource (dataSource);
		}

		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public override ConnectionState State
		{
			get { return implementation.State; }
		}

		/// <summary>
		/// Handlers are stored on the implementation, not on this object, so they follow whatever
		/// that object raises.
		/// </summary>
		public override event StateChangeEventHandler StateChange
		{
			add { implementation.StateChange += value; }
			remove { implementation.StateChange -= value; }
		}

		/// <summary>
		/// Same forwarding as StateChange: subscribers are attached to the implementation.
		/// </summary>
		public event TurboDBPasswordNeededEventHandler PasswordNeeded
		{
			add { implementation.PasswordNeeded += value; }
			remove { implementation.PasswordNeeded -= value; }
		}

		// Internal Members

		protected override DbTransaction BeginDbTransaction (IsolationLevel isolationLevel)
		{
			// Transactions are created by the implementation; the isolation level is passed
			// through unchanged.
			return implementation.BeginDbTransaction (isolationLevel);
		}

		protected override DbCommand CreateDbCommand () 
		{

			return CreateCommand();
		}

		protected override void Dispose (bool disposing)
		{
			// The implementation is disposed only on an explicit Dispose, not from a finalizer;
			// the base class is always called afterwards.
			if (disposing)
				implementation.Dispose ();
			base.Dispose (disposing);
		}

		public short GetRltnHdl (string rltnName)
		{
			// Forwards to the implementation's base-table lookup under a different method name.
			return implementation.GetBaseTableRltnHdl (rltnName);
		}

		/// <summary>
		/// Lets other classes in this assembly reach the implementation directly, bypassing this
		/// wrapper.
		/// </summary>
		internal TurboDBConnectionImpl Implementation
		{
			get { return implementation; }
		}

		internal Assembly CreatingAssembly
		{
			get { return creatingAssembly; }
		}

		internal void StealPasswordEvent (TurboDBConnection connection)
		{
			// Hands the other connection's implementation to this one's StealPasswordEvent; what
			// gets moved is decided there.
			implementation.StealPasswordEvent (connection.implementation);
		}

		/// <summary>
		/// Builds a DataTypes row positionally: the 22 arguments plus a trailing DBNull for
		/// NativeDataType fill the 23 columns in the order they were added.
		/// </summary>
		private void AddSchemaDataTypesRow (DataTable table, TurboDBType turboDBType, long columnSize, string createFormat, string createParameters, string dataType, bool isAutoincrementable, bool isBestMatch, bool isCaseSensitive, bool isFixedLength, bool isFixedPrecisionScale, bool isLong, bool isNullable, bool isSearchable, bool isSearchableWithLike, bool isUnsigned, object maximumScale, object minimumScale, bool isConcurrencyType, bool isLiteralsSupported, string literalPrefix, string literalSuffix)
		{
			table.Rows.Add (new object [] { turboDBType.ToString(), (int)turboDBType, columnSize, createFormat, createParameters, dataType, isAutoincrementable, isBestMatch, isCaseSensitive, isFixedLength, isFixedPrecisionScale, isLong, isNullable, isSearchable, isSearchableWithLike, isUnsigned, maximumScale, minimumScale, isConcurrencyType, isLiteralsSupported, literalPrefix, literalSuffix, DBNull.Value});
		}

		/// <summary>
		/// Catalog and schema columns are DBNull and the values fill the IndexColumns layout in
		/// order; ordinal is stored in a string-typed column.
		/// </summary>
		private void AddSchemaIndexColumnsRow(DataTable table, string tableName, string indexName, string columnName, int ordinal, ushort keyType)
		{
		    table.Rows.Add (new object [] { DBNull.Value, DBNull.Value, indexName, DBNull.Value, DBNull.Value, tableName, columnName, ordinal, keyType});
		}
		// Attributes

		private TurboDBConnectionImpl implementation;
		/// <summary>
		/// Set once in each constructor and never changed; read only through CreatingAssembly.
		/// </summary>
		private Assembly creatingAssembly;
	}

}
