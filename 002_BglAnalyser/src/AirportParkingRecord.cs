/*
 * Parses a parking sub-record header and then its parking entries, turning each entry into a
 * BglParkingData. The constructor reads only the id, size and count. extractParkings must follow
 * on the same reader with its position untouched, because it reads the entries back to back from
 * there. The header id chooses which sub-record class parses every entry.
 */
namespace BglAnalyser
{
    using BglAnalyser;
    using System.Collections.Generic;
    using System.IO;

    internal class AirportParkingRecord
    {
        private BinaryReader _reader;
        private ushort _id;
        private uint _size;
        private ushort _nrParkings;

        public AirportParkingRecord(BinaryReader reader)
        {
            _reader = reader;
            decompileHeader();
        }

        protected void decompileHeader()
        {
            _id = _reader.ReadUInt16();
            // Three ids are accepted, matching SubrecordType.Parking, Parking_P3D and Parking_FSX;
            // the message lists them as 0x1B or 0xAD or 0x3D.
            if ((_id != 0x1b) && ((_id != 0xad) && (_id != 0x3d)))
            {
                string[] expectedIdParts = new string[6];
                expectedIdParts[0] = "0x";
                ushort knownId = 0x1b;
                expectedIdParts[1] = knownId.ToString("X02");
                expectedIdParts[2] = " or 0x";
                knownId = 0xad;
                expectedIdParts[3] = knownId.ToString("X02");
                expectedIdParts[4] = " or 0x";
                knownId = 0x3d;
                expectedIdParts[5] = knownId.ToString("X02");
                string exceptionStrExpectedFound = BglFile.getExceptionStrExpectedFound(this, "Id", string.Concat(expectedIdParts), "0x" + _id.ToString("X02"));
                throw new FileLoadException(exceptionStrExpectedFound);
            }
            _size = _reader.ReadUInt32();
            _nrParkings = _reader.ReadUInt16();
        }

        public void extractParkings(List<BglParkingData> parkingList)
        {
            // Entries have no length prefix here, so each constructor must consume exactly its own
            // bytes for the next entry to start in the right place.
            for (int i = 0; i < nrParkings; i++)
            {
                AirportParkingSubRecord subRec = null;
                // The id was checked in the constructor and is not changed afterwards, so one case
                // always matches and subRec is set.
                switch (id)
                {
                    case 0x1b:
                        subRec = new AirportParkingSubRecord(_reader);
                        break;

                    case 0xad:
                        subRec = new AirportParkingSubRecord_P3D(_reader);
                        break;

                    case 0x3d:
                        subRec = new AirportParkingSubRecord_FSX(_reader);
                        break;
                }
                parkingList.Add(new BglParkingData(subRec));
            }
        }

        public ushort id =>
            _id;

        public uint size =>
            _size;

        public ushort nrParkings =>
            _nrParkings;
    }
}
