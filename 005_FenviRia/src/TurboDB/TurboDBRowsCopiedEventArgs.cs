namespace FenviRia.TurboDB
{
    using System;
      
    /// <summary>
    /// Defines data for the <see cref="TurboDBBulkCopy.OnRowsCopied"/> event.
    /// </summary>
    public class TurboDBRowsCopiedEventArgs : EventArgs 
    {
        /// <summary>
        /// This holds the running total at the time the event was raised, not the size of the
        /// batch.
        /// </summary>
        private int rowsCopied;

        /// <summary>
        /// Initializes a new instance of the TurboDBRowsCopiedEventArgs class with the specified rowsCopied value.
        /// </summary>
        /// <param name="rowsCopied">
        /// A value which represents the rowsCopied value specified for the event data.
        /// </param>
        public TurboDBRowsCopiedEventArgs(int rowsCopied) 
        {
            this.rowsCopied = rowsCopied;
        }

        /// <summary>
        /// Gets the number of rows copied so far.
        /// </summary>
        /// <value>
        /// An integer that represents the number of rows copied.
        /// </value>
        public int RowsCopied
        {
            get
            {
                return rowsCopied;
            }
        }
    }
}
