/*
 * Reads one subsection header and the records it points at, and adds the decoded data to a
 * collection supplied by the caller. Each method reads the 16-byte header at the current position
 * and remembers the position just after it. It then seeks to the header's offset and reads
 * nrRecords records back to back, relying on each record constructor to leave the reader at the
 * next record, and finally seeks back. That restore is what lets BglSection's loop read the next
 * header directly after this one. Records that decode to null are dropped.
 */
using System.IO;

namespace BglAnalyser
{
    internal class BglSubsection
    {
        protected BinaryReader _reader;

        public BglSubsection(BinaryReader r)
        {
            _reader = r;
        }

        public void extractAirportData(DirAirportData airports)
        {
            BglSectionHeader header = new BglSectionHeader(_reader);

            long currBasePosition = _reader.BaseStream.Position;

            _reader.BaseStream.Seek(header.offset, SeekOrigin.Begin);
            for (int index = 0; index < header.nrRecords; index++)
            {
                AirportRecord recAirp = new AirportRecord(_reader);
                BglAirportData airport = recAirp.extractAirportData();

                // A repeated ICAO is not rejected; DirAirportData.Add merges it into the airport
                // already stored.
                airports.Add(airport.ICAO, airport);

            }

            _reader.BaseStream.Seek(currBasePosition, SeekOrigin.Begin);
        }
        public void extractIls(DirIls ilsData)
        {
            BglSectionHeader header = new BglSectionHeader(_reader);

            long currBasePosition = _reader.BaseStream.Position;

            _reader.BaseStream.Seek(header.offset, SeekOrigin.Begin);
            for (int index = 0; index < header.nrRecords; index++)
            {
                IlsRecord recIls = new IlsRecord(_reader);
                BglAnalyser.IlsData ilsVal = recIls.extractIlsData();
                if (ilsVal != null) // could be VOR-Type
                {
                    // The key joins the airport and ILS codes with an underscore; DirIls.Add
                    // overwrites, so a later record with the same pair replaces the earlier one.
                    ilsData.Add(ilsVal.airport_ILS, ilsVal);
                }
            }

            _reader.BaseStream.Seek(currBasePosition, SeekOrigin.Begin);
        }
        public void extractNamelist(DirNamelist namelist)
        {
            BglSectionHeader header = new BglSectionHeader(_reader);

            long currBasePosition = _reader.BaseStream.Position;

            _reader.BaseStream.Seek(header.offset, SeekOrigin.Begin);
            // Only one namelist record is read at the offset, whatever record count the header
            // holds.
            NamelistRecord rec = new NamelistRecord(_reader);

            rec.extractNamelist(namelist);

            _reader.BaseStream.Seek(currBasePosition, SeekOrigin.Begin);
        }
        public void extractNavigationDataVorIls(System.Collections.Generic.List<NavVorData> pVorData, System.Collections.Generic.List<NavIlsData> pIlsData)
        {
            BglSectionHeader header = new BglSectionHeader(_reader);

            long currBasePosition = _reader.BaseStream.Position;

            _reader.BaseStream.Seek(header.offset, SeekOrigin.Begin);
            for (int index = 0; index < header.nrRecords; index++)
            {
                IlsRecord recIls = new IlsRecord(_reader);
                NavDataBase2 ilsVal = recIls.extractNavIlsVor();
                if (ilsVal != null)
                {
                    // Each non-null result is tested against both list types, and passing null for
                    // either list skips that kind of navaid.
                    if (pVorData != null && ilsVal is NavVorData)
                    {
                        pVorData.Add(ilsVal as NavVorData);
                    }
                    if (pIlsData != null && ilsVal is NavIlsData)
                    {
                        pIlsData.Add(ilsVal as NavIlsData);
                    }
                }
            }

            _reader.BaseStream.Seek(currBasePosition, SeekOrigin.Begin);
        }
        public void extractNavigationDataNdb(System.Collections.Generic.List<NavNdbData> pNdbData)
        {
            BglSectionHeader header = new BglSectionHeader(_reader);

            long currBasePosition = _reader.BaseStream.Position;

            _reader.BaseStream.Seek(header.offset, SeekOrigin.Begin);
            for (int index = 0; index < header.nrRecords; index++)
            {
                NdbRecord recNdb = new NdbRecord(_reader);
                NavNdbData ndbVal = recNdb.extractNdb();
                if (ndbVal != null)
                {
                    // pNdbData is used without a null check, so callers must pass a list whenever
                    // any NDB record decodes.
                    pNdbData.Add(ndbVal);
                }
            }

            _reader.BaseStream.Seek(currBasePosition, SeekOrigin.Begin);
        }
        public void extractNavigationDataWaypoints(System.Collections.Generic.List<NavWaypointData> pWaypointData)
        {
            BglSectionHeader header = new BglSectionHeader(_reader);

            long currBasePosition = _reader.BaseStream.Position;

            _reader.BaseStream.Seek(header.offset, SeekOrigin.Begin);
            for (int index = 0; index < header.nrRecords; index++)
            {
                WaypointRecord rec = new WaypointRecord(_reader);
                NavWaypointData val = rec.extractWaypoint();
                if (val != null)
                {
                    pWaypointData.Add(val);
                }
            }

            _reader.BaseStream.Seek(currBasePosition, SeekOrigin.Begin);
        }
    }
}
