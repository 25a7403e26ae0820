using System.IO;

namespace BglAnalyser
{
    /// <summary>
    /// Reads an NDB record (id 0x17) and keeps its header and its name subrecord.
    /// </summary>
    class NdbRecord
    {
        public enum NdbType : byte
        {
            CompassPoint = 0,   // NDB associated with a Compass Point (45 Miles)
            MH = 1,             // Medium power NDB, High powered NDB with no voice capability
            H = 2,              // High power NDB with voice capability 
            HH = 3              // Very High Power NDB with voice capability (75 Nm Range)
        };

        protected NdbRecordHeader header;
        protected NdbRecordName subrecordName;

        #region Constructor/Destructor

        /// <summary>
        /// Analyzes an NDB record.
        /// Assumes the BinaryReader is already positioned at begin of the NDB record.
        /// </summary>
        /// <param name="reader">Reader.</param>
        public NdbRecord(BinaryReader reader)
        {
            long start = reader.BaseStream.Position;
            header = new NdbRecordHeader(reader);

            // Subrecords fill the rest of the record after the header. Each one starts with a
            // 2-byte id and a 4-byte size.
            while (reader.BaseStream.Position < start + header.size)
            {
                ushort subrecordId = reader.ReadUInt16();
                uint subrecordSize = reader.ReadUInt32();
                // This steps back over the 6 bytes just peeked, so the subrecord reader sees its
                // own header.
                reader.BaseStream.Seek(-6, SeekOrigin.Current);
                if (subrecordId == 0x19)
                {
                    subrecordName = new NdbRecordName(reader);
                }
                else
                {
                    // Unknown subrecords are skipped by their size, which includes the 6-byte
                    // header.
                    reader.BaseStream.Seek((long)subrecordSize, SeekOrigin.Current);
                }
            }
            // The reader is re-aligned to the end of the record, even if a subrecord size overshot
            // it.
            reader.BaseStream.Seek(start + header.size, SeekOrigin.Begin);

        }

        #endregion // Constructor/Destructor

        #region Methods

        /// <summary>
        /// Creates the NDB navigation data.
        /// </summary>
        /// <returns>NavNdbData.</returns>
        public NavNdbData extractNdb()
        {
            return new NavNdbData(header, subrecordName);
        }

        #endregion // Methods
    }
}
