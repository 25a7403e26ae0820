//
// This class contains enough information about the BGL file
// to determine whether a BGL file has changed, or we need to analyse it again
//

using System;
using System.IO;

namespace BglAnalyser
{
    /// <summary>
    /// Holds a BGL file's name, UTC write time and length, which are enough to tell whether it
    /// changed since the cache was written.
    /// </summary>
    internal class BglFileInfo : System.IComparable
    {
        private string _filename;
        private long _lastWriteTimeUtc;
        private long _length;

        public BglFileInfo(FileInfo f)
        {
            // Only the bare file name is stored, so the same name in another folder compares
            // equal.
            _filename = f.Name;
            // ToBinary keeps the DateTimeKind, so FromBinary restores the exact same UTC value.
            _lastWriteTimeUtc = f.LastWriteTimeUtc.ToBinary();
            _length = f.Length;
        }

        // construct from stream
        public BglFileInfo(BinaryReader stream)
        {
            // Field order must match dump exactly: length-prefixed string, then two Int64 values.
            _filename = stream.ReadString();
            _lastWriteTimeUtc = stream.ReadInt64();
            _length = stream.ReadInt64();
        }

        // dump as binary file stream
        public void dump(BinaryWriter stream)
        {
            stream.Write(_filename);
            stream.Write(_lastWriteTimeUtc);
            stream.Write(_length);
        }

        // implement IComparable interface

        public int CompareTo(object o)
        {
            // Any other type sorts after this one. A null argument throws on GetType.
            if (GetType() != o.GetType())
            {
                return -1;
            }

            BglFileInfo s = (BglFileInfo)o;

            // Ordering goes by name, then timestamp, then length. A result of 0 means the file is
            // treated as unchanged.
            if (filename != s.filename)
            {
                return filename.CompareTo(s.filename);
            }
            else if (timeStamp_binary != s.timeStamp_binary)
            {
                return timeStamp_binary.CompareTo(s.timeStamp_binary);
            }
            else
            {
                return length.CompareTo(s.length);
            }
        }

        // properties

        public string filename
        {
            get { return _filename; }
        }
        public DateTime timeStamp
        {

            get { return DateTime.FromBinary(_lastWriteTimeUtc); }
        }
        public long timeStamp_binary
        {
            get { return _lastWriteTimeUtc; }
        }
        public long length
        {
            get { return _length; }
        }
    }
}
