/*
 * Holds one airport's identity, names, position and its delete, runway and parking lists. It is
 * built either from a parsed airport record header or from a cache stream. dump and the
 * BinaryReader constructor share one field order behind a 0x53 marker, so a change to either one
 * requires the same change to the other. Names and ILS frequencies are filled in later through
 * setNames and setIls, and the position can be overwritten through the set-only properties.
 */
namespace BglAnalyser
{
    using BglAnalyser;
    using dorronor.Utils;
    using System.Collections.Generic;
    using System.IO;

    public class BglAirportData
    {
        /// <summary>
        /// dump writes this marker first, and the stream constructor checks it to reject a
        /// misaligned or foreign stream.
        /// </summary>
        private const short _id = 0x53;
        private double _lat;
        private double _lon;
        private double _elev;
        private string _ICAO = "";
        private string _name = "";
        private string _city = "";
        private string _country = "";
        private string _state_Prov = "";
        private DirDeleteData _delIx = new DirDeleteData();
        private DirRunwayData _rwyIx = new DirRunwayData();
        private DirParkingData _parkIx = new DirParkingData();

        public BglAirportData()
        {
        }

        /// <summary>
        /// Only the ICAO and position come from the header; the names stay empty and the lists stay
        /// empty until the airport record walk fills them.
        /// </summary>
        internal BglAirportData(AirportRecordHeader head)
        {
            _ICAO = head.ICAO;
            _lat = head.latitude;
            _lon = head.longitude;
            _elev = head.altitude;
        }

        internal void setNames(string[] names)
        {
            // Index 0 is ignored and indices 1 to 4 are used, so the array needs at least five
            // elements or an IndexOutOfRangeException is thrown.
            _country = names[1];
            _state_Prov = names[2];
            _city = names[3];
            _name = names[4];
        }

        internal void setIls(DirIls ilsData)
        {
            // Only runways flagged hasILS are looked up. The key joins the airport ICAO, an
            // underscore and the runway's ilsICAO, so airport ABCD with ilsICAO XYZ gives
            // ABCD_XYZ.
            foreach (KeyValuePair<string, BglRunwayData> pair in RwyIx)
            {
                if (pair.Value.hasILS)
                {
                    // Any exception from the lookup is swallowed, so a runway with no matching
                    // entry keeps its previous frequency.
                    try
                    {
                        pair.Value.ilsFrequency = ilsData[ICAO + "_" + pair.Value.ilsICAO].frequency;
                    }
                    catch
                    {
                    }
                }
            }
        }

        /// <summary>
        /// RwyIx and runwayList both return the same runway field: the first for public reading,
        /// the second for internal filling.
        /// </summary>
        public SortedDictionary<string, BglRunwayData> RwyIx =>
            _rwyIx;

        internal DirRunwayData runwayList =>
            _rwyIx;

        public List<BglParkingData> ParkIx =>
            _parkIx;

        public List<BglDeleteData> delIx =>
            _delIx;

        public string ICAO =>
            _ICAO;

        public string name =>
            _name;

        public string city =>
            _city;

        public string country =>
            _country;

        public string state_Prov =>
            _state_Prov;

        public double lat =>
            _lat;

        public string LatitudeString =>
            SzUtils.latFltToStrDegMin(lat);

        public string LatitudeStringSec =>
            SzUtils.latFltToStrDegMinSec(lat);

        public double lon =>
            _lon;

        public string LongitudeString =>
            SzUtils.lonFltToStrDegMin(lon);

        public string LongitudeStringSec =>
            SzUtils.lonFltToStrDegMinSec(lon);

        public double elev =>
            _elev;

        /// <summary>
        /// Converted through metersToFeet and truncated toward zero by the int cast.
        /// </summary>
        public int elevInFt =>
            (int)SzUtils.metersToFeet(_elev);

        /// <summary>
        /// These write-only setters let the position be overwritten after construction; reading
        /// still goes through lat, lon and elev.
        /// </summary>
        internal double setLat
        {
            set
            {
                _lat = value;
            }
        }

        internal double setLon
        {
            set
            {
                _lon = value;
            }
        }

        internal double setElev
        {
            set
            {
                _elev = value;
            }
        }

        internal void dump(BinaryWriter stream)
        {
            stream.Write(_id);
            stream.Write(_ICAO);
            stream.Write(_name);
            stream.Write(_city);
            stream.Write(_country);
            stream.Write(_state_Prov);
            stream.Write(_lat);
            stream.Write(_lon);
            stream.Write(_elev);
            // The three lists follow the scalar fields in delete, runway, parking order, and the
            // stream constructor reads them back in that same order.
            _delIx.dump(stream);
            _rwyIx.dump(stream);
            _parkIx.dump(stream);
        }

        internal BglAirportData(BinaryReader stream)
        {
            short id = stream.ReadInt16();
            // A wrong marker aborts loading with a FileLoadException before any field is read.
            if (id != _id)
            {
                string exceptionStrExpectedFound = BglFile.getExceptionStrExpectedFound(this, "ID", "0x" + _id.ToString("X02"), "0x" + id.ToString("X02"));
                throw new FileLoadException(exceptionStrExpectedFound);
            }
            _ICAO = stream.ReadString();
            _name = stream.ReadString();
            _city = stream.ReadString();
            _country = stream.ReadString();
            _state_Prov = stream.ReadString();
            _lat = stream.ReadDouble();
            _lon = stream.ReadDouble();
            _elev = stream.ReadDouble();
            // The lists were just created by the field initializers, so clearing leaves them empty
            // before each load fills them from the stream.
            _delIx.Clear();
            _delIx.load(stream);
            _rwyIx.Clear();
            _rwyIx.load(stream);
            _parkIx.Clear();
            _parkIx.load(stream);
        }
    }
}
