using System.Diagnostics;

namespace BglAnalyser
{
    [DebuggerDisplay("Region = {ICAORegion}, VOR = {ICAONav}")]
    public class NavVorData : NavDataBase2
    {


        #region Enums

        /// <summary>
        /// NavType enum.
        /// Defines by the FSX Object SDK:
        /// 1 -- VOR Terminal
        /// 2 -- VOR Low altitude
        /// 3 -- VOR High atitude
        /// 4 -- VOR/ILS combo nav ( gives a Localizer but not a localizer glide slope)
        /// 5              VOT (A VOR Test facility that has no station id)
        /// All other values reserved.
        /// </summary>
        public enum NavVorType : byte
        {
            /// <summary>
            /// Value 4 has no member. A raw 4 is still cast into this enum without error.
            /// </summary>
            VOR_Terminal = 1,
            VOR_Low = 2,
            VOR_High = 3,
            VOR_VOT = 5
        }

        #endregion // Enums

        #region Constructors/Destructor

        /// <summary>
        /// Initializes a new instance of the <see cref="NavVorData" /> class.
        /// </summary>
        /// <param name="pIlsHeader">The p ils header.</param>
        /// <param name="pNameSubrecord">The p name subrecord.</param>
        internal NavVorData(IlsRecordHeader pIlsHeader, IlsRecordName pNameSubrecord)
            : base(pIlsHeader.latitude, pIlsHeader.longitude, pIlsHeader.frequency, pIlsHeader.ilsIcao, pIlsHeader.regionIcao, pIlsHeader.airportIcao, pNameSubrecord.name)
        {
            // The raw type byte is cast without checking, so values outside 1 to 5 pass through
            // unchanged.
            this._navType = (NavVorType)pIlsHeader.type;
        }

        #endregion // Constructors/Destructor

        #region Properties

        /// <summary>
        /// Gets the type of the nav.
        /// </summary>
        public NavVorType NavType
        {
            get { return _navType; }
        }

        #endregion // Properties

        #region Fields

        NavVorType _navType = NavVorType.VOR_Terminal;

        #endregion // Fields
    }
}
