// Stands in for GMap.NET.WindowsForms.GMapMarker: a point on the map that draws itself.
// LocalPosition is where the marker's box starts on the control: the point projected at the map's
// zoom and position, moved by Offset. Subclasses override OnRender and draw at LocalPosition.
using System.Drawing;

namespace GMap.NET.WindowsForms
{
    public abstract class GMapMarker
    {
        private PointLatLng _position;
        private bool _isVisible = true;

        protected GMapMarker(PointLatLng pos)
        {
            _position = pos;
        }

        public GMapOverlay Overlay { get; set; }

        public PointLatLng Position
        {
            get { return _position; }
            set
            {
                _position = value;
                if (Overlay != null) Overlay.Invalidate();
            }
        }

        /// <summary>Size of the marker's box, from LocalPosition; clicks inside it hit the marker.</summary>
        public Size Size { get; set; }

        /// <summary>Where the box starts relative to the projected point.</summary>
        public Point Offset { get; set; }

        public Point LocalPosition
        {
            get
            {
                GMapControl map = Overlay == null ? null : Overlay.Control;
                if (map == null) return Offset;
                Point p = map.ToLocal(_position);
                return new Point(p.X + Offset.X, p.Y + Offset.Y);
            }
        }

        public bool IsVisible
        {
            get { return _isVisible; }
            set
            {
                _isVisible = value;
                if (Overlay != null) Overlay.Invalidate();
            }
        }

        /// <summary>Shown beside the marker while the mouse is over it.</summary>
        public string ToolTipText { get; set; }

        public object Tag { get; set; }

        internal Rectangle LocalArea
        {
            get { return new Rectangle(LocalPosition, Size); }
        }

        public virtual void OnRender(Graphics g)
        {
        }
    }
}
