// Stands in for DevExpress: the smallest versions of types owned by the editors part
// (DevExpress.XtraEditors, DevExpress.Utils) that the bars, ribbon and tile bar need.
// The owner's versions replace these at merge.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    public enum DefaultBoolean { True, False, Default }

    public enum Trimming { Default, None }

    public enum WordWrap { Default, NoWrap }

    public partial class AppearanceObject
    {
        public Font Font { get; set; }
        public Color ForeColor { get; set; }
        public Image Image { get; set; }
        public AppearanceOptions Options { get; } = new AppearanceOptions();
        public TextOptions TextOptions { get; } = new TextOptions();
    }

    public partial class AppearanceOptions
    {
        public bool UseFont { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseImage { get; set; }
        public bool UseTextOptions { get; set; }
    }

    public partial class TextOptions
    {
        public Trimming Trimming { get; set; }
        public WordWrap WordWrap { get; set; }
    }
}

namespace DevExpress.Utils.Menu
{
    // What an editor's MenuManager property takes; the bar manager is one.
    public interface IDXMenuManager { }
}

namespace DevExpress.LookAndFeel
{
    public partial class UserLookAndFeel
    {
        public static UserLookAndFeel Default { get; } = new UserLookAndFeel();
        public string SkinName { get; set; } = "";
    }
}

namespace DevExpress.XtraEditors
{
    using DevExpress.Utils;

    public partial class XtraForm : Form { }

    public enum TileControlScrollMode { Default, ScrollButtons }

    public partial class TileItemAppearances
    {
        public AppearanceObject Normal { get; } = new AppearanceObject();
        public AppearanceObject Hovered { get; } = new AppearanceObject();
        public AppearanceObject Selected { get; } = new AppearanceObject();
    }

    public partial class TileItemElement
    {
        public string Text { get; set; } = "";
        public Point TextLocation { get; set; }
        public TileItemAppearances Appearance { get; } = new TileItemAppearances();
    }

    public partial class TileItemElementCollection : Collection<TileItemElement> { }

    public partial class TileItemEventArgs : EventArgs
    {
        public TileItemEventArgs(TileItem item) { Item = item; }
        public TileItem Item { get; }
    }

    public delegate void TileItemClickEventHandler(object sender, TileItemEventArgs e);

    public partial class TileItem : Component
    {
        public string Name { get; set; } = "";
        public TileItemElementCollection Elements { get; } = new TileItemElementCollection();
    }

    public partial class TileItemCollection : Collection<TileItem> { }

    public partial class TileGroup : Component
    {
        public string Name { get; set; } = "";
        public string Text { get; set; } = "";
        public TileItemCollection Items { get; } = new TileItemCollection();
    }

    public partial class TileGroupCollection : Collection<TileGroup> { }

    public partial class TileControl : Control
    {
        public TileGroupCollection Groups { get; } = new TileGroupCollection();
        public int MaxId { get; set; }
    }
}
