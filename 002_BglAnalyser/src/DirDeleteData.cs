/*
 * Holds an airport's delete records and stores them as id 0x55, a count, and each record's own
 * dump; any other id on load throws FileLoadException.
 */
using System;
using System.Collections.Generic;
using System.IO;

namespace BglAnalyser
{
    internal class DirDeleteData : List<BglDeleteData>
    {
        private const Int16 _id = 0x55; //85

        #region dump/load
        internal void dump(BinaryWriter stream)
        {
            stream.Write(_id);

            stream.Write(this.Count);

            foreach (BglDeleteData obj in this)
            {
                obj.dump(stream);
            }
        }
        /// <summary>
        /// Records are appended in stream order after any already in the list; the id check runs
        /// before anything is added.
        /// </summary>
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
                this.Add(new BglAnalyser.BglDeleteData(stream));
            }
        }
        #endregion

    }
}
