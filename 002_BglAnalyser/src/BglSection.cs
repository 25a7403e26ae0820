/*
 * Reads one section pointer from the reader's current position and, on request, walks the
 * subsections that pointer lists. Each extract method first checks the pointer's type and returns
 * without reading when it doesn't match, so a caller can offer every section to every method. A
 * matching method saves the position and seeks to the section's offset. It then reads
 * nrSectionHeaders subsection headers one after another; each subsection leaves the reader just
 * past its own header. Finally the method seeks back, so the reader is where the next section
 * pointer starts.
 */
using System.IO;

namespace BglAnalyser
{
    internal class BglSection
    {
        protected BinaryReader _reader;
        protected BglSectionPointer _sectionPointer;

        /// <summary>
        /// Construction consumes the 20-byte pointer at the current position, so sections have to
        /// be created in file order for the reader to land on each pointer in turn.
        /// </summary>
        public BglSection(BinaryReader r)
        {
            _reader = r;

            _sectionPointer = new BglSectionPointer(_reader);
        }

        public void extractAirportData(DirAirportData airports)
        {
            // Only Type.Airport is matched here; sections carrying the Airport_FSX or Airport_P3D
            // codes are skipped by this method.
            if (_sectionPointer.type != (uint)BglSectionPointer.Type.Airport) { return; }

            long currBasePosition = _reader.BaseStream.Position;
            _reader.BaseStream.Seek(_sectionPointer.offset, SeekOrigin.Begin);
            for (int index = 0; index < _sectionPointer.nrSectionHeaders; index++)
            {
                BglSubsection subsec = new BglSubsection(_reader);
                subsec.extractAirportData(airports);
            }
            // Restoring the saved position puts the reader right after this section's pointer
            // instead of somewhere inside the record data.
            _reader.BaseStream.Seek(currBasePosition, SeekOrigin.Begin);
        }
        public void extractIlsData(DirIls ilsData)
        {
            if (_sectionPointer.type != (uint)BglSectionPointer.Type.ILS) { return; }

            long currBasePosition = _reader.BaseStream.Position;
            _reader.BaseStream.Seek(_sectionPointer.offset, SeekOrigin.Begin);
            for (int index = 0; index < _sectionPointer.nrSectionHeaders; index++)
            {
                BglSubsection subsec = new BglSubsection(_reader);
                subsec.extractIls(ilsData);
            }
            _reader.BaseStream.Seek(currBasePosition, SeekOrigin.Begin);
        }
        public void extractNamelist(DirNamelist namelist)
        {
            if (_sectionPointer.type != (uint)BglSectionPointer.Type.Namelist) { return; }

            long currBasePosition = _reader.BaseStream.Position;
            _reader.BaseStream.Seek(_sectionPointer.offset, SeekOrigin.Begin);
            for (int index = 0; index < _sectionPointer.nrSectionHeaders; index++)
            {
                BglSubsection subsec = new BglSubsection(_reader);
                subsec.extractNamelist(namelist);
            }
            _reader.BaseStream.Seek(currBasePosition, SeekOrigin.Begin);
        }
        public void extractNavigationDataVorIls(System.Collections.Generic.List<NavVorData> pVorData, System.Collections.Generic.List<NavIlsData> pIlsData)
        {
            // Matches the same ILS section type as extractIlsData; both walk the same records but
            // keep different results.
            if (_sectionPointer.type != (uint)BglSectionPointer.Type.ILS) { return; }

            long currBasePosition = _reader.BaseStream.Position;
            _reader.BaseStream.Seek(_sectionPointer.offset, SeekOrigin.Begin);
            for (int index = 0; index < _sectionPointer.nrSectionHeaders; index++)
            {
                BglSubsection subsec = new BglSubsection(_reader);
                subsec.extractNavigationDataVorIls(pVorData, pIlsData);
            }
            _reader.BaseStream.Seek(currBasePosition, SeekOrigin.Begin);
        }
        public void extractNavigationDataNdb(System.Collections.Generic.List<NavNdbData> pNdbData)
        {
            if (_sectionPointer.type != (uint)BglSectionPointer.Type.NDB) { return; }

            long currBasePosition = _reader.BaseStream.Position;
            _reader.BaseStream.Seek(_sectionPointer.offset, SeekOrigin.Begin);
            for (int index = 0; index < _sectionPointer.nrSectionHeaders; index++)
            {
                BglSubsection subsec = new BglSubsection(_reader);
                subsec.extractNavigationDataNdb(pNdbData);
            }
            _reader.BaseStream.Seek(currBasePosition, SeekOrigin.Begin);
        }
        public void extractNavigationDataWaypoints(System.Collections.Generic.List<NavWaypointData> pWaypointData)
        {
            if (_sectionPointer.type != (uint)BglSectionPointer.Type.WaypointData) { return; }

            long currBasePosition = _reader.BaseStream.Position;
            _reader.BaseStream.Seek(_sectionPointer.offset, SeekOrigin.Begin);
            for (int index = 0; index < _sectionPointer.nrSectionHeaders; index++)
            {
                BglSubsection subsec = new BglSubsection(_reader);
                subsec.extractNavigationDataWaypoints(pWaypointData);
            }
            _reader.BaseStream.Seek(currBasePosition, SeekOrigin.Begin);
        }
    }
}
