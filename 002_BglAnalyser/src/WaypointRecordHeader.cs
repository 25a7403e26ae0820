/*
 * Parses the 28-byte fixed header of a waypoint record with id 0x22 from a reader at the record
 * start, converting raw coordinates and codes through BglConverter. WaypointRecord then reads
 * nrRouteEntries route entries directly after it. It uses size to seek to the record's end.
 */
using System.IO;

namespace BglAnalyser
{
    class WaypointRecordHeader
    {
        #region Constructor/Destructor

        /// <summary>
        /// Analyzes a waypoint record header.
        /// Assumes the BinaryReader is already positioned at begin of the waypoint record.
        /// </summary>
        /// <param name="reader">Reader.</param>
        public WaypointRecordHeader(BinaryReader reader)
        {
            _id = reader.ReadUInt16();
            // A wrong id throws FileLoadException before the size is read.
            if (_id != 0x22) throw new FileLoadException(BglFile.getExceptionStrExpectedFound(this, "Id", "0x" + ((ushort)0x22).ToString("X04"), "0x" + _id.ToString("X04")));
            _size = reader.ReadUInt32();

            _type = (WaypointRecord.WaypointType)reader.ReadByte();
            // Stored in one byte, so a waypoint has at most 255 route entries.
            _nrRouteEntries = reader.ReadByte();

            // Longitude is stored before latitude.
            _longitude = BglConverter.longitude(reader.ReadInt32());
            _latitude = BglConverter.latitude(reader.ReadInt32());

            _magVar = reader.ReadSingle();

            _waypointIcao = BglConverter.icao(reader.ReadUInt32(), 5);

            // Apt region = 11, airport Index = 11
            uint lRegionAirportIndex = reader.ReadUInt32();

            // The low 11 bits select the region; for example, 0xFFFFF801 masks to 0x001.
            uint lRegionIndex = lRegionAirportIndex & 0x7ff;
            _regionIcao = BglConverter.icao(lRegionIndex, 0);

            _airportIcao = BglConverter.icao(lRegionAirportIndex, 11);
        }

        #endregion // Constructor/Destructor

        #region Properties

        /// <summary>
        /// Counted from the record start, including the id and size fields, because WaypointRecord
        /// seeks to start plus size.
        /// </summary>
        public uint size { get { return _size; } }
        public WaypointRecord.WaypointType type { get { return _type; } }
        public byte nrRouteEntries { get { return _nrRouteEntries; } }
        public double longitude { get { return _longitude; } }
        public double latitude { get { return _latitude; } }
        public string waypointIcao { get { return _waypointIcao; } }
        public string regionIcao { get { return _regionIcao; } }
        public string airportIcao { get { return _airportIcao; } }

        #endregion // Properties

        #region Fields

        private ushort _id;
        private uint _size;
        private WaypointRecord.WaypointType _type;
        private byte _nrRouteEntries;
        private double _longitude;
        private double _latitude;
        private float _magVar;
        private string _waypointIcao = string.Empty;
        private string _regionIcao = string.Empty;
        private string _airportIcao = string.Empty;

        #endregion // Fields
    }
}
