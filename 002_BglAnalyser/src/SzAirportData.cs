using System;

namespace BglAnalyser
{
    /// <summary>
    /// One airport of a load, by its ICAO code. The dictionary of the last load is shared in
    /// AllAirportData, where the full data of each airport is looked up.
    /// </summary>
    public class SzAirportData
    {
        public static DirAirportData AllAirportData { get; set; }

        public SzAirportData(string icao)
        {
            ICAO = icao;
        }

        public string ICAO { get; private set; }
    }

    /// <summary>
    /// Ids of the subrecords of an ILS record.
    /// </summary>
    internal enum IlsSubRecordTypes : ushort
    {
        NAME = 0x19,
    }
}
