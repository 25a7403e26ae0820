/*
 * Captures a directory's file list as sorted BglFileInfo entries so that it can be stored in a
 * stream and compared with a later snapshot. Entries built from FileInfo are sorted on
 * construction. Entries read back keep the order in which dump wrote them, which is the sorted
 * order for a snapshot that was built from files.
 */
namespace BglAnalyser
{
    using System;
    using System.Collections.Generic;
    using System.IO;

    internal class BglDirInfo : IComparable
    {
        private const short _id = 0x67;
        private List<BglFileInfo> _files = new List<BglFileInfo>();

        public BglDirInfo(FileInfo[] f_in)
        {
            _files.Clear();
            foreach (FileInfo info in f_in)
            {
                _files.Add(new BglFileInfo(info));
            }
            // Sorting makes the element-wise CompareTo independent of the order in which the files
            // were supplied.
            _files.Sort();
        }

        public BglDirInfo(BinaryReader stream)
        {
            _files.Clear();
            short id = stream.ReadInt16();
            if (id != _id)
            {
                string exceptionStrExpectedFound = BglFile.getExceptionStrExpectedFound(this, "ID", "0x" + _id.ToString("X02"), "0x" + id.ToString("X02"));
                throw new FileLoadException(exceptionStrExpectedFound);
            }
            int count = stream.ReadInt32();
            for (int i = 0; i < count; i++)
            {
                _files.Add(new BglFileInfo(stream));
            }
        }

        public void dump(BinaryWriter stream)
        {
            stream.Write(_id);
            stream.Write(_files.Count);
            foreach (BglFileInfo info in _files)
            {
                info.dump(stream);
            }
        }

        /// <summary>
        /// An object of another type compares as -1. Otherwise the snapshot with fewer files sorts
        /// first, and equal counts are decided by the first differing pair of entries, so the
        /// result is 0 only when every pair matches.
        /// </summary>
        public int CompareTo(object o)
        {
            if (GetType() != o.GetType())
            {
                return -1;
            }
            BglDirInfo info = (BglDirInfo)o;
            if (_files.Count != info._files.Count)
            {
                return _files.Count.CompareTo(info._files.Count);
            }
            for (int i = 0; i < _files.Count; i++)
            {
                int comparison = _files[i].CompareTo(info._files[i]);
                if (comparison != 0)
                {
                    return comparison;
                }
            }
            return 0;
        }
    }
}
