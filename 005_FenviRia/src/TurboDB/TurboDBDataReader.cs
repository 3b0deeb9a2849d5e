using System;
using System.Collections;
using System.Data;
using System.Data.Common;
using FenviRia.Utilities;

namespace FenviRia.TurboDB
{
    /// <summary>
    /// Gives access to result data.
    /// </summary>
    public sealed class TurboDBDataReader : System.Data.Common.DbDataReader
    {
        #region Local members
        private TurboDBCursor cursor;
        #endregion

        #region Management

        /// <summary>
        /// Instantiates the DataReader.
        /// </summary>
        internal TurboDBDataReader(TurboDBConnection connection, short tableHdl, int recordsAffected, CommandBehavior commandBehavior)
        {
            cursor = new TurboDBCursor();
            cursor.Open(connection, tableHdl, recordsAffected, commandBehavior);
        }

        /// <summary>
        /// Closes the DataReader.
        /// </summary>
        public override void Close()
        {
            cursor.Close();
        }
        #endregion

        #region Properties

		/// <summary>
		/// Nesting depth of the current row.
		/// </summary>
        public override int Depth
        {
            get { return cursor.Depth; }
        }

		/// <summary>
		/// Number of fields.
		/// </summary>
		public override int FieldCount
        {
            get { return cursor.FieldCount; }
        }

        /// <summary>
        /// Whether we have records to process.
        /// </summary>
        public override bool HasRows
        {
            get { return cursor.HasRows; }
        }

        /// <summary>
        /// Whether the reader is closed.
        /// </summary>
        public override bool IsClosed
        {
            get { return cursor.IsClosed; }
        }
        #endregion

        #region Data Access
        /// <summary>
        /// Gets value.
        /// </summary>
        public override bool GetBoolean(int ordinal)
        {
            return cursor.GetBoolean(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override byte GetByte(int ordinal)
        {
            return cursor.GetByte(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override long GetBytes(int ordinal, long dataOffset, byte[] buffer, int bufferOffset, int length)
        {
            return cursor.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override char GetChar(int ordinal)
        {
            return cursor.GetChar(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override long GetChars(int ordinal, long dataOffset, char[] buffer, int bufferOffset, int length)
        {
            return cursor.GetChars(ordinal, dataOffset, buffer, bufferOffset, length);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override string GetDataTypeName(int ordinal)
        {
            return cursor.GetDataTypeName(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override DateTime GetDateTime(int ordinal)
        {
            return cursor.GetDateTime(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override decimal GetDecimal(int ordinal)
        {
            return cursor.GetDecimal(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override double GetDouble(int ordinal)
        {
            return cursor.GetDouble(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override IEnumerator GetEnumerator()
        {
            return new TurboDBCursorEnumerator(cursor);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override Type GetFieldType(int ordinal)
        {
            return cursor.GetFieldType(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override float GetFloat(int ordinal)
        {
            return cursor.GetFloat(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override Guid GetGuid(int ordinal)
        {
            return cursor.GetGuid(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override short GetInt16(int ordinal)
        {
            return cursor.GetInt16(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override int GetInt32(int ordinal)
        {
            return cursor.GetInt32(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override long GetInt64(int ordinal)
        {
            return cursor.GetInt64(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override string GetName(int ordinal)
        {
            return cursor.GetName(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override int GetOrdinal(string name)
        {
            return cursor.GetOrdinal(name);
        }

		/// <summary>
		/// Gets the schema table.
		/// </summary>
        public override DataTable GetSchemaTable()
        {
            return cursor.GetSchemaTable();
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override string GetString(int ordinal)
        {
            return cursor.GetString(ordinal);
        }

        /// <summary>
        /// Gets value.
        /// </summary>
        public override object GetValue(int ordinal)
        {
            return cursor.GetValue(ordinal);
        }

        /// <summary>
        /// Retrieve all available values in a block.
        /// </summary>
        public override int GetValues(object[] values)
        {
            return cursor.GetValues(values);
        }

        /// <summary>
        /// Whether the value is NULL.
        /// </summary>
        public override bool IsDBNull(int ordinal)
        {
            return cursor.IsDBNull(ordinal);
        }

        /// <summary>
        /// Jump to start of next resultset (a next call starts with the first record).
        /// </summary>
        public override bool NextResult()
        {
            return cursor.NextResult();
        }
        #endregion

        #region Fetch Next Row

        /// <summary>
        /// Reads the next row.
        /// </summary>
        public override bool Read()
        {
            return cursor.Read();
        }

        /// <summary>
        /// Returns the number of modified records for DDL and DML statements.
        /// -1 for queries.
        /// </summary>
        public override int RecordsAffected
        {
            get { return cursor.RecordsAffected; }
        }
        #endregion

        #region Indexer

        /// <summary>
        /// Gets field value as typed value.
        /// </summary>
        public override object this[string name]
        {
            get { return cursor[name]; }
        }

        /// <summary>
        /// Gets field value as typed value.
        /// </summary>
        public override object this[int ordinal]
        {
            get { return cursor[ordinal]; }
        }
        #endregion

        /// <summary>
        /// Overriden.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && cursor != null)
            {
                cursor.Dispose();
                cursor = null;
            }
        }
    }
}
