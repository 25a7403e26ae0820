/*
 * Abstract base of every navigation result, holding the position and the navaid, region and
 * airport codes. Only code in the same assembly can construct it. All five values are set once in
 * the constructor and exposed read-only.
 */
using System;

namespace BglAnalyser
{
    public abstract class NavDataBase
    {
        #region Constructors/Destructor

        internal NavDataBase(double pLatitude, double pLongitude, string pICAONav, string pICAORegion, string pICAOAirport)
        {
            this._latitude = pLatitude;
            this._longitude = pLongitude;
            this._ICAONav = pICAONav;
            this._ICAORegion = pICAORegion;
            this._ICAOAirport = pICAOAirport;
        }

        #endregion // Constructors/Destructor

        #region Properties
        public double Latitude
        {
            get { return _latitude; }
        }
        public double Longitude
        {
            get { return _longitude; }
        }
        public string ICAONav
        {
            get { return _ICAONav; }
        }
        public string ICAORegion
        {
            get { return _ICAORegion; }
        }
        public string ICAOAirport
        {
            get { return _ICAOAirport; }
        }
        #endregion // Properties

        #region Fields

        /// <summary>
        /// These defaults never survive, because the constructor assigns all five fields, even when
        /// the arguments are null.
        /// </summary>
        double _latitude = 0;
        double _longitude = 0;
        string _ICAONav = String.Empty;
        string _ICAORegion = String.Empty;
        string _ICAOAirport = String.Empty;

        #endregion // Fields

    }
}
