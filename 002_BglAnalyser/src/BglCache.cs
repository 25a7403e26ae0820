/*
 * Maps scenery directory paths to numbered cache file names under one cache folder and keeps that
 * map in an index file named Bglcache.bin in the same folder. The constructor loads the index if
 * it exists. mapSceneryDir adds new mappings only in memory, so save must be called for them to
 * persist. The index holds a 0x61 marker, an entry count and that many key and value string pairs.
 */
namespace BglAnalyser
{
    using BglAnalyser;
    using System;
    using System.Collections.Generic;
    using System.IO;

    internal class BglCache
    {
        private const string Filename = "Bglcache";
        private const string Suffix = ".bin";
        private const short _id = 0x61;
        private string _path;
        private Dictionary<string, string> _cache = new Dictionary<string, string>();

        /// <summary>
        /// A missing index file is not an error; the cache simply starts empty.
        /// </summary>
        public BglCache(string cachePath)
        {
            _path = cachePath;
            if (new FileInfo(cacheFilename).Exists)
            {
                load();
            }
        }

        /// <summary>
        /// Keys are compared with the default string comparer, so paths that differ only in case
        /// get separate files.
        /// </summary>
        public string mapSceneryDir(string sceneryDir)
        {
            string relativePath;
            _cache.TryGetValue(sceneryDir, out relativePath);
            if (relativePath == null)
            {
                // New names are numbered from the current entry count, so with two mappings the
                // next directory gets Bglcache3.bin. The index file itself has no number, so the
                // names never clash with it.
                relativePath = Filename + (_cache.Count + 1) + Suffix;
                _cache.Add(sceneryDir, relativePath);
            }
            // Both found and new names are relative, and they are joined with the cache folder
            // before returning.
            return Path.Combine(_path, relativePath);
        }

        private void load()
        {
            FileStream stream = null;
            BinaryReader reader = null;
            try
            {
                stream = new FileStream(cacheFilename, FileMode.Open, FileAccess.Read);
                reader = new BinaryReader(stream);
                short id = reader.ReadInt16();
                if (id != _id)
                {
                    string exceptionStrExpectedFound = BglFile.getExceptionStrExpectedFound(this, "ID", "0x" + _id.ToString("X02"), "0x" + id.ToString("X02"));
                    throw new FileLoadException(exceptionStrExpectedFound);
                }
                int count = reader.ReadInt32();
                for (int i = 0; i < count; i++)
                {
                    string sceneryDir = reader.ReadString();
                    string relativePath = reader.ReadString();
                    // A directory that appears twice in the file makes Dictionary.Add throw, which
                    // aborts the load.
                    _cache.Add(sceneryDir, relativePath);
                }
            }
            catch (Exception exception)
            {
                throw exception;
            }
            finally
            {
                // Both the reader and the stream are closed in finally, so the file handle is
                // released even when the marker check throws.
                if (reader != null)
                {
                    reader.Close();
                }
                if (stream != null)
                {
                    stream.Close();
                }
            }
        }

        public void save()
        {
            FileStream stream = null;
            BinaryWriter writer = null;
            try
            {
                // FileMode.Create overwrites any existing index, so the whole map is rewritten on
                // each save.
                stream = new FileStream(cacheFilename, FileMode.Create, FileAccess.Write);
                writer = new BinaryWriter(stream);
                writer.Write(_id);
                writer.Write(_cache.Count);
                foreach (KeyValuePair<string, string> pair in _cache)
                {
                    writer.Write(pair.Key);
                    writer.Write(pair.Value);
                }
            }
            catch (Exception exception)
            {
                throw exception;
            }
            finally
            {
                if (writer != null)
                {
                    writer.Close();
                }
                if (stream != null)
                {
                    stream.Close();
                }
            }
        }

        private string cacheFilename =>
            Path.Combine(_path, Filename + Suffix);
    }
}
