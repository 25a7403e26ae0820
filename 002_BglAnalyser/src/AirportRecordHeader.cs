/*
 * Decodes the fixed header that opens an airport record. It reads the counts, positions, magnetic
 * variation and coded ICAO, then skips trailing bytes whose number depends on the id. The
 * constructor parses at once and leaves the reader at the first sub-record, where AirportRecord
 * starts its walk. Coordinates and the ICAO stay raw until they are converted by the
 * BglConverter-based properties.
 */
namespace BglAnalyser
{
    using BglAnalyser;
    using System.IO;

    internal class AirportRecordHeader
    {
        private ushort _id;
        private uint _size;
        private byte _nrRunwaySubrecords;
        private byte _nrComSubrecords;
        private byte _nrStartSubrecords;
        private byte _nrApproachSubrecords;
        private byte _nrAprons;
        private byte _nrHelipadSubrecords;
        private int _longitude;
        private int _latitude;
        private int _altitude;
        private int _longitudeTower;
        private int _latitudeTower;
        private int _altitudeTower;
        private float _magneticVariation;
        private uint _icaoCoded;

        public AirportRecordHeader(BinaryReader reader)
        {
            decompile(reader);
        }

        protected void decompile(BinaryReader reader)
        {
            _id = reader.ReadUInt16();
            // Three ids are accepted: 3, 0xAB and 60 (0x3C). The message prints them with four hex
            // digits.
            if ((_id != 3) && ((_id != 0xab) && (_id != 60)))
            {
                string[] expectedIdParts = new string[6];
                expectedIdParts[0] = "0x";
                ushort knownId = 3;
                expectedIdParts[1] = knownId.ToString("X04");
                expectedIdParts[2] = " or 0x";
                knownId = 0xab;
                expectedIdParts[3] = knownId.ToString("X04");
                expectedIdParts[4] = " or 0x";
                knownId = 60;
                expectedIdParts[5] = knownId.ToString("X04");
                string exceptionStrExpectedFound = BglFile.getExceptionStrExpectedFound(this, "Id", string.Concat(expectedIdParts), "0x" + _id.ToString("X04"));
                throw new FileLoadException(exceptionStrExpectedFound);
            }
            _size = reader.ReadUInt32();
            _nrRunwaySubrecords = reader.ReadByte();
            _nrComSubrecords = reader.ReadByte();
            _nrStartSubrecords = reader.ReadByte();
            _nrApproachSubrecords = reader.ReadByte();
            _nrAprons = reader.ReadByte();
            _nrHelipadSubrecords = reader.ReadByte();
            _longitude = reader.ReadInt32();
            _latitude = reader.ReadInt32();
            _altitude = reader.ReadInt32();
            _longitudeTower = reader.ReadInt32();
            _latitudeTower = reader.ReadInt32();
            _altitudeTower = reader.ReadInt32();
            _magneticVariation = reader.ReadSingle();
            _icaoCoded = reader.ReadUInt32();
            // Eight bytes follow every variant. Ids 60 and 0xAB add four, and 0xAB adds four more,
            // so the tail is 8, 12 or 16 bytes for ids 3, 60 and 0xAB.
            reader.BaseStream.Seek(8L, SeekOrigin.Current);
            if ((_id == 60) || (_id == 0xab))
            {
                reader.BaseStream.Seek(4L, SeekOrigin.Current);
            }
            if (_id == 0xab)
            {
                reader.BaseStream.Seek(4L, SeekOrigin.Current);
            }
        }

        /// <summary>
        /// The size covers the whole record, including its sub-records, and AirportRecord adds it
        /// to the record start to find the end.
        /// </summary>
        public uint size =>
            _size;

        public double longitude =>
            BglConverter.longitude(_longitude);

        public double latitude =>
            BglConverter.latitude(_latitude);

        public double altitude =>
            BglConverter.elevation(_altitude);

        /// <summary>
        /// Decodes the packed ICAO through BglConverter.icao with a length argument of 5.
        /// </summary>
        public string ICAO =>
            BglConverter.icao(_icaoCoded, 5);
    }
}
