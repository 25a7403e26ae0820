/*
 * Parses the fixed header of an ILS record, identified by id 0x13, from a BinaryReader positioned
 * at the record start. Fields are read in the file's order, raw integers are converted through
 * BglConverter, and the packed region/airport word is split into two codes. The reader ends just
 * after that word. NavIlsData and NavVorData then read the decoded values through the properties.
 */
using System.IO;

namespace BglAnalyser
{
    class IlsRecordHeader
    {
        private ushort _id;
        private uint _size;

        private IlsRecord.IlsType _type;
        private byte _flags;
        private double _longitude;
        private double _latitude;
        private double _elevation;
        private double _frequency;
        private float _range;
        private float _magVar;
        private string _ilsIcao;
        private string _airportIcao;
        private string _regionIcao;

        public IlsRecordHeader(BinaryReader reader)
        {
            _id = reader.ReadUInt16();
            // A wrong id throws FileLoadException before any further bytes are read, so a
            // misplaced reader fails at once.
            if (_id != 0x13) throw new FileLoadException(BglFile.getExceptionStrExpectedFound(this, "Id", "0x" + ((ushort)0x13).ToString("X04"), "0x" + _id.ToString("X04")));
            _size = reader.ReadUInt32();

            // The byte is cast without a range check, so undeclared values pass through as plain
            // numbers.
            _type = (IlsRecord.IlsType)reader.ReadByte();
            _flags = reader.ReadByte();
            // Longitude precedes latitude in the stream, so swapping these reads would exchange
            // the coordinates.
            _longitude = BglConverter.longitude(reader.ReadInt32());
            _latitude = BglConverter.latitude(reader.ReadInt32());
            _elevation = BglConverter.elevation(reader.ReadInt32());
            _frequency = BglConverter.frequency(reader.ReadInt32());
            _range = reader.ReadSingle();
            _magVar = reader.ReadSingle();
            _ilsIcao = BglConverter.icao(reader.ReadUInt32(), 5);

            // Apt region = 11, airport Index = 11
            uint lRegionAirportIndex = reader.ReadUInt32();

            // The low 11 bits hold the region; for 0x00012345 the mask gives 0x345.
            uint lRegionIndex = lRegionAirportIndex & 0x7ff;
            _regionIcao = BglConverter.icao(lRegionIndex, 0);

            // The unmasked word is passed, so the split of the airport part is left to
            // BglConverter.icao and its second argument.
            _airportIcao = BglConverter.icao(lRegionAirportIndex, 11);
        }

        #region Properties

        /// <summary>
        /// Reads the type in.
        /// </summary>
        /// <value>The type.</value>
        public IlsRecord.IlsType type { get { return _type; } }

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
        /// Reads the ILS code in.
        /// </summary>
        /// <value>The ILS code.</value>
        public string ilsIcao { get { return _ilsIcao; } }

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
