/*
 * Wraps an engine transaction on the connection's session. The constructor starts it, so an object
 * exists only for a transaction that has begun. Commit and Rollback call the engine and then clear
 * the connection field, which marks the transaction as ended and makes a second end throw. Dispose
 * rolls back a transaction that is still unfinished while its connection is open.
 */
using System;
using System.Data;
using System.Data.Common;

namespace FenviRia.TurboDB
{
    /// <summary>
    /// A transaction on a connection's session. It ends with Commit or Rollback; disposing an
    /// unfinished transaction rolls it back.
    /// </summary>
    public sealed class TurboDBTransaction : DbTransaction
    {
        private TurboDBConnection connection;
        private readonly IsolationLevel isolationLevel;

        internal TurboDBTransaction(TurboDBConnection connection, IsolationLevel isolationLevel)
        {
            this.connection = connection;
            this.isolationLevel = isolationLevel;
            // Starting here means that when the engine fails the constructor throws, so no
            // transaction object is ever returned.
            Check(TurboDBEngine.TdbSessStartTransaction(connection.Handle), "Starting transaction");
        }

        private void Check(int result, string context)
        {
            if (result < 0) throw new TurboDBException(connection.Handle, context, (short)result);
        }

        public new TurboDBConnection Connection { get { return connection; } }

        protected override DbConnection DbConnection { get { return connection; } }

        public override IsolationLevel IsolationLevel { get { return isolationLevel; } }

        public override void Commit()
        {
            if (connection == null) throw new InvalidOperationException("The transaction has already ended.");
            Check(TurboDBEngine.TdbSessCommit(connection.Handle), "Committing transaction");
            // The field is cleared only after the engine call succeeds; after a failed commit the
            // transaction is still unfinished, and Rollback can still be called.
            connection = null;
        }

        public override void Rollback()
        {
            if (connection == null) throw new InvalidOperationException("The transaction has already ended.");
            Check(TurboDBEngine.TdbSessRollback(connection.Handle), "Rolling back transaction");
            connection = null;
        }

        protected override void Dispose(bool disposing)
        {
            // The open state is tested so that no rollback is tried on a connection that is
            // already closed.
            if (disposing && connection != null && connection.State == ConnectionState.Open)
                Rollback();
            base.Dispose(disposing);
        }
    }
}
