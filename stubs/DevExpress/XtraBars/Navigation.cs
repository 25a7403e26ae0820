// Stands in for DevExpress (DevExpress.XtraBars.Navigation tile bar): a row of flat buttons, one per
// tile, that raise the tile's ItemClick. A tile with a drop-down control gets a small arrow button
// beside it that shows that control under the bar; HideDropDownWindow hides it again.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors;

namespace DevExpress.XtraBars.Navigation
{
    public enum TileBarItemSize { Default, Wide }

    public partial class TileBarDropDownOptions
    {
        public DefaultBoolean AutoHeight { get; set; } = DefaultBoolean.Default;
        public Color BeakColor { get; set; }
        public DefaultBoolean CloseOnOuterClick { get; set; } = DefaultBoolean.Default;
    }

    public partial class TileBarGroup : TileGroup { }

    public partial class TileBarItem : TileItem
    {
        public new TileBarItemSize ItemSize { get; set; }
        public TileBarDropDownContainer DropDownControl { get; set; }
        public TileBarDropDownOptions DropDownOptions { get; } = new TileBarDropDownOptions();

        public new event TileItemClickEventHandler ItemClick;

        internal void PerformItemClick() { ItemClick?.Invoke(this, new TileItemEventArgs()); }
    }

    public partial class TileBarDropDownContainer : Panel, ISupportInitialize
    {
        public TileBarDropDownContainer() { Visible = false; }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public partial class TileBar : TileControl
    {
        private readonly FlowLayoutPanel panel = new FlowLayoutPanel { Dock = DockStyle.Fill, WrapContents = false, AutoScroll = true };
        private TileBarDropDownContainer openDropDown;

        public TileBar() { Controls.Add(panel); }

        /// <summary>
        /// AllowDrag is stored but has no effect, so tiles cannot be dragged, unlike DevExpress,
        /// where it lets the user rearrange tiles.
        /// </summary>
        public bool AllowDrag { get; set; } = true;
        public TileBarDropDownOptions DropDownOptions { get; } = new TileBarDropDownOptions();
        public bool ShowGroupText { get; set; } = true;
        public int WideTileWidth { get; set; } = 160;

        public void HideDropDownWindow()
        {
            if (openDropDown != null) openDropDown.Visible = false;
            openDropDown = null;
        }

        /// <summary>
        /// Tiles are built once, when the handle is created, so groups or tiles added afterwards do
        /// not appear, unlike DevExpress, where the tile bar follows changes to its collections.
        /// </summary>
        protected override void OnHandleCreated(EventArgs e)
        {
            base.OnHandleCreated(e);
            ShowTiles();
        }

        private void ShowTiles()
        {
            foreach (var old in panel.Controls.Cast<Control>().ToArray()) old.Dispose();
            panel.Padding = Padding;
            int height = Math.Max(40, ClientSize.Height - Padding.Vertical - 10);
            foreach (var group in Groups)
            {
                if (ShowGroupText && group.Text != "")
                    panel.Controls.Add(new Label { Text = group.Text, AutoSize = true, Anchor = AnchorStyles.Left });
                foreach (var tile in group.Items.OfType<TileBarItem>())
                {
                    var item = tile;
                    var button = new Button
                    {
                        Text = string.Join(" ", item.Elements.Select(el => el.Text)),
                        Image = item.AppearanceItem.Normal.Image,
                        TextImageRelation = TextImageRelation.ImageBeforeText,
                        FlatStyle = FlatStyle.Flat,
                        Height = height,
                        Width = item.ItemSize == TileBarItemSize.Wide ? WideTileWidth : height,
                        Margin = new Padding(2, 2, item.DropDownControl == null ? 2 : 0, 2),
                    };
                    button.Click += (s, e) => item.PerformItemClick();
                    panel.Controls.Add(button);
                    if (item.DropDownControl == null) continue;
                    var arrow = new Button { Text = "\u25BE", FlatStyle = FlatStyle.Flat, Height = height, Width = 20, Margin = new Padding(0, 2, 2, 2) };
                    arrow.Click += (s, e) => ToggleDropDown(item.DropDownControl);
                    panel.Controls.Add(arrow);
                }
            }
        }

        private void ToggleDropDown(TileBarDropDownContainer dropDown)
        {
            bool wasOpen = openDropDown == dropDown;
            HideDropDownWindow();
            if (wasOpen || dropDown.Parent == null) return;
            dropDown.Location = dropDown.Parent.PointToClient(PointToScreen(new Point(0, Height)));
            dropDown.Width = Width;
            dropDown.BringToFront();
            dropDown.Visible = true;
            openDropDown = dropDown;
        }
    }
}
