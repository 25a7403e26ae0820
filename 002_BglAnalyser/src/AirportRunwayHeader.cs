/*
 * Parses a runway sub-record header and turns it into two BglRunwayData entries, one for each
 * runway end. The constructor reads the whole fixed layout at once and accepts ids 4 and 0x3E; the
 * 0x3E variant has 16 extra trailing bytes. Raw coordinates and metric sizes are converted only
 * when they are read through the properties.
 */
namespace BglAnalyser
{
    using BglAnalyser;
    using dorronor.Utils;
    using System.IO;

    internal class AirportRunwayHeader
    {
        private ushort _id;
        private uint _size;
        private BglRunwayData.Surface _surface;
        private byte _primaryRunwayNumber;
        private BglRunwayData.Designator _primaryRunwayDesignator;
        private byte _secondaryRunwayNumber;
        private BglRunwayData.Designator _secondaryRunwayDesignator;
        private uint _primaryIcaoCoded;
        private uint _secondaryIcaoCoded;
        private int _longitude;
        private int _latitude;
        private int _elevation;
        private float _length;
        private float _width;
        private float _heading;
        private byte _lightFlags;

        public AirportRunwayHeader(BinaryReader reader)
        {
            decompile(reader);
        }

        protected void decompile(BinaryReader reader)
        {
            _id = reader.ReadUInt16();
            // Ids 4 and 0x3E are both accepted, matching SubrecordType.Runway and Runway_P3D.
            if ((_id != 4) && (_id != 0x3e))
            {
                string exceptionStrExpectedFound = BglFile.getExceptionStrExpectedFound(this, "Id", "0x" + ((ushort)4).ToString("X02"), "0x" + _id.ToString("X02"));
                throw new FileLoadException(exceptionStrExpectedFound);
            }
            _size = reader.ReadUInt32();
            // Surface is two bytes here, while the delete-runway entry reads it from a single
            // byte.
            _surface = (BglRunwayData.Surface)reader.ReadUInt16();
            _primaryRunwayNumber = reader.ReadByte();
            // Each end has its own designator byte here, unlike the nibble-packed byte of the
            // delete entry.
            _primaryRunwayDesignator = (BglRunwayData.Designator)reader.ReadByte();
            _secondaryRunwayNumber = reader.ReadByte();
            _secondaryRunwayDesignator = (BglRunwayData.Designator)reader.ReadByte();
            _primaryIcaoCoded = reader.ReadUInt32();
            _secondaryIcaoCoded = reader.ReadUInt32();
            _longitude = reader.ReadInt32();
            _latitude = reader.ReadInt32();
            _elevation = reader.ReadInt32();
            _length = reader.ReadSingle();
            _width = reader.ReadSingle();
            _heading = reader.ReadSingle();
            // Six bytes before the light flags and one byte after them are skipped, so the light
            // flags sit at the same offset in both variants.
            reader.BaseStream.Seek(6L, SeekOrigin.Current);
            _lightFlags = reader.ReadByte();
            reader.BaseStream.Seek(1L, SeekOrigin.Current);
            // The 0x3E variant carries 16 more bytes; skipping them leaves the reader at the
            // sub-record end, and AirportRecord also reseeks by size afterwards.
            if (_id == 0x3e)
            {
                reader.BaseStream.Seek(0x10L, SeekOrigin.Current);
            }
        }

        /// <summary>
        /// Adds both ends keyed by ident; DirRunwayData.Add settles a duplicate ident.
        /// </summary>
        public void extractRunways(DirRunwayData runwayList)
        {
            // The two calls differ only in the boolean argument, so each runway end gets its own
            // entry built from this same header.
            BglRunwayData data = new BglRunwayData(this, true);
            runwayList.Add(data.ident, data);
            data = new BglRunwayData(this, false);
            runwayList.Add(data.ident, data);
        }

        public BglRunwayData.Surface surface =>
            _surface;

        public byte primaryRunwayNumber =>
            _primaryRunwayNumber;

        public BglRunwayData.Designator primaryRunwayDesignator =>
            _primaryRunwayDesignator;

        public uint primaryIcaoCoded =>
            _primaryIcaoCoded;

        public byte secondaryRunwayNumber =>
            _secondaryRunwayNumber;

        public BglRunwayData.Designator secondaryRunwayDesignator =>
            _secondaryRunwayDesignator;

        public uint secondaryIcaoCoded =>
            _secondaryIcaoCoded;

        public double longitude =>
            BglConverter.longitude(_longitude);

        public double latitude =>
            BglConverter.latitude(_latitude);

        /// <summary>
        /// Elevation converts through BglConverter.elevation, the same way as the airport header
        /// altitude.
        /// </summary>
        public double altitude =>
            BglConverter.elevation(_elevation);

        public float heading =>
            _heading;

        /// <summary>
        /// Length and width are converted through metersToFeet, and the int cast drops any
        /// fractional part.
        /// </summary>
        public int lengthInFeet =>
            (int)SzUtils.metersToFeet((double)_length);

        public int widthInFeet =>
            (int)SzUtils.metersToFeet((double)_width);

        public byte lightFlags =>
            _lightFlags;
    }
}
