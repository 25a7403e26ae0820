/*
 * Public copy of a next or previous waypoint link from a route entry: the link type and the
 * waypoint, region and airport codes, copied once and read-only.
 */
namespace BglAnalyser
{
    public class NavWaypointDataRoutePrevNext
    {

        /// <summary>
        /// Initializes a new instance of the <see cref="NavWaypointDataRoutePrevNext" /> class.
        /// </summary>
        /// <param name="pReadInData">The p read in data.</param>
        internal NavWaypointDataRoutePrevNext(WaypointRecordRoutePrevNext pReadInData)
        {
            // The cast keeps the numeric value, so link types 1, 4, 6 or 7 taken from the low
            // three bits appear as undeclared enum values.
            this._type = (NavWaypointData.WaypointRouteType)pReadInData.type;
            this._waypointIcao = pReadInData.waypointIcao;
            this._regionIcao = pReadInData.regionIcao;
            this._airportIcao = pReadInData.airportIcao;
        }

        public NavWaypointData.WaypointRouteType type
        {
            get { return _type; }
        }
        public string waypointIcao
        {
            get { return _waypointIcao; }
        }
        public string regionIcao
        {
            get { return _regionIcao; }
        }
        public string airportIcao
        {
            get { return _airportIcao; }
        }

        #region Fields

        NavWaypointData.WaypointRouteType _type;
        string _waypointIcao;
        string _regionIcao;
        string _airportIcao;

        #endregion // Fields
    }
}
