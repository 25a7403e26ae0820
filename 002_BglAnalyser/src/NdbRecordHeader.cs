using System.IO;
using static BglAnalyser.NdbRecord;

namespace BglAnalyser
{
    /// <summary>
    /// Header of an NDB record. The field order is different from the ILS header: frequency comes
    /// before the position.
    /// </summary>
    class NdbRecordHeader
    {
        private ushort _id;
        private uint _size;

        private NdbType _type;
        private double _frequency;
        private double _longitude;
        private double _latitude;
        private double _elevation;
        private float _range;
        private float _magVar;
        private string _ndbIcao;
        private string _airportIcao;
        private string _regionIcao;
        public NdbRecordHeader(BinaryReader reader)
        {
            _id = reader.ReadUInt16();
            if (_id != 0x17) throw new FileLoadException(BglFile.getExceptionStrExpectedFound(this, "Id", "0x" + ((ushort)0x17).ToString("X04"), "0x" + _id.ToString("X04")));
            _size = reader.ReadUInt32();

            // The type is stored in a 2 byte field.
            _type = (NdbType)(byte)reader.ReadInt16();             // The types we need: 0, 1, 2, 3, are stored in the 1st byte, but we must make sure to skip past the 2nd byte.

            _frequency = BglConverter.frequency(reader.ReadInt32());
            _longitude = BglConverter.longitude(reader.ReadInt32());
            _latitude = BglConverter.latitude(reader.ReadInt32());
            _elevation = BglConverter.elevation(reader.ReadInt32());
            _range = reader.ReadSingle();
            _magVar = reader.ReadSingle();
            _ndbIcao = BglConverter.icao(reader.ReadUInt32(), 5);

            // Apt region = 11, airport Index = 11
            uint lRegionAirportIndex = reader.ReadUInt32();

            // The low 11 bits hold the region code, and the airport code is decoded from the
            // packed value with a shift of 11.
            uint lRegionIndex = lRegionAirportIndex & 0x7ff;
            _regionIcao = BglConverter.icao(lRegionIndex, 0);

            _airportIcao = BglConverter.icao(lRegionAirportIndex, 11);
        }

        #region Properties

        /// <summary>
        /// Reads the type in.
        /// </summary>
        /// <value>The type.</value>
        public NdbType type { get { return _type; } }

        /// <summary>
        /// Reads the Longitude in.
        /// </summary>
        /// <value>The Longitude.</value>
        public double longitude { get { return _longitude; } }
        /// <summary>
        /// Reads the Latitude in.
        /// </summary>
        /// <value>The Latitude.</value>
        public double latitude { get { return _latitude; } }

        /// <summary>
        /// Gets the NDB ICAO code.
        /// </summary>
        public string ndbIcao { get { return _ndbIcao; } }

        public string airportIcao { get { return _airportIcao; } }

        public string regionIcao { get { return _regionIcao; } }

        /// <summary>
        /// Reads the Frequency in.
        /// </summary>
        /// <value>The Frequency.</value>
        public double frequency { get { return _frequency; } }

        internal uint size
        {
            get
            {
                return _size;
            }
        }

        #endregion // Properties
    }
}
