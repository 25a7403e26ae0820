/*
 * Holds one end of a runway, built either from an airport's runway header or from a cached binary
 * dump. The header constructor picks the primary or secondary number, designator and ILS code from
 * the shared header. It copies the common position, size and surface, turns the true heading by
 * 180 degrees when it points away from the runway number, and unpacks the light bits. genIdent
 * builds the text identifier used as the runway's key. dump and the stream constructor write and
 * read the same fields in the same order, and the light fields are present only under the newer
 * section id.
 */
using dorronor.Utils;
using System;
using System.IO;
using System.Text;

namespace BglAnalyser
{
    public class BglRunwayData
    {
        protected byte _number;
        protected Designator _designator;
        protected string _ident = "";
        public string ident { get { return _ident; } }
        public short number { get { return (short)_number; } }

        #region runway surface
        /// <summary>
        /// Values are the raw surface codes from the file; codes not listed here still cast, and
        /// surfaceStr then shows the number instead of a name.
        /// </summary>
        public enum Surface : ushort
        {
            Concrete = 0x0000,
            Grass = 0x0001,
            Water = 0x0002,
            Asphalt = 0x0004,
            Clay = 0x0007,
            Snow = 0x0008,
            Ice = 0x0009,
            Dirt = 0x000C,
            Coral = 0x000D,
            Gravel = 0x000E,
            OilTreated = 0x000F,
            StellMats = 0x0010,
            Bituminous = 0x0011,
            Brick = 0x0012,
            Macadam = 0x0013,
            Planks = 0x0014,
            Sand = 0x0015,
            Shale = 0x0016,
            Tarmac = 0x0017,
            Unknown = 0xFE
        }
        protected Surface _surface;

        public Surface surface { get { return _surface; } }
        #endregion
        #region location
        public string surfaceStr 
        { 
            get { return _surface.ToString(); }
        }
        private double _longitude;
        private double _latitude;
        private double _altitude;
        private double _heading;

        public double lat { get { return _latitude; } }
        public string LatitudeString { get { return SzUtils.latFltToStrDegMin(lat); } }
        public string LatitudeStringSec { get { return SzUtils.latFltToStrDegMinSec(lat); } }
        public double lon { get { return _longitude; } }
        public string LongitudeString { get { return SzUtils.lonFltToStrDegMin(lon); } }
        public string LongitudeStringSec { get { return SzUtils.lonFltToStrDegMinSec(lon); } }
        public double AltitudeInMeters { get { return _altitude; } }
        public int AltitudeInFt { get { return (int)SzUtils.metersToFeet(_altitude); } }
        public double hdg { get { return _heading; } }
        #endregion
        #region size
        protected Int32 _length;
        protected Int32 _width;
        /// <summary>
        /// _length and _width hold feet as taken from lengthInFeet; the meter properties truncate
        /// the converted value to a whole number before returning it as float.
        /// </summary>
        public int length { get { return _length; } }
        public float lengthInMeters { get { return (int)SzUtils.feetToMeters(_length); } }
        public int width { get { return _width; } }
        public float widthInMeters { get { return (int)SzUtils.feetToMeters(_width); } }
        #endregion
        #region ILS
        protected string _ilsIcao = "";
        protected double _ilsFrequency;
        /// <summary>
        /// ILS presence is inferred from the decoded ILS code: a coded value whose lowest base-38
        /// digit is 0 decodes to "" and counts as no ILS.
        /// </summary>
        public bool hasILS { get { return _ilsIcao.Length > 0; } }
        public string ilsICAO { get { return _ilsIcao; } }
        public double ilsFrequency { get { return _ilsFrequency; } set { _ilsFrequency = value; } }
        /// <summary>
        /// Gives null instead of the stored frequency when no ILS code was decoded.
        /// </summary>
        public double? ilsFrequencyNull { get { return hasILS ? (double?)_ilsFrequency : null; } }
        #endregion
        #region lights
        public enum LightFlags : byte
        {
            None = 0,
            Low = 1,
            Medium = 2,
            High = 3
        }
        public bool HasLights { get { return LightsEdge != LightFlags.None || LightsCenter != LightFlags.None; } }
        private LightFlags _lightsEdge;
        private LightFlags _lightsCenter;
        private bool _lightsIsCenterRed; // next to _lightsCenter

        public LightFlags LightsEdge { get { return _lightsEdge; } }
        public LightFlags LightsCenter { get { return _lightsCenter; } }
        public bool LightsIsCenterRed { get { return _lightsIsCenterRed; } }
        #endregion

        public BglRunwayData() { }
        /// <summary>
        /// primary only selects which end's number, designator and ILS code are used; position,
        /// altitude, heading, size, surface and lights come from the shared header for both ends.
        /// </summary>
        internal BglRunwayData(AirportRunwayHeader runway, bool primary)
        {
            // Runway number - practically a range from 01 to 36.
            // Numbers above 36 stand for the compass directions N, NE, E, SE, S, SW, W, NW.
            _number = primary ? runway.primaryRunwayNumber : runway.secondaryRunwayNumber;
            // Designation: 1=L, 2=R, 3=C, 4=W, 0=nothing
            _designator = primary ? runway.primaryRunwayDesignator : runway.secondaryRunwayDesignator;
            uint icaoCoded = primary ? runway.primaryIcaoCoded : runway.secondaryIcaoCoded;
            _ilsIcao = BglConverter.icao(icaoCoded, 0);

            _ident = genIdent(_number, _designator);

            _surface = runway.surface;
            _longitude = runway.longitude;
            _latitude = runway.latitude;
            _altitude = runway.altitude;
            _heading = runway.heading;

            _length = runway.lengthInFeet;
            _width = runway.widthInFeet;

            #region heading corrected
            // Direction of the Runway (expressed in degrees only):
            //  This is not the magnetic direction, but the true (geographic) direction.
            //
            // A runway goes in two directions, so there are two numbers associated to it (e.g. 09/27) while in reality both numbers are the same. 
            // It is only the degree of precision that differs. 
            // One direction is shown as a number comprised in [01...36] as explained above. 
            // The exact heading of that direction is this number multiplied by 10. For example: 09 is Direction 90°. For this reason this number should not exceed 36.

            double numHdg = (_number <= _MaxRegularIdent ? _number * 10 : (_number - _MaxRegularIdent - 1) * 45);
            // numHdg is the heading implied by the number: 27 gives 270, and above 36 the compass
            // points step by 45 degrees, so 37 gives 0 and 38 gives 45. A stored heading of 92
            // against 270 gives diff 178, so 180 is added and the result is 272; differences of
            // 270 or more, such as 360 against 5, count as the same direction.
            double diff = Math.Abs(numHdg - _heading);
            //corrected heading orientation - e.g. 13L with heading 314 corrected to 134
            if (diff >= 90 && diff < 270)
            {
                _heading += 180;
                // Only values above 360 are wrapped, so a result of exactly 360 stays 360.
                while (_heading > 360) 
                { 
                    _heading -= 360; 
                }
            }
            #endregion

            // lightFlags packs edge lights in bits 0-1, centre lights in bits 2-3 and a red-centre
            // flag in bit 4; e.g. 0x17 gives High edge, Low centre and red true.
            _lightsEdge = (LightFlags)(runway.lightFlags & 3);
            _lightsCenter = (LightFlags)((runway.lightFlags >> 2) & 3);
            _lightsIsCenterRed = (runway.lightFlags & 0b_0001_0000) == 0b_0001_0000;

        }

        #region ident
        /// <summary>
        /// Regular numbers get two digits plus a designator letter, e.g. 9 with Left gives "09L";
        /// numbers above 36 map to a compass name, 37 to "N" and 44 to "NW", and the letter is
        /// still appended.
        /// </summary>
        internal static string genIdent(byte num, Designator designator)
        {
            StringBuilder sb = new StringBuilder(3);
            if (num <= _MaxRegularIdent)
            {
                sb.Append(num.ToString("D2"));
            }
            else
            {
                //special above _MaxRegularIdent
                //value above 36 ("N","NE","E","SE","S","SW","W","NW")
                sb.Append(_IdentStringsAbove36[num - _MaxRegularIdent - 1]);
            }

            string strL =
                designator == Designator.Center ? "C" :
                designator == Designator.Left ? "L" :
                designator == Designator.Right ? "R" :
                designator == Designator.Water ? "W" :
                ""; // Designator.None
            sb.Append(strL);

            return sb.ToString();
        }
        private static byte _MaxRegularIdent = 36; // "N","NE","E","SE","S","SW","W","NW" oposite is NE/SW, NW/SE, N/S, E/W
        private static string[] _IdentStringsAbove36 = { "N", "NE", "E", "SE", "S", "SW", "W", "NW" };
        #endregion

        #region dump/load

        /// <summary>
        /// The field order here must match the stream constructor exactly; strings go out
        /// length-prefixed, and the three light fields come last, which lets the reader omit them
        /// for the older section id.
        /// </summary>
        internal void dump(BinaryWriter stream)
        {
            stream.Write(_ident);

            stream.Write(_number);
            stream.Write((byte)_designator);

            stream.Write((ushort)_surface);

            stream.Write(_ilsIcao);
            stream.Write(_ilsFrequency);

            stream.Write(_longitude);
            stream.Write(_latitude);
            stream.Write(_altitude);
            stream.Write(_heading);

            stream.Write(_length);
            stream.Write(_width);

            stream.Write((byte)_lightsEdge);
            stream.Write((byte)_lightsCenter);
            stream.Write(_lightsIsCenterRed);

        }
        /// <summary>
        /// pId is the id read by DirRunwayData.load; for _id_old1 the stream has no light fields,
        /// so the lights stay None and the red flag stays false.
        /// </summary>
        internal BglRunwayData(BinaryReader stream, int pId)
        {
            _ident = stream.ReadString();

            _number = stream.ReadByte();
            _designator = (Designator)stream.ReadByte();

            _surface = (Surface)stream.ReadUInt16();

            _ilsIcao = stream.ReadString();
            _ilsFrequency = stream.ReadDouble();

            _longitude = stream.ReadDouble();
            _latitude = stream.ReadDouble();
            _altitude = stream.ReadDouble();
            _heading = stream.ReadDouble();

            _length = stream.ReadInt32();
            _width = stream.ReadInt32();

            if (pId != (int)DirRunwayData._id_old1)
            {
                _lightsEdge = (LightFlags)stream.ReadByte();
                _lightsCenter = (LightFlags)stream.ReadByte();
                _lightsIsCenterRed = stream.ReadBoolean();
            }
        }
        #endregion
        public enum Designator : byte
        {
            None = 0,
            Left = 1,
            Right = 2,
            Center = 3,
            Water = 4
        }
    }
}
