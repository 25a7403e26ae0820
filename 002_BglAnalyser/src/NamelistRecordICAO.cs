using System.IO;

namespace BglAnalyser
{
    /// <summary>
    /// One 20-byte ICAO entry: two 1-byte indices, three 2-byte fields, a 4-byte coded ICAO, then 8
    /// bytes of padding.
    /// </summary>
    class NamelistRecordICAO
    {
        #region Constructors/Destructor

        /// <summary>
        /// Analyzes an ICAO entry of a namelist record.
        /// Assumes the BinaryReader is already positioned at begin of the entry.
        /// </summary>
        /// <param name="reader">Reader.</param>
        public NamelistRecordICAO(BinaryReader reader)
        {
            decompile(reader);
        }

        #endregion // Constructors/Destructor

        #region Methods (public)
        #endregion // Methods (public)

        #region Methods (protected)

        /// <summary>
        /// Analyzes an ICAO entry of a namelist record.
        /// Assumes the BinaryReader is already positioned at begin of the entry.
        /// </summary>
        /// <param name="reader">Reader.</param>
        protected void decompile(BinaryReader reader)
        {
            // The region and country indices are single bytes, so those tables can be indexed only
            // up to 255.
            _indexRegion = reader.ReadByte();
            _indexCountry = reader.ReadByte();
            // This field packs the state index into its upper 12 bits; the lower 4 bits are
            // dropped below.
            _indexState = reader.ReadUInt16();
            _indexCity = reader.ReadUInt16();
            _indexAirport = reader.ReadUInt16();
            _ICAOCoded = reader.ReadUInt32();

            // The upper 12 bits are the state index. So shift value by 4 bit right.
            uint lStateIndex = _indexState;
            // Shifting right by 4 keeps only the upper 12 bits. For example, a raw 0x0123 becomes
            // 0x0012.
            lStateIndex >>= 4;
            _indexState = (ushort)lStateIndex;

            // The padding must be skipped so that the next entry starts on its 20-byte boundary.
            reader.BaseStream.Seek(8, SeekOrigin.Current); // Skip the 8 bytes padding.
        }

        #endregion // Methods (protected)

        #region Properties

        /// <summary>
        /// Gets the region index.
        /// </summary>
        /// <value>The region index.</value>
        public ushort indexRegion { get { return _indexRegion; } }
        public ushort indexCountry { get { return _indexCountry; } }
        public ushort indexState { get { return _indexState; } }
        public ushort indexCity { get { return _indexCity; } }
        public ushort indexAirport { get { return _indexAirport; } }
        /// <summary>
        /// The ICAO string is decoded on every access, using the same shift of 5 as the navigation
        /// records.
        /// </summary>
        public string icao { get { return BglConverter.icao(_ICAOCoded, 5); } }

        #endregion // Properties

        #region Fields

        byte _indexRegion;
        byte _indexCountry;
        ushort _indexState;
        ushort _indexCity;
        ushort _indexAirport;
        uint _ICAOCoded;

        #endregion // Fields

    }
}
