/*
 * Reads a name subrecord with id 0x19. After the id and size it collects characters until a NUL or
 * the subrecord's end. It then seeks to the subrecord start plus size, so the reader always lands
 * on the following data. NdbRecordName reuses it unchanged.
 */
using System.IO;
using System.Linq;
using System.Text;

namespace BglAnalyser
{
    class IlsRecordName
    {
        private ushort _id;
        private uint _size;

        private string _name;

        public IlsRecordName(BinaryReader reader)
        {
            var start = reader.BaseStream.Position;
            _id = reader.ReadUInt16();
            if (_id != 0x19) throw new FileLoadException(BglFile.getExceptionStrExpectedFound(this, "Id", "0x" + ((ushort)0x19).ToString("X04"), "0x" + _id.ToString("X04")));
            _size = reader.ReadUInt32();

            var name = new StringBuilder();
            char c = '\0';
            while (reader.BaseStream.Position < start + _size)
            {
                if ((c = reader.ReadChar()) == 0)
                    break;
                name.Append(c);
            }
            _name = name.ToString();
            reader.BaseStream.Seek(start + (long)(ulong)_size, SeekOrigin.Begin);
        }

        public string name { get { return _name; } }
    }
}
