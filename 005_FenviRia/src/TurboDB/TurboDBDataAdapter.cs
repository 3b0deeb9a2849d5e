/*
 * Gives the ADO.NET data adapter TurboDB-typed commands and row events. The four command
 * properties store their values in the base class and cast them back to TurboDBCommand when read.
 * A command of another type set through the base interface therefore makes the getter throw
 * InvalidCastException. During Update the base class asks CreateRowUpdatingEvent and
 * CreateRowUpdatedEvent for argument objects, and these return the TurboDB subclasses. It then
 * calls OnRowUpdating and OnRowUpdated, which fetch the handlers kept in the Events list under two
 * static keys and call them with this adapter as sender.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Data.Common;

namespace FenviRia.TurboDB
{
    public delegate void TurboDBRowUpdatingEventHandler(object sender, TurboDBRowUpdatingEventArgs e);
    public delegate void TurboDBRowUpdatedEventHandler(object sender, TurboDBRowUpdatedEventArgs e);

    public sealed class TurboDBRowUpdatingEventArgs : RowUpdatingEventArgs
    {
        public TurboDBRowUpdatingEventArgs(DataRow row, IDbCommand command, StatementType statementType, DataTableMapping tableMapping)
            : base(row, command, statementType, tableMapping)
        {
        }

        /// <summary>
        /// Hides the base Command with a typed one; the value is still kept by the base class, so
        /// the base and the typed views always show the same command.
        /// </summary>
        public new TurboDBCommand Command
        {
            get { return (TurboDBCommand)base.Command; }
            set { base.Command = value; }
        }
    }

    public sealed class TurboDBRowUpdatedEventArgs : RowUpdatedEventArgs
    {
        public TurboDBRowUpdatedEventArgs(DataRow row, IDbCommand command, StatementType statementType, DataTableMapping tableMapping)
            : base(row, command, statementType, tableMapping)
        {
        }

        /// <summary>
        /// Only a getter is given, so after the update the command can be read but not replaced
        /// through these arguments.
        /// </summary>
        public new TurboDBCommand Command
        {
            get { return (TurboDBCommand)base.Command; }
        }
    }

    /// <summary>
    /// Fills data sets from TurboDB statements and writes their changes back through the
    /// Insert, Update and Delete commands, raising RowUpdating before and RowUpdated after
    /// each row's command.
    /// </summary>
    [ToolboxItem(true)]
    public sealed class TurboDBDataAdapter : DbDataAdapter, IDbDataAdapter, ICloneable
    {
        /// <summary>
        /// Unique key objects for the Events list; being static, they are shared by all adapters,
        /// and each adapter keeps its own handlers under them.
        /// </summary>
        private static readonly object EventRowUpdating = new object();
        private static readonly object EventRowUpdated = new object();

        public TurboDBDataAdapter()
        {
        }

        public TurboDBDataAdapter(TurboDBCommand selectCommand)
        {
            SelectCommand = selectCommand;
        }

        public TurboDBDataAdapter(string selectCommandText, TurboDBConnection selectConnection)
        {
            SelectCommand = new TurboDBCommand(selectCommandText, selectConnection);
        }

        /// <summary>
        /// The base copy constructor copies the adapter's commands, mappings and settings; Clone
        /// uses it to make the copy.
        /// </summary>
        private TurboDBDataAdapter(TurboDBDataAdapter from) : base(from)
        {
        }

        object ICloneable.Clone()
        {
            // Clone is reachable only through ICloneable, and it returns a new adapter built by
            // the copy constructor.
            return new TurboDBDataAdapter(this);
        }

        [DefaultValue(null), Category("Fill")]
        public new TurboDBCommand SelectCommand
        {
            get { return (TurboDBCommand)base.SelectCommand; }
            set { base.SelectCommand = value; }
        }

        [DefaultValue(null), Category("Update")]
        public new TurboDBCommand InsertCommand
        {
            get { return (TurboDBCommand)base.InsertCommand; }
            set { base.InsertCommand = value; }
        }

        [DefaultValue(null), Category("Update")]
        public new TurboDBCommand UpdateCommand
        {
            get { return (TurboDBCommand)base.UpdateCommand; }
            set { base.UpdateCommand = value; }
        }

        [DefaultValue(null), Category("Update")]
        public new TurboDBCommand DeleteCommand
        {
            get { return (TurboDBCommand)base.DeleteCommand; }
            set { base.DeleteCommand = value; }
        }

        [Category("Update")]
        public event TurboDBRowUpdatingEventHandler RowUpdating
        {
            add { Events.AddHandler(EventRowUpdating, value); }
            remove { Events.RemoveHandler(EventRowUpdating, value); }
        }

        [Category("Update")]
        public event TurboDBRowUpdatedEventHandler RowUpdated
        {
            add { Events.AddHandler(EventRowUpdated, value); }
            remove { Events.RemoveHandler(EventRowUpdated, value); }
        }

        protected override RowUpdatingEventArgs CreateRowUpdatingEvent(DataRow dataRow, IDbCommand command, StatementType statementType, DataTableMapping tableMapping)
        {
            return new TurboDBRowUpdatingEventArgs(dataRow, command, statementType, tableMapping);
        }

        protected override RowUpdatedEventArgs CreateRowUpdatedEvent(DataRow dataRow, IDbCommand command, StatementType statementType, DataTableMapping tableMapping)
        {
            return new TurboDBRowUpdatedEventArgs(dataRow, command, statementType, tableMapping);
        }

        protected override void OnRowUpdating(RowUpdatingEventArgs value)
        {
            TurboDBRowUpdatingEventHandler handler = (TurboDBRowUpdatingEventHandler)Events[EventRowUpdating];
            // Handlers run only when the arguments are the TurboDB type; the Create methods above
            // always produce that type, and any other argument object is passed over without
            // calling the handlers.
            if (handler != null && value is TurboDBRowUpdatingEventArgs)
                handler(this, (TurboDBRowUpdatingEventArgs)value);
        }

        protected override void OnRowUpdated(RowUpdatedEventArgs value)
        {
            TurboDBRowUpdatedEventHandler handler = (TurboDBRowUpdatedEventHandler)Events[EventRowUpdated];
            if (handler != null && value is TurboDBRowUpdatedEventArgs)
                handler(this, (TurboDBRowUpdatedEventArgs)value);
        }
    }
}
