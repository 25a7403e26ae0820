// Stands in for DevExpress (DevExpress.XtraBars.Ribbon): the ribbon is a WinForms control docked
// at the top of its form. A row of page buttons selects a page; the selected page's groups are
// shown below as sections of a ToolStrip (group title, its items as large buttons, a separator).
// Minimized hides the groups; a page button then drops its groups down as a menu.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using System.Xml;
using DevExpress.Utils;
using DevExpress.XtraEditors;

namespace DevExpress.XtraBars.Ribbon
{
    public partial class RibbonForm : XtraForm
    {
        public RibbonControl Ribbon { get; set; }
        public RibbonStatusBar StatusBar { get; set; }
        public bool AllowMdiBar { get; set; }

    }

    public partial class RibbonPageGroup : Component
    {
        private string text = "";
        private bool visible = true;
        internal Action Changed;

        public RibbonPageGroup() { ItemLinks.Changed = () => Changed?.Invoke(); }

        public string Name { get; set; } = "";
        public string Text { get { return text; } set { text = value ?? ""; Changed?.Invoke(); } }
        public bool Visible { get { return visible; } set { visible = value; Changed?.Invoke(); } }
        public bool AllowTextClipping { get; set; } = true;
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
    }

    public partial class RibbonPageGroupCollection : BarsCollection<RibbonPageGroup> { }

    public partial class RibbonPage : Component
    {
        private string text = "";
        private bool visible = true;
        internal Action Changed;

        public RibbonPage()
        {
            Groups.Changed = () =>
            {
                foreach (var g in Groups) g.Changed = () => Changed?.Invoke();
                Changed?.Invoke();
            };
        }

        public string Name { get; set; } = "";
        public string Text { get { return text; } set { text = value ?? ""; Changed?.Invoke(); } }
        public bool Visible { get { return visible; } set { visible = value; Changed?.Invoke(); } }
        public RibbonPageGroupCollection Groups { get; } = new RibbonPageGroupCollection();
    }

    public partial class RibbonPageCollection : BarsCollection<RibbonPage>
    {
        // Finds a page by its caption text; Nothing when no page has that text.
        public RibbonPage this[string text]
        {
            get { return this.FirstOrDefault(p => p.Text == text); }
        }
    }

    // The quick access toolbar: item links the layout file names, shown above the page row.
    public partial class RibbonQuickAccessToolbar
    {
        private readonly RibbonControl ribbon;

        internal RibbonQuickAccessToolbar(RibbonControl ribbon) { this.ribbon = ribbon; }

        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();

        public void SaveLayoutToXml(string xmlFile)
        {
            var doc = new XmlDocument();
            var root = doc.AppendChild(doc.CreateElement("Toolbar"));
            foreach (var link in ItemLinks)
            {
                var item = doc.CreateElement("Item");
                item.SetAttribute("Name", link.Item.Name);
                root.AppendChild(item);
            }
            doc.Save(xmlFile);
        }

        public void RestoreLayoutFromXml(string xmlFile)
        {
            var doc = new XmlDocument();
            doc.Load(xmlFile);
            var items = new List<BarItem>();
            foreach (XmlElement e in doc.DocumentElement.GetElementsByTagName("Item"))
            {
                var item = ribbon.Items.FirstOrDefault(i => i.Name == e.GetAttribute("Name"));
                if (item != null) items.Add(item);
            }
            ItemLinks.Clear();
            foreach (var item in items) ItemLinks.Add(item);
        }
    }

    public partial class RibbonControl : Control, ISupportInitialize
    {
        private readonly ToolStrip toolbarStrip = new ToolStrip { GripStyle = ToolStripGripStyle.Hidden, Dock = DockStyle.Top };
        private readonly ToolStrip pageStrip = new ToolStrip { GripStyle = ToolStripGripStyle.Hidden, Dock = DockStyle.Top };
        private readonly ToolStrip groupStrip = new ToolStrip
        {
            GripStyle = ToolStripGripStyle.Hidden, Dock = DockStyle.Top, ImageScalingSize = new Size(32, 32)
        };
        private ContextMenuStrip popup;
        private bool initializing;
        private bool minimized;
        private RibbonPage selectedPage;

        public RibbonControl()
        {
            Dock = DockStyle.Top;
            Toolbar = new RibbonQuickAccessToolbar(this);
            ExpandCollapseItem.ItemClick += (s, e) => Minimized = !Minimized;
            Pages.Changed = () =>
            {
                foreach (var p in Pages) p.Changed = ShowPages;
                ShowPages();
            };
            Toolbar.ItemLinks.Changed = ShowPages;
            // Docking takes the last-added control first: toolbar on top, then pages, then groups.
            Controls.Add(groupStrip);
            Controls.Add(pageStrip);
            Controls.Add(toolbarStrip);
            foreach (var strip in new[] { toolbarStrip, pageStrip, groupStrip }) strip.SizeChanged += (s, e) => FitHeight();
        }

        /// <summary>
        /// The application button properties are only stored, and no application button is drawn,
        /// whereas DevExpress shows one at the start of the page row.
        /// </summary>
        public string ApplicationButtonText { get; set; }
        public string ApplicationCaption { get; set; }
        public Bitmap ApplicationIcon { get; set; }
        public bool AutoSizeItems { get; set; }
        public BarButtonItem ExpandCollapseItem { get; } = new BarButtonItem();
        public BarItems Items { get; } = new BarItems();
        public int MaxItemId { get; set; }
        public RibbonPageCollection Pages { get; } = new RibbonPageCollection();
        public DefaultBoolean ShowApplicationButton { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean ShowExpandCollapseButton { get; set; } = DefaultBoolean.Default;
        public RibbonStatusBar StatusBar { get; set; }
        public RibbonQuickAccessToolbar Toolbar { get; }

        public bool Minimized
        {
            get { return minimized; }
            set { minimized = value; FitHeight(); }
        }

        public RibbonPage SelectedPage
        {
            get { return selectedPage; }
            set
            {
                if (value == null || value == selectedPage) return;
                selectedPage = value;
                ShowPages();
                SelectedPageChanged?.Invoke(this, EventArgs.Empty);
            }
        }

        public event EventHandler SelectedPageChanged;

        public void BeginInit() { initializing = true; }

        public void EndInit()
        {
            initializing = false;
            ShowPages();
        }

        private IEnumerable<RibbonPage> VisiblePages { get { return Pages.Where(p => p.Visible); } }

        internal static void ClearItems(ToolStripItemCollection items)
        {
            var old = items.Cast<ToolStripItem>().ToArray();
            items.Clear();
            foreach (var item in old) item.Dispose();
        }

        // Redraws the page row, the selected page's groups and the toolbar.
        private void ShowPages()
        {
            if (initializing) return;
            if (selectedPage == null || !selectedPage.Visible || !Pages.Contains(selectedPage))
                selectedPage = VisiblePages.FirstOrDefault(); // the first page is shown without a change event

            ClearItems(toolbarStrip.Items);
            Toolbar.ItemLinks.AddViews(toolbarStrip.Items, BarItemViewKind.Small);
            toolbarStrip.Visible = toolbarStrip.Items.Count > 0;

            ClearItems(pageStrip.Items);
            foreach (var page in VisiblePages)
            {
                // A page caption is shown as written ("Factories & Construction"), not as a mnemonic.
                var button = new ToolStripButton(page.Text.Replace("&", "&&")) { Checked = page == selectedPage };
                var p = page;
                button.Click += (s, e) => PageButtonClick(p, button);
                pageStrip.Items.Add(button);
            }
            if (ShowExpandCollapseButton != DefaultBoolean.False)
            {
                var toggle = ExpandCollapseItem.CreateView(null, BarItemViewKind.Small);
                toggle.Alignment = ToolStripItemAlignment.Right;
                toggle.Text = minimized ? "\u25BC" : "\u25B2";
                pageStrip.Items.Add(toggle);
            }

            ClearItems(groupStrip.Items);
            if (selectedPage != null) AddGroupViews(selectedPage, groupStrip.Items, BarItemViewKind.Large);
            FitHeight();
        }

        private static void AddGroupViews(RibbonPage page, ToolStripItemCollection target, BarItemViewKind kind)
        {
            foreach (var group in page.Groups.Where(g => g.Visible))
            {
                if (target.Count > 0) target.Add(new ToolStripSeparator());
                var title = new ToolStripLabel(group.Text) { ForeColor = SystemColors.GrayText };
                title.Font = new Font(title.Font, FontStyle.Bold);
                target.Add(title);
                group.ItemLinks.AddViews(target, kind);
            }
        }

        private void PageButtonClick(RibbonPage page, ToolStripButton button)
        {
            SelectedPage = page;
            if (!minimized) return;
            popup?.Dispose();
            popup = new ContextMenuStrip();
            AddGroupViews(page, popup.Items, BarItemViewKind.Menu);
            popup.Show(pageStrip, new Point(button.Bounds.Left, pageStrip.Height));
        }

        private void FitHeight()
        {
            groupStrip.Visible = !minimized;
            foreach (ToolStripItem item in pageStrip.Items)
                if (item.Alignment == ToolStripItemAlignment.Right) item.Text = minimized ? "\u25BC" : "\u25B2";
            Height = (toolbarStrip.Items.Count > 0 ? toolbarStrip.Height : 0) + pageStrip.Height + (minimized ? 0 : groupStrip.Height);
        }
    }

    public partial class RibbonStatusBar : Control
    {
        private readonly StatusStrip strip = new StatusStrip { SizingGrip = false, Dock = DockStyle.Top };

        public RibbonStatusBar()
        {
            Dock = DockStyle.Bottom;
            Controls.Add(strip);
            Height = strip.Height;
            strip.SizeChanged += (s, e) => Height = strip.Height;
            ItemLinks.Changed = () =>
            {
                RibbonControl.ClearItems(strip.Items);
                ItemLinks.AddViews(strip.Items, BarItemViewKind.Small);
            };
        }

        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        public RibbonControl Ribbon { get; set; }
    }
}
