// Stands in for DevExpress (DevExpress.XtraBars bar items): each item is shown as a WinForms
// ToolStripItem wherever it is linked (bar, ribbon group, status bar); clicking one raises the
// item's ItemClick, and Caption, Enabled, Visibility and images update every place it is shown.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraBars
{
    public enum BarItemVisibility { Always, Never }

    public enum BarItemPaintStyle { Standard, CaptionGlyph }

    public enum BarStaticItemSize { Content, None, Spring }

    public enum BarItemLinkAlignment { Default, Right }

    // Where an item is drawn: a small button on a bar, a large button in a ribbon group, or a menu entry.
    internal enum BarItemViewKind { Small, Large, Menu }

    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);

    public partial class ItemClickEventArgs : EventArgs
    {
        public ItemClickEventArgs(BarItem item, BarItemLink link) { Item = item; Link = link; }
        public BarItem Item { get; }
        public BarItemLink Link { get; }
    }

    public partial class BarItemImageOptions
    {
        private Image image, largeImage;
        internal Action Changed;
        public Image Image { get { return image; } set { image = value; Changed?.Invoke(); } }
        public Image LargeImage { get { return largeImage; } set { largeImage = value; Changed?.Invoke(); } }
        /// <summary>
        /// AllowGlyphSkinning is stored but never read, so glyphs keep their own colors, whereas in
        /// DevExpress True tints the glyph with the skin's colors.
        /// </summary>
        public DefaultBoolean AllowGlyphSkinning { get; set; } = DefaultBoolean.Default;
    }

    public partial class BarItemAppearances
    {
        public AppearanceObject Normal { get; } = new AppearanceObject();
    }

    public partial class BarItem : Component
    {
        private string caption = "";
        private bool enabled = true;
        private BarItemVisibility visibility = BarItemVisibility.Always;
        private readonly List<KeyValuePair<ToolStripItem, BarItemViewKind>> views = new List<KeyValuePair<ToolStripItem, BarItemViewKind>>();

        public BarItem() { ImageOptions.Changed = UpdateViews; }

        public string Name { get; set; } = "";
        public int Id { get; set; }
        public object Tag { get; set; }
        public BarItemImageOptions ImageOptions { get; } = new BarItemImageOptions();
        /// <summary>
        /// ItemAppearance is only stored: UpdateView never applies Normal, so fonts and colors set
        /// on it do not show here, unlike DevExpress, where Normal styles the item wherever it is
        /// linked.
        /// </summary>
        public BarItemAppearances ItemAppearance { get; } = new BarItemAppearances();

        public string Caption
        {
            get { return caption; }
            set { caption = value ?? ""; UpdateViews(); }
        }

        public bool Enabled
        {
            get { return enabled; }
            set { enabled = value; UpdateViews(); }
        }

        public BarItemVisibility Visibility
        {
            get { return visibility; }
            set { visibility = value; UpdateViews(); }
        }

        public event ItemClickEventHandler ItemClick;

        internal void PerformItemClick(BarItemLink link)
        {
            if (enabled) ItemClick?.Invoke(this, new ItemClickEventArgs(this, link));
        }

        internal ToolStripItem CreateView(BarItemLink link, BarItemViewKind kind)
        {
            var view = CreateViewCore(link, kind);
            var entry = new KeyValuePair<ToolStripItem, BarItemViewKind>(view, kind);
            views.Add(entry);
            view.Disposed += (s, e) => views.Remove(entry);
            UpdateView(view, kind);
            return view;
        }

        internal virtual ToolStripItem CreateViewCore(BarItemLink link, BarItemViewKind kind)
        {
            ToolStripItem view;
            if (kind == BarItemViewKind.Menu) view = new ToolStripMenuItem();
            else view = new ToolStripButton();
            if (kind == BarItemViewKind.Large)
            {
                view.TextImageRelation = TextImageRelation.ImageAboveText;
                view.ImageScaling = ToolStripItemImageScaling.None;
            }
            view.Click += (s, e) => PerformItemClick(link);
            return view;
        }

        internal virtual void UpdateView(ToolStripItem view, BarItemViewKind kind)
        {
            view.Text = caption;
            view.Enabled = enabled;
            view.Available = visibility != BarItemVisibility.Never;
            view.Image = kind == BarItemViewKind.Large
                ? ImageOptions.LargeImage ?? ImageOptions.Image
                : ImageOptions.Image ?? ImageOptions.LargeImage;
            // Every view shows both image and text, and PaintStyle is never read. In DevExpress, a
            // Standard paint-style item on a toolbar shows only its glyph when it has one.
            view.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText;
        }

        internal void UpdateViews()
        {
            foreach (var v in views.ToArray()) UpdateView(v.Key, v.Value);
        }
    }

    public partial class BarButtonItem : BarItem
    {
        public BarItemPaintStyle PaintStyle { get; set; }
    }

    public partial class BarStaticItem : BarItem
    {
        private BarItemLinkAlignment alignment;
        private BarStaticItemSize autoSize = BarStaticItemSize.Content;
        private StringAlignment textAlignment = StringAlignment.Near;
        private int width;

        public BarItemLinkAlignment Alignment { get { return alignment; } set { alignment = value; UpdateViews(); } }
        public BarStaticItemSize AutoSize { get { return autoSize; } set { autoSize = value; UpdateViews(); } }
        public StringAlignment TextAlignment { get { return textAlignment; } set { textAlignment = value; UpdateViews(); } }
        public Size Size { get; set; }
        public int Width { get { return width; } set { width = value; UpdateViews(); } }

        internal override ToolStripItem CreateViewCore(BarItemLink link, BarItemViewKind kind)
        {
            var view = new ToolStripStatusLabel();
            view.Click += (s, e) => PerformItemClick(link);
            return view;
        }

        internal override void UpdateView(ToolStripItem view, BarItemViewKind kind)
        {
            base.UpdateView(view, kind);
            var label = (ToolStripStatusLabel)view;
            label.Spring = autoSize == BarStaticItemSize.Spring;
            if (autoSize == BarStaticItemSize.None && width > 0)
            {
                label.AutoSize = false;
                label.Width = width;
            }
            label.Alignment = alignment == BarItemLinkAlignment.Right ? ToolStripItemAlignment.Right : ToolStripItemAlignment.Left;
            label.TextAlign = textAlignment == StringAlignment.Near ? ContentAlignment.MiddleLeft
                : textAlignment == StringAlignment.Far ? ContentAlignment.MiddleRight : ContentAlignment.MiddleCenter;
        }
    }

    // A drop-down of named entries (the skin gallery); SkinHelper fills it.
    public partial class RibbonGalleryBarItem : BarItem
    {
        internal Func<IEnumerable<string>> Entries;
        internal Func<string> Current;
        internal Action<string> Pick;

        internal override ToolStripItem CreateViewCore(BarItemLink link, BarItemViewKind kind)
        {
            ToolStripDropDownItem view;
            if (kind == BarItemViewKind.Menu) view = new ToolStripMenuItem();
            else view = new ToolStripDropDownButton();
            if (kind == BarItemViewKind.Large)
            {
                view.TextImageRelation = TextImageRelation.ImageAboveText;
                view.ImageScaling = ToolStripItemImageScaling.None;
            }
            view.DropDownItems.Add(new ToolStripMenuItem()); // so the drop-down opens; filled on opening
            view.DropDownOpening += (s, e) =>
            {
                view.DropDownItems.Clear();
                if (Entries == null) return;
                var current = Current?.Invoke();
                foreach (var name in Entries())
                {
                    var entry = new ToolStripMenuItem(name) { Checked = name == current };
                    entry.Click += (s2, e2) => { Pick?.Invoke(name); PerformItemClick(link); };
                    view.DropDownItems.Add(entry);
                }
            };
            return view;
        }
    }

    public partial class BarItemLink
    {
        internal BarItemLink(BarItem item, bool beginGroup) { Item = item; BeginGroup = beginGroup; }
        public BarItem Item { get; }
        internal bool BeginGroup { get; }
    }

    public partial class LinkPersistInfo
    {
        public LinkPersistInfo(BarItem item) : this(item, false) { }
        public LinkPersistInfo(BarItem item, bool beginGroup) { Item = item; BeginGroup = beginGroup; }
        internal BarItem Item { get; }
        internal bool BeginGroup { get; }
    }

    // A collection that tells its owner when it changes, so the owner can redraw.
    public partial class BarsCollection<T> : Collection<T>
    {
        internal Action Changed;

        public void AddRange(T[] items)
        {
            foreach (var item in items) Items.Add(item);
            Changed?.Invoke();
        }

        protected override void InsertItem(int index, T item) { base.InsertItem(index, item); Changed?.Invoke(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); Changed?.Invoke(); }
        protected override void SetItem(int index, T item) { base.SetItem(index, item); Changed?.Invoke(); }
        protected override void ClearItems() { base.ClearItems(); Changed?.Invoke(); }
    }

    public partial class BarItems : BarsCollection<BarItem> { }

    public partial class LinksInfo : BarsCollection<LinkPersistInfo> { }

    public partial class BarItemLinkCollection : BarsCollection<BarItemLink>
    {
        public BarItemLink Add(BarItem item)
        {
            var link = new BarItemLink(item, false);
            Add(link);
            return link;
        }

        // Builds one view per link, with a separator where a link begins a group.
        internal void AddViews(ToolStripItemCollection target, BarItemViewKind kind)
        {
            foreach (var link in this)
            {
                if (link.BeginGroup && target.Count > 0) target.Add(new ToolStripSeparator());
                target.Add(link.Item.CreateView(link, kind));
            }
        }

        internal static BarItemLinkCollection From(IEnumerable<LinkPersistInfo> infos)
        {
            var links = new BarItemLinkCollection();
            foreach (var info in infos) links.Items.Add(new BarItemLink(info.Item, info.BeginGroup));
            return links;
        }
    }
}
