/*
 * Appends records to a table that a command returns. Open runs the command for a table handle and
 * wraps that handle in a TurboDBCursor for schema and type queries. It also caches the table
 * level, each field's definition and the record size, and a table handle above 0 marks the set as
 * open. AddNew creates a TurboDBDataRow for this set, and the internal members give it the cached
 * positions, sizes, flags and enum texts. EndEdit gathers each field's blob and passes the row's
 * buffer to the engine's append. Close drops the pending row and the cursor.
 */
using System;
using System.Data;

namespace FenviRia.TurboDB
{
    /// <summary>
    /// A whole table opened through a TableDirect command, into which new records are written
    /// one by one: AddNew starts a record, SetValue fills its fields and EndEdit appends it to
    /// the table.
    /// </summary>
    internal sealed class TurboDBRecordSet
    {
        private TurboDBCommand command;
        private TurboDBCursor cursor;
        private short tableHdl;
        /// <summary>
        /// Table level from the engine's table info, or 99 when that info cannot be read.
        /// </summary>
        private short tableLevel;
        private TurboDBEngine.FieldSpec[] fieldDefs;
        private int recordSize;
        private TurboDBDataRow newRow;

        public TurboDBCommand Command
        {
            get { return command; }
            set { command = value; }
        }

        public bool IsOpen { get { return tableHdl > 0; } }

        public void Open()
        {
            if (IsOpen) throw new TurboDBException("Record set is already open");
            if (command == null) throw new TurboDBException("Record set needs a command to open");
            int recordsAffected;
            short hdl = command.Implementation.ExecuteHandle(out recordsAffected);
            if (hdl <= 0) throw new TurboDBException("The command of a record set must return a table");
            cursor = new TurboDBCursor();
            cursor.Open(command.Connection, hdl, recordsAffected, CommandBehavior.Default);
            tableHdl = hdl;
            TurboDBEngine.TdbTableInfo info;
            // The info is read through the relation handle of the table; only a result of 0 counts
            // as success.
            tableLevel = TurboDBEngine.TdbRltnGetTableInfo(TurboDBEngine.TdbTableGetRltnHdl(hdl), out info) == 0 ? info.Level : (short)99;
            short count = TurboDBEngine.TdbTableGetNumFields(hdl);
            fieldDefs = new TurboDBEngine.FieldSpec[count];
            // Engine field numbers start at 1 and the array at 0, so field i is read as i + 1.
            for (short i = 0; i < count; i++)
                TdbCheck(TurboDBEngine.TdbTableGetFieldSpec(hdl, (short)(i + 1), out fieldDefs[i]), "Reading field definition");
            recordSize = TurboDBEngine.TdbTableGetRecordSize(hdl);
        }

        public void Close()
        {
            newRow = null;
            if (cursor != null)
            {
                cursor.Close();
                cursor = null;
            }
            // Resetting the handle makes IsOpen false, so Open may be called again.
            tableHdl = 0;
        }

        public DataTable GetSchemaTable()
        {
            AssertOpen();
            return cursor.GetSchemaTable();
        }

        /// <summary>
        /// Starts a new, empty record. Fields left unset are written as null.
        /// </summary>
        public void AddNew()
        {
            AssertOpen();
            // A second AddNew replaces any unfinished row, and that row's values are lost.
            newRow = new TurboDBDataRow(this);
        }

        public void SetValue(int i, object value)
        {
            // Only a pending row is required; since Close clears newRow, SetValue also fails after
            // Close.
            if (newRow == null) throw new TurboDBException("Call AddNew before setting values");
            newRow.SetValue(i, value);
        }

        /// <summary>
        /// Appends the record started by AddNew to the table.
        /// </summary>
        public void EndEdit()
        {
            if (newRow == null) throw new TurboDBException("Call AddNew before EndEdit");
            // One blob slot per field, in field order, whatever GetBlob gives for each field.
            object[] blobs = new object[FieldCount];
            for (int i = 0; i < blobs.Length; i++) blobs[i] = newRow.GetBlob(i);
            TdbCheck(TurboDBEngine.TdbTableAppendRecord(tableHdl, newRow.RecordBuffer, blobs), "Appending record");
            // The row is cleared only after a successful append; when the append throws, the row
            // stays, so EndEdit can be called again.
            newRow = null;
        }

        internal short Handle { get { return tableHdl; } }
        internal int RecordSize { get { return recordSize; } }
        internal short TableLevel { get { return tableLevel; } }
        public int FieldCount { get { return fieldDefs == null ? 0 : fieldDefs.Length; } }

        internal int InternalPosition(int i) { return fieldDefs[i].InternalPosition; }
        internal int InternalSize(int i) { return fieldDefs[i].InternalSize; }

        internal bool HasUndefFlag(int i)
        {
            return (fieldDefs[i].Options & (int)TurboDBEngine.FieldOption.ftp_undefined) != 0;
        }

        public TurboDBType GetTurboDBType(int i)
        {
            CheckFieldIndex(i);
            return TurboDBEngine.EngineTypeToTurboDBType(fieldDefs[i].FldType);
        }

        public string GetName(int i)
        {
            CheckFieldIndex(i);
            return fieldDefs[i].Name;
        }

        public Type GetFieldType(int i)
        {
            CheckFieldIndex(i);
            // The type comes from the cursor, so the set must be open; a set that was never opened
            // has FieldCount 0 and fails the index check first.
            return cursor.GetFieldType(i);
        }

        public string GetDataTypeName(int i)
        {
            CheckFieldIndex(i);
            return cursor.GetDataTypeName(i);
        }

        /// <summary>
        /// Field names are matched without regard to case; -1 when there is no such field.
        /// </summary>
        public int GetOrdinal(string name)
        {
            for (int i = 0; i < FieldCount; i++)
                if (string.Compare(fieldDefs[i].Name, name, StringComparison.OrdinalIgnoreCase) == 0) return i;
            return -1;
        }

        internal string GetEnumText(int i, byte value)
        {
            string[] values = TurboDBEngine.TdbTableGetEnumValues(tableHdl, (short)(i + 1));
            // Enum values are numbered from 1, and 0 or a number beyond the list gives "". With
            // values Red and Green, 2 gives "Green" and 3 gives "".
            if (value == 0 || values == null || value > values.Length) return "";
            return values[value - 1];
        }

        internal int GetEnumValue(int i, string text)
        {
            string[] values = TurboDBEngine.TdbTableGetEnumValues(tableHdl, (short)(i + 1));
            if (values != null)
                for (int v = 0; v < values.Length; v++)
                    if (string.Compare(values[v], text, StringComparison.OrdinalIgnoreCase) == 0) return v + 1;
            throw new TurboDBException(string.Format("'{0}' is not a value of field {1}", text, GetName(i)));
        }

        internal void CheckFieldIndex(int i)
        {
            if (i < 0 || i >= FieldCount) throw new IndexOutOfRangeException("Field index out of range: " + i.ToString());
        }

        internal int TdbCheck(int tdbResult, string context)
        {
            // The error is read from the session of the command's connection, so the command must
            // still have its connection.
            if (tdbResult < 0) throw new TurboDBException(command.Connection.Handle, context, (short)tdbResult);
            return tdbResult;
        }

        private void AssertOpen()
        {
            if (!IsOpen) throw new TurboDBException("Record set must be open");
        }
    }
}
