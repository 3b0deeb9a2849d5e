/*
 * Exposes one open engine table handle as a forward-only ADO.NET data reader over a single result
 * set. Open reads the field specifications, base-table names and record size, and allocates a
 * record buffer. Read positions the engine cursor and copies the current record into that buffer.
 * The typed getters then decode fields from the buffer at each field's internal position. Memo and
 * blob fields are fetched from the engine on first access and cached per record. Every getter
 * records which field it read last and whether that value was null, and IsDBNull and GetValue
 * depend on that shared state.
 */
using System;
using System.Collections.Specialized;
using System.Runtime.InteropServices;
using System.Text;
using System.Data;

namespace FenviRia.TurboDB {

	/// <summary>
	/// Only one table handle is held at a time, and the cursor moves only forward. The handle must
	/// come from Open; Close deletes it.
	/// </summary>
	public class TurboDBCursor : MarshalByRefObject, IDataReader {
		private const int maxBlockSize = 4096;
		private CommandBehavior commandBehavior;
		private int depth;
		private int recordsAffected;
		/// <summary>
		/// Origin of a result column: the table and column it comes from, plus key and unique flags
		/// that GetSchemaTable fills in.
		/// </summary>
		private struct BaseField {
			public string tableName;
			public string columnName;
			public bool key;
			public bool unique;
		}
		private BaseField[] baseFields;
		private byte[] recordBuffer;
		private int recordSize;
		/// <summary>
		/// Per-field cache for the current record. Each slot is null until fetched, then holds a
		/// byte[] for GetBytes, a string for GetChars, or DBNull.Value when the engine reports zero
		/// size.
		/// </summary>
		private object[] blobs;
		/// <summary>
		/// Null state of the most recent field read. It is meaningful only together with lastField.
		/// </summary>
		private bool wasNull;
		/// <summary>
		/// While true, the next Read moves to the first record instead of advancing by one.
		/// </summary>
		private bool fresh;
		/// <summary>
		/// Index of the field whose null state is in wasNull. A value of -1 means no field of the
		/// current record has been read yet.
		/// </summary>
		private int lastField;
		protected TurboDBConnection connection;
		protected short tableHdl;
		protected short tableLevel;
		protected short fieldCount;
		private TurboDBEngine.FieldSpec[] fieldDefs;

		/// <summary>
		/// Engine calls signal failure with negative results. This variant returns a non-negative
		/// result so the caller can use it as a count or size.
		/// </summary>
		internal int TdbCheck(int tdbResult, string context) {
			if (tdbResult<0) {
				throw new TurboDBException(SessionHandle, context, (short)tdbResult);
			}
			return tdbResult;
		}

		/// <summary>
		/// Reads a whole memo in two passes. GetChars with a null buffer returns the length, and
		/// the second call copies that many chars. Afterward wasNull is replaced by this method's
		/// own test: an empty memo counts as null only when the field has the empty-not-null
		/// option.
		/// </summary>
		private string GetMemoString(int i){
			long c = GetChars(i, 0, null, 0, 0);
			char[] s = new char[c];
			GetChars(i, 0, s, 0, (int)c);
			wasNull = (c==0 && ((fieldDefs[i].Options & (int)TurboDBEngine.FieldOption.ftp_empty_not_null)==(int)TurboDBEngine.FieldOption.ftp_empty_not_null));
			return new string(s);
		}
		
		internal bool Fresh{
			get{return fresh;}
			set{fresh=value;}
		}
		
		/// <summary>
		/// Looks up a field by exact, case-sensitive name. It returns the first match's zero-based
		/// index, or -1.
		/// </summary>
		internal int FindField(string fieldName){
			int ret = -1;
			for (int i=0; i<fieldDefs.Length; i++){
				if (fieldDefs[i].Name == fieldName){
					ret=i; break;
				}
			}
			return ret;
		}

		protected void Check(int tdbResult, string context){
			if (tdbResult<0) {
				throw new TurboDBException(SessionHandle, context, (short)tdbResult);
			}
		}
		
		/// <summary>
		/// The blob cache and lastField are reset before each new record is loaded. Without this,
		/// getters would return memo data from the previous row, and IsDBNull would report a stale
		/// null state.
		/// </summary>
		protected void ReadRecord(){
			for (int i=0; i<blobs.Length; i++){
				blobs[i] = null;
			}
			lastField = -1;
			Check(TurboDBEngine.TdbTableGetRecord(tableHdl, recordBuffer, recordSize), "Reading record");
		}
		
		protected short SessionHandle {
			get { return connection.Implementation.Handle; }
		}
		
		protected bool IsReadOnly(int i){
			return (fieldDefs[i].FldType==(int)TurboDBEngine.DBFType.ftp_unique_int);
		}

		/// <summary>
		/// The result is passed to every engine reader. Together with tableLevel, it decides how
		/// the reader recognizes an undefined (null) value.
		/// </summary>
		protected bool HasUndefFlag(int i){
			return (((fieldDefs[i].Options & (int)TurboDBEngine.FieldOption.ftp_undefined)!=0)?true:false);
		}

		/// <summary>
		/// A handle of zero or less opens an empty reader: Read then returns false and IsClosed
		/// returns true.
		/// </summary>
		internal void Open(TurboDBConnection connection, short aTableHdl, 
			int recordsAffected, CommandBehavior commandBehavior){
			this.connection = connection;
			this.recordsAffected = recordsAffected;
			this.commandBehavior = commandBehavior;
			this.depth = 1;
			this.fresh = true;
			if (aTableHdl>0) {
				TurboDBEngine.TdbTableInfo tableInfo;
				// When the engine cannot report table info, the level falls back to 99 and the
				// fields are still read.
				if (TurboDBEngine.TdbRltnGetTableInfo(TurboDBEngine.TdbTableGetRltnHdl(aTableHdl), 
					out tableInfo)==0){
					if (tableInfo.Level<2) {
						throw new TurboDBException("TurboDB database tables of level 1 are not supported.");
					}
					tableLevel = tableInfo.Level;
				} else {
					tableLevel = 99; // Just to assure best possible compatibility at this point.
				}
				this.tableHdl = aTableHdl;
				this.fieldCount = TurboDBEngine.TdbTableGetNumFields(tableHdl);
				this.fieldDefs = new TurboDBEngine.FieldSpec[fieldCount];
				this.baseFields = new BaseField[fieldCount];
				for (short i=0; i<fieldCount; i++) {
					// The engine numbers fields from 1, while the arrays here are zero-based, so
					// field i is passed as i+1.
					TurboDBEngine.TdbTableGetFieldSpec(tableHdl, (short)(i+1), out fieldDefs[i]);
					StringBuilder sb = new StringBuilder(255);
					StringBuilder sb2 = new StringBuilder(255);
					TurboDBEngine.TdbTableGetBaseField(tableHdl, (short)(i+1), sb, 255, sb2, 255);
					this.baseFields[i].tableName=sb.ToString();
					this.baseFields[i].columnName=sb2.ToString();
				}
				this.blobs = new object[fieldCount];
				this.recordSize = TurboDBEngine.TdbTableGetRecordSize(tableHdl);
				this.recordBuffer = new byte[recordSize];
			} else {
				this.fieldCount = 0;
				this.fieldDefs = null;
				this.recordSize = 0;
				this.recordBuffer = null;
			}
		}

		/// <summary>
		/// Releases the engine table and, for CommandBehavior.CloseConnection, also closes the
		/// owning connection. Dispose routes through this method.
		/// </summary>
		public void Close() {
			TurboDBEngine.TdbTableDelete(tableHdl);
			this.tableHdl = 0;
			if (connection != null && (commandBehavior & CommandBehavior.CloseConnection)==CommandBehavior.CloseConnection){
				connection.Close();
			}
			this.connection = null;
		}

        /// <summary>
        /// Builds the standard schema table, with one row per field. Key and unique flags come from
        /// the index descriptions of each distinct base table.
        /// </summary>
        public DataTable GetSchemaTable(){
			if (connection.State != System.Data.ConnectionState.Open){
				throw new InvalidOperationException(
					"Open the connection before retrieving the schema table.");
			}
			// Prepare table
			DataTable schema = new DataTable();
			StringCollection uniqueKeys = new StringCollection();
			StringCollection primaryKeys = new StringCollection();
			for (int i=0; i<baseFields.Length; i++){
				bool tableDone=false;
				// Each base table is inspected only once, at its first column, because later
				// columns from the same table find an earlier match here.
				for (int j=0; j<i; j++){
					if (baseFields[j].tableName == baseFields[i].tableName){
						tableDone=true; break;
					}
				}
				if (!tableDone){
					short tableHdl = TurboDBEngine.TdbSessFindRltnHdl(
						connection.Implementation.Handle, baseFields[i].tableName);
					StringBuilder indexNames = new StringBuilder(1023);
					short res = TurboDBEngine.TdbRltnGetIndexNames(tableHdl, indexNames, (short)indexNames.Capacity);
					int comma=0;
					// Walks the comma-separated index names. For "Idx1,Idx2" (length 9): comma 0
					// finds 4 and takes "Idx1"; comma 5 finds none, uses 9, and takes "Idx2";
					// comma 10 ends the loop. An empty list still runs once, with an empty name.
					do {
						int nextComma = indexNames.ToString().IndexOf(',', comma);
						if (nextComma<0){
							nextComma=indexNames.Length;
						}
						StringBuilder indexFields = new StringBuilder(1024);
						res = TurboDBEngine.TdbRltnGetIndexDesc(tableHdl, 
							indexNames.ToString().Substring(comma,nextComma-comma), 
							indexFields, (short)indexFields.Capacity, true, false);
						// Descriptions that start with '(' are ignored. A multi-field index goes
						// to primaryKeys and a single-field index goes to uniqueKeys, each stored
						// as "table.fields".
						if (res>=1 && indexFields[0]!='('){
							string[] indexFieldList = indexFields.ToString().Split(',');
							if (indexFieldList.Length>1){
								primaryKeys.Add(baseFields[i].tableName + "." + indexFields.ToString());
							} else if (indexFieldList.Length==1){
								uniqueKeys.Add(baseFields[i].tableName + "." + indexFields.ToString());
							}
						}
						comma = nextComma+1;
					} while (comma < indexNames.Length);
				}
			}
			for (int i=0; i<baseFields.Length; i++){
				// Matching is an exact string comparison of "table.column" against the stored
				// entries.
				if (uniqueKeys.IndexOf(baseFields[i].tableName + "." + baseFields[i].columnName)>=0){
					baseFields[i].unique=true;
				}
				if (primaryKeys.IndexOf(baseFields[i].tableName + "." + baseFields[i].columnName)>=0){
					baseFields[i].key=true;
				}
			}
			// Fill schema table with values
			schema.Columns.Add("ColumnName", typeof(string));
			schema.Columns.Add("ColumnOrdinal", typeof(int));
			schema.Columns.Add("ColumnSize", typeof(Int32));
			schema.Columns.Add("NumericPrecision", typeof(Int16));
			schema.Columns.Add("NumericScale", typeof(Int16));
			schema.Columns.Add("DataType", typeof(Type));
			schema.Columns.Add("ProviderType", typeof(TurboDBType));
			schema.Columns.Add("IsLong", typeof(bool));
			schema.Columns.Add("AllowDBNull", typeof(bool));
			schema.Columns.Add("IsReadOnly", typeof(bool));
			schema.Columns.Add("IsRowVersion", typeof(bool));
			schema.Columns.Add("IsUnique", typeof(bool));
			schema.Columns.Add("IsKey", typeof(bool));
			schema.Columns.Add("IsAutoIncrement", typeof(bool));
			schema.Columns.Add("BaseSchemaName", typeof(string));
			schema.Columns.Add("BaseCatalogName", typeof(string));
			schema.Columns.Add("BaseTableName", typeof(string));
			schema.Columns.Add("BaseColumnName", typeof(string));
			schema.Columns.Add("TurboDBType", typeof(TurboDBType));
			
			for (int i=0; i<fieldCount; i++){
				// The 19 slots follow the order in which the columns were added above.
				object[] row = new object[19];
				
				row[0] = this.fieldDefs[i].Name;
				row[1] = this.fieldDefs[i].No;
				// ColumnSize is the declared length for string fields, Int32.MaxValue for memo and
				// baseref fields, and 40 for every other type.
				if (this.fieldDefs[i].FldType == 
					(int)TurboDBEngine.DBFType.ftp_string || this.fieldDefs[i].FldType == 
					(int)TurboDBEngine.DBFType.ftp_wide_string){
					row[2] = this.fieldDefs[i].Param;
				} else if (this.fieldDefs[i].FldType == 
					(int)TurboDBEngine.DBFType.ftp_ansi_memo || this.fieldDefs[i].FldType == 
					(int)TurboDBEngine.DBFType.ftp_baseref || this.fieldDefs[i].FldType == 
					(int)TurboDBEngine.DBFType.ftp_unicode_memo){
					row[2] = Int32.MaxValue;
				} else {
					row[2] = Int32.Parse("40");
				}
				// NumericPrecision is set only for float and time fields, using the field's
				// parameter. For all other types it stays null.
				if (this.fieldDefs[i].FldType == 
					(int)TurboDBEngine.DBFType.ftp_float || this.fieldDefs[i].FldType == 
					(int)TurboDBEngine.DBFType.ftp_time){
					row[3] = this.fieldDefs[i].Param;
				}
				row[4] = 2;
				row[5] = this.GetFieldType(i);
				row[6] = TurboDBEngine.EngineTypeToTurboDBType(this.fieldDefs[i].FldType);
				row[7] = (this.fieldDefs[i].FldType == (int)TurboDBEngine.DBFType.ftp_baseref
					|| this.fieldDefs[i].FldType == (int)TurboDBEngine.DBFType.ftp_ansi_memo
					|| this.fieldDefs[i].FldType == (int)TurboDBEngine.DBFType.ftp_unicode_memo);
				// AllowDBNull is true for baseref and ANSI memo fields and for any field with the
				// empty-not-null option.
				row[8] = (this.fieldDefs[i].FldType == (int)TurboDBEngine.DBFType.ftp_baseref
					|| this.fieldDefs[i].FldType == (int)TurboDBEngine.DBFType.ftp_ansi_memo
					|| (this.fieldDefs[i].Options & 
					(int)TurboDBEngine.FieldOption.ftp_empty_not_null)==
					(int)TurboDBEngine.FieldOption.ftp_empty_not_null );
				row[9] = this.IsReadOnly(i);
				row[10] = false;
				row[11] = baseFields[i].unique || 
					(this.fieldDefs[i].FldType == (int)TurboDBEngine.DBFType.ftp_unique_int);
				// An auto-increment unique_int field is also reported as read-only, unique and
				// key, whatever the index scan found.
				row[12] = baseFields[i].key || 
					(this.fieldDefs[i].FldType == (int)TurboDBEngine.DBFType.ftp_unique_int);
				row[13] = (this.fieldDefs[i].FldType == (int)TurboDBEngine.DBFType.ftp_unique_int);
				row[14] = null;
				row[15] = null;
				row[16] = baseFields[i].tableName;
				row[17] = baseFields[i].columnName;
				row[18] = TurboDBEngine.EngineTypeToTurboDBType(this.fieldDefs[i].FldType);
				schema.Rows.Add(row);
			}
			return schema;
		}
		
		internal bool HasRows {
			get {
				// Asks the engine for the record count, so the result does not depend on the
				// cursor position.
				return (TurboDBEngine.TdbTableRecordCount(tableHdl) > 0);
			}
		}

		/// <summary>
		/// Only one result set exists, so there is never a next one.
		/// </summary>
		public bool NextResult() {
			return false;
		}

		public bool Read() {
			bool ok;
			if (tableHdl > 0) {
				if (fresh){
					// A negative engine result means there is no such record, for example an empty
					// table or a move past the last record.
					ok = (TurboDBEngine.TdbTableFirst(tableHdl)>=0);
					fresh = false;
				} else {
					ok = (TurboDBEngine.TdbTableMoveBy(tableHdl, 1)>=0);
				}
				if (ok){
					ReadRecord();
				}
				return ok;
			} else {
				return false;
			}
		}
		public int Depth {
			get {
				return depth;
			}
		}
		public bool IsClosed {
			get {
				return (this.tableHdl <= 0);
			}
		}
		public int RecordsAffected {
			get {
				return recordsAffected;
			}
		}
		public bool GetBoolean(int i) {
			return (GetByte(i)!=0);
		}
		/// <summary>
		/// The engine reader returns false for an undefined value, and that is stored as the
		/// field's null state.
		/// </summary>
		public Byte GetByte(int i) {
			lastField=i;
			byte ret;
			wasNull = !TurboDBEngine.ReadUInt8(recordBuffer, 
				fieldDefs[i].InternalPosition, fieldDefs[i].InternalSize, 
				HasUndefFlag(i), tableLevel, out ret);
			return ret;
		}

		/// <summary>
		/// With a null buffer, this returns the total blob length. Otherwise it copies at most
		/// length bytes starting at fieldOffset. The whole blob is fetched once per record and then
		/// served from the cache.
		/// </summary>
		public long GetBytes(int i, long fieldOffset, byte[] buffer,
			int bufferoffset, int length) {
			long retval;
			if (blobs[i]==null){ 
				ushort blobLength=0;
				// A negative size is an engine error and throws. Zero means there is no data, and
				// it is cached as DBNull.
				int maxSize = TurboDBEngine.TdbTableInitGetBlob(tableHdl, (short)(i+1), -1, out blobLength);
				Check(maxSize, "Fetching blob data");
				if (maxSize>0){
					blobs[i] = new byte[maxSize];
					Check(TurboDBEngine.TdbTablePerformGetByteBlob(tableHdl, (byte[])blobs[i], maxSize), "Fetching blob data");
				} else {
					blobs[i] = System.DBNull.Value;
				}
			}
			if (System.Convert.IsDBNull(blobs[i])){
				retval = 0;
				wasNull = true;
			} else if (buffer == null){ // Interested in length of bytea.
				// For a null buffer this reports the blob length, so a 10-byte blob reports 10.
				retval = ((byte[])blobs[i]).Length;
				wasNull = false;
			} else {
				retval = length;
				// Clamps the copy to the blob end. For a 10-byte blob with fieldOffset 6 and
				// length 8, only 10-6 = 4 bytes are copied and 4 is returned.
				if (fieldOffset+length > ((byte[])blobs[i]).Length){
					retval = ((byte[])blobs[i]).Length - fieldOffset;
				}
				Array.Copy((byte[])blobs[i], fieldOffset, buffer, bufferoffset, retval);
				wasNull = false;
			}
			lastField=i;
			return retval;
		}

		public char GetChar(int i) {
			lastField=i;
			char retval;
			wasNull = !TurboDBEngine.ReadChar(recordBuffer, 
				fieldDefs[i].InternalPosition, fieldDefs[i].InternalSize, 
				HasUndefFlag(i), tableLevel, out retval);
			return retval;
		}

		/// <summary>
		/// Works the same way as GetBytes, but caches the memo as a string. Only ANSI and Unicode
		/// memo fields are accepted, and any other type throws on first fetch.
		/// </summary>
		public long GetChars(int i, long fieldoffset, 
			char[] buffer, int bufferoffset, int length) {
			long retval = length;
			if (blobs[i]==null){ 
				ushort blobLength=0;
				int maxSize = TurboDBEngine.TdbTableInitGetBlob(tableHdl, (short)(i+1), -1, out blobLength);
				Check(maxSize, "Fetching blob data");
				if (maxSize>0){
					if (fieldDefs[i].FldType == (int)TurboDBEngine.DBFType.ftp_ansi_memo){
						byte[] tmpBuf = new byte[maxSize];
						Check(TurboDBEngine.TdbTablePerformGetAnsiBlob(tableHdl, tmpBuf, maxSize), "Fetching blob data");
						// ANSI memo bytes are decoded with the system default code page.
						blobs[i] = System.Text.Encoding.Default.GetString(tmpBuf);
					} else if (fieldDefs[i].FldType == (int)TurboDBEngine.DBFType.ftp_unicode_memo){
						// The engine size is in bytes, so a 10-byte Unicode blob becomes a 5-char
						// buffer.
						char[] tmpBuf = new char[maxSize/2];
						Check(TurboDBEngine.TdbTablePerformGetUnicodeBlob(tableHdl, tmpBuf, maxSize), "Fetching blob data");
						blobs[i] = new string(tmpBuf);
					} else {
						throw new ArgumentException(
							"Operation only available for Memo and WideMemo data type.");
					}
				} else {
					blobs[i] = System.DBNull.Value;
				}
			}
			if (System.Convert.IsDBNull(blobs[i])){
				retval = 0;
				wasNull = true;
			} else if (buffer == null){ // Interested in length of blob.
				retval = ((string)blobs[i]).Length; 
				wasNull = false;
			} else {
				retval = length;
				// Same clamping as GetBytes. For a 12-char memo with fieldoffset 10 and length 5,
				// only 2 chars are copied.
				if (fieldoffset+length > ((string)blobs[i]).Length){
					retval = ((string)blobs[i]).Length - fieldoffset;
				}
				((string)blobs[i]).CopyTo((int)fieldoffset, buffer, bufferoffset, (int)retval);
				wasNull = false;
			}
			lastField=i;
			return retval;
		}

		/// <summary>
		/// Nested readers are not provided, so this always returns null.
		/// </summary>
		public IDataReader GetData(int i) {
			return null;
		}

		public string GetDataTypeName(int i) {
			return TurboDBEngine.GetTurboDBTypeName(TurboDBEngine.EngineTypeToTurboDBType(this.fieldDefs[i].FldType));
		}

		public DateTime GetDateTime(int i) {
			lastField=i;
			DateTime retval;
			// The decoder is chosen by the stored field type. For any non-date type this returns
			// DateTime.MinValue without touching wasNull.
			switch (fieldDefs[i].FldType){
				case (int)TurboDBEngine.DBFType.ftp_time:
					wasNull = !TurboDBEngine.ReadTime(recordBuffer, 
						fieldDefs[i].InternalPosition, fieldDefs[i].InternalSize, 
						HasUndefFlag(i), tableLevel, out retval);
					break;
				case (int)TurboDBEngine.DBFType.ftp_date:
					wasNull = !TurboDBEngine.ReadDate(recordBuffer, 
						fieldDefs[i].InternalPosition, fieldDefs[i].InternalSize, 
						HasUndefFlag(i), tableLevel, out retval);
					break;
				case (int)TurboDBEngine.DBFType.ftp_timestamp:
					wasNull = !TurboDBEngine.ReadTimeStamp(recordBuffer, 
						fieldDefs[i].InternalPosition, fieldDefs[i].InternalSize, 
						HasUndefFlag(i), tableLevel, out retval);
					break;
				default:
					retval = DateTime.MinValue;
					break;
			}
			return retval;
		}
		public Decimal GetDecimal(int i) {
			// Both the decimal and float getters read the field as a double and then convert.
			return (Decimal)GetDouble(i);
		}
		public double GetDouble(int i) {
			lastField=i;
			double retval;
			wasNull = !TurboDBEngine.ReadDouble(recordBuffer, 
				fieldDefs[i].InternalPosition, fieldDefs[i].InternalSize, 
				HasUndefFlag(i), tableLevel, out retval);
			return retval;
		}
		/// <summary>
		/// Maps each engine field type to its CLR type. Unknown types map to null, and
		/// GetSchemaTable reports that null as the DataType.
		/// </summary>
		public Type GetFieldType(int i) {
			switch (fieldDefs[i].FldType){
				case (int)TurboDBEngine.DBFType.ftp_string:
					return typeof(String);
				case (int)TurboDBEngine.DBFType.ftp_short:
					return typeof(Int16);
				case (int)TurboDBEngine.DBFType.ftp_float:
					return typeof(Double);
				case (int)TurboDBEngine.DBFType.ftp_byte:
					return typeof(Byte);
				case (int)TurboDBEngine.DBFType.ftp_logical:
					return typeof(Boolean);
				case (int)TurboDBEngine.DBFType.ftp_date:
					return typeof(DateTime);
				case (int)TurboDBEngine.DBFType.ftp_ansi_memo:
					return typeof(String);
				case (int)TurboDBEngine.DBFType.ftp_blob:
					return typeof(String);
				case (int)TurboDBEngine.DBFType.ftp_unique_int:
					return typeof(Int32);
				case (int)TurboDBEngine.DBFType.ftp_bits:
					return typeof(String);
				case (int)TurboDBEngine.DBFType.ftp_baseref:
					return typeof(Byte[]);
				case (int)TurboDBEngine.DBFType.ftp_combit:
					return typeof(String);
				case (int)TurboDBEngine.DBFType.ftp_time:
					return typeof(DateTime);
				case (int)TurboDBEngine.DBFType.ftp_longint_new:
					return typeof(Int32);
				case (int)TurboDBEngine.DBFType.ftp_timestamp:
					return typeof(DateTime);
				case (int)TurboDBEngine.DBFType.ftp_wide_string:
					return typeof(String);
				case (int)TurboDBEngine.DBFType.ftp_unicode_memo:
					return typeof(String);
				case (int)TurboDBEngine.DBFType.ftp_int64:
					return typeof(Int64);
				case (int)TurboDBEngine.DBFType.ftp_guid:
					return typeof(Guid);
				default: 
					return null;
			}
		}
		public float GetFloat(int i) {
			return (float)GetDouble(i);
		}
		public Guid GetGuid(int i) {
			lastField=i;
			System.Guid retval;
			wasNull = !TurboDBEngine.ReadGuid(recordBuffer, 
				fieldDefs[i].InternalPosition, fieldDefs[i].InternalSize, 
				HasUndefFlag(i), tableLevel, out retval);
			return retval;
		}
		public Int16 GetInt16(int i) {
			lastField=i;
			short retval;
			wasNull = !TurboDBEngine.ReadInt16(recordBuffer, 
				fieldDefs[i].InternalPosition, fieldDefs[i].InternalSize, 
				HasUndefFlag(i), tableLevel, out retval);
			return retval;
		}
		public Int32 GetInt32(int i) {
			lastField=i;
			int retval;
			wasNull = !TurboDBEngine.ReadInt32(recordBuffer, 
				fieldDefs[i].InternalPosition, fieldDefs[i].InternalSize, 
				HasUndefFlag(i), tableLevel, out retval);
			return retval;
		}
		public Int64 GetInt64(int i) {
			lastField=i;
			long retval;
			wasNull = !TurboDBEngine.ReadInt64(recordBuffer, 
				fieldDefs[i].InternalPosition, fieldDefs[i].InternalSize, 
				HasUndefFlag(i), tableLevel, out retval);
			return retval;
		}
		public string GetName(int i) {
			return this.fieldDefs[i].Name;
		}
		public int GetOrdinal(string name) {
			int retval=-1;
			for (short i=0; i<fieldCount; i++){
				if (this.fieldDefs[i].Name==name) {
					retval=i; break;
				}
			}
			return retval;
		}
		/// <summary>
		/// Memo fields go through the blob path, wide strings through the Unicode reader, and all
		/// other fields through the ANSI string reader.
		/// </summary>
		public string GetString(int i) {
			if ((fieldDefs[i].FldType==(int)TurboDBEngine.DBFType.ftp_ansi_memo) 
				|| (fieldDefs[i].FldType==(int)TurboDBEngine.DBFType.ftp_unicode_memo)){
				return GetMemoString(i);
			} else if (fieldDefs[i].FldType==(int)TurboDBEngine.DBFType.ftp_wide_string){
				lastField=i;
				string retval;
				wasNull = !TurboDBEngine.ReadWideString(recordBuffer,
					fieldDefs[i].InternalPosition,
					fieldDefs[i].InternalSize, HasUndefFlag(i), 
					tableLevel, out retval);
				return retval;
			} else {
				lastField=i;
				string retval;
				wasNull = !TurboDBEngine.ReadAnsiString(recordBuffer,
					fieldDefs[i].InternalPosition,
					fieldDefs[i].InternalSize, HasUndefFlag(i), 
					tableLevel, out retval);
				return retval;
			}
		}

		/// <summary>
		/// Dispatches on the stored field type to the matching typed getter, which also updates
		/// lastField and wasNull. Because that getter has just set lastField to i, the final
		/// IsDBNull check reads the state without calling back into this method. A null value is
		/// returned as null, not as DBNull.Value.
		/// </summary>
		public object GetValue(int i) {
			object retval;
			switch (fieldDefs[i].FldType) {
				case (int)TurboDBEngine.DBFType.ftp_string:
					retval = GetString(i); break;
				case (int)TurboDBEngine.DBFType.ftp_short:
					retval = GetInt16(i); break;
				case (int)TurboDBEngine.DBFType.ftp_float:
					retval = GetDouble(i); break;
				case (int)TurboDBEngine.DBFType.ftp_byte:
					retval = GetByte(i); break;
				case (int)TurboDBEngine.DBFType.ftp_logical:
					retval = GetBoolean(i); break;
				case (int)TurboDBEngine.DBFType.ftp_date:
					retval = GetDateTime(i); break;
				case (int)TurboDBEngine.DBFType.ftp_ansi_memo:
					retval = GetString(i); break;
				case (int)TurboDBEngine.DBFType.ftp_blob:
					retval = GetString(i); break;
				case (int)TurboDBEngine.DBFType.ftp_unique_int:
					retval = GetInt32(i); break;
				case (int)TurboDBEngine.DBFType.ftp_bits:
					// Bits fields are read as Int32 here, while GetFieldType reports String for
					// them.
					retval = GetInt32(i); break;
				case (int)TurboDBEngine.DBFType.ftp_baseref:
					// The first call gets the size and the second fills the buffer.
					int size = (int)GetBytes(i, 0, null, 0, 0);
					byte[] buffer = new byte[size];
					retval = buffer;
					GetBytes(i, 0, buffer, 0, size);
					break;
				case (int)TurboDBEngine.DBFType.ftp_combit:
					retval = GetString(i); break;
				case (int)TurboDBEngine.DBFType.ftp_time:
					retval = GetDateTime(i); break;
				case (int)TurboDBEngine.DBFType.ftp_longint_new:
					retval = GetInt32(i); break;
				case (int)TurboDBEngine.DBFType.ftp_timestamp:
					retval = GetDateTime(i); break;
				case (int)TurboDBEngine.DBFType.ftp_wide_string:
					retval = GetString(i); break;
				case (int)TurboDBEngine.DBFType.ftp_unicode_memo:
					retval = GetString(i); break;
				case (int)TurboDBEngine.DBFType.ftp_int64:
					retval = GetInt64(i); break;
				case (int)TurboDBEngine.DBFType.ftp_guid:
					retval = GetGuid(i); break;
				default: 
					retval = null;
					lastField = i;
					wasNull = true;
					break;
			}
			if (IsDBNull(i)){
				retval = null;
			}
			return retval;
		}
		
		/// <summary>
		/// The caller's array must hold at least FieldCount entries. Each slot gets the same value
		/// GetValue would return.
		/// </summary>
		public int GetValues(Object[] values) {
			for (int i=0; i<FieldCount; i++){
				values[i] = GetValue(i);
			}
			return FieldCount;
		}
		
		/// <summary>
		/// If another field was read last, this reads field i first so that wasNull describes it.
		/// Calling this again on the same field reuses the cached state.
		/// </summary>
		public bool IsDBNull(int i) {
			if (lastField != i) {
				GetValue(i);
			}
			return wasNull;
		}
		
		public int FieldCount {
			get {
				return fieldCount;
			}
		}
		
		public object this[string name] {
			get {
				// An unknown name gives ordinal -1, which GetValue then uses as an array index.
				return GetValue(GetOrdinal(name));
			}
		}
		
		public object this[int i] {
			get {
				return GetValue(i);
			}
		}

		public void Dispose() {
			this.Close();
		}
	}
}
