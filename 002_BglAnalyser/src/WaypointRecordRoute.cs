/*
 * Parses one route entry of a waypoint record: a route type byte, an 8-byte name field, then the
 * next and previous links, each of which reads 12 bytes. The reader is left at the following
 * entry.
 */
using System.IO;
using System.Text;

namespace BglAnalyser
{
    class WaypointRecordRoute
    {
        #region Constructor/Destructor

        /// <summary>
        /// Analyzes a route entry of a waypoint record.
        /// Assumes the BinaryReader is already positioned at begin of the route entry.
        /// </summary>
        /// <param name="reader">Reader.</param>
        public WaypointRecordRoute(BinaryReader reader)
        {
            _type = (WaypointRecord.RouteType)reader.ReadByte();
            StringBuilder buffer = new StringBuilder();
            long start = reader.BaseStream.Position;
            // The loop is bounded by position rather than by a NUL, so reading continues past a
            // NUL to the end of the field.
            while (reader.BaseStream.Position < start + 8)
            {
                char v = reader.ReadChar();
                // NULs are dropped rather than ending the name: "ABC" followed by five NULs gives
                // "ABC".
                if (v != 0)
                    buffer.Append(v);
            }
            _name = buffer.ToString();

            // The next link is stored before the previous one.
            _nextWaypoint = new WaypointRecordRoutePrevNext(reader);
            _prevWaypoint = new WaypointRecordRoutePrevNext(reader);
        }

        #endregion // Constructor/Destructor

        #region Properties

        internal WaypointRecord.RouteType type { get { return _type; } }
        public string name { get { return _name; } }
        internal WaypointRecordRoutePrevNext nextWaypoint { get { return _nextWaypoint; } }
        internal WaypointRecordRoutePrevNext prevWaypoint { get { return _prevWaypoint; } }

        #endregion // Properties

        #region Fields

        private WaypointRecord.RouteType _type;
        private string _name;
        private WaypointRecordRoutePrevNext _nextWaypoint;
        private WaypointRecordRoutePrevNext _prevWaypoint;

        #endregion // Fields
    }
}
