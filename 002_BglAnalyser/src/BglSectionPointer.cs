/*
 * Reads a 20-byte section pointer at the current position: type, 4 skipped bytes, the number of
 * subsection headers, the absolute offset of the first header, and a size. Type lists the codes
 * that BglSection compares against.
 */
using System.IO;

namespace BglAnalyser
{
    internal class BglSectionPointer
    {
        public enum Type : uint
        {
            Namelist = 0x27,
            Airport = 0x03,
            Airport_FSX = 0x3C,
            Airport_P3D = 0xAB,
            ILS = 0x13,
            Name = 0x19,
            NDB = 0x17,
            WaypointData = 0x22
        }

        private uint _type;
        private uint _nrSectionHeaders;
        private uint _offset;
        private uint _sizeOfSectionHeader;

        public BglSectionPointer(BinaryReader reader)
        {
            decompile(reader);
        }

        protected void decompile(BinaryReader reader)
        {
            _type = reader.ReadUInt32();
            // The four bytes after the type are skipped unread, so the header count starts 8 bytes
            // into the pointer.
            reader.BaseStream.Seek(4, SeekOrigin.Current);
            _nrSectionHeaders = reader.ReadUInt32();
            _offset = reader.ReadUInt32();
            _sizeOfSectionHeader = reader.ReadUInt32();
        }

        public uint type { get { return _type; } }
        public uint offset { get { return _offset; } }
        public uint nrSectionHeaders { get { return _nrSectionHeaders; } }
    }
}
