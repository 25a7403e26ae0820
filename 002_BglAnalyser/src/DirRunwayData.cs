/*
 * Keeps runway ends keyed by identifier text, compared case-insensitively under the current
 * culture, and lets only one end survive per key. load accepts both _id and _id_old1 and passes
 * the id on, so older entries are read without light fields. dump always writes _id together with
 * the light fields, so a reload after a dump uses the newer layout.
 */
using System;
using System.Collections.Generic;
using System.IO;

namespace BglAnalyser
{
    internal class DirRunwayData : SortedDictionary<string, BglRunwayData>
    {
        internal const Int16 _id_old1 = 0x159; //345
        internal const Int16 _id = 0x259; //601

        public DirRunwayData():base(StringComparer.CurrentCultureIgnoreCase) { }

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
            if (id != _id && id != _id_old1)
            {
                string sExceptionMessage = BglFile.getExceptionStrExpectedFound(this, "ID", "0x" + _id.ToString("X02"), "0x" + id.ToString("X02"));
                throw new System.IO.FileLoadException(sExceptionMessage);
            }

            int count = stream.ReadInt32();
            for (int index = 0; index < count; index++)
            {
                string key = stream.ReadString();
                this.Add(key, new BglAnalyser.BglRunwayData(stream, id));
            }
        }
        #endregion

        /// <summary>
        /// On a repeated key, the entry whose heading lies closer to its number wins; on a tie the
        /// longer runway wins, and equal length keeps the old entry.
        /// </summary>
        new public void Add(string key, BglRunwayData value)
        {
            //value heading between 90 and 270 will be replaced if a runway with the heading between -90 and 90 was found
            //other values and more data are ignored
            if (ContainsKey(key))
            {
                BglRunwayData valOld = this[key];
                int diffOld = diffNumberHeading(valOld.number, valOld.hdg);
                int diffNew = diffNumberHeading(value.number, value.hdg);
                if (diffNew < diffOld)
                {
                    this[key] = value;
                }
                else if (diffNew > diffOld)
                {
                    return;
                }
                else
                {
                    // new runway with "equal orientation" - put in longer one
                    if (value.length > valOld.length)
                    {
                        this[key] = value;
                    }
                }
            }
            else
            {
                base.Add(key, value);
            }
        }

        /// <summary>
        /// Compares number*10 with the heading, both modulo 180, and folds differences above 90;
        /// number 18 gives 0 and heading 178 gives 178, so the difference is 2; number 9 with
        /// heading 265 gives 90 and 85, so the difference is 5.
        /// </summary>
        private static int diffNumberHeading(Int16 number, double heading)
        {
            int nHd = (number * 10) % 180;
            int heading180 = (int)heading % 180;
            int diff = Math.Abs(nHd - heading180);
            if (diff > 90) diff = 180 - diff;
            return diff;
        }
    }
}
