//
// This class watches the BGL header. A BGL file is a compilation
// of BGL sections
//

using System.IO;

namespace BglAnalyser
{
    internal class BglFileHeader
    {
        // constructor
        public BglFileHeader(BinaryReader reader)
        {
            _reader = reader;

            // pre-read BGL Id
            _bglId = _reader.ReadUInt16();
            _reader.BaseStream.Seek(-2, System.IO.SeekOrigin.Current);
        }

        /// <summary>
        /// Reads in fixed order: the id (checked again), a skipped two-byte indirection offset, a
        /// UInt32 header size, 12 skipped bytes and the UInt32 section pointer count. It then seeks
        /// absolutely to _size from the file start, so whatever lies between the count and the end
        /// of the header is skipped; e.g. size 0x38 leaves the stream at byte 56.
        /// </summary>
        public void decompile()
        {
            // read BGL Id
            _bglId = _reader.ReadUInt16();
            if (!isValid)
            {
                string exceptionStr = BglFile.getExceptionStrExpectedFound(this, "Id", "0x" + bglId_valid.ToString("X04"),
                                                                           "0x" + _bglId.ToString("X04"));
                throw new FileLoadException(exceptionStr);
            }
            // IndirectionOffset
            _reader.BaseStream.Seek(2, SeekOrigin.Current);

            // read Header Size
            _size = _reader.ReadUInt32();
            // The range is inclusive (52 to 56 bytes), but the message quotes only the maximum as
            // "expected".
            if (_size < size_valid_min || _size > size_valid_max)
            {
                string exceptionStr = BglFile.getExceptionStrExpectedFound(this, "header size", "0x" + size_valid_max.ToString("X04"),
                                                                           "0x" + _size.ToString("X04"));
                throw new FileLoadException(exceptionStr);
            }

            // Fixed 12 bytes
            _reader.BaseStream.Seek(12, SeekOrigin.Current);

            // read nr Section Pointers
            _nrSectionPointers = _reader.ReadUInt32();

            // seek to next section (skip flagfields)
            _reader.BaseStream.Seek((long)_size, SeekOrigin.Begin);
        }

        // properties

        public bool isValid
        {
            get
            {
                return (bglId_valid == _bglId);
            }
        }

        public uint size
        {
            get { return _size; }
        }

        public uint nrSectionPointers
        {
            get { return _nrSectionPointers; }
        }

        // member private data

        private const ushort bglId_valid = 0x0201;

        private const ushort size_valid_min = 0x34;
        private const ushort size_valid_max = 0x38;

        private BinaryReader _reader;

        private ushort _bglId;
        private uint _size;
        private uint _nrSectionPointers;
    }
}
