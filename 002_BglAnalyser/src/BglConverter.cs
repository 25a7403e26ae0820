/*
 * Turns raw integer fields from BGL records into usable values: scaled longitude and latitude,
 * elevation and frequency divided down, and base-38 packed identifier codes decoded to text
 * through codetab.
 */
using System;
using System.Text;

namespace BglAnalyser
{
    internal class BglConverter
    {
        public static double longitude(Int32 bglLon)
        {
            // The raw value 3*0x10000000 (805306368) spans 360 degrees, so 0 gives -180 and
            // 402653184 gives 0.
            return bglLon * 360.0 / (3 * 0x10000000) - 180;
        }

        public static double latitude(Int32 bglLat)
        {
            // The raw value 2*0x10000000 (536870912) spans 180 degrees downward from 90, so 0
            // gives 90 and 536870912 gives -90.
            return 90 - (bglLat * 180.0 / (2 * 0x10000000));
        }

        public static double elevation(Int32 bglAlt)
        {
            return bglAlt / 1000.0;
        }
        public static double frequency(Int32 bglFreq)
        {
            return bglFreq / 1000000.0;
        }


        public static string icao(UInt32 codedICAO, UInt16 shift)
        {
            StringBuilder sbIcao = new StringBuilder();
            codedICAO = codedICAO >> shift;
            uint encBase = 1;
            uint c;
            // Digits are read from the least significant end and inserted at the front, and the
            // loop stops at the first zero digit; e.g. 469 = 12*38+13 yields 'B', then 'A', giving
            // "AB".
            while ((c = codedICAO / encBase % 38) > 0)
            {
                sbIcao.Insert(0, codetab[(int)c]);
                encBase *= 38;
            }

            return sbIcao.ToString();
        }
        static char[] codetab = { ' ', ' ', '0', '1', '2', '3', '4', '5', '6', '7', '8', '9', 'A', 'B', 'C', 'D', 'E', 'F', 'G', 'H', 'I', 'J', 'K', 'L', 'M', 'N', 'O', 'P', 'Q', 'R', 'S', 'T', 'U', 'V', 'W', 'X', 'Y', 'Z' };
    }
}
