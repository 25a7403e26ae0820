/*
 * Maps airport_ILS keys to ILS entries, stored as id 0x47, a count, and key/entry pairs; load
 * throws FileLoadException on any other id.
 */
using System;
using System.Collections.Generic;
using System.IO;

namespace BglAnalyser
{
    public class DirIls : Dictionary<string, IlsData>
    {
        private const Int16 _id = 0x47; //71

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
                this.Add(key, new BglAnalyser.IlsData(stream));
            }
        }
        #endregion

        /// <summary>
        /// Assigns through the indexer instead of calling base Add, so a repeated key keeps the
        /// last entry instead of throwing.
        /// </summary>
        new public void Add(string key, IlsData value)
        {
            this[key] = value;
        }
    }
}
