/*
 * Extends the navigation base with a frequency and a name, the extra values shared by the ILS, VOR
 * and NDB results. Like the base, it is set once by an internal constructor and is read-only
 * afterwards.
 */
namespace BglAnalyser
{
    public abstract class NavDataBase2 : NavDataBase
    {
        #region Constructors/Destructor

        internal NavDataBase2(double pLatitude, double pLongitude, double pFrequency, string pICAONav, string pICAORegion, string pICAOAirport, string pName)
            : base(pLatitude, pLongitude, pICAONav, pICAORegion, pICAOAirport)
        {
            this._frequency = pFrequency;
            this._name = pName;
        }

        #endregion // Constructors/Destructor

        #region Properties

        public double Frequency
        {
            get { return _frequency; }
        }
        public string Name
        {
            get { return _name; }
        }

        #endregion // Properties

        #region Fields

        double _frequency = 0;
        string _name = string.Empty;

        #endregion // Fields

    }
}
