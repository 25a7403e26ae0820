/*
 * Wraps an ILS header and its name subrecord into a public ILS result, copying position,
 * frequency, codes and name into the base fields.
 */
using System.Diagnostics;

namespace BglAnalyser
{
    [DebuggerDisplay("Airport = {ICAOAirport}, ILS = {ICAONav}")]
    public class NavIlsData : NavDataBase2
    {
        #region Constructors/Destructor

        internal NavIlsData(IlsRecordHeader pIlsHeader, IlsRecordName pNameSubrecord)
            : base(pIlsHeader.latitude, pIlsHeader.longitude, pIlsHeader.frequency, pIlsHeader.ilsIcao, pIlsHeader.regionIcao, pIlsHeader.airportIcao, pNameSubrecord.name)
        {
        }

        #endregion // Constructors/Destructor
    }
}
