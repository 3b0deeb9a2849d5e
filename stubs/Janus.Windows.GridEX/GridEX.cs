// Stand-in for the Janus GridEX control (Janus.Windows.GridEX.GridEX): a data-bound grid built on a
// Windows Forms DataGridView in virtual mode. The grid keeps its own view of the bound list (filter,
// sort, groups, new-record and total rows) and follows the list's CurrencyManager for the current row.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Windows.Forms;

namespace Janus.Windows.GridEX
{
    /// <summary>
    /// Keeps the rows it shows in a list that EnsureRows rebuilds only while a dirty flag is set.
    /// It reads the bound list, reuses row objects cached by item (the DataRow for a DataRowView),
    /// filters, and sorts with group columns ahead of sort keys. It then inserts group headers,
    /// appends any pending new item, the new-record row and the total row, and restores the current
    /// row. CellValue, PushCellValue and IsCellReadOnly serve the inner DataGridView by position in
    /// that list. Edits pass through WriteCell, which opens the edited record and leaves its commit
    /// to CommitPendingEdit according to UpdateMode. The current row follows the CurrencyManager
    /// both ways; the syncing flag keeps a move made by the grid from echoing back, and the
    /// initCount and structureUpdate counters hold back rebuilds until the last EndInit or
    /// EndStructureUpdate.
    /// </summary>
    [ToolboxItem(true)]
    public class GridEX : UserControl, ISupportInitialize
    {
        internal readonly InnerGrid dgv;
        GridEXTable rootTable;
        bool structured;                // RootTable is Nothing until the grid is bound, given a layout or a table
        object dataSource; string dataMember = "";
        CurrencyManager cm;
        IList list;
        IBindingList bindingList;
        readonly List<GridEXRow> viewRows = new List<GridEXRow>();
        readonly Dictionary<object, GridEXRow> rowCache = new Dictionary<object, GridEXRow>();
        bool dirty = true;
        int currentIndex = -1;
        int initCount, structureUpdate;
        bool syncing, rebuildingColumns;
        object pendingNewItem;          // item added through the new-record row, not yet committed
        GridEXRow editingRow;           // record with uncommitted changes (RowUpdate mode)
        readonly Dictionary<GridEXColumn, object> newRowValues = new Dictionary<GridEXColumn, object>();
        readonly Dictionary<object, Dictionary<GridEXColumn, object>> unboundValues = new Dictionary<object, Dictionary<GridEXColumn, object>>();
        GridEXLayout currentLayout;
        readonly List<GridEXColumn> shownColumns = new List<GridEXColumn>();

        public GridEX()
        {
            dgv = new InnerGrid(this) { Dock = DockStyle.Fill };
            rootTable = new GridEXTable(this);
            Layouts = new GridEXLayoutCollection(this);
            DropDowns = new GridEXDropDownCollection(this);
            Controls.Add(dgv);
            Size = new Size(200, 150);
            dgv.KeyDown += (s, e) => OnKeyDown(e);
            dgv.KeyUp += (s, e) => OnKeyUp(e);
            dgv.KeyPress += (s, e) => OnKeyPress(e);
            dgv.DoubleClick += (s, e) => OnDoubleClick(e);
            dgv.Click += (s, e) => OnClick(e);
            dgv.MouseDown += (s, e) => OnMouseDown(TranslateMouse(e));
            dgv.MouseUp += (s, e) => OnMouseUp(TranslateMouse(e));
            dgv.MouseClick += (s, e) => OnMouseClick(TranslateMouse(e));
            dgv.MouseMove += (s, e) => OnMouseMove(TranslateMouse(e));
            dgv.DragOver += (s, e) => OnDragOver(e);
            dgv.DragDrop += (s, e) => OnDragDrop(e);
            dgv.DragEnter += (s, e) => OnDragEnter(e);
        }

        MouseEventArgs TranslateMouse(MouseEventArgs e) { return new MouseEventArgs(e.Button, e.Clicks, e.X + dgv.Left, e.Y + dgv.Top, e.Delta); }

        #region ISupportInitialize
        void ISupportInitialize.BeginInit() { initCount++; }
        void ISupportInitialize.EndInit() { if (initCount > 0) initCount--; if (initCount == 0) RefreshView(); }
        #endregion

        #region Plain settings (held; some applied to the inner grid)
        /// <summary>
        /// VisualStyle is only held in this stub, unlike the Janus grid, which draws its headers,
        /// rows and editors by the chosen visual style.
        /// </summary>
        public VisualStyle VisualStyle { get; set; } = VisualStyle.Office2007;
        /// <summary>
        /// Of the grid-level format styles, FormatCell reads only TotalRowFormatStyle. The header,
        /// row, selected, alternating and group styles change nothing drawn here, while the Janus
        /// grid applies each to its part of the grid.
        /// </summary>
        public GridEXFormatStyle HeaderFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle RowFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle TotalRowFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle GroupTotalRowFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle GroupRowFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle SelectedFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle SelectedInactiveFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle FocusCellFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle AlternatingRowFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle FilterRowFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle GroupByBoxFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle PreviewRowFormatStyle { get; } = new GridEXFormatStyle();
        public GridEXFormatStyle EditorsControlStyle { get; } = new GridEXFormatStyle();
        Janus.Windows.GridEX.BorderStyle borderStyle = Janus.Windows.GridEX.BorderStyle.Default;
        public new Janus.Windows.GridEX.BorderStyle BorderStyle
        {
            get { return borderStyle; }
            set { borderStyle = value; dgv.BorderStyle = value == Janus.Windows.GridEX.BorderStyle.None ? System.Windows.Forms.BorderStyle.None : System.Windows.Forms.BorderStyle.FixedSingle; }
        }
        public string BuiltInTextsData { get; set; }
        /// <summary>Default file name for exports (held for the program's export commands).</summary>
        public string ExportFile { get; set; }
        InheritableBoolean totalRow;
        /// <summary>Shows a total row under the records (the root table's own setting wins when set).</summary>
        public InheritableBoolean TotalRow { get { return totalRow; } set { totalRow = value; OnDataShapeChanged(); } }
        internal bool ShowsTotalRow { get { return rootTable.TotalRow == InheritableBoolean.True || (rootTable.TotalRow == InheritableBoolean.Default && totalRow == InheritableBoolean.True); } }
        public string DefaultSearchField { get; set; }
        public bool DelayEditionOnClick { get; set; }
        public bool EmptyRows { get; set; }
        /// <summary>
        /// No group-by box is drawn in this stub, so GroupByBoxVisible and GroupByBoxInfoText are
        /// only held; the Janus grid shows a box above the headers where columns are dragged to
        /// group.
        /// </summary>
        public bool GroupByBoxVisible { get; set; } = true;
        public string GroupByBoxInfoText { get; set; }
        public GroupRowVisualStyle GroupRowVisualStyle { get; set; }
        public GroupTotals GroupTotals { get; set; }
        public InheritableBoolean AllowRemoveColumns { get; set; }
        public InheritableBoolean AllowColumnDrag { get; set; } = InheritableBoolean.True;
        public bool AllowCardSizing { get; set; }
        public bool AllowInsert { get; set; }
        /// <summary>
        /// The alternate rows get a fixed color from the inner grid here instead of
        /// AlternatingRowFormatStyle, which the Janus grid uses for them.
        /// </summary>
        public bool AlternatingColors { get { return alternating; } set { alternating = value; dgv.AlternatingRowsDefaultCellStyle.BackColor = value ? Color.FromArgb(240, 244, 250) : Color.Empty; } }
        bool alternating;
        public bool ColumnAutoResize { get { return colAutoResize; } set { colAutoResize = value; dgv.AutoSizeColumnsMode = value ? DataGridViewAutoSizeColumnsMode.Fill : DataGridViewAutoSizeColumnsMode.None; } }
        bool colAutoResize;
        public ColumnAutoSizeMode ColumnAutoSizeMode { get; set; }
        public InheritableBoolean ColumnHeaders { get { return colHeaders; } set { colHeaders = value; dgv.ColumnHeadersVisible = value != InheritableBoolean.False; } }
        InheritableBoolean colHeaders = InheritableBoolean.True;
        public InheritableBoolean RowHeaders { get { return rowHeaders; } set { rowHeaders = value; dgv.RowHeadersVisible = value == InheritableBoolean.True; } }
        InheritableBoolean rowHeaders = InheritableBoolean.Default;
        public GridLines GridLines { get; set; }
        public CellToolTip CellToolTip { get; set; }
        public ButtonStyle ButtonStyle { get; set; }
        public ButtonAppearance ButtonAppearance { get; set; }
        public CellButtonDisplayMode CellButtonDisplayMode { get; set; }
        public EnterKeyBehavior EnterKeyBehavior { get; set; }
        public TabKeyBehavior TabKeyBehavior { get; set; }
        public UpdateMode UpdateMode { get; set; } = UpdateMode.RowUpdate;
        public NewRowPosition NewRowPosition { get; set; } = NewRowPosition.BottomRow;
        /// <summary>
        /// Hierarchical is only held: EnsureRows builds rows from the root table's list alone, so
        /// child tables are never shown as nested rows, unlike in the Janus grid.
        /// </summary>
        public bool Hierarchical { get; set; }
        public bool AutoEdit { get; set; }
        public bool AutomaticSort { get; set; } = true;
        public bool HideSelection { get; set; }
        public bool FocusCellDisplayMode { get; set; }
        public bool SaveSettings { get; set; }
        public string SettingsKey { get; set; }
        public bool ScrollBars { get; set; } = true;
        public bool ThemedAreas { get; set; }
        public InheritableBoolean ExpandableGroups { get; set; } = InheritableBoolean.True;
        public bool RepeatHeaders { get; set; }
        public bool ShowErrors { get; set; }
        public bool TotalRowVisible { get; set; }
        public bool UseGroupRowSelector { get; set; }
        public bool AlternatingRowFormatStyleEnabled { get; set; }
        public bool ControlStyle { get; set; }
        public GridEXWatermarkImage WatermarkImage { get; } = new GridEXWatermarkImage();
        public ImageList ImageList { get; set; }
        public int RowHeight { get; set; }
        public int GroupIndent { get; set; }
        public int PreviewRowLines { get; set; }
        public UpDownStyle UpDownStyle { get; set; }
        public GridEXLayout DesignTimeLayout
        {
            get { return designLayout; }
            set { designLayout = value; if (value != null) LayoutSerializer.Apply(this, value.LayoutString); }
        }
        GridEXLayout designLayout;
        #endregion

        #region Permissions
        InheritableBoolean allowEdit = InheritableBoolean.Default, allowAddNew = InheritableBoolean.Default, allowDelete = InheritableBoolean.Default;
        public InheritableBoolean AllowEdit { get { return allowEdit; } set { allowEdit = value; ApplyReadOnly(); } }
        public InheritableBoolean AllowAddNew { get { return allowAddNew; } set { if (allowAddNew != value) { allowAddNew = value; OnDataShapeChanged(); } } }
        public InheritableBoolean AllowDelete { get { return allowDelete; } set { allowDelete = value; } }
        bool readOnly;
        public bool ReadOnly { get { return readOnly; } set { readOnly = value; ApplyReadOnly(); } }
        internal bool CanEdit { get { return !readOnly && allowEdit != InheritableBoolean.False && rootTable.AllowEdit != InheritableBoolean.False; } }
        internal bool CanAddNew { get { return !readOnly && (allowAddNew == InheritableBoolean.True || rootTable.AllowAddNew == InheritableBoolean.True) && bindingList != null && bindingList.AllowNew; } }
        internal bool CanDelete { get { return !readOnly && (allowDelete == InheritableBoolean.True || rootTable.AllowDelete == InheritableBoolean.True); } }
        void ApplyReadOnly() { dgv.ReadOnly = !CanEdit; }
        SelectionMode selectionMode = SelectionMode.SingleSelection;
        public SelectionMode SelectionMode { get { return selectionMode; } set { selectionMode = value; dgv.MultiSelect = value == SelectionMode.MultipleSelection; } }
        #endregion

        #region Structure
        public GridEXTable RootTable
        {
            get { return structured ? rootTable : null; }
            set { structured = value != null; rootTable = value ?? new GridEXTable(); rootTable.GridEX = this; OnStructureChanged(); }
        }

        /// <summary>The root table whether or not the grid has a structure yet (the stand-in's own use).</summary>
        internal GridEXTable Root { get { return rootTable; } }
        /// <summary>The grid has a structure from now on: a bound list, a loaded layout or RetrieveStructure.</summary>
        internal void MarkStructured() { structured = true; }

        /// <summary>The root table and all its child tables.</summary>
        public GridEXTableCollection Tables
        {
            get
            {
                var c = new GridEXTableCollection(this, null);
                void add(GridEXTable t) { c.items.Add(t); foreach (var ct in t.ChildTables) add(ct); }
                add(rootTable);
                return c;
            }
        }

        public GridEXLayoutCollection Layouts { get; }

        /// <summary>The table of the current row (the root table when there is none).</summary>
        public GridEXTable CurrentTable { get { var r = GetRow(); return r?.Table ?? rootTable; } }

        /// <summary>Opens every group of the table's rows.</summary>
        public void ExpandRecords(GridEXTable table) { collapsedGroups.Clear(); dirty = true; EnsureRows(); }
        public void ExpandRecords() { ExpandRecords(rootTable); }
        /// <summary>Closes every group of the table's rows.</summary>
        public void CollapseRecords(GridEXTable table)
        {
            EnsureRows();
            collapsedGroups.Clear();
            foreach (var r in AllGroupRows()) collapsedGroups.Add(r.groupKey);
            dirty = true; EnsureRows();
        }
        public void CollapseRecords() { CollapseRecords(rootTable); }
        IEnumerable<GridEXRow> AllGroupRows()
        {
            var saved = new HashSet<string>(collapsedGroups);
            collapsedGroups.Clear(); dirty = true; EnsureRows();
            var res = viewRows.Where(r => r.RowType == RowType.GroupHeader && r.groupKey != null).ToList();
            collapsedGroups.UnionWith(saved);
            return res;
        }

        int bindingSuspended;
        /// <summary>Stops following changes of the bound list until ResumeBinding.</summary>
        public void SuspendBinding() { bindingSuspended++; }
        public void ResumeBinding() { if (bindingSuspended > 0) bindingSuspended--; if (bindingSuspended == 0) { rowCache.Clear(); dirty = true; EnsureRows(); } }
        public GridEXDropDownCollection DropDowns { get; }

        /// <summary>Builds the root table's columns (and child tables) from the bound data.</summary>
        public void RetrieveStructure() { RetrieveStructure(true); }
        /// <summary>Builds the columns from the bound data (and the child tables from its relations/list members when asked).</summary>
        public void RetrieveStructure(bool retrieveChildTables)
        {
            structured = true;
            BeginStructureUpdate();
            try
            {
                rootTable.Columns.Clear();
                rootTable.ChildTables.Clear();
                rootTable.SortKeys.Clear(); rootTable.Groups.Clear();
                rootTable.BuildColumns(list);
                if (!retrieveChildTables) rootTable.ChildTables.Clear();
            }
            finally { EndStructureUpdate(); }
        }

        public void ClearStructure()
        {
            BeginStructureUpdate();
            try
            {
                rootTable.Columns.Clear(); rootTable.ChildTables.Clear(); rootTable.SortKeys.Clear();
                rootTable.Groups.Clear(); rootTable.FormatConditions.Clear(); rootTable.ColumnSets.Clear();
                rootTable.FilterCondition = null;
            }
            finally { EndStructureUpdate(); }
        }

        internal void BeginStructureUpdate() { structureUpdate++; }
        internal void EndStructureUpdate() { if (structureUpdate > 0) structureUpdate--; if (structureUpdate == 0) OnStructureChanged(); }
        #endregion

        #region Binding
        [DefaultValue(null)]
        public object DataSource { get { return dataSource; } set { SetDataBinding(value, dataMember); } }
        [DefaultValue("")]
        public string DataMember { get { return dataMember; } set { SetDataBinding(dataSource, value); } }

        public void SetDataBinding(object dataSource, string dataMember)
        {
            if (this.dataSource == dataSource && (this.dataMember ?? "") == (dataMember ?? "") && cm != null) return;
            Unbind();
            this.dataSource = dataSource; this.dataMember = dataMember ?? "";
            Bind();
            DataSourceChanged?.Invoke(this, EventArgs.Empty);
        }

        void Unbind()
        {
            CommitPendingEdit();
            if (cm != null) { cm.PositionChanged -= Cm_PositionChanged; cm.ListChanged -= Cm_ListChanged; }
            cm = null; list = null; bindingList = null;
            rowCache.Clear(); unboundValues.Clear(); pendingNewItem = null; editingRow = null; newRowValues.Clear();
        }

        void Bind()
        {
            if (dataSource != null)
            {
                try { cm = BindingContext?[dataSource, string.IsNullOrEmpty(dataMember) ? "" : dataMember] as CurrencyManager; }
                catch (ArgumentException) { cm = null; }
                list = cm != null ? cm.List : DataAccess.GetList(dataSource, dataMember);
                bindingList = list as IBindingList;
                if (cm != null) { cm.PositionChanged += Cm_PositionChanged; cm.ListChanged += Cm_ListChanged; }
                structured = true;
                if (rootTable.Columns.Count == 0) rootTable.BuildColumns(list);
                else foreach (var c in rootTable.Columns) if (c.Type == null && !string.IsNullOrEmpty(c.DataMember)) c.Type = DataAccess.GetMemberType(list, c.DataMember);
            }
            ApplyReadOnly();
            RebuildColumns();
            dirty = true;
            EnsureRows();
            currentIndex = -1;
            SyncFromCurrencyManager();
        }

        protected override void OnBindingContextChanged(EventArgs e)
        {
            base.OnBindingContextChanged(e);
            if (dataSource != null && BindingContext != null && !ReferenceEquals(SafeManager(), cm))
            {
                var ds = dataSource; var dm = dataMember;
                Unbind(); dataSource = ds; dataMember = dm; Bind();
            }
        }

        CurrencyManager SafeManager() { try { return BindingContext[dataSource, dataMember ?? ""] as CurrencyManager; } catch (ArgumentException) { return null; } }

        /// <summary>The CurrencyManager the grid follows (the form's, for the bound source).</summary>
        public CurrencyManager CurrencyManager { get { return cm; } }

        void Cm_ListChanged(object sender, ListChangedEventArgs e)
        {
            if (bindingSuspended > 0) { dirty = true; return; }
            if (e.ListChangedType == ListChangedType.ItemChanged)
            {
                // A hidden record that the filter takes now (a lookup filled in after its add) is shown.
                var f = rootTable.FilterCondition; GridEXRow r;
                if (f != null && !f.IsEmpty && e.NewIndex >= 0 && e.NewIndex < list.Count && rowCache.TryGetValue(KeyOf(list[e.NewIndex]), out r) && r.RowIndex < 0 && f.Evaluate(r)) OnDataShapeChanged();
                else InvalidateRows();
                return;
            }
            if (e.ListChangedType == ListChangedType.PropertyDescriptorAdded || e.ListChangedType == ListChangedType.PropertyDescriptorDeleted || e.ListChangedType == ListChangedType.PropertyDescriptorChanged) return;
            if (e.ListChangedType == ListChangedType.Reset) { rowCache.Clear(); if (list != null && cm != null && !ReferenceEquals(list, cm.List)) { list = cm.List; bindingList = list as IBindingList; } }
            OnDataShapeChanged();
        }

        void Cm_PositionChanged(object sender, EventArgs e) { SyncFromCurrencyManager(); }

        void SyncFromCurrencyManager()
        {
            if (syncing || cm == null) return;
            bool hadNone = currentIndex < 0;
            EnsureRows();
            // A grid with no current row gets one from the position with its SelectionChanged, also when the rows came in the same change (Filters loads its first condition into the editors).
            if (hadNone) currentIndex = -1;
            int pos = cm.Position;
            if (pos < 0 || pos >= cm.Count) { SetCurrentIndex(viewRows.Count > 0 && viewRows[0].RowType != RowType.NewRecord && viewRows[0].RowType != RowType.TotalRow ? 0 : -1, false); return; }
            var item = cm.List[pos];
            GridEXRow r;
            if (rowCache.TryGetValue(KeyOf(item), out r) && r.RowIndex >= 0) SetCurrentIndex(r.RowIndex, false);
        }

        internal static object KeyOf(object item) { return item is DataRowView drv ? (object)drv.Row : item; }
        #endregion

        #region View (filter, sort, groups)
        internal void OnStructureChanged()
        {
            if (structureUpdate > 0) return;
            RebuildColumns();
            OnDataShapeChanged();
        }

        internal void OnDataShapeChanged()
        {
            dirty = true;
            if (initCount > 0 || structureUpdate > 0) return;
            if (IsHandleCreated && !syncing) { EnsureRows(); }
        }

        internal void OnGroupsChanged()
        {
            OnDataShapeChanged();
            GroupsChanged?.Invoke(this, new GroupsChangedEventArgs(GroupsChangedAction.Change, null));
        }

        internal void OnColumnWidthChanged(GridEXColumn c)
        {
            int i = shownColumns.IndexOf(c);
            if (i >= 0 && i < dgv.ColumnCount && dgv.Columns[i].Width != c.Width) dgv.Columns[i].Width = Math.Max(c.Width, 5);
        }

        internal void InvalidateRows() { formattedRows.Clear(); if (IsHandleCreated) dgv.Invalidate(); }

        /// <summary>Re-reads the bound list and rebuilds the rows shown (keeps the current record).</summary>
        public void Refetch() { dirty = true; EnsureRows(); }
        public override void Refresh() { Refetch(); base.Refresh(); }
        void RefreshView() { RebuildColumns(); dirty = true; EnsureRows(); }

        internal void EnsureRows()
        {
            if (!dirty) return;
            dirty = false;
            object currentKey = null;
            var cur = currentIndex >= 0 && currentIndex < viewRows.Count ? viewRows[currentIndex] : null;
            if (cur != null && cur.item != null) currentKey = KeyOf(cur.item);
            bool curWasNew = cur != null && cur.RowType == RowType.NewRecord;
            bool curWasGroup = cur != null && cur.RowType == RowType.GroupHeader;
            var curGroupCaption = curWasGroup ? cur.GroupCaption : null;

            viewRows.Clear();
            formattedRows.Clear();
            var records = new List<GridEXRow>();
            var seen = new HashSet<object>();
            GridEXRow pending = null;
            if (list != null)
            {
                for (int i = 0; i < list.Count; i++)
                {
                    object item;
                    try { item = list[i]; } catch (Exception) { continue; }
                    var key = KeyOf(item);
                    seen.Add(key);
                    GridEXRow r;
                    if (!rowCache.TryGetValue(key, out r) || !ReferenceEquals(r.item, item) && !(item is DataRowView))
                    {
                        r = new GridEXRow(this, rootTable, item, RowType.Record);
                        rowCache[key] = r;
                    }
                    else if (!ReferenceEquals(r.item, item)) { var old = r; r = new GridEXRow(this, rootTable, item, RowType.Record); CopyRowState(old, r); rowCache[key] = r; }
                    r.DataIndex = i; r.RowIndex = -1; r.Parent = null; r.IndentLevel = 0;
                    if (pendingNewItem != null && ReferenceEquals(KeyOf(pendingNewItem), key)) { pending = r; continue; }
                    records.Add(r);
                }
                foreach (var k in rowCache.Keys.Where(k => !seen.Contains(k)).ToList()) rowCache.Remove(k);
            }
            // filter
            var f = rootTable.FilterCondition;
            if (f != null && !f.IsEmpty) records = records.Where(r => f.Evaluate(r)).ToList();
            // sort: group columns first, then sort keys
            var keys = new List<KeyValuePair<GridEXColumn, SortOrder>>();
            foreach (var g in rootTable.Groups) if (g.Column != null) keys.Add(new KeyValuePair<GridEXColumn, SortOrder>(g.Column, g.SortOrder));
            foreach (var k in rootTable.SortKeys) if (k.Column != null) keys.Add(new KeyValuePair<GridEXColumn, SortOrder>(k.Column, k.SortOrder));
            if (keys.Count > 0)
            {
                var arr = records.Select((r, i) => new { r, i }).ToList();
                arr.Sort((a, b) =>
                {
                    foreach (var k in keys)
                    {
                        int c = CompareForSort(a.r, b.r, k.Key);
                        if (c != 0) return k.Value == SortOrder.Descending ? -c : c;
                    }
                    return a.i.CompareTo(b.i);
                });
                records = arr.Select(x => x.r).ToList();
            }
            filteredRecords = records;
            // groups
            if (rootTable.Groups.Count > 0) AddGrouped(records, 0, null, 0);
            else viewRows.AddRange(records);
            if (pending != null) viewRows.Add(pending);
            newRecordRow = null;
            if (CanAddNew)
            {
                newRecordRow = new GridEXRow(this, rootTable, null, RowType.NewRecord);
                viewRows.Add(newRecordRow);
            }
            totalRowRow = null;
            if (ShowsTotalRow)
            {
                totalRowRow = new GridEXRow(this, rootTable, null, RowType.TotalRow);
                viewRows.Add(totalRowRow);
            }
            for (int i = 0; i < viewRows.Count; i++) viewRows[i].RowIndex = i;
            foreach (var r in records) LoadingRow?.Invoke(this, new RowLoadEventArgs(r));

            // restore the current row
            int idx = -1;
            if (currentKey != null) { GridEXRow r; if (rowCache.TryGetValue(currentKey, out r) && r.RowIndex >= 0) idx = r.RowIndex; }
            else if (curWasNew && newRecordRow != null) idx = newRecordRow.RowIndex;
            else if (curWasGroup) idx = viewRows.FindIndex(r => r.RowType == RowType.GroupHeader && r.GroupCaption == curGroupCaption);
            if (idx < 0 && cm != null && cm.Position >= 0 && cm.Position < cm.Count)
            {
                GridEXRow r; if (rowCache.TryGetValue(KeyOf(cm.List[cm.Position]), out r) && r.RowIndex >= 0) idx = r.RowIndex;
            }
            if (idx < 0 && viewRows.Count > 0 && viewRows[0].RowType != RowType.NewRecord && viewRows[0].RowType != RowType.TotalRow) idx = 0;
            currentIndex = idx;
            SyncGrid();
            // RowCount is bindable (Filters binds its buttons' Enabled to it): tell when it changed.
            int rowCount = viewRows.Count(r => r.RowType != RowType.TotalRow);
            if (rowCount != lastRowCount) { lastRowCount = rowCount; RowCountChanged?.Invoke(this, EventArgs.Empty); }
        }
        int lastRowCount;
        public event EventHandler RowCountChanged;

        static void CopyRowState(GridEXRow from, GridEXRow to)
        {
            to.IsCheckedSilently = from.IsCheckedSilently;
            to.RowStyle = from.RowStyle;
        }

        List<GridEXRow> filteredRecords = new List<GridEXRow>();
        GridEXRow newRecordRow, totalRowRow;

        void AddGrouped(List<GridEXRow> records, int level, GridEXRow parent, int indent)
        {
            var g = rootTable.Groups[level];
            int i = 0;
            while (i < records.Count)
            {
                var v = GroupValueOf(records[i], g);
                int j = i;
                var members = new List<GridEXRow>();
                while (j < records.Count && CompareGroupValues(GroupValueOf(records[j], g), v) == 0) { members.Add(records[j]); j++; }
                var h = new GridEXRow(this, rootTable, null, RowType.GroupHeader) { group = g, groupValue = v, Parent = parent, IndentLevel = indent };
                var text = g.Column.GetDisplayText(v);
                h.GroupCaption = (g.Column.Caption ?? g.Column.Key) + ": " + text;
                string ck = (parent?.GroupCaption ?? "") + "/" + h.GroupCaption;
                bool expanded = !collapsedGroups.Contains(ck);
                h.SetExpandedSilently(expanded);
                h.groupKey = ck;
                viewRows.Add(h);
                if (level + 1 < rootTable.Groups.Count)
                {
                    int before = viewRows.Count;
                    if (expanded) AddGrouped(members, level + 1, h, indent + 1);
                    h.groupChildren = members;
                }
                else
                {
                    h.groupChildren = members;
                    foreach (var m in members) { m.Parent = h; m.IndentLevel = indent + 1; }
                    if (expanded) viewRows.AddRange(members);
                }
                i = j;
            }
        }
        internal readonly HashSet<string> collapsedGroups = new HashSet<string>();

        object GroupValueOf(GridEXRow r, GridEXGroup g)
        {
            var v = r.GetCellValue(g.Column);
            var gi = g.GroupInterval != GroupInterval.Default ? g.GroupInterval : g.Column.DefaultGroupInterval;
            if (v is DateTime d)
            {
                if (gi == GroupInterval.Date) return d.Date;
                if (gi == GroupInterval.DateMonth) return new DateTime(d.Year, d.Month, 1);
                if (gi == GroupInterval.DateYear) return new DateTime(d.Year, 1, 1);
            }
            if (gi == GroupInterval.Text) return g.Column.GetDisplayText(v);
            if (gi == GroupInterval.Alphabetical) { var s = g.Column.GetDisplayText(v); return s.Length > 0 ? s.Substring(0, 1).ToUpperInvariant() : ""; }
            return v;
        }

        static int CompareGroupValues(object a, object b) { return DataAccess.ValuesEqual(a, b) ? 0 : DataAccess.CompareValues(a, b); }

        int CompareForSort(GridEXRow a, GridEXRow b, GridEXColumn col)
        {
            var va = a.GetCellValue(col); var vb = b.GetCellValue(col);
            if (col.CompareTarget == ColumnCompareTarget.Text || ((col.HasValueList || col.DropDown != null) && col.CompareTarget == ColumnCompareTarget.Default))
                return string.Compare(col.GetDisplayText(va), col.GetDisplayText(vb), StringComparison.CurrentCultureIgnoreCase);
            return DataAccess.CompareValues(va, vb);
        }
        #endregion

        #region Rows and current row
        /// <summary>Rows shown (records, group headers, new-record and total rows), in display order.</summary>
        internal List<GridEXRow> ViewRows { get { EnsureRows(); return viewRows; } }

        /// <summary>Number of rows shown, the new-record row included (callers take RowCount - 2 as the last record), the total row not.</summary>
        public int RowCount { get { EnsureRows(); return viewRows.Count(r => r.RowType != RowType.TotalRow); } }

        /// <summary>Number of records that pass the filter.</summary>
        public int RecordCount { get { EnsureRows(); return filteredRecords.Count; } }

        /// <summary>Position of the current row among the rows shown (-1: none).</summary>
        public int Row
        {
            get { EnsureRows(); return currentIndex; }
            set { EnsureRows(); SetCurrentIndex(value, true); }
        }

        public int CurrentRowIndex { get { return Row; } }

        public GridEXRow CurrentRow { get { return GetRow(); } set { MoveTo(value); } }

        public GridEXColumn CurrentColumn
        {
            get { var c = dgv.CurrentCell; return c != null && c.ColumnIndex >= 0 && c.ColumnIndex < shownColumns.Count ? shownColumns[c.ColumnIndex] : null; }
            set { if (value != null) SetCurrentColumn(value); }
        }

        public GridEXRow GetRow() { EnsureRows(); return currentIndex >= 0 && currentIndex < viewRows.Count ? viewRows[currentIndex] : null; }
        public GridEXRow GetRow(int position) { EnsureRows(); return position >= 0 && position < viewRows.Count ? viewRows[position] : null; }
        /// <summary>The row of a bound item (DataRowView/DataRow or object), or null when it is not shown.</summary>
        public GridEXRow GetRow(object dataItem)
        {
            if (dataItem is int i) return GetRow(i);
            EnsureRows(); GridEXRow r; return dataItem != null && rowCache.TryGetValue(KeyOf(dataItem), out r) ? r : null;
        }
        /// <summary>All records that pass the filter, in display order.</summary>
        public GridEXRow[] GetRows() { EnsureRows(); return filteredRecords.ToArray(); }
        public GridEXRow[] GetDataRows() { return GetRows(); }
        public GridEXRow[] GetCheckedRows() { EnsureRows(); return filteredRecords.Where(r => r.IsChecked).ToArray(); }
        public void CheckAllRecords() { foreach (var r in GetRows()) r.IsChecked = true; }
        public void UnCheckAllRecords() { foreach (var r in GetRows()) r.IsChecked = false; }
        public int GetRowCount() { return RowCount; }
        public GridEXRow GetNewRecordRow() { EnsureRows(); return newRecordRow; }
        public GridEXRow GetTotalRow() { EnsureRows(); return totalRowRow; }

        internal void SetCurrentIndex(int index, bool moveCurrency)
        {
            if (index < -1) index = -1;
            if (index >= viewRows.Count) index = viewRows.Count - 1;
            bool changed = index != currentIndex;
            if (changed && editingRow != null && (index < 0 || viewRows[index] != editingRow)) CommitPendingEdit();
            currentIndex = index;
            var r = GetRow();
            if (moveCurrency && r != null && r.RowType == RowType.Record && cm != null && r.DataIndex >= 0 && r.DataIndex < cm.Count && cm.Position != r.DataIndex)
            {
                syncing = true;
                try { cm.Position = r.DataIndex; } finally { syncing = false; }
            }
            SyncGridCurrent();
            if (changed)
            {
                OnCurrentRowChanged();
            }
        }

        void OnCurrentRowChanged()
        {
            CurrentCellChanged?.Invoke(this, EventArgs.Empty);
            SelectionChanged?.Invoke(this, EventArgs.Empty);
        }

        public bool MoveFirst() { EnsureRows(); return MoveToIndex(0); }
        public bool MoveLast() { EnsureRows(); int i = viewRows.FindLastIndex(r => r.RowType != RowType.NewRecord && r.RowType != RowType.TotalRow); return MoveToIndex(i); }
        public bool MoveNext() { EnsureRows(); return currentIndex + 1 < viewRows.Count && viewRows[currentIndex + 1].RowType != RowType.TotalRow && viewRows[currentIndex + 1].RowType != RowType.NewRecord && MoveToIndex(currentIndex + 1); }
        public bool MovePrevious() { EnsureRows(); return currentIndex > 0 && MoveToIndex(currentIndex - 1); }
        public bool MoveTo(GridEXRow row) { EnsureRows(); return row != null && MoveToIndex(viewRows.IndexOf(row)); }
        public bool MoveTo(int position) { return MoveToIndex(position); }
        public bool MoveToRowIndex(int index) { return MoveToIndex(index); }
        public bool MoveToNewRecord() { EnsureRows(); return newRecordRow != null && MoveToIndex(newRecordRow.RowIndex); }
        bool MoveToIndex(int i) { EnsureRows(); if (i < 0 || i >= viewRows.Count) return false; SetCurrentIndex(i, true); return true; }

        public void EnsureVisible() { EnsureVisible(currentIndex); }
        public void EnsureVisible(int rowIndex)
        {
            if (rowIndex < 0 || rowIndex >= dgv.RowCount) return;
            try { if (!dgv.Rows[rowIndex].Displayed) dgv.FirstDisplayedScrollingRowIndex = rowIndex; } catch (Exception) { }
        }

        /// <summary>Value of a cell of the current row.</summary>
        public object GetValue(string columnKey) { return GetValue(RequireColumn(columnKey)); }
        public object GetValue(int columnIndex) { return GetValue(rootTable.Columns[columnIndex]); }
        public object GetValue(GridEXColumn column) { var r = GetRow(); return r == null ? null : r.GetCellValue(column); }
        public void SetValue(string columnKey, object value) { SetValue(RequireColumn(columnKey), value); }
        public void SetValue(int columnIndex, object value) { SetValue(rootTable.Columns[columnIndex], value); }
        public void SetValue(GridEXColumn column, object value)
        {
            var r = GetRow();
            if (r == null) throw new InvalidOperationException("There is no current row.");
            WriteCell(r, column, value, false);
        }

        GridEXColumn RequireColumn(string key)
        {
            var c = rootTable.Columns[key];
            if (c == null) throw new ArgumentException("Column '" + key + "' does not exist.");
            return c;
        }

        /// <summary>Moves to the first row after the current one (or from the start) whose column value matches.</summary>
        public bool Find(GridEXColumn column, ConditionOperator conditionOperator, object value1, object value2, int startRow, int direction)
        {
            EnsureRows();
            if (column == null) return false;
            int n = viewRows.Count;
            int step = direction < 0 ? -1 : 1;
            int i = startRow < 0 ? (step > 0 ? 0 : n - 1) : startRow;
            for (; i >= 0 && i < n; i += step)
            {
                var r = viewRows[i];
                if (r.RowType != RowType.Record) continue;
                var v = r.GetCellValue(column);
                bool ok = GridEXConditions.Compare(v, conditionOperator, value1, value2)
                    || ((column.HasValueList || column.DropDown != null) && GridEXConditions.Compare(column.GetDisplayText(v), conditionOperator, value1 is string ? value1 : Convert.ToString(value1), value2));
                if (ok) { SetCurrentIndex(i, true); EnsureVisible(i); return true; }
            }
            return false;
        }
        public bool Find(GridEXColumn column, ConditionOperator conditionOperator, object value1, int startRow, int direction) { return Find(column, conditionOperator, value1, null, startRow, direction); }
        public bool Find(GridEXFilterCondition condition, int startRow, int direction)
        {
            EnsureRows();
            int n = viewRows.Count; int step = direction < 0 ? -1 : 1;
            for (int i = startRow < 0 ? (step > 0 ? 0 : n - 1) : startRow; i >= 0 && i < n; i += step)
                if (viewRows[i].RowType == RowType.Record && condition.Evaluate(viewRows[i])) { SetCurrentIndex(i, true); EnsureVisible(i); return true; }
            return false;
        }
        /// <summary>Selects every record matching the condition and returns how many there are (the first becomes current).</summary>
        public int FindAll(GridEXColumn column, ConditionOperator conditionOperator, object value1) { return FindAll(column, conditionOperator, value1, null); }
        public int FindAll(GridEXColumn column, ConditionOperator conditionOperator, object value1, object value2)
        {
            EnsureRows();
            return SelectFound(filteredRecords.Where(r => GridEXConditions.Compare(r.GetCellValue(column), conditionOperator, value1, value2)).ToList());
        }
        public int FindAll(GridEXFilterCondition condition) { EnsureRows(); return SelectFound(filteredRecords.Where(r => condition == null || condition.Evaluate(r)).ToList()); }
        int SelectFound(List<GridEXRow> found)
        {
            if (found.Count == 0) return 0;
            SetCurrentIndex(found[0].RowIndex, true);
            dgv.syncing = true;
            try
            {
                dgv.ClearSelection();
                foreach (var r in found) if (r.RowIndex >= 0 && r.RowIndex < dgv.RowCount) dgv.Rows[r.RowIndex].Selected = true;
            }
            catch (Exception) { }
            finally { dgv.syncing = false; }
            EnsureVisible(found[0].RowIndex);
            SelectionChanged?.Invoke(this, EventArgs.Empty);
            return found.Count;
        }

        /// <summary>Aggregate of a column over the records that pass the filter.</summary>
        public object GetTotal(GridEXColumn column, AggregateFunction function)
        {
            EnsureRows();
            return Aggregate(filteredRecords, column, function);
        }
        public object GetTotal(GridEXColumn column, AggregateFunction function, GridEXFilterCondition condition)
        {
            EnsureRows();
            return Aggregate(filteredRecords.Where(r => condition == null || condition.Evaluate(r)), column, function);
        }

        internal static object Aggregate(IEnumerable<GridEXRow> rows, GridEXColumn column, AggregateFunction function)
        {
            if (column == null) return null;
            var vals = rows.Select(r => r.GetCellValue(column)).Where(v => v != null && !(v is DBNull)).ToList();
            switch (function)
            {
                case AggregateFunction.Count: return rows.Count();
                case AggregateFunction.ValueCount: return vals.Count;
                case AggregateFunction.Sum: { decimal s = 0; foreach (var v in vals) s += ToDec(v); return s; }
                case AggregateFunction.Average: { if (vals.Count == 0) return DBNull.Value; decimal s = 0; foreach (var v in vals) s += ToDec(v); return s / vals.Count; }
                case AggregateFunction.Min: return vals.Count == 0 ? (object)DBNull.Value : vals.OrderBy(v => v, Comparer<object>.Create(DataAccess.CompareValues)).First();
                case AggregateFunction.Max: return vals.Count == 0 ? (object)DBNull.Value : vals.OrderBy(v => v, Comparer<object>.Create(DataAccess.CompareValues)).Last();
            }
            return null;
        }
        static decimal ToDec(object v) { try { return Convert.ToDecimal(v, CultureInfo.CurrentCulture); } catch (Exception) { return 0; } }
        #endregion

        #region Selection
        public GridEXSelectedItemCollection SelectedItems
        {
            get
            {
                EnsureRows();
                var rows = new List<GridEXRow>();
                foreach (DataGridViewRow r in dgv.SelectedRows) if (r.Index >= 0 && r.Index < viewRows.Count) rows.Add(viewRows[r.Index]);
                if (rows.Count == 0) { var c = GetRow(); if (c != null) rows.Add(c); }
                rows.Sort((a, b) => a.RowIndex.CompareTo(b.RowIndex));
                return new GridEXSelectedItemCollection(this, rows);
            }
        }
        internal bool IsRowSelected(GridEXRow row)
        {
            if (row.RowIndex < 0 || row.RowIndex >= dgv.RowCount) return false;
            if (dgv.SelectedRows.Count == 0) return row.RowIndex == currentIndex;
            return dgv.Rows[row.RowIndex].Selected;
        }
        internal void SetRowSelected(GridEXRow row, bool value)
        {
            if (row.RowIndex >= 0 && row.RowIndex < dgv.RowCount) dgv.Rows[row.RowIndex].Selected = value;
            SelectionChanged?.Invoke(this, EventArgs.Empty);
        }
        public void SelectAll() { dgv.SelectAll(); }
        public void ClearSelection() { dgv.ClearSelection(); }
        internal void OnRowCheckChanged(GridEXRow row) { InvalidateRows(); RowCheckStateChanged?.Invoke(this, new RowCheckStateChangeEventArgs(row)); }
        #endregion

        #region Editing
        internal object GetNewRowValue(GridEXColumn c) { object v; return newRowValues.TryGetValue(c, out v) ? v : c.DefaultValue; }
        internal void SetNewRowValue(GridEXColumn c, object value) { newRowValues[c] = value; }
        internal object GetUnboundValue(GridEXRow r, GridEXColumn c)
        {
            Dictionary<GridEXColumn, object> d; object v;
            return r.item != null && unboundValues.TryGetValue(KeyOf(r.item), out d) && d.TryGetValue(c, out v) ? v : null;
        }
        internal void SetUnboundValue(GridEXRow r, GridEXColumn c, object value)
        {
            if (r.item == null) return;
            Dictionary<GridEXColumn, object> d;
            if (!unboundValues.TryGetValue(KeyOf(r.item), out d)) unboundValues[KeyOf(r.item)] = d = new Dictionary<GridEXColumn, object>();
            d[c] = value;
        }

        int cellUpdatedDepth;

        /// <summary>Writes a cell as an edit by the user does: UpdatingCell, the value, CellUpdated; the row commit follows UpdateMode.</summary>
        internal bool WriteCell(GridEXRow r, GridEXColumn column, object value, bool userEdit)
        {
            if (r == null || column == null) return false;
            if (r.RowType == RowType.NewRecord)
            {
                r = AddNewRecord();
                if (r == null) return false;
            }
            if (r.RowType != RowType.Record) return false;
            var old = r.GetCellValue(column);
            if (userEdit)
            {
                var uc = new UpdatingCellEventArgs(column, old, value);
                UpdatingCell?.Invoke(this, uc);
                if (uc.Cancel) return false;
                value = uc.Value;
            }
            if (editingRow != r)
            {
                CommitPendingEdit();
                editingRow = r;
                r.BeginEdit();
            }
            if (value is string s && column.Type != null && column.Type != typeof(string) && s.Length == 0) value = DBNull.Value;
            r.SetCellValue(column, value);
            r.Cells[column].DataChanged = true;
            // A value the program writes from its own CellUpdated handler raises no further CellUpdated (as in the
            // real grid, where only an edit made in the grid does); handlers that rewrite cells would recurse.
            if (cellUpdatedDepth == 0)
            {
                cellUpdatedDepth++;
                try
                {
                    CellUpdated?.Invoke(this, new ColumnActionEventArgs(column));
                    CellValueChanged?.Invoke(this, new ColumnActionEventArgs(column));
                }
                finally { cellUpdatedDepth--; }
            }
            if (UpdateMode == UpdateMode.CellUpdate && pendingNewItem == null) CommitPendingEdit();
            InvalidateRows();
            return true;
        }

        GridEXRow AddNewRecord()
        {
            if (bindingList == null || !bindingList.AllowNew) return null;
            var gn = new GetNewRowEventArgs(rootTable);
            GetNewRow?.Invoke(this, gn);
            object item;
            syncing = true;
            try
            {
                if (gn.NewRow != null) { list.Add(gn.NewRow); item = gn.NewRow; }
                else item = bindingList.AddNew();
            }
            finally { syncing = false; }
            pendingNewItem = item;
            foreach (var c in rootTable.Columns)
            {
                object v;
                if (newRowValues.TryGetValue(c, out v) || (v = c.DefaultValue) != null)
                    try { if (c.Bound && !string.IsNullOrEmpty(c.DataMember)) DataAccess.SetValue(item, c.DataMember, v); } catch (Exception) { }
            }
            newRowValues.Clear();
            dirty = true; EnsureRows();
            GridEXRow row; rowCache.TryGetValue(KeyOf(item), out row);
            if (row != null)
            {
                editingRow = row;
                currentIndex = row.RowIndex;
                if (cm != null && row.DataIndex >= 0 && row.DataIndex < cm.Count) { syncing = true; try { cm.Position = row.DataIndex; } finally { syncing = false; } }
                SyncGridCurrent();
            }
            return row;
        }

        /// <summary>Commits the pending edit of the current record (UpdatingRecord/AddingRecord, then RecordUpdated/RecordAdded).</summary>
        public bool UpdateData() { return CommitPendingEdit(); }

        internal bool CommitPendingEdit()
        {
            if (dgv.IsCurrentCellInEditMode) { try { dgv.EndEdit(); } catch (Exception) { } }
            if (customEdit != null) FinishCustomEdit(true);
            var r = editingRow;
            if (r == null) return true;
            bool isNew = pendingNewItem != null && ReferenceEquals(KeyOf(pendingNewItem), KeyOf(r.item));
            var ce = new CancelEventArgs();
            if (isNew) AddingRecord?.Invoke(this, ce); else UpdatingRecord?.Invoke(this, ce);
            if (ce.Cancel)
            {
                if (isNew) { editingRow = null; pendingNewItem = null; r.CancelEdit(); dirty = true; EnsureRows(); }
                return false;
            }
            editingRow = null;
            pendingNewItem = null;
            syncing = true;
            try { r.EndEdit(); if (cm != null && isNew) { try { cm.EndCurrentEdit(); } catch (Exception) { } } }
            finally { syncing = false; }
            foreach (var c in r.Cells) c.DataChanged = false;
            if (isNew) RecordAdded?.Invoke(this, EventArgs.Empty); else RecordUpdated?.Invoke(this, EventArgs.Empty);
            dirty = true; EnsureRows();
            return true;
        }

        public void CancelCurrentEdit()
        {
            if (dgv.IsCurrentCellInEditMode) dgv.CancelEdit();
            if (editingRow != null) { var r = editingRow; editingRow = null; r.CancelEdit(); pendingNewItem = null; dirty = true; EnsureRows(); }
        }

        /// <summary>Deletes the selected records (DeletingRecords may cancel; RecordsDeleted follows).</summary>
        public void Delete()
        {
            var rows = SelectedItems.Cast<GridEXSelectedItem>().Select(s => s.GetRow()).Where(r => r.RowType == RowType.Record).ToList();
            DeleteRows(rows);
        }
        internal void DeleteRow(GridEXRow row) { DeleteRows(new List<GridEXRow> { row }); }
        void DeleteRows(List<GridEXRow> rows)
        {
            if (rows.Count == 0) return;
            var ce = new CancelEventArgs();
            DeletingRecords?.Invoke(this, ce);
            if (ce.Cancel) return;
            if (editingRow != null && rows.Contains(editingRow)) { editingRow = null; pendingNewItem = null; }
            foreach (var r in rows)
            {
                if (r.item is DataRowView drv) drv.Delete();
                else if (list != null) { int i = list.IndexOf(r.item); if (i >= 0) list.RemoveAt(i); }
            }
            dirty = true; EnsureRows();
            RecordsDeleted?.Invoke(this, EventArgs.Empty);
        }

        internal void AutoSizeColumn(GridEXColumn c)
        {
            int i = shownColumns.IndexOf(c);
            if (i >= 0 && i < dgv.ColumnCount)
            {
                try { dgv.AutoResizeColumn(i, DataGridViewAutoSizeColumnMode.AllCells); c.WidthSilently = dgv.Columns[i].Width; } catch (Exception) { }
            }
        }
        public void AutoSizeColumns() { foreach (var c in shownColumns.ToList()) AutoSizeColumn(c); }
        #endregion

        #region Custom edit
        sealed class CustomEditState { public GridEXRow Row; public GridEXColumn Column; public Control Control; public Control OldParent; public Rectangle OldBounds; public DockStyle OldDock; public bool OldVisible; public Panel Host; public object Value; }
        CustomEditState customEdit;

        /// <summary>Starts the program's own editor for an EditType.Custom cell (InitCustomEdit supplies the control).</summary>
        internal void StartCustomEdit(string editChar)
        {
            if (customEdit != null || !CanEdit) return;
            var row = GetRow(); var col = CurrentColumn;
            if (row == null || col == null || (row.RowType != RowType.Record && row.RowType != RowType.NewRecord)) return;
            var value = row.GetCellValue(col);
            var e = new InitCustomEditEventArgs(row, col, value, editChar ?? "");
            InitCustomEdit?.Invoke(this, e);
            if (e.Cancel || e.EditControl == null) return;
            var ctl = e.EditControl;
            var st = new CustomEditState { Row = row, Column = col, Control = ctl, OldParent = ctl.Parent, OldBounds = ctl.Bounds, OldDock = ctl.Dock, OldVisible = ctl.Visible, Value = value };
            customEdit = st;
            var host = new Panel();
            st.Host = host;
            Rectangle rect = Rectangle.Empty;
            int ci = shownColumns.IndexOf(col);
            try { if (ci >= 0 && currentIndex >= 0) rect = dgv.GetCellDisplayRectangle(ci, currentIndex, false); } catch (Exception) { }
            if (rect.IsEmpty) rect = new Rectangle(0, 0, Math.Max(col.Width, 60), 20);
            host.Bounds = rect;
            dgv.Controls.Add(host);
            ctl.Parent = host;
            ctl.Visible = true;
            ctl.Dock = DockStyle.Fill;
            host.Visible = true;
            HookCustomControl(ctl, true);
            ctl.Focus();
            if (!string.IsNullOrEmpty(editChar) && ctl.Controls.Count > 0 && ctl.Controls[0] is TextBoxBase tb) { tb.Focus(); tb.SelectionStart = tb.TextLength; }
        }

        void HookCustomControl(Control c, bool hook)
        {
            if (hook) { c.KeyDown += CustomControl_KeyDown; } else { c.KeyDown -= CustomControl_KeyDown; }
            foreach (Control ch in c.Controls) HookCustomControl(ch, hook);
            if (c == customEdit?.Control) { if (hook) c.Leave += CustomControl_Leave; else c.Leave -= CustomControl_Leave; }
        }

        void CustomControl_Leave(object sender, EventArgs e) { if (customEdit != null && !inEndCustom) BeginInvokeSafe(() => FinishCustomEdit(true)); }
        void CustomControl_KeyDown(object sender, KeyEventArgs e)
        {
            if (customEdit == null) return;
            if (e.KeyCode == Keys.Enter || e.KeyCode == Keys.Tab) { e.Handled = true; FinishCustomEdit(true); dgv.Focus(); if (e.KeyCode == Keys.Tab || EnterKeyBehavior == EnterKeyBehavior.NextCell) dgv.MoveToNextCell(); }
            else if (e.KeyCode == Keys.Escape) { e.Handled = true; FinishCustomEdit(false); dgv.Focus(); }
        }

        void BeginInvokeSafe(Action a) { if (IsHandleCreated) BeginInvoke(a); else a(); }

        bool inEndCustom;
        internal void FinishCustomEdit(bool commit)
        {
            var st = customEdit;
            if (st == null || inEndCustom) return;
            inEndCustom = true;
            try
            {
                customEdit = null;
                if (commit)
                {
                    var e = new EndCustomEditEventArgs(st.Row, st.Column, st.Value, st.Control);
                    EndCustomEdit?.Invoke(this, e);
                    if (e.DataChanged && !e.Cancel) WriteCell(st.Row, st.Column, e.Value, true);
                }
                HookCustomControl(st.Control, false);
                st.Control.Parent = st.OldParent;
                st.Control.Dock = st.OldDock;
                st.Control.Bounds = st.OldBounds;
                st.Control.Visible = st.OldVisible;
                dgv.Controls.Remove(st.Host);
                st.Host.Dispose();
                InvalidateRows();
            }
            finally { inEndCustom = false; }
        }
        #endregion

        #region Layouts
        public GridEXLayout CurrentLayout
        {
            get { return currentLayout; }
            set
            {
                if (value != null && !Layouts.Contains(value)) Layouts.Add(value);
                currentLayout = value;
                if (value != null) LoadLayout(value);
                CurrentLayoutChanged?.Invoke(this, EventArgs.Empty);
            }
        }
        internal void ClearCurrentLayout() { currentLayout = null; }

        /// <summary>The grid's present settings as a new layout (same key as the current layout).</summary>
        public GridEXLayout GetLayout()
        {
            return new GridEXLayout { Key = currentLayout?.Key, Description = currentLayout?.Description, LayoutString = GetLayoutString(), Owner = this };
        }
        internal string GetLayoutString() { return LayoutSerializer.Write(this); }

        public void LoadLayout(GridEXLayout layout)
        {
            if (layout == null) return;
            // a layout bound to a list re-binds the grid; a name (string) only tags the layout
            if ((layout.DataSource is IList || layout.DataSource is IListSource) && !ReferenceEquals(layout.DataSource, dataSource)) SetDataBinding(layout.DataSource, layout.DataMember ?? dataMember);
            LayoutSerializer.Apply(this, layout.LayoutString);
            if (list != null && rootTable != null) foreach (var c in rootTable.Columns) if (c.Type == null && !string.IsNullOrEmpty(c.DataMember)) c.Type = DataAccess.GetMemberType(list, c.DataMember);
            LayoutLoad?.Invoke(this, EventArgs.Empty);
        }
        public void LoadLayoutFile(Stream stream) { LoadLayout(GridEXLayout.FromStream(stream)); }
        public void SaveLayoutFile(Stream stream) { GetLayout().Save(stream); }
        #endregion

        #region Inner grid plumbing
        internal void RebuildColumns()
        {
            if (initCount > 0 || structureUpdate > 0 || rebuildingColumns) return;
            rebuildingColumns = true;
            try
            {
                if (dgv.IsCurrentCellInEditMode) { try { dgv.CancelEdit(); } catch (Exception) { } }
                dgv.RowCount = 0;
                dgv.Columns.Clear();
                shownColumns.Clear();
                foreach (var c in rootTable.Columns.Ordered())
                {
                    if (!c.Visible) continue;
                    DataGridViewColumn dc;
                    bool check = c.ActAsSelector || c.ColumnType == ColumnType.CheckBox || c.EditType == EditType.CheckBox;
                    if (check) dc = new DataGridViewCheckBoxColumn { ThreeState = false };
                    else if (UsesList(c) && c.EditType != EditType.NoEdit && c.EditType != EditType.Custom)
                        dc = new DataGridViewComboBoxColumn { DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing, FlatStyle = FlatStyle.Flat };
                    else dc = new DataGridViewTextBoxColumn();
                    dc.Name = c.Key; dc.HeaderText = c.Caption ?? c.Key; dc.Width = Math.Max(c.Width, 5);
                    dc.SortMode = DataGridViewColumnSortMode.Programmatic;
                    dc.ReadOnly = c.EditType == EditType.NoEdit || (!c.Bound && !c.ActAsSelector) && false;
                    dc.DefaultCellStyle.Alignment = ToAlign(c.TextAlignment);
                    dc.HeaderCell.Style.Alignment = ToAlign(c.HeaderAlignment);
                    if (!check && !string.IsNullOrEmpty(c.FormatString)) dc.DefaultCellStyle.Format = c.FormatString;
                    dc.Tag = c;
                    dgv.Columns.Add(dc);
                    shownColumns.Add(c);
                }
            }
            finally { rebuildingColumns = false; }
            dirty = true;
        }

        static bool UsesList(GridEXColumn c) { return (c.HasValueList && c.ValueList.Count > 0) || c.DropDown != null; }

        static DataGridViewContentAlignment ToAlign(TextAlignment a)
        {
            switch (a)
            {
                case TextAlignment.Far: return DataGridViewContentAlignment.MiddleRight;
                case TextAlignment.Center: return DataGridViewContentAlignment.MiddleCenter;
                case TextAlignment.Near: return DataGridViewContentAlignment.MiddleLeft;
                default: return DataGridViewContentAlignment.NotSet;
            }
        }

        void SyncGrid()
        {
            if (rebuildingColumns) return;
            if (shownColumns.Count == 0 && rootTable.Columns.Count > 0) RebuildColumns();
            dgv.syncing = true;
            try
            {
                if (dgv.IsCurrentCellInEditMode) { try { dgv.CancelEdit(); } catch (Exception) { } }
                if (dgv.ColumnCount == 0) { dgv.RowCount = 0; }
                else
                {
                    if (dgv.RowCount != viewRows.Count)
                    {
                        if (viewRows.Count == 0) dgv.Rows.Clear(); else dgv.RowCount = viewRows.Count;
                    }
                    // refresh combo items for list columns
                    for (int i = 0; i < shownColumns.Count; i++)
                        if (dgv.Columns[i] is DataGridViewComboBoxColumn cc) FillComboItems(cc, shownColumns[i]);
                }
                dgv.Invalidate();
            }
            finally { dgv.syncing = false; }
            SyncGridCurrent();
        }

        static void FillComboItems(DataGridViewComboBoxColumn cc, GridEXColumn c)
        {
            var texts = new List<string> { "" };
            if (c.HasValueList && c.ValueList.Count > 0) texts.AddRange(c.ValueList.Select(v => v.Text ?? ""));
            else if (c.DropDown != null)
            {
                var l = c.DropDown.GetList();
                var dm = string.IsNullOrEmpty(c.DropDown.DisplayMember) ? c.DropDown.ValueMember : c.DropDown.DisplayMember;
                if (l != null) foreach (var o in l) texts.Add(Convert.ToString(DataAccess.GetValue(o, dm)) ?? "");
            }
            var distinct = texts.Distinct().ToArray();
            if (cc.Items.Count == distinct.Length && cc.Items.Cast<object>().Select(Convert.ToString).SequenceEqual(distinct)) return;
            cc.Items.Clear();
            cc.Items.AddRange(distinct);
        }

        void SyncGridCurrent()
        {
            if (dgv.ColumnCount == 0 || rebuildingColumns) return;
            dgv.syncing = true;
            try
            {
                if (currentIndex >= 0 && currentIndex < dgv.RowCount)
                {
                    int col = dgv.CurrentCell != null && dgv.CurrentCell.ColumnIndex >= 0 ? dgv.CurrentCell.ColumnIndex : FirstVisibleColumn();
                    if (col >= 0 && (dgv.CurrentCell == null || dgv.CurrentCell.RowIndex != currentIndex))
                    {
                        try { dgv.CurrentCell = dgv.Rows[currentIndex].Cells[col]; } catch (Exception) { }
                    }
                    if (currentIndex < dgv.RowCount && (dgv.SelectedRows.Count != 1 || dgv.SelectedRows[0].Index != currentIndex))
                    {
                        try { dgv.ClearSelection(); dgv.Rows[currentIndex].Selected = true; } catch (Exception) { }
                    }
                }
            }
            finally { dgv.syncing = false; }
        }

        int FirstVisibleColumn() { for (int i = 0; i < dgv.ColumnCount; i++) if (dgv.Columns[i].Visible) return i; return -1; }

        void SetCurrentColumn(GridEXColumn column)
        {
            int ci = shownColumns.IndexOf(column);
            if (ci < 0 || currentIndex < 0 || currentIndex >= dgv.RowCount) return;
            try { dgv.CurrentCell = dgv.Rows[currentIndex].Cells[ci]; } catch (Exception) { }
        }

        // Called by the inner grid
        internal object CellValue(int rowIndex, int colIndex, bool forDisplay)
        {
            if (rowIndex < 0 || rowIndex >= viewRows.Count || colIndex < 0 || colIndex >= shownColumns.Count) return null;
            var r = viewRows[rowIndex]; var c = shownColumns[colIndex];
            if (r.RowType == RowType.GroupHeader)
                return colIndex == 0 ? r.GroupCaption + " (" + (r.groupChildren?.Count ?? 0) + ")" : null;
            if (c.ActAsSelector) return r.RowType == RowType.Record && r.IsChecked;
            if (r.RowType == RowType.TotalRow)
            {
                if (c.AggregateFunction == AggregateFunction.None) return null;
                var t = GetTotal(c, c.AggregateFunction);
                var fmt = c.TotalFormatString ?? c.FormatString;
                return t is IFormattable f && !string.IsNullOrEmpty(fmt) ? f.ToString(fmt, null) : Convert.ToString(t);
            }
            var v = r.GetCellValue(c);
            if (dgv.Columns[colIndex] is DataGridViewCheckBoxColumn) return v is bool b ? b : (v != null && !(v is DBNull) && Convert.ToBoolean(v));
            if (UsesList(c)) return c.GetDisplayText(v);
            return v is DBNull ? null : v;
        }

        internal void PushCellValue(int rowIndex, int colIndex, object value)
        {
            if (rowIndex < 0 || rowIndex >= viewRows.Count || colIndex < 0 || colIndex >= shownColumns.Count) return;
            var r = viewRows[rowIndex]; var c = shownColumns[colIndex];
            if (c.ActAsSelector) { if (r.RowType == RowType.Record) r.IsChecked = value is bool b && b; return; }
            if (UsesList(c))
            {
                var text = Convert.ToString(value);
                object v = DBNull.Value;
                if (!string.IsNullOrEmpty(text))
                {
                    if (c.HasValueList && c.ValueList.Count > 0) { var it = c.ValueList.FirstOrDefault(x => x.Text == text); if (it != null) v = it.Value; }
                    else if (c.DropDown != null)
                    {
                        var dm = string.IsNullOrEmpty(c.DropDown.DisplayMember) ? c.DropDown.ValueMember : c.DropDown.DisplayMember;
                        var l = c.DropDown.GetList();
                        if (l != null) foreach (var o in l) if (Convert.ToString(DataAccess.GetValue(o, dm)) == text) { v = c.DropDown.ValueOf(o); var dr = c.DropDown.GetRow(o); if (dr != null) c.DropDown.MoveTo(dr); break; }
                    }
                }
                value = v;
            }
            WriteCell(r, c, value ?? DBNull.Value, true);
        }

        internal bool IsCellReadOnly(int rowIndex, int colIndex)
        {
            if (rowIndex < 0 || rowIndex >= viewRows.Count || colIndex < 0 || colIndex >= shownColumns.Count) return true;
            var r = viewRows[rowIndex]; var c = shownColumns[colIndex];
            if (c.ActAsSelector) return r.RowType != RowType.Record;
            if (!CanEdit && r.RowType != RowType.NewRecord) return true;
            if (r.RowType == RowType.NewRecord) return !CanAddNew || c.EditType == EditType.NoEdit;
            return r.RowType != RowType.Record || c.EditType == EditType.NoEdit || (!c.Bound && c.EditType == EditType.Default);
        }

        internal void FormatCell(DataGridViewCellFormattingEventArgs e)
        {
            if (e.RowIndex < 0 || e.RowIndex >= viewRows.Count || e.ColumnIndex < 0 || e.ColumnIndex >= shownColumns.Count) return;
            var r = viewRows[e.RowIndex]; var c = shownColumns[e.ColumnIndex];
            var st = e.CellStyle;
            if (r.RowType == RowType.GroupHeader)
            {
                // Group headers get a fixed back color and a bold font here; GroupRowFormatStyle
                // and GroupRowVisualStyle are not applied as they are in the Janus grid.
                st.BackColor = Color.FromArgb(221, 231, 238); st.Font = new Font(dgv.Font, FontStyle.Bold);
                st.Alignment = DataGridViewContentAlignment.MiddleLeft;
                st.Padding = new Padding(r.IndentLevel * 12, 0, 0, 0);
                if (e.Value is string) e.FormattingApplied = true;
                return;
            }
            if (r.RowType == RowType.TotalRow || r.RowType == RowType.NewRecord)
            {
                if (r.RowType == RowType.TotalRow) { st.BackColor = Color.FromArgb(235, 235, 235); Apply(st, TotalRowFormatStyle); Apply(st, rootTable.TotalRowFormatStyle); }
                else st.ForeColor = Color.Gray;
                return;
            }
            if (FormattingRow != null && formattedRows.Add(r)) RaiseFormattingRow(r);
            foreach (var fc in rootTable.FormatConditions)
                if ((fc.TargetColumn == null || fc.TargetColumn == c) && fc.Matches(r)) Apply(st, fc.FormatStyle);
            if (r.RowStyle != null) Apply(st, r.RowStyle);
            var cell = r.Cells[c];
            if (cell.HasFormatStyle) Apply(st, cell.FormatStyle);
            if (cell.textOverride != null) { e.Value = cell.textOverride; e.FormattingApplied = true; }
        }

        void Apply(DataGridViewCellStyle st, GridEXFormatStyle fs)
        {
            if (fs == null) return;
            if (!fs.ForeColor.IsEmpty) st.ForeColor = fs.ForeColor;
            if (!fs.BackColor.IsEmpty) st.BackColor = fs.BackColor;
            if (fs.FontBold != TriState.Empty || fs.FontItalic != TriState.Empty || fs.FontStrikeout != TriState.Empty || fs.FontUnderline != TriState.Empty)
            {
                var b = st.Font ?? dgv.Font;
                var style = b.Style;
                if (fs.FontBold == TriState.True) style |= FontStyle.Bold; else if (fs.FontBold == TriState.False) style &= ~FontStyle.Bold;
                if (fs.FontItalic == TriState.True) style |= FontStyle.Italic; else if (fs.FontItalic == TriState.False) style &= ~FontStyle.Italic;
                if (fs.FontStrikeout == TriState.True) style |= FontStyle.Strikeout; else if (fs.FontStrikeout == TriState.False) style &= ~FontStyle.Strikeout;
                if (fs.FontUnderline == TriState.True) style |= FontStyle.Underline; else if (fs.FontUnderline == TriState.False) style &= ~FontStyle.Underline;
                if (style != b.Style) st.Font = new Font(b, style);
            }
            if (fs.TextAlignment != TextAlignment.Default && fs.TextAlignment != TextAlignment.Empty) st.Alignment = ToAlign(fs.TextAlignment);
        }

        internal void OnGridCurrentCellChanged(bool byUser)
        {
            var c = dgv.CurrentCell;
            if (c == null) return;
            if (c.RowIndex != currentIndex && !byUser)
            {
                // the inner grid moved by itself (shown, resized, rows reset): keep the grid's own current row
                if (IsHandleCreated) BeginInvoke((Action)SyncGridCurrent); else SyncGridCurrent();
                return;
            }
            if (c.RowIndex != currentIndex) SetCurrentIndex(c.RowIndex, true);
            else CurrentCellChanged?.Invoke(this, EventArgs.Empty);
        }

        internal void OnGridHeaderClick(int colIndex)
        {
            if (colIndex < 0 || colIndex >= shownColumns.Count) return;
            var c = shownColumns[colIndex];
            ColumnHeaderClick?.Invoke(this, new ColumnActionEventArgs(c));
            if (!AutomaticSort || !c.AllowSort || rootTable.AllowSort == InheritableBoolean.False) return;
            var existing = rootTable.SortKeys.FirstOrDefault(k => k.Column == c);
            BeginStructureUpdate();
            try
            {
                var order = existing != null && existing.SortOrder == SortOrder.Ascending ? SortOrder.Descending : SortOrder.Ascending;
                rootTable.SortKeys.Clear();
                rootTable.SortKeys.Add(new GridEXSortKey(c, order));
            }
            finally { structureUpdate--; }
            dirty = true; EnsureRows();
            for (int i = 0; i < dgv.ColumnCount; i++) dgv.Columns[i].HeaderCell.SortGlyphDirection = System.Windows.Forms.SortOrder.None;
            dgv.Columns[colIndex].HeaderCell.SortGlyphDirection = rootTable.SortKeys[0].SortOrder == SortOrder.Descending ? System.Windows.Forms.SortOrder.Descending : System.Windows.Forms.SortOrder.Ascending;
            SortKeysChanged?.Invoke(this, EventArgs.Empty);
        }

        internal void OnGridCellClick(int rowIndex, int colIndex)
        {
            if (rowIndex < 0 || rowIndex >= viewRows.Count) return;
            var r = viewRows[rowIndex];
            if (r.RowType == RowType.GroupHeader && colIndex <= 0) { ToggleGroup(r); return; }
            if (colIndex >= 0 && colIndex < shownColumns.Count)
            {
                var c = shownColumns[colIndex];
                if (c.ButtonStyle != ButtonStyle.NoButton || c.EditType == EditType.NoEdit && c.ColumnType == ColumnType.Link) ColumnButtonClick?.Invoke(this, new ColumnActionEventArgs(c));
                if (c.ColumnType == ColumnType.Link) LinkClicked?.Invoke(this, new ColumnActionEventArgs(c));
                if (c.EditType == EditType.Custom && !DelayEditionOnClick) StartCustomEdit("");
            }
        }

        internal void ToggleGroup(GridEXRow r)
        {
            if (r.groupKey == null) return;
            if (!collapsedGroups.Remove(r.groupKey)) collapsedGroups.Add(r.groupKey);
            dirty = true; EnsureRows();
        }

        internal void OnGridRowDoubleClick(int rowIndex)
        {
            if (rowIndex < 0 || rowIndex >= viewRows.Count) return;
            RowDoubleClick?.Invoke(this, new RowActionEventArgs(viewRows[rowIndex]));
        }

        internal bool HandleKey(Keys keyData)
        {
            var key = keyData & Keys.KeyCode;
            if (key == Keys.Delete && !dgv.IsCurrentCellInEditMode && CanDelete && customEdit == null) { Delete(); return true; }
            if (key == Keys.Escape && editingRow != null && !dgv.IsCurrentCellInEditMode) { CancelCurrentEdit(); return true; }
            if (key == Keys.Enter && !dgv.IsCurrentCellInEditMode && EnterKeyBehavior == EnterKeyBehavior.None) return false;
            return false;
        }

        internal bool IsCustomColumn(int colIndex) { return colIndex >= 0 && colIndex < shownColumns.Count && shownColumns[colIndex].EditType == EditType.Custom; }
        internal bool CustomEditing { get { return customEdit != null; } }

        readonly HashSet<GridEXRow> formattedRows = new HashSet<GridEXRow>();
        internal void RaiseFormattingRow(int rowIndex)
        {
            if (FormattingRow == null || rowIndex < 0 || rowIndex >= viewRows.Count) return;
            formattedRows.Add(viewRows[rowIndex]);
            RaiseFormattingRow(viewRows[rowIndex]);
        }
        void RaiseFormattingRow(GridEXRow r)
        {
            if (r.RowType != RowType.Record) return;
            foreach (var cell in r.Cells) cell.textOverride = null;
            FormattingRow(this, new RowLoadEventArgs(r));
        }

        internal void RaiseRowDrag(int rowIndex)
        {
            if (rowIndex < 0 || rowIndex >= viewRows.Count) return;
            RowDrag?.Invoke(this, new RowDragEventArgs(viewRows[rowIndex]));
        }
        internal bool HasRowDrag { get { return RowDrag != null; } }

        protected override void OnContextMenuStripChanged(EventArgs e) { base.OnContextMenuStripChanged(e); dgv.ContextMenuStrip = ContextMenuStrip; }
        public new ContextMenu ContextMenu { get { return base.ContextMenu; } set { base.ContextMenu = value; dgv.ContextMenu = value; } }
        public override bool AllowDrop { get { return base.AllowDrop; } set { base.AllowDrop = value; dgv.AllowDrop = value; } }
        protected override void OnFontChanged(EventArgs e) { base.OnFontChanged(e); dgv.Font = Font; }
        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); RefreshView(); }
        public new bool Focus() { return dgv.Focus(); }
        public override bool Focused { get { return base.Focused || dgv.Focused || dgv.ContainsFocus; } }
        /// <summary>The position of the row under a point of the control (-1: none).</summary>
        public int RowPositionFromPoint(int x, int y) { var h = dgv.HitTest(x - dgv.Left, y - dgv.Top); return h.RowIndex; }
        public int RowPositionFromPoint() { var p = PointToClient(Cursor.Position); return RowPositionFromPoint(p.X, p.Y); }
        public GridEXColumn ColumnFromPoint(int x, int y) { var h = dgv.HitTest(x - dgv.Left, y - dgv.Top); return h.ColumnIndex >= 0 && h.ColumnIndex < shownColumns.Count ? shownColumns[h.ColumnIndex] : null; }
        public GridEXColumn ColumnFromPoint() { var p = PointToClient(Cursor.Position); return ColumnFromPoint(p.X, p.Y); }
        public GridArea HitTest(int x, int y)
        {
            var h = dgv.HitTest(x - dgv.Left, y - dgv.Top);
            switch (h.Type)
            {
                case DataGridViewHitTestType.Cell: return GridArea.Cell;
                case DataGridViewHitTestType.ColumnHeader: return GridArea.ColumnHeader;
                case DataGridViewHitTestType.RowHeader: return GridArea.RowHeader;
                default: return GridArea.NoWhere;
            }
        }
        public GridArea HitTest() { var p = PointToClient(Cursor.Position); return HitTest(p.X, p.Y); }
        #endregion

        #region Events
        public event EventHandler SelectionChanged;
        public event EventHandler DataSourceChanged;
        public event EventHandler CurrentCellChanged;
        public event EventHandler CurrentLayoutChanged;
        public event CancelEventHandler CurrentLayoutChanging;
        public event EventHandler LayoutLoad;
        public event EventHandler SortKeysChanged;
        public event EventHandler RecordAdded;
        public event EventHandler RecordUpdated;
        public event EventHandler RecordsDeleted;
        public event CancelEventHandler AddingRecord;
        public event CancelEventHandler UpdatingRecord;
        public event CancelEventHandler DeletingRecords;
        public event ColumnActionEventHandler CellUpdated;
        public event ColumnActionEventHandler CellValueChanged;
        public event UpdatingCellEventHandler UpdatingCell;
        public event ColumnActionEventHandler ColumnButtonClick;
        public event ColumnActionEventHandler ColumnHeaderClick;
        public event ColumnActionEventHandler LinkClicked;
        public event RowLoadEventHandler LoadingRow;
        public event RowLoadEventHandler FormattingRow;
        public event RowActionEventHandler RowDoubleClick;
        public event RowCheckStateChangeEventHandler RowCheckStateChanged;
        public event InitCustomEditEventHandler InitCustomEdit;
        public event EndCustomEditEventHandler EndCustomEdit;
        public event RowDragEventHandler RowDrag;
        public event GroupsChangedEventHandler GroupsChanged;
        public event GetNewRowEventHandler GetNewRow;
        #endregion

        // Added for part 002 (additive): members its grids call.
        /// <summary>Raised when the user asks to insert a row (the Insert key).</summary>
        public event EventHandler InsertRequested;

        protected override bool ProcessCmdKey(ref Message msg, Keys keyData)
        {
            if (keyData == Keys.Insert && InsertRequested != null) { InsertRequested(this, EventArgs.Empty); return true; }
            return base.ProcessCmdKey(ref msg, keyData);
        }

        /// <summary>Writes the rows the grid shows to ExportFile as a tab-separated sheet Excel opens.</summary>
        public void ExportToExcel(bool includeHeaders, bool visibleColumnsOnly)
        {
            if (rootTable == null || string.IsNullOrEmpty(ExportFile)) return;
            var cols = new System.Collections.Generic.List<GridEXColumn>();
            foreach (GridEXColumn c in rootTable.Columns) if (!visibleColumnsOnly || c.Visible) cols.Add(c);
            using (var w = new System.IO.StreamWriter(ExportFile, false, new System.Text.UTF8Encoding(true)))
            {
                if (includeHeaders) w.WriteLine(string.Join("\t", cols.ConvertAll(c => Clean(c.Caption)).ToArray()));
                foreach (GridEXRow r in GetRows())
                {
                    if (r.RowType != RowType.Record) continue;
                    var drv = r.DataRow as System.Data.DataRowView;
                    w.WriteLine(string.Join("\t", cols.ConvertAll(c => Clean(drv != null && !string.IsNullOrEmpty(c.DataMember) && drv.Row.Table.Columns.Contains(c.DataMember) ? Convert.ToString(drv[c.DataMember]) : "")).ToArray()));
                }
            }
        }

        private string Prompt(string title, string label, string value)
        {
            using (var f = new Form { Text = title, FormBorderStyle = FormBorderStyle.FixedDialog, StartPosition = FormStartPosition.CenterParent, ClientSize = new System.Drawing.Size(360, 90), MinimizeBox = false, MaximizeBox = false })
            {
                var l = new Label { Text = label, Left = 8, Top = 8, Width = 340 };
                var t = new TextBox { Text = value ?? "", Left = 8, Top = 28, Width = 340 };
                var ok = new Button { Text = "OK", DialogResult = DialogResult.OK, Left = 192, Top = 58 };
                var cancel = new Button { Text = "Annulla", DialogResult = DialogResult.Cancel, Left = 274, Top = 58 };
                f.Controls.AddRange(new Control[] { l, t, ok, cancel });
                f.AcceptButton = ok; f.CancelButton = cancel;
                return f.ShowDialog(FindForm()) == DialogResult.OK ? t.Text : null;
            }
        }

        private static string Clean(string v) { return (v ?? "").Replace("\t", " ").Replace("\r", " ").Replace("\n", " "); }

        /// <summary>The data rows (DataRow) of the selected records, in selection order.</summary>
        public System.Data.DataRow[] SelectedDataRows()
        {
            return SelectedItems.Cast<GridEXSelectedItem>().Select(s => s.GetRow())
                .Where(r => r != null && r.RowType == RowType.Record)
                .Select(r => r.DataRow is System.Data.DataRowView v ? v.Row : r.DataRow as System.Data.DataRow)
                .Where(d => d != null).ToArray();
        }

        /// <summary>Asks for a text and moves to the first row that holds it in a visible column.</summary>
        public void ShowFindDialog()
        {
            string text = Prompt("Trova", "Testo da cercare:", "");
            if (string.IsNullOrEmpty(text) || rootTable == null) return;
            foreach (GridEXRow r in GetRows())
            {
                var drv = r.DataRow as System.Data.DataRowView;
                if (drv == null) continue;
                foreach (GridEXColumn c in rootTable.Columns)
                    if (c.Visible && !string.IsNullOrEmpty(c.DataMember) && drv.Row.Table.Columns.Contains(c.DataMember)
                        && Convert.ToString(drv[c.DataMember]).IndexOf(text, StringComparison.CurrentCultureIgnoreCase) >= 0)
                    { MoveTo(r); return; }
            }
        }

        /// <summary>Asks for a row filter of the data view shown (DataView.RowFilter syntax); OK applies it.</summary>
        public DialogResult ShowFiltersDialog()
        {
            var dv = DataSource as System.Data.DataView;
            if (dv == null) return DialogResult.Cancel;
            string filter = Prompt("Filtri", "Filtro (es. Nome LIKE 'A*'):", dv.RowFilter);
            if (filter == null) return DialogResult.Cancel;
            if (filter == dv.RowFilter) return DialogResult.Cancel;
            dv.RowFilter = filter;
            return DialogResult.OK;
        }
    }

    /// <summary>Settings of the picture drawn behind the rows (held).</summary>
    public class GridEXWatermarkImage
    {
        public Image Image { get; set; }
        public ContentAlignment ImageAlign { get; set; } = ContentAlignment.MiddleCenter;
        public int Alpha { get; set; } = 255;
        public Size Size { get; set; }
        public bool WashMode { get; set; }
    }

    public enum GridArea { NoWhere, Cell, ColumnHeader, RowHeader, GroupByBox, NewRowArea, PreviewRow, RowSelector = RowHeader }
}
