// Stand-in for the Janus GridEXDropDown: a GridEX that lists the records of a look-up source. A column
// that uses it shows the DisplayMember for the stored ValueMember; a MultiColumnCombo shows it as its
// drop-down list. Its current row is the record last picked through it.
using System;
using System.Collections;
using System.ComponentModel;

namespace Janus.Windows.GridEX
{
    [ToolboxItem(false)]
    public class GridEXDropDown : GridEX
    {
        public GridEXDropDown() { MarkStructured(); ReadOnly = true; GroupByBoxVisible = false; }
        public GridEXColumnCollection Columns { get { return Root.Columns; } }
        public GridEXSortKeyCollection SortKeys { get { return Root.SortKeys; } }
        public string Key { get; set; }
        public string ValueMember { get; set; } = "";
        public string DisplayMember { get; set; } = "";
        public int VisibleRows { get; set; } = 8;
        /// <summary>The grid whose columns use this drop-down (itself for a combo's list).</summary>
        public GridEX GridEX { get { return owner ?? this; } internal set { owner = value; } }
        GridEX owner;

        internal IList GetList() { return DataAccess.GetList(DataSource, DataMember); }

        /// <summary>The record whose value member equals the value (first match), or null.</summary>
        internal object FindItem(object value)
        {
            var l = GetList();
            if (l == null || value == null || value is DBNull) return null;
            string vm = string.IsNullOrEmpty(ValueMember) ? null : ValueMember;
            foreach (var o in l) if (DataAccess.ValuesEqual(vm == null ? o : DataAccess.GetValue(o, vm), value)) return o;
            return null;
        }

        internal object ValueOf(object item) { return item == null ? null : string.IsNullOrEmpty(ValueMember) ? item : DataAccess.GetValue(item, ValueMember); }

        internal string DisplayOf(object item)
        {
            if (item == null) return "";
            var m = string.IsNullOrEmpty(DisplayMember) ? ValueMember : DisplayMember;
            return string.IsNullOrEmpty(m) ? Convert.ToString(item) : Convert.ToString(DataAccess.GetValue(item, m)) ?? "";
        }

        /// <summary>The display text for a stored value, or null when no record has it.</summary>
        public string LookupText(object value)
        {
            var it = FindItem(value);
            return it == null ? null : DisplayOf(it);
        }

        /// <summary>Makes the record with this value the drop-down's current row.</summary>
        internal void MoveToValue(object value)
        {
            var it = FindItem(value);
            if (it == null) return;
            var r = GetRow(it);
            if (r != null) MoveTo(r);
        }
    }

    public class GridEXDropDownCollection : GridEXCollectionBase<GridEXDropDown>
    {
        readonly GridEX grid;
        internal GridEXDropDownCollection(GridEX grid) { this.grid = grid; }
        protected override string KeyOf(GridEXDropDown item) { return item.Key; }
        protected override void Attach(GridEXDropDown item) { item.GridEX = grid; if (item.BindingContext == null) item.BindingContext = new System.Windows.Forms.BindingContext(); }
        public GridEXDropDown Add() { return Add(new GridEXDropDown()); }
        public GridEXDropDown Add(string key) { return Add(new GridEXDropDown { Key = key }); }
    }
}
