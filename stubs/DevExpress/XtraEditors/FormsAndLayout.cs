// Stands in for DevExpress (DevExpress.XtraEditors): the form, the message box, labels, buttons and
// the layout containers, each a WinForms kin (Form, MessageBox, Label, Button, GroupBox, Panel,
// SplitContainer). Written from the program's calls.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors
{
    public partial class XtraForm : Form
    {
        private readonly AppearanceObject appearance = new AppearanceObject();

        public XtraForm()
        {
            appearance.Changed += delegate { appearance.ApplyTo(this); };
        }

        public AppearanceObject Appearance { get { return appearance; } }

        /// <summary>Whether the form may be drawn with a skin; the stand-in's forms keep the WinForms look.</summary>
        protected virtual bool GetAllowSkin() { return true; }

        /// <summary>The form's own colours and font, for controls that go back to them.</summary>
        public AppearanceObject DefaultAppearance
        {
            get { return new AppearanceObject { ForeColor = ForeColor, BackColor = BackColor, Font = Font }; }
        }

        /// <summary>
        /// A form may close itself in its Load handler. Mono's Form then still reads the handle of
        /// the closed form while it finishes showing it; the form is gone, so that step is over.
        /// </summary>
        protected override void SetVisibleCore(bool value)
        {
            try { base.SetVisibleCore(value); }
            catch (ObjectDisposedException) { if (!IsDisposed) throw; }
        }
    }

    /// <summary>Shows a real message box and returns the user's answer.</summary>
    public static partial class XtraMessageBox
    {
        public static DialogResult Show(string text) { return MessageBox.Show(text); }

        public static DialogResult Show(string text, string caption) { return MessageBox.Show(text, caption); }

        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons)
        {
            return MessageBox.Show(text, caption, buttons);
        }

        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon)
        {
            return MessageBox.Show(text, caption, buttons, icon);
        }
    }

    /// <summary>A Label that sizes itself to its text (AutoSizeMode) and takes its font, colours and
    /// alignment from Appearance.</summary>
    public partial class LabelControl : Label
    {
        private readonly AppearanceObject appearance = new AppearanceObject();
        private LabelAutoSizeMode autoSizeMode;

        public LabelControl()
        {
            AutoSize = true;
            appearance.Changed += delegate { ApplyAppearance(); };
        }

        public AppearanceObject Appearance { get { return appearance; } }

        /// <summary>Horizontal (and the default) widen the label to its text; Vertical wraps the text at
        /// the label's width and sets its height; None keeps the size given.</summary>
        public LabelAutoSizeMode AutoSizeMode
        {
            get { return autoSizeMode; }
            set
            {
                autoSizeMode = value;
                AutoSize = value == LabelAutoSizeMode.Default || value == LabelAutoSizeMode.Horizontal;
                FitHeight();
            }
        }

        private void ApplyAppearance()
        {
            appearance.ApplyTo(this);
            if (appearance.Options.UseTextOptions) TextAlign = appearance.ToContentAlignment(TextAlign);
            FitHeight();
        }

        private void FitHeight()
        {
            if (autoSizeMode != LabelAutoSizeMode.Vertical || Width <= 0) return;
            var text = TextRenderer.MeasureText(Text.Length > 0 ? Text : " ", Font,
                new Size(Math.Max(1, Width - Padding.Horizontal), int.MaxValue), TextFormatFlags.WordBreak);
            int height = text.Height + Padding.Vertical;
            if (Height != height) Height = height;
        }

        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); FitHeight(); }
        protected override void OnFontChanged(EventArgs e) { base.OnFontChanged(e); FitHeight(); }
        protected override void OnSizeChanged(EventArgs e) { base.OnSizeChanged(e); FitHeight(); }
    }

    public partial class SimpleButton : Button
    {
        private ImageLocation imageLocation;

        /// <summary>Where the image sits against the caption.</summary>
        public ImageLocation ImageLocation
        {
            get { return imageLocation; }
            set
            {
                imageLocation = value;
                switch (value)
                {
                    case ImageLocation.MiddleCenter:
                        ImageAlign = ContentAlignment.MiddleCenter;
                        TextImageRelation = TextImageRelation.Overlay;
                        break;
                    case ImageLocation.MiddleRight:
                        ImageAlign = ContentAlignment.MiddleRight;
                        TextImageRelation = TextImageRelation.TextBeforeImage;
                        break;
                    case ImageLocation.TopCenter:
                        ImageAlign = ContentAlignment.TopCenter;
                        TextImageRelation = TextImageRelation.ImageAboveText;
                        break;
                    default:
                        ImageAlign = ContentAlignment.MiddleLeft;
                        TextImageRelation = TextImageRelation.ImageBeforeText;
                        break;
                }
            }
        }
    }

    public partial class GroupControl : GroupBox, ISupportInitialize
    {
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public partial class PanelControl : Panel, ISupportInitialize
    {
        private BorderStyles borderStyle;

        public PanelControl() { base.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle; }

        public new BorderStyles BorderStyle
        {
            get { return borderStyle; }
            set
            {
                borderStyle = value;
                base.BorderStyle = value == BorderStyles.NoBorder ? System.Windows.Forms.BorderStyle.None
                    : System.Windows.Forms.BorderStyle.FixedSingle;
            }
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    /// <summary>A SplitContainer. Horizontal (the default) puts the panels side by side; SplitterPosition
    /// is the size of the fixed panel (Panel1 unless FixedPanel says otherwise).</summary>
    public partial class SplitContainerControl : SplitContainer, ISupportInitialize
    {
        private bool horizontal = true;
        private SplitFixedPanel fixedPanel;

        public SplitContainerControl()
        {
            Orientation = Orientation.Vertical;
            base.FixedPanel = System.Windows.Forms.FixedPanel.Panel1;
        }

        public bool Horizontal
        {
            get { return horizontal; }
            set
            {
                horizontal = value;
                Orientation = value ? Orientation.Vertical : Orientation.Horizontal;
            }
        }

        public new SplitFixedPanel FixedPanel
        {
            get { return fixedPanel; }
            set
            {
                fixedPanel = value;
                base.FixedPanel = value == SplitFixedPanel.Panel1 ? System.Windows.Forms.FixedPanel.Panel1
                    : value == SplitFixedPanel.Panel2 ? System.Windows.Forms.FixedPanel.Panel2 : System.Windows.Forms.FixedPanel.None;
            }
        }

        public int SplitterPosition
        {
            get
            {
                return fixedPanel == SplitFixedPanel.Panel2
                    ? (horizontal ? Panel2.Width : Panel2.Height) : SplitterDistance;
            }
            set
            {
                int length = horizontal ? Width : Height;
                int distance = fixedPanel == SplitFixedPanel.Panel2 ? length - value - SplitterWidth : value;
                int max = length - Panel2MinSize - SplitterWidth;
                if (max < Panel1MinSize) return;
                SplitterDistance = Math.Max(Panel1MinSize, Math.Min(max, distance));
            }
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}
