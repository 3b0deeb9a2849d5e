/*
 * Exposes a string through IStringIterator, reading characters by index and reporting its length.
 */
using System.Data.Common;
using Microsoft.Win32;

namespace FenviRia.Utilities {
	internal class StringStringIterator : IStringIterator {
		string value;
		public StringStringIterator(string value) {
			this.value = value;
		}
		public char this[int index] { get { return value[index]; } }
		/// <summary>
		/// A null string reports length zero instead of throwing.
		/// </summary>
		public int Length { get { return value == null ? 0 : value.Length; } }
	}
}
