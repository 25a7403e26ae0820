/*
 * Keeps airports sorted by ICAO key and merges a later record for the same airport into the stored
 * one. dump writes the id 0x51, the count, then each key followed by its airport's own dump. load
 * checks that id, throws FileLoadException on a mismatch, and reads the same layout back through
 * Add, so duplicates inside a stream merge the same way.
 */
using System;
using System.Collections.Generic;
using System.IO;

namespace BglAnalyser
{
    public class DirAirportData : SortedDictionary<string, BglAirportData>
    {
        private const Int16 _id = 0x51; //81

        #region dump/load
        internal void dump(BinaryWriter stream)
        {
            stream.Write(_id);

            stream.Write(this.Count);

            foreach (var kvp in this)
            {
                stream.Write(kvp.Key);
                kvp.Value.dump(stream);
            }
        }
        internal void load(BinaryReader stream)
        {
            short id = stream.ReadInt16();
            if (id != _id)
            {
                string sExceptionMessage = BglFile.getExceptionStrExpectedFound(this, "ID", "0x" + _id.ToString("X02"), "0x" + id.ToString("X02"));
                throw new System.IO.FileLoadException(sExceptionMessage);
            }

            int count = stream.ReadInt32();
            for (int index = 0; index < count; index++)
            {
                string key = stream.ReadString();
                this.Add(key, new BglAnalyser.BglAirportData(stream));
            }
        }
        #endregion

        /// <summary>
        /// Hides the base Add so that a repeated key merges instead of throwing ArgumentException;
        /// the first stored object is kept and changed in place.
        /// </summary>
        new public void Add(string key, BglAirportData value)
        {
            if (this.ContainsKey(key))
            {
                mergeData(this[key], value);
            }
            else
            {
                base.Add(key, value);
            }
        }
        /// <summary>
        /// Deletions carried by the newer airport are applied to the stored one before the newer
        /// runways and parking are appended, so a newer file can clear old runways and still supply
        /// its own; the delete records themselves are also kept on the stored airport.
        /// </summary>
        private static void mergeData(BglAirportData oldValue, BglAirportData newValue)
        {
            foreach (BglDeleteData del in newValue.delIx)
            {
                if (del.deleteAllRunways)
                {
                    oldValue.runwayList.Clear();
                }
                foreach (string ident in del.runwaysToDelete)
                {
                    oldValue.runwayList.Remove(ident);
                }

                if (del.deleteAllTaxiways)
                {
                    oldValue.ParkIx.Clear();
                }
                oldValue.delIx.Add(del);
            }

            foreach (var kvp in newValue.runwayList)
            {
                oldValue.runwayList.Add(kvp.Key, kvp.Value);
            }

            foreach (BglParkingData park in newValue.ParkIx)
            {
                oldValue.ParkIx.Add(park);
            }

        }
    }
}
