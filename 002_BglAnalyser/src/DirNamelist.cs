/*
 * Maps a key to a fixed-size array of name strings. Each entry is written as id 0x45, a count,
 * then the key, the array length and each string. load throws FileLoadException when the id
 * differs or when an array length is not NamelistRecord.NrValueStrings, so only arrays of exactly
 * that length survive a dump and reload.
 */
using System;
using System.Collections.Generic;
using System.IO;

namespace BglAnalyser
{
    public class DirNamelist : Dictionary<string, string[]>
    {
        private const Int16 _id = 0x45; //69

        #region dump/load
        internal void dump(BinaryWriter stream)
        {
            stream.Write(_id);

            stream.Write(this.Count);

            foreach (var kvp in this)
            {
                stream.Write(kvp.Key);
                stream.Write(kvp.Value.Length);
                foreach (string value in kvp.Value)
                {
                    stream.Write(value);
                }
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

                int nrStrings = stream.ReadInt32();
                if (nrStrings != NamelistRecord.NrValueStrings)
                {
                    string sExceptionMessage = BglFile.getExceptionStrExpectedFound(this, "size of namelist", NamelistRecord.NrValueStrings.ToString(), nrStrings.ToString());
                    throw new System.IO.FileLoadException(sExceptionMessage);
                }
                // The array is sized from NrValueStrings; the check above guarantees it equals the
                // stored count, so the stream stays aligned.
                var value = new string[NamelistRecord.NrValueStrings];
                for (int index2 = 0; index2 < value.Length; index2++)
                {
                    value[index2] = stream.ReadString();
                }

                this.Add(key, value);
            }
        }
        #endregion

        /// <summary>
        /// Unlike DirIls, the first entry for a key wins: later arrays for the same key are dropped
        /// without an exception.
        /// </summary>
        new public void Add(string key, string[] value)
        {
            if (ContainsKey(key))
            {
                // keep the existing entry
            }
            else
            {
                base.Add(key, value);
            }
        }
    }
}
