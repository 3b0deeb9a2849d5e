namespace FenviRia.TurboDB
{
    using System;
    using System.ComponentModel;    
    using System.Data;    
    using System.Collections;

    /// <summary>
    /// Maps a column in <see cref="TurboDBBulkCopy"/> instance's data source to a column in its desination table in a DB.
    /// </summary>
    /// <remarks>
    /// <para>
    /// We design the column mapping as the same as the Sql-oriented approach. This will make
    /// TurboDBBulkCopy's member names compatible with the sqlBulkCopy. 
    /// </para>
    /// </remarks>
    public class TurboDBBulkCopyColumnMapping 
    {
        #region Fields

        /// <summary>
        /// Any ordinal at or below -1 counts as unset, so a negative ordinal passed to a
        /// constructor is treated the same as giving none.
        /// </summary>
        private const int NullOrdinal = ( -1 );
        /// <summary>
        /// Names default to "" rather than null, so the Length checks below work; setting a name to
        /// null makes those checks throw NullReferenceException.
        /// </summary>
        private string sourceColumn    = "";
        private string destinationColumn = "";
        private int sourceOrdinal      = NullOrdinal;
        private int destinationOrdinal = NullOrdinal;

        #endregion

        #region Constructors and Destructors

        /// <summary>
        /// Creates a new column mapping instance.
        /// </summary>
        public TurboDBBulkCopyColumnMapping( ) 
        {            
        }

        /// <summary>
        /// Creates a new column mapping instance, referring to the source and 
        /// destination column by ordinal.
        /// </summary>
        /// <param name="sourceOrdinal">The zero-based ordinal of the source column</param>
        /// <param name="destinationOrdinal">The zero-based ordinal of destination column</param>
        public TurboDBBulkCopyColumnMapping( int sourceOrdinal, int destinationOrdinal )  
        {
            // An ordinal mapping leaves both names empty, and the schema check fills them in later
            // by ordinal.
            this.sourceOrdinal      =   sourceOrdinal;
            this.destinationOrdinal =   destinationOrdinal;
        }

        /// <summary>
        /// Creates a new column mapping instance, referring to the source column by 
        /// ordinal and the destination column by name.
        /// </summary>
        /// <param name="sourceOrdinal">The zero-based ordinal of the source column</param>
        /// <param name="destinationColumn">The name of the destination column</param>
        public TurboDBBulkCopyColumnMapping( int sourceOrdinal, string destinationColumn )  
        {
            this.sourceOrdinal      =   sourceOrdinal;
            this.destinationColumn  =   destinationColumn;
        }

        /// <summary>
        /// Creates a column mapping instance, referring to the source column by name and the destination
        /// column by ordinal.
        /// </summary>
        /// <param name="sourceColumn">The name of the source column</param>
        /// <param name="destinationOrdinal">The zero-based ordinal of destination column</param>
        public TurboDBBulkCopyColumnMapping( string sourceColumn, int destinationOrdinal )
        {
            this.sourceColumn       =   sourceColumn;
            this.destinationOrdinal =   destinationOrdinal;
        }

        /// <summary>
        /// Creates a column mapping instance, referring to the source and destination columns
        /// by name.
        /// </summary>
        /// <param name="sourceColumn">The name of the source column</param>
        /// <param name="destinationColumn">The name of destination column</param>
        public TurboDBBulkCopyColumnMapping( string sourceColumn, string destinationColumn ) 
        {
            this.sourceColumn       =   sourceColumn;
            this.destinationColumn  =   destinationColumn;
        }
        #endregion

        #region Class Properties/Indexers
        
        /// <summary>
        /// Get or sets the name of source column mapping instance.
        /// </summary>
        /// <value>A string value which represents the name of a source column.</value>
        public string SourceColumn 
        {
            get 
            {
                return sourceColumn;
            }
            set 
            {
                sourceColumn = value;
            }
        }
  
        /// <summary>
        /// Gets or sets the ordinal position of the column within the source data.
        /// </summary>
        /// <value>A integer value which represents the ordinal of a source column.</value>
        public int SourceOrdinal 
        {
            get 
            {
                return sourceOrdinal;
            }
            set 
            {
                sourceOrdinal = value;
            }
        }

        /// <summary>
        /// Gets or sets the name of the column within the table.
        /// </summary>
        /// <value>A sring value which represents the name of the destination column.</value>
        public string DestinationColumn 
        {
            get 
            {
                return destinationColumn;
            }
            set 
            {
                destinationColumn = value;
            }
        }

        /// <summary>
        /// Gets or sets the ordinal position of the column within the table.
        /// </summary>
        /// <value>A integer value which represents the ordinal of the destionation column</value>
        public int DestinationOrdinal 
        {
            get 
            {
                return destinationOrdinal;
            }
            set 
            {
                destinationOrdinal = value;
            }
        }

        #endregion

        #region Methods

        /// <summary>
        /// Performs mapping initialization analogous to SqlBulkCopyColumnMapping.
        /// </summary>
        /// <returns>
        /// A boolean value to indicate whether the mapping defined by 
        /// source column and destination column is undefined. true specifies the mapping is invalid, 
        /// and vice versa.
        /// 
        /// </returns>
        public bool IsUndefined() 
        {
            // A mapping counts as undefined when either side has neither a name nor an ordinal;
            // one of the two is enough to resolve the rest.
            return IsUndefinedSource() || IsUndefinedDestination();
        }

        /// <summary>
        /// Check whether the metadata of destination column is set.
        /// </summary>
        /// <returns>
        /// A boolean value to indicate whether the metadata of destination column is set.
        /// TRUE means it is unset, and vice versa.
        /// </returns>
        /// <remarks>
        /// Analogous to the SqlBulkCpoyColumnMapping. Due to its assymetric design.
        /// </remarks>
        public bool IsUndefinedDestinationColumn()
        {
            return this.DestinationColumn.Length == 0;
        }

        /// <summary>
        /// Check whether the ordinal of the destination column is set.
        /// </summary>
        /// <returns>
        /// A boolean value to indicate whether the destination column's ordinal is set.
        /// True means it is unset, and vice versa.
        /// </returns>
        /// <remarks>
        /// Analogous to the SqlBuklCopyColumnMapping.
        /// </remarks>
        public bool IsUndefinedDestinationOrdinal()
        {
            return this.DestinationOrdinal <= NullOrdinal;
        }
        
        /// <summary>
        /// Check whether the metadata of the source column is set.
        /// </summary>
        /// <returns>
        /// A boolean value to indicate whether the metadata of source column is set.
        /// True specifies its metadata is unset, and vice versa.
        /// </returns>
        /// <remarks>
        /// Analogous to the SqlBulkCopyColumnMapping since it is not symetric. 
        /// </remarks>
        public bool IsUndefinedSourceColumn()
        {
            return this.SourceColumn.Length == 0;

        }
        
        /// <summary>
        /// Check whether the ordinal of the source column is set.
        /// </summary>
        /// <returns>
        /// A boolean value to indicate whether the ordinal of source column is set. True
        /// specifies it is unset, and vice versa.
        /// </returns>
        /// <remarks>
        /// Analogous to the SqlBulkCopyColumnMapping since it is not symetric.
        /// </remarks>
        public bool IsUndefinedSourceOrdinal()
        {
            return this.SourceOrdinal <= NullOrdinal;
        }
        
        /// <summary>
        /// Performs mapping initialization analogous to SqlBulkCopyColumnMapping.
        /// </summary>
        /// <returns>
        /// A boolean value to indicate whether the destination column's name and ordinal
        /// position are both unset. True specifies they are unset, and vice versa.
        /// </returns>
        public bool IsUndefinedDestination()
        {
            // A destination is undefined only when both the name and the ordinal are missing,
            // unlike the single-part checks above.
            return ( this.DestinationColumn.Length == 0 && this.DestinationOrdinal <= NullOrdinal ) ;
        }

        /// <summary>
        /// Performs mapping initialization analogous to SqlBulkCopyColumnMapping.
        /// </summary>
        /// <returns>
        /// A boolean value to indicate whether the source column's name and ordinal
        /// are both unset. True specifies they are unset, and vice versa.
        /// </returns>
        public bool IsUndefinedSource()
        {
            return ( this.SourceColumn.Length == 0 && this.SourceOrdinal <= NullOrdinal );
        }

        #endregion
    }


    /// <summary>
    /// Collection of <see cref="TurboDBBulkCopyColumnMapping"/> to indicate the bulk copy column mapping.
    /// </summary>
        public class TurboDBBulkCopyColumnMappingCollection : CollectionBase 
        {
        #region Constructors

        /// <summary>
        /// Creates an empty <see cref="TurboDBBulkCopyColumnMappingCollection"/>.
        /// </summary>
        public TurboDBBulkCopyColumnMappingCollection() 
        {
        }
        #endregion
        
        #region Methods
        /// <summary>
        /// Add a <see cref="TurboDBBulkCopyColumnMapping"/> object to the collection.
        /// </summary>
        /// <param name="columnMapping">Denotes a valid and well-defined column mapping object.</param>
        public void Add(TurboDBBulkCopyColumnMapping columnMapping) 
        {
            // The collection does not check for duplicates or undefined mappings itself;
            // AddColumnMapping is what rejects undefined ones.
            List.Add(columnMapping);
        }
        
        /// <summary>
        /// Remove the <see cref="TurboDBBulkCopyColumnMapping"/> object at the given index position.
        /// </summary>
        /// <param name="index">Denotes which TurboDBBulkCopyColumnMapping object to remove.</param>
        public void Remove(int index) 
        {
            List.RemoveAt(index);
        }

        /// <summary>
        /// This is an element access method to access a TurboDBBulkCopyColumnMapping instance
        /// according to some index value.
        /// </summary>
        /// <param name="Index">The index value.</param>
        /// <returns>The required TurboDBBulkCopyColumnMapping object.</returns>
        public TurboDBBulkCopyColumnMapping Item(int Index) 
        {
            // An index outside the range throws ArgumentOutOfRangeException from the underlying
            // list.
            return (TurboDBBulkCopyColumnMapping)List[Index];
        }
        #endregion
    }

    /// <summary>
    /// Lets you efficiently bulk load a TurboDB table with data from another source.
    /// </summary>
    [ToolboxItem(true)]
    public class TurboDBBulkCopy : System.ComponentModel.Component {
        #region Designer members

        // required designer variable.
        private System.ComponentModel.Container components = null;
        #endregion Designer members


        #region Fields
        /// <summary>
        /// TurboDB database connection the rows are written to.
        /// </summary>
        private TurboDBConnection connection       = null; 

        /// <summary>
        /// Indicating the column structure mapping between the source and the 
        /// target column. The handling of this memeber within our code is borrowed
        /// from SqlBulkCopy. Rows are copied one by one, each mapped source value
        /// being written to its destination column.
        /// </summary>
        private TurboDBBulkCopyColumnMappingCollection columnMappings = null;

        /// <summary>
        /// The destination table name of TurboDB runtime target, by which the bulk inserting acts.
        /// </summary>
        private string destinationTableName = "";

        /// <summary>
        /// Current count of the data has been copied 
        /// </summary>
        private int rowsCopied              = 0 ;

        /// <summary>
        /// Indicating the bulk copying operation size.
        /// </summary>
        private int bulkSize                = 1 ;

        /// <summary>
        /// Event handling delegate handlers.
        /// </summary>
        private TurboDBRowsCopiedEventHandler rowsCopiedHandler = null;
        #endregion


        #region Constructors and Destructors
        /// <summary>
        /// Constructs an instance of TurboDB bulk insetion.
        /// </summary>
        /// <param name="container"></param>
        public TurboDBBulkCopy(System.ComponentModel.IContainer container)
        {
            ///
            /// Required for Windows.Forms Class Composition Designer support
            ///
            container.Add(this);
            
            // InitializeComponent has to run before DefaultInit; DefaultInit resets the fields but
            // leaves components alone.
            InitializeComponent();

            DefaultInit();
        }

        /// <summary>
        /// Constructs an instance of TurboDBBuklCopy.
        /// </summary>
        public TurboDBBulkCopy() 
        {
            ///
            /// Required for Windows.Forms Class Composition Designer support
            ///
            InitializeComponent();

            DefaultInit();
        }

        /// <summary>
        /// Constructs an instance of TurboDBBulkCopy with a specified <see cref="TurboDBConnection"/>.
        /// </summary>
        /// <param name="connection">A instance of <see cref="TurboDBConnection"/>.</param>
        public TurboDBBulkCopy(TurboDBConnection connection)
        {
            // This constructor skips InitializeComponent, so components stays null, and Dispose
            // allows for that.
            DefaultInit();
            // The connection is assigned after DefaultInit, because DefaultInit resets connection
            // to null.
            this.connection = connection;
        }
        
        #endregion

        #region Properties
        /// <summary>
        /// Gets or sets the name of the target table.
        /// </summary>
        /// <value>The name of the table in the destination database.</value>
        public string DestinationTableName 
        {
            get
            {
                return this.destinationTableName;
            }

            set
            {
                this.destinationTableName = value;
            }
        }


        /// <summary>
        /// Return the number of rows that were copied.
        /// </summary>
        /// <value>Returns a integer value which indicating the records copied.</value>
        /// <remarks>
        /// We must not set this property.
        /// </remarks>
        public int RowsCopied
        {
            get 
            {
                // The counter is never reset between WriteToServer calls, so it keeps growing
                // across calls on the same instance.
                return this.rowsCopied;
            }
        }

        /// <summary>
        /// Gets or sets the number of rows in each batch.
        /// </summary>
        /// <value>An integer that represents the number of rows.</value>
        /// <exception cref="Exception">Specified an invalid buldsize value.</exception>
        public int BulkSize 
        {
            get
            {
                return this.bulkSize;
            }

            set
            {
                // Zero and negative values are rejected, which keeps the modulus in the copy loops
                // from dividing by zero.
                if ( value > 0 )
                {
                     this.bulkSize  =  value;                
                }
                else 
                    throw new Exception("Invalid value for bulk size - value must satisfy condition: v > 0");
            }
        }
        #endregion

        #region Methods

        /// <summary>
        /// Add a column mapping instance, helping DataAdapter to implement the data copying.
        /// </summary>
        /// <param name="colMap">A column mapping instance.</param>
        /// <exception cref="TurboDBException"> This exception will be raised if the colMap
        /// has not well-known status.</exception>
        /// <remarks>
        /// We do the mapping modeled after the SqlBulkCopy's data mapping method. Which makes
        /// the two method compatible in their working mode.
        /// </remarks>
        public void AddColumnMapping(TurboDBBulkCopyColumnMapping colMap )
        {
            // Only mappings with neither a name nor an ordinal on one side are rejected here; name
            // and ordinal conflicts are found later against the actual schema.
            if ( colMap.IsUndefined() ) {
                throw new TurboDBException("Column mapping does not define valid mapping");            
            }
            // Each accepted mapping is changed in place when a copy fills in its missing name or
            // ordinal, so the filled values stay for later calls.
            this.columnMappings.Add(colMap);
        }

        /// <summary>
        /// Copy all rows from a array of of <see cref="DataRow"/> objects to table. <para>
        /// The <see cref="OnRowsCopied"/> event is raised each time a batch of rows has been written.
        /// </para>
        /// </summary>
        /// <param name="dataRows">The rows to copy.
        /// </param>
        public void WriteToServer(DataRow[] dataRows)
        {
            // A null or empty array does nothing, and no table is opened, because the source
            // schema is read from the first row.
            if ( dataRows != null && dataRows.Length > 0 )
            {
                //get target table object.
                TurboDBCommand    cmd       = new TurboDBCommand(this.DestinationTableName, this.connection);
                // TableDirect opens the destination by table name, so DestinationTableName must be
                // a table and not a SQL statement.
                cmd.CommandType             = CommandType.TableDirect;

                TurboDBRecordSet rs = new TurboDBRecordSet();
                rs.Command = cmd;

                // Table's shared handle
                try 
                {
                    // The record set is opened before its schema is read; the finally block closes
                    // it even if a mapping check throws.
                    rs.Open();

                    // get the schema table content of the source.
                    DataTable srcTable = dataRows[0].Table;

                    // set mapping information for the bulk copying.
                    CheckColumnMappingsWithTable(srcTable, null);

                    // build a fast-access index to the destination
                    DataTable dstschemaTable  = rs.GetSchemaTable();
                    // Only the destination side is checked against the schema table; the source
                    // side was resolved from the DataTable columns just above.
                    CheckColumnMappingsWithSchemaTable(null,dstschemaTable);


                    // process record-by-record copying
                    object dataValue;
                    // All rows are assumed to come from the table of the first row, because the
                    // ordinals were resolved from that table only.
                    foreach ( DataRow dataRow in dataRows )
                    {
                        // Columns with no mapping are left with whatever AddNew puts in a new
                        // record.
                        rs.AddNew();

                        // With no mappings at all, every row is still added and counted, but no
                        // values are set in it.
                        foreach ( TurboDBBulkCopyColumnMapping pair in columnMappings ) 
                        {
                            dataValue   =   dataRow[pair.SourceOrdinal];

                            // treat the destination table's ordinal origin as 0.
                            rs.SetValue(pair.DestinationOrdinal, dataValue);
                        }

                        // Each row is committed one at a time; an exception partway through leaves
                        // the earlier rows written.
                        rs.EndEdit();

                        // The event fires only when the running total is a multiple of BulkSize.
                        // For example, with BulkSize 100 and 250 rows the event fires at 100 and
                        // 200, and nothing reports the last 50.
                        this.rowsCopied ++;

                        // each bulk is completed which triggers the event raising
                        if ( ( this.rowsCopied % this.BulkSize ) == 0 ) 
                        {
                            // Handlers run on this thread, inside the copy loop and while the
                            // table is still open.
                            NotifyRowsCopied(this.rowsCopied);
                        }
                    }

                }
                finally 
                {
                    rs.Close();                
                }
            }
        }

        /// <summary>
        /// Copy all rows from a DataTable object to user's database.
        /// </summary>
        /// <param name="dataTable">A DataTable object.</param>
        public void WriteToServer(DataTable dataTable)
        {
            // Unlike the row-array overload, an empty table still opens and closes the
            // destination.
            if( dataTable != null )
            {
                //get target table object.
                TurboDBRecordSet rs = new TurboDBRecordSet();
                // Each call builds its own command on the shared connection; the command is never
                // disposed here.
                rs.Command          = new TurboDBCommand(this.DestinationTableName, this.connection);
                rs.Command.CommandType= CommandType.TableDirect;

                // Table's shared handle
                try 
                {
                    rs.Open();

                    // set mapping information for the bulk copying.
                    CheckColumnMappingsWithTable(dataTable, null);

                    // build a fast-access index to the destination
                    DataTable dstschemaTable  = rs.GetSchemaTable();
                    CheckColumnMappingsWithSchemaTable(null,dstschemaTable);

                    // process record-by-record copying
                    object dataValue;
                    // Every row in the collection is copied whatever its RowState; a deleted row
                    // makes the indexer throw when it is read.
                    foreach ( DataRow dataRow in dataTable.Rows )
                    {
                        rs.AddNew();
                        foreach ( TurboDBBulkCopyColumnMapping pair in columnMappings ) 
                        {
                            dataValue   =   dataRow[pair.SourceOrdinal];

                            // treat the destination table's ordinal origin as 0.
                            rs.SetValue(pair.DestinationOrdinal, dataValue);
                        }

                        rs.EndEdit();

                        this.rowsCopied ++;
                        // each bulk is completed which triggers the event raising
                        if ( ( this.rowsCopied % this.BulkSize ) == 0 ) 
                        {
                            NotifyRowsCopied(this.rowsCopied);
                        }
                    }
                }
                finally 
                {
                    rs.Close();
                }
            }
        }

        /// <summary>
        /// Copy all rows from an <see cref="IDataReader"/> object to user's database.
        /// </summary>
        /// <param name="dataReader">A DataReader object.</param>
        public void WriteToServer(IDataReader dataReader)
        {
            // A null reader is ignored; the caller still owns the reader, which is left open after
            // the copy.
            if(dataReader != null ) 
            {
                //get target table object.
                TurboDBRecordSet  rs    = new TurboDBRecordSet();
                rs.Command              = new TurboDBCommand(this.DestinationTableName, this.connection);
                rs.Command.CommandType  = CommandType.TableDirect;

                // Table's shared handle
                try 
                {
                    rs.Open();

                    // build a fast-access index to the source data
                    DataTable srcSchemaTable = dataReader.GetSchemaTable();

                    // build a fast-access index to the destination
                    DataTable dstschemaTable  = rs.GetSchemaTable();

                    // validate all of our column mappings pair, fill internal missing print of the mappings
                    CheckColumnMappingsWithSchemaTable(srcSchemaTable,dstschemaTable);

                    // process record-by-record copying
                    while (dataReader.Read() ) 
                    {
                        rs.AddNew();

                        // GetValue returns DBNull for null source values, and these are passed to
                        // SetValue unchanged.
                        object dataValue;
                        foreach ( TurboDBBulkCopyColumnMapping pair in columnMappings )
                        {
                            // treat the origin of the source column ordinal as 0.
                            dataValue   =   dataReader.GetValue(pair.SourceOrdinal);

                            // treat the destination table's ordinal origin as 0.
                            rs.SetValue(pair.DestinationOrdinal, dataValue);
                        }
                        rs.EndEdit();

                        // The running total includes rows from earlier calls, so batch boundaries
                        // here depend on them too.
                        this.rowsCopied ++;

                        // each bulk is completed which triggers the event raising
                        if ( ( this.rowsCopied % this.BulkSize ) == 0 ) 
                        {
                            NotifyRowsCopied(this.rowsCopied);
                        }
                    }
                }
                finally 
                {
                    rs.Close();                
                }
            }
        }

        /// <summary>
        /// Copies all rows of the DataTable; the row state is not taken into account.
        /// </summary>
        /// <param name="dataTable"></param>
        /// <param name="dataRowState"></param>
        private void WriteToServer(DataTable dataTable, DataRowState dataRowState)
        {
            // The row state parameter is ignored, so this is the same as the DataTable overload.
            WriteToServer(dataTable);
        }
        #region Event

        /// <summary>
        /// Per rows copied event. Notifies when per bulk copying has completed.
        /// </summary>
        public event TurboDBRowsCopiedEventHandler  OnRowsCopied
        {
            // The accessors are synchronized on the instance, so adding and removing handlers from
            // different threads do not lose updates.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] 
            add { rowsCopiedHandler += value; }
            [ System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] 
            remove { rowsCopiedHandler -= value; }
        }

        /// <summary>
        /// Send message to client to notice the server-side has completed one bulk copying.
        /// </summary>
        /// <param name="rowsCopied">Indicating the rows has been copied.</param>
        private void NotifyRowsCopied(int rowsCopied)
        {
            // if we have any client, notify it.
            if(this.rowsCopiedHandler != null) 
            {
                // The total passed in is a snapshot, and it is the same value RowsCopied returns
                // at that moment.
                TurboDBRowsCopiedEventArgs obj  =   new TurboDBRowsCopiedEventArgs(rowsCopied);
                rowsCopiedHandler(this, obj);
            }
        }

        #endregion

        /// <summary>
        /// Checks the column mappings against the schema tables of the source and the destination
        /// (whichever of them is given). Each mapping is compared with the column names and ordinals
        /// found there; an inconsistency raises an exception.
        /// 
        /// if everything is alright, we left-fill the missing part of the mapping.
        /// </summary>
        /// <param name="srcSchemaTable"></param>
        /// <param name="dstSchemaTable"></param>
        private void CheckColumnMappingsWithSchemaTable(DataTable srcSchemaTable, DataTable dstSchemaTable )
        {
            // TurboDB schema rows carry ColumnOrdinal counted from 1, so 1 is subtracted; for
            // example, a ColumnOrdinal of 3 becomes mapping ordinal 2. Source schema rows from a
            // standard data reader (one without the TurboDBType column) are already zero-based.
            int sourceOrigin = srcSchemaTable != null && srcSchemaTable.Columns.Contains("TurboDBType") ? 1 : 0;
            foreach( TurboDBBulkCopyColumnMapping pair in this.columnMappings ) 
            {
                // step1: we firstly validate the source column in our pair
                if ( srcSchemaTable != null ) 
                {
                    // The source is checked only when its schema is given; passing null skips that
                    // side entirely.
                    if ( pair.IsUndefinedSource())
                    {
                        throw new TurboDBException("Column mapping does not define a source column - TurboDBBulkCopy");
                    }

                    // search the mapping information in the source schema table. left-fill to the bulk structure.
                    for( int  i = 0; i < srcSchemaTable.Rows.Count; i++)
                    {
                        DataRow row = srcSchemaTable.Rows[i];

                        string columnName   =  (string)row["ColumnName"];
                        // The cast to int requires the schema column to hold a boxed Int32; any
                        // other numeric type throws InvalidCastException.
                        int         ordinal =  (int) row["ColumnOrdinal"] - sourceOrigin;

                        // A name match fills a missing ordinal or must agree with the ordinal
                        // already given, and an ordinal match does the same for the name.
                        if ( pair.SourceColumn == columnName) 
                        {
                            if ( pair.IsUndefinedSourceOrdinal())
                            {
                                pair.SourceOrdinal = ordinal;
                            }
                            else if ( pair.SourceOrdinal != ordinal) 
                            {
                                throw new TurboDBException("Invalid column mapping detected in TurboDBBulkCopy");                                                 
                            }
                        }
                        else if ( pair.SourceOrdinal == ordinal ) 
                        {
                            if ( pair.IsUndefinedSourceColumn())
                            {
                                pair.SourceColumn = columnName;
                            }
                            else if (pair.SourceColumn != columnName) 
                            {
                                throw new TurboDBException("Invalid column mapping detected in TurboDBBulkCopy");                                                 
                            }
                        }
                    }

                    // we found our pair exists; but the structure of our table has no agreemnt with us.
                    if ( pair.IsUndefinedSourceColumn() || pair.IsUndefinedSourceOrdinal())
                    {
                        throw new TurboDBException("Source column of column mapping not consistent with table structure");
                    }
                }
                
                // step2: The same with the source column, we now check the destination


                if ( dstSchemaTable != null ) 
                {
                    // step1: start validate the destionation surface ( column ) of source
                    if ( pair.IsUndefinedDestination())
                    {
                        throw new TurboDBException("Column mapping doesd not define a destintation column - TurboDBBulkCopy");
                    }                    
                    for ( int i = 0; i < dstSchemaTable.Rows.Count; i++)
                    {
                        DataRow row =   dstSchemaTable.Rows[i];

                        string columnName   =   (string)row["ColumnName"]; 
                        int    ordinal      =   (int)row["ColumnOrdinal"] - 1;

                        if ( pair.DestinationColumn == columnName) 
                        {
                            if ( pair.IsUndefinedDestinationOrdinal())
                            {
                                // Ordinals filled in here go to rs.SetValue as zero-based
                                // positions in the destination record.
                                pair.DestinationOrdinal = ordinal;
                            }
                            else if ( pair.DestinationOrdinal != ordinal) 
                            {
                                throw new TurboDBException("Invalid column mapping detected in TurboDBBulkCopy");                                                 
                            }
                        }
                        else if ( pair.DestinationOrdinal == ordinal ) 
                        {
                            if ( pair.IsUndefinedDestinationColumn())
                            {
                                pair.DestinationColumn = columnName;
                            }
                            else if (pair.DestinationColumn != columnName) 
                            {
                                throw new TurboDBException("Invalid column mapping detected in TurboDBBulkCopy");                                                 
                            }
                        }
                    }
                    // A destination that names a column not in the table is caught here, before
                    // any row is written.
                    if ( pair.IsUndefinedDestinationColumn() || pair.IsUndefinedDestinationOrdinal())
                    {
                        throw new TurboDBException("Destination column of column mapping not consistent with table structure");
                    }
                }
            } // end for
        }
        /// <summary>
        /// Check the mapping.
        /// </summary>
        /// <param name="srcTable"></param>
        /// <param name="dstTable"></param>
        private void CheckColumnMappingsWithTable(DataTable srcTable, DataTable dstTable)
        {
            // DataColumn.Ordinal is already zero-based, so, unlike the schema-table check, nothing
            // is subtracted.
            foreach( TurboDBBulkCopyColumnMapping pair in this.columnMappings ) 
            {
                // step1: we firstly validate the source column in our pair
                if ( srcTable != null ) 
                {
                    if ( pair.IsUndefinedSource())
                    {
                        throw new TurboDBException("Column mapping does not define a source column - TurboDBBulkCopy");
                    }

                    // search the mapping information in the source table columns. left-fill to the bulk structure.
                    for( int  i = 0; i < srcTable.Columns.Count; i++)
                    {
                       DataColumn col   =   srcTable.Columns[i];

                        string columnName   =   col.ColumnName;
                        int    ordinal      =   col.Ordinal;

                        // Names are compared with ==, which is case-sensitive and ordinal, so a
                        // mapping name must match the column name exactly, including case.
                        if ( pair.SourceColumn == columnName) 
                        {
                            if ( pair.IsUndefinedSourceOrdinal())
                            {
                                pair.SourceOrdinal = ordinal;
                            }
                            else if ( pair.SourceOrdinal != ordinal) 
                            {
                                throw new TurboDBException("Invalid column mapping detected in TurboDBBulkCopy");                                                 
                            }
                        }
                        else if ( pair.SourceOrdinal == ordinal ) 
                        {
                            if ( pair.IsUndefinedSourceColumn())
                            {
                                pair.SourceColumn = columnName;
                            }
                            else if (pair.SourceColumn != columnName) 
                            {
                                throw new TurboDBException("Invalid column mapping detected in TurboDBBulkCopy");                                                 
                            }
                        }
                    }

                    // we found our pair exists; but the structure of our table has no agreemnt with us.
                    if ( pair.IsUndefinedSourceColumn() || pair.IsUndefinedSourceOrdinal())
                    {
                        throw new TurboDBException("Source column of column mapping not consistent with table structure");
                    }
                }
                
                // step2: The same with the source column, we now check the destination
                if ( dstTable != null ) 
                {
                    // step1: start validate the destionation surface ( column ) of source
                    if ( pair.IsUndefinedDestination())
                    {
                        throw new TurboDBException("Column mapping doesd not define a destintation column - TurboDBBulkCopy");
                    }
                    
                    // This loop runs over dstTable.Rows.Count but indexes dstTable.Columns.
                    for ( int i = 0; i < dstTable.Rows.Count; i++)
                    {
                        DataColumn col   =   dstTable.Columns[i];

                        string columnName   =  col.ColumnName;
                        int    ordinal      =  col.Ordinal; 

                        if ( pair.DestinationColumn == columnName) 
                        {
                            if ( pair.IsUndefinedDestinationOrdinal())
                            {
                                pair.DestinationOrdinal = ordinal;
                            }
                            else if ( pair.DestinationOrdinal != ordinal) 
                            {
                                throw new TurboDBException("Invalid column mapping detected in TurboDBBulkCopy");                                                 
                            }
                        }
                        else if ( pair.DestinationOrdinal == ordinal ) 
                        {
                            if ( pair.IsUndefinedDestinationColumn())
                            {
                                pair.DestinationColumn = columnName;
                            }
                            else if (pair.DestinationColumn != columnName) 
                            {
                                throw new TurboDBException("Invalid column mapping detected in TurboDBBulkCopy");                                                 
                            }
                        }
                    }
                    if ( pair.IsUndefinedDestinationColumn() || pair.IsUndefinedDestinationOrdinal())
                    {
                        throw new TurboDBException("Destination column of column mapping not consistent with table structure");
                    }
                }
            } // end for
        }
        

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        protected override void Dispose( bool disposing )
        {
            if( disposing )
            {
                // components is null when the connection constructor was used, because that path
                // never calls InitializeComponent.
                if(components != null)
                {
                    components.Dispose();
                }
            }
            base.Dispose( disposing );
        }


        #region Component Designer generated code
        /// <summary>
        /// Required method for Designer support - do not modify 
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
        }
        #endregion Component Designer generated code


        /// <summary>
        /// Per-instance member default initialization. Because we issue several constructors,
        /// so it is necessary to introduce such kind method to make each field has been initalized 
        /// calculably.
        /// </summary>
        protected void DefaultInit()
        {
            this.connection         = null;
            // Each instance gets a fresh mapping collection, so instances never share mappings.
            this.columnMappings     = new  TurboDBBulkCopyColumnMappingCollection();
            this.destinationTableName   = "";
            this.rowsCopied         = 0;
            // The default BulkSize of 1 raises the event after every row.
            this.bulkSize           = 1;
            // Clearing the handler here would drop subscribers if DefaultInit were called again
            // after construction.
            this.rowsCopiedHandler  = null;
        }

        #endregion

    }

}
