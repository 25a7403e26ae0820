namespace BglAnalyser
{
    using BglAnalyser;
    using dorronor.Utils;
    using System.IO;

    internal class AirportParkingSubRecord
    {
        private uint _flags;
        private BglParkingData.ParkName _parkName;
        private BglParkingData.Pushback _pushback;
        private BglParkingData.ParkType _parkType;
        private ushort _parkingNumber;
        private ushort _nrAirlineCodes;
        private float _radius;
        private float _heading;
        private int _longitude;
        private int _latitude;

        public AirportParkingSubRecord(BinaryReader reader)
        {
            decompile(reader, AirportRecord.SubrecordType.Parking);
        }

        protected AirportParkingSubRecord()
        {
        }

        protected void decompile(BinaryReader reader, AirportRecord.SubrecordType typeId)
        {
            // The flags word is laid out as bits 0-5 name, 6-7 pushback, 8-11 type, 12-23 number
            // and 24-31 airline code count. For 0x01003204 this gives name 4, pushback 0, type 2,
            // number 3 and one airline code.
            _flags = reader.ReadUInt32();
            _parkName = (BglParkingData.ParkName)(byte)(_flags & 0x3f);
            _pushback = (BglParkingData.Pushback)(byte)((_flags >> 6) & 3);
            _parkType = (BglParkingData.ParkType)(byte)((_flags >> 8) & 15);
            _parkingNumber = (ushort)((_flags >> 12) & 0xfff);
            _nrAirlineCodes = (ushort)(_flags >> 0x18);
            _radius = reader.ReadSingle();
            _heading = reader.ReadSingle();
            if (typeId == AirportRecord.SubrecordType.Parking_FSX)
            {
                // The FSX and P3D variants both carry 16 extra bytes between the heading and the
                // position.
                reader.BaseStream.Seek(0x10L, SeekOrigin.Current);
            }
            if (typeId == AirportRecord.SubrecordType.Parking_P3D)
            {
                reader.BaseStream.Seek(0x10L, SeekOrigin.Current);
            }
            _longitude = reader.ReadInt32();
            _latitude = reader.ReadInt32();
            // Each airline code takes four bytes and is skipped, so one code moves the stream 4
            // bytes and zero codes leave it in place.
            reader.BaseStream.Seek((long)(_nrAirlineCodes * 4), SeekOrigin.Current);
            if (typeId == AirportRecord.SubrecordType.Parking_P3D)
            {
                // The P3D variant also ends with four more bytes.
                reader.BaseStream.Seek(4L, SeekOrigin.Current);
            }
        }

        public ushort parkingNumber =>
            _parkingNumber;

        public BglParkingData.ParkType parkType =>
            _parkType;

        public BglParkingData.ParkName parkName =>
            _parkName;

        public float radiusInMeters =>
            _radius;

        /// <summary>
        /// The converted value is truncated toward zero by the int cast.
        /// </summary>
        public int radiusInFeet =>
            (int)SzUtils.metersToFeet((double)_radius);

        public float heading =>
            _heading;

        public double longitude =>
            BglConverter.longitude(_longitude);

        public double latitude =>
            BglConverter.latitude(_latitude);
    }
}
