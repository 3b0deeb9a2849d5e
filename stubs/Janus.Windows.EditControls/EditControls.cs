// Stands in for Janus.Windows.EditControls: UIButton, UICheckBox, UIRadioButton, UIGroupBox, UIComboBox
// (with its UIComboBoxItem list) and UIProgressBar, each built on the standard Windows Forms control.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using Janus.Windows.UI;
using Janus.Windows.UI.CommandBars;

namespace Janus.Windows.EditControls
{
    public enum BackgroundStyle
    {
        Default = 0, None, Panel, PanelInherit, PanelContainer, PanelGradient, PanelInactive, PanelInner, PanelInnerTab,
        Control, ControlContainer, ControlGroupBoxFill, ControlItem, ControlsPanelLayout, Button, ButtonFace, HoverButton,
        ExplorerBarBackground, Group, Group2010, GroupBoxTab, Office2007, Office2007ButtonBar, PageBackground, PlainParent,
        Tab, TabBackground, TabPage, TaskPanelGradient, TextBox, ToolWindow, WindowsVista, WindowsXPTab, TopLeftToBottomRight
    }
    public enum ButtonStyle { Button = 0, PushButton = 1, Check = 2, DropDown = 3, DropDownButton = 4, SplitButton = 5 }
    public enum ComboStyle { Combo = 0, DropDown = 1, DropDownList = 2 }
    public enum FrameStyle { None = 0, Group = 1, Top = 2, Bottom = 3, All = 4, Single = 5, Etched = 6, Equal = 7, DropSunken = 8 }
    public enum TextAlignment { Default = 0, Near = 1, Center = 2, Far = 3 }
    public enum NotInListAction { AllowValue = 0, ShowError = 1, Clear = 2 }

    internal static class Tips
    {
        private static readonly ToolTip Tip = new ToolTip();
        public static void Set(Control c, string text) { Tip.SetToolTip(c, text); }
    }

    public class UIButton : Button
    {
        private string mToolTip;
        private bool mChecked;

        public UIButton() { UseVisualStyleBackColor = true; }

        public event EventHandler CheckedChanged;

        public ButtonStyle ButtonStyle { get; set; }
        public bool ShowFocusRectangle { get; set; } = true;
        public string AssociatedUICommand { get; set; }
        public UIContextMenu DropDownContextMenu { get; set; }
        public VisualStyle VisualStyle { get; set; }
        public Janus.Windows.UI.Appearance Appearance { get; set; }

        public string ToolTipText
        {
            get { return mToolTip; }
            set { mToolTip = value; Tips.Set(this, value); }
        }

        /// <summary>For a Check button: whether it stays pressed.</summary>
        public bool Checked
        {
            get { return mChecked; }
            set
            {
                if (mChecked == value) return;
                mChecked = value;
                FlatStyle = value ? FlatStyle.Flat : FlatStyle.Standard;
                var h = CheckedChanged;
                if (h != null) h(this, EventArgs.Empty);
            }
        }

        // Where the last mouse press landed: a DropDown or SplitButton button opens its menu from its arrow part only.
        private int mDownX = -1;

        protected override void OnMouseDown(MouseEventArgs e) { mDownX = e.X; base.OnMouseDown(e); }

        protected override void OnClick(EventArgs e)
        {
            if (ButtonStyle == ButtonStyle.Check) Checked = !Checked;
            bool onArrow = mDownX >= Width - 16;
            mDownX = -1;
            if ((ButtonStyle == ButtonStyle.DropDownButton || ((ButtonStyle == ButtonStyle.DropDown || ButtonStyle == ButtonStyle.SplitButton) && onArrow)) && DropDownContextMenu != null)
            {
                DropDownContextMenu.Show(this);
                return;
            }
            base.OnClick(e);
        }
    }

    public class UICheckBox : CheckBox
    {
        private string mToolTip;

        public UICheckBox() { }

        public object CheckedValue { get; set; } = true;
        public object UncheckedValue { get; set; } = false;
        public TextAlignment TextAlignment { get; set; }
        public TextAlignment TextVerticalAlignment { get; set; }
        public VisualStyle VisualStyle { get; set; }
        public bool ShowFocusRectangle { get; set; }

        public string ToolTipText
        {
            get { return mToolTip; }
            set { mToolTip = value; Tips.Set(this, value); }
        }

        /// <summary>CheckedValue when checked, UncheckedValue when not (DBNull when indeterminate).</summary>
        [Bindable(true)]
        public object BindableValue
        {
            get { return CheckState == CheckState.Indeterminate ? (object)DBNull.Value : Checked ? CheckedValue : UncheckedValue; }
            set
            {
                if (value == null || value is DBNull) { CheckState = ThreeState ? CheckState.Indeterminate : CheckState.Unchecked; return; }
                Checked = Equals(value, CheckedValue) || (!(value is string) && Equals(Convert.ToString(value), Convert.ToString(CheckedValue)));
            }
        }

        public event EventHandler BindableValueChanged;

        private CheckState mLastState = CheckState.Unchecked;

        // Raised from both events: Mono's CheckBox raises only CheckedChanged when Checked is set.
        protected override void OnCheckedChanged(EventArgs e)
        {
            base.OnCheckedChanged(e);
            RaiseBindableValueChanged(e);
        }

        protected override void OnCheckStateChanged(EventArgs e)
        {
            base.OnCheckStateChanged(e);
            RaiseBindableValueChanged(e);
        }

        private void RaiseBindableValueChanged(EventArgs e)
        {
            if (CheckState == mLastState) return;
            mLastState = CheckState;
            var h = BindableValueChanged;
            if (h != null) h(this, e);
        }
    }

    public class UIRadioButton : RadioButton
    {
        public VisualStyle VisualStyle { get; set; }
        public TextAlignment TextAlignment { get; set; }
        public bool ShowFocusRectangle { get; set; }
    }

    public class UIProgressBar : ProgressBar
    {
        public bool ShowPercentage { get; set; }
        public Color FlatBorderColor { get; set; }
        public VisualStyle VisualStyle { get; set; }
    }

    /// <summary>A group box; with FrameStyle None it is a plain background panel without frame or caption.</summary>
    public class UIGroupBox : GroupBox, ISupportInitialize
    {
        private FrameStyle mFrameStyle = FrameStyle.Group;

        public UIGroupBox() { }

        // Designer code brackets its settings with BeginInit/EndInit; nothing is deferred here.
        public void BeginInit() { }
        public void EndInit() { }

        /// <summary>Takes its place in the parent's z-order once shown, as on .NET. Mono stacks each new window over its
        /// siblings and restacks only windows already on screen: a sibling made later (a tab control the form adds,
        /// docked Fill) stayed over this one and hid it.</summary>
        protected override void OnVisibleChanged(EventArgs e)
        {
            base.OnVisibleChanged(e);
            if (Visible && IsHandleCreated) BeginInvoke((Action)(() => { if (!IsDisposed) UpdateZOrder(); }));
        }

        protected override void OnParentBindingContextChanged(EventArgs e)
        {
            ParentBindingContext.Follow(this);
            base.OnParentBindingContextChanged(e);
        }

        public FrameStyle FrameStyle
        {
            get { return mFrameStyle; }
            set { mFrameStyle = value; Invalidate(); PerformLayout(); }
        }

        public BackgroundStyle BackgroundStyle { get; set; }
        public Color BorderColor { get; set; }
        public VisualStyle VisualStyle { get; set; }
        public bool AutoScroll { get; set; }
        public ImageList ImageList { get; set; }
        public Image Image { get; set; }

        public override Rectangle DisplayRectangle
        {
            get
            {
                if (mFrameStyle == FrameStyle.None) return new Rectangle(Padding.Left, Padding.Top, Math.Max(0, ClientSize.Width - Padding.Horizontal), Math.Max(0, ClientSize.Height - Padding.Vertical));
                return base.DisplayRectangle;
            }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            if (mFrameStyle == FrameStyle.None) return;
            if (mFrameStyle == FrameStyle.Top || mFrameStyle == FrameStyle.Bottom)
            {
                int y = mFrameStyle == FrameStyle.Top ? Font.Height / 2 : Height - 1;
                var size = string.IsNullOrEmpty(Text) ? Size.Empty : TextRenderer.MeasureText(Text, Font);
                e.Graphics.DrawLine(SystemPens.ControlDark, size.Width + 8, y, Width, y);
                if (size != Size.Empty) TextRenderer.DrawText(e.Graphics, Text, Font, new Point(2, 0), ForeColor);
                return;
            }
            base.OnPaint(e);
        }
    }

    public class UIComboBoxItem
    {
        public UIComboBoxItem() { }
        public UIComboBoxItem(string text) { Text = text; Value = text; }
        public UIComboBoxItem(object text, object value) { Text = Convert.ToString(text); Value = value; }

        public string Text { get; set; }
        public object Value { get; set; }
        public object DataRow { get; set; }
        public bool IsSeparator { get; set; }
        public Image Image { get; set; }
        public int ImageIndex { get; set; } = -1;
        public FormatStyle FormatStyle { get; } = new FormatStyle();
        public object Tag { get; set; }

        public override string ToString() { return Text ?? ""; }
    }

    /// <summary>The items of a combo: the added items, or (when bound) one item per row of the data source.</summary>
    public class UIComboBoxItemCollection : IEnumerable
    {
        private readonly UIComboBox mOwner;

        internal UIComboBoxItemCollection(UIComboBox owner) { mOwner = owner; }

        private ComboBox.ObjectCollection Inner { get { return mOwner.BaseItems; } }

        public int Count { get { return Inner.Count; } }

        public UIComboBoxItem this[int index] { get { return mOwner.ItemAt(index); } }

        public UIComboBoxItem Add(UIComboBoxItem item) { Inner.Add(item); return item; }
        public UIComboBoxItem Add(object value, string text) { return Add(new UIComboBoxItem(text, value)); }
        public UIComboBoxItem Add(string text, object value) { return Add(new UIComboBoxItem(text, value)); }
        public void AddRange(UIComboBoxItem[] items) { Inner.AddRange(items); }
        public void Insert(int index, UIComboBoxItem item) { Inner.Insert(index, item); }
        public void Remove(UIComboBoxItem item) { Inner.Remove(item); }
        public void RemoveAt(int index) { Inner.RemoveAt(index); }
        public bool Contains(UIComboBoxItem item) { return Inner.Contains(item); }
        public int IndexOf(UIComboBoxItem item) { return Inner.IndexOf(item); }
        public void Clear() { Inner.Clear(); }

        /// <summary>Puts the items in the order of their text.</summary>
        public void Sort()
        {
            // Bound, the items follow the bound list (SelectedIndex indexes it): sorting the shown items alone would desync them.
            if (mOwner.DataSource != null) return;
            var list = new List<object>();
            foreach (object o in Inner) list.Add(o);
            list.Sort((a, b) => string.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture));
            Inner.Clear();
            Inner.AddRange(list.ToArray());
        }

        public IEnumerator GetEnumerator()
        {
            for (int i = 0; i < Count; i++) yield return this[i];
        }
    }

    /// <summary>
    /// A combo box of value items. Unbound, its items are UIComboBoxItems and SelectedValue is the selected
    /// item's Value; bound (DataSource), the Windows Forms binding gives the values.
    /// </summary>
    public class UIComboBox : ComboBox
    {
        private readonly UIComboBoxItemCollection mItems;
        private ComboStyle mComboStyle = ComboStyle.Combo;
        private bool mReadOnly;

        public UIComboBox()
        {
            mItems = new UIComboBoxItemCollection(this);
            // The Janus combo's first child is its edit box (callers select its text on focus); Mono's ComboBox shows none.
            Controls.Add(new TextBox { Visible = false, Size = System.Drawing.Size.Empty });
        }

        internal ObjectCollection BaseItems { get { return base.Items; } }

        /// <summary>Bound, the list keeps the bound view's order (a sorted item list would no longer match the bound rows).</summary>
        protected override void OnDataSourceChanged(EventArgs e)
        {
            // Turning Sorted off clears the selection: no SelectedIndexChanged for that half-bound moment.
            if (DataSource != null && base.Sorted) { mUnsorting = true; try { base.Sorted = false; } finally { mUnsorting = false; } }
            // The items are there when DataSourceChanged handlers run (Mono's ComboBox fills them after the event).
            if (DataManager != null) { var rows = new object[DataManager.Count]; DataManager.List.CopyTo(rows, 0); SetItemsCore(rows); }
            // The row that binding selects raises no SelectedIndexChanged on a combo bound to no record (Filters/Find bind cboColumn, then set up and pick the column themselves).
            mBinding = DataBindings.Count == 0;
            try { base.OnDataSourceChanged(e); } finally { mBinding = false; }
        }

        private bool mBinding;

        // A combo bound to a record shows the record's value: when rows come or go in its lookup list, the list's
        // currency position (Mono's ListControl selects it) selects nothing, or the binding writes that row's value into the record.
        private int mListCount = -1;
        private bool mByValue;
        public override int SelectedIndex
        {
            get { return base.SelectedIndex; }
            set
            {
                int count = DataManager != null ? DataManager.Count : -1;
                bool listMoved = !mByValue && DataBindings.Count > 0 && DataManager != null && count != mListCount && value == DataManager.Position && value != base.SelectedIndex;
                mListCount = count;
                if (!listMoved) base.SelectedIndex = value;
            }
        }

        private bool mUnsorting;
        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            if (!mUnsorting && !mBinding) base.OnSelectedIndexChanged(e);
        }
        internal UIComboBoxItem ItemAt(int index)
        {
            // Bound, the row comes from the bound list (its order is the one SelectedIndex follows; the items may lag a re-sort).
            object o = DataSource != null && DataManager != null && index < DataManager.Count ? DataManager.List[index] : base.Items[index];
            var item = o as UIComboBoxItem;
            if (item != null) return item;
            return new UIComboBoxItem(GetItemText(o), string.IsNullOrEmpty(ValueMember) ? o : FilterItemOnProperty(o, ValueMember)) { DataRow = o };
        }

        public new UIComboBoxItemCollection Items { get { return mItems; } }

        public ComboStyle ComboStyle
        {
            get { return mComboStyle; }
            set
            {
                mComboStyle = value;
                DropDownStyle = value == ComboStyle.DropDownList ? ComboBoxStyle.DropDownList : ComboBoxStyle.DropDown;
            }
        }

        /// <summary>The selected item's value (unbound) or the bound value.</summary>
        [Bindable(true)]
        public new object SelectedValue
        {
            get
            {
                if (DataSource != null) return base.SelectedValue;
                var item = SelectedItem;
                return item == null ? null : item.Value;
            }
            set
            {
                mByValue = true;
                try { SetSelectedValue(value); } finally { mByValue = false; }
            }
        }

        private void SetSelectedValue(object value)
        {
            {
                if (DataSource != null)
                {
                    if (value == null || value is DBNull) SelectedIndex = -1;
                    // Without a ValueMember the value is the bound item itself.
                    else if (string.IsNullOrEmpty(ValueMember) && DataManager != null) SelectedIndex = DataManager.List.IndexOf(value);
                    else base.SelectedValue = value;
                    return;
                }
                SelectedIndex = FindValue(value);
            }
        }

        /// <summary>The same as SelectedValue.</summary>
        public object Value
        {
            get { return SelectedValue; }
            set { SelectedValue = value; }
        }

        private int FindValue(object value)
        {
            if (value == null || value is DBNull) return -1;
            for (int i = 0; i < base.Items.Count; i++)
            {
                var v = ItemAt(i).Value;
                if (Equals(v, value)) return i;
                if (v != null && !(v is string) && !(value is string) && Convert.ToString(v) == Convert.ToString(value)) return i;
                if (v != null && v.GetType().IsEnum && Convert.ToString(Convert.ToInt64(v)) == Convert.ToString(value)) return i;
            }
            return -1;
        }

        public new UIComboBoxItem SelectedItem
        {
            get { return SelectedIndex < 0 ? null : ItemAt(SelectedIndex); }
            set
            {
                if (value == null) { SelectedIndex = -1; return; }
                int i = base.Items.IndexOf(value);
                if (i < 0 && value.DataRow != null) i = base.Items.IndexOf(value.DataRow);
                if (i < 0) i = FindValue(value.Value);
                mByValue = true;
                try { SelectedIndex = i; } finally { mByValue = false; }
            }
        }

        /// <summary>True when the typed text matches no item.</summary>
        [Browsable(false)]
        public bool NotInList
        {
            get
            {
                if (string.IsNullOrEmpty(Text)) return false;
                return FindStringExact(Text) < 0;
            }
        }

        public bool ReadOnly
        {
            get { return mReadOnly; }
            set { mReadOnly = value; }
        }

        public NotInListAction NotInListAction { get; set; }
        public bool ShowBorders { get; set; } = true;
        public new System.Windows.Forms.BorderStyle BorderStyle { get; set; }
        public Font DropListFont { get; set; }
        public TextAlignment TextAlignment { get; set; }
        public VisualStyle VisualStyle { get; set; }
        public bool ProcessUpDownArrowKeys { get; set; } = true;
        public bool ShowEditButton { get; set; }
        public ImageList ImageList { get; set; }

        protected override void OnDropDown(EventArgs e)
        {
            if (mReadOnly) { BeginInvoke((MethodInvoker)delegate { DroppedDown = false; }); return; }
            base.OnDropDown(e);
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            if (mReadOnly || (!ProcessUpDownArrowKeys && (e.KeyCode == Keys.Up || e.KeyCode == Keys.Down))) { e.Handled = true; e.SuppressKeyPress = true; return; }
            base.OnKeyDown(e);
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            if (mReadOnly) { e.Handled = true; return; }
            base.OnKeyPress(e);
        }

    }
}
