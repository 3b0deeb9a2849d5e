// Stands in for the native TurboDB engine: result sets, field types, value conversions and the
// record buffers the provider reads and writes with the Read*/Write* calls.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Text;
using Mono.Data.Sqlite;

namespace FenviRia.TurboDB
{
    internal static partial class TurboDBEngine
    {
        private static readonly CultureInfo Inv = CultureInfo.InvariantCulture;

        // Dates and times are stored as text in these forms, so that they compare in order.
        private const string StoredDateTimeFormat = "yyyy-MM-dd HH:mm:ss.fff";
        private const string StoredTimeFormat = "HH:mm:ss.fff";
        private static readonly DateTime TimeBaseDate = new DateTime(1899, 12, 30);

        #region Result sets

        /// <summary>
        /// Reads all rows of a SQLite result into a table of the engine. Field types come from
        /// the declared column types; computed fields take the type of their values.
        /// </summary>
        private static Table Materialize(Session s, SqliteDataReader reader, string baseTable)
        {
            int n = reader.FieldCount;
            DataTable schema = null;
            try { schema = reader.GetSchemaTable(); } catch (Exception) { }
            Column[] cols = new Column[n];
            for (int i = 0; i < n; i++)
            {
                Column c = new Column();
                c.Name = reader.GetName(i);
                string decl = "";
                try { decl = reader.GetDataTypeName(i) ?? ""; } catch (Exception) { }
                if (baseTable != null)
                {
                    c.BaseTable = baseTable;
                    c.BaseColumn = c.Name;
                }
                else if (schema != null && i < schema.Rows.Count)
                {
                    c.BaseTable = SchemaText(schema.Rows[i], "BaseTableName");
                    c.BaseColumn = SchemaText(schema.Rows[i], "BaseColumnName");
                }
                ColumnInfo info = null;
                if (c.BaseTable.Length > 0 && c.BaseColumn.Length > 0)
                {
                    foreach (ColumnInfo ci in TableColumns(s, c.BaseTable))
                        if (string.Compare(ci.Name, c.BaseColumn, StringComparison.OrdinalIgnoreCase) == 0) info = ci;
                }
                int param;
                c.Type = MapDeclType(decl, info != null && info.AutoInc, out param);
                c.Param = param;
                c.Options = (int)FieldOption.ftp_undefined;
                if (info == null || (!info.NotNull && info.PkOrder == 0)) c.Options |= (int)FieldOption.ftp_empty_not_null;
                cols[i] = c;
            }

            List<object[]> rows = new List<object[]>();
            while (reader.Read())
            {
                object[] values = new object[n];
                for (int i = 0; i < n; i++) values[i] = RawValue(reader, i);
                rows.Add(values);
            }

            for (int i = 0; i < n; i++)
            {
                Column c = cols[i];
                if (c.Type == 0) c.Type = InferType(rows, i, out c.Param);
                int longest = 0;
                foreach (object[] row in rows)
                {
                    object v;
                    try { v = row[i] == null ? null : NormalizeValue(c.Type, row[i]); }
                    catch (Exception) { v = null; }
                    row[i] = v;
                    string text = v as string;
                    if (text != null && text.Length > longest) longest = text.Length;
                }
                if (c.Type == (int)DBFType.ftp_string || c.Type == (int)DBFType.ftp_wide_string)
                    c.Param = Math.Max(Math.Max(c.Param, longest), 1);
            }

            Table t = new Table { Sess = s, Cols = cols, Rows = rows, BaseTable = baseTable };
            int pos = 0;
            foreach (Column c in cols)
            {
                c.Pos = pos;
                c.Size = 1 + DataSize(c.Type, c.Param);
                pos += c.Size;
            }
            t.RecordSize = Math.Max(pos, 1);
            return t;
        }

        private static string SchemaText(DataRow row, string column)
        {
            if (!row.Table.Columns.Contains(column) || row[column] is DBNull) return "";
            return Convert.ToString(row[column], Inv) ?? "";
        }

        private static object RawValue(SqliteDataReader reader, int i)
        {
            try
            {
                if (reader.IsDBNull(i)) return null;
                object v = reader.GetValue(i);
                return v is DBNull ? null : v;
            }
            catch (Exception)
            {
                // A stored text the declared type cannot read (say a malformed date) is read as text.
                try { return reader.GetString(i); }
                catch (Exception) { return null; }
            }
        }

        /// <summary>
        /// The engine type of a declared SQLite column type; 0 when nothing is declared.
        /// </summary>
        private static int MapDeclType(string decl, bool autoInc, out int param)
        {
            param = 0;
            string d = (decl ?? "").Trim().ToUpperInvariant();
            if (d.Length == 0) return 0;
            int paren = d.IndexOf('(');
            if (paren >= 0)
            {
                int close = d.IndexOf(')', paren);
                string args = close > paren ? d.Substring(paren + 1, close - paren - 1) : d.Substring(paren + 1);
                int len;
                if (int.TryParse(args.Split(',')[0].Trim(), NumberStyles.Integer, Inv, out len)) param = len;
                d = d.Substring(0, paren).Trim();
            }
            string word = d.Split(' ')[0];
            switch (word)
            {
                case "INTEGER":
                case "INT":
                case "LONGINT":
                case "MEDIUMINT":
                    return autoInc ? (int)DBFType.ftp_unique_int : (int)DBFType.ftp_longint_new;
                case "SMALLINT":
                case "SHORT":
                case "INT2":
                    return (int)DBFType.ftp_short;
                case "TINYINT":
                case "BYTE":
                    return (int)DBFType.ftp_byte;
                case "BIGINT":
                case "LARGEINT":
                case "INT64":
                case "INT8":
                    return (int)DBFType.ftp_int64;
                case "FLOAT":
                case "DOUBLE":
                case "REAL":
                case "NUMERIC":
                case "DECIMAL":
                case "CURRENCY":
                case "MONEY":
                    param = 15;
                    return (int)DBFType.ftp_float;
                case "BOOLEAN":
                case "BOOL":
                case "BIT":
                case "LOGICAL":
                    return (int)DBFType.ftp_logical;
                case "DATE":
                    return (int)DBFType.ftp_date;
                case "TIME":
                    param = 4;
                    return (int)DBFType.ftp_time;
                case "TIMESTAMP":
                case "DATETIME":
                    return (int)DBFType.ftp_timestamp;
                case "WCHAR":
                case "NCHAR":
                case "NVARCHAR":
                case "WVARCHAR":
                case "WIDESTRING":
                    if (param <= 0) param = 255;
                    return (int)DBFType.ftp_wide_string;
                case "CHAR":
                case "VARCHAR":
                case "CHARACTER":
                case "STRING":
                case "TEXT":
                case "ALPHANUMERIC":
                    if (param <= 0) param = 255;
                    return (int)DBFType.ftp_string;
                case "LONGVARCHAR":
                case "MEMO":
                case "CLOB":
                    return (int)DBFType.ftp_ansi_memo;
                case "LONGVARWCHAR":
                case "WIDEMEMO":
                case "NCLOB":
                case "NTEXT":
                    return (int)DBFType.ftp_unicode_memo;
                case "BLOB":
                case "LONGVARBINARY":
                case "VARBINARY":
                case "BINARY":
                case "IMAGE":
                case "BYTEA":
                    return (int)DBFType.ftp_baseref;
                case "GUID":
                case "UNIQUEIDENTIFIER":
                    return (int)DBFType.ftp_guid;
            }
            // Other names follow SQLite's rules for column affinity.
            if (d.Contains("INT")) return (int)DBFType.ftp_longint_new;
            if (d.Contains("CHAR") || d.Contains("CLOB") || d.Contains("TEXT"))
            {
                if (param <= 0) param = 255;
                return (int)DBFType.ftp_string;
            }
            if (d.Contains("BLOB")) return (int)DBFType.ftp_baseref;
            if (d.Contains("REAL") || d.Contains("FLOA") || d.Contains("DOUB"))
            {
                param = 15;
                return (int)DBFType.ftp_float;
            }
            return 0;
        }

        private static int InferType(List<object[]> rows, int i, out int param)
        {
            param = 0;
            bool sawLong = false, allInt32 = true;
            foreach (object[] row in rows)
            {
                object v = row[i];
                if (v == null) continue;
                if (v is long || v is int || v is short || v is byte)
                {
                    sawLong = true;
                    long l = Convert.ToInt64(v, Inv);
                    if (l < int.MinValue || l > int.MaxValue) allInt32 = false;
                    continue;
                }
                if (v is double || v is float || v is decimal)
                {
                    param = 15;
                    return (int)DBFType.ftp_float;
                }
                if (v is byte[]) return (int)DBFType.ftp_baseref;
                if (v is bool) return (int)DBFType.ftp_logical;
                if (v is DateTime) return (int)DBFType.ftp_timestamp;
                if (v is Guid) return (int)DBFType.ftp_guid;
                param = 255;
                return (int)DBFType.ftp_string;
            }
            if (sawLong) return allInt32 ? (int)DBFType.ftp_longint_new : (int)DBFType.ftp_int64;
            param = 255;
            return (int)DBFType.ftp_string;
        }

        private static bool IsBlobType(int type)
        {
            return type == (int)DBFType.ftp_ansi_memo || type == (int)DBFType.ftp_unicode_memo
                || type == (int)DBFType.ftp_baseref || type == (int)DBFType.ftp_blob
                || type == (int)DBFType.ftp_relation;
        }

        private static bool IsStringType(int type)
        {
            return type == (int)DBFType.ftp_string || type == (int)DBFType.ftp_wide_string
                || type == (int)DBFType.ftp_ansi_memo || type == (int)DBFType.ftp_unicode_memo
                || type == (int)DBFType.ftp_enum || type == (int)DBFType.ftp_relation
                || type == (int)DBFType.ftp_combit;
        }

        private static bool IsIntegerType(int type)
        {
            return type == (int)DBFType.ftp_short || type == (int)DBFType.ftp_byte
                || type == (int)DBFType.ftp_longint_new || type == (int)DBFType.ftp_unique_int
                || type == (int)DBFType.ftp_int64 || type == (int)DBFType.ftp_bits
                || type == (int)DBFType.ftp_link;
        }

        private static bool IsDateType(int type)
        {
            return type == (int)DBFType.ftp_date || type == (int)DBFType.ftp_time || type == (int)DBFType.ftp_timestamp;
        }

        #endregion

        #region Value conversions

        /// <summary>
        /// Brings a value into the engine's form for a field type: string, long, double, bool,
        /// DateTime, Guid or byte[].
        /// </summary>
        private static object NormalizeValue(int type, object v)
        {
            if (v == null || v is DBNull) return null;
            if (IsStringType(type)) return ValueToText(type, v);
            if (IsIntegerType(type))
            {
                if (v is bool) return (bool)v ? 1L : 0L;
                if (v is string)
                {
                    long l;
                    double d;
                    string text = ((string)v).Trim();
                    if (long.TryParse(text, NumberStyles.Integer, Inv, out l)) return l;
                    if (double.TryParse(text, NumberStyles.Float, Inv, out d)) return (long)d;
                    return null;
                }
                if (v is double || v is float || v is decimal) return (long)Math.Truncate(Convert.ToDouble(v, Inv));
                return Convert.ToInt64(v, Inv);
            }
            if (type == (int)DBFType.ftp_float)
            {
                if (v is bool) return (bool)v ? 1.0 : 0.0;
                if (v is string)
                {
                    double d;
                    return double.TryParse(((string)v).Trim(), NumberStyles.Float, Inv, out d) ? (object)d : null;
                }
                return Convert.ToDouble(v, Inv);
            }
            if (type == (int)DBFType.ftp_logical)
            {
                if (v is bool) return v;
                if (v is string)
                {
                    string t = ((string)v).Trim().ToLowerInvariant();
                    return t == "1" || t == "true" || t == "t" || t == "y" || t == "yes" || t == "s";
                }
                return Convert.ToDouble(v, Inv) != 0;
            }
            if (IsDateType(type))
            {
                DateTime dt;
                if (v is DateTime) dt = (DateTime)v;
                else if (v is string)
                {
                    if (!TryParseDate((string)v, out dt)) return null;
                }
                else if (v is double || v is long || v is int) dt = DateTime.FromOADate(Convert.ToDouble(v, Inv));
                else return null;
                if (type == (int)DBFType.ftp_time) return TimeBaseDate + dt.TimeOfDay;
                if (type == (int)DBFType.ftp_date) return dt.Date;
                return dt;
            }
            if (type == (int)DBFType.ftp_guid)
            {
                if (v is Guid) return v;
                if (v is byte[] && ((byte[])v).Length == 16) return new Guid((byte[])v);
                return new Guid(Convert.ToString(v, Inv).Trim());
            }
            if (type == (int)DBFType.ftp_baseref || type == (int)DBFType.ftp_blob)
            {
                if (v is byte[]) return v;
                return Encoding.UTF8.GetBytes(Convert.ToString(v, Inv));
            }
            return v;
        }

        private static string ValueToText(int type, object v)
        {
            if (v is string) return (string)v;
            if (v is byte[]) return Encoding.UTF8.GetString((byte[])v);
            if (v is DateTime) return FormatDate(type, (DateTime)v);
            if (v is double) return ((double)v).ToString("R", Inv);
            if (v is float) return ((float)v).ToString("R", Inv);
            if (v is Guid) return ((Guid)v).ToString("D");
            return Convert.ToString(v, Inv);
        }

        private static string FormatDate(int type, DateTime dt)
        {
            return type == (int)DBFType.ftp_time ? dt.ToString(StoredTimeFormat, Inv) : dt.ToString(StoredDateTimeFormat, Inv);
        }

        private static readonly string[] DateFormats = new string[]
        {
            "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd",
            "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "HH:mm:ss.FFFFFFF", "HH:mm:ss", "HH:mm",
            "MM/dd/yyyy HH:mm:ss", "MM/dd/yyyy HH:mm", "MM/dd/yyyy", "M/d/yyyy", "dd.MM.yyyy HH:mm:ss", "dd.MM.yyyy", "d.M.yyyy"
        };

        private static bool TryParseDate(string text, out DateTime dt)
        {
            return DateTime.TryParseExact(text.Trim(), DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces, out dt);
        }

        /// <summary>
        /// The value as SQLite stores it for the field type.
        /// </summary>
        private static object ToStorage(int type, object v)
        {
            if (v == null) return DBNull.Value;
            if (v is bool) return (bool)v ? 1L : 0L;
            if (v is DateTime) return FormatDate(type, (DateTime)v);
            if (v is Guid) return ((Guid)v).ToString("D");
            return v;
        }

        /// <summary>
        /// The SQLite value of a parameter, read from its string form for its declared type.
        /// A parameter of no particular type is bound as its text.
        /// </summary>
        private static object BindValue(Param p)
        {
            if (p.Length < 0) return DBNull.Value;
            string text = p.Value ?? "";
            if (p.Type == (int)DBFType.ftp_baseref || p.Type == (int)DBFType.ftp_blob)
            {
                byte[] data = new byte[text.Length];
                for (int i = 0; i < text.Length; i++) data[i] = (byte)text[i];
                return data;
            }
            if (p.Type == 0 || IsStringType(p.Type) || text.Length == 0) return text;
            try
            {
                object v = NormalizeValue(p.Type, text);
                return v == null ? (object)text : ToStorage(p.Type, v);
            }
            catch (Exception)
            {
                return text;
            }
        }

        #endregion

        #region Record buffers

        private static int DataSize(int type, int param)
        {
            switch ((DBFType)type)
            {
                case DBFType.ftp_string:
                case DBFType.ftp_wide_string:
                case DBFType.ftp_enum:
                case DBFType.ftp_combit:
                    return 4 + 2 * Math.Max(param, 1);
                case DBFType.ftp_short:
                    return 2;
                case DBFType.ftp_byte:
                case DBFType.ftp_logical:
                    return 1;
                case DBFType.ftp_longint_new:
                case DBFType.ftp_unique_int:
                case DBFType.ftp_bits:
                case DBFType.ftp_link:
                    return 4;
                case DBFType.ftp_int64:
                case DBFType.ftp_float:
                case DBFType.ftp_date:
                case DBFType.ftp_time:
                case DBFType.ftp_timestamp:
                    return 8;
                case DBFType.ftp_guid:
                    return 16;
                default:
                    return 0;
            }
        }

        private static void WriteField(byte[] buf, Column c, object v)
        {
            int pos = c.Pos, size = c.Size;
            switch ((DBFType)c.Type)
            {
                case DBFType.ftp_string:
                case DBFType.ftp_wide_string:
                case DBFType.ftp_enum:
                case DBFType.ftp_combit:
                    WriteAnsiString(buf, pos, size, true, 0, v as string ?? "", v == null);
                    break;
                case DBFType.ftp_float:
                    WriteDouble(buf, pos, size, true, 0, v == null ? 0 : (double)v, v == null);
                    break;
                case DBFType.ftp_logical:
                    WriteUInt8(buf, pos, size, true, 0, (byte)(v != null && (bool)v ? 1 : 0), v == null);
                    break;
                case DBFType.ftp_date:
                case DBFType.ftp_time:
                case DBFType.ftp_timestamp:
                    WriteTimeStamp(buf, pos, size, true, 0, v == null ? DateTime.MinValue : (DateTime)v, v == null);
                    break;
                case DBFType.ftp_guid:
                    WriteGuid(buf, pos, size, true, 0, v == null ? Guid.Empty : (Guid)v, v == null);
                    break;
                default:
                    if (IsIntegerType(c.Type))
                        WriteInt64(buf, pos, size, true, 0, v == null ? 0 : (long)v, v == null);
                    else
                        buf[pos] = (byte)(v == null ? 0 : 1);
                    break;
            }
        }

        private static object ReadField(byte[] buf, Column c)
        {
            int pos = c.Pos, size = c.Size;
            switch ((DBFType)c.Type)
            {
                case DBFType.ftp_string:
                case DBFType.ftp_wide_string:
                case DBFType.ftp_enum:
                case DBFType.ftp_combit:
                {
                    string s;
                    return ReadAnsiString(buf, pos, size, true, 0, out s) ? s : null;
                }
                case DBFType.ftp_float:
                {
                    double d;
                    return ReadDouble(buf, pos, size, true, 0, out d) ? (object)d : null;
                }
                case DBFType.ftp_logical:
                {
                    byte b;
                    return ReadUInt8(buf, pos, size, true, 0, out b) ? (object)(b != 0) : null;
                }
                case DBFType.ftp_date:
                case DBFType.ftp_time:
                case DBFType.ftp_timestamp:
                {
                    DateTime dt;
                    return ReadTimeStamp(buf, pos, size, true, 0, out dt) ? (object)dt : null;
                }
                case DBFType.ftp_guid:
                {
                    Guid g;
                    return ReadGuid(buf, pos, size, true, 0, out g) ? (object)g : null;
                }
                default:
                    if (IsIntegerType(c.Type))
                    {
                        long l;
                        return ReadInt64(buf, pos, size, true, 0, out l) ? (object)l : null;
                    }
                    return null;
            }
        }

        // Each field starts with a flag byte (1: the field has a value, 0: null), followed by
        // its data: integers little-endian in the field's width, doubles in 8 bytes, dates and
        // times as 8-byte ticks, GUIDs in 16 bytes, strings as a 4-byte length and UTF-16 chars.

        private static bool Defined(byte[] buf, int pos) { return buf[pos] != 0; }

        private static void SetFlag(byte[] buf, int pos, int size, bool isNull)
        {
            Array.Clear(buf, pos, size);
            buf[pos] = (byte)(isNull ? 0 : 1);
        }

        private static long ReadInteger(byte[] buf, int pos, int size)
        {
            switch (size - 1)
            {
                case 1: return buf[pos + 1];
                case 2: return BitConverter.ToInt16(buf, pos + 1);
                case 4: return BitConverter.ToInt32(buf, pos + 1);
                case 8: return BitConverter.ToInt64(buf, pos + 1);
                default: return 0;
            }
        }

        private static void WriteInteger(byte[] buf, int pos, int size, long value)
        {
            byte[] data;
            switch (size - 1)
            {
                case 1: buf[pos + 1] = (byte)value; return;
                case 2: data = BitConverter.GetBytes((short)value); break;
                case 4: data = BitConverter.GetBytes((int)value); break;
                case 8: data = BitConverter.GetBytes(value); break;
                default: return;
            }
            Array.Copy(data, 0, buf, pos + 1, data.Length);
        }

        internal static bool ReadUInt8(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out byte value)
        {
            value = (byte)ReadInteger(buf, pos, size);
            return Defined(buf, pos);
        }

        internal static bool ReadInt16(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out short value)
        {
            value = (short)ReadInteger(buf, pos, size);
            return Defined(buf, pos);
        }

        internal static bool ReadInt32(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out int value)
        {
            value = (int)ReadInteger(buf, pos, size);
            return Defined(buf, pos);
        }

        internal static bool ReadInt64(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out long value)
        {
            value = ReadInteger(buf, pos, size);
            return Defined(buf, pos);
        }

        internal static bool ReadLink(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out int value)
        {
            value = (int)ReadInteger(buf, pos, size);
            return Defined(buf, pos) && value != 0;
        }

        internal static bool ReadDouble(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out double value)
        {
            value = size - 1 == 8 ? BitConverter.ToDouble(buf, pos + 1) : ReadInteger(buf, pos, size);
            return Defined(buf, pos);
        }

        internal static bool ReadGuid(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out Guid value)
        {
            if (size - 1 >= 16)
            {
                byte[] data = new byte[16];
                Array.Copy(buf, pos + 1, data, 0, 16);
                value = new Guid(data);
            }
            else value = Guid.Empty;
            return Defined(buf, pos);
        }

        internal static bool ReadTimeStamp(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out DateTime value)
        {
            long ticks = size - 1 == 8 ? BitConverter.ToInt64(buf, pos + 1) : 0;
            value = (ticks >= DateTime.MinValue.Ticks && ticks <= DateTime.MaxValue.Ticks) ? new DateTime(ticks) : DateTime.MinValue;
            return Defined(buf, pos);
        }

        internal static bool ReadDate(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out DateTime value)
        {
            return ReadTimeStamp(buf, pos, size, hasUndefFlag, level, out value);
        }

        internal static bool ReadTime(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out DateTime value)
        {
            return ReadTimeStamp(buf, pos, size, hasUndefFlag, level, out value);
        }

        internal static bool ReadAnsiString(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out string value)
        {
            int capacity = (size - 5) / 2;
            if (capacity < 0)
            {
                value = "";
                return false;
            }
            int length = Math.Min(Math.Max(BitConverter.ToInt32(buf, pos + 1), 0), capacity);
            value = Encoding.Unicode.GetString(buf, pos + 5, length * 2);
            return Defined(buf, pos);
        }

        internal static bool ReadWideString(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out string value)
        {
            return ReadAnsiString(buf, pos, size, hasUndefFlag, level, out value);
        }

        internal static bool ReadChar(byte[] buf, int pos, int size, bool hasUndefFlag, short level, out char value)
        {
            string s;
            bool defined = ReadAnsiString(buf, pos, size, hasUndefFlag, level, out s);
            value = s.Length > 0 ? s[0] : '\0';
            return defined;
        }

        internal static void WriteUInt8(byte[] buf, int pos, int size, bool hasUndefFlag, short level, byte value, bool isNull)
        {
            SetFlag(buf, pos, size, isNull);
            if (!isNull) WriteInteger(buf, pos, size, value);
        }

        internal static void WriteInt16(byte[] buf, int pos, int size, bool hasUndefFlag, short level, short value, bool isNull)
        {
            SetFlag(buf, pos, size, isNull);
            if (!isNull) WriteInteger(buf, pos, size, value);
        }

        internal static void WriteInt32(byte[] buf, int pos, int size, bool hasUndefFlag, short level, int value, bool isNull)
        {
            SetFlag(buf, pos, size, isNull);
            if (!isNull) WriteInteger(buf, pos, size, value);
        }

        internal static void WriteInt64(byte[] buf, int pos, int size, bool hasUndefFlag, short level, long value, bool isNull)
        {
            SetFlag(buf, pos, size, isNull);
            if (!isNull) WriteInteger(buf, pos, size, value);
        }

        internal static void WriteDouble(byte[] buf, int pos, int size, bool hasUndefFlag, short level, double value, bool isNull)
        {
            SetFlag(buf, pos, size, isNull);
            if (isNull) return;
            if (size - 1 == 8) Array.Copy(BitConverter.GetBytes(value), 0, buf, pos + 1, 8);
            else WriteInteger(buf, pos, size, (long)value);
        }

        internal static void WriteGuid(byte[] buf, int pos, int size, bool hasUndefFlag, short level, Guid value, bool isNull)
        {
            SetFlag(buf, pos, size, isNull);
            if (!isNull && size - 1 >= 16) Array.Copy(value.ToByteArray(), 0, buf, pos + 1, 16);
        }

        internal static void WriteTimeStamp(byte[] buf, int pos, int size, bool hasUndefFlag, short level, DateTime value, bool isNull)
        {
            SetFlag(buf, pos, size, isNull);
            if (!isNull && size - 1 == 8) Array.Copy(BitConverter.GetBytes(value.Ticks), 0, buf, pos + 1, 8);
        }

        internal static void WriteDate(byte[] buf, int pos, int size, bool hasUndefFlag, short level, DateTime value, bool isNull)
        {
            WriteTimeStamp(buf, pos, size, hasUndefFlag, level, value.Date, isNull);
        }

        internal static void WriteTime(byte[] buf, int pos, int size, bool hasUndefFlag, short level, DateTime value, bool isNull)
        {
            WriteTimeStamp(buf, pos, size, hasUndefFlag, level, TimeBaseDate + value.TimeOfDay, isNull);
        }

        /// <summary>
        /// Text longer than the field holds is cut to the field's length.
        /// </summary>
        internal static void WriteAnsiString(byte[] buf, int pos, int size, bool hasUndefFlag, short level, string value, bool isNull)
        {
            SetFlag(buf, pos, size, isNull);
            int capacity = (size - 5) / 2;
            if (isNull || capacity < 0 || value == null) return;
            string s = value.Length > capacity ? value.Substring(0, capacity) : value;
            Array.Copy(BitConverter.GetBytes(s.Length), 0, buf, pos + 1, 4);
            byte[] chars = Encoding.Unicode.GetBytes(s);
            Array.Copy(chars, 0, buf, pos + 5, chars.Length);
        }

        internal static void WriteWideString(byte[] buf, int pos, int size, bool hasUndefFlag, short level, string value, bool isNull)
        {
            WriteAnsiString(buf, pos, size, hasUndefFlag, level, value, isNull);
        }

        internal static void WriteChar(byte[] buf, int pos, int size, bool hasUndefFlag, short level, char value, bool isNull)
        {
            WriteAnsiString(buf, pos, size, hasUndefFlag, level, value.ToString(), isNull);
        }

        #endregion

        #region Type conversions for the provider

        internal static TurboDBType EngineTypeToTurboDBType(int engineType)
        {
            switch ((DBFType)engineType)
            {
                case DBFType.ftp_string: return TurboDBType.String;
                case DBFType.ftp_short: return TurboDBType.SmallInt;
                case DBFType.ftp_float: return TurboDBType.Float;
                case DBFType.ftp_byte: return TurboDBType.Byte;
                case DBFType.ftp_logical: return TurboDBType.Boolean;
                case DBFType.ftp_date: return TurboDBType.Date;
                case DBFType.ftp_ansi_memo: return TurboDBType.Memo;
                case DBFType.ftp_blob: return TurboDBType.Blob;
                case DBFType.ftp_unique_int: return TurboDBType.AutoInc;
                case DBFType.ftp_bits: return TurboDBType.Integer;
                case DBFType.ftp_baseref: return TurboDBType.Blob;
                case DBFType.ftp_combit: return TurboDBType.String;
                case DBFType.ftp_time: return TurboDBType.Time;
                case DBFType.ftp_longint_new: return TurboDBType.Integer;
                case DBFType.ftp_timestamp: return TurboDBType.DateTime;
                case DBFType.ftp_wide_string: return TurboDBType.WideString;
                case DBFType.ftp_unicode_memo: return TurboDBType.WideMemo;
                case DBFType.ftp_int64: return TurboDBType.LargeInt;
                case DBFType.ftp_guid: return TurboDBType.Guid;
                case DBFType.ftp_enum: return TurboDBType.Enum;
                case DBFType.ftp_link: return TurboDBType.Link;
                case DBFType.ftp_relation: return TurboDBType.Relation;
                default: return TurboDBType.Unknown;
            }
        }

        internal static int TurboDBTypeToEngineType(TurboDBType type)
        {
            switch (type)
            {
                case TurboDBType.String: return (int)DBFType.ftp_string;
                case TurboDBType.SmallInt: return (int)DBFType.ftp_short;
                case TurboDBType.Integer: return (int)DBFType.ftp_longint_new;
                case TurboDBType.Float: return (int)DBFType.ftp_float;
                case TurboDBType.Byte: return (int)DBFType.ftp_byte;
                case TurboDBType.Boolean: return (int)DBFType.ftp_logical;
                case TurboDBType.Date: return (int)DBFType.ftp_date;
                case TurboDBType.Time: return (int)DBFType.ftp_time;
                case TurboDBType.DateTime: return (int)DBFType.ftp_timestamp;
                case TurboDBType.Memo: return (int)DBFType.ftp_ansi_memo;
                case TurboDBType.WideMemo: return (int)DBFType.ftp_unicode_memo;
                case TurboDBType.Blob: return (int)DBFType.ftp_baseref;
                case TurboDBType.AutoInc: return (int)DBFType.ftp_unique_int;
                case TurboDBType.Enum: return (int)DBFType.ftp_enum;
                case TurboDBType.Link: return (int)DBFType.ftp_link;
                case TurboDBType.Relation: return (int)DBFType.ftp_relation;
                case TurboDBType.Guid: return (int)DBFType.ftp_guid;
                case TurboDBType.LargeInt: return (int)DBFType.ftp_int64;
                case TurboDBType.WideString: return (int)DBFType.ftp_wide_string;
                default: return 0;
            }
        }

        internal static string GetTurboDBTypeName(TurboDBType type)
        {
            switch (type)
            {
                case TurboDBType.String: return "CHAR";
                case TurboDBType.SmallInt: return "SMALLINT";
                case TurboDBType.Integer: return "INTEGER";
                case TurboDBType.Float: return "DOUBLE PRECISION";
                case TurboDBType.Byte: return "BYTE";
                case TurboDBType.Boolean: return "BOOLEAN";
                case TurboDBType.Date: return "DATE";
                case TurboDBType.Time: return "TIME";
                case TurboDBType.DateTime: return "TIMESTAMP";
                case TurboDBType.Memo: return "LONGVARCHAR";
                case TurboDBType.WideMemo: return "LONGVARWCHAR";
                case TurboDBType.Blob: return "LONGVARBINARY";
                case TurboDBType.AutoInc: return "AUTOINC";
                case TurboDBType.Enum: return "ENUM";
                case TurboDBType.Link: return "LINK";
                case TurboDBType.Relation: return "RELATION";
                case TurboDBType.Guid: return "GUID";
                case TurboDBType.LargeInt: return "BIGINT";
                case TurboDBType.WideString: return "WCHAR";
                default: return "UNKNOWN";
            }
        }

        /// <summary>
        /// A value as text for the given type; with a precision, floats get that many decimals.
        /// </summary>
        internal static string ObjectToTurboDBString(object value, TurboDBType type, byte precision)
        {
            if (value == null || value is DBNull) return "";
            if (value is DateTime) return FormatDate(TurboDBTypeToEngineType(type), (DateTime)value);
            if (value is bool) return (bool)value ? "1" : "0";
            if (value is byte[])
            {
                byte[] data = (byte[])value;
                StringBuilder sb = new StringBuilder(data.Length);
                foreach (byte b in data) sb.Append((char)b);
                return sb.ToString();
            }
            if ((value is double || value is float || value is decimal) && precision > 0)
                return Convert.ToDouble(value, Inv).ToString("F" + precision.ToString(Inv), Inv);
            if (value is double) return ((double)value).ToString("R", Inv);
            if (value is float) return ((float)value).ToString("R", Inv);
            if (value is Guid) return ((Guid)value).ToString("D");
            return Convert.ToString(value, Inv);
        }

        /// <summary>
        /// The string form in which a parameter value is handed to a statement; length is -1
        /// for null, otherwise the number of characters (bytes for binary values).
        /// </summary>
        internal static void ObjectToParamString(object value, TurboDBType type, byte precision, out string paramValue, out int paramLength)
        {
            if (value == null || value is DBNull)
            {
                paramValue = "";
                paramLength = -1;
                return;
            }
            paramValue = ObjectToTurboDBString(value, type, precision);
            paramLength = paramValue.Length;
        }

        #endregion
    }
}
