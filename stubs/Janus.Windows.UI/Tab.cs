// Stands in for Janus.Windows.UI.Tab (tab control and tab pages), built on the Windows Forms TabControl.
// Pages are reachable by Key; hiding a page (TabVisible) takes it out of the strip and puts it back in its
// place; SelectedTabChanged tells the new and the previous page.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;

namespace Janus.Windows.UI.Tab
{
    public enum TabVisualStyle { Standard = 0, VisualStudio2005 = 1, Office2003 = 2, OneNote = 3, OneNote2003 = 4, Office2007 = 5, Office2010 = 6 }

    public class TabEventArgs : EventArgs
    {
        public TabEventArgs(UITabPage page, UITabPage previousPage) { Page = page; PreviousPage = previousPage; }
        public UITabPage Page { get; private set; }
        public UITabPage PreviousPage { get; private set; }
    }

    public class TabCancelEventArgs : TabEventArgs
    {
        public TabCancelEventArgs(UITabPage page, UITabPage previousPage) : base(page, previousPage) { }
        public bool Cancel { get; set; }
    }

    public delegate void TabEventHandler(object sender, TabEventArgs e);
    public delegate void TabCancelEventHandler(object sender, TabCancelEventArgs e);

    /// <summary>The pages of a tab control, hidden ones included, in their order.</summary>
    public class UITabPageCollection : IEnumerable, IEnumerable<UITabPage>
    {
        private readonly UITab mOwner;
        private readonly List<UITabPage> mAll = new List<UITabPage>();

        internal UITabPageCollection(UITab owner) { mOwner = owner; }

        public int Count { get { return mAll.Count; } }
        public UITabPage this[int index] { get { return mAll[index]; } }
        public UITabPage this[string key]
        {
            get { foreach (var p in mAll) if (string.Equals(p.Key, key, StringComparison.OrdinalIgnoreCase)) return p; return null; }
        }

        public void Add(UITabPage page)
        {
            if (mAll.Contains(page)) return;
            mAll.Add(page);
            page.Owner = mOwner;
            if (page.TabVisible) mOwner.ShowPage(page);
        }

        public void AddRange(UITabPage[] pages) { foreach (var p in pages) Add(p); }
        public bool Contains(UITabPage page) { return mAll.Contains(page); }
        public int IndexOf(UITabPage page) { return mAll.IndexOf(page); }

        public void Remove(UITabPage page)
        {
            if (!mAll.Remove(page)) return;
            mOwner.HidePage(page);
            page.Owner = null;
        }

        public void Clear() { foreach (var p in mAll.ToArray()) Remove(p); }

        internal List<UITabPage> All { get { return mAll; } }

        public IEnumerator<UITabPage> GetEnumerator() { return mAll.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return mAll.GetEnumerator(); }
    }

    public class UITab : TabControl, ISupportInitialize
    {
        private readonly UITabPageCollection mPages;
        private UITabPage mPrevious;

        public UITab()
        {
            mPages = new UITabPageCollection(this);
        }

        public event TabEventHandler SelectedTabChanged;
        public event TabCancelEventHandler SelectedTabChanging;

        public new UITabPageCollection TabPages { get { return mPages; } }

        public new UITabPage SelectedTab
        {
            get { return base.SelectedTab as UITabPage; }
            set
            {
                if (value == null) return;
                if (!value.TabVisible) return;
                base.SelectedTab = value;
                // Before the handle exists TabControl raises no change: raise it here (no-op if already raised).
                if (!ReferenceEquals(base.SelectedTab, mPrevious)) OnSelectedIndexChanged(EventArgs.Empty);
            }
        }

        public TabVisualStyle VisualStyle { get; set; }
        public bool ShowFocusRectangle { get; set; }

        private bool mInitializing;
        public void BeginInit() { mInitializing = true; }
        public void EndInit() { mInitializing = false; }

        /// <summary>Puts a page into the strip, at the place its order among all pages gives it.</summary>
        internal void ShowPage(UITabPage page)
        {
            if (base.TabPages.Contains(page)) return;
            int pos = 0;
            foreach (var p in mPages.All)
            {
                if (ReferenceEquals(p, page)) break;
                if (base.TabPages.Contains(p)) pos++;
            }
            base.TabPages.Insert(pos, page);
            if (base.TabPages.Count == 1 && !mInitializing) OnSelectedIndexChanged(EventArgs.Empty);
        }

        internal void HidePage(UITabPage page)
        {
            if (base.TabPages.Contains(page)) base.TabPages.Remove(page);
        }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            var p = e.Control as UITabPage;
            if (p != null && !mPages.Contains(p)) { mPages.All.Add(p); p.Owner = this; }
        }

        /// <summary>Follows the parent's context; the pages (hidden ones too) share this control's, so the controls on them follow it.</summary>
        protected override void OnParentBindingContextChanged(EventArgs e)
        {
            var onPages = new List<Control>();
            foreach (var p in mPages.All) foreach (Control c in p.Controls) onPages.Add(c);
            ParentBindingContext.Follow(this, onPages);
            base.OnParentBindingContextChanged(e);
        }

        protected override void OnSelecting(TabControlCancelEventArgs e)
        {
            base.OnSelecting(e);
            var h = SelectedTabChanging;
            if (h != null && !e.Cancel)
            {
                var a = new TabCancelEventArgs(e.TabPage as UITabPage, mPrevious);
                h(this, a);
                e.Cancel = a.Cancel;
            }
        }

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            var current = SelectedTab;
            if (ReferenceEquals(current, mPrevious)) return;
            var previous = mPrevious;
            mPrevious = current;
            var h = SelectedTabChanged;
            if (h != null) h(this, new TabEventArgs(current, previous));
        }
    }

    public class UITabPage : TabPage
    {
        private bool mTabVisible = true;

        public UITabPage() { }
        public UITabPage(string text) : base(text) { }

        internal UITab Owner { get; set; }

        public string Key { get; set; }
        public TabVisualStyle VisualStyle { get; set; }

        /// <summary>Whether the page shows in the strip.</summary>
        public bool TabVisible
        {
            get { return mTabVisible; }
            set
            {
                mTabVisible = value;
                if (Owner == null) return;
                if (value) Owner.ShowPage(this); else Owner.HidePage(this);
            }
        }

        /// <summary>A page, hidden too (out of the strip, so without a parent), stays part of its tab control: it binds with the tab control's BindingContext.</summary>
        public override BindingContext BindingContext
        {
            get { return Owner != null ? Owner.BindingContext : base.BindingContext; }
            set { base.BindingContext = value; }
        }

        /// <summary>The page's position among the tab control's pages.</summary>
        public int Index { get { return Owner == null ? -1 : Owner.TabPages.IndexOf(this); } }

        public bool Selected
        {
            get { return Owner != null && ReferenceEquals(Owner.SelectedTab, this); }
            set { if (value && Owner != null) Owner.SelectedTab = this; }
        }

        /// <summary>Makes this the selected page.</summary>
        public new void Select()
        {
            if (Owner != null) Owner.SelectedTab = this;
            else base.Select();
        }

    }
}
