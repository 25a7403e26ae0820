/*
 * Reads an NDB name subrecord exactly as an ILS name subrecord.
 */
namespace BglAnalyser
{
    class NdbRecordName : IlsRecordName
    {
        public NdbRecordName(System.IO.BinaryReader reader) : base(reader)
        {
        }
    }
}
