/*
 * Walks one airport record. It reads the record header, then steps through the sub-records until
 * the header's size is used up, sending runway, parking and delete sub-records to their parsers
 * and gathering the results into a BglAirportData. Types not in the switch are skipped by their
 * size. The reader must be positioned at the record's start when the object is built.
 */
namespace BglAnalyser
{
    using BglAnalyser;
    using System.IO;

    internal class AirportRecord
    {
        protected BinaryReader _reader;
        protected long posStartRecord;
        protected AirportRecordHeader header;

        public AirportRecord(BinaryReader reader)
        {
            _reader = reader;
            // The start position anchors the record's end, since the header size is counted from
            // here.
            posStartRecord = _reader.BaseStream.Position;
            header = null;
        }

        public BglAirportData extractAirportData()
        {
            // The header is read once and cached, which leaves the stream at the first sub-record.
            if (header == null)
            {
                header = new AirportRecordHeader(_reader);
            }
            BglAirportData data = new BglAirportData(header);
            // For a record starting at 1000 with size 200, sub-records are read until the position
            // reaches 1200.
            long posEndRecord = posStartRecord + header.size;
            long position = _reader.BaseStream.Position;
            while (position < posEndRecord)
            {
                SubrecordType type = (SubrecordType)_reader.ReadUInt16();
                uint subrecordSize = _reader.ReadUInt32();
                // Seeking back to the sub-record start lets each parser read and check the id and
                // size itself.
                _reader.BaseStream.Seek(position, SeekOrigin.Begin);
                switch (type)
                {
                    case SubrecordType.Runway:
                    case SubrecordType.Runway_P3D:
                    {
                        AirportRunwayHeader runwayHeader = new AirportRunwayHeader(_reader);
                        runwayHeader.extractRunways(data.runwayList);
                        break;
                    }
                    case SubrecordType.Parking:
                    case SubrecordType.Parking_FSX:
                    case SubrecordType.Parking_P3D:
                    {
                        AirportParkingRecord parkingRecord = new AirportParkingRecord(_reader);
                        parkingRecord.extractParkings(data.ParkIx);
                        break;
                    }
                    case SubrecordType.DeleteAirport:
                    {
                        AirportDeleteRecord deleteRecord = new AirportDeleteRecord(_reader);
                        data.delIx.Add(new BglDeleteData(deleteRecord));
                        break;
                    }
                }
                // Advancing by the declared size, rather than from the parser's end position,
                // keeps the walk aligned when a parser reads fewer bytes or a type is skipped.
                position += subrecordSize;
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
