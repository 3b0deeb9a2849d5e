// Stand-in for the Janus GridEX MultiColumnCombo (Janus.Windows.GridEX.EditControls.MultiColumnCombo):
// a text box (Controls(0)) with a drop-down arrow that opens a GridEX list of the bound records.
// Value is the selected record's ValueMember, the text its DisplayMember.
using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using GBorderStyle = Janus.Windows.GridEX.BorderStyle;

namespace Janus.Windows.GridEX.EditControls
{
    public class MultiColumnCombo : UserControl, ISupportInitialize
    {
        readonly TextBox textBox;
        readonly Button arrow;
        readonly GridEXDropDown dropDownList;
        ToolStripDropDown popup;
        object value;
        object selectedItem;
        bool internalText, autoCompleting;

        public MultiColumnCombo()
        {
            textBox = new TextBox { BorderStyle = System.Windows.Forms.BorderStyle.None, Location = new Point(2, 3) };
            arrow = new Button { Text = "▾", Width = 17, TabStop = false, FlatStyle = FlatStyle.Flat, Cursor = Cursors.Default };
            arrow.FlatAppearance.BorderSize = 0;
            Controls.Add(textBox);
            Controls.Add(arrow);
            dropDownList = new GridEXDropDown { BindingContext = new BindingContext(), BorderStyle = GBorderStyle.None };
            dropDownList.DataSourceChanged += (s, e) => OnDataChanged();
            dropDownList.RowDoubleClick += (s, e) => PickFromList();
            dropDownList.KeyDown += (s, e) =>
            {
                if (e.KeyCode == Keys.Enter) { e.Handled = true; PickFromList(); }
                else if (e.KeyCode == Keys.Escape) { e.Handled = true; DroppedDown = false; }
            };
            BackColor = SystemColors.Window;
            base.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            Size = new Size(150, 20);
            textBox.TextChanged += TextBox_TextChanged;
            textBox.KeyDown += (s, e) => OnKeyDown(e);
            textBox.KeyUp += (s, e) => OnKeyUp(e);
            textBox.KeyPress += TextBox_KeyPress;
            textBox.GotFocus += (s, e) => OnGotFocus(e);
            textBox.LostFocus += (s, e) => OnLostFocus(e);
            textBox.Click += (s, e) => OnClick(e);
            textBox.DoubleClick += (s, e) => OnDoubleClick(e);
            arrow.Click += (s, e) => { if (!ReadOnly && Enabled) DroppedDown = !DroppedDown; };
            LayoutInner();
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        #region Look
        /// <summary>
        /// VisualStyle is only stored in this stub, and nothing in this control reads it, so the
        /// box and its drop-down look the same whatever style is set, unlike Janus, where the
        /// visual style sets how the control is painted.
        /// </summary>
        public VisualStyle VisualStyle { get; set; } = VisualStyle.Office2007;
        public bool ControlStyle { get; set; }
        public Font DropListFont { get; set; }
        public Font ButtonFont { get; set; }
        TextAlignment textAlignment = TextAlignment.Near;
        public TextAlignment TextAlignment { get { return textAlignment; } set { textAlignment = value; textBox.TextAlign = EditHelpers.ToHorizontal(value); } }
        GBorderStyle borderStyle = GBorderStyle.Default;
        public new GBorderStyle BorderStyle { get { return borderStyle; } set { borderStyle = value; base.BorderStyle = EditHelpers.ToWinForms(value); LayoutInner(); } }
        public ComboStyle ComboStyle { get; set; } = ComboStyle.Combo;
        public bool AutoComplete { get; set; } = true;
        public bool Sorted { get; set; }
        public int DropDownWidth { get; set; }
        public int VisibleRows { get; set; } = 10;
        public bool ReadOnly { get { return textBox.ReadOnly; } set { textBox.ReadOnly = value; textBox.BackColor = SystemColors.Window; } }
        public int MaxLength { get { return textBox.MaxLength; } set { textBox.MaxLength = value; } }
        public int SelectionStart { get { return textBox.SelectionStart; } set { textBox.SelectionStart = value; } }
        public int SelectionLength { get { return textBox.SelectionLength; } set { textBox.SelectionLength = value; } }
        public string SelectedText { get { return textBox.SelectedText; } set { textBox.SelectedText = value; } }
        public void SelectAll() { textBox.SelectAll(); }
        public GridEXLayout DesignTimeLayout { get { return dropDownList.DesignTimeLayout; } set { dropDownList.DesignTimeLayout = value; } }

        protected override void OnSizeChanged(EventArgs e) { base.OnSizeChanged(e); LayoutInner(); }
        protected override void OnFontChanged(EventArgs e) { base.OnFontChanged(e); textBox.Font = Font; LayoutInner(); }
        void LayoutInner()
        {
            if (textBox == null || arrow == null) return;
            var cs = ClientSize;
            arrow.SetBounds(Math.Max(0, cs.Width - arrow.Width), 0, arrow.Width, cs.Height);
            textBox.Width = Math.Max(10, cs.Width - arrow.Width - 3);
            textBox.Top = Math.Max(0, (cs.Height - textBox.Height) / 2);
            textBox.Left = 2;
        }
        protected override void OnGotFocus(EventArgs e) { base.OnGotFocus(e); }
        protected override void OnEnter(EventArgs e) { base.OnEnter(e); if (!textBox.Focused) textBox.Focus(); }
        #endregion

        #region Data
        [DefaultValue(null), AttributeProvider(typeof(IListSource))]
        public object DataSource { get { return dropDownList.DataSource; } set { dropDownList.DataSource = value; } }
        public string DataMember { get { return dropDownList.DataMember; } set { dropDownList.DataMember = value ?? ""; } }
        public string ValueMember { get { return dropDownList.ValueMember; } set { dropDownList.ValueMember = value ?? ""; OnDataChanged(); } }
        public string DisplayMember { get { return dropDownList.DisplayMember; } set { dropDownList.DisplayMember = value ?? ""; OnDataChanged(); } }
        public void SetDataBinding(object dataSource, string dataMember) { dropDownList.SetDataBinding(dataSource, dataMember); }

        void OnDataChanged()
        {
            // keep the value, look its record up again in the new source and show it
            if (value != null && !(value is DBNull)) { var item = FindByValue(value); SelectItem(item, item != null, value); }
            else if (selectedItem != null) SelectItem(null, false, null);
        }

        IList List { get { return dropDownList.GetList(); } }
        string DisplayOf(object item) { return dropDownList.DisplayOf(item); }
        object ValueOf(object item) { return dropDownList.ValueOf(item); }
        object FindByValue(object v) { return dropDownList.FindItem(v); }
        object FindByText(string text, bool prefix)
        {
            var l = List;
            if (l == null || string.IsNullOrEmpty(text)) return null;
            foreach (var o in l) if (string.Equals(DisplayOf(o), text, StringComparison.CurrentCultureIgnoreCase)) return o;
            if (prefix) foreach (var o in l) if (DisplayOf(o).StartsWith(text, StringComparison.CurrentCultureIgnoreCase)) return o;
            return null;
        }

        /// <summary>The value (ValueMember) of the selected record; Nothing when no record is selected (DBNull when set so by its binding).</summary>
        [Bindable(true)]
        public object Value
        {
            get { return value; }
            set
            {
                // A bound field without a value stays DBNull, as the program's checks of bound combos expect;
                // a value set before the list is there is kept, and its record shown once the list comes.
                var item = value is DBNull ? null : FindByValue(value);
                SelectItem(item, true, item == null && List != null && !(value is DBNull) ? null : value);
            }
        }

        /// <summary>The selected record (e.g. a DataRowView), or Nothing.</summary>
        public object SelectedItem { get { return selectedItem; } set { SelectItem(value, true, ValueOf(value)); } }
        public object SelectedValue { get { return Value; } set { Value = value; } }

        public int SelectedIndex
        {
            get { var l = List; return l == null || selectedItem == null ? -1 : l.IndexOf(selectedItem); }
            set { var l = List; SelectItem(l != null && value >= 0 && value < l.Count ? l[value] : null, true, l != null && value >= 0 && value < l.Count ? ValueOf(l[value]) : null); }
        }

        /// <summary>True when the box holds text that matches no record.</summary>
        public bool NotInList { get { return selectedItem == null && textBox.Text.Length > 0; } }

        void SelectItem(object item, bool setText, object newValue)
        {
            var old = value;
            selectedItem = item;
            value = newValue;
            if (setText)
            {
                internalText = true;
                try { textBox.Text = item == null ? "" : DisplayOf(item); } finally { internalText = false; }
            }
            if (!DataAccess.ValuesEqual(old, value) || (old == null || old is DBNull) != (value == null || value is DBNull)) OnValueChanged(EventArgs.Empty);
        }

        public override string Text
        {
            get { return textBox == null ? "" : textBox.Text; }
            set { if (textBox != null) textBox.Text = value ?? ""; }
        }

        void TextBox_KeyPress(object sender, KeyPressEventArgs e)
        {
            OnKeyPress(e);
            if (e.Handled) return;
            if (ComboStyle == ComboStyle.DropDownList && !char.IsControl(e.KeyChar))
            {
                // a list-only combo picks the first record starting with the typed text
                var typed = textBox.Text.Substring(0, textBox.SelectionStart) + e.KeyChar;
                var it = FindByText(typed, true);
                if (it != null) { SelectItem(it, true, ValueOf(it)); textBox.SelectionStart = typed.Length; textBox.SelectionLength = Math.Max(0, textBox.TextLength - typed.Length); }
                e.Handled = true;
                return;
            }
            autoCompleting = AutoComplete && !char.IsControl(e.KeyChar);
        }

        void TextBox_TextChanged(object sender, EventArgs e)
        {
            OnTextChanged(e);
            if (internalText) return;
            var text = textBox.Text;
            object it = FindByText(text, false);
            if (it == null && autoCompleting && text.Length > 0 && textBox.SelectionStart == text.Length)
            {
                var pre = FindByText(text, true);
                if (pre != null)
                {
                    it = pre;
                    internalText = true;
                    try { textBox.Text = DisplayOf(pre); textBox.SelectionStart = text.Length; textBox.SelectionLength = Math.Max(0, textBox.TextLength - text.Length); }
                    finally { internalText = false; }
                }
            }
            autoCompleting = false;
            SelectItem(it, false, ValueOf(it));
        }

        public event EventHandler ValueChanged;
        protected virtual void OnValueChanged(EventArgs e) { ValueChanged?.Invoke(this, e); }
        #endregion

        #region Drop-down list
        /// <summary>The list shown in the drop-down: it holds the combo's data source, value and display members.</summary>
        public GridEXDropDown DropDownList { get { return dropDownList; } }

        void PickFromList()
        {
            var r = dropDownList?.GetRow();
            if (r != null && r.RowType == RowType.Record) SelectItem(r.DataRow, true, ValueOf(r.DataRow));
            DroppedDown = false;
            textBox.Focus();
            textBox.SelectAll();
        }

        public bool DroppedDown
        {
            get { return popup != null && popup.Visible; }
            set
            {
                if (value == DroppedDown) return;
                if (!value) { popup?.Close(); return; }
                var grid = DropDownList;
                OnDropDown(EventArgs.Empty);
                if (popup == null)
                {
                    var host = new ToolStripControlHost(grid) { AutoSize = false, Margin = Padding.Empty, Padding = Padding.Empty };
                    popup = new ToolStripDropDown { AutoSize = false, Padding = Padding.Empty };
                    popup.Items.Add(host);
                    popup.Closed += (s, e) => OnCloseUp(EventArgs.Empty);
                }
                var w = Math.Max(Width, DropDownWidth > 0 ? DropDownWidth : 320);
                var h = Math.Max(80, VisibleRows * 20 + 24);
                popup.Size = new Size(w, h);
                popup.Items[0].Size = new Size(w - 2, h - 2);
                if (DropListFont != null) grid.Font = DropListFont;
                if (selectedItem != null) { var row = grid.GetRow(selectedItem); if (row != null) grid.MoveTo(row); }
                popup.Show(this, new Point(0, Height));
                grid.Focus();
            }
        }

        public event EventHandler DropDown;
        public event EventHandler CloseUp;
        protected virtual void OnDropDown(EventArgs e) { DropDown?.Invoke(this, e); }
        protected virtual void OnCloseUp(EventArgs e) { CloseUp?.Invoke(this, e); }

        protected override bool ProcessDialogKey(Keys keyData)
        {
            if (keyData == (Keys.Alt | Keys.Down) || keyData == Keys.F4) { if (!ReadOnly) DroppedDown = !DroppedDown; return true; }
            if ((keyData == Keys.Down || keyData == Keys.Up) && !ReadOnly && !DroppedDown)
            {
                var l = List;
                if (l != null && l.Count > 0)
                {
                    int i = SelectedIndex + (keyData == Keys.Down ? 1 : -1);
                    if (i < 0) i = 0; if (i >= l.Count) i = l.Count - 1;
                    SelectedIndex = i; textBox.SelectAll();
                }
                return true;
            }
            return base.ProcessDialogKey(keyData);
        }
        #endregion

        protected override void Dispose(bool disposing)
        {
            if (disposing) { popup?.Dispose(); dropDownList.Dispose(); }
            base.Dispose(disposing);
        }
    }
}
