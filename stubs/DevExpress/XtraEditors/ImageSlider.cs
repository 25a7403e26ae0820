// Stands in for DevExpress (DevExpress.XtraEditors.Controls.ImageSlider): a picture box that shows one
// image of its list at a time. Written from the program's calls. A click on the left half shows the
// previous image, on the right half the next.
using System;
using System.ComponentModel;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;

namespace DevExpress.XtraEditors.Controls
{
    public partial class ImageSlider : PictureBox, ISupportInitialize
    {
        private readonly Images images = new Images();
        private int currentImageIndex = -1;
        private ImageLayoutMode layoutMode;

        public ImageSlider()
        {
            SizeMode = PictureBoxSizeMode.Zoom;
            images.Changed += delegate { CurrentImageIndex = currentImageIndex; };
        }

        public Images Images { get { return images; } }

        /// <summary>The image shown; -1 (or any index with no image) shows the first image, if any.</summary>
        public int CurrentImageIndex
        {
            get { return currentImageIndex; }
            set
            {
                currentImageIndex = images.Count == 0 ? -1 : value < 0 || value >= images.Count ? 0 : value;
                Image = currentImageIndex < 0 ? null : images[currentImageIndex];
            }
        }

        public ImageLayoutMode LayoutMode
        {
            get { return layoutMode; }
            set
            {
                layoutMode = value;
                SizeMode = value == ImageLayoutMode.Stretch ? PictureBoxSizeMode.StretchImage : PictureBoxSizeMode.Zoom;
            }
        }

        public bool UseDisabledStatePainter { get; set; }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            if (images.Count == 0) return;
            int step = e.X < ClientSize.Width / 2 ? -1 : 1;
            CurrentImageIndex = (currentImageIndex + step + images.Count) % images.Count;
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}
