/*
 * Parses a parking entry in the SubrecordType.Parking_P3D layout by running the base decoder with
 * that type.
 */
namespace BglAnalyser
{
    using BglAnalyser;
    using System.IO;

    internal class AirportParkingSubRecord_P3D : AirportParkingSubRecord
    {
        public AirportParkingSubRecord_P3D(BinaryReader reader)
        {
            decompile(reader, AirportRecord.SubrecordType.Parking_P3D);
        }
    }
}
