// Stand-in for the Janus GridEX event arguments and delegates the program handles.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace Janus.Windows.GridEX
{
    /// <summary>
    /// Pairs each event-argument class with its handler delegate. The arguments carry the row,
    /// column, table or group that the grid passes when it raises them. Setters such as Cancel,
    /// Value, NewRow, EditControl and DataChanged carry a handler's answer back to the grid.
    /// RowCheckStateChangeEventArgs reads CheckState from its row each time it is asked instead of
    /// storing it.
    /// </summary>
    public class ColumnActionEventArgs : EventArgs
    {
        public ColumnActionEventArgs(GridEXColumn column) { Column = column; }
        public GridEXColumn Column { get; }
    }
    public delegate void ColumnActionEventHandler(object sender, ColumnActionEventArgs e);

    public class ColumnActionCancelEventArgs : CancelEventArgs
    {
        public ColumnActionCancelEventArgs(GridEXColumn column) { Column = column; }
        public GridEXColumn Column { get; }
    }
    public delegate void ColumnActionCancelEventHandler(object sender, ColumnActionCancelEventArgs e);

    public class UpdatingCellEventArgs : CancelEventArgs
    {
        public UpdatingCellEventArgs(GridEXColumn column, object initialValue, object value) { Column = column; InitialValue = initialValue; Value = value; }
        public GridEXColumn Column { get; }
        public object InitialValue { get; }
        public object Value { get; set; }
    }
    public delegate void UpdatingCellEventHandler(object sender, UpdatingCellEventArgs e);

    public class RowLoadEventArgs : EventArgs
    {
        public RowLoadEventArgs(GridEXRow row) { Row = row; }
        public GridEXRow Row { get; }
        public bool Cancel { get; set; }
    }
    public delegate void RowLoadEventHandler(object sender, RowLoadEventArgs e);

    public class RowActionEventArgs : EventArgs
    {
        public RowActionEventArgs(GridEXRow row) { Row = row; }
        public GridEXRow Row { get; }
    }
    public delegate void RowActionEventHandler(object sender, RowActionEventArgs e);

    public class RowCheckStateChangeEventArgs : EventArgs
    {
        public RowCheckStateChangeEventArgs(GridEXRow row) { Row = row; }
        public GridEXRow Row { get; }
        public RowCheckState CheckState { get { return Row.CheckState; } }
    }
    public delegate void RowCheckStateChangeEventHandler(object sender, RowCheckStateChangeEventArgs e);

    public class InitCustomEditEventArgs : EventArgs
    {
        public InitCustomEditEventArgs(GridEXRow row, GridEXColumn column, object value, string editChar) { Row = row; Column = column; Value = value; EditChar = editChar; }
        public GridEXRow Row { get; }
        public GridEXColumn Column { get; }
        public object Value { get; }
        /// <summary>The character typed to start the edit ("" when the edit started otherwise).</summary>
        public string EditChar { get; }
        public Control EditControl { get; set; }
        public bool Cancel { get; set; }
    }
    public delegate void InitCustomEditEventHandler(object sender, InitCustomEditEventArgs e);

    public class EndCustomEditEventArgs : EventArgs
    {
        public EndCustomEditEventArgs(GridEXRow row, GridEXColumn column, object value, Control editControl) { Row = row; Column = column; Value = value; EditControl = editControl; }
        public GridEXRow Row { get; }
        public GridEXColumn Column { get; }
        /// <summary>In: the cell value before the edit; out: the value to store when DataChanged.</summary>
        public object Value { get; set; }
        public bool DataChanged { get; set; }
        public Control EditControl { get; }
        public bool Cancel { get; set; }
    }
    public delegate void EndCustomEditEventHandler(object sender, EndCustomEditEventArgs e);

    public class RowDragEventArgs : EventArgs
    {
        public RowDragEventArgs(GridEXRow row) { Row = row; }
        public GridEXRow Row { get; }
    }
    public delegate void RowDragEventHandler(object sender, RowDragEventArgs e);

    public enum GroupsChangedAction { Add, Remove, Move, Clear, Change }

    public class GroupsChangedEventArgs : EventArgs
    {
        public GroupsChangedEventArgs(GroupsChangedAction action, GridEXGroup group) { Action = action; Group = group; }
        public GroupsChangedAction Action { get; }
        public GridEXGroup Group { get; }
    }
    public delegate void GroupsChangedEventHandler(object sender, GroupsChangedEventArgs e);

    public class GetNewRowEventArgs : EventArgs
    {
        public GetNewRowEventArgs(GridEXTable table) { Table = table; }
        public GridEXTable Table { get; }
        /// <summary>The item to add to the bound list; when left null the list's AddNew creates one.</summary>
        public object NewRow { get; set; }
    }
    public delegate void GetNewRowEventHandler(object sender, GetNewRowEventArgs e);

    public class CurrentCellChangingEventArgs : CancelEventArgs
    {
        public CurrentCellChangingEventArgs(GridEXRow row, GridEXColumn column) { Row = row; Column = column; }
        public GridEXRow Row { get; }
        public GridEXColumn Column { get; }
    }
    public delegate void CurrentCellChangingEventHandler(object sender, CurrentCellChangingEventArgs e);
}
