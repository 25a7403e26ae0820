/*
 * Parses the fixed part of a namelist record. After checking id 0x27 and skipping the size, it
 * reads six ushort counts and then six uint offsets, 42 bytes in all. NamelistRecord pairs each
 * count with its offset, relative to the record start, to find the region, country, state, city,
 * airport and ICAO tables. The reader is left right after the last offset.
 */
using System.IO;

namespace BglAnalyser
{
    class NamelistRecordHeader
    {
        #region Constructors/Destructor

        /// <summary>
        /// Analyzes a namelist record header.
        /// Assumes the BinaryReader is already positioned at begin of the namelist record.
        /// </summary>
        /// <param name="reader">Reader.</param>
        public NamelistRecordHeader(BinaryReader reader)
        {
            decompile(reader);
        }

        #endregion // Constructors/Destructor

        #region Methods (public)
        #endregion // Methods (public)

        #region Methods (protected)

        /// <summary>
        /// Analyzes a namelist record header.
        /// Assumes the BinaryReader is already positioned at begin of the namelist record.
        /// </summary>
        /// <param name="reader">Reader.</param>
        protected void decompile(BinaryReader reader)
        {
            _id = reader.ReadUInt16();
            // A different id throws FileLoadException, stopping the namelist before any counts are
            // read.
            if (_id != 0x27) throw new FileLoadException(BglFile.getExceptionStrExpectedFound(this, "Id", "0x" + ((ushort)0x27).ToString("X04"), "0x" + _id.ToString("X04")));

            // The size is not kept; NamelistRecord locates every table through the offsets
            // instead.
            reader.BaseStream.Seek(4, SeekOrigin.Current); // Skip the 4 byte size field.

            // Counts and offsets share one order, so reordering either block would pair a count
            // with the wrong table.
            _nrRegions = reader.ReadUInt16();
            _nrContries = reader.ReadUInt16();
            _nrStates = reader.ReadUInt16();
            _nrCities = reader.ReadUInt16();
            _nrAiports = reader.ReadUInt16();
            _nrIcaos = reader.ReadUInt16();
            _offsetRegions = reader.ReadUInt32();
            _offsetContries = reader.ReadUInt32();
            _offsetStates = reader.ReadUInt32();
            _offsetCities = reader.ReadUInt32();
            _offsetAiports = reader.ReadUInt32();
            _offsetIcaos = reader.ReadUInt32();
        }

        #endregion // Methods (protected)

        #region Properties

        /// <summary>
        /// Gets the number of regions.
        /// </summary>
        /// <value>The number of regions.</value>
        public ushort nrRegions { get { return _nrRegions; } }
        /// <summary>
        /// For the string tables a count is the number of offsets in that table's leading array;
        /// nrIcaos is the number of fixed-size ICAO entries.
        /// </summary>
        public ushort nrContries { get { return _nrContries; } }
        public ushort nrStates { get { return _nrStates; } }
        public ushort nrCities { get { return _nrCities; } }
        public ushort nrAiports { get { return _nrAiports; } }
        public ushort nrIcaos { get { return _nrIcaos; } }
        public uint offsetRegions { get { return _offsetRegions; } }
        public uint offsetContries { get { return _offsetContries; } }
        public uint offsetStates { get { return _offsetStates; } }
        public uint offsetCities { get { return _offsetCities; } }
        public uint offsetAiports { get { return _offsetAiports; } }
        public uint offsetIcaos { get { return _offsetIcaos; } }

        #endregion // Properties

        #region Fields

        ushort _id;
        ushort _nrRegions;
        ushort _nrContries;
        ushort _nrStates;
        ushort _nrCities;
        ushort _nrAiports;
        ushort _nrIcaos;
        uint _offsetRegions;
        uint _offsetContries;
        uint _offsetStates;
        uint _offsetCities;
        uint _offsetAiports;
        uint _offsetIcaos;

        #endregion // Fields

    }
}
