/*
 * Public form of one route entry of a waypoint. It converts the internal route type and name, and
 * turns each next or previous link into a public link object or null.
 */
namespace BglAnalyser
{
    public class NavWaypointDataRoute
    {
        /// <summary>
        /// Initializes a new instance of the <see cref="NavWaypointDataRoute" /> class.
        /// </summary>
        /// <param name="pReadInData">The p read in data.</param>
        internal NavWaypointDataRoute(WaypointRecordRoute pReadInData)
        {
            // The public enum shares the internal values, so the cast keeps the number.
            this._type = (NavWaypointData.RouteType)pReadInData.type;
            this._name = pReadInData.name;
            // A link whose type is None becomes null, so callers must check for null before
            // reading it; this includes links stored as a zero word.
            this._nextWaypoint = pReadInData.nextWaypoint.type == WaypointRecord.WaypointRouteType.None ? null : new NavWaypointDataRoutePrevNext(pReadInData.nextWaypoint);
            this._prevWaypoint = pReadInData.prevWaypoint.type == WaypointRecord.WaypointRouteType.None ? null : new NavWaypointDataRoutePrevNext(pReadInData.prevWaypoint);
        }

        public NavWaypointData.RouteType type
        {
            get { return _type; }
        }
        public string name
        {
            get { return _name; }
        }
        public NavWaypointDataRoutePrevNext nextWaypoint
        {
            get { return _nextWaypoint; }
        }
        public NavWaypointDataRoutePrevNext prevWaypoint
        {
            get { return _prevWaypoint; }
        }

        #region Fields

        NavWaypointData.RouteType _type;
        string _name;
        NavWaypointDataRoutePrevNext _nextWaypoint;
        NavWaypointDataRoutePrevNext _prevWaypoint;

        #endregion // Fields
    }
}
