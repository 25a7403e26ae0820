/*
 * Reads a 16-byte subsection header as four little-endian uint32 values: id, record count, data
 * offset from the file start, and size. Only the count and offset are exposed, and construction
 * advances the reader past all 16 bytes.
 */
using System.IO;

namespace BglAnalyser
{
    internal class BglSectionHeader
    {
        private uint _id;
        private uint _nrRecords;
        private uint _offset;
        private uint _sizeOfSubsection;

        public BglSectionHeader(BinaryReader reader)
        {
            decompile(reader);
        }

        protected void decompile(BinaryReader reader)
        {
            _id = reader.ReadUInt32();
            _nrRecords = reader.ReadUInt32();
            _offset = reader.ReadUInt32();
            _sizeOfSubsection = reader.ReadUInt32();
        }

        public uint offset { get { return _offset; } }
        public uint nrRecords { get { return _nrRecords; } }
    }
}
