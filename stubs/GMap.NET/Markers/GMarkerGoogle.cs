// Stands in for GMap.NET.WindowsForms.Markers.GMarkerGoogle: a stock marker drawn as a round sign
// centred on its point (the only kind the program uses is red_big_stop).
using System.Drawing;
using System.Drawing.Drawing2D;

namespace GMap.NET.WindowsForms.Markers
{
    public enum GMarkerGoogleType
    {
        red_big_stop
    }

    public class GMarkerGoogle : GMapMarker
    {
        private readonly Bitmap _bitmap;

        public GMarkerGoogle(PointLatLng p, GMarkerGoogleType type) : base(p)
        {
            // The type argument is ignored here, so every marker gets this drawn red disc, whereas
            // GMap.NET loads the icon image that matches the type.
            _bitmap = MakeBitmap(Color.Red, 24);
            Size = _bitmap.Size;
            Offset = new Point(-Size.Width / 2, -Size.Height / 2);
        }

        private static Bitmap MakeBitmap(Color colour, int size)
        {
            Bitmap b = new Bitmap(size, size);
            using (Graphics g = Graphics.FromImage(b))
            using (Brush fill = new SolidBrush(colour))
            using (Pen edge = new Pen(Color.White, 2))
            {
                g.SmoothingMode = SmoothingMode.AntiAlias;
                g.FillEllipse(fill, 1, 1, size - 3, size - 3);
                g.DrawEllipse(edge, 1, 1, size - 3, size - 3);
                g.FillRectangle(Brushes.White, size / 4, size / 2 - 2, size / 2 - 1, 4);
            }
            return b;
        }

        public override void OnRender(Graphics g)
        {
            Point p = LocalPosition;
            g.DrawImageUnscaled(_bitmap, p.X, p.Y);
        }
    }
}
