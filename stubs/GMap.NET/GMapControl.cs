// Stands in for GMap.NET.WindowsForms.GMapControl, the map control.
// No tile server can be reached, so the control draws no tiles: it fills its background and draws
// its overlays' routes and markers on it in the spherical Mercator projection at the current zoom
// and centre (Position). It pans by dragging with DragButton, zooms with the mouse wheel, shows a
// marker's ToolTipText while the mouse is over it, and reports clicks on markers and routes.
// Map events are raised once the control has a window, as it has no view before that.
using System;
using System.Drawing;
using System.Windows.Forms;
using GMap.NET.MapProviders;

namespace GMap.NET.WindowsForms
{
    public delegate void MarkerClick(GMapMarker item, MouseEventArgs e);
    public delegate void RouteClick(GMapRoute item, MouseEventArgs e);
    public delegate void PositionChanged(PointLatLng point);
    public delegate void MapZoomChanged();
    public delegate void MapDrag();

    public enum HelperLineOptions
    {
        DontShow,
        DontShowHelperLines
    }

    public enum ScaleModes
    {
        Integer
    }

    public class GMapControl : UserControl
    {
        private PointLatLng _position;
        private double _zoom;
        private GMapProvider _mapProvider = GMapProviders.OpenStreetMap;

        // Dragging: where the button went down, the centre in map pixels then, and whether it moved.
        private bool _mouseDown;
        private bool _dragging;
        private Point _downAt;
        private double _downCentreX, _downCentreY;

        private GMapMarker _hoverMarker;
        private bool _repaintPending;

        public event MarkerClick OnMarkerClick;
        public event RouteClick OnRouteClick;
        public event PositionChanged OnPositionChanged;
        public event MapZoomChanged OnMapZoomChanged;
        public event MapDrag OnMapDrag;

        public GMapControl()
        {
            Overlays = new MapItems<GMapOverlay>(o => o.Control = this, o => o.Control = null, RequestRepaint);
            DoubleBuffered = true;
            ResizeRedraw = true;
            BackColor = Color.FromArgb(222, 230, 236);
        }

        public MapItems<GMapOverlay> Overlays { get; private set; }

        public GMapProvider MapProvider
        {
            get { return _mapProvider; }
            set
            {
                _mapProvider = value ?? GMapProviders.OpenStreetMap;
                RequestRepaint();
            }
        }

        public GMaps Manager
        {
            get { return GMaps.Instance; }
        }

        /// <summary>The centre of the view.</summary>
        public PointLatLng Position
        {
            get { return _position; }
            set { SetPosition(value); }
        }

        public int MinZoom { get; set; }
        public int MaxZoom { get; set; } = 17;

        /// <summary>Kept between MinZoom and MaxZoom; a change raises OnMapZoomChanged.</summary>
        public double Zoom
        {
            get { return _zoom; }
            set
            {
                if (SetZoomValue(value) && IsHandleCreated && OnMapZoomChanged != null) OnMapZoomChanged();
            }
        }

        public MouseButtons DragButton { get; set; } = MouseButtons.Right;
        public bool CanDragMap { get; set; } = true;
        public bool MouseWheelZoomEnabled { get; set; } = true;
        public MouseWheelZoomType MouseWheelZoomType { get; set; } = MouseWheelZoomType.MousePositionAndCenter;
        public bool MarkersEnabled { get; set; } = true;
        public bool RoutesEnabled { get; set; } = true;

        // Settings of the real control's tile drawing, kept as given; with no tiles they change nothing.
        public float Bearing { get; set; }
        public Color EmptyTileColor { get; set; } = Color.Navy;
        public bool GrayScaleMode { get; set; }
        public bool NegativeMode { get; set; }
        public HelperLineOptions HelperLineOption { get; set; }
        public int LevelsKeepInMemmory { get; set; }
        public bool PolygonsEnabled { get; set; } = true;
        public int RetryLoadTile { get; set; }
        public ScaleModes ScaleMode { get; set; }
        public Color SelectedAreaFillColor { get; set; }
        public bool ShowTileGridLines { get; set; }

        /// <summary>The lat/lon area the control shows.</summary>
        public RectLatLng ViewArea
        {
            get
            {
                return new RectLatLng(FromLocalToLatLng(0, 0), FromLocalToLatLng(Width, Height));
            }
        }

        public PointLatLng FromLocalToLatLng(int x, int y)
        {
            double cx, cy;
            CentrePixel(out cx, out cy);
            return Projection.FromPixelToLatLng(cx + x - Width / 2.0, cy + y - Height / 2.0, _zoom);
        }

        public GPoint FromLatLngToLocal(PointLatLng point)
        {
            Point p = ToLocal(point);
            return new GPoint(p.X, p.Y);
        }

        /// <summary>Zooms and centres so that the whole route is in view. False if it has no points.</summary>
        public bool ZoomAndCenterRoute(GMapRoute route)
        {
            if (route == null || route.Points.Count == 0) return false;
            double top = double.MinValue, bottom = double.MaxValue, left = double.MaxValue, right = double.MinValue;
            foreach (PointLatLng p in route.Points)
            {
                top = Math.Max(top, p.Lat);
                bottom = Math.Min(bottom, p.Lat);
                left = Math.Min(left, p.Lng);
                right = Math.Max(right, p.Lng);
            }

            // The largest zoom at which the route's box fits the control.
            int zoom = MaxZoom;
            while (zoom > MinZoom)
            {
                double x1, y1, x2, y2;
                Projection.FromLatLngToPixel(top, left, zoom, out x1, out y1);
                Projection.FromLatLngToPixel(bottom, right, zoom, out x2, out y2);
                if (x2 - x1 <= Width && y2 - y1 <= Height) break;
                zoom--;
            }

            bool zoomChanged = SetZoomValue(zoom);
            SetPosition(new PointLatLng((top + bottom) / 2, (left + right) / 2));
            if (zoomChanged && IsHandleCreated && OnMapZoomChanged != null) OnMapZoomChanged();
            return true;
        }

        private MercatorProjection Projection
        {
            get { return _mapProvider.Projection; }
        }

        private void CentrePixel(out double x, out double y)
        {
            Projection.FromLatLngToPixel(_position.Lat, _position.Lng, _zoom, out x, out y);
        }

        /// <summary>Where a point falls on the control.</summary>
        internal Point ToLocal(PointLatLng point)
        {
            double cx, cy, x, y;
            CentrePixel(out cx, out cy);
            Projection.FromLatLngToPixel(point.Lat, point.Lng, _zoom, out x, out y);
            return new Point((int)Math.Round(x - cx + Width / 2.0), (int)Math.Round(y - cy + Height / 2.0));
        }

        private bool SetZoomValue(double value)
        {
            if (MinZoom <= MaxZoom) value = Math.Min(Math.Max(value, MinZoom), MaxZoom);
            if (value == _zoom) return false;
            _zoom = value;
            RequestRepaint();
            return true;
        }

        private void SetPosition(PointLatLng value)
        {
            bool changed = value.Lat != _position.Lat || value.Lng != _position.Lng;
            _position = value;
            if (!changed) return;
            RequestRepaint();
            if (IsHandleCreated && OnPositionChanged != null) OnPositionChanged(value);
        }

        /// <summary>Repaints the control; safe to call from any thread.</summary>
        internal void RequestRepaint()
        {
            if (!IsHandleCreated || IsDisposed) return;
            if (!InvokeRequired)
            {
                Invalidate();
                return;
            }
            if (_repaintPending) return;
            _repaintPending = true;
            try
            {
                BeginInvoke((MethodInvoker)delegate
                {
                    _repaintPending = false;
                    Invalidate();
                });
            }
            catch (InvalidOperationException)
            {
                _repaintPending = false;
            }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Graphics g = e.Graphics;
            g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias;

            foreach (GMapOverlay overlay in Overlays.Snapshot())
            {
                if (RoutesEnabled)
                {
                    foreach (GMapRoute route in overlay.Routes.Snapshot())
                    {
                        if (route == null || route.Points.Count < 2) continue;
                        try
                        {
                            // Routes are drawn here straight from their Stroke and Points, while
                            // the real control has each route draw itself through its OnRender, so
                            // an OnRender override on a route class is never called in this stub.
                            g.DrawLines(route.Stroke, RoutePoints(route));
                        }
                        catch (Exception)
                        {
                            // A route that cannot be drawn leaves the rest of the map drawn.
                        }
                    }
                }
                if (MarkersEnabled)
                {
                    foreach (GMapMarker marker in overlay.Markers.Snapshot())
                    {
                        if (marker == null || !marker.IsVisible) continue;
                        try
                        {
                            marker.OnRender(g);
                        }
                        catch (Exception)
                        {
                            // A marker that cannot be drawn leaves the rest of the map drawn.
                        }
                    }
                }
            }

            if (_hoverMarker != null && !string.IsNullOrEmpty(_hoverMarker.ToolTipText)) DrawToolTip(g, _hoverMarker);
        }

        private Point[] RoutePoints(GMapRoute route)
        {
            PointLatLng[] points = route.Points.ToArray();
            Point[] local = new Point[points.Length];
            for (int i = 0; i < points.Length; i++) local[i] = ToLocal(points[i]);
            return local;
        }

        private void DrawToolTip(Graphics g, GMapMarker marker)
        {
            Rectangle area = marker.LocalArea;
            SizeF text = g.MeasureString(marker.ToolTipText, Font);
            RectangleF box = new RectangleF(area.Right + 4, area.Top + area.Height / 2f, text.Width + 8, text.Height + 6);
            if (box.Right > Width) box.X = Math.Max(0, area.Left - 4 - box.Width);
            if (box.Bottom > Height) box.Y = Math.Max(0, Height - box.Height);
            g.FillRectangle(Brushes.WhiteSmoke, box);
            g.DrawRectangle(Pens.DimGray, box.X, box.Y, box.Width, box.Height);
            g.DrawString(marker.ToolTipText, Font, Brushes.Black, box.X + 4, box.Y + 3);
        }

        /// <summary>The visible marker whose box holds the point, topmost first.</summary>
        private GMapMarker MarkerAt(Point p)
        {
            if (!MarkersEnabled) return null;
            GMapOverlay[] overlays = Overlays.Snapshot();
            for (int o = overlays.Length - 1; o >= 0; o--)
            {
                GMapMarker[] markers = overlays[o].Markers.Snapshot();
                for (int m = markers.Length - 1; m >= 0; m--)
                {
                    GMapMarker marker = markers[m];
                    // Markers are picked here by IsVisible and LocalArea alone, while the real
                    // control also skips markers whose IsHitTestVisible is false, so such a marker
                    // still gets hover tooltips and OnMarkerClick in this stub.
                    if (marker != null && marker.IsVisible && marker.LocalArea.Contains(p)) return marker;
                }
            }
            return null;
        }

        /// <summary>The hit-test-visible route passing within a few pixels of the point, topmost first.</summary>
        private GMapRoute RouteAt(Point p)
        {
            if (!RoutesEnabled) return null;
            GMapOverlay[] overlays = Overlays.Snapshot();
            for (int o = overlays.Length - 1; o >= 0; o--)
            {
                GMapRoute[] routes = overlays[o].Routes.Snapshot();
                for (int r = routes.Length - 1; r >= 0; r--)
                {
                    GMapRoute route = routes[r];
                    if (route == null || !route.IsHitTestVisible || route.Points.Count < 2) continue;
                    double reach = route.Stroke.Width / 2 + 3;
                    Point[] pts = RoutePoints(route);
                    for (int i = 1; i < pts.Length; i++)
                    {
                        if (DistanceToSegment(p, pts[i - 1], pts[i]) <= reach) return route;
                    }
                }
            }
            return null;
        }

        private static double DistanceToSegment(Point p, Point a, Point b)
        {
            double dx = b.X - a.X, dy = b.Y - a.Y;
            double len2 = dx * dx + dy * dy;
            double t = len2 == 0 ? 0 : ((p.X - a.X) * dx + (p.Y - a.Y) * dy) / len2;
            t = Math.Max(0, Math.Min(1, t));
            double ex = a.X + t * dx - p.X, ey = a.Y + t * dy - p.Y;
            return Math.Sqrt(ex * ex + ey * ey);
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            if (!Focused) Focus();
            _mouseDown = true;
            _dragging = false;
            _downAt = e.Location;
            CentrePixel(out _downCentreX, out _downCentreY);
            base.OnMouseDown(e);
        }

        protected override void OnMouseMove(MouseEventArgs e)
        {
            if (_mouseDown && CanDragMap && (e.Button & DragButton) != 0 && DragButton != MouseButtons.None)
            {
                int dx = e.X - _downAt.X, dy = e.Y - _downAt.Y;
                Size slack = SystemInformation.DragSize;
                if (_dragging || Math.Abs(dx) > slack.Width / 2 || Math.Abs(dy) > slack.Height / 2)
                {
                    _dragging = true;
                    SetPosition(Projection.FromPixelToLatLng(_downCentreX - dx, _downCentreY - dy, _zoom));
                    if (OnMapDrag != null) OnMapDrag();
                }
            }
            else
            {
                GMapMarker hover = MarkerAt(e.Location);
                if (hover != _hoverMarker)
                {
                    _hoverMarker = hover;
                    Invalidate();
                }
            }
            base.OnMouseMove(e);
        }

        protected override void OnMouseUp(MouseEventArgs e)
        {
            bool click = _mouseDown && !_dragging;
            _mouseDown = false;
            _dragging = false;
            if (click)
            {
                GMapMarker marker = MarkerAt(e.Location);
                if (marker != null)
                {
                    if (OnMarkerClick != null) OnMarkerClick(marker, e);
                }
                else
                {
                    GMapRoute route = RouteAt(e.Location);
                    if (route != null && OnRouteClick != null) OnRouteClick(route, e);
                }
            }
            base.OnMouseUp(e);
        }

        protected override void OnMouseLeave(EventArgs e)
        {
            if (_hoverMarker != null)
            {
                _hoverMarker = null;
                Invalidate();
            }
            base.OnMouseLeave(e);
        }

        protected override void OnMouseWheel(MouseEventArgs e)
        {
            base.OnMouseWheel(e);
            if (!MouseWheelZoomEnabled || e.Delta == 0) return;

            PointLatLng under = FromLocalToLatLng(e.X, e.Y);
            if (!SetZoomValue(_zoom + (e.Delta > 0 ? 1 : -1))) return;

            // With MousePositionAndCenter the real control also moves the mouse pointer to the
            // control's centre after zooming; this stub only recentres the map on the point that
            // was under the pointer and leaves the pointer where it was.
            if (MouseWheelZoomType == MouseWheelZoomType.MousePositionAndCenter)
            {
                SetPosition(under);
            }
            else
            {
                // Keep the point that was under the mouse under it at the new zoom.
                double x, y;
                Projection.FromLatLngToPixel(under.Lat, under.Lng, _zoom, out x, out y);
                SetPosition(Projection.FromPixelToLatLng(x - (e.X - Width / 2.0), y - (e.Y - Height / 2.0), _zoom));
            }
            if (OnMapZoomChanged != null) OnMapZoomChanged();
        }
    }
}
