/*
 * Stores the actual state of a TurboDB parameter behind the public TurboDBParameter wrapper. The
 * TurboDB type is the only stored type. The standard DbType is computed from it on each read and
 * converted back to a TurboDB type on each write, so several DbTypes collapse into one TurboDB
 * type. A shared Initialize sets the fields common to all constructors, and each constructor then
 * fills in size, precision or scale where it takes them. Execute calls GetValueAsParamString to
 * turn the value into engine parameter text before binding it.
 */
using System;
using System.Data;
using System.ComponentModel;

namespace FenviRia.TurboDB {
	[TypeConverter(typeof(TurboDBParameterImpl.TdbParameterConverter))]
	internal sealed class TurboDBParameterImpl : MarshalByRefObject, IDbDataParameter, ICloneable {
		string parameterName;
		TurboDBType type;
		ParameterDirection direction;
		bool isNullable;
		bool sourceColumnNullMapping;
		byte precision;
		byte scale;
		int size;
		string sourceColumn;
		DataRowVersion dataRowVersion;
		object parameterValue;
        #region DbParameter methods

		/// <summary>
		/// Sets every field except size, precision, scale and sourceColumnNullMapping. Those keep
		/// their defaults of 0 and false unless a constructor sets them.
		/// </summary>
		private void Initialize(string parameterName, TurboDBType dbType, ParameterDirection direction, bool isNullable, string sourceColumn, DataRowVersion dataRowVersion, object parameterValue) {
			this.parameterName = parameterName;
			type = dbType;
			this.direction = direction;
			this.isNullable = isNullable;
			this.sourceColumn = sourceColumn;
			this.dataRowVersion = dataRowVersion;
			this.parameterValue = parameterValue;
		}

		/// <summary>
		/// Maps each TurboDB type to the nearest DbType. String, Memo, Enum, Link and Relation all
		/// become AnsiString, and so does any value not listed.
		/// </summary>
		private DbType TurboDBTypeToDbType(TurboDBType turboDBType) {
			DbType result;
			switch (turboDBType) {
				case TurboDBType.String:
					result = DbType.AnsiString;
					break;
				case TurboDBType.SmallInt:
					result = DbType.Int16;
					break;
				case TurboDBType.Float:
					result = DbType.Double;
					break;
				case TurboDBType.Byte:
					result = DbType.Byte;
					break;
				case TurboDBType.Boolean:
					result = DbType.Boolean;
					break;
				case TurboDBType.Date:
					result = DbType.Date;
					break;
				case TurboDBType.Memo:
					result = DbType.AnsiString;
					break;
				case TurboDBType.Enum:
					result = DbType.AnsiString;
					break;
				case TurboDBType.AutoInc:
					result = DbType.Int32;
					break;
				case TurboDBType.Link:
					result = DbType.AnsiString;
					break;
				case TurboDBType.Blob:
					result = DbType.Binary;
					break;
				case TurboDBType.Relation:
					result = DbType.AnsiString;
					break;
				case TurboDBType.Time:
					result = DbType.Time;
					break;
				case TurboDBType.Integer:
					result = DbType.Int32;
					break;
				case TurboDBType.DateTime:
					result = DbType.DateTime;
					break;
				default:
					result = DbType.AnsiString;
					break;
			}
			return result;
		}

		/// <summary>
		/// Reverse mapping used by the DbType setter. Several DbTypes share a target: every numeric
		/// type without an exact TurboDB match goes to Float, and Guid, Object and unlisted values
		/// go to String.
		/// </summary>
		private TurboDBType DbTypeToTurboDBType(DbType dbType) {
			TurboDBType result;
			switch (dbType) {
				case System.Data.DbType.AnsiString:
					result = TurboDBType.String;
					break;
				case System.Data.DbType.Binary:
					result = TurboDBType.Blob;
					break;
				case System.Data.DbType.Boolean:
					result = TurboDBType.Boolean;
					break;
				case System.Data.DbType.Byte:
					result = TurboDBType.Byte;
					break;
				case System.Data.DbType.Currency:
					result = TurboDBType.Float;
					break;
				case System.Data.DbType.Date:
					result = TurboDBType.Date;
					break;
				case System.Data.DbType.DateTime:
					result = TurboDBType.DateTime;
					break;
				case System.Data.DbType.Decimal:
					result = TurboDBType.Float;
					break;
				case System.Data.DbType.Double:
					result = TurboDBType.Float;
					break;
				case System.Data.DbType.Guid:
					result = TurboDBType.String;
					break;
				case System.Data.DbType.Int16:
					result = TurboDBType.SmallInt;
					break;
				case System.Data.DbType.Int32:
					result = TurboDBType.Integer;
					break;
				case System.Data.DbType.Int64:
					result = TurboDBType.Float;
					break;
				case System.Data.DbType.Object:
					result = TurboDBType.String;
					break;
				case System.Data.DbType.SByte:
					result = TurboDBType.Byte;
					break;
				case System.Data.DbType.Single:
					result = TurboDBType.Float;
					break;
				case System.Data.DbType.String:
					result = TurboDBType.String;
					break;
				case System.Data.DbType.Time:
					result = TurboDBType.Time;
					break;
				case System.Data.DbType.UInt16:
					result = TurboDBType.SmallInt;
					break;
				case System.Data.DbType.UInt32:
					result = TurboDBType.Integer;
					break;
				case System.Data.DbType.UInt64:
					result = TurboDBType.Float;
					break;
				case System.Data.DbType.VarNumeric:
					result = TurboDBType.Float;
					break;
				default:
					result = TurboDBType.String;
					break;
			}
			return result;
		}

		/// <summary>
		/// A round trip is lossy. Setting DbType.Int64 stores Float, and reading DbType then yields
		/// Double. Setting Guid stores String, which reads back as AnsiString. Types such as Int32
		/// or Boolean read back unchanged.
		/// </summary>
		public DbType DbType { get { return TurboDBTypeToDbType(type); } set { type = DbTypeToTurboDBType(value); } }
		public ParameterDirection Direction { get { return direction; } set { direction = value; } }
		public bool IsNullable { get { return isNullable; } set { isNullable = value; } }
		public string ParameterName { get { return parameterName; } set { parameterName = value; } }
		public string SourceColumn { get { return sourceColumn; } set { sourceColumn = value; } }
		public DataRowVersion SourceVersion { get { return dataRowVersion; } set { dataRowVersion = value; } }
		public object Value { get { return parameterValue; } set { parameterValue = value; } }
		public object Clone() { return new TurboDBParameterImpl(this); }
		public override string ToString() { return parameterName; }

		public TurboDBParameterImpl() {
			// Default parameter: named "New Parameter", String type, input only, not nullable,
			// Current row version, source column empty and value null.
			Initialize("New Parameter", TurboDBType.String, ParameterDirection.Input, false, "", DataRowVersion.Current, null);
		}

		public TurboDBParameterImpl(TurboDBParameterImpl source) {
			// The value object is copied by reference, so a clone shares a mutable value such as
			// an array with its source.
			Initialize(source.parameterName, source.type, source.direction, source.isNullable, source.sourceColumn, source.dataRowVersion, source.parameterValue);
			// Initialize does not cover these fields, so they are copied separately.
			sourceColumnNullMapping = source.sourceColumnNullMapping;
			size = source.size;
			precision = source.precision;
			scale = source.scale;
		}
		public TurboDBParameterImpl(object value) {
			Initialize("New Parameter", TurboDBType.String, ParameterDirection.Input, false, "", DataRowVersion.Current, value);
		}
		public TurboDBParameterImpl(string parameterName, object value) {
			Initialize(parameterName, TurboDBType.String, ParameterDirection.Input, false, "", DataRowVersion.Current, value);
		}
		public TurboDBParameterImpl(string parameterName, TurboDBType dbType) {
			// The typed constructors start with an empty string value rather than null. That value
			// takes the engine conversion path, not the null path of GetValueAsParamString.
			Initialize(parameterName, dbType, ParameterDirection.Input, false, "", DataRowVersion.Current, "");
		}
		public TurboDBParameterImpl(string parameterName, TurboDBType dbType, bool isNullabe) {
			Initialize(parameterName, dbType, ParameterDirection.Input, isNullabe, "", DataRowVersion.Current, "");
		}
		public TurboDBParameterImpl(string parameterName, TurboDBType dbType, int size) {
			Initialize(parameterName, dbType, ParameterDirection.Input, false, "", DataRowVersion.Current, "");
			this.size = size;
		}
		public TurboDBParameterImpl(string parameterName, TurboDBType dbType, int size, string sourceColumn) {
			Initialize(parameterName, dbType, ParameterDirection.Input, false, sourceColumn, DataRowVersion.Current, "");
			this.size = size;
		}
		public TurboDBParameterImpl(string parameterName, TurboDBType dbType, int size, ParameterDirection direction, bool isNullable, byte precision, byte scale, string sourceColumn, System.Data.DataRowVersion sourceVersion, object value) {
			Initialize(parameterName, dbType, direction, isNullable, sourceColumn, sourceVersion, value);
			this.size = size;
			this.precision = precision;
			this.scale = scale;
		}

		public byte Precision { get { return precision; } set { precision = value; } }
		public byte Scale { get { return scale; } set { scale = value; } }
		public int Size { get { return size; } set { size = value; } }
		public bool SourceColumnNullMapping { get { return sourceColumnNullMapping; } set { sourceColumnNullMapping = value; } }
	    #endregion

		public TurboDBType TurboDBType { get { return type; } set { type = value; } }
		/// <summary>
		/// Converts the value to engine text using the stored TurboDB type and precision.
		/// </summary>
		public string GetValueAsString() { return TurboDBEngine.ObjectToTurboDBString(parameterValue, TurboDBType, Precision); }
		internal void GetValueAsParamString(out string paramValue, out int paramLength) {
			// A null value skips the engine conversion and returns empty text with length -1.
			if (parameterValue == null) {
				paramValue = "";
				paramLength = -1;
				return;
			}
			// Any other value is converted by the engine according to its TurboDB type and
			// precision, which sets both the text and its length.
			TurboDBEngine.ObjectToParamString(parameterValue, TurboDBType, Precision, out paramValue, out paramLength);
		}

		/// <summary>
		/// Describes an inner parameter as a call to the ten-argument public TurboDBParameter
		/// constructor. Design-time serialization therefore recreates the wrapper, not this type,
		/// and SourceColumnNullMapping is not among the arguments.
		/// </summary>
		internal class TdbParameterConverter : TypeConverter {
			public override bool CanConvertTo(ITypeDescriptorContext context, Type destinationType) {
				if (destinationType == typeof(System.ComponentModel.Design.Serialization.InstanceDescriptor)) {
					return true;
				}
				return base.CanConvertTo(context, destinationType);
			}
			public override object ConvertTo(ITypeDescriptorContext context, System.Globalization.CultureInfo culture, object value, Type destinationType) {
				if (destinationType == typeof(System.ComponentModel.Design.Serialization.InstanceDescriptor)) {
					// The Type array here and the values array below must list the same ten
					// parameters in the same order: name, type, size, direction, nullability,
					// precision, scale, source column, row version and value.
					System.Reflection.ConstructorInfo ctor = typeof(TurboDBParameter).GetConstructor(new Type[]{typeof(string), typeof(TurboDBType), typeof(int), 
                                                                                                                typeof(ParameterDirection), typeof(bool), typeof(byte), 
                                                                                                                typeof(byte), typeof(string), typeof(DataRowVersion), 
                                                                                                                typeof(object)});
					TurboDBParameterImpl p = (TurboDBParameterImpl)value;
					return new System.ComponentModel.Design.Serialization.InstanceDescriptor(ctor, 
                                                                                            new object[]{p.ParameterName, p.TurboDBType, p.Size, 
                                                                                                         p.Direction, p.IsNullable, p.Precision, 
                                                                                                         p.Scale, p.SourceColumn, p.SourceVersion, 
                                                                                                         p.Value});
				}
				return base.ConvertTo(context, culture, value, destinationType);
			}
		}
	}
}
