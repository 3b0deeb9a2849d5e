/*
 * Exposes a TurboDB query parameter through the standard DbParameter API while keeping all its
 * state in a private TurboDBParameterImpl. Each property getter and setter forwards to that inner
 * object. Commands reach the inner object through Implementation to declare the parameter's engine
 * type and to turn its value into engine text. Copying goes through the copy constructor, which
 * clones the inner object so two parameters do not share fields. A nested type converter lets
 * design-time serialization describe a parameter as a call to the eleven-argument constructor.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Data.Common;

namespace FenviRia.TurboDB {
    /// <summary>
    /// Defines a TurboDBParameter.
    /// </summary>
    [TypeConverter(typeof(TurboDBParameter.TurboDBParameterConverter))]
    public sealed class TurboDBParameter : DbParameter, ICloneable {
        /// <summary>
        /// Holds all parameter state. Every constructor creates it and nothing else assigns it, so
        /// the forwarding members do not meet null.
        /// </summary>
        private TurboDBParameterImpl implementation;
        /// <summary>
        /// Class defines a TurboDBParameter.
        /// </summary>
        public TurboDBParameter() {
            implementation = new TurboDBParameterImpl();
        }
        public TurboDBParameter(TurboDBParameter source) {
            // Clones the source's inner object, so later property changes on either parameter
            // leave the other alone. The Value object itself is shared by reference, because the
            // inner copy constructor copies it that way.
            implementation = (TurboDBParameterImpl)source.Implementation.Clone();
        }
        public TurboDBParameter(string parameterName, object value) {
            implementation = new TurboDBParameterImpl(parameterName, value);
        }
        public TurboDBParameter(string parameterName, TurboDBType dbType) {
            implementation = new TurboDBParameterImpl(parameterName, dbType);
        }
        public TurboDBParameter(string parameterName, TurboDBType dbType, bool isNullable) {
            implementation = new TurboDBParameterImpl(parameterName, dbType, isNullable);
        }
        public TurboDBParameter(string parameterName, TurboDBType dbType, int size) {
            implementation = new TurboDBParameterImpl(parameterName, dbType, size);
        }
        public TurboDBParameter(string parameterName, TurboDBType dbType, int size, string sourceColumn) {
            implementation = new TurboDBParameterImpl(parameterName, dbType, size, sourceColumn);
        }
        public TurboDBParameter(string parameterName, TurboDBType dbType, int size, ParameterDirection direction, bool isNullable, byte precision, byte scale, string sourceColumn, DataRowVersion sourceVersion, object value) {
            implementation = new TurboDBParameterImpl(parameterName, dbType, size, direction, isNullable, precision, scale, sourceColumn, sourceVersion, value);
        }
        /// <summary>
        /// The inner constructor takes no sourceColumnNullMapping argument, so that flag is set on
        /// the new inner object afterwards.
        /// </summary>
        public TurboDBParameter(string parameterName, TurboDBType dbType, int size, ParameterDirection direction, bool isNullable, byte precision, byte scale, string sourceColumn, bool sourceColumnNullMapping, DataRowVersion sourceVersion, object value) {
            implementation = new TurboDBParameterImpl(parameterName, dbType, size, direction, isNullable, precision, scale, sourceColumn, sourceVersion, value);
            implementation.SourceColumnNullMapping = sourceColumnNullMapping;
        }

		/// <summary>
		/// TurboDBCommandImpl's copy constructor uses this to give a cloned command its own
		/// parameter objects.
		/// </summary>
		public object Clone() { return new TurboDBParameter(this); }
		public override string ToString() { return ParameterName; }

		/// <summary>
		/// ExpandableObjectConverter lets a property grid expand the parameter's own properties.
		/// The overrides add conversion to InstanceDescriptor.
		/// </summary>
		internal class TurboDBParameterConverter : ExpandableObjectConverter {
			public override bool CanConvertTo(ITypeDescriptorContext context, Type destinationType) {
				if (destinationType == typeof(System.ComponentModel.Design.Serialization.InstanceDescriptor)) {
					return true;
				}
				return base.CanConvertTo(context, destinationType);
			}
			public override object ConvertTo(ITypeDescriptorContext context, System.Globalization.CultureInfo culture, object value, Type destinationType) {
				if (destinationType == typeof(System.ComponentModel.Design.Serialization.InstanceDescriptor)) {
					// Looks up the eleven-argument constructor by its exact parameter types. The
					// values array below must follow the same order, for example
					// SourceColumnNullMapping between SourceColumn and SourceVersion, or the
					// descriptor would not match the constructor.
					System.Reflection.ConstructorInfo ctor = typeof(TurboDBParameter).GetConstructor(new Type[]{typeof(string), typeof(TurboDBType), typeof(int), 
                                                                                                                typeof(ParameterDirection), typeof(bool), typeof(byte), 
                                                                                                                typeof(byte), typeof(string), typeof(bool), 
                                                                                                                typeof(DataRowVersion), typeof(object)});
					TurboDBParameter p = (TurboDBParameter)value;
					return new System.ComponentModel.Design.Serialization.InstanceDescriptor(ctor, 
                                                                                            new object[]{p.ParameterName, p.TurboDBType, p.Size, 
                                                                                                         p.Direction, p.IsNullable, p.Precision, 
                                                                                                         p.Scale, p.SourceColumn, p.SourceColumnNullMapping, 
                                                                                                         p.SourceVersion, p.Value});
				}
				// Any destination other than InstanceDescriptor goes to the base converter.
				return base.ConvertTo(context, culture, value, destinationType);
			}
		}
		#region DbParameter methods
		public override void ResetDbType() { throw new Exception("The method or operation is not implemented."); }

		public override bool SourceColumnNullMapping { get { return implementation.SourceColumnNullMapping; } set { implementation.SourceColumnNullMapping = value; } }
		/// <summary>
		/// DbType is not stored. The inner object maps it to and from TurboDBType, so a DbType read
		/// back can differ from the one set.
		/// </summary>
		public override DbType DbType { get { return implementation.DbType; } set { implementation.DbType = value; } }
		public override ParameterDirection Direction { get { return implementation.Direction; } set { implementation.Direction = value; } }
		public override bool IsNullable { get { return implementation.IsNullable; } set { implementation.IsNullable = value; } }
		public byte Precision { get { return implementation.Precision; } set { implementation.Precision = value; } }
		public byte Scale { get { return implementation.Scale; } set { implementation.Scale = value; } }
		public override string ParameterName { get { return implementation.ParameterName; } set { implementation.ParameterName = value; } }
		public override int Size { get { return implementation.Size; } set { implementation.Size = value; } }
		public override string SourceColumn { get { return implementation.SourceColumn; } set { implementation.SourceColumn = value; } }
		public override DataRowVersion SourceVersion { get { return implementation.SourceVersion; } set { implementation.SourceVersion = value; } }
		#endregion

		/// <summary>
		/// TurboDBType is the stored type. Prepare converts it to an engine type when it declares
		/// the parameter.
		/// </summary>
		public TurboDBType TurboDBType { get { return implementation.TurboDBType; } set { implementation.TurboDBType = value; } }
		public override object Value { get { return implementation.Value; } set { implementation.Value = value; } }
		/// <summary>
		/// The command uses this to bind values and to reach the inner state without going through
		/// the public properties.
		/// </summary>
		internal TurboDBParameterImpl Implementation { get { return implementation; } }
    }
}
