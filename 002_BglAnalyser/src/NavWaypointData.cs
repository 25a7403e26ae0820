using System.Diagnostics;

namespace BglAnalyser
{
    /// <summary>
    /// A waypoint and the airway links it belongs to.
    /// </summary>
    [DebuggerDisplay("Region = {ICAORegion}, Waypoint = {ICAONav}")]
    public class NavWaypointData : NavDataBase
    {
        /// <summary>
        /// Enum WaypointType.
        /// </summary>
        /// <remarks>
        /// See SDK for details.
        /// </remarks>
        public enum NavWayType
        {
            /// <summary>
            /// Waypoint is a named waypoint.
            /// </summary>
            Named = (int)WaypointRecord.WaypointType.Named,

            /// <summary>
            /// Waypoint is an unnamed waypoint.
            /// </summary>
            Unnamed = (int)WaypointRecord.WaypointType.Unnamed,

            /// <summary>
            /// Waypoint is a VOR.
            /// </summary>
            VOR = (int)WaypointRecord.WaypointType.VOR,

            /// <summary>
            /// Waypoint is a NDB.
            /// </summary>
            NDB = (int)WaypointRecord.WaypointType.NDB,

            /// <summary>
            /// Waypoint is off Route.
            /// </summary>
            OffRoute = (int)WaypointRecord.WaypointType.OffRoute,

            /// <summary>
            /// Waypoint is an IAF.
            /// </summary>
            IAF = (int)WaypointRecord.WaypointType.IAF,

            /// <summary>
            /// Waypoint is an FAF.
            /// </summary>
            FAF = (int)WaypointRecord.WaypointType.FAF
        }

        /// <summary>
        /// Enum RouteType.
        /// </summary>
        /// <remarks>
        /// See SDK for details.
        /// </remarks>
        public enum RouteType : byte
        {
            /// <summary>
            /// All waypoints along Victor routes.
            /// </summary>
            Victor = (byte)WaypointRecord.RouteType.Victor,

            /// <summary>
            /// All waypoints along Jet routes.
            /// </summary>
            Jet = (byte)WaypointRecord.RouteType.Jet,

            /// <summary>
            /// All waypoints along Victor and Jet routes.
            /// </summary>
            VictorAndJet = (byte)WaypointRecord.RouteType.VictorAndJet,
        }

        /// <summary>
        /// Enum WaypointRouteType.
        /// </summary>
        /// <remarks>
        /// See SDK for details.
        /// </remarks>
        public enum WaypointRouteType : byte
        {
            /// <summary>
            /// The waypoint is not linked with the next or previous
            /// waypoint.
            /// </summary>
            None = (byte)WaypointRecord.WaypointRouteType.None,

            /// <summary>
            /// The waypoint has a VOR.
            /// </summary>
            VOR = (byte)WaypointRecord.WaypointRouteType.VOR,

            /// <summary>
            /// The waypoint has an NDB.
            /// </summary>
            NDB = (byte)WaypointRecord.WaypointRouteType.NDB,

            /// <summary>
            /// Other type.
            /// </summary>
            Other = (byte)WaypointRecord.WaypointRouteType.Other
        }

        /// <summary>
        /// Initializes a new instance of the <see cref="NavWaypointData" /> class.
        /// </summary>
        /// <param name="pHeader">The p header.</param>
        /// <param name="pRouteData">The p route data.</param>
        internal NavWaypointData(WaypointRecordHeader pHeader, WaypointRecordRoute[] pRouteData)
            : base(pHeader.latitude, pHeader.longitude, pHeader.waypointIcao, pHeader.regionIcao, pHeader.airportIcao)
        {
            // The record's waypoint type is cast across through matching underlying values.
            _navType = (NavWayType)pHeader.type;
            // One route entry is converted for each raw entry. Zero entries give an empty array,
            // not null.
            _routeWaypoints = new NavWaypointDataRoute[pRouteData.Length];
            for (int jPos = 0; jPos < pRouteData.Length; jPos++)
            {
                _routeWaypoints[jPos] = new NavWaypointDataRoute(pRouteData[jPos]);
            }
        }

        /// <summary>
        /// Gets the type of the nav.
        /// </summary>
        public NavWayType NavType
        {
            get { return _navType; }
        }

        public NavWaypointDataRoute[] RouteWaypoints
        {
            get { return _routeWaypoints; }
        }

        #region Fields

        NavWayType _navType = NavWayType.Named;

        NavWaypointDataRoute[] _routeWaypoints;

        #endregion // Fields

    }
}
