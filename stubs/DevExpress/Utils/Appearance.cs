// Stands in for DevExpress (DevExpress.Utils): appearance objects, format info and the shared enums.
// Written from the program's calls. An appearance only holds what it is set to; the editors that own
// one copy its font, colours and alignment onto their WinForms control when it changes.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    public enum DefaultBoolean { Default, True, False }
    public enum HorzAlignment { Default, Near, Center, Far }
    public enum VertAlignment { Default, Top, Center, Bottom }
    public enum Trimming { Default, None, Character, Word, EllipsisCharacter }
    public enum WordWrap { Default, Wrap, NoWrap }
    public enum FormatType { None, Numeric, DateTime, Custom }
    public enum GroupElementLocation { Default, BeforeText, AfterText }

    public partial class AppearanceObject
    {
        private Color backColor = Color.Empty, foreColor = Color.Empty;
        private Font font;
        private Image image;
        private readonly AppearanceOptions options;
        private readonly TextOptions textOptions;

        /// <summary>Raised when any setting (or a setting of Options/TextOptions) changes.</summary>
        internal event EventHandler Changed;

        public AppearanceObject()
        {
            options = new AppearanceOptions(this);
            textOptions = new TextOptions(this);
        }

        public Color BackColor { get { return backColor; } set { backColor = value; options.UseBackColor = true; } }
        public Color ForeColor { get { return foreColor; } set { foreColor = value; options.UseForeColor = true; } }
        public Font Font { get { return font; } set { font = value; options.UseFont = true; } }
        public Image Image { get { return image; } set { image = value; options.UseImage = true; } }
        public AppearanceOptions Options { get { return options; } }
        public TextOptions TextOptions { get { return textOptions; } }

        internal void OnChanged()
        {
            var h = Changed;
            if (h != null) h(this, EventArgs.Empty);
        }

        /// <summary>Copies the settings in use onto a control.</summary>
        internal void ApplyTo(Control control)
        {
            if (control == null) return;
            if (options.UseFont && font != null) control.Font = font;
            if (options.UseForeColor && !foreColor.IsEmpty) control.ForeColor = foreColor;
            if (options.UseBackColor && !backColor.IsEmpty)
            {
                try { control.BackColor = backColor; }
                catch (ArgumentException) { } // the control does not take a transparent background
            }
        }

        /// <summary>The WinForms alignment for this appearance's text options, or the fallback where unset.</summary>
        internal ContentAlignment ToContentAlignment(ContentAlignment fallback)
        {
            int col = textOptions.HAlignment == HorzAlignment.Center ? 1 : textOptions.HAlignment == HorzAlignment.Far ? 2
                : textOptions.HAlignment == HorzAlignment.Near ? 0 : ColumnOf(fallback);
            int row = textOptions.VAlignment == VertAlignment.Center ? 1 : textOptions.VAlignment == VertAlignment.Bottom ? 2
                : textOptions.VAlignment == VertAlignment.Top ? 0 : RowOf(fallback);
            return (ContentAlignment)(1 << (row * 4 + col));
        }

        private static int ColumnOf(ContentAlignment a)
        {
            int bit = (int)a;
            return (bit & 0x111) != 0 ? 0 : (bit & 0x222) != 0 ? 1 : 2;
        }

        private static int RowOf(ContentAlignment a)
        {
            int bit = (int)a;
            return bit < 0x10 ? 0 : bit < 0x100 ? 1 : 2;
        }
    }

    public partial class SerializableAppearanceObject : AppearanceObject
    {
    }

    public partial class AppearanceOptions
    {
        private readonly AppearanceObject owner;
        private bool useBackColor, useForeColor, useFont, useImage, useTextOptions;

        internal AppearanceOptions(AppearanceObject owner) { this.owner = owner; }

        public bool UseBackColor { get { return useBackColor; } set { useBackColor = value; owner.OnChanged(); } }
        public bool UseForeColor { get { return useForeColor; } set { useForeColor = value; owner.OnChanged(); } }
        public bool UseFont { get { return useFont; } set { useFont = value; owner.OnChanged(); } }
        public bool UseImage { get { return useImage; } set { useImage = value; owner.OnChanged(); } }
        public bool UseTextOptions { get { return useTextOptions; } set { useTextOptions = value; owner.OnChanged(); } }
    }

    public partial class TextOptions
    {
        private readonly AppearanceObject owner;
        private HorzAlignment hAlignment;
        private VertAlignment vAlignment;
        private Trimming trimming;
        private WordWrap wordWrap;

        internal TextOptions(AppearanceObject owner) { this.owner = owner; }

        public HorzAlignment HAlignment { get { return hAlignment; } set { hAlignment = value; owner.Options.UseTextOptions = true; } }
        public VertAlignment VAlignment { get { return vAlignment; } set { vAlignment = value; owner.Options.UseTextOptions = true; } }
        public Trimming Trimming { get { return trimming; } set { trimming = value; owner.Options.UseTextOptions = true; } }
        public WordWrap WordWrap { get { return wordWrap; } set { wordWrap = value; owner.Options.UseTextOptions = true; } }
    }

    /// <summary>How a value is shown: a .NET format string applied as a number or a date.</summary>
    public partial class FormatInfo
    {
        private string formatString = "";
        private FormatType formatType;

        internal event EventHandler Changed;

        public string FormatString { get { return formatString; } set { formatString = value ?? ""; OnChanged(); } }
        public FormatType FormatType { get { return formatType; } set { formatType = value; OnChanged(); } }

        private void OnChanged()
        {
            var h = Changed;
            if (h != null) h(this, EventArgs.Empty);
        }
    }

    /// <summary>A keyboard shortcut given to an editor button.</summary>
    public partial class KeyShortcut
    {
        /// <summary>
        /// The key is dropped in this stub, unlike DevExpress, whose KeyShortcut keeps it as its
        /// Key.
        /// </summary>
        public KeyShortcut(Keys key) { }
    }
}
