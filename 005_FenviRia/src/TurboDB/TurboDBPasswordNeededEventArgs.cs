using System;

namespace FenviRia.TurboDB
{
    public delegate void TurboDBPasswordNeededEventHandler(object sender, TurboDBPasswordNeededEventArgs e);

    /// <summary>
    /// Asks the handler for the password of a protected table. With Retry set the open is
    /// attempted again with Password.
    /// </summary>
    public class TurboDBPasswordNeededEventArgs : EventArgs
    {
        private readonly string tableName;
        private string password = "";
        private bool retry;

        public TurboDBPasswordNeededEventArgs(string tableName)
        {
            this.tableName = tableName;
        }

        public string TableName { get { return tableName; } }

        public string Password
        {
            get { return password; }
            set { password = value; }
        }

        public bool Retry
        {
            get { return retry; }
            set { retry = value; }
        }
    }
}
