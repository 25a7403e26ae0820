// 
// Data representing a Parking Spot

using System;
using System.IO;
using System.Text;

using dorronor.Utils;

namespace BglAnalyser
{
    /// <summary>
    /// A parking spot built either from a BGL parking record or from a cache stream; both paths end
    /// in fillMembers, which derives the display name and type text.
    /// </summary>
    public class BglParkingData
    {
        /// <summary>
        /// Stored as one byte in the cache, so renumbering members changes how existing cache files
        /// read back.
        /// </summary>
        public enum ParkType : byte
        {
            Ramp_GA = 1,
            Ramp_GA_Small = 2,
            Ramp_GA_Medium = 3,
            Ramp_GA_Large = 4,
            Ramp_Cargo = 5,
            Ramp_Mil_Cargo = 6,
            Ramp_Mil_Combat = 7,
            Gate_Small = 8,
            Gate_Medium = 9,
            Gate_Heavy = 10,
            Dock_GA = 11,
            Fuel = 12,
            Vehicle = 13
        };

        /// <summary>
        /// Same byte encoding; the member name with underscores turned into spaces becomes the
        /// start of the display name.
        /// </summary>
        public enum ParkName : byte
        {
            None = 0,
            Parking = 1,
            N_Parking = 2,
            NE_Parking = 3,
            E_Parking = 4,
            SE_Parking = 5,
            S_Parking = 6,
            SW_Parking = 7,
            W_Parking = 8,
            NW_Parking = 9,
            Gate = 10,
            Dock = 11,
            Gate_A = 12,
            Gate_B = 13,
            Gate_C = 14,
            Gate_D = 15,
            Gate_E = 16,
            Gate_F = 17,
            Gate_G = 18,
            Gate_H = 19,
            Gate_I = 20,
            Gate_J = 21,
            Gate_K = 22,
            Gate_L = 23,
            Gate_M = 24,
            Gate_N = 25,
            Gate_O = 26,
            Gate_P = 27,
            Gate_Q = 28,
            Gate_R = 29,
            Gate_S = 30,
            Gate_T = 31,
            Gate_U = 32,
            Gate_V = 33,
            Gate_W = 34,
            Gate_X = 35,
            Gate_Y = 36,
            Gate_Z = 37
        };

        public enum Pushback : byte
        {
            None = 0,
            Left = 1,
            Right = 2,
            Both = 3
        };

        protected ParkType _parkType;
        protected ParkName _parkName;
        protected UInt16 _parkingNumber;
        protected double _latitude;     // +-90
        protected double _longitude;    // +-180
        protected double _heading;      // 0 -- 2pi
        protected int _radius;         // feet

        // some dervied data
        protected string _name = "";
        /// <summary>
        /// Set only by fillMembers; the parameterless constructor leaves both as empty strings and
        /// every numeric field at zero.
        /// </summary>
        protected string _type = "";

        // public access to derived data
        public double hdg { get { return _heading; } }
        public double lat { get { return _latitude; } }
        public string LatitudeString { get { return SzUtils.latFltToStrDegMin(lat); } }
        public string LatitudeStringSec { get { return SzUtils.latFltToStrDegMinSec(lat); } }
        public double lon { get { return _longitude; } }
        public string LongitudeString { get { return SzUtils.lonFltToStrDegMin(lon); } }
        public string LongitudeStringSec { get { return SzUtils.lonFltToStrDegMinSec(lon); } }

        public int radius { get { return _radius; } }
        /// <summary>
        /// Converts the stored feet on each call; the cache keeps feet.
        /// </summary>
        public float radiusInMeters { get { return (float)SzUtils.feetToMeters(_radius); } }

        public string name { get { return _name; } }
        public ParkName parkName { get { return _parkName; } }
        public UInt16 parkNumber { get { return _parkingNumber; } }
        public string type { get { return _type; } }
        public ParkType parkType { get { return _parkType; } }

        public BglParkingData()
        {
        }

        #region BGL extraction

        internal BglParkingData(AirportParkingSubRecord parking)
        {
            _parkType = parking.parkType;
            _parkName = parking.parkName;
            _parkingNumber = parking.parkingNumber;
            _longitude = parking.longitude;
            _latitude = parking.latitude;
            _heading = parking.heading;
            _radius = parking.radiusInFeet;

            // The derived strings depend on the fields, so this must run after they are all set.
            fillMembers();
        }

        private void fillMembers()
        {
            // Enum ToString gives the member name, or the number for an undefined byte. E.g.
            // Gate_A with number 12 gives "Gate A 12", and None with 0 gives "None 0".
            StringBuilder str = new StringBuilder(_parkName.ToString());
            _name = str.Replace('_', ' ') + " " + _parkingNumber;

            str = new StringBuilder(_parkType.ToString());
            // E.g. Ramp_GA_Small becomes "Ramp GA Small".
            _type = str.Replace('_', ' ').ToString();
        }

        #endregion

        #region dump/load cache

        /// <summary>
        /// Writes a fixed 32-byte record: 1+1+2 bytes, three doubles and an Int32. The reading
        /// constructor must keep the same order.
        /// </summary>
        internal void dump(BinaryWriter stream)
        {
            stream.Write((byte)_parkType);
            stream.Write((byte)_parkName);
            stream.Write(_parkingNumber);

            stream.Write(_latitude);
            stream.Write(_longitude);
            stream.Write(_heading);
            stream.Write(_radius);
        }

        /// <summary>
        /// A change to one side that the other does not mirror shifts every record read after this
        /// one in the cache.
        /// </summary>
        internal BglParkingData(BinaryReader stream)
        {
            // The casts accept any byte, including values with no defined member.
            _parkType = (ParkType)stream.ReadByte();
            _parkName = (ParkName)stream.ReadByte();
            _parkingNumber = stream.ReadUInt16();

            _latitude = stream.ReadDouble();
            _longitude = stream.ReadDouble();
            _heading = stream.ReadDouble();
            // Reads four bytes, matching the Int32 that dump writes for _radius.
            _radius = stream.ReadInt32();

            fillMembers();
        }

        #endregion

    }
}
