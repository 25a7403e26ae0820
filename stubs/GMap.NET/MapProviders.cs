// Stands in for GMap.NET.MapProviders: the providers the program names and chooses among by name.
// The map draws no tiles, so a provider only carries its name and the projection the map uses.
using System.Collections.Generic;

namespace GMap.NET.MapProviders
{
    public abstract class GMapProvider
    {
        /// <summary>Sent with tile requests by the real library; kept only.</summary>
        public static string UserAgent { get; set; }

        protected GMapProvider(string name)
        {
            Name = name;
        }

        public string Name { get; private set; }

        public MercatorProjection Projection { get; } = new MercatorProjection();
    }

    public class OpenStreetMapProvider : GMapProvider
    {
        public OpenStreetMapProvider() : base("OpenStreetMap")
        {
        }
    }

    public static class GMapProviders
    {
        public static readonly OpenStreetMapProvider OpenStreetMap = new OpenStreetMapProvider();

        /// <summary>Every provider there is, for choosing one by its saved name.</summary>
        public static readonly List<GMapProvider> List = new List<GMapProvider> { OpenStreetMap };
    }
}
