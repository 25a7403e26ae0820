/*
 * Holds an airport's parking entries and stores them as id 0x57, a count, and each entry's dump.
 * load rejects any other id with FileLoadException and appends the entries in stream order.
 */
using System;
using System.Collections.Generic;
using System.IO;

namespace BglAnalyser
{
    internal class DirParkingData : List<BglParkingData>
    {
        private const Int16 _id = 0x57; //87

        #region dump/load
        internal void dump(BinaryWriter stream)
        {
            stream.Write(_id);

            stream.Write(this.Count);

            foreach (BglParkingData obj in this)
            {
                obj.dump(stream);
            }
        }
        #endregion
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
                this.Add(new BglAnalyser.BglParkingData(stream));
            }
        }
    }
}
