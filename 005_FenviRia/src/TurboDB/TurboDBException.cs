using System;
using System.Data.Common;

namespace FenviRia.TurboDB
{
    /// <summary>
    /// Error raised by the provider or the engine. ErrorCode is the engine's (negative) result
    /// of the failed call, ReasonCode the engine's more specific cause; both are 0 for errors
    /// the provider raises itself.
    /// </summary>
    [Serializable]
    public class TurboDBException : DbException
    {
        private readonly int errorCode;
        private readonly int reasonCode;

        public TurboDBException(string message) : base(message)
        {
        }

        public TurboDBException(string message, Exception innerException) : base(message, innerException)
        {
        }

        /// <summary>
        /// An engine error of the session: the reason and the engine's text are read from the
        /// session's last error.
        /// </summary>
        internal TurboDBException(short sessionHandle, string context, short errorCode)
            : this(sessionHandle, 0, context, errorCode)
        {
        }

        internal TurboDBException(short sessionHandle, short statementHandle, string context, short errorCode)
            : base(BuildMessage(sessionHandle, context, errorCode))
        {
            this.errorCode = errorCode;
            int reason;
            string text;
            TurboDBEngine.TdbGetLastError(sessionHandle, out reason, out text);
            this.reasonCode = reason;
        }

        private static string BuildMessage(short sessionHandle, string context, short errorCode)
        {
            int reason;
            string text;
            TurboDBEngine.TdbGetLastError(sessionHandle, out reason, out text);
            if (string.IsNullOrEmpty(text)) text = "TurboDB error " + errorCode.ToString();
            return string.Format("{0}: {1} (error {2}, reason {3})", context, text, errorCode, reason);
        }

        public override int ErrorCode { get { return errorCode; } }

        public int ReasonCode { get { return reasonCode; } }
    }
}
