/*
 * Public NDB result built from an NDB header and its name subrecord, adding the NDB class to the
 * shared frequency, name and position data.
 */
using System.Diagnostics;

namespace BglAnalyser
{  
    [DebuggerDisplay("Region = {ICAORegion}, NDB = {ICAONav}")]
    public class NavNdbData : NavDataBase2
    {
        #region Enums

        /// <summary>
        /// Values mirror NdbRecord.NdbType, so the constructor's cast keeps each number; header
        /// types outside 0 to 3 pass through as undeclared values.
        /// </summary>
        public enum NavNdbType : byte
        {
            CompassPoint = (byte)NdbRecord.NdbType.CompassPoint,
            MH = (byte)NdbRecord.NdbType.MH,
            H = (byte)NdbRecord.NdbType.H,
            HH = (byte)NdbRecord.NdbType.HH
        }
        #endregion // Enums

        #region Constructors/Destructor
        
        /// <summary>
        /// A null name subrecord makes this constructor throw before its body runs.
        /// </summary>
        internal NavNdbData(NdbRecordHeader pNdbHeader, NdbRecordName pNameSubrecord)
            : base(pNdbHeader.latitude, pNdbHeader.longitude, pNdbHeader.frequency, pNdbHeader.ndbIcao, pNdbHeader.regionIcao, pNdbHeader.airportIcao, pNameSubrecord.name)
        {
            this._navType = (NavNdbType)pNdbHeader.type;
        }

        #endregion // Constructors/Destructor

        #region Properties

        public NavNdbType NavType
        {
            get { return _navType; }
        }

        #endregion // Properties

        #region Fields

        NavNdbType _navType = NavNdbType.CompassPoint;
        #endregion // Fields
    }
}
