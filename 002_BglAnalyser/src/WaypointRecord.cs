using System;
using System.Collections.Generic;

using System.IO;

namespace BglAnalyser
{
    /// <summary>
    /// Reads a waypoint record (id 0x22) together with its fixed-size route entries.
    /// </summary>
    class WaypointRecord
    {
        public enum RouteType : byte
        {
            Victor = 1,
            Jet = 2,
            VictorAndJet = 3
        }

        /// <summary>
        /// Enum WaypointType.
        /// </summary>
        /// <remarks>
        /// See also FSX SDK.
        /// "If one of these facilities is subsequently included as part of a flight plan, the RouteType and WaypointType fields should be set to "2" and  "1" respectively so that the sim software treats this facility correctly.
        /// </remarks>
        public enum WaypointType : byte
        {
            Named = 1,
            Unnamed = 2,
            VOR = 3,
            NDB = 4,
            OffRoute = 5,
            IAF = 6,
            FAF = 7
        }

        public enum WaypointRouteType : byte
        {
            None = 0,
            VOR = 2,
            NDB = 3,
            Other = 5
        }

        protected WaypointRecordHeader header;

        protected List<WaypointRecordRoute> routeEntries;

        #region Constructor/Destructor

        /// <summary>
        /// Analyzes a waypoint record.
        /// Assumes the BinaryReader is already positioned at begin of the waypoint record.
        /// </summary>
        /// <param name="reader">Reader.</param>
        public WaypointRecord(BinaryReader reader)
        {
            long start = reader.BaseStream.Position;
            header = new WaypointRecordHeader(reader);

            // The count is a byte, so there are at most 255 route entries.
            routeEntries = new List<WaypointRecordRoute>((int)header.nrRouteEntries);

            for (int nrRoutes = 0; nrRoutes < header.nrRouteEntries; nrRoutes++)
            {
                routeEntries.Add(new WaypointRecordRoute(reader));
            }
            // The reader seeks to start + size, so any bytes after the route entries are skipped.
            reader.BaseStream.Seek(start + header.size, SeekOrigin.Begin);
        }

        #endregion // Constructor/Destructor

        /// <summary>
        /// Creates the waypoint navigation data.
        /// </summary>
        /// <returns>NavWaypointData.</returns>
        public NavWaypointData extractWaypoint()
        {
            return new NavWaypointData(header, routeEntries.ToArray());
        }
    }
}
