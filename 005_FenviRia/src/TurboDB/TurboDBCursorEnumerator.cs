using System.Collections;
using System.Data.Common;

namespace FenviRia.TurboDB
{
    /// <summary>
    /// Walks a cursor row by row, giving each row as a data record.
    /// </summary>
    internal sealed class TurboDBCursorEnumerator : IEnumerator
    {
        private readonly DbEnumerator inner;

        public TurboDBCursorEnumerator(TurboDBCursor cursor)
        {
            inner = new DbEnumerator(cursor);
        }

        public object Current { get { return inner.Current; } }

        public bool MoveNext() { return inner.MoveNext(); }

        public void Reset() { inner.Reset(); }
    }
}
