/*
 * Parses one navaid record: a header, then subrecords until the header's size is used up, keeping
 * only the NAME subrecord. The extract methods turn the parsed record into ILS data or VOR/ILS
 * navigation entries according to the header's type, and return null for types they don't handle.
 */
using System.IO;

namespace BglAnalyser
{
    internal class IlsRecord
    {
        protected IlsRecordHeader header;
        protected IlsRecordName subrecordName;

        public IlsRecord(BinaryReader reader)
        {
            long basePosition = reader.BaseStream.Position;

            header = new IlsRecordHeader(reader);
            // Each subrecord starts with a 2-byte type and a 4-byte size. The seek back by 6 lets
            // the NAME parser read its own header, and skipping by size from that start means size
            // counts those 6 bytes; a second NAME subrecord would replace the first.
            while (reader.BaseStream.Position < basePosition + header.size)
            {
                ushort subType = reader.ReadUInt16();
                uint size = reader.ReadUInt32();
                reader.BaseStream.Seek(-6, SeekOrigin.Current);
                switch (subType)
                {
                    case (ushort)IlsSubRecordTypes.NAME:
                        subrecordName = new IlsRecordName(reader);
                        break;
                    default:
                        reader.BaseStream.Seek(size, SeekOrigin.Current);
                        break;
                }
            }
            // Jumping to the base position plus header.size leaves the reader at the next record
            // even when subrecord parsing stopped short of it or went past it, which
            // BglSubsection's record loop relies on.
            reader.BaseStream.Seek(basePosition + header.size, SeekOrigin.Begin);
        }

        public IlsData extractIlsData()
        {
            // Only type ILS yields data; VOR types and any other type give null.
            return header.type == IlsType.ILS ? new IlsData(header) : null;
        }
        /// <summary>
        /// Returns null for any other type. A record without a NAME subrecord throws
        /// NullReferenceException.
        /// </summary>
        public NavDataBase2 extractNavIlsVor()
        {
            NavDataBase2 ret = null;

            switch (header.type)
            {
                case IlsType.ILS:
                    ret = new NavIlsData(header, subrecordName);
                    break;
                case IlsType.VOR_Terminal:
                case IlsType.VOR_Low:
                case IlsType.VOR_High:
                case IlsType.VOR_VOT:
                    ret = new NavVorData(header, subrecordName);
                    break;
            }
            return ret;
        }

        public enum IlsType : byte
        {
            VOR_Terminal = 1,
            VOR_Low = 2,
            VOR_High = 3,
            ILS = 4,
            VOR_VOT = 5,
        };
    }
}
