// Stands in for DevExpress (DevExpress.XtraEditors): check, picture, progress, track-bar and rating
// editors, each a WinForms kin (CheckBox, PictureBox, ProgressBar, TrackBar; the rating draws its
// stars). Written from the program's calls: EditValue, the value-changed events and the Properties
// settings act on the control.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Windows.Forms;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    /// <summary>A CheckBox whose caption is Properties.Caption. Check editors that share a
    /// RadioGroupIndex in one container act as radio buttons.</summary>
    public partial class CheckEdit : CheckBox
    {
        private readonly RepositoryItemCheckEdit properties = new RepositoryItemCheckEdit();

        public CheckEdit()
        {
            properties.PropertiesChanged += delegate { ApplyProperties(); };
        }

        public event EventHandler EditValueChanged;

        public RepositoryItemCheckEdit Properties { get { return properties; } }
        public object MenuManager { get; set; }

        public object EditValue
        {
            get { return Checked; }
            set { Checked = value != null && !(value is DBNull) && Convert.ToBoolean(value, CultureInfo.CurrentCulture); }
        }

        private bool InRadioGroup { get { return properties.RadioGroupIndex >= 0; } }

        private void ApplyProperties()
        {
            properties.Appearance.ApplyTo(this);
            Text = properties.Caption;
            AutoCheck = !InRadioGroup && !properties.ReadOnly;
        }

        protected override void OnClick(EventArgs e)
        {
            if (InRadioGroup && !properties.ReadOnly) Checked = true;
            base.OnClick(e);
        }

        protected override void OnCheckedChanged(EventArgs e)
        {
            // Designers set values between BeginInit and EndInit; no change event is raised then.
            if (properties.IsInitializing) return;
            if (Checked && InRadioGroup && Parent != null)
            {
                foreach (Control c in Parent.Controls)
                {
                    var other = c as CheckEdit;
                    if (other != null && other != this && other.properties.RadioGroupIndex == properties.RadioGroupIndex)
                        other.Checked = false;
                }
            }
            base.OnCheckedChanged(e);
            var h = EditValueChanged;
            if (h != null) h(this, EventArgs.Empty);
        }
    }

    /// <summary>A PictureBox whose EditValue is its image (an Image or the bytes of one).</summary>
    public partial class PictureEdit : PictureBox
    {
        private readonly RepositoryItemPictureEdit properties = new RepositoryItemPictureEdit();

        public PictureEdit()
        {
            properties.PropertiesChanged += delegate { ApplyProperties(); };
            ApplyProperties();
        }

        public event EventHandler EditValueChanged;

        public RepositoryItemPictureEdit Properties { get { return properties; } }
        public object MenuManager { get; set; }

        public new Image Image
        {
            get { return base.Image; }
            set
            {
                if (ReferenceEquals(base.Image, value)) return;
                base.Image = value;
                ApplySizeMode();
                var h = EditValueChanged;
                if (h != null) h(this, EventArgs.Empty);
            }
        }

        public object EditValue
        {
            get { return Image; }
            set
            {
                var bytes = value as byte[];
                if (bytes != null && bytes.Length > 0) Image = Image.FromStream(new MemoryStream(bytes));
                else Image = value as Image;
            }
        }

        /// <summary>Asks the user for an image file and shows it.</summary>
        public void LoadImage()
        {
            using (var dialog = new OpenFileDialog())
            {
                dialog.Filter = "Image files|*.bmp;*.gif;*.jpg;*.jpeg;*.png;*.tif;*.tiff;*.ico|All files|*.*";
                if (dialog.ShowDialog(FindForm()) != DialogResult.OK) return;
                using (var stream = File.OpenRead(dialog.FileName))
                using (var image = Image.FromStream(stream))
                    Image = new Bitmap(image);
            }
        }

        private void ApplyProperties()
        {
            properties.Appearance.ApplyTo(this);
            switch (properties.BorderStyle)
            {
                case BorderStyles.NoBorder: BorderStyle = BorderStyle.None; break;
                case BorderStyles.Default: BorderStyle = BorderStyle.Fixed3D; break;
                default: BorderStyle = BorderStyle.FixedSingle; break;
            }
            ApplySizeMode();
            Invalidate();
        }

        /// <summary>Squeeze shrinks a large image to fit and centres a small one.</summary>
        private void ApplySizeMode()
        {
            switch (properties.SizeMode)
            {
                case PictureSizeMode.Stretch: SizeMode = PictureBoxSizeMode.StretchImage; break;
                case PictureSizeMode.Zoom: SizeMode = PictureBoxSizeMode.Zoom; break;
                case PictureSizeMode.Squeeze:
                    var i = base.Image;
                    SizeMode = i != null && (i.Width > ClientSize.Width || i.Height > ClientSize.Height)
                        ? PictureBoxSizeMode.Zoom : PictureBoxSizeMode.CenterImage;
                    break;
                default: SizeMode = PictureBoxSizeMode.Normal; break;
            }
        }

        protected override void OnSizeChanged(EventArgs e)
        {
            base.OnSizeChanged(e);
            if (properties.SizeMode == PictureSizeMode.Squeeze) ApplySizeMode();
        }

        /// <summary>With no image, shows Properties.NullText.</summary>
        protected override void OnPaint(PaintEventArgs pe)
        {
            base.OnPaint(pe);
            if (base.Image == null && properties.NullText.Length > 0)
                TextRenderer.DrawText(pe.Graphics, properties.NullText, Font, ClientRectangle, ForeColor,
                    TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.WordBreak);
        }
    }

    public partial class ProgressBarControl : ProgressBar
    {
        private readonly RepositoryItemProgressBar properties = new RepositoryItemProgressBar();

        public ProgressBarControl()
        {
            properties.PropertiesChanged += delegate { ApplyProperties(); };
        }

        public RepositoryItemProgressBar Properties { get { return properties; } }
        public object MenuManager { get; set; }

        /// <summary>The position, kept within Minimum..Maximum.</summary>
        public object EditValue
        {
            get { return Value; }
            set
            {
                int v = value == null || value is DBNull ? Minimum : Convert.ToInt32(value, CultureInfo.CurrentCulture);
                Value = Math.Max(Minimum, Math.Min(Maximum, v));
            }
        }

        private void ApplyProperties()
        {
            int v = Value;
            if (properties.Minimum > Maximum) { Maximum = properties.Maximum; Minimum = properties.Minimum; }
            else { Minimum = properties.Minimum; Maximum = Math.Max(properties.Minimum, properties.Maximum); }
            Value = Math.Max(Minimum, Math.Min(Maximum, v));
        }
    }

    public partial class TrackBarControl : TrackBar, ISupportInitialize
    {
        private readonly RepositoryItemTrackBar properties = new RepositoryItemTrackBar();

        public TrackBarControl()
        {
            properties.PropertiesChanged += delegate { ApplyProperties(); };
            // Mono's TrackBar raises ValueChanged without calling OnValueChanged.
            ValueChanged += delegate
            {
                // Designers set values between BeginInit and EndInit; no change event is raised then.
                if (properties.IsInitializing) return;
                var h = EditValueChanged;
                if (h != null) h(this, EventArgs.Empty);
            };
        }

        public event EventHandler EditValueChanged;

        public RepositoryItemTrackBar Properties { get { return properties; } }

        /// <summary>The position, kept within Minimum..Maximum.</summary>
        public new int Value
        {
            get { return base.Value; }
            set { base.Value = Math.Max(Minimum, Math.Min(Maximum, value)); }
        }

        public object EditValue
        {
            get { return Value; }
            set { Value = value == null || value is DBNull ? Minimum : Convert.ToInt32(value, CultureInfo.CurrentCulture); }
        }

        private void ApplyProperties()
        {
            int v = base.Value;
            if (properties.Minimum > Maximum) { Maximum = properties.Maximum; Minimum = properties.Minimum; }
            else { Minimum = properties.Minimum; Maximum = Math.Max(properties.Minimum, properties.Maximum); }
            Value = v;
            SmallChange = Math.Max(0, properties.SmallChange);
            LargeChange = Math.Max(0, properties.LargeChange);
            TickFrequency = Math.Max(1, properties.TickFrequency);
            // A tick for every unit of a range of thousands would only be a grey band.
            TickStyle = (Maximum - Minimum) / TickFrequency > 100 ? TickStyle.None : TickStyle.BottomRight;
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    /// <summary>A row of five stars; Rating (0 to 5) fills them. A click sets the rating unless read-only.</summary>
    public partial class RatingControl : Control
    {
        private const int Stars = 5;
        private readonly RepositoryItemRatingControl properties = new RepositoryItemRatingControl();
        private decimal rating;

        public RatingControl()
        {
            SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw
                | ControlStyles.SupportsTransparentBackColor, true);
            properties.PropertiesChanged += delegate { Invalidate(); };
        }

        public event EventHandler EditValueChanged;

        public RepositoryItemRatingControl Properties { get { return properties; } }

        public decimal Rating
        {
            get { return rating; }
            set
            {
                value = Math.Max(0, Math.Min(Stars, value));
                if (value == rating) return;
                rating = value;
                Invalidate();
                var h = EditValueChanged;
                if (h != null) h(this, EventArgs.Empty);
            }
        }

        public object EditValue
        {
            get { return rating; }
            set { Rating = value == null || value is DBNull ? 0 : Convert.ToDecimal(value, CultureInfo.CurrentCulture); }
        }

        private float StarSize { get { return Math.Min(ClientSize.Height, ClientSize.Width / (float)Stars); } }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            float size = StarSize;
            if (size < 2) return;
            e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias;
            for (int i = 0; i < Stars; i++)
            {
                var points = StarPoints(i * size + size / 2, ClientSize.Height / 2f, size / 2 - 1);
                decimal fill = Math.Max(0, Math.Min(1, rating - i));
                if (fill > 0)
                {
                    var clip = e.Graphics.Clip;
                    e.Graphics.SetClip(new RectangleF(i * size, 0, size * (float)fill, ClientSize.Height));
                    e.Graphics.FillPolygon(Brushes.Gold, points);
                    e.Graphics.Clip = clip;
                }
                e.Graphics.DrawPolygon(Pens.DimGray, points);
            }
        }

        private static PointF[] StarPoints(float cx, float cy, float r)
        {
            var p = new PointF[10];
            for (int k = 0; k < 10; k++)
            {
                double a = -Math.PI / 2 + k * Math.PI / 5;
                float radius = k % 2 == 0 ? r : r * 0.45f;
                p[k] = new PointF(cx + (float)(radius * Math.Cos(a)), cy + (float)(radius * Math.Sin(a)));
            }
            return p;
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            float size = StarSize;
            if (!properties.ReadOnly && size >= 2) Rating = Math.Min(Stars, (int)(e.X / size) + 1);
        }
    }
}
