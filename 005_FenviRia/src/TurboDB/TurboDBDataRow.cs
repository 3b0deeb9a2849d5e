using System;
using System.Data;
using System.Text;
using System.IO;

namespace FenviRia.TurboDB {
  /**
    <summary>Holds a single row of an TurboDBRecordSet.</summary>
    <remarks>
    <para>Memo and Blob fields are fetched on demand from the record the row
    was read from.</para>
    <para>Rows are always writable without having to start an edit operation
    on the row.</para>
    </remarks>
    */

  public class TurboDBDataRow: IDataRecord {
    // ---------------------- IDataRecord -------------------------
    /** <summary>Returns the specified turbo db type.</summary>
      <param name="i">Field ordinal</param>
      */

    public TurboDBType GetTurboDBType(int i)
    {
      return recordSet.GetTurboDBType(i);
    }

    /** <summary>Returns the number of fields in the record row.</summary>
      */

    public int FieldCount {
      get { return recordSet.FieldCount; }
    }

    /** <summary>Returns the name of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public string GetName(int i)
    {
      return recordSet.GetName(i);
    }

    /** <summary>Returns the type of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public Type GetFieldType(int i)
    {
      return recordSet.GetFieldType(i);
    }

    /** <summary>Returns the field ordinal of the specified field.</summary>
      <param name="name">Name of the field</param>
      */

    public int GetOrdinal(string name)
    {
      return recordSet.GetOrdinal(name);
    }

    /** <summary>Returns the name of the data type of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public string GetDataTypeName(int i)
    {
      return recordSet.GetDataTypeName(i);
    }

    /** <summary>Returns whether the value of the specified field is null.</summary>
      <param name="i">Field ordinal</param>
      */

    public bool IsDBNull(int i)
    {
      // Goes through GetValue, so checking a Memo or Blob field loads its content, and checking
      // any other field reads it and caches it.
      return Convert.IsDBNull(GetValue(i));
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public bool GetBoolean(int i)
    {
      // Repeated reads of the same field are served from the cache. The cached object is unboxed
      // to this getter's type, so it matches only when the field was last read through a getter of
      // the same type.
      if (i == lastFieldFetched) return (bool)lastFieldValue;
      CheckFieldIndex(i);
      AssertUpdated();
      byte val;
      // The read returns false when the field is null. The value is still cached together with the
      // null flag, so GetValue can report DBNull. Any non-zero byte reads as true.
      bool isNull = !TurboDBEngine.ReadUInt8(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out val);
      SetLastField(i, val != 0, isNull);
      return val != 0;
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public byte GetByte(int i)
    {
      if (i == lastFieldFetched) return (byte)lastFieldValue;
      CheckFieldIndex(i);
      AssertUpdated();
      byte val;
      bool isNull = !TurboDBEngine.ReadUInt8(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out val);
      SetLastField(i, val, isNull);
      return val;
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public short GetInt16(int i)
    {
      if (i == lastFieldFetched) return (short)lastFieldValue;
      CheckFieldIndex(i);
      AssertUpdated();
      short val;
      bool isNull = !TurboDBEngine.ReadInt16(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out val);
      SetLastField(i, val, isNull);
      return val;
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public int GetInt32(int i)
    {
      if (i == lastFieldFetched) return (int)lastFieldValue;
      CheckFieldIndex(i);
      AssertUpdated();
      int val;
      bool isNull = !TurboDBEngine.ReadInt32(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out val);
      SetLastField(i, val, isNull);
      return val;
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public long GetInt64(int i)
    {
      if (i == lastFieldFetched) return (long)lastFieldValue;
      CheckFieldIndex(i);
      AssertUpdated();
      long val;
      bool isNull = !TurboDBEngine.ReadInt64(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out val);
      SetLastField(i, val, isNull);
      return val;
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public float GetFloat(int i)
    {
      // Goes through GetDouble, so the cache holds a double and the result is narrowed to float.
      return (float)GetDouble(i);
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public double GetDouble(int i)
    {
      if (i == lastFieldFetched) return (double)lastFieldValue;
      CheckFieldIndex(i);
      AssertUpdated();
      double val;
      bool isNull = !TurboDBEngine.ReadDouble(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out val);
      SetLastField(i, val, isNull);
      return val;
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public decimal GetDecimal(int i)
    {
      // Converts the double read from the field; NaN or a value outside the decimal range throws
      // OverflowException.
      return (decimal)GetDouble(i);
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public char GetChar(int i)
    {
      if (i == lastFieldFetched) return (char)lastFieldValue;
      CheckFieldIndex(i);
      AssertUpdated();
      char val;
      bool isNull = !TurboDBEngine.ReadChar(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out val);
      SetLastField(i, val, isNull);
      return val;
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public string GetString(int i)
    {
      if (i == lastFieldFetched) return (string)lastFieldValue;
      CheckFieldIndex(i);
      AssertUpdated();
      string val;
      bool isNull;

      // Several field types are exposed as text. Link fields resolve to a name through the engine,
      // relation fields are read as text by field name, and enum fields map their stored byte to
      // its text.
      switch (GetTurboDBType(i)) {
        case TurboDBType.Link: {
          int linkRecno;
          // Link fields use the engine's 1-based field number, hence i + 1.
          isNull = !TurboDBEngine.ReadLink(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out linkRecno);
          if (isNull) val = null; else {
            short bufSize = 1022;
            StringBuilder nameBuf = new StringBuilder(bufSize + 2);
            TdbCheck(TurboDBEngine.TdbTableGetLinkInfo1(TableHdl, (short)(i + 1), linkRecno, nameBuf, bufSize), "Retrieving string value");
            val = nameBuf.ToString();
          }
          break;
        }
        case TurboDBType.Relation: {
          short bufSize = 1022;
          StringBuilder strBuf = new StringBuilder(bufSize + 2);
          // Relation text comes from the table's current record by field name, not from this row's
          // buffer.
          TdbCheck(TurboDBEngine.TdbTableGetStr(TableHdl, GetName(i), strBuf, bufSize), "Retrieving string value");
          // A relation with no text counts as null.
          isNull = (strBuf.Length == 0);
          val = strBuf.ToString();
          break;
        }
        case TurboDBType.Enum: {
          byte enumVal;
          isNull = !TurboDBEngine.ReadUInt8(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out enumVal);
          val = recordSet.GetEnumText(i, enumVal);
          break;
        }
        case TurboDBType.WideString:
          isNull = !TurboDBEngine.ReadWideString(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out val);
          break;
        case TurboDBType.String:
          isNull = !TurboDBEngine.ReadAnsiString(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out val);
          break;
        // A field of any other type gives null here without being flagged as null.
        default:
          val = null;
          isNull = false;
          break;
      }
      SetLastField(i, val, isNull);
      // A null field returns null rather than the text left in the buffer.
      return isNull ? null : val;
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public Guid GetGuid(int i)
    {
      if (i == lastFieldFetched) return (Guid)lastFieldValue;
      CheckFieldIndex(i);
      AssertUpdated();
      Guid val;
      bool isNull = !TurboDBEngine.ReadGuid(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out val);
      SetLastField(i, val, isNull);
      return val;
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public DateTime GetDateTime(int i)
    {
      if (i == lastFieldFetched) return (DateTime)lastFieldValue;
      CheckFieldIndex(i);
      AssertUpdated();
      DateTime dateTimeVal;
      bool isNull;
      switch (GetTurboDBType(i)) {
        case TurboDBType.Time:
          isNull = !TurboDBEngine.ReadTime(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out dateTimeVal);
          break;
        case TurboDBType.Date:
          isNull = !TurboDBEngine.ReadDate(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out dateTimeVal);
          break;
        case TurboDBType.DateTime:
          isNull = !TurboDBEngine.ReadTimeStamp(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, out dateTimeVal);
          break;
        // Fields that are not date or time types give DateTime.MinValue and are cached as null.
        default:
          isNull = true;
          dateTimeVal = DateTime.MinValue;
          break;
      }
      SetLastField(i, dateTimeVal, isNull);
      // A null field is not signalled in the return value; callers use IsDBNull to tell it apart.
      return dateTimeVal;
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="name">Name of the field</param>
      */

    public object this[string name] {
      get {
        return GetValue(GetOrdinal(name));
      }
      set {
        SetValue(GetOrdinal(name), value);
      }
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    object IDataRecord.this[int i] {
      get {
        return GetValue(i);
      }
    }

    /** <summary>Reads binary data out of blob fields.</summary>
      <param name="i">Field ordinal.</param>
      <param name="fieldOffset">The byte position from where to start reading.</param>
      <param name="buffer">The destination buffer to write to.</param>
      <param name="bufferOffset">The offset in the destination buffer. It will start writing data at this position.</param>
      <param name="length">Number of bytes to be read.</param>
      */

    public long GetBytes(int i, long fieldOffset, byte[] buffer, int bufferOffset, int length)
    {
      CheckFieldIndex(i);
      AssertBlobLoaded(i);
      // A null buffer returns the field's total length in bytes, as IDataRecord callers expect.
      if (buffer == null) return (blobs[i] is byte[]) ? (blobs[i] as byte[]).Length : 0;
      if (!(blobs[i] is byte[])) throw new InvalidCastException("GetBytes can only read fields of type Blob");
      // Copies at most what remains after fieldOffset. A 100-byte blob read at offset 90 with
      // length 20 copies 10 bytes and returns 10.
      length = Math.Min(length, (blobs[i] as byte[]).Length - (int)fieldOffset);
      Array.Copy((blobs[i] as byte[]), (int)fieldOffset, buffer, bufferOffset, length);
      return length;
    }

    /** <summary>Reads a stream of characters out of memo fields.</summary>
      <param name="i">Field ordinal.</param>
      <param name="fieldOffset">The byte position from where to start reading.</param>
      <param name="buffer">The destination buffer to write to.</param>
      <param name="bufferOffset">The offset in the destination buffer. It will start writing data at this position.</param>
      <param name="length">Number of bytes to be read.</param>
      */

    public long GetChars(int i, long fieldOffset, char[] buffer, int bufferOffset, int length)
    {
      CheckFieldIndex(i);
      AssertBlobLoaded(i);
      // A null buffer returns the field's total length in characters.
      if (buffer == null) return (blobs[i] is string) ? (blobs[i] as string).Length : 0;
      if (!(blobs[i] is string)) throw new InvalidCastException("GetChars can only read fields of type Memo or WideMemo");
      length = Math.Min(length, (blobs[i] as string).Length - (int)fieldOffset);
      (blobs[i] as string).CopyTo((int)fieldOffset, buffer, bufferOffset, length);
      return length;
    }

    /** <summary>Returns an reader for data blobs, always returns null in TurboDB.</summary>
      <param name="i">Field ordinal</param>
		*/
    public IDataReader GetData(int i)
    {
      return null;
    }

    /** <summary>Returns the value of the specified field.</summary>
      <param name="i">Field ordinal</param>
      */

    public object GetValue(int i)
    {
      // A null field cached by a typed getter comes back as DBNull here.
      if (i == lastFieldFetched) return lastFieldWasNull ? DBNull.Value : lastFieldValue;
      object val;
      switch (recordSet.GetTurboDBType(i)) {
      case TurboDBType.String:
      case TurboDBType.Enum:
      case TurboDBType.Link:
      case TurboDBType.Relation:
      case TurboDBType.WideString:
        val = GetString(i);
        break;
      case TurboDBType.Byte:
        val = GetByte(i);
        break;
      case TurboDBType.SmallInt:
        val = GetInt16(i);
        break;
      case TurboDBType.AutoInc:
      case TurboDBType.Integer:
        val = GetInt32(i);
        break;
      case TurboDBType.LargeInt:
        val = GetInt64(i);
        break;
      case TurboDBType.Float:
        val = GetDouble(i);
        break;
      case TurboDBType.Boolean:
        val = GetBoolean(i);
        break;
      case TurboDBType.Date:
      case TurboDBType.Time:
      case TurboDBType.DateTime:
        val = GetDateTime(i);
        break;
      case TurboDBType.Guid:
        val = GetGuid(i);
        break;
      // Large fields bypass the value cache and come from blobs, which are loaded first. A field
      // with no value returns DBNull.Value.
      case TurboDBType.Memo:
      case TurboDBType.Blob:
      case TurboDBType.WideMemo:
        AssertBlobLoaded(i);
        return blobs[i];
      default:
        val = null;
        break;
      }
      // The typed getter above has just refreshed the null flag for field i.
      return lastFieldWasNull ? DBNull.Value : val;
    }

    /** <summary>Returns the values of all fields in an object array.</summary>
      <param name="values">An array that holds all fetched values.</param>
      */

    public int GetValues(object[] values)
    {
      int count = 0;
      for (int i = 0; i < this.FieldCount; i++) {
        // Fills at most values.Length entries and returns how many were written.
        if (i >= values.Length) break;
        values[i] = GetValue(i);
        count++;
      }
      return count;
    }

    /** <summary>Writes a boolean to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      <param name="isDBNull">When set to true, the value will be set to null.</param>
      */
    
    public void SetBoolean(int i, bool value, bool isDBNull)
    {
      CheckFieldIndex(i);
      // Setters change only this row's record buffer or blobs and mark the row modified. The cache
      // is dropped only when it holds this field, because cached values of other fields are
      // unaffected.
      TurboDBEngine.WriteUInt8(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, (byte)(value ? 1 : 0), isDBNull);
      if (lastFieldFetched == i) lastFieldFetched = -1;
      modified = true;
    }

    /** <summary>Writes a tinyint to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      <param name="isDBNull">When set to true, the value will be set to null.</param>
      */

    public void SetByte(int i, byte value, bool isDBNull)
    {
      CheckFieldIndex(i);
      TurboDBEngine.WriteUInt8(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, value, isDBNull);
      if (lastFieldFetched == i) lastFieldFetched = -1;
      modified = true;
    }

    /** <summary>Writes a smallint to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      <param name="isDBNull">When set to true, the value will be set to null.</param>
      */

    public void SetInt16(int i, short value, bool isDBNull)
    {
      CheckFieldIndex(i);
      TurboDBEngine.WriteInt16(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, value, isDBNull);
      if (lastFieldFetched == i) lastFieldFetched = -1;
      modified = true;
    }

    /** <summary>Writes an integer to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      <param name="isDBNull">When set to true, the value will be set to null.</param>
      */

    public void SetInt32(int i, int value, bool isDBNull)
    {
      CheckFieldIndex(i);
      TurboDBEngine.WriteInt32(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, value, isDBNull);
      if (lastFieldFetched == i) lastFieldFetched = -1;
      modified = true;
    }

    /** <summary>Writes an int64 to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      <param name="isDBNull">When set to true, the value will be set to null.</param>
      */

    public void SetInt64(int i, long value, bool isDBNull)
    {
      CheckFieldIndex(i);
      TurboDBEngine.WriteInt64(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, value, isDBNull);
      if (lastFieldFetched == i) lastFieldFetched = -1;
      modified = true;
    }

    /** <summary>Writes a float to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      <param name="isDBNull">When set to true, the value will be set to null.</param>
      */

    internal void SetFloat(int i, float value, bool isDBNull)
    {
      SetDouble(i, value, isDBNull);
    }

    /** <summary>Writes a double to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      <param name="isDBNull">When set to true, the value will be set to null.</param>
      */

    public void SetDouble(int i, double value, bool isDBNull)
    {
      CheckFieldIndex(i);
      TurboDBEngine.WriteDouble(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, value, isDBNull);
      if (lastFieldFetched == i) lastFieldFetched = -1;
      modified = true;
    }

    /** <summary>Writes a currency value to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      <param name="isDBNull">When set to true, the value will be set to null.</param>
      */

    public void SetDecimal(int i, decimal value, bool isDBNull)
    {
      SetDouble(i, (double)value, isDBNull);
    }

    /** <summary>Writes a char to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      <param name="isDBNull">When set to true, the value will be set to null.</param>
      */

    public void SetChar(int i, char value, bool isDBNull)
    {
      CheckFieldIndex(i);
      TurboDBEngine.WriteChar(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, value, isDBNull);
      if (lastFieldFetched == i) lastFieldFetched = -1;
      modified = true;
    }

    /** <summary>Writes a string value to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      <param name="isDBNull">When set to true, the value will be set to null.</param>
      */

    public void SetString(int i, string value, bool isDBNull)
    {
      CheckFieldIndex(i);
      if (GetTurboDBType(i) == TurboDBType.Enum) {
        // A null enum is written as 0 with the null flag set. Otherwise the record set maps the
        // text to its stored byte.
        byte enumValue = (byte)(isDBNull ? 0 : recordSet.GetEnumValue(i, value));
        TurboDBEngine.WriteUInt8(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, enumValue, isDBNull);
      }
      else if (GetTurboDBType(i) == TurboDBType.Link) {
        // Link and relation values are passed to the engine by field name, on the table's current
        // record, and are not written into this row's buffer.
        TdbCheck(TurboDBEngine.TdbTableSetStr(TableHdl, GetName(i), value), "Setting string value");
      }
      else if (GetTurboDBType(i) == TurboDBType.Relation) {
        TdbCheck(TurboDBEngine.TdbTableSetStr(TableHdl, GetName(i), value), "Setting string value");
      }
      else if (GetTurboDBType(i) == TurboDBType.Memo || GetTurboDBType(i) == TurboDBType.WideMemo) {
        // Memo text goes to blobs, and nothing is written to the record buffer. isDBNull is not
        // applied here, so SetValue stores an empty string for DBNull.
        blobs[i] = value;
      }
      else if (GetTurboDBType(i) == TurboDBType.WideString) {
        TurboDBEngine.WriteWideString(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, value, isDBNull);
      }
      else if (GetTurboDBType(i) == TurboDBType.String) {
        TurboDBEngine.WriteAnsiString(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, value, isDBNull);
      }
      else if (GetTurboDBType(i) == TurboDBType.Guid) {
        // new Guid(string) throws FormatException for text that is not a Guid.
        TurboDBEngine.WriteGuid(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, new Guid(value), isDBNull);
      }
      else {
        throw new InvalidCastException("Cannot write string to field of type " + GetTurboDBType(i).ToString());
      }
      if (lastFieldFetched == i) lastFieldFetched = -1;
      modified = true;
    }
    
    /** <summary>Writes a Guid to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      <param name="isDBNull">When set to true, the value will be set to null.</param>
      */
    
    public void SetGuid(int i, Guid value, bool isDBNull)
    {
      TurboDBEngine.WriteGuid(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, value, isDBNull);
      if (lastFieldFetched == i) lastFieldFetched = -1;
      modified = true;
    }

    /** <summary>Writes a DateTime to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      <param name="isDBNull">When set to true, the value will be set to null.</param>
      */

    public void SetDateTime(int i, DateTime value, bool isDBNull)
    {
      CheckFieldIndex(i);
      switch (GetTurboDBType(i)) {
        case TurboDBType.Time:
          TurboDBEngine.WriteTime(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, value, isDBNull);
          break;
        case TurboDBType.Date:
          TurboDBEngine.WriteDate(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, value, isDBNull);
          break;
        case TurboDBType.DateTime:
          TurboDBEngine.WriteTimeStamp(recordBuffer, recordSet.InternalPosition(i), recordSet.InternalSize(i), recordSet.HasUndefFlag(i), recordSet.TableLevel, value, isDBNull);
          break;
      }
      if (lastFieldFetched == i) lastFieldFetched = -1;
      modified = true;
    }

    /** <summary>Writes a character array to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="buffer">Value to be written.</param>
      */

    public void SetChars(int i, char[] buffer)
    {
      CheckFieldIndex(i);
      if (GetTurboDBType(i) != TurboDBType.Memo && GetTurboDBType(i) != TurboDBType.WideMemo)
        throw new TurboDBException("SetBytes can only write to fields of type Memo or WideMemo");
      // The new text replaces any loaded memo. Because the slot is no longer null, the stored memo
      // is not loaded over it.
      blobs[i] = new String(buffer);
      if (lastFieldFetched == i) lastFieldFetched = -1;
      modified = true;
    }

    /** <summary>Writes a byte array to the specified field.</summary>
      <param name="i">Field ordinal.</param>
      <param name="buffer">Value to be written.</param>
      */

    public void SetBytes(int i, byte[] buffer)
    {
      CheckFieldIndex(i);
      if (GetTurboDBType(i) != TurboDBType.Blob)
        throw new TurboDBException("SetBytes can only write to fields of type Blob");
      // A null buffer stores DBNull rather than null, so the field reads as null and the stored
      // blob is not loaded over it.
      if (buffer == null) blobs[i] = DBNull.Value; else blobs[i] = buffer;
      if (lastFieldFetched == i) lastFieldFetched = -1;
      modified = true;
    }

    /** <summary>Writes the specified value to the specified field, casting it and
    issuing the respective SetXXX call.</summary>
      <param name="i">Field ordinal.</param>
      <param name="value">Value to be written.</param>
      */

    public void SetValue(int i, object value)
    {
      // DBNull is written as the type's default value with isDBNull set. The other casts unbox, so
      // value must already be the exact CLR type: a boxed int written to a Float field fails the
      // cast. SmallInt and Byte accept any convertible value through Convert.ToInt16 and
      // Convert.ToByte, and are written at their own width.
      try {
        switch (GetTurboDBType(i)) {
          case TurboDBType.String:
          case TurboDBType.Memo:
          case TurboDBType.Enum:
          case TurboDBType.Link:
          case TurboDBType.Relation:
          case TurboDBType.WideString:
          case TurboDBType.WideMemo:
            SetString(i, Convert.IsDBNull(value) ? "" : (string)value, Convert.IsDBNull(value));
            break;
          case TurboDBType.SmallInt:
            SetInt16(i, Convert.IsDBNull(value) ? (short)0 : Convert.ToInt16(value), Convert.IsDBNull(value));
            break;
          case TurboDBType.Byte:
            SetByte(i, Convert.IsDBNull(value) ? (byte)0 : Convert.ToByte(value), Convert.IsDBNull(value));
            break;
          case TurboDBType.Float:
            SetDouble(i, Convert.IsDBNull(value) ? 0D : (double)value, Convert.IsDBNull(value));
            break;
          case TurboDBType.Boolean:
            SetBoolean(i, !Convert.IsDBNull(value) && (bool)value, Convert.IsDBNull(value));
            break;
          case TurboDBType.Date:
          case TurboDBType.DateTime:
            SetDateTime(i, Convert.IsDBNull(value) ? DateTime.MinValue : (DateTime)value, Convert.IsDBNull(value));
            break;
          case TurboDBType.AutoInc:
          case TurboDBType.Integer:
            SetInt32(i, Convert.IsDBNull(value) ? 0 : (int)value, Convert.IsDBNull(value));
            break;
          case TurboDBType.Time:
            SetDateTime(i, Convert.IsDBNull(value) ? DateTime.MinValue : (DateTime)value, Convert.IsDBNull(value));
            break;
          case TurboDBType.LargeInt:
            SetInt64(i, Convert.IsDBNull(value) ? 0L : (long)value, Convert.IsDBNull(value));
            break;
          case TurboDBType.Guid:
            SetGuid(i, Convert.IsDBNull(value) ? Guid.Empty : (Guid)value, Convert.IsDBNull(value));
            break;
          case TurboDBType.Blob:
            SetBytes(i, Convert.IsDBNull(value) ? null : (byte[])value);
            break;
        }
      }
      catch (InvalidCastException) {
        // A failed cast is reported as ArgumentException naming the value's type and the field
        // type.
        throw new ArgumentException(string.Format("Object of type {0} cannot be written into field of type {1}", 
          value.GetType().Name, GetTurboDBType(i).ToString()));
      }
    }

    // ---------------------- Internal Operations -------------------------
    private TurboDBRecordSet recordSet;  // Our parent record set
    private byte[] recordBuffer;         // Our record buffer
    private int recordSize;              // Size of our record buffer
    private object[] blobs;              // Values of Memo and Blob fields
    private bool updated;                // When true, record buffer is updated
    private bool modified;               // When true, SetXXX has been invoked with us
    private int recordNo;                // Record number of row (0=detached)
    private int lastFieldFetched;        // Last field fetched
    private bool lastFieldWasNull;       // Was last field null
    private object lastFieldValue;       // Last field value fetched

    /// <summary>
    /// The record set must be open. The buffer is sized to the record size, and each field gets a
    /// blob slot, where null means not loaded yet. With updated false, the first read fetches the
    /// table's current record.
    /// </summary>
    internal TurboDBDataRow(TurboDBRecordSet recordSet)
    {
      if (!recordSet.IsOpen)
        throw new TurboDBException("Record set must be open");
      this.recordSet = recordSet;
      recordBuffer = new byte[recordSet.RecordSize];
      recordSize = recordSet.RecordSize;
      blobs = new object[recordSet.FieldCount];
      updated = false;
      lastFieldFetched = -1;
    }

    internal TurboDBDataRow(TurboDBDataRow dataRow)
    {
      recordSet = dataRow.recordSet;
      recordSize = dataRow.recordSize;
      // The buffer is cloned, so writes to either row do not affect the other. Blobs are not
      // copied and are loaded again on demand. recordNo is not copied and stays 0, so large fields
      // of the copy read as DBNull.
      recordBuffer = (byte[])dataRow.recordBuffer.Clone();
      blobs = new object[recordSet.FieldCount];
      updated = dataRow.updated;
      lastFieldFetched = -1;
    }

    /// <summary>
    /// Drops loaded blobs, the value cache and the modified flag. The next read fetches the table's
    /// current record again.
    /// </summary>
    internal void Invalidate()
    {
      for (int i = 0; i < blobs.Length; i++) blobs[i] = null;
      updated = false;
      modified = false;
      lastFieldFetched = -1;
    }

    /// <summary>
    /// Reads whichever record the table is positioned on, and takes the record number from that
    /// same position. Unsaved changes in the buffer are overwritten, and modified is cleared.
    /// </summary>
    internal void Update()
    {
      TdbCheck(TurboDBEngine.TdbTableGetRecord(TableHdl, recordBuffer, recordSize), "Retrieving record");
      recordNo = TurboDBEngine.TdbTableGetRecNo(TableHdl);
      updated = true;
      modified = false;
    }
    
    private short TableHdl
    {
      get { return recordSet.Handle; }
    }

    internal byte[] RecordBuffer
    {
      get { return recordBuffer; }
    }

    private void CheckFieldIndex(int i)
    {
      recordSet.CheckFieldIndex(i);
    }

    private void AssertUpdated()
    {
      // The record is fetched lazily, on the first read after construction or Invalidate.
      if (!updated) Update();
    }

    private int TdbCheck(int tdbResult, string context) 
    {
      return recordSet.TdbCheck(tdbResult, context);
    }

    internal int RecordNo 
    {
      get { return recordNo; }
    }

    internal bool Updated
    {
      get { return updated; }
    }

    internal bool Modified
    {
      get { return modified; }
    }

    internal object GetBlob(int i)
    {
      return blobs[i];
    }

    /// <summary>
    /// Loads a Memo, WideMemo or Blob value into blobs[i] the first time it is needed. A slot that
    /// is not null is reused as is, so a value stored by SetString, SetChars or SetBytes is never
    /// replaced by a load. Any other field type throws InvalidCastException.
    /// </summary>
    private void AssertBlobLoaded(int i)
    {
      TurboDBType ft = GetTurboDBType(i);
      switch (ft) {
        case TurboDBType.Memo:
        case TurboDBType.Blob:
        case TurboDBType.WideMemo:
          AssertUpdated();
          if (blobs[i] == null) {
            // A row with record number 0 is detached and has no stored record to read from, so its
            // large fields read as DBNull.
            if (this.recordNo == 0) {
              blobs[i] = DBNull.Value;
              return;
            }
            // Large values are read from the table's current record. The cursor is moved to this
            // row's record and moved back in the finally block, even when a read throws, so code
            // that walks the table keeps its position.
            int resetRecNo = TurboDBEngine.TdbTableGetRecNo(TableHdl);
            TdbCheck(TurboDBEngine.TdbTableSetRecNo(TableHdl, this.recordNo), "Positioning on data row record");
            try {
              UInt16 blobFlags;
              // The engine numbers fields from 1, hence i + 1. The returned size is in bytes; a
              // size of zero or less means no data, and the field reads as DBNull.
              int bufSize = TdbCheck(TurboDBEngine.TdbTableInitGetBlob(TableHdl, (short)(i + 1), -1, out blobFlags), "Fetching blob");
              if (bufSize > 0) {
                if (ft == TurboDBType.Memo) {
                  byte[] strbuf = new byte[bufSize];
                  TdbCheck(TurboDBEngine.TdbTablePerformGetAnsiBlob(TableHdl, strbuf, bufSize), "Fetching memo");
                  // Memo bytes are decoded with the system's default ANSI code page.
                  blobs[i] = System.Text.Encoding.Default.GetString(strbuf);
                }
                else if (ft == TurboDBType.WideMemo) {
                  // The size is in bytes of UTF-16 text, so a size of 10 gives a buffer of 5
                  // characters.
                  char[] strbuf = new char[bufSize / 2];
                  TdbCheck(TurboDBEngine.TdbTablePerformGetUnicodeBlob(TableHdl, strbuf, bufSize), "Fetching memo");
                  blobs[i] = new String(strbuf);
                }
                else if (blobFlags % 2 == 0) {  // Blob
                  byte[] bytebuf = new byte[bufSize];
                  TdbCheck(TurboDBEngine.TdbTablePerformGetByteBlob(TableHdl, bytebuf, bufSize), "Fetching blob");
                  blobs[i] = bytebuf;
                }
                else {  // Database file name
                  byte[] strbuf = new byte[bufSize];
                  TdbCheck(TurboDBEngine.TdbTablePerformGetAnsiBlob(TableHdl, strbuf, bufSize), "Fetching blob");
                  string filename = System.Text.Encoding.Default.GetString(strbuf);
                  try {
                    // A relative name is resolved against the connection's data source. For a
                    // single-file database the folder holding that file is used, so "pic.png" with
                    // a data source of "data\shop.tdbd" becomes "data\pic.png". Otherwise the data
                    // source is used as the base unchanged.
                    if (!System.IO.Path.IsPathRooted(filename)) {
                      string basePath = recordSet.Command.Connection.DataSource;
                      if (recordSet.Command.Connection.Type == TurboDBDatabaseType.SingleFile) basePath = System.IO.Path.GetDirectoryName(basePath);
                      filename = System.IO.Path.Combine(basePath, filename);
                    }
                    // The file is opened with no sharing and read in one call. Any failure,
                    // including a missing file, leaves the field as DBNull instead of raising.
                    FileStream s = new FileStream(filename, FileMode.Open, FileAccess.Read, FileShare.None, 4096);
                    blobs[i] = new byte[s.Length];
                    s.Read((byte[])blobs[i], 0, (int)s.Length);
                    s.Close();
                  }
                  catch (Exception) {  // File couldn't be opened
                    blobs[i] = DBNull.Value;
                  }
                }
              }
              else {
                blobs[i] = DBNull.Value;
              }
            }
            finally {
              TurboDBEngine.TdbTableSetRecNo(TableHdl, resetRecNo);
            }
          }
          break;
        default:
          throw new InvalidCastException("Only memos, blobs and wide memos can be fetched this way");
      }
    }

    private void SetLastField(int i, object value, bool isNull)
    {
      lastFieldFetched = i;
      lastFieldWasNull = isNull;
      lastFieldValue = value;
    }
  }

  /*
  -----------------------------------------------------------------------------
  TurboDBRecordChangeEventArgs class
  -----------------------------------------------------------------------------
  */

  /** <summary>Holds information about a change in a record set.</summary>
    */

  public class TurboDBRecordChangeEventArgs: EventArgs {
    private TurboDBRecordAction action;

    /** <summary>Initializes the event argument.</summary>
      <param name="action">Specified the action which was executed in the record set
      </param>
      */
    
    public TurboDBRecordChangeEventArgs(TurboDBRecordAction action)
    {
      this.action = action;
    }

    /** <summary>Returns the action.</summary>
      */
    
    public TurboDBRecordAction Action {
      get { return action; }
    }
  }
	
	/// <summary>
	/// Carries no data beyond EventArgs.
	/// </summary>
	public class TurboDBRecordMoveEventArgs: EventArgs {
	}

}
