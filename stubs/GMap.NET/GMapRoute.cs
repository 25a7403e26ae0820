// Stands in for GMap.NET.WindowsForms.GMapRoute: a line through lat/lon points, drawn with Stroke.
// A route is reported by the map's OnRouteClick only when IsHitTestVisible is set.
using System.Collections.Generic;
using System.Drawing;

namespace GMap.NET.WindowsForms
{
    public class GMapRoute
    {
        public GMapRoute(string name)
        {
            Name = name;
        }

        public GMapRoute(IEnumerable<PointLatLng> points, string name) : this(name)
        {
            Points.AddRange(points);
        }

        public GMapOverlay Overlay { get; set; }

        public string Name { get; set; }
        public object Tag { get; set; }

        public List<PointLatLng> Points { get; } = new List<PointLatLng>();

        public Pen Stroke { get; set; } = new Pen(Color.FromArgb(144, Color.MidnightBlue), 5);

        public bool IsHitTestVisible { get; set; }
    }
}
