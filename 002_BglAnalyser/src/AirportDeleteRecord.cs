/*
 * Reads an airport delete sub-record from the reader's current position and turns it into two
 * flags plus a flat list of runway idents to remove. The constructor parses at once, so the reader
 * must sit on the sub-record's first byte, and it is left just past the last runway entry.
 */
namespace BglAnalyser
{
    using BglAnalyser;
    using System.Collections.Generic;
    using System.IO;

    internal class AirportDeleteRecord
    {
        private ushort _id;
        private uint _size;
        private ushort _deleteFlags;
        private List<string> _runwaysToDelete = new List<string>();

        public AirportDeleteRecord(BinaryReader reader)
        {
            decompile(reader);
        }

        protected void decompile(BinaryReader reader)
        {
            _id = reader.ReadUInt16();
            // Only id 0x33 is accepted; any other id aborts with a FileLoadException that names
            // the expected and found ids.
            if (_id != 0x33)
            {
                string exceptionStrExpectedFound = BglFile.getExceptionStrExpectedFound(this, "Id", "0x" + ((ushort)0x33).ToString("X02"), "0x" + _id.ToString("X02"));
                throw new FileLoadException(exceptionStrExpectedFound);
            }
            _size = reader.ReadUInt32();
            _deleteFlags = reader.ReadUInt16();
            byte nrRunways = reader.ReadByte();
            // Three bytes after the runway count are skipped so that the first four-byte runway
            // entry starts at the reader position.
            reader.BaseStream.Seek(3L, SeekOrigin.Current);
            for (int i = 0; i < nrRunways; i++)
            {
                AirportDeleteRunway runway = new AirportDeleteRunway(reader);
                // Each entry adds two idents, primary then secondary, so three entries give six
                // strings.
                _runwaysToDelete.Add(runway.primaryIdent);
                _runwaysToDelete.Add(runway.secondaryIdent);
            }
        }

        public bool deleteAllRunways => (_deleteFlags & 0x20) != 0;

        public bool deleteAllTaxiways => (_deleteFlags & 0x80) != 0;

        public List<string> runwaysToDelete => _runwaysToDelete;
    }
}
