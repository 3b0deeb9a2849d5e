/*
 * Keeps a command's parameters in a List in insertion order, which is also the order in which
 * Prepare declares them and Execute binds them. Lookups by name scan the list, compare names
 * without regard to case and take the first match. Lookups by object compare references. The
 * name-based indexer, GetParameter, SetParameter and RemoveAt(string) all go through
 * IndexOf(string). An absent name therefore gives -1, and the List then throws
 * ArgumentOutOfRangeException.
 */
using System;
using System.Data.Common;
using System.Collections;
using System.Collections.Generic;

namespace FenviRia.TurboDB {
    /// <summary>
    /// Represents a collection of parameters (TurboDBParameter).
    /// </summary>
    public sealed class TurboDBParameterCollection : DbParameterCollection {
        private List<TurboDBParameter> list;
        static TurboDBParameterCollection() {
            // No static initialize required
        }
	    #region Non-public methods
	    /// <summary>
	    /// Internal, so only code in this assembly, such as the command's Initialize, can create a
	    /// collection.
	    /// </summary>
	    internal TurboDBParameterCollection() {
	        this.list = new List<TurboDBParameter>();
	    }
	    #endregion

        public TurboDBParameter this[int index] { get { return list[index]; } set { list[index] = value; } }
        public TurboDBParameter this[string parameterName] { get { return (TurboDBParameter)GetParameter(parameterName); } set { SetParameter(parameterName, value); } }

        #region DbParameter methods
        /// <summary>
        /// The cast means any object other than a TurboDBParameter throws InvalidCastException.
        /// </summary>
        public override int Add(object value) { return Add((TurboDBParameter)value); }
        /// <summary>
        /// The array must really be a TurboDBParameter[] for the cast to succeed. Its items are
        /// appended in array order.
        /// </summary>
        public override void AddRange(Array values) { list.AddRange((TurboDBParameter[])values); }
        public override void Clear() { list.Clear(); }
        public override bool Contains(string value) { return (IndexOf(value) >= 0); }
        public override bool Contains(object value) { return (IndexOf(value) >= 0); }
        public override void CopyTo(Array array, int index) { list.CopyTo((TurboDBParameter[])array, index); }
		public override int Count { get { return list.Count; } }
        public override IEnumerator GetEnumerator() { return list.GetEnumerator(); }

        public override int IndexOf(string parameterName) {
            int result = -1;
            for (int i = 0; i < list.Count; i++) {
                // The comparison ignores case, so "@Id" and "@ID" find the same entry. With
                // duplicate names, the earliest entry wins.
                if (string.Compare(list[i].ParameterName, parameterName, true) == 0) {
                    result = i;
                    break;
                }
            }
            return result;
        }

        public override int IndexOf(object value) {
            int result = -1;
            for (int i = 0; i < list.Count; i++) {
                // Both sides are typed object, so this compares references, not contents. A clone
                // of a listed parameter is not found.
                if (list[i] == value) {
                    result = i;
                    break;
                }
            }
            return result;
        }

        public override void Insert(int index, object value) { list.Insert(index, (TurboDBParameter)value); }
        public override bool IsFixedSize { get { return false; } }
        public override bool IsReadOnly { get { return false; } }
        public override bool IsSynchronized { get { return false; } }
        public override void Remove(object value) { list.Remove((TurboDBParameter)value); }
        public override void RemoveAt(string parameterName) { list.RemoveAt(IndexOf(parameterName)); }
        public override void RemoveAt(int index) { list.RemoveAt(index); }
        public override object SyncRoot { get { return null; } }

    
        protected override DbParameter GetParameter(string parameterName) {
            return (DbParameter)list[IndexOf(parameterName)];
        }

        protected override DbParameter GetParameter(int index) {
            return (DbParameter)list[index];
        }

        protected override void SetParameter(string parameterName, DbParameter value) {
            list[IndexOf(parameterName)] = (TurboDBParameter)value;
        }

        protected override void SetParameter(int index, DbParameter value) {
            list[index] = (TurboDBParameter)value;
        }
        #endregion

        /// <summary>
        /// Adds a DbParameter to the DbParameters.
        /// </summary>
        /// <param name="parameter">The DbParameter to add.</param>
        /// <returns>The index of the added item.</returns>
        public int Add(TurboDBParameter parameter) {
            // Duplicates are not checked. The returned index is the new last position, so adding
            // to a collection of two returns 2.
            list.Add(parameter);
            return (list.Count - 1);
        }
        public int Add(string parameterName, TurboDBType dbType) { return Add(new TurboDBParameter(parameterName, dbType)); }

        public int Add(string parameterName, TurboDBType dbType, int size) {
            // Size is set after construction, and the parameter is then added through
            // Add(TurboDBParameter).
            TurboDBParameter parameter = new TurboDBParameter(parameterName, dbType);
            parameter.Size = size;
            return Add(parameter);
        }

        public int Add(string parameterName, TurboDBType dbType, int size, string sourceColumn) {
            TurboDBParameter parameter = new TurboDBParameter(parameterName, dbType);
            parameter.Size = size;
            parameter.SourceColumn = sourceColumn;
            return Add(parameter);
        }
    }
}
