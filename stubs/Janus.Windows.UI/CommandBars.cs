// Stands in for Janus.Windows.UI.CommandBars (command manager, command bars, rebars, commands and
// context menus). Built on the Windows Forms ToolStrip and ContextMenuStrip: a command bar shows its
// commands as ToolStrip items; a command placed on a bar or menu is a link that names its base command
// in the manager by Key; clicking it raises Click on the command and CommandClick on the manager.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Text;
using System.Windows.Forms;
using System.Xml;

namespace Janus.Windows.UI.CommandBars
{
    public enum CommandType { Command = 0, Separator = 1, ToggleButton = 2, ContainerMenu = 3, PopupContainer = 4, DomainUpDown = 5, ComboBoxCommand = 6, TextBoxCommand = 7, ControlContainer = 8, MdiWindowList = 9 }
    public enum CommandStyle { Default = 0, Text = 1, Image = 2, TextImage = 3 }
    public enum FrequencyMode { Default = 0, Primary = 1, Occasional = 2, Rare = 3 }
    public enum TextImageRelation { Default = 0, ImageBeforeText = 1, ImageAboveText = 2, TextBeforeImage = 3, TextAboveImage = 4 }
    public enum ContentAlignment { Default = 0, TopLeft, TopCenter, TopRight, MiddleLeft, MiddleCenter, MiddleRight, BottomLeft, BottomCenter, BottomRight }
    public enum BarsDockStyle { Top = 0, Bottom = 1, Left = 2, Right = 3, Floating = 4, None = 5 }
    public enum CommandAlignment { Near = 0, Far = 1 }
    public enum View { Default = 0, SmallIcon = 1, LargeIcon = 2 }
    public enum DropDownButtonStyle { Default = 0, NoDropDown = 1, DropDown = 2 }
    public enum CommandBarType { ToolBar = 0, Menu = 1 }

    public class CommandEventArgs : EventArgs
    {
        public CommandEventArgs(UICommand command) { Command = command; }
        public UICommand Command { get; private set; }
    }

    public delegate void CommandEventHandler(object sender, CommandEventArgs e);

    /// <summary>Anything that owns a list of commands: a manager, a bar, a context menu or a container command.</summary>
    internal interface ICommandOwner
    {
        UICommandManager OwnerManager { get; }
        void CommandsChanged();
    }

    /// <summary>A list of commands, reachable by position or by Key.</summary>
    public class UICommandCollection : IEnumerable, IEnumerable<UICommand>
    {
        private readonly List<UICommand> mItems = new List<UICommand>();
        internal readonly ICommandOwner Owner;

        internal UICommandCollection(ICommandOwner owner) { Owner = owner; }

        public int Count { get { return mItems.Count; } }

        public UICommand this[int index] { get { return mItems[index]; } }

        public UICommand this[string key]
        {
            get
            {
                foreach (UICommand c in mItems)
                    if (string.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase)) return c;
                return null;
            }
        }

        // A command belongs to the first list it is put in (the same base command may sit in two managers).
        private void Own(UICommand c) { if (c.Parent == null) c.Parent = Owner; }
        private void Disown(UICommand c) { if (ReferenceEquals(c.Parent, Owner) && !mItems.Contains(c)) c.Parent = null; }

        public UICommand Add(UICommand command)
        {
            Own(command);
            mItems.Add(command);
            Owner.CommandsChanged();
            return command;
        }

        public UICommand Add(string key, string text)
        {
            return Add(new UICommand(key, text));
        }

        public void AddRange(UICommand[] commands)
        {
            foreach (UICommand c in commands) { Own(c); mItems.Add(c); }
            Owner.CommandsChanged();
        }

        public UICommand AddSeparator()
        {
            var s = new UICommand("Separator") { CommandType = CommandType.Separator };
            return Add(s);
        }

        public void Insert(int index, UICommand command)
        {
            Own(command);
            mItems.Insert(index, command);
            Owner.CommandsChanged();
        }

        public bool Contains(UICommand command) { return mItems.Contains(command); }
        public bool Contains(string key) { return this[key] != null; }
        public int IndexOf(UICommand command) { return mItems.IndexOf(command); }
        public int IndexOf(string key) { var c = this[key]; return c == null ? -1 : mItems.IndexOf(c); }

        public void Remove(UICommand command)
        {
            if (mItems.Remove(command)) { Disown(command); Owner.CommandsChanged(); }
        }

        public void Remove(string key)
        {
            var c = this[key];
            if (c != null) Remove(c);
        }

        public void RemoveAt(int index) { Remove(mItems[index]); }

        public void Clear()
        {
            var old = mItems.ToArray();
            mItems.Clear();
            foreach (var c in old) Disown(c);
            Owner.CommandsChanged();
        }

        internal void SetAll(IEnumerable<UICommand> commands)
        {
            mItems.Clear();
            foreach (var c in commands) { c.Parent = Owner; mItems.Add(c); }
            Owner.CommandsChanged();
        }

        public IEnumerator<UICommand> GetEnumerator() { return mItems.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return mItems.GetEnumerator(); }
    }

    /// <summary>
    /// A command. Put in the manager's Commands it is a base command; put on a bar, a menu or under another
    /// command it is a link that takes what it doesn't set itself from the base command with its Key.
    /// </summary>
    [DesignTimeVisible(false), ToolboxItem(false)]
    public class UICommand : Component, ICommandOwner
    {
        private string mText, mToolTipText;
        private Image mImage;
        private int mImageIndex = -1, mLargeImageIndex = -1;
        private object mTag;
        private Shortcut mShortcut = Shortcut.None;
        private InheritableBoolean mVisible, mEnabled, mChecked;
        private static long sEnabledSettings;
        private long mEnabledSetting;
        private CommandType? mCommandType;
        private CommandStyle mCommandStyle;
        private readonly UICommandCollection mCommands;

        public UICommand() : this("", "") { }
        public UICommand(string key) : this(key, "") { }
        public UICommand(string key, string text)
        {
            Key = key;
            mText = string.IsNullOrEmpty(text) ? null : text;
            mCommands = new UICommandCollection(this);
        }
        public UICommand(string key, string text, int imageIndex) : this(key, text) { mImageIndex = imageIndex; }

        public event CommandEventHandler Click;
        public event CommandEventHandler Popup;
        public event CommandEventHandler CloseUp;

        internal ICommandOwner Parent { get; set; }

        public string Key { get; set; }
        public string Name { get; set; }

        /// <summary>The manager this command belongs to, through its bar, menu or parent command.</summary>
        [Browsable(false)]
        public UICommandManager CommandManager
        {
            get { return Parent == null ? null : Parent.OwnerManager; }
        }

        /// <summary>The command of the manager with this command's Key (itself when it is that command).</summary>
        [Browsable(false)]
        public UICommand BaseCommand
        {
            get
            {
                var m = CommandManager;
                if (m == null || string.IsNullOrEmpty(Key)) return this;
                var b = m.Commands[Key];
                return b ?? this;
            }
        }

        private UICommand Base { get { var b = BaseCommand; return ReferenceEquals(b, this) ? null : b; } }

        public string Text
        {
            get { return mText ?? (Base != null ? Base.Text : ""); }
            set { mText = value; Changed(); }
        }

        public string ToolTipText
        {
            get { return mToolTipText ?? (Base != null ? Base.ToolTipText : ""); }
            set { mToolTipText = value; Changed(); }
        }

        public Image Image
        {
            get { return mImage ?? (Base != null ? Base.Image : null); }
            set { mImage = value; Changed(); }
        }

        public int ImageIndex
        {
            get { return mImageIndex >= 0 || Base == null ? mImageIndex : Base.ImageIndex; }
            set { mImageIndex = value; Changed(); }
        }

        public int LargeImageIndex
        {
            get { return mLargeImageIndex >= 0 || Base == null ? mLargeImageIndex : Base.LargeImageIndex; }
            set { mLargeImageIndex = value; }
        }

        public object Tag
        {
            get { return mTag ?? (Base != null ? Base.Tag : null); }
            set { mTag = value; }
        }

        public Shortcut Shortcut
        {
            get { return mShortcut != Shortcut.None || Base == null ? mShortcut : Base.Shortcut; }
            set { mShortcut = value; Changed(); }
        }

        public CommandType CommandType
        {
            get { return mCommandType ?? (Base != null ? Base.CommandType : CommandType.Command); }
            set { mCommandType = value; Changed(true); }
        }

        public CommandStyle CommandStyle
        {
            get { return mCommandStyle != CommandStyle.Default || Base == null ? mCommandStyle : Base.CommandStyle; }
            set { mCommandStyle = value; Changed(); }
        }

        /// <summary>Visible: a link shows when both it and its base command are visible.</summary>
        public InheritableBoolean Visible
        {
            get { return mVisible; }
            set { mVisible = value; Changed(); }
        }

        public InheritableBoolean Enabled
        {
            get { return mEnabled; }
            set { mEnabled = value; mEnabledSetting = ++sEnabledSettings; Changed(); }
        }

        public InheritableBoolean Checked
        {
            get { return mChecked; }
            set { mChecked = value; Changed(); }
        }

        /// <summary>Whether the command is checked, its own setting or else its base command's.</summary>
        [Browsable(false)]
        public bool IsChecked
        {
            get { return mChecked == InheritableBoolean.Default ? (Base != null && Base.IsChecked) : mChecked == InheritableBoolean.True; }
            set { Checked = value ? InheritableBoolean.True : InheritableBoolean.False; }
        }

        [Browsable(false)]
        public bool IsVisible
        {
            get { return Inherit.Resolve(mVisible, true) && (Base == null || Base.IsVisible); }
        }

        /// <summary>
        /// Enabled: a link follows its own setting unless its base command was set later (a setting of the manager's command
        /// reaches all its links), and is never enabled while its base command is not.
        /// </summary>
        [Browsable(false)]
        public bool IsEnabled
        {
            get { var b = Base; return (b != null && b.mEnabledSetting > mEnabledSetting || Inherit.Resolve(mEnabled, true)) && (b == null || b.IsEnabled); }
        }

        /// <summary>The child commands (for a link: its base command's, when it has none of its own).</summary>
        public UICommandCollection Commands { get { return EffectiveCommands; } }

        internal UICommandCollection EffectiveCommands
        {
            get { return mCommands.Count == 0 && Base != null ? Base.EffectiveCommands : mCommands; }
        }

        public InheritableBoolean IsEditableControl { get; set; }
        public InheritableBoolean AllowFloatingChildren { get; set; }
        public InheritableBoolean ShowTextInContainers { get; set; }
        public int ControlWidth { get; set; }
        private DropDownButtonStyle mDropDownButtonStyle;
        public DropDownButtonStyle DropDownButtonStyle
        {
            get { return mDropDownButtonStyle; }
            set { mDropDownButtonStyle = value; Changed(true); }
        }
        public FrequencyMode FrequencyMode { get; set; }
        public ContentAlignment ImageAlignment { get; set; }
        public ContentAlignment TextAlignment { get; set; }
        public TextImageRelation TextImageRelation { get; set; }
        public CommandAlignment Alignment { get; set; }
        public UICommandBar FloatingBar { get; set; }
        public Control Control { get; set; }

        /// <summary>Opens this command's drop-down where it shows on a bar.</summary>
        public void Expand()
        {
            var m = CommandManager;
            if (m != null) m.ExpandCommand(this);
        }

        /// <summary>Clicks the command as the user would.</summary>
        public void PerformClick() { Invoke(); }

        /// <summary>Raises the command's click events from code.</summary>
        public void InvokeOnClick() { Invoke(); }

        public void Invoke()
        {
            var m = CommandManager;
            if (m != null) m.RaiseCommandClick(this, null);
            else OnClick(new CommandEventArgs(this));
        }

        internal void OnClick(CommandEventArgs e) { var h = Click; if (h != null) h(this, e); }
        internal void OnPopup(CommandEventArgs e) { var h = Popup; if (h != null) h(this, e); }
        internal void OnCloseUp(CommandEventArgs e) { var h = CloseUp; if (h != null) h(this, e); }

        /// <summary>Brings the bars up to date; a change of kind (type, children) recreates their items.</summary>
        private void Changed(bool structure = false)
        {
            var m = CommandManager;
            if (m != null) m.RefreshViews(structure);
        }

        UICommandManager ICommandOwner.OwnerManager { get { return CommandManager; } }
        void ICommandOwner.CommandsChanged() { Changed(true); }

        public override string ToString() { return Key ?? base.ToString(); }
    }

    /// <summary>Bars of a manager or of a rebar, reachable by Key.</summary>
    public class UICommandBarCollection : IEnumerable, IEnumerable<UICommandBar>
    {
        private readonly List<UICommandBar> mItems = new List<UICommandBar>();
        private readonly Action<UICommandBar> mAdded, mRemoved;

        internal UICommandBarCollection(Action<UICommandBar> added, Action<UICommandBar> removed)
        {
            mAdded = added; mRemoved = removed;
        }

        public int Count { get { return mItems.Count; } }
        public UICommandBar this[int index] { get { return mItems[index]; } }
        public UICommandBar this[string key]
        {
            get
            {
                foreach (var b in mItems) if (string.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase)) return b;
                return null;
            }
        }

        public UICommandBar Add(UICommandBar bar)
        {
            if (!mItems.Contains(bar)) { mItems.Add(bar); if (mAdded != null) mAdded(bar); }
            return bar;
        }

        public void AddRange(UICommandBar[] bars) { foreach (var b in bars) Add(b); }
        public bool Contains(UICommandBar bar) { return mItems.Contains(bar); }
        public bool Contains(string key) { return this[key] != null; }

        public void Remove(UICommandBar bar)
        {
            if (mItems.Remove(bar) && mRemoved != null) mRemoved(bar);
        }

        public void Clear() { foreach (var b in mItems.ToArray()) Remove(b); }

        public IEnumerator<UICommandBar> GetEnumerator() { return mItems.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return mItems.GetEnumerator(); }
    }

    public class UIContextMenuCollection : IEnumerable
    {
        private readonly List<UIContextMenu> mItems = new List<UIContextMenu>();
        private readonly UICommandManager mManager;
        internal UIContextMenuCollection(UICommandManager m) { mManager = m; }
        public int Count { get { return mItems.Count; } }
        public UIContextMenu this[int index] { get { return mItems[index]; } }
        public UIContextMenu this[string key]
        {
            get { foreach (var c in mItems) if (c.Key == key) return c; return null; }
        }
        public UIContextMenu Add(UIContextMenu menu)
        {
            if (!mItems.Contains(menu)) mItems.Add(menu);
            if (menu.CommandManager == null) menu.CommandManager = mManager;
            return menu;
        }
        public void AddRange(UIContextMenu[] menus) { foreach (var m in menus) Add(m); }
        public void Remove(UIContextMenu menu) { mItems.Remove(menu); }
        public IEnumerator GetEnumerator() { return mItems.GetEnumerator(); }
    }

    /// <summary>The arrangement of a manager's bars, as an XML string.</summary>
    public class UICommandBarsLayout
    {
        internal UICommandManager Manager;

        public UICommandBarsLayout() { XmlString = "<CommandBarsLayout />"; }

        public string Key { get; set; }
        public string Description { get; set; }
        public bool IsCurrentLayout { get { return Manager != null && ReferenceEquals(Manager.CurrentLayout, this); } }

        internal string XmlString { get; set; }

        public string GetXmlString() { return XmlString; }

        public static UICommandBarsLayout FromXMLString(string xml)
        {
            Janus.Windows.UI.Xml.Parse(xml); // refuses what isn't XML
            return new UICommandBarsLayout { XmlString = xml };
        }

        /// <summary>Takes the manager's present arrangement into this layout.</summary>
        public void Update()
        {
            if (Manager != null) XmlString = Manager.BuildLayoutXml();
        }
    }

    public class UICommandBarsLayoutCollection : IEnumerable
    {
        private readonly List<UICommandBarsLayout> mItems = new List<UICommandBarsLayout>();
        private readonly UICommandManager mManager;
        internal UICommandBarsLayoutCollection(UICommandManager m) { mManager = m; }
        public int Count { get { return mItems.Count; } }
        public UICommandBarsLayout this[int index] { get { return mItems[index]; } }
        public UICommandBarsLayout this[string key]
        {
            get { foreach (var l in mItems) if (l.Key == key) return l; return null; }
        }
        public UICommandBarsLayout Add(UICommandBarsLayout layout)
        {
            layout.Manager = mManager;
            mItems.Add(layout);
            return layout;
        }
        public bool Contains(string key) { return this[key] != null; }
        public void Remove(UICommandBarsLayout layout) { mItems.Remove(layout); }
        public void Clear() { mItems.Clear(); }
        public IEnumerator GetEnumerator() { return mItems.GetEnumerator(); }
    }

    /// <summary>
    /// Holds the commands of a form and the bars and menus that show them; raises CommandClick for any of them.
    /// </summary>
    public class UICommandManager : Component, ISupportInitialize, ICommandOwner
    {
        private readonly UICommandCollection mCommands;
        private readonly UICommandBarCollection mBars;
        private readonly List<UICommandBar> mKnownBars = new List<UICommandBar>();
        private readonly UIContextMenuCollection mMenus;
        private readonly UICommandBarsLayoutCollection mLayouts;
        private UICommandBarsLayout mCurrentLayout;
        private bool mInitializing;
        private Control mContainer;

        public UICommandManager()
        {
            mCommands = new UICommandCollection(this);
            mBars = new UICommandBarCollection(BarAdded, BarRemoved);
            mMenus = new UIContextMenuCollection(this);
            mLayouts = new UICommandBarsLayoutCollection(this);
            EditContextMenu = new UIContextMenu();
        }

        public UICommandManager(IContainer container) : this()
        {
            if (container != null) container.Add(this);
        }

        public event CommandEventHandler CommandClick;
        public event CommandEventHandler CommandPopup;
        public event CommandEventHandler CommandCloseUp;
        public event CommandEventHandler CommandMouseHover;

        public UICommandCollection Commands { get { return mCommands; } }
        public UICommandBarCollection CommandBars { get { return mBars; } }
        public UIContextMenuCollection ContextMenus { get { return mMenus; } }
        public UICommandBarsLayoutCollection Layouts { get { return mLayouts; } }

        public UIRebar TopRebar { get; set; }
        public UIRebar BottomRebar { get; set; }
        public UIRebar LeftRebar { get; set; }
        public UIRebar RightRebar { get; set; }

        public Control ContainerControl
        {
            get { return mContainer; }
            set
            {
                if (mContainer is Form) ((Form)mContainer).KeyDown -= ContainerKeyDown;
                mContainer = value;
                var f = value as Form;
                if (f != null) { f.KeyPreview = true; f.KeyDown += ContainerKeyDown; }
            }
        }

        public UIContextMenu EditContextMenu { get; set; }
        public Guid Id { get; set; }
        public ImageList ImageList { get; set; }
        public ImageList LargeImageList { get; set; }
        public Size LargeImageSize { get; set; }
        public Size SmallImageSize { get; set; }
        public DropDownAnimation MenuAnimation { get; set; }
        public string SettingsKey { get; set; }
        public string BuiltInTextsData { get; set; }
        public InheritableBoolean ShowAddRemoveButton { get; set; }
        public InheritableBoolean ShowCustomizeButton { get; set; }
        public bool ShowQuickCustomizeMenu { get; set; }
        public bool ShowShortcutInToolTips { get; set; }
        public bool ShowToolTipOnMenus { get; set; }
        public bool AlwaysShowFullMenus { get; set; }
        public View View { get; set; }
        public VisualStyle VisualStyle { get; set; }
        public object Tag { get; set; }

        public void BeginInit() { mInitializing = true; }
        public void EndInit()
        {
            mInitializing = false;
            RefreshViews();
        }

        internal bool Initializing { get { return mInitializing; } }

        /// <summary>Shows the given context menu when the user right-clicks the control (or the notify icon).</summary>
        public void SetContextMenu(object target, UIContextMenu menu)
        {
            if (menu != null && menu.CommandManager == null) menu.CommandManager = this;
            var c = target as Control;
            if (c != null) { c.ContextMenuStrip = menu; return; }
            var n = target as NotifyIcon;
            if (n != null) n.ContextMenuStrip = menu;
        }

        public UIContextMenu GetContextMenu(object target)
        {
            var c = target as Control;
            if (c != null) return c.ContextMenuStrip as UIContextMenu;
            var n = target as NotifyIcon;
            return n == null ? null : n.ContextMenuStrip as UIContextMenu;
        }

        private void BarAdded(UICommandBar bar)
        {
            if (!mKnownBars.Contains(bar)) mKnownBars.Add(bar);
            if (bar.CommandManager != this) bar.CommandManager = this;
            bar.Visible = true;
        }

        private void BarRemoved(UICommandBar bar)
        {
            bar.Visible = false;
        }

        /// <summary>The present arrangement of the bars as a new layout.</summary>
        public UICommandBarsLayout GetLayout()
        {
            return new UICommandBarsLayout { Manager = this, XmlString = BuildLayoutXml(), Key = SettingsKey };
        }

        public UICommandBarsLayout CurrentLayout
        {
            get { return mCurrentLayout; }
            set
            {
                mCurrentLayout = value;
                if (value != null) { value.Manager = this; ApplyLayoutXml(value.XmlString); }
            }
        }

        internal string BuildLayoutXml()
        {
            var doc = new XmlDocument();
            var root = doc.CreateElement("CommandBarsLayout");
            doc.AppendChild(root);
            foreach (UICommandBar bar in mBars)
            {
                var be = doc.CreateElement("CommandBar");
                be.SetAttribute("Key", bar.Key ?? "");
                be.SetAttribute("Text", bar.Text ?? "");
                be.SetAttribute("DockStyle", bar.DockStyle.ToString());
                be.SetAttribute("RowIndex", bar.RowIndex.ToString());
                be.SetAttribute("Visible", bar.Visible.ToString());
                foreach (UICommand c in bar.Commands)
                {
                    var ce = doc.CreateElement("Command");
                    ce.SetAttribute("Key", c.Key ?? "");
                    if (c.CommandType == CommandType.Separator) ce.SetAttribute("Separator", "True");
                    ce.SetAttribute("Visible", c.Visible.ToString());
                    be.AppendChild(ce);
                }
                root.AppendChild(be);
            }
            return doc.OuterXml;
        }

        /// <summary>The bars named in the layout, in its order, with its commands; bars it doesn't name leave.</summary>
        internal void ApplyLayoutXml(string xml)
        {
            var doc = Janus.Windows.UI.Xml.Parse(xml);
            var wanted = new List<UICommandBar>();
            foreach (XmlElement be in doc.DocumentElement.SelectNodes("CommandBar"))
            {
                string key = be.GetAttribute("Key");
                UICommandBar bar = null;
                foreach (var b in mKnownBars) if (string.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase)) { bar = b; break; }
                if (bar == null)
                {
                    bar = new UICommandBar { Key = key, Name = key };
                    mKnownBars.Add(bar);
                    bar.CommandManager = this;
                    var rebar = TopRebar;
                    if (rebar != null) rebar.CommandBars.Add(bar);
                }
                bar.Text = Janus.Windows.UI.Xml.Attr(be, "Text", bar.Text);
                BarsDockStyle ds;
                if (Enum.TryParse(Janus.Windows.UI.Xml.Attr(be, "DockStyle", ""), out ds)) bar.DockStyle = ds;
                int row;
                if (int.TryParse(Janus.Windows.UI.Xml.Attr(be, "RowIndex", ""), out row)) bar.RowIndex = row;
                var old = new List<UICommand>(bar.Commands);
                var cmds = new List<UICommand>();
                foreach (XmlElement ce in be.SelectNodes("Command"))
                {
                    string ck = ce.GetAttribute("Key");
                    bool sep = ce.GetAttribute("Separator") == "True";
                    UICommand link = old.Find(c => string.Equals(c.Key, ck, StringComparison.OrdinalIgnoreCase) && !cmds.Contains(c));
                    if (link == null)
                    {
                        if (!sep && mCommands[ck] == null) continue; // a command the form no longer has
                        link = new UICommand(ck);
                        if (sep) link.CommandType = CommandType.Separator;
                    }
                    InheritableBoolean v;
                    if (Enum.TryParse(Janus.Windows.UI.Xml.Attr(ce, "Visible", ""), out v)) link.Visible = v;
                    cmds.Add(link);
                }
                bar.Commands.SetAll(cmds);
                wanted.Add(bar);
            }
            foreach (var b in new List<UICommandBar>(mBars)) if (!wanted.Contains(b)) mBars.Remove(b);
            foreach (var b in wanted) mBars.Add(b);
            RefreshViews();
        }

        /// <summary>Raises the command's Click (on the link and on its base command) and the manager's CommandClick.</summary>
        internal void RaiseCommandClick(UICommand command, UIContextMenu menu)
        {
            var e = new CommandEventArgs(command);
            var b = command.BaseCommand;
            if (b.CommandType == CommandType.ToggleButton)
                b.Checked = b.IsChecked ? InheritableBoolean.False : InheritableBoolean.True;
            command.OnClick(e);
            if (!ReferenceEquals(b, command)) b.OnClick(e);
            if (menu != null) menu.RaiseCommandClick(e);
            var h = CommandClick;
            if (h != null) h(this, e);
        }

        internal void RaisePopup(UICommand command)
        {
            var e = new CommandEventArgs(command);
            var b = command.BaseCommand;
            command.OnPopup(e);
            if (!ReferenceEquals(b, command)) b.OnPopup(e);
            var h = CommandPopup;
            if (h != null) h(this, e);
        }

        internal void RaiseCloseUp(UICommand command)
        {
            var e = new CommandEventArgs(command);
            command.OnCloseUp(e);
            var h = CommandCloseUp;
            if (h != null) h(this, e);
        }

        internal void RaiseMouseHover(UICommand command)
        {
            var h = CommandMouseHover;
            if (h != null) h(this, new CommandEventArgs(command));
        }

        internal void ExpandCommand(UICommand command)
        {
            foreach (UICommandBar bar in mBars)
                if (bar.ExpandCommand(command)) return;
        }

        /// <summary>Brings every bar's items up to date with the commands' text, image and state.</summary>
        internal void RefreshViews(bool structure = false)
        {
            if (mInitializing) return;
            foreach (var bar in mKnownBars) if (structure) bar.Rebuild(); else bar.SyncItems();
        }

        private void ContainerKeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyData == Keys.None || e.Handled) return;
            foreach (UICommand c in mCommands)
            {
                if (c.Shortcut != Shortcut.None && (Keys)c.Shortcut == e.KeyData && c.IsVisible && c.IsEnabled)
                {
                    RaiseCommandClick(c, null);
                    e.Handled = true;
                    return;
                }
            }
        }

        UICommandManager ICommandOwner.OwnerManager { get { return this; } }
        void ICommandOwner.CommandsChanged() { RefreshViews(true); }
    }

    /// <summary>Builds ToolStrip items for commands and keeps them in step.</summary>
    internal static class CommandItems
    {
        private static readonly System.Runtime.CompilerServices.ConditionalWeakTable<Control, ControlHost> Hosts = new System.Runtime.CompilerServices.ConditionalWeakTable<Control, ControlHost>();

        /// <summary>
        /// One host a control, never finalized (Mono's host disposes its control also from the finalizer thread),
        /// as wide as its command asks (Mono sizes a host by its control's preferred size, an up-down's spinner only).
        /// </summary>
        private sealed class ControlHost : ToolStripControlHost
        {
            public int CommandWidth;
            public ControlHost(Control c) : base(c) { GC.SuppressFinalize(this); }
            public override Size GetPreferredSize(Size constrainingSize) { return new Size(CommandWidth > 0 ? CommandWidth : Control.Width, Control.Height); }
        }

        public static ToolStripItem Create(UICommand link, UICommandManager m, bool inMenu, UIContextMenu menu)
        {
            if (link.CommandType == CommandType.Separator) return new ToolStripSeparator { Tag = link };
            // A control container shows its command's control (Control) on the bar, ControlWidth wide.
            var hosted = link.CommandType == CommandType.ControlContainer ? link.Control ?? link.BaseCommand.Control : null;
            if (hosted != null)
            {
                var host = Hosts.GetValue(hosted, c => new ControlHost(c));
                host.CommandWidth = link.ControlWidth > 0 ? link.ControlWidth : link.BaseCommand.ControlWidth;
                host.Tag = link;
                Sync(host, m);
                return host;
            }
            ToolStripItem item;
            var children = link.EffectiveCommands;
            bool container = children.Count > 0 || link.CommandType == CommandType.ContainerMenu || link.CommandType == CommandType.PopupContainer;
            if (inMenu)
            {
                var mi = new ToolStripMenuItem();
                if (container)
                {
                    mi.DropDownItems.Add(new ToolStripMenuItem("")); // filled when it opens
                    mi.DropDownOpening += (s, e) => Fill(mi.DropDownItems, link, m, true, menu);
                    mi.DropDownClosed += (s, e) => { if (m != null) m.RaiseCloseUp(link); };
                }
                item = mi;
            }
            else if (container)
            {
                ToolStripDropDownItem dd;
                if (link.CommandType == CommandType.PopupContainer || link.DropDownButtonStyle == DropDownButtonStyle.NoDropDown)
                {
                    var split = new ToolStripSplitButton();
                    split.ButtonClick += (s, e) => Click(link, m, menu);
                    dd = split;
                }
                else dd = new ToolStripDropDownButton();
                dd.DropDownItems.Add(new ToolStripMenuItem(""));
                dd.DropDownOpening += (s, e) => Fill(dd.DropDownItems, link, m, true, menu);
                dd.DropDownClosed += (s, e) => { if (m != null) m.RaiseCloseUp(link); };
                item = dd;
            }
            else item = new ToolStripButton();
            item.Tag = link;
            if (!container || inMenu && children.Count == 0) item.Click += (s, e) => Click(link, m, menu);
            item.MouseHover += (s, e) => { if (m != null) m.RaiseMouseHover(link); };
            Sync(item, m);
            return item;
        }

        private static void Click(UICommand link, UICommandManager m, UIContextMenu menu)
        {
            if (!link.IsEnabled) return;
            if (m != null) m.RaiseCommandClick(link, menu);
            else
            {
                var e = new CommandEventArgs(link);
                link.OnClick(e);
                if (menu != null) menu.RaiseCommandClick(e);
            }
        }

        /// <summary>Fills a drop-down with the command's children (raising Popup first, so handlers may change them).</summary>
        public static void Fill(ToolStripItemCollection items, UICommand link, UICommandManager m, bool inMenu, UIContextMenu menu)
        {
            if (m != null) m.RaisePopup(link);
            else link.OnPopup(new CommandEventArgs(link));
            items.Clear();
            foreach (UICommand c in link.EffectiveCommands) items.Add(Create(c, m, inMenu, menu));
        }

        public static void Sync(ToolStripItem item, UICommandManager m)
        {
            var c = item.Tag as UICommand;
            if (c == null) return;
            item.Visible = c.IsVisible;
            item.Available = c.IsVisible;
            if (c.CommandType == CommandType.Separator) return;
            item.Enabled = c.IsEnabled;
            if (item is ToolStripControlHost) return;
            item.Text = c.Text;
            item.ToolTipText = c.ToolTipText;
            var img = c.Image;
            if (img == null && c.ImageIndex >= 0 && m != null && m.ImageList != null && c.ImageIndex < m.ImageList.Images.Count)
                img = m.ImageList.Images[c.ImageIndex];
            item.Image = img;
            var style = c.CommandStyle;
            item.DisplayStyle = style == CommandStyle.Text ? ToolStripItemDisplayStyle.Text
                : style == CommandStyle.Image && img != null ? ToolStripItemDisplayStyle.Image
                : ToolStripItemDisplayStyle.ImageAndText;
            if (c.TextImageRelation == TextImageRelation.ImageAboveText) item.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            var b = item as ToolStripButton;
            if (b != null) b.Checked = c.IsChecked;
            var mi = item as ToolStripMenuItem;
            if (mi != null)
            {
                mi.Checked = c.IsChecked;
                try { if (c.Shortcut != Shortcut.None) mi.ShortcutKeyDisplayString = TypeDescriptor.GetConverter(typeof(Keys)).ConvertToString((Keys)c.Shortcut); }
                catch (Exception) { }
            }
        }
    }

    /// <summary>A toolbar or menu bar of commands, shown as a ToolStrip.</summary>
    public class UICommandBar : ToolStrip, ISupportInitialize, ICommandOwner
    {
        private readonly UICommandCollection mCommands;
        private UICommandManager mManager;
        private bool mInitializing;

        public UICommandBar()
        {
            mCommands = new UICommandCollection(this);
            GripStyle = ToolStripGripStyle.Hidden;
            Dock = System.Windows.Forms.DockStyle.Top;
        }

        public UICommandManager CommandManager
        {
            get { return mManager; }
            set
            {
                mManager = value;
                if (value != null && !value.CommandBars.Contains(this)) value.CommandBars.Add(this);
                Rebuild();
            }
        }

        public UICommandCollection Commands { get { return mCommands; } }

        public string Key { get; set; }
        public CommandBarType CommandBarType { get; set; }
        public InheritableBoolean AllowClose { get; set; }
        public InheritableBoolean AllowCustomize { get; set; }
        public InheritableBoolean AllowMerge { get; set; }
        public InheritableBoolean LockCommandBar { get; set; }
        public InheritableBoolean ShowAddRemoveButton { get; set; }
        public InheritableBoolean ShowCustomizeButton { get; set; }
        public InheritableBoolean ShowToolTips { get; set; }
        public InheritableBoolean Wrappable { get; set; }
        public DropDownAnimation Animation { get; set; }
        public CommandStyle CommandsStyle { get; set; }
        public Point FloatingLocation { get; set; }
        public Size FloatingSize { get; set; }
        public bool FullRow { get; set; }
        public int RowIndex { get; set; }
        public View View { get; set; }
        public VisualStyle VisualStyle { get; set; }

        private BarsDockStyle mDockStyle;
        /// <summary>
        /// Only the strip's layout direction follows this value in this stub. Floating leaves the
        /// bar docked in its rebar, unlike Janus, where a floating bar shows in a window of its
        /// own. FloatingLocation and FloatingSize are only stored here.
        /// </summary>
        public BarsDockStyle DockStyle
        {
            get { return mDockStyle; }
            set
            {
                mDockStyle = value;
                if (value == BarsDockStyle.Left || value == BarsDockStyle.Right) LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow;
                else LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow;
            }
        }

        /// <summary>Shows the bar (again) in its manager.</summary>
        public void Open()
        {
            if (mManager != null) mManager.CommandBars.Add(this);
            Visible = true;
        }

        public void Close()
        {
            if (mManager != null) mManager.CommandBars.Remove(this);
            Visible = false;
        }

        public void ResetCommands() { Rebuild(); }

        public void BeginInit() { mInitializing = true; }
        public void EndInit() { mInitializing = false; Rebuild(); }

        /// <summary>Recreates the ToolStrip items from the commands.</summary>
        internal void Rebuild()
        {
            if (mInitializing || (mManager != null && mManager.Initializing)) return;
            SuspendLayout();
            Items.Clear();
            foreach (UICommand c in mCommands)
            {
                var item = CommandItems.Create(c, mManager, CommandBarType == CommandBarType.Menu, null);
                if (c.Alignment == CommandAlignment.Far) item.Alignment = ToolStripItemAlignment.Right;
                if (CommandsStyle == CommandStyle.Text && c.CommandStyle == CommandStyle.Default) item.DisplayStyle = ToolStripItemDisplayStyle.Text;
                Items.Add(item);
            }
            ResumeLayout();
        }

        internal void SyncItems()
        {
            if (Items.Count != CountLinks()) { Rebuild(); return; }
            foreach (ToolStripItem i in Items) CommandItems.Sync(i, mManager);
        }

        private int CountLinks() { return mCommands.Count; }

        internal bool ExpandCommand(UICommand command)
        {
            foreach (ToolStripItem i in Items)
            {
                var c = i.Tag as UICommand;
                if (c != null && (ReferenceEquals(c, command) || string.Equals(c.Key, command.Key, StringComparison.OrdinalIgnoreCase)))
                {
                    var dd = i as ToolStripDropDownItem;
                    if (dd != null) dd.ShowDropDown();
                    return true;
                }
            }
            return false;
        }

        /// <summary>The command of this bar with the key, clicked as the user would (a helper for the menu's callers).</summary>
        internal void Click(string key)
        {
            var c = mCommands[key];
            if (c != null && mManager != null) mManager.RaiseCommandClick(c, null);
        }

        UICommandManager ICommandOwner.OwnerManager { get { return mManager; } }
        void ICommandOwner.CommandsChanged() { Rebuild(); }
    }

    /// <summary>The strip along a side of the form that holds command bars.</summary>
    public class UIRebar : Panel, ISupportInitialize
    {
        private readonly UICommandBarCollection mBars;

        public UIRebar()
        {
            mBars = new UICommandBarCollection(b => { if (!Controls.Contains(b)) Controls.Add(b); }, b => Controls.Remove(b));
            AutoSize = true;
            AutoSizeMode = AutoSizeMode.GrowAndShrink;
        }

        public UICommandManager CommandManager { get; set; }
        public UICommandBarCollection CommandBars { get { return mBars; } }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            var bar = e.Control as UICommandBar;
            if (bar != null)
            {
                if (Dock == DockStyle.Left || Dock == DockStyle.Right) bar.Dock = DockStyle.Left;
                else bar.Dock = DockStyle.Top;
                if (!mBars.Contains(bar)) mBars.Add(bar);
            }
        }

        /// <summary>Bars added before the rebar got its side follow it (the designer sets Dock after adding them).</summary>
        protected override void OnDockChanged(EventArgs e)
        {
            base.OnDockChanged(e);
            foreach (Control c in Controls)
                if (c is UICommandBar) c.Dock = (Dock == DockStyle.Left || Dock == DockStyle.Right) ? DockStyle.Left : DockStyle.Top;
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>A context menu of commands, shown as a ContextMenuStrip.</summary>
    public class UIContextMenu : ContextMenuStrip, ISupportInitialize, ICommandOwner
    {
        private readonly UICommandCollection mCommands;

        public UIContextMenu()
        {
            mCommands = new UICommandCollection(this);
            Items.Add(new ToolStripMenuItem("")); // a ContextMenuStrip opens only with items; refilled on opening
        }

        public event CommandEventHandler CommandClick;
        public event CommandEventHandler Popup;

        public UICommandManager CommandManager { get; set; }
        public UICommandCollection Commands { get { return mCommands; } }
        public string Key { get; set; }
        public InheritableBoolean UseThemes { get; set; }
        public VisualStyle VisualStyle { get; set; }

        public void BeginInit() { }
        public void EndInit() { }

        protected override void OnOpening(CancelEventArgs e)
        {
            var h = Popup;
            if (h != null) h(this, new CommandEventArgs(null));
            Fill();
            base.OnOpening(e);
            if (Items.Count == 0) e.Cancel = true;
        }

        internal void Fill()
        {
            Items.Clear();
            foreach (UICommand c in mCommands) Items.Add(CommandItems.Create(c, CommandManager, true, this));
        }

        public void Show(Control control)
        {
            Show(control, new Point(0, control.Height));
        }

        /// <summary>Clicks the command with the key as the user would.</summary>
        public void PerformClick(string key)
        {
            var c = mCommands[key];
            if (c == null) return;
            if (CommandManager != null) CommandManager.RaiseCommandClick(c, this);
            else { var e = new CommandEventArgs(c); c.OnClick(e); RaiseCommandClick(e); }
        }

        internal void RaiseCommandClick(CommandEventArgs e)
        {
            var h = CommandClick;
            if (h != null) h(this, e);
        }

        UICommandManager ICommandOwner.OwnerManager { get { return CommandManager; } }
        void ICommandOwner.CommandsChanged() { }
    }
}
