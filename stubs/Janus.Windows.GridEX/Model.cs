// Stand-in for the Janus GridEX table model: tables, columns, column sets, value lists, sort keys,
// groups, format and filter conditions, format styles. Plain objects that the GridEX control reads.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;

namespace Janus.Windows.GridEX
{
    /// <summary>Base for the keyed collections of the grid model.</summary>
    public class GridEXCollectionBase<T> : IEnumerable<T>, IList where T : class
    {
        internal readonly List<T> items = new List<T>();
        internal event EventHandler Changed;
        internal void OnChanged() { Changed?.Invoke(this, EventArgs.Empty); }
        protected virtual string KeyOf(T item) { return null; }
        protected virtual void Attach(T item) { }
        public int Count { get { return items.Count; } }
        public T this[int index] { get { return index >= 0 && index < items.Count ? items[index] : null; } }
        public T this[string key]
        {
            get
            {
                if (key == null) return null;
                foreach (var it in items) if (string.Equals(KeyOf(it), key, StringComparison.Ordinal)) return it;
                foreach (var it in items) if (string.Equals(KeyOf(it), key, StringComparison.OrdinalIgnoreCase)) return it;
                return null;
            }
        }
        public virtual T Add(T item) { if (item == null) throw new ArgumentNullException(nameof(item)); items.Add(item); Attach(item); OnChanged(); return item; }
        public void AddRange(T[] range) { foreach (var i in range) Add(i); }
        public void Insert(int index, T item) { items.Insert(index, item); Attach(item); OnChanged(); }
        public virtual void Remove(T item) { if (items.Remove(item)) OnChanged(); }
        public void RemoveAt(int index) { items.RemoveAt(index); OnChanged(); }
        public virtual void Clear() { items.Clear(); OnChanged(); }
        public bool Contains(T item) { return items.Contains(item); }
        public bool Contains(string key) { return this[key] != null; }
        public int IndexOf(T item) { return items.IndexOf(item); }
        public IEnumerator<T> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
        // IList (for designers / late-bound callers)
        int IList.Add(object value) { Add((T)value); return items.Count - 1; }
        bool IList.Contains(object value) { return items.Contains(value as T); }
        int IList.IndexOf(object value) { return items.IndexOf(value as T); }
        void IList.Insert(int index, object value) { Insert(index, (T)value); }
        void IList.Remove(object value) { Remove(value as T); }
        object IList.this[int index] { get { return items[index]; } set { items[index] = (T)value; OnChanged(); } }
        bool IList.IsFixedSize { get { return false; } }
        bool IList.IsReadOnly { get { return false; } }
        void ICollection.CopyTo(Array array, int index) { ((ICollection)items).CopyTo(array, index); }
        bool ICollection.IsSynchronized { get { return false; } }
        object ICollection.SyncRoot { get { return items; } }
    }

    /// <summary>Font and colour settings of a part of the grid (held, applied to rows where simple).</summary>
    public class GridEXFormatStyle
    {
        public TriState FontBold { get; set; }
        public TriState FontItalic { get; set; }
        public TriState FontUnderline { get; set; }
        public TriState FontStrikeout { get; set; }
        public float FontSize { get; set; }
        public string FontName { get; set; }
        public Color ForeColor { get; set; } = Color.Empty;
        public Color BackColor { get; set; } = Color.Empty;
        public Color BackColorGradient { get; set; } = Color.Empty;
        public TextAlignment TextAlignment { get; set; }
        public string Key { get; set; }
        public object Image { get; set; }
        public int Alpha { get; set; }
        public ButtonAppearance ButtonAppearance { get; set; }
        public override string ToString() { return Key ?? "FormatStyle"; }
    }

    public class GridEXValueListItem
    {
        public GridEXValueListItem() { }
        public GridEXValueListItem(object value, string text) { Value = value; Text = text; }
        public object Value { get; set; }
        public string Text { get; set; }
        public int ImageIndex { get; set; } = -1;
        public override string ToString() { return Text; }
    }

    public class GridEXValueListItemCollection : GridEXCollectionBase<GridEXValueListItem>
    {
        public GridEXValueListItem Add(object value, string text) { return Add(new GridEXValueListItem(value, text)); }
        /// <summary>Fills the list from a data source: one item per record, value and text read from the named members.</summary>
        public void PopulateValueList(IEnumerable dataSource, string valueMember, string displayMember)
        {
            Clear();
            if (dataSource == null) return;
            var src = dataSource is IListSource ls ? ls.GetList() : dataSource;
            foreach (var o in src)
                Add(new GridEXValueListItem(DataAccess.GetValue(o, valueMember), Convert.ToString(DataAccess.GetValue(o, displayMember))));
        }
        /// <summary>The item whose value equals the given one (numbers compared by value), or null.</summary>
        /// <summary>Orders the items by their text.</summary>
        public void Sort() { items.Sort((a, b) => string.Compare(a.Text, b.Text, StringComparison.CurrentCultureIgnoreCase)); OnChanged(); }
        public GridEXValueListItem GetItem(object value)
        {
            foreach (var it in items) if (DataAccess.ValuesEqual(it.Value, value)) return it;
            return null;
        }
    }

    public class GridEXColumn
    {
        public GridEXColumn() { }
        public GridEXColumn(string key) { Key = key; DataMember = key; Caption = key; }
        public GridEXColumn(string key, ColumnType type) : this(key) { ColumnType = type; }
        public GridEXColumn(string key, ColumnType type, EditType editType) : this(key, type) { EditType = editType; }
        string key;
        public string Key { get { return key; } set { key = value; } }
        public string Caption { get; set; }
        public string DataMember { get; set; }
        public string Description { get; set; }
        public string ToolTipText { get; set; }
        public string HeaderToolTip { get; set; }
        bool visible = true;
        public bool Visible { get { return visible; } set { if (visible != value) { visible = value; Changed(); } } }
        int width = 100;
        public int Width { get { return width; } set { width = value; GridEX?.OnColumnWidthChanged(this); } }
        internal int WidthSilently { set { width = value; } }
        public int MinWidth { get; set; }
        int position = -1;
        /// <summary>Display order among the table's columns; setting it moves the column there.</summary>
        public int Position
        {
            get { return position < 0 && Table != null ? Table.Columns.IndexOf(this) : position; }
            set
            {
                if (Table == null) { position = value; return; }
                var order = Table.Columns.Ordered();
                order.Remove(this);
                order.Insert(Math.Max(0, Math.Min(value, order.Count)), this);
                for (int i = 0; i < order.Count; i++) order[i].position = i;
                Changed();
            }
        }
        public string FormatString { get; set; }
        public string TotalFormatString { get; set; }
        public FormatMode FormatMode { get; set; }
        public FormatMode TotalFormatMode { get; set; }
        public ColumnAutoSizeMode AutoSizeMode { get; set; }
        public System.Windows.Forms.CharacterCasing CharacterCasing { get; set; }
        public TextAlignment TextAlignment { get; set; }
        public TextAlignment HeaderAlignment { get; set; }
        public TextAlignment TotalRowAlignment { get; set; }
        public EditType EditType { get; set; }
        public ColumnType ColumnType { get; set; }
        public AggregateFunction AggregateFunction { get; set; }
        ColumnCompareTarget compareTarget;
        /// <summary>Default is read as the target the grid compares on: the text for value-list and drop-down columns, else the value.</summary>
        public ColumnCompareTarget CompareTarget { get { return compareTarget != ColumnCompareTarget.Default ? compareTarget : (HasValueList || DropDown != null ? ColumnCompareTarget.Text : ColumnCompareTarget.Value); } set { compareTarget = value; } }
        public GroupInterval DefaultGroupInterval { get; set; }
        public object DefaultValue { get; set; }
        public GridEXDropDown DropDown { get; set; }
        public bool HasValueList { get; set; }
        GridEXValueListItemCollection valueList;
        /// <summary>The column's value list; Nothing while HasValueList is off.</summary>
        public GridEXValueListItemCollection ValueList { get { return HasValueList ? valueList ?? (valueList = new GridEXValueListItemCollection()) : null; } }
        public bool ActAsSelector { get; set; }
        public bool Selectable { get; set; } = true;
        public bool Bound { get; set; } = true;
        public bool AllowSort { get; set; } = true;
        public bool AllowGroup { get; set; } = true;
        public bool AllowSize { get; set; } = true;
        public bool AllowDrag { get; set; } = true;
        public bool AllowRemove { get; set; } = true;
        public bool Locked { get; set; }
        public bool WordWrap { get; set; }
        public bool UseHeaderSelector { get; set; }
        public int MaxLength { get; set; }
        public int MaxLines { get; set; } = 1;
        public int ColumnSet { get; set; } = -1;
        public int ColumnSetRow { get; set; }
        public int ColumnSetColumn { get; set; }
        public int ImageIndex { get; set; } = -1;
        public string ImageKey { get; set; }
        public string InputMask { get; set; }
        public string FilterEditType { get; set; }
        public bool ShowInFieldChooser { get; set; } = true;
        public Type Type { get; set; }
        public ButtonStyle ButtonStyle { get; set; }
        public string ButtonText { get; set; }
        public CellButtonDisplayMode ButtonDisplayMode { get; set; }
        public SortOrder SortIndicator { get; set; }
        public object Tag { get; set; }
        public GridEXFormatStyle CellStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle HeaderStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle TotalRowStyle { get; } = new GridEXFormatStyle();
        public GridEXTable Table { get; internal set; }
        public GridEX GridEX { get { return Table?.GridEX; } }
        public int Index { get { return Table == null ? -1 : Table.Columns.IndexOf(this); } }

        /// <summary>Sizes the column to its content (header and data text).</summary>
        public void AutoSize() { GridEX?.AutoSizeColumn(this); }

        void Changed() { GridEX?.OnStructureChanged(); }

        /// <summary>The text the grid shows for a raw value: value list text, drop-down display member or the formatted value.</summary>
        public string GetDisplayText(object value)
        {
            if (value == null || value is DBNull) return "";
            if (HasValueList && valueList != null && valueList.Count > 0)
            {
                var it = valueList.GetItem(value);
                if (it != null) return it.Text;
            }
            if (DropDown != null)
            {
                var t = DropDown.LookupText(value);
                if (t != null) return t;
            }
            if (!string.IsNullOrEmpty(FormatString) && value is IFormattable f)
                return f.ToString(FormatString, null);
            return Convert.ToString(value);
        }

        public override string ToString() { return Key; }
    }

    public class GridEXColumnCollection : GridEXCollectionBase<GridEXColumn>
    {
        readonly GridEXTable table;
        internal GridEXColumnCollection(GridEXTable table) { this.table = table; Changed += (s, e) => table?.GridEX?.OnStructureChanged(); }
        protected override string KeyOf(GridEXColumn item) { return item.Key; }
        protected override void Attach(GridEXColumn item) { item.Table = table; }
        public GridEXColumn Add(string key) { return Add(new GridEXColumn(key)); }
        public GridEXColumn Add(string key, ColumnType type) { return Add(new GridEXColumn(key, type)); }
        public GridEXColumn Add(string key, ColumnType type, EditType editType) { return Add(new GridEXColumn(key, type, editType)); }
        public GridEXColumn Add(string key, ColumnType type, EditType editType, string dataMember) { var c = new GridEXColumn(key, type, editType) { DataMember = dataMember }; return Add(c); }
        public GridEXColumn Add(string key, string caption) { var c = new GridEXColumn(key) { Caption = caption }; return Add(c); }
        public override void Remove(GridEXColumn item) { base.Remove(item); }
        public void Remove(string key) { var c = this[key]; if (c != null) Remove(c); }
        /// <summary>Columns ordered as shown: by Position.</summary>
        internal List<GridEXColumn> Ordered()
        {
            var l = new List<GridEXColumn>(items);
            var idx = new Dictionary<GridEXColumn, int>();
            for (int i = 0; i < l.Count; i++) idx[l[i]] = i;
            l.Sort((a, b) => { int c = a.Position.CompareTo(b.Position); return c != 0 ? c : idx[a].CompareTo(idx[b]); });
            return l;
        }
    }

    public class GridEXColumnSet
    {
        public string Key { get; set; }
        public string Caption { get; set; }
        public int ColumnCount { get; set; } = 1;
        public int RowCount { get; set; } = 1;
        public int Width { get; set; }
        public bool Visible { get; set; } = true;
        public TextAlignment HeaderAlignment { get; set; }
        public GridEXFormatStyle HeaderStyle { get; } = new GridEXFormatStyle();
        readonly List<GridEXColumn> columns = new List<GridEXColumn>();
        public GridEXTable Table { get; internal set; }
        public GridEXColumn[] Columns { get { return columns.ToArray(); } }
        public void Add(GridEXColumn column, int row, int col)
        {
            if (column == null) return;
            column.ColumnSet = Table != null ? Table.ColumnSets.IndexOf(this) : -1;
            column.ColumnSetRow = row; column.ColumnSetColumn = col;
            if (!columns.Contains(column)) columns.Add(column);
        }
        public void Add(GridEXColumn column) { Add(column, 0, columns.Count); }
        public void Remove(GridEXColumn column) { columns.Remove(column); }
    }

    public class GridEXColumnSetCollection : GridEXCollectionBase<GridEXColumnSet>
    {
        readonly GridEXTable table;
        internal GridEXColumnSetCollection(GridEXTable table) { this.table = table; }
        protected override string KeyOf(GridEXColumnSet item) { return item.Key; }
        protected override void Attach(GridEXColumnSet item) { item.Table = table; }
        public GridEXColumnSet Add() { return Add(new GridEXColumnSet()); }
    }

    public class GridEXSortKey
    {
        public GridEXSortKey() { }
        public GridEXSortKey(GridEXColumn column) : this(column, SortOrder.Ascending) { }
        public GridEXSortKey(GridEXColumn column, SortOrder sortOrder) { Column = column; SortOrder = sortOrder; }
        public GridEXColumn Column { get; set; }
        public SortOrder SortOrder { get; set; } = SortOrder.Ascending;
    }

    public class GridEXSortKeyCollection : GridEXCollectionBase<GridEXSortKey>
    {
        readonly GridEXTable table;
        internal GridEXSortKeyCollection(GridEXTable table) { this.table = table; Changed += (s, e) => table?.GridEX?.OnDataShapeChanged(); }
        protected override string KeyOf(GridEXSortKey item) { return item.Column?.Key; }
        public GridEXSortKey Add(GridEXColumn column, SortOrder order) { return Add(new GridEXSortKey(column, order)); }
        public GridEXSortKey Add(string columnKey) { return Add(columnKey, SortOrder.Ascending); }
        public GridEXSortKey Add(string columnKey, SortOrder order)
        {
            var c = table?.Columns[columnKey];
            if (c == null) throw new ArgumentException("Column '" + columnKey + "' does not exist.");
            return Add(new GridEXSortKey(c, order));
        }
    }

    public class GridEXGroup
    {
        public GridEXGroup() { }
        public GridEXGroup(GridEXColumn column) : this(column, SortOrder.Ascending) { }
        public GridEXGroup(GridEXColumn column, SortOrder sortOrder) { Column = column; SortOrder = sortOrder; }
        public GridEXColumn Column { get; set; }
        public SortOrder SortOrder { get; set; } = SortOrder.Ascending;
        public GroupInterval GroupInterval { get; set; }
        public string HeaderCaption { get; set; }
    }

    public class GridEXGroupCollection : GridEXCollectionBase<GridEXGroup>
    {
        readonly GridEXTable table;
        internal GridEXGroupCollection(GridEXTable table) { this.table = table; Changed += (s, e) => table?.GridEX?.OnGroupsChanged(); }
        protected override string KeyOf(GridEXGroup item) { return item.Column?.Key; }
        public GridEXGroup Add(GridEXColumn column) { return Add(new GridEXGroup(column)); }
        public GridEXGroup Add(GridEXColumn column, SortOrder order) { return Add(new GridEXGroup(column, order)); }
    }

    public class GridEXFormatCondition
    {
        public GridEXFormatCondition() { }
        public GridEXFormatCondition(GridEXColumn column, ConditionOperator conditionOperator, object value1) { Column = column; ConditionOperator = conditionOperator; Value1 = value1; }
        public GridEXFormatCondition(GridEXColumn column, ConditionOperator conditionOperator, object value1, object value2) : this(column, conditionOperator, value1) { Value2 = value2; }
        public GridEXColumn Column { get; set; }
        public GridEXColumn TargetColumn { get; set; }
        public ConditionOperator ConditionOperator { get; set; }
        public object Value1 { get; set; }
        public object Value2 { get; set; }
        public bool Enabled { get; set; } = true;
        public string Key { get; set; }
        public GridEXFilterCondition FilterCondition { get; set; }
        public GridEXFormatStyle FormatStyle { get; } = new GridEXFormatStyle();
        internal bool Matches(GridEXRow row)
        {
            if (!Enabled) return false;
            if (FilterCondition != null) return FilterCondition.Evaluate(row);
            if (Column == null) return false;
            return GridEXConditions.Compare(row.GetCellValue(Column), ConditionOperator, Value1, Value2);
        }
    }

    public class GridEXFormatConditionCollection : GridEXCollectionBase<GridEXFormatCondition>
    {
        internal GridEXFormatConditionCollection(GridEXTable table) { Changed += (s, e) => table?.GridEX?.InvalidateRows(); }
        protected override string KeyOf(GridEXFormatCondition item) { return item.Key; }
    }

    /// <summary>A filter: one condition on a column, or a group of conditions joined by And/Or.</summary>
    public class GridEXFilterCondition
    {
        public GridEXFilterCondition() { }
        public GridEXFilterCondition(GridEXColumn column, ConditionOperator conditionOperator, object value1) { Column = column; ConditionOperator = conditionOperator; Value1 = value1; }
        public GridEXFilterCondition(GridEXColumn column, ConditionOperator conditionOperator, object value1, object value2) : this(column, conditionOperator, value1) { Value2 = value2; }
        public GridEXColumn Column { get; set; }
        public ConditionOperator ConditionOperator { get; set; }
        public object Value1 { get; set; }
        public object Value2 { get; set; }
        public LogicalOperator LogicalOperator { get; set; } = LogicalOperator.And;
        public string Key { get; set; }
        GridEXFilterConditionCollection conditions;
        public GridEXFilterConditionCollection Conditions { get { return conditions ?? (conditions = new GridEXFilterConditionCollection(this)); } }
        public GridEXFilterCondition Parent { get; internal set; }

        public void AddCondition(GridEXFilterCondition condition) { AddCondition(LogicalOperator.And, condition); }
        public void AddCondition(LogicalOperator logicalOperator, GridEXFilterCondition condition)
        {
            if (condition == null) return;
            condition.LogicalOperator = logicalOperator;
            Conditions.Add(condition);
        }
        public bool IsEmpty { get { return Column == null && Conditions.Count == 0; } }
        public GridEXFilterCondition Clone()
        {
            var c = new GridEXFilterCondition(Column, ConditionOperator, Value1, Value2) { LogicalOperator = LogicalOperator, Key = Key };
            foreach (var s in Conditions) c.Conditions.Add(s.Clone());
            return c;
        }

        /// <summary>True when the row satisfies this condition (an empty group accepts every row).</summary>
        public bool Evaluate(GridEXRow row)
        {
            bool? result = null;
            if (Column != null) result = GridEXConditions.Compare(row.GetCellValue(Column), ConditionOperator, Value1, Value2);
            foreach (var c in Conditions)
            {
                bool r = c.Evaluate(row);
                if (result == null) result = r;
                else if (c.LogicalOperator == LogicalOperator.Or) result = result.Value || r;
                else result = result.Value && r;
            }
            return result ?? true;
        }

        public override string ToString() { return Column != null ? Column.Key + " " + ConditionOperator + " " + Value1 : "(" + Conditions.Count + ")"; }
    }

    public class GridEXFilterConditionCollection : GridEXCollectionBase<GridEXFilterCondition>
    {
        readonly GridEXFilterCondition owner;
        internal GridEXFilterConditionCollection(GridEXFilterCondition owner) { this.owner = owner; }
        protected override string KeyOf(GridEXFilterCondition item) { return item.Key; }
        protected override void Attach(GridEXFilterCondition item) { item.Parent = owner; }
    }
}
