// Stands in for Janus.Windows.UI.StatusBar (status bar and its panels), built on the Windows Forms
// StatusStrip: each panel is a ToolStripStatusLabel that shows the panel's text, image and tooltip.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Janus.Windows.UI.StatusBar
{
    public enum StatusBarPanelType { TextField = 0, ProgressBar = 1, Control = 2 }

    public class StatusBarEventArgs : EventArgs
    {
        public StatusBarEventArgs(UIStatusBarPanel panel) { Panel = panel; }
        public UIStatusBarPanel Panel { get; private set; }
    }

    public delegate void StatusBarEventHandler(object sender, StatusBarEventArgs e);

    public class UIStatusBarPanelCollection : IEnumerable, IEnumerable<UIStatusBarPanel>
    {
        private readonly UIStatusBar mOwner;
        private readonly List<UIStatusBarPanel> mItems = new List<UIStatusBarPanel>();

        internal UIStatusBarPanelCollection(UIStatusBar owner) { mOwner = owner; }

        public int Count { get { return mItems.Count; } }
        public UIStatusBarPanel this[int index] { get { return mItems[index]; } }

        /// <summary>The panel with the key (Nothing when there is none).</summary>
        public UIStatusBarPanel this[string key]
        {
            get { foreach (var p in mItems) if (string.Equals(p.Key, key, StringComparison.OrdinalIgnoreCase)) return p; return null; }
        }

        public UIStatusBarPanel Add(UIStatusBarPanel panel)
        {
            mItems.Add(panel);
            mOwner.Attach(panel);
            return panel;
        }

        public UIStatusBarPanel Add(string key, string text)
        {
            return Add(new UIStatusBarPanel { Key = key, Text = text });
        }

        public void AddRange(UIStatusBarPanel[] panels) { foreach (var p in panels) Add(p); }
        public bool Contains(string key) { return this[key] != null; }

        public void Remove(UIStatusBarPanel panel)
        {
            if (mItems.Remove(panel)) mOwner.Detach(panel);
        }

        public void Clear() { foreach (var p in mItems.ToArray()) Remove(p); }

        public IEnumerator<UIStatusBarPanel> GetEnumerator() { return mItems.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return mItems.GetEnumerator(); }
    }

    /// <summary>A panel of the status bar.</summary>
    [DesignTimeVisible(false), ToolboxItem(false)]
    public class UIStatusBarPanel : Component
    {
        internal readonly ToolStripStatusLabel Label = new ToolStripStatusLabel();
        private StatusBarPanelAutoSize mAutoSize = StatusBarPanelAutoSize.None;
        private int mWidth = 100, mMinWidth = 10;
        private HorizontalAlignment mAlignment;

        public UIStatusBarPanel()
        {
            Label.Tag = this;
            Label.AutoSize = false;
            Label.Width = mWidth;
            Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Label.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Label.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
            Label.BorderSides = ToolStripStatusLabelBorderSides.All;
        }

        public string Key { get; set; }
        public object Tag { get; set; }

        public string Text
        {
            get { return Label.Text; }
            set { Label.Text = value; }
        }

        public string ToolTipText
        {
            get { return Label.ToolTipText; }
            set { Label.ToolTipText = value; }
        }

        public Image Image
        {
            get { return Label.Image; }
            set { Label.Image = value; }
        }

        public bool Visible
        {
            get { return Label.Available; }
            set { Label.Available = value; }
        }

        public HorizontalAlignment Alignment
        {
            get { return mAlignment; }
            set
            {
                mAlignment = value;
                Label.TextAlign = value == HorizontalAlignment.Center ? System.Drawing.ContentAlignment.MiddleCenter
                    : value == HorizontalAlignment.Right ? System.Drawing.ContentAlignment.MiddleRight : System.Drawing.ContentAlignment.MiddleLeft;
            }
        }

        public StatusBarPanelAutoSize AutoSize
        {
            get { return mAutoSize; }
            set
            {
                mAutoSize = value;
                Label.AutoSize = value == StatusBarPanelAutoSize.Contents;
                if (value == StatusBarPanelAutoSize.None) Label.Width = mWidth;
            }
        }

        public int Width
        {
            get { return mAutoSize == StatusBarPanelAutoSize.None ? mWidth : Label.Width; }
            set { mWidth = value; if (mAutoSize == StatusBarPanelAutoSize.None) Label.Width = value; }
        }

        public int MinWidth
        {
            get { return mMinWidth; }
            set { mMinWidth = value; }
        }

        public bool DrawBorder
        {
            get { return Label.BorderSides != ToolStripStatusLabelBorderSides.None; }
            set { Label.BorderSides = value ? ToolStripStatusLabelBorderSides.All : ToolStripStatusLabelBorderSides.None; }
        }

        public Color BorderColor { get; set; }
        public FormatStyle FormatStyle { get; } = new FormatStyle();
        /// <summary>
        /// PanelType, the ProgressBar values, BorderColor and ImageIndex are only stored here: this
        /// stub draws no progress bar and never takes a panel's image from the bar's ImageList,
        /// unlike Janus.
        /// </summary>
        public StatusBarPanelType PanelType { get; set; }
        public int ProgressBarValue { get; set; }
        public int ProgressBarMinValue { get; set; }
        public int ProgressBarMaxValue { get; set; } = 100;
        public int ImageIndex { get; set; } = -1;
    }

    public class UIStatusBar : StatusStrip, ISupportInitialize
    {
        private readonly UIStatusBarPanelCollection mPanels;

        public UIStatusBar()
        {
            mPanels = new UIStatusBarPanelCollection(this);
            SizingGrip = false;
            // Mono lays out a StatusStrip's table on two rows: the panels stand in one row, spring
            // panels share the width that is left (see OnLayout).
            LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow;
        }

        /// <summary>Takes its place in the parent's z-order once shown, as on .NET (Mono restacks only windows already on
        /// screen: a sibling made later stayed over this one).</summary>
        protected override void OnVisibleChanged(EventArgs e)
        {
            base.OnVisibleChanged(e);
            if (Visible && IsHandleCreated) BeginInvoke((Action)(() => { if (!IsDisposed) UpdateZOrder(); }));
        }

        private bool mSizing;

        protected override void OnLayout(LayoutEventArgs e)
        {
            if (!mSizing && mPanels != null)
            {
                mSizing = true;
                try
                {
                    int fixedWidth = 0, springs = 0;
                    foreach (var p in mPanels)
                    {
                        if (!p.Visible) continue;
                        if (p.AutoSize == StatusBarPanelAutoSize.Spring) springs++;
                        else fixedWidth += p.Label.Width + p.Label.Margin.Horizontal;
                    }
                    if (springs > 0)
                    {
                        int free = DisplayRectangle.Width - fixedWidth - 2;
                        foreach (var p in mPanels)
                            if (p.Visible && p.AutoSize == StatusBarPanelAutoSize.Spring)
                                p.Label.Width = Math.Max(p.MinWidth, free / springs - p.Label.Margin.Horizontal);
                    }
                }
                finally { mSizing = false; }
            }
            base.OnLayout(e);
        }

        public event StatusBarEventHandler PanelDoubleClick;
        public event StatusBarEventHandler PanelClick;

        public UIStatusBarPanelCollection Panels { get { return mPanels; } }
        public Color PanelsBorderColor { get; set; }
        public VisualStyle VisualStyle { get; set; }
        public ImageList ImageList { get; set; }

        public void BeginInit() { }
        public void EndInit() { }

        internal void Attach(UIStatusBarPanel panel)
        {
            var f = panel.FormatStyle.Apply(Font);
            if (f != null && !ReferenceEquals(f, Font)) panel.Label.Font = f;
            panel.Label.Click += LabelClick;
            panel.Label.DoubleClickEnabled = true;
            panel.Label.DoubleClick += LabelDoubleClick;
            Items.Add(panel.Label);
        }

        internal void Detach(UIStatusBarPanel panel)
        {
            panel.Label.Click -= LabelClick;
            panel.Label.DoubleClick -= LabelDoubleClick;
            Items.Remove(panel.Label);
        }

        private void LabelClick(object sender, EventArgs e)
        {
            var h = PanelClick;
            if (h != null) h(this, new StatusBarEventArgs((UIStatusBarPanel)((ToolStripItem)sender).Tag));
        }

        private void LabelDoubleClick(object sender, EventArgs e)
        {
            OnPanelDoubleClick(new StatusBarEventArgs((UIStatusBarPanel)((ToolStripItem)sender).Tag));
        }

        protected virtual void OnPanelDoubleClick(StatusBarEventArgs e)
        {
            var h = PanelDoubleClick;
            if (h != null) h(this, e);
        }
    }
}
