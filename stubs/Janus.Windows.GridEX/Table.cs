// Stand-in for the Janus GridEX tables (GridEXTable), rows (GridEXRow), cells (GridEXCell) and selections.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;

namespace Janus.Windows.GridEX
{
    public class GridEXTable
    {
        internal GridEXTable(GridEX grid) { GridEX = grid; Init(); }
        public GridEXTable() { Init(); }
        void Init()
        {
            Columns = new GridEXColumnCollection(this);
            ColumnSets = new GridEXColumnSetCollection(this);
            SortKeys = new GridEXSortKeyCollection(this);
            Groups = new GridEXGroupCollection(this);
            FormatConditions = new GridEXFormatConditionCollection(this);
            ChildTables = new GridEXTableCollection(GridEX, this);
        }
        GridEX grid;
        public GridEX GridEX { get { return grid ?? ParentTable?.GridEX; } internal set { grid = value; } }
        public GridEXTable ParentTable { get; internal set; }
        public GridEXColumnCollection Columns { get; private set; }
        public GridEXColumnSetCollection ColumnSets { get; private set; }
        public GridEXSortKeyCollection SortKeys { get; private set; }
        public GridEXGroupCollection Groups { get; private set; }
        public GridEXFormatConditionCollection FormatConditions { get; private set; }
        public GridEXTableCollection ChildTables { get; private set; }
        GridEXFilterCondition filter;
        public GridEXFilterCondition FilterCondition { get { return filter; } set { filter = value; GridEX?.OnDataShapeChanged(); } }
        public string Key { get; set; }
        public string Caption { get; set; }
        public string DataMember { get; set; }
        public InheritableBoolean TotalRow { get; set; }
        public TotalRowPosition TotalRowPosition { get; set; }
        public GridEXFormatStyle TotalRowFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle GroupTotalRowFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle RowFormatStyle { get; } = new GridEXFormatStyle();
        public CellLayoutMode CellLayoutMode { get; set; }
        public int ColumnSetRowCount { get; set; } = 1;
        public InheritableBoolean AllowRemoveColumns { get; set; }
        public InheritableBoolean AllowEdit { get; set; }
        public InheritableBoolean AllowAddNew { get; set; }
        public InheritableBoolean AllowDelete { get; set; }
        public InheritableBoolean AllowGroup { get; set; }
        public InheritableBoolean AllowSort { get; set; }
        public GroupTotals GroupTotals { get; set; }
        public int RowHeight { get; set; }
        public int PreviewRowLines { get; set; }
        public string PreviewRowMember { get; set; }
        public bool HeaderLines { get; set; }
        public GridEXFormatStyle HeaderFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle TableHeaderFormatStyle { get; } = new GridEXFormatStyle();
        public object Tag { get; set; }
        public override string ToString() { return Key; }

        /// <summary>Creates columns for every member of the given list (keeps existing columns of the same key).</summary>
        internal void BuildColumns(IList list)
        {
            var props = DataAccess.GetProperties(list);
            foreach (System.ComponentModel.PropertyDescriptor pd in props)
            {
                bool isList = typeof(IList).IsAssignableFrom(pd.PropertyType) && pd.PropertyType != typeof(string) && pd.PropertyType != typeof(byte[]);
                bool isChildView = pd.PropertyType == typeof(System.ComponentModel.IBindingList) || pd.GetType().Name == "DataRelationPropertyDescriptor";
                if (isList || isChildView)
                {
                    if (ChildTables[pd.Name] == null)
                    {
                        var child = new GridEXTable { Key = pd.Name, DataMember = pd.Name, Caption = pd.Name };
                        ChildTables.Add(child);
                        IList sub = null;
                        try
                        {
                            if (list != null && list.Count > 0) sub = pd.GetValue(list[0]) as IList;
                        }
                        catch (Exception) { }
                        if (sub != null) child.BuildColumns(sub);
                        else
                        {
                            var elem = pd.PropertyType.IsGenericType ? pd.PropertyType.GetGenericArguments()[0] : (pd.PropertyType.IsArray ? pd.PropertyType.GetElementType() : null);
                            // an empty list: the structure (columns and nested child tables) comes from the element type
                            if (elem != null) child.BuildColumns(Array.CreateInstance(elem, 0));
                        }
                        // A relation's child view is made fresh to read its columns: closed here, else until collected it stays on the child table's events (under Mono a row's EndEdit there throws).
                        if (sub is DataView probe && pd.GetType().Name == "DataRelationPropertyDescriptor") probe.Dispose();
                    }
                    continue;
                }
                if (Columns[pd.Name] != null) { if (Columns[pd.Name].Type == null) Columns[pd.Name].Type = pd.PropertyType; continue; }
                var col = new GridEXColumn(pd.Name)
                {
                    Caption = string.IsNullOrEmpty(pd.DisplayName) ? pd.Name : pd.DisplayName,
                    Type = pd.PropertyType,
                    ColumnType = pd.PropertyType == typeof(bool) ? ColumnType.CheckBox : ColumnType.Text,
                    EditType = pd.PropertyType == typeof(bool) ? EditType.CheckBox : EditType.TextBox,
                };
                if (list is DataView dv && dv.Table.Columns.Contains(pd.Name) && !string.IsNullOrEmpty(dv.Table.Columns[pd.Name].Caption))
                    col.Caption = dv.Table.Columns[pd.Name].Caption;
                if (IsNumeric(pd.PropertyType)) col.TextAlignment = TextAlignment.Far;
                Columns.Add(col);
            }
        }

        static bool IsNumeric(Type t)
        {
            t = Nullable.GetUnderlyingType(t) ?? t;
            return t == typeof(int) || t == typeof(long) || t == typeof(short) || t == typeof(decimal) || t == typeof(double) || t == typeof(float) || t == typeof(byte);
        }
    }

    public enum TotalRowPosition { BottomFixed, BottomScrollable }

    public class GridEXTableCollection : GridEXCollectionBase<GridEXTable>
    {
        readonly GridEX grid; readonly GridEXTable parent;
        internal GridEXTableCollection(GridEX grid, GridEXTable parent) { this.grid = grid; this.parent = parent; }
        protected override string KeyOf(GridEXTable item) { return item.Key; }
        protected override void Attach(GridEXTable item) { if (parent != null) item.ParentTable = parent; else item.GridEX = grid; }
    }

    /// <summary>A cell of a grid row: reads and writes the bound item's member.</summary>
    public class GridEXCell
    {
        internal GridEXCell(GridEXRow row, GridEXColumn column) { Row = row; Column = column; }
        public GridEXRow Row { get; }
        public GridEXColumn Column { get; }
        public object Value
        {
            get { return Row.GetCellValue(Column); }
            set { Row.SetCellValue(Column, value); DataChanged = true; }
        }
        /// <summary>The text shown. Setting it (e.g. in FormattingRow) changes only what the cell shows, not its value.</summary>
        public string Text { get { return textOverride ?? Column.GetDisplayText(Value); } set { textOverride = value; } }
        internal string textOverride;
        public bool DataChanged { get; internal set; }
        public string ToolTipText { get; set; }
        public System.Drawing.Image Image { get; set; }
        public int ImageIndex { get; set; } = -1;
        GridEXFormatStyle fs;
        public GridEXFormatStyle FormatStyle { get { return fs ?? (fs = new GridEXFormatStyle()); } set { fs = value; } }
        internal bool HasFormatStyle { get { return fs != null; } }
        public bool IsEmpty { get { return DataAccess.IsEmpty(Value); } }
        public override string ToString() { return Text; }
    }

    public class GridEXCellCollection : IEnumerable<GridEXCell>
    {
        readonly GridEXRow row;
        readonly Dictionary<GridEXColumn, GridEXCell> cells = new Dictionary<GridEXColumn, GridEXCell>();
        internal GridEXCellCollection(GridEXRow row) { this.row = row; }
        public GridEXCell this[GridEXColumn column]
        {
            get
            {
                if (column == null) return null;
                GridEXCell c;
                if (!cells.TryGetValue(column, out c)) { c = new GridEXCell(row, column); cells[column] = c; }
                return c;
            }
        }
        public GridEXCell this[string key]
        {
            get
            {
                var col = row.Table?.Columns[key];
                if (col == null) throw new ArgumentException("No column '" + key + "'.");
                return this[col];
            }
        }
        public GridEXCell this[int index] { get { return this[row.Table.Columns[index]]; } }
        public int Count { get { return row.Table == null ? 0 : row.Table.Columns.Count; } }
        public IEnumerator<GridEXCell> GetEnumerator() { foreach (var c in row.Table.Columns) yield return this[c]; }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    /// <summary>A row of the grid: a record (bound item), a group header, the new-record row or the total row.</summary>
    public class GridEXRow
    {
        internal readonly object item;
        internal GridEXRow(GridEX grid, GridEXTable table, object item, RowType type)
        {
            GridEX = grid; Table = table; this.item = item; RowType = type;
            Cells = new GridEXCellCollection(this);
        }
        public GridEX GridEX { get; }
        public GridEXTable Table { get; }
        public RowType RowType { get; internal set; }
        public GridEXCellCollection Cells { get; }
        /// <summary>The bound item (a DataRowView for DataTable/DataView sources).</summary>
        public object DataRow { get { return item; } }
        public int RowIndex { get; internal set; } = -1;
        public int Position { get { return RowIndex; } }
        public int DataIndex { get; internal set; } = -1;
        public int IndentLevel { get; internal set; }
        public GridEXRow Parent { get; internal set; }
        internal List<GridEXRow> groupChildren;
        internal GridEXGroup group;
        internal object groupValue;
        public object GroupValue { get { return groupValue; } }
        public string GroupCaption { get; internal set; }
        public GridEXGroup Group { get { return group; } }
        bool expanded = true;
        public bool Expanded { get { return expanded; } set { if (expanded != value && RowType == RowType.GroupHeader && GridEX != null) GridEX.ToggleGroup(this); expanded = value; } }
        public bool Selected
        {
            get { return GridEX != null && GridEX.IsRowSelected(this); }
            set { GridEX?.SetRowSelected(this, value); }
        }
        bool isChecked;
        internal bool IsCheckedSilently { get { return isChecked; } set { isChecked = value; } }
        internal string groupKey;
        internal void SetExpandedSilently(bool value) { expanded = value; }
        public bool IsChecked { get { return isChecked; } set { if (isChecked != value) { isChecked = value; GridEX?.OnRowCheckChanged(this); } } }
        public RowCheckState CheckState { get { return isChecked ? RowCheckState.Checked : RowCheckState.Unchecked; } set { IsChecked = value == RowCheckState.Checked; } }
        public GridEXFormatStyle RowStyle { get; set; }
        public bool IsVisible { get { return RowIndex >= 0; } }

        /// <summary>Number of rows under this one (group members or child records).</summary>
        public int Children { get { return RowType == RowType.GroupHeader ? (groupChildren?.Count ?? 0) : GetChildRows().Length; } }

        /// <summary>The child records of this row in one child table.</summary>
        public GridEXRow[] GetChildRows(GridEXTable childTable)
        {
            if (RowType == RowType.GroupHeader || childTable == null) return GetChildRows();
            var res = new List<GridEXRow>();
            IList l = item == null ? null : GetChildList(childTable);
            if (l != null) foreach (var o in l) res.Add(new GridEXRow(GridEX, childTable, o, RowType.Record) { Parent = this });
            return res.ToArray();
        }

        public GridEXRow[] GetChildRows()
        {
            if (RowType == RowType.GroupHeader) return groupChildren?.ToArray() ?? new GridEXRow[0];
            var res = new List<GridEXRow>();
            if (Table == null || item == null) return res.ToArray();
            foreach (var ct in Table.ChildTables)
            {
                IList l = GetChildList(ct);
                if (l == null) continue;
                foreach (var o in l) res.Add(new GridEXRow(GridEX, ct, o, RowType.Record) { Parent = this });
            }
            return res.ToArray();
        }

        internal IList GetChildList(GridEXTable ct)
        {
            try
            {
                var pd = System.ComponentModel.TypeDescriptor.GetProperties(item).Find(ct.DataMember ?? ct.Key, true);
                if (pd != null) return pd.GetValue(item) as IList;
                if (item is DataRowView drv && drv.Row.Table.ChildRelations.Contains(ct.DataMember ?? ct.Key))
                    return drv.CreateChildView(ct.DataMember ?? ct.Key);
            }
            catch (Exception) { }
            return null;
        }

        internal object GetCellValue(GridEXColumn column)
        {
            if (column == null) return null;
            if (RowType == RowType.GroupHeader) return column == group?.Column ? groupValue : null;
            if (RowType == RowType.TotalRow) return GridEX?.GetTotal(column, column.AggregateFunction);
            if (item == null) return GridEX?.GetNewRowValue(column);
            if (!column.Bound || string.IsNullOrEmpty(column.DataMember))
                return GridEX?.GetUnboundValue(this, column);
            return DataAccess.GetValue(item, column.DataMember);
        }

        internal void SetCellValue(GridEXColumn column, object value)
        {
            if (column == null) return;
            if (item == null && RowType == RowType.NewRecord) { GridEX?.SetNewRowValue(column, value); return; }
            if (item == null) return;
            if (!column.Bound || string.IsNullOrEmpty(column.DataMember)) { GridEX?.SetUnboundValue(this, column, value); return; }
            DataAccess.SetValue(item, column.DataMember, value);
        }

        public void BeginEdit() { (item as System.ComponentModel.IEditableObject)?.BeginEdit(); }
        public void EndEdit() { (item as System.ComponentModel.IEditableObject)?.EndEdit(); GridEX?.InvalidateRows(); }
        public void CancelEdit() { (item as System.ComponentModel.IEditableObject)?.CancelEdit(); GridEX?.InvalidateRows(); }
        public void Delete() { GridEX?.DeleteRow(this); }
        public bool IsChildOf(GridEXRow row) { for (var p = Parent; p != null; p = p.Parent) if (p == row) return true; return false; }
        public override string ToString() { return RowType + " " + RowIndex; }
    }


    public class GridEXSelectedItem
    {
        internal GridEXSelectedItem(GridEXRow row) { this.row = row; }
        readonly GridEXRow row;
        public GridEXRow GetRow() { return row; }
        public int Position { get { return row.RowIndex; } }
        public RowType RowType { get { return row.RowType; } }
        public GridEXTable Table { get { return row.Table; } }
    }

    public class GridEXSelectedItemCollection : IEnumerable<GridEXSelectedItem>
    {
        readonly List<GridEXSelectedItem> items = new List<GridEXSelectedItem>();
        readonly GridEX grid;
        internal GridEXSelectedItemCollection(GridEX grid, IEnumerable<GridEXRow> rows) { this.grid = grid; foreach (var r in rows) items.Add(new GridEXSelectedItem(r)); }
        /// <summary>Adds the row at this position to the grid's selection.</summary>
        public void Add(int position)
        {
            var r = grid?.GetRow(position);
            if (r == null) return;
            r.Selected = true;
            if (!items.Exists(i => i.GetRow() == r)) items.Add(new GridEXSelectedItem(r));
        }
        public int Count { get { return items.Count; } }
        public GridEXSelectedItem this[int index] { get { return items[index]; } }
        public IEnumerator<GridEXSelectedItem> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
        public void Clear() { items.Clear(); grid?.ClearSelection(); }
        /// <summary>Orders the selected items by row position.</summary>
        public void Sort() { items.Sort((a, b) => a.Position.CompareTo(b.Position)); }
    }
}
