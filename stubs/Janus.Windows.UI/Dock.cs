// Stands in for Janus.Windows.UI.Dock (panel manager, docking panels, panel groups and their layouts).
// Built on Windows Forms panels: a top-level panel docks in the form as its dock information says; a group
// lays out its panels as tabs (only the selected one shows, with a strip of buttons to switch) or as tiles.
// Layouts are XML strings of each panel's Id, text, closed state, size and a group's selected panel.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using System.Xml;

namespace Janus.Windows.UI.Dock
{
    public enum PanelGroupStyle { Default = 0, Tab = 1, HorizontalTiles = 2, VerticalTiles = 3, OutlookNavigator = 4 }
    public enum PanelDockStyle { Left = 0, Right = 1, Top = 2, Bottom = 3, Fill = 4 }
    public enum PanelVisualStyle { Standard = 0, OfficeXP = 1, Office2003 = 2, VS2005 = 3, Office2007 = 4, Office2010 = 5 }
    public enum PanelInnerAreaStyle { Default = 0, UseFormatStyle = 1, UseListBoxColors = 2, UseTabPageColors = 3, Window = 4, Office2007 = 5, ContainerPanel = 6 }
    public enum PanelImageAlignment { Near = 0, Far = 1 }
    public enum PanelCaptionStyle { Light = 0, Dark = 1 }
    public enum PanelCaptionDisplayMode { Text = 0, ImageAndText = 1, Image = 2 }
    public enum ActiveCaptionMode { Never = 0, Active = 1, ActiveAndFocused = 2 }
    public enum TabAlignment { Top = 0, Bottom = 1, Left = 2, Right = 3 }

    public class PanelActionEventArgs : EventArgs
    {
        public PanelActionEventArgs(UIPanelBase panel) { Panel = panel; }
        public UIPanelBase Panel { get; private set; }
        public bool Cancel { get; set; }
    }

    public delegate void PanelActionEventHandler(object sender, PanelActionEventArgs e);

    /// <summary>The settings panels take unless they set their own.</summary>
    [TypeConverter(typeof(ExpandableObjectConverter))]
    public class PanelSettings
    {
        public ActiveCaptionMode ActiveCaptionMode { get; set; }
        public bool AutoHideButtonVisible { get; set; } = true;
        public bool CloseButtonVisible { get; set; } = true;
        public bool CaptionVisible { get; set; } = true;
        public PanelCaptionDisplayMode CaptionDisplayMode { get; set; }
        public PanelCaptionStyle CaptionStyle { get; set; }
        public FormatStyle DarkCaptionFormatStyle { get; } = new FormatStyle();
        public FormatStyle CaptionFormatStyle { get; } = new FormatStyle();
        public PanelInnerAreaStyle InnerAreaStyle { get; set; }
        public bool UseActiveCaptionStyle { get; set; }
        public PanelVisualStyle VisualStyle { get; set; }
    }

    public class UIPanelCollection : IEnumerable, IEnumerable<UIPanelBase>
    {
        private readonly List<UIPanelBase> mItems = new List<UIPanelBase>();
        private readonly Action<UIPanelBase> mAdded, mRemoved;

        internal UIPanelCollection(Action<UIPanelBase> added, Action<UIPanelBase> removed) { mAdded = added; mRemoved = removed; }

        public int Count { get { return mItems.Count; } }
        public UIPanelBase this[int index] { get { return mItems[index]; } }
        public UIPanelBase this[string key]
        {
            get { foreach (var p in mItems) if (string.Equals(p.Key, key, StringComparison.OrdinalIgnoreCase)) return p; return null; }
        }

        public void Add(UIPanelBase panel)
        {
            if (mItems.Contains(panel)) return;
            mItems.Add(panel);
            mAdded(panel);
        }

        public void AddRange(UIPanelBase[] panels) { foreach (var p in panels) Add(p); }
        public bool Contains(UIPanelBase panel) { return mItems.Contains(panel); }
        public int IndexOf(UIPanelBase panel) { return mItems.IndexOf(panel); }

        public void Remove(UIPanelBase panel)
        {
            if (mItems.Remove(panel)) mRemoved(panel);
        }

        public IEnumerator<UIPanelBase> GetEnumerator() { return mItems.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return mItems.GetEnumerator(); }
    }

    /// <summary>A panel or panel group: a control with a caption that can be closed, opened and activated.</summary>
    public abstract class UIPanelBase : Panel, ISupportInitialize
    {
        private bool mClosed;
        private InheritableBoolean mCaptionVisible;
        internal readonly Label mCaption;
        internal UIPanelManager mManager;

        protected UIPanelBase()
        {
            // The caption here is a plain label with no close or auto-hide buttons, so
            // CloseButtonVisible and AutoHideButtonVisible change nothing in this stub, unlike the
            // library, whose panel captions show those buttons.
            mCaption = new Label { Dock = DockStyle.Top, Height = 20, TextAlign = System.Drawing.ContentAlignment.MiddleLeft, BackColor = SystemColors.ActiveCaption, ForeColor = SystemColors.ActiveCaptionText, Padding = new Padding(3, 0, 0, 0) };
            Controls.Add(mCaption);
        }

        public Guid Id { get; set; }
        public string Key { get { return Name; } set { Name = value; } }

        /// <summary>The group that holds this panel, if any.</summary>
        [Browsable(false)]
        public UIPanelGroup ParentGroup { get; internal set; }

        [Browsable(false)]
        public UIPanelManager PanelManager
        {
            get { return mManager ?? (ParentGroup != null ? ParentGroup.PanelManager : null); }
        }

        public override string Text
        {
            get { return base.Text; }
            set { base.Text = value; mCaption.Text = value; if (ParentGroup != null) ParentGroup.ChildChanged(); else if (this is UIPanelGroup) ((UIPanelGroup)this).ChildChanged(); }
        }

        public InheritableBoolean CaptionVisible
        {
            get { return mCaptionVisible; }
            set { mCaptionVisible = value; UpdateCaption(); }
        }

        /// <summary>Whether the caption shows: the panel's own setting, else the manager's default.</summary>
        internal bool ShowsCaption
        {
            get
            {
                if (mCaptionVisible != InheritableBoolean.Default) return mCaptionVisible == InheritableBoolean.True;
                if (ParentGroup != null && ParentGroup.GroupStyle == PanelGroupStyle.Tab) return false;
                return true;
            }
        }

        internal void UpdateCaption() { mCaption.Visible = ShowsCaption; mCaption.SendToBack(); }

        public bool Closed
        {
            get { return mClosed; }
            set
            {
                if (mClosed == value) return;
                mClosed = value;
                ApplyVisibility();
                var m = PanelManager;
                if (m != null) m.OnPanelClosedChanged(new PanelActionEventArgs(this));
            }
        }

        internal virtual void ApplyVisibility()
        {
            if (ParentGroup != null) ParentGroup.ChildChanged();
            else Visible = !mClosed;
        }

        /// <summary>
        /// In this stub AutoHide is only stored and written to layouts, and the panel never slides
        /// away, unlike the library, where an auto-hidden panel collapses to a strip at the edge of
        /// the form.
        /// </summary>
        public bool AutoHide { get; set; }
        public InheritableBoolean AutoHideButtonVisible { get; set; }
        public InheritableBoolean CloseButtonVisible { get; set; }
        public InheritableBoolean AllowResize { get; set; }
        public InheritableBoolean BorderCaption { get; set; }
        public InheritableBoolean BorderPanel { get; set; }
        public PanelInnerAreaStyle InnerAreaStyle { get; set; }
        public Point FloatingLocation { get; set; }
        public Size FloatingSize { get; set; }
        public Image Image { get; set; }
        public int ImageIndex { get; set; } = -1;
        public PanelImageAlignment ImageAlignment { get; set; }
        public TabAlignment TabAlignment { get; set; }
        public bool ShowOutlookNavigatorConfigureMenu { get; set; }
        public string InfoText { get; set; }
        public PanelVisualStyle VisualStyle { get; set; }

        /// <summary>Opens the panel, brings it forward in its group and gives it the focus.</summary>
        public void Activate()
        {
            Closed = false;
            if (ParentGroup != null) { ParentGroup.Activate(); ParentGroup.SelectedPanel = this; }
            else BringToFront();
            Focus();
        }

        public void Open() { Closed = false; }
        public void Close() { Closed = true; }

        public virtual void BeginInit() { }
        public virtual void EndInit() { }

        internal virtual void WriteLayout(XmlDocument doc, XmlElement parent)
        {
            var e = doc.CreateElement(this is UIPanelGroup ? "PanelGroup" : "Panel");
            e.SetAttribute("Id", Id.ToString());
            e.SetAttribute("Key", Key ?? "");
            e.SetAttribute("Text", Text ?? "");
            e.SetAttribute("Closed", Closed.ToString());
            e.SetAttribute("AutoHide", AutoHide.ToString());
            e.SetAttribute("Width", Width.ToString(CultureInfo.InvariantCulture));
            e.SetAttribute("Height", Height.ToString(CultureInfo.InvariantCulture));
            parent.AppendChild(e);
            WriteChildren(doc, e);
        }

        internal virtual void WriteChildren(XmlDocument doc, XmlElement e) { }

        internal virtual void ReadLayout(XmlElement e)
        {
            Text = Janus.Windows.UI.Xml.Attr(e, "Text", Text);
            AutoHide = Janus.Windows.UI.Xml.Attr(e, "AutoHide", "False") == "True";
            int w, h;
            if (int.TryParse(Janus.Windows.UI.Xml.Attr(e, "Width", ""), out w) && int.TryParse(Janus.Windows.UI.Xml.Attr(e, "Height", ""), out h))
                Size = new Size(w, h);
            Closed = Janus.Windows.UI.Xml.Attr(e, "Closed", "False") == "True";
        }
    }

    /// <summary>A docking panel; its controls sit in its inner container.</summary>
    public class UIPanel : UIPanelBase
    {
        private UIPanelInnerContainer mInner;

        public UIPanelInnerContainer InnerContainer
        {
            get { return mInner; }
            set
            {
                if (mInner != null) Controls.Remove(mInner);
                mInner = value;
                if (value != null)
                {
                    value.Dock = DockStyle.Fill;
                    Controls.Add(value);
                    value.BringToFront();
                }
            }
        }
    }

    /// <summary>The area of a panel that holds its controls.</summary>
    public class UIPanelInnerContainer : Panel { }

    /// <summary>A pager strip inside a panel (kept as a plain panel): it shows one child control, filling it.</summary>
    public class UIPager : Panel
    {
        private Control mChild;

        /// <summary>The smallest size the pager keeps.</summary>
        public Size MinSize { get { return MinimumSize; } set { MinimumSize = value; } }

        /// <summary>The control the pager shows; setting another replaces it.</summary>
        public Control ChildControl
        {
            get { return mChild; }
            set
            {
                if (mChild == value) return;
                if (mChild != null) Controls.Remove(mChild);
                mChild = value;
                if (mChild != null) { mChild.Dock = DockStyle.Fill; Controls.Add(mChild); }
            }
        }
    }

    /// <summary>A group of panels shown as tabs or as tiles.</summary>
    public class UIPanelGroup : UIPanelBase
    {
        private readonly UIPanelCollection mPanels;
        private readonly ToolStrip mTabs;
        private UIPanelBase mSelected;
        private PanelGroupStyle mStyle;

        public UIPanelGroup()
        {
            mPanels = new UIPanelCollection(ChildAdded, ChildRemoved);
            mTabs = new ToolStrip { Dock = DockStyle.Bottom, GripStyle = ToolStripGripStyle.Hidden, Visible = false };
            Controls.Add(mTabs);
            mCaption.SendToBack(); // the caption docks above the tab strip
        }

        public event EventHandler SelectedPanelChanged;

        public UIPanelCollection Panels { get { return mPanels; } }

        public PanelGroupStyle GroupStyle
        {
            get { return mStyle; }
            set { mStyle = value; ChildChanged(); }
        }

        public bool StaticGroup { get; set; }

        public UIPanelBase SelectedPanel
        {
            get { return mSelected; }
            set
            {
                if (ReferenceEquals(mSelected, value)) return;
                mSelected = value;
                ChildChanged();
                var h = SelectedPanelChanged;
                if (h != null) h(this, EventArgs.Empty);
            }
        }

        private void ChildAdded(UIPanelBase p)
        {
            p.ParentGroup = this;
            if (!Controls.Contains(p)) Controls.Add(p);
            p.UpdateCaption();
            if (mSelected == null) mSelected = p;
            ChildChanged();
        }

        private void ChildRemoved(UIPanelBase p)
        {
            p.ParentGroup = null;
            Controls.Remove(p);
            if (ReferenceEquals(mSelected, p)) mSelected = null;
            ChildChanged();
        }

        private bool IsTabbed { get { return mStyle == PanelGroupStyle.Tab || mStyle == PanelGroupStyle.OutlookNavigator; } }

        /// <summary>Shows the selected panel (tabs) or all open panels (tiles) and the strip of tab buttons.</summary>
        internal void ChildChanged()
        {
            if (mPanels == null) return;
            var open = new List<UIPanelBase>();
            foreach (var p in mPanels) if (!p.Closed) open.Add(p);
            if (IsTabbed && (mSelected == null || mSelected.Closed) && open.Count > 0) mSelected = open[0];
            foreach (var p in mPanels)
            {
                p.UpdateCaption();
                p.Visible = !p.Closed && (!IsTabbed || ReferenceEquals(p, mSelected));
            }
            mTabs.Items.Clear();
            if (IsTabbed)
            {
                mTabs.Dock = TabAlignment == TabAlignment.Top ? DockStyle.Top : DockStyle.Bottom;
                foreach (var p in open)
                {
                    var panel = p;
                    var b = new ToolStripButton(p.Text) { Checked = ReferenceEquals(p, mSelected), Tag = p };
                    b.Click += (s, e) => SelectedPanel = panel;
                    mTabs.Items.Add(b);
                }
            }
            mTabs.Visible = IsTabbed && open.Count > 1;
            // A tabbed group's caption tells the selected panel.
            mCaption.Text = IsTabbed && mSelected != null && !string.IsNullOrEmpty(mSelected.Text) ? mSelected.Text : Text;
            PerformLayout();
        }

        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            if (mPanels == null) return;
            Rectangle r = DisplayRectangle;
            foreach (Control c in Controls)
            {
                if (c is UIPanelBase || !c.Visible || c.Dock == DockStyle.None) continue;
                if (c.Dock == DockStyle.Top) { r.Y += c.Height; r.Height -= c.Height; }
                else if (c.Dock == DockStyle.Bottom) r.Height -= c.Height;
            }
            var shown = new List<UIPanelBase>();
            foreach (var p in mPanels) if (p.Visible) shown.Add(p);
            if (shown.Count == 0) return;
            if (IsTabbed || mStyle == PanelGroupStyle.Default && shown.Count == 1)
            {
                foreach (var p in shown) p.Bounds = r;
                return;
            }
            bool across = mStyle == PanelGroupStyle.HorizontalTiles;
            int total = across ? r.Width : r.Height, pos = 0;
            for (int i = 0; i < shown.Count; i++)
            {
                int size = i == shown.Count - 1 ? total - pos : total / shown.Count;
                shown[i].Bounds = across ? new Rectangle(r.X + pos, r.Y, size, r.Height) : new Rectangle(r.X, r.Y + pos, r.Width, size);
                pos += size;
            }
        }

        internal override void WriteChildren(XmlDocument doc, XmlElement e)
        {
            if (mSelected != null) e.SetAttribute("SelectedPanel", mSelected.Id.ToString());
            foreach (var p in mPanels) p.WriteLayout(doc, e);
        }

        internal override void ReadLayout(XmlElement e)
        {
            base.ReadLayout(e);
            foreach (XmlElement ce in e.ChildNodes)
            {
                var p = Find(ce);
                if (p != null) p.ReadLayout(ce);
            }
            string sel = Janus.Windows.UI.Xml.Attr(e, "SelectedPanel", "");
            foreach (var p in mPanels) if (p.Id.ToString() == sel) SelectedPanel = p;
            ChildChanged();
        }

        internal UIPanelBase Find(XmlElement e)
        {
            string id = e.GetAttribute("Id"), key = e.GetAttribute("Key");
            foreach (var p in mPanels) if (p.Id != Guid.Empty && p.Id.ToString() == id) return p;
            foreach (var p in mPanels) if (!string.IsNullOrEmpty(key) && p.Key == key) return p;
            return null;
        }
    }

    /// <summary>The arrangement of a manager's panels, as an XML string.</summary>
    public class UIPanelLayout
    {
        internal UIPanelManager Manager;

        public UIPanelLayout() { XmlString = "<PanelLayout />"; }

        public string Key { get; set; }
        public string Description { get; set; }
        internal string XmlString { get; set; }
        public bool IsCurrentLayout { get { return Manager != null && ReferenceEquals(Manager.CurrentLayout, this); } }

        public string GetXmlString() { return XmlString; }

        public static UIPanelLayout FromXMLString(string xml)
        {
            Janus.Windows.UI.Xml.Parse(xml);
            return new UIPanelLayout { XmlString = xml };
        }

        /// <summary>Takes the manager's present arrangement into this layout.</summary>
        public void Update()
        {
            if (Manager != null) XmlString = Manager.BuildLayoutXml();
        }
    }

    public class UIPanelLayoutCollection : IEnumerable
    {
        private readonly List<UIPanelLayout> mItems = new List<UIPanelLayout>();
        private readonly UIPanelManager mManager;
        internal UIPanelLayoutCollection(UIPanelManager m) { mManager = m; }
        public int Count { get { return mItems.Count; } }
        public UIPanelLayout this[int index] { get { return mItems[index]; } }
        public UIPanelLayout this[string key] { get { foreach (var l in mItems) if (l.Key == key) return l; return null; } }
        public UIPanelLayout Add(UIPanelLayout layout) { layout.Manager = mManager; mItems.Add(layout); return layout; }
        public bool Contains(string key) { return this[key] != null; }
        public void Remove(UIPanelLayout layout) { mItems.Remove(layout); }
        public void Clear() { mItems.Clear(); }
        public IEnumerator GetEnumerator() { return mItems.GetEnumerator(); }
    }

    /// <summary>Docks a form's panels and keeps their layouts.</summary>
    public class UIPanelManager : Component, ISupportInitialize
    {
        private class DockInfo
        {
            public Guid Id, Parent;
            public PanelGroupStyle Style;
            public PanelDockStyle Dock = PanelDockStyle.Left;
            public bool TopLevel;
            public Size Size;
            public int Extent;
        }

        private readonly UIPanelCollection mPanels;
        private readonly UIPanelLayoutCollection mLayouts;
        private readonly Dictionary<Guid, DockInfo> mInfo = new Dictionary<Guid, DockInfo>();
        private UIPanelLayout mCurrentLayout;

        public UIPanelManager()
        {
            mPanels = new UIPanelCollection(p => { p.mManager = this; }, p => { p.mManager = null; });
            mLayouts = new UIPanelLayoutCollection(this);
        }

        public UIPanelManager(IContainer container) : this()
        {
            if (container != null) container.Add(this);
        }

        public event CancelEventHandler CurrentLayoutChanging;
        public event EventHandler CurrentLayoutChanged;
        public event PanelActionEventHandler PanelClosedChanged;

        public UIPanelCollection Panels { get { return mPanels; } }
        public UIPanelLayoutCollection Layouts { get { return mLayouts; } }
        public PanelSettings DefaultPanelSettings { get; } = new PanelSettings();
        public Control ContainerControl { get; set; }
        public ImageList ImageList { get; set; }
        public ImageList LargeImageList { get; set; }
        /// <summary>
        /// This stub adds no splitters between docked panels, so users cannot drag a panel's edge
        /// whatever this is set to, unlike the library, which lets users resize docked panels.
        /// </summary>
        public bool AllowPanelResize { get; set; } = true;
        public Color BackColorGradientAutoHideStrip { get; set; }
        public string BuiltInTextsData { get; set; }
        public PanelVisualStyle VisualStyle { get; set; }
        public Guid Id { get; set; }

        public void BeginInit() { }
        public void EndInit() { }

        public void BeginPanelInfo() { mInfo.Clear(); }

        public void AddDockPanelInfo(Guid id, PanelGroupStyle style, PanelDockStyle dock, bool visible, Size size, bool autoSize)
        {
            mInfo[id] = new DockInfo { Id = id, Style = style, Dock = dock, TopLevel = true, Size = size };
        }

        public void AddDockPanelInfo(Guid id, PanelGroupStyle style, bool staticGroup, PanelDockStyle dock, bool visible, Size size, bool autoSize)
        {
            AddDockPanelInfo(id, style, dock, visible, size, autoSize);
        }

        public void AddDockPanelInfo(Guid id, PanelDockStyle dock, Size size)
        {
            mInfo[id] = new DockInfo { Id = id, Dock = dock, TopLevel = true, Size = size };
        }

        public void AddDockPanelInfo(Guid id, PanelDockStyle dock, bool visible, Size size, bool autoSize)
        {
            AddDockPanelInfo(id, dock, size);
        }

        public void AddDockPanelInfo(Guid id, Guid parentId, PanelGroupStyle style, bool visible, int extent, bool autoSize)
        {
            mInfo[id] = new DockInfo { Id = id, Parent = parentId, Style = style, Extent = extent };
        }

        public void AddDockPanelInfo(Guid id, Guid parentId, PanelGroupStyle style, bool staticGroup, bool visible, int extent, bool autoSize)
        {
            AddDockPanelInfo(id, parentId, style, visible, extent, autoSize);
        }

        public void AddDockPanelInfo(Guid id, Guid parentId, int extent, bool visible)
        {
            mInfo[id] = new DockInfo { Id = id, Parent = parentId, Extent = extent };
        }

        /// <summary>
        /// This stub ignores floating panel information, so these overloads place no panel in a
        /// floating window, unlike the library, which floats the panel at the given location and
        /// size.
        /// </summary>
        public void AddFloatingPanelInfo(Guid id, PanelGroupStyle style, bool visible, Point location, Size size, bool autoSize) { }
        public void AddFloatingPanelInfo(Guid id, PanelGroupStyle style, bool staticGroup, bool visible, Point location, Size size, bool autoSize) { }
        public void AddFloatingPanelInfo(Guid id, Point location, Size size, bool autoSize) { }
        // Added for part 002 (additive): the overloads its designers call.
        public void AddDockPanelInfo(Guid id, PanelDockStyle dock, Size size, bool visible)
        {
            AddDockPanelInfo(id, dock, size);
        }

        public void AddFloatingPanelInfo(Guid id, Guid parentId, int extent, bool visible)
        {
            mInfo[id] = new DockInfo { Id = id, Parent = parentId, Extent = extent };
        }

        /// <summary>Docks the top-level panels in the container as the dock information says.</summary>
        public void EndPanelInfo()
        {
            foreach (var p in mPanels)
            {
                DockInfo info;
                if (!mInfo.TryGetValue(p.Id, out info) || !info.TopLevel) { if (p.Dock == DockStyle.None) p.Dock = DockStyle.Fill; continue; }
                switch (info.Dock)
                {
                    case PanelDockStyle.Fill: p.Dock = DockStyle.Fill; break;
                    case PanelDockStyle.Top: p.Dock = DockStyle.Top; p.Height = info.Size.Height; break;
                    case PanelDockStyle.Bottom: p.Dock = DockStyle.Bottom; p.Height = info.Size.Height; break;
                    case PanelDockStyle.Right: p.Dock = DockStyle.Right; p.Width = info.Size.Width; break;
                    default: p.Dock = DockStyle.Left; p.Width = info.Size.Width; break;
                }
                if (p.Dock != DockStyle.Fill) p.SendToBack(); else p.BringToFront();
            }
        }

        public UIPanelLayout GetLayout()
        {
            return new UIPanelLayout { Manager = this, XmlString = BuildLayoutXml() };
        }

        public UIPanelLayout CurrentLayout
        {
            get { return mCurrentLayout; }
            set
            {
                var e = new CancelEventArgs();
                var h = CurrentLayoutChanging;
                if (h != null) h(this, e);
                if (e.Cancel) return;
                mCurrentLayout = value;
                if (value != null) { value.Manager = this; ApplyLayoutXml(value.XmlString); }
                var c = CurrentLayoutChanged;
                if (c != null) c(this, EventArgs.Empty);
            }
        }

        internal string BuildLayoutXml()
        {
            var doc = new XmlDocument();
            var root = doc.CreateElement("PanelLayout");
            doc.AppendChild(root);
            foreach (var p in mPanels) p.WriteLayout(doc, root);
            return doc.OuterXml;
        }

        internal void ApplyLayoutXml(string xml)
        {
            var doc = Janus.Windows.UI.Xml.Parse(xml);
            foreach (XmlElement e in doc.DocumentElement.ChildNodes)
            {
                string id = e.GetAttribute("Id"), key = e.GetAttribute("Key");
                UIPanelBase found = null;
                foreach (var p in mPanels)
                    if ((p.Id != Guid.Empty && p.Id.ToString() == id) || (!string.IsNullOrEmpty(key) && p.Key == key)) { found = p; break; }
                if (found != null) found.ReadLayout(e);
            }
        }

        internal void OnPanelClosedChanged(PanelActionEventArgs e)
        {
            var h = PanelClosedChanged;
            if (h != null) h(this, e);
        }
    }
}
