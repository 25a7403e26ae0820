namespace BglAnalyser
{
    using BglAnalyser;
    using System.IO;

    /// <summary>
    /// Airport record. Its start position is noted in the constructor so the end of its subrecords
    /// can be worked out from the header size.
    /// </summary>
    internal class AirportRecord
    {
        protected BinaryReader _reader;
        protected long posStartRecord;
        protected AirportRecordHeader header;

        public AirportRecord(BinaryReader reader)
        {
            _reader = reader;
            posStartRecord = _reader.BaseStream.Position;
            header = null;
        }

        public BglAirportData extractAirportData()
        {
            if (header == null)
            {
                header = new AirportRecordHeader(_reader);
            }
            BglAirportData data = new BglAirportData(header);
            // The header size counts from the record start, so subrecords end at start + size
            // whatever the header variant length.
            long num1 = posStartRecord + header.size;
            long position = _reader.BaseStream.Position;
            while (position < num1)
            {
                SubrecordType type = (SubrecordType)_reader.ReadUInt16();
                uint num3 = _reader.ReadUInt32();
                // Peeks at each subrecord's id and size, then rewinds so the subrecord parser can
                // check the id again itself.
                _reader.BaseStream.Seek(position, SeekOrigin.Begin);
                switch (type)
                {
                    case SubrecordType.Runway:
                    case SubrecordType.Runway_P3D:
                    {
                        AirportRunwayHeader header2 = new AirportRunwayHeader(_reader);
                        header2.extractRunways(data.runwayList);
                        break;
                    }
                    case SubrecordType.Parking:
                    case SubrecordType.Parking_FSX:
                    case SubrecordType.Parking_P3D:
                    {
                        AirportParkingRecord record2 = new AirportParkingRecord(_reader);
                        record2.extractParkings(data.ParkIx);
                        break;
                    }
                    case SubrecordType.DeleteAirport:
                    {
                        AirportDeleteRecord record3 = new AirportDeleteRecord(_reader);
                        BglDeleteData item = new BglDeleteData(record3);
                        data.delIx.Add(item);
                        break;
                    }
                }
                // Always moves on by the declared size, so unknown subrecords are skipped and
                // parser leftovers are ignored; a size of zero would repeat the same subrecord
                // endlessly.
                position += num3;
                _reader.BaseStream.Seek(position, SeekOrigin.Begin);
            }
            return data;
        }

        public enum SubrecordType : ushort
        {
            DeleteAirport = 0x33,
            Parking = 0x1b,
            Parking_FSX = 0x3d,
            Parking_P3D = 0xad,
            Runway = 4,
            Runway_P3D = 0x3e
        }
    }
}
