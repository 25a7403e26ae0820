/*
 * Parses a parking entry in the SubrecordType.Parking_FSX layout by running the base decoder with
 * that type.
 */
namespace BglAnalyser
{
    using BglAnalyser;
    using System.IO;

    internal class AirportParkingSubRecord_FSX : AirportParkingSubRecord
    {
        public AirportParkingSubRecord_FSX(BinaryReader reader)
        {
            decompile(reader, AirportRecord.SubrecordType.Parking_FSX);
        }
    }
}
