/*
 * Decodes one 12-byte next or previous waypoint link of a route entry. The first word packs the
 * link type in its low three bits together with the waypoint code. A zero word means no link, and
 * the remaining eight bytes are skipped so the reader stays aligned either way.
 */
using System.IO;

namespace BglAnalyser
{
    class WaypointRecordRoutePrevNext
    {

        #region Constructor/Destructor

        /// <summary>
        /// Analyzes the next or previous waypoint link of a route entry.
        /// Assumes the BinaryReader is already positioned at begin of the link.
        /// </summary>
        /// <param name="reader">Reader.</param>
        public WaypointRecordRoutePrevNext(BinaryReader reader)
        {
            uint type = reader.ReadUInt32();

            // Fields keep their defaults, type None and empty codes, which NavWaypointDataRoute
            // turns into a null link.
            if (type == 0)
            {
                reader.BaseStream.Seek(8, SeekOrigin.Current);
                return;
            }

            // For example, a word ending in hex 5 gives 5, Other. A nonzero word whose low three
            // bits are 0 also yields None and is treated as no link.
            _type = (WaypointRecord.WaypointRouteType)(byte)((type) & 0x7);
            _waypointIcao = BglConverter.icao(type, 5);

            // Apt region = 11, airport Index = 11
            uint lRegionAirportIndex = reader.ReadUInt32();

            // Region has 11 bit
            uint lRegionIndex = lRegionAirportIndex & 0x7ff;
            _regionIcao = BglConverter.icao(lRegionIndex, 0);

            _airportIcao = BglConverter.icao(lRegionAirportIndex, 11);

            // Reads the last four bytes, matching the 12 bytes consumed by the zero branch.
            _minAltitude = reader.ReadSingle();
        }

        #endregion // Constructor/Destructor

        #region Properties

        public WaypointRecord.WaypointRouteType type { get { return _type; } }
        public string waypointIcao { get { return _waypointIcao; } }
        public string regionIcao { get { return _regionIcao; } }
        public string airportIcao { get { return _airportIcao; } }

        #endregion // Properties

        #region Fields

        private WaypointRecord.WaypointRouteType _type;
        private float _minAltitude;
        private string _waypointIcao = string.Empty;
        private string _regionIcao = string.Empty;
        private string _airportIcao = string.Empty;

        #endregion // Fields
    }
}
