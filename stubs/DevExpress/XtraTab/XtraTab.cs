// Stands in for DevExpress (DevExpress.XtraTab): the tab control is a WinForms TabControl. Its
// TabPages hold every page, hidden ones too; only pages with PageVisible are shown as tabs.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraTab
{
    public enum ClosePageButtonShowMode { Default, InAllTabPagesAndTabControlHeader }

    public enum TabHeaderLocation { Top }

    public enum TabOrientation { Default, Vertical }

    public partial class TabPageChangedEventArgs : EventArgs
    {
    }

    public delegate void TabPageChangedEventHandler(object sender, TabPageChangedEventArgs e);

    public partial class XtraTabPage : TabPage
    {
        private bool pageVisible = true;
        internal XtraTabControl Owner;

        public bool PageVisible
        {
            get { return pageVisible; }
            set { pageVisible = value; Owner?.ShowPages(); }
        }

        // Brings this page's tab to the front, then gives the page the focus.
        public new void Select()
        {
            if (Owner != null) Owner.SelectedTabPage = this;
            base.Select();
        }
    }

    public partial class XtraTabPageCollection : Collection<XtraTabPage>
    {
        private readonly XtraTabControl owner;

        internal XtraTabPageCollection(XtraTabControl owner) { this.owner = owner; }

        public void AddRange(XtraTabPage[] pages)
        {
            foreach (var page in pages) Items.Add(page);
            owner.ShowPages();
        }

        protected override void InsertItem(int index, XtraTabPage item) { base.InsertItem(index, item); owner.ShowPages(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); owner.ShowPages(); }
        protected override void SetItem(int index, XtraTabPage item) { base.SetItem(index, item); owner.ShowPages(); }
        protected override void ClearItems() { base.ClearItems(); owner.ShowPages(); }
    }

    public partial class XtraTabControl : TabControl, ISupportInitialize
    {
        private XtraTabPage wanted;
        private XtraTabPage current;
        private bool showing;

        public XtraTabControl() { TabPages = new XtraTabPageCollection(this); }

        public new XtraTabPageCollection TabPages { get; }
        /// <summary>
        /// HeaderLocation and HeaderOrientation are only stored here, so the tabs stay at the top
        /// as TabControl draws them, unlike DevExpress, which moves the headers or turns their text
        /// as these are set.
        /// </summary>
        public TabHeaderLocation HeaderLocation { get; set; }
        public TabOrientation HeaderOrientation { get; set; }
        public DefaultBoolean MultiLine
        {
            get { return Multiline ? DefaultBoolean.True : DefaultBoolean.False; }
            set { Multiline = value == DefaultBoolean.True; }
        }

        public XtraTabPage SelectedTabPage
        {
            get { return SelectedTab as XtraTabPage; }
            set
            {
                // The designer names the selected page before it adds the pages.
                wanted = value != null && !TabPages.Contains(value) ? value : null;
                if (value != null && base.TabPages.Contains(value)) SelectedTab = value;
            }
        }

        // The index among all pages; a hidden page cannot be selected.
        public int SelectedTabPageIndex
        {
            get { return TabPages.IndexOf(SelectedTabPage); }
            set { if (value >= 0 && value < TabPages.Count) SelectedTabPage = TabPages[value]; }
        }

        /// <summary>
        /// Its arguments name no pages in this stub, unlike DevExpress's, which carry the previous
        /// page and the new one.
        /// </summary>
        public event TabPageChangedEventHandler SelectedPageChanged;

        public void BeginInit() { }
        public void EndInit() { }

        // Shows the visible pages as tabs, in the collection's order.
        internal void ShowPages()
        {
            showing = true;
            var keep = SelectedTabPage;
            foreach (var page in TabPages) page.Owner = this;
            var shown = TabPages.Where(p => p.PageVisible).ToArray();
            foreach (var page in base.TabPages.Cast<TabPage>().ToArray())
                if (!shown.Contains(page)) base.TabPages.Remove(page);
            for (int i = 0; i < shown.Length; i++)
            {
                if (i < base.TabPages.Count && base.TabPages[i] == shown[i]) continue;
                if (base.TabPages.Contains(shown[i])) base.TabPages.Remove(shown[i]);
                base.TabPages.Insert(i, shown[i]);
            }
            var select = wanted != null && shown.Contains(wanted) ? wanted : keep != null && shown.Contains(keep) ? keep : shown.FirstOrDefault();
            if (TabPages.Contains(wanted)) wanted = null;
            if (select != null) SelectedTab = select;
            showing = false;
            RaiseIfChanged();
        }

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            if (!showing) RaiseIfChanged();
        }

        // The first page shown, before any change, raises nothing.
        private void RaiseIfChanged()
        {
            var page = SelectedTabPage;
            if (page == current) return;
            var prev = current;
            current = page;
            if (prev != null && page != null) SelectedPageChanged?.Invoke(this, new TabPageChangedEventArgs());
        }
    }
}
