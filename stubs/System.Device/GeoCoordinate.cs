// Stand-in for System.Device.Location.GeoCoordinate (System.Device.dll), which Mono lacks.
// Holds only what the program calls (frmImportScenery_XP: runway length from its two ends).
namespace System.Device.Location
{
    public class GeoCoordinate
    {
        // Mean earth radius in metres.
        private const double EarthRadius = 6371008.8;

        private readonly double latitude;
        private readonly double longitude;

        public GeoCoordinate(double latitude, double longitude)
        {
            this.latitude = latitude;
            this.longitude = longitude;
        }

        // Great-circle distance in metres (haversine).
        public double GetDistanceTo(GeoCoordinate other)
        {
            double lat1 = latitude * Math.PI / 180, lat2 = other.latitude * Math.PI / 180;
            double dLat = lat2 - lat1, dLon = (other.longitude - longitude) * Math.PI / 180;
            double h = Math.Sin(dLat / 2) * Math.Sin(dLat / 2)
                     + Math.Cos(lat1) * Math.Cos(lat2) * Math.Sin(dLon / 2) * Math.Sin(dLon / 2);
            return 2 * EarthRadius * Math.Asin(Math.Min(1, Math.Sqrt(h)));
        }
    }
}
