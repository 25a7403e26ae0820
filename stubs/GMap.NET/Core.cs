// Stands in for GMap.NET (namespace GMap.NET): the lat/lon point and area types, the access mode,
// the mouse-wheel zoom kinds and the Mercator projection that the map control draws with.
// No tile server is used, so nothing here fetches or caches tiles.
using System;

namespace GMap.NET
{
    /// <summary>A geographic point in degrees.</summary>
    public struct PointLatLng
    {
        public PointLatLng(double lat, double lng)
        {
            Lat = lat;
            Lng = lng;
        }

        public double Lat { get; set; }
        public double Lng { get; set; }
    }

    /// <summary>A lat/lon area given by its top-left and right-bottom corners.</summary>
    public struct RectLatLng
    {
        public RectLatLng(PointLatLng topLeft, PointLatLng rightBottom)
        {
            LocationTopLeft = topLeft;
            LocationRightBottom = rightBottom;
        }

        public PointLatLng LocationTopLeft { get; set; }
        public PointLatLng LocationRightBottom { get; set; }
    }

    /// <summary>A point in pixels.</summary>
    public struct GPoint
    {
        public GPoint(long x, long y)
        {
            X = x;
            Y = y;
        }

        public long X { get; set; }
        public long Y { get; set; }
    }

    public enum AccessMode
    {
        ServerAndCache
    }

    public enum MouseWheelZoomType
    {
        /// <summary>The point under the mouse becomes the centre of the zoomed map.</summary>
        MousePositionAndCenter,
        /// <summary>The point under the mouse stays under the mouse.</summary>
        MousePositionWithoutCenter
    }

    /// <summary>The map manager; only its access mode is kept, as there are no tiles to fetch.</summary>
    public class GMaps
    {
        public static readonly GMaps Instance = new GMaps();

        public AccessMode Mode { get; set; } = AccessMode.ServerAndCache;
    }

    /// <summary>Spherical (web) Mercator on 256-pixel tiles: the map is 256 * 2^zoom pixels square.</summary>
    public class MercatorProjection
    {
        public const double MinLatitude = -85.05112878;
        public const double MaxLatitude = 85.05112878;
        public const double EarthRadius = 6378137.0;
        public const int TileSize = 256;

        public double GetMapSize(double zoom)
        {
            return TileSize * Math.Pow(2.0, zoom);
        }

        /// <summary>Pixel position of a point on the whole map at this zoom.</summary>
        public void FromLatLngToPixel(double lat, double lng, double zoom, out double x, out double y)
        {
            lat = Math.Min(Math.Max(lat, MinLatitude), MaxLatitude);
            lng = Math.Min(Math.Max(lng, -180.0), 180.0);
            double size = GetMapSize(zoom);
            double sinLat = Math.Sin(lat * Math.PI / 180.0);
            x = (lng + 180.0) / 360.0 * size;
            y = (0.5 - Math.Log((1 + sinLat) / (1 - sinLat)) / (4 * Math.PI)) * size;
        }

        /// <summary>The point at a pixel position on the whole map at this zoom.</summary>
        public PointLatLng FromPixelToLatLng(double x, double y, double zoom)
        {
            double size = GetMapSize(zoom);
            double lng = x / size * 360.0 - 180.0;
            double n = Math.PI * (1 - 2 * y / size);
            double lat = 180.0 / Math.PI * Math.Atan(Math.Sinh(n));
            lat = Math.Min(Math.Max(lat, MinLatitude), MaxLatitude);
            lng = Math.Min(Math.Max(lng, -180.0), 180.0);
            return new PointLatLng(lat, lng);
        }

        /// <summary>Metres on the ground per pixel at this zoom and latitude.</summary>
        public double GetGroundResolution(int zoom, double latitude)
        {
            latitude = Math.Min(Math.Max(latitude, MinLatitude), MaxLatitude);
            return Math.Cos(latitude * Math.PI / 180.0) * 2 * Math.PI * EarthRadius / GetMapSize(zoom);
        }
    }
}
