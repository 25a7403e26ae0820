/*
 * Decodes one four-byte runway entry of a delete sub-record and builds the idents for both runway
 * ends through BglRunwayData.genIdent.
 */
namespace BglAnalyser
{
    using BglAnalyser;
    using System.IO;

    internal class AirportDeleteRunway
    {
        private BglRunwayData.Surface _surface;
        private byte _primaryRunwayNumber;
        private byte _secondaryRunwayNumber;
        private byte _designators;

        public AirportDeleteRunway(BinaryReader reader)
        {
            decompile(reader);
        }

        protected void decompile(BinaryReader reader)
        {
            _surface = (BglRunwayData.Surface)reader.ReadByte();
            _primaryRunwayNumber = reader.ReadByte();
            _secondaryRunwayNumber = reader.ReadByte();
            // One byte carries both designators: the low nibble belongs to the primary end and the
            // high nibble to the secondary end.
            _designators = reader.ReadByte();
        }

        public string primaryIdent => BglRunwayData.genIdent(primaryRunwayNumber, primaryRunwayDesignator);

        public string secondaryIdent => BglRunwayData.genIdent(secondaryRunwayNumber, secondaryRunwayDesignator);

        public byte primaryRunwayNumber => _primaryRunwayNumber;

        public byte secondaryRunwayNumber => _secondaryRunwayNumber;

        /// <summary>
        /// For a designators byte of 0x21, this property yields 1 and secondaryRunwayDesignator
        /// yields 2.
        /// </summary>
        public BglRunwayData.Designator primaryRunwayDesignator => (BglRunwayData.Designator)(byte)(_designators & 0xf);

        public BglRunwayData.Designator secondaryRunwayDesignator => (BglRunwayData.Designator)(byte)(_designators >> 4);
    }
}
