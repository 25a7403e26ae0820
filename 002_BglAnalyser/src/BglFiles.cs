//
// External interface to all BglFile functions
//

using System;
using System.IO;
using System.Collections.Generic;
using dorronor.Utils;

namespace BglAnalyser
{
    /// <summary>
    /// All state lives in static fields that loadAirports overwrites on each call, and the private
    /// helpers read those fields instead of parameters, so two loads must not run at the same time.
    /// </summary>
    public class BglFiles
    {
        // Public delegate to interface class
        public delegate void BglFileStatus(string status);
        public delegate void BglFileOK(string bglFile);
        public delegate void BglFileWrongType(string bglFile);
        public delegate void BglFileException(string bglFile, string errText);
        /// <summary>
        /// Reports a total and the count done so far: scenery folders in the normal path, or cache
        /// .bin files in ReadCacheUnchecked; the first call always reports 0 done.
        /// </summary>
        public delegate void BglFileProgress(int nrDirsTotal, int nrDirsProcessed);

        public enum LoadMode
        {
            /// <summary>
            /// ReadFiles ignores existing caches, but each freshly parsed folder is still written
            /// back to its cache file.
            /// </summary>
            ReadFiles = 0,            // read BGL files
            ReadCacheChecked = 1,      // read complete cache & check valid
            /// <summary>
            /// No scenery.cfg or BGL file is read in this mode; every *.bin in the work directory
            /// is loaded, whichever folders those files came from.
            /// </summary>
            ReadCacheUnchecked = 2,    // read complete cache, but no valid check
            /// <summary>
            /// Airports, runways and parking only: the namelist and ILS passes are skipped, and no
            /// names or ILS frequencies are given to the airports. The cache is checked as in
            /// ReadCacheChecked, and kept in a subfolder of the work directory of its own.
            /// </summary>
            AirportNoNamesOrILS = 3,
        }

        // read all airport data from the FS Scenery file
        public static void loadAirports(string FSSceneryFileName,
                                        string FSDir,
                                        string workdirName,
                                        IList<SzAirportData> airportList,
                                        LoadMode mode,
                                        BglFileProgress progress)
        {
            // Collects into a new dictionary, publishes it through SzAirportData.AllAirportData,
            // then appends one SzAirportData per key to airportList without clearing the list
            // first.
            DirAirportData airports = new DirAirportData();

            loadAirports(FSSceneryFileName, FSDir, workdirName, airports, mode, progress,
                         null, null, null, null);

            SzAirportData.AllAirportData = airports;

            // convert from DirAirportData to List<SzAirportData>
            foreach (string icao in airports.Keys)
            {
                airportList.Add(new SzAirportData(icao));
            }
        }

        // read all airport data from the FS Scenery file
        public static void loadAirports(string FSSceneryFileName,
                                        string FSDir,
                                        string workdirName,
                                        DirAirportData airports,
                                        LoadMode mode,
                                        BglFileProgress progress)
        {
            // No status or per-file callbacks are passed, so wrong-type files and file errors go
            // unreported.
            loadAirports(FSSceneryFileName, FSDir, workdirName, airports, mode, progress,
                         null, null, null, null);
        }

        /// <summary>
        /// Checks the work directory and resets the static state. It then either loads all cache
        /// files (ReadCacheUnchecked) or walks the active scenery folders in layer order, reading
        /// each folder's cache or its BGL files. Last, it attaches names and ILS data to the
        /// airports. The early returns come before any callback and before anything is added to
        /// airports.
        /// </summary>
        public static void loadAirports(string FSSceneryFileName,
                                        string FSDir,
                                        string workdirName,
                                        DirAirportData airports,
                                        LoadMode mode,
                                        BglFileProgress progress,
                                        BglFileStatus fileStatus,
                                        BglFileOK fileOK,
                                        BglFileWrongType fileWrongType,
                                        BglFileException fileException)
        {

            // create/validate workdir
            _workdir = new DirectoryInfo(workdirName);
            if (!_workdir.Exists)
            {
                // A missing work directory ends the load quietly, with nothing added to the
                // caller's dictionary.
                return;
            }
            // This mode's caches lack names and ILS, so they are kept apart from the complete ones.
            if (mode == LoadMode.AirportNoNamesOrILS)
            {
                // CreateSubdirectory does nothing if the folder already exists, so repeated loads
                // reuse the same subfolder.
                _workdir = _workdir.CreateSubdirectory("NoNamesOrILS");
            }

            // initialize internal variables
            _airports = airports;
            // Names and ILS are collected into new static dictionaries on every call and merged
            // into the airports only at the end.
            _namelist = new DirNamelist();
            _ilsData = new DirIls();

            // Cleared so that a ReadCacheUnchecked call keeps no folder list from an earlier call.
            _bglDirs = null;

            _fileStatus = fileStatus;
            _fileOK = fileOK;
            _fileWrongType = fileWrongType;
            _fileException = fileException;
            _progress = progress;
            _mode = mode;

            // In this mode FSSceneryFileName and FSDir are not checked at all.
            if (mode == LoadMode.ReadCacheUnchecked)
            {
                analyzeBinDir(_workdir.FullName);
            }
            else
            {
                // validate FSSceneryFile
                FileInfo FSSceneryFile = new FileInfo(FSSceneryFileName);
                if (!FSSceneryFile.Exists)
                {
                    return;
                }

                // validate FS scenery dir
                DirectoryInfo FSDirectory = new DirectoryInfo(FSDir);
                if (!FSDirectory.Exists)
                {
                    return;
                }

                // find all BGL dirs
                if (_fileStatus != null)
                {
                    _fileStatus("collecting BGL directories");
                }
                // The folders come back sorted by scenery layer, so lower layers are analysed and
                // merged first.
                _bglDirs = BglFsDirs.getBglDirs(FSSceneryFile, FSDirectory);

                // create/read bglCache
                BglCache bglCache = new BglCache(_workdir.FullName);

                // start first callback
                if (_progress != null)
                {
                    // Progress starts at (total, 0) and advances by one after each folder, so the
                    // last call reports (total, total).
                    _progress(_bglDirs.Count, 0);
                }

                // analyze all entries
                for (int i = 0; i < _bglDirs.Count; i++)
                {
                    if (_fileStatus != null)
                    {
                        _fileStatus("Analyzing dir " + _bglDirs[i]);
                    }
                    // Each folder is read from its cache file when that is accepted; otherwise it
                    // is parsed and cached again.
                    analyzeDir(_bglDirs[i], bglCache);
                    if (_progress != null)
                    {
                        _progress(_bglDirs.Count, i + 1);
                    }
                }

                // Called once, after every folder has been mapped to a cache file name.
                bglCache.save();

            }

            // add ILS data to airport runway's
            if (_fileStatus != null)
            {
                _fileStatus("Combining data");
            }
            // In AirportNoNamesOrILS the BGL passes never fill the namelist or ILS dictionaries,
            // so combining is skipped. In every other mode, ReadCacheUnchecked included, names and
            // ILS are applied here.
            if (mode != LoadMode.AirportNoNamesOrILS)
            {
                BglFile.combineAirportData(_airports, _namelist, _ilsData);
            }

            if (_fileStatus != null)
            {
                _fileStatus("finished");
            }
        }

        //
        // private parts
        //

        //
        // Analyze all binary files from dir
        // skip all check of times & dates!
        //
        private static void analyzeBinDir(string searchDir)
        {
            // Every cache file loads into these shared local dictionaries, which are merged into
            // the static ones only after the last file.
            DirAirportData airports = new DirAirportData();
            DirNamelist namelist = new DirNamelist();
            DirIls ilsData = new DirIls();

            // analyze all files
            DirectoryInfo BglDirectory = new DirectoryInfo(searchDir);
            if (!BglDirectory.Exists)
            {
                return;
            }

            // Searches only the top level, so the NoNamesOrILS subfolder's caches are not picked
            // up here.
            FileInfo[] files = BglDirectory.GetFiles("*.bin");

            // start first callback
            if (_progress != null)
            {
                _progress(files.Length, 0);
            }

            for (int i = 0; i < files.Length; i++)
            {
                string filename = files[i].FullName;

                // The result is ignored: a failed file is reported through _fileException and the
                // loop moves on to the next one.
                readCacheFile(filename, airports, namelist, ilsData);

                if (_progress != null)
                {
                    _progress(files.Length, i + 1);
                }
            }

            // fill "global" dictionaries
            foreach (KeyValuePair<string, BglAirportData> entry in airports)
            {
                // Each Add has its own try, so one failing airport is reported and the rest are
                // still merged.
                try
                {
                    // DirAirportData.Add merges a duplicate ICAO into the airport already there.
                    _airports.Add(entry.Key, entry.Value);
                }
                catch (Exception ex)
                {
                    if (_fileException != null)
                    {
                        _fileException(entry.Key + " add airport", ex.Message);
                    }
                }
            }

            foreach (KeyValuePair<string, string[]> entry in namelist)
            {
                // Duplicate keys do not throw: the first name and the last ILS are kept.
                _namelist.Add(entry.Key, entry.Value);
            }

            foreach (KeyValuePair<string, IlsData> entry in ilsData)
            {
                _ilsData.Add(entry.Key, entry.Value);
            }
        }

        //
        // Read data from Dir cache file
        // return:
        // true: just read the cache file
        // false: (re)load files
        //
        private static bool readCacheFile(string cacheFilename,
                                          DirAirportData airports,
                                          DirNamelist namelist,
                                          DirIls ilsData)
        {
            bool continueReadCache = true;
            FileInfo cacheFile = new FileInfo(cacheFilename);
            if (!cacheFile.Exists)
            {
                return false;
            }

            FileStream stream = null;
            BinaryReader binaryReader = null;

            // read cache file header without validation
            try
            {
                stream = new FileStream(cacheFilename, FileMode.Open, FileAccess.Read);
                binaryReader = new BinaryReader(stream);

                // This overload reads the stored folder info only to move past it; nothing is
                // compared.
                BglDirInfo dirInfoDisk = new BglDirInfo(binaryReader);
                if (continueReadCache)
                {
                    // The order must match saveCacheFile: airports, then names, then ILS.
                    airports.load(binaryReader);
                    namelist.load(binaryReader);
                    ilsData.load(binaryReader);

                    continueReadCache = true;

                    if (_fileOK != null)
                    {
                        _fileOK(cacheFilename);
                    }
                }
            }
            catch (Exception ex)
            {
                if (_fileException != null)
                {
                    _fileException(cacheFilename, ex.Message);
                }
                // Any read error, such as a truncated file, is reported and makes the result
                // false; the finally block still closes the file.
                continueReadCache = false;
            }
            finally
            {
                if (binaryReader != null)
                {
                    binaryReader.Close();
                }
                if (stream != null)
                {
                    stream.Close();
                }
            }

            return continueReadCache;
        }

        //
        // Analyze all BGL files from dir
        //
        private static void analyzeDir(string dirName, BglCache bglDict)
        {
            // validate BGL dir
            DirectoryInfo BglDirectory = new DirectoryInfo(dirName);
            // A folder listed in scenery.cfg but absent on disk is skipped without any callback.
            if (!BglDirectory.Exists)
            {
                return;
            }

            // analyze all files
            FileInfo[] files = BglDirectory.GetFiles("*.bgl");

            // data of this dir
            DirAirportData airports = new DirAirportData();
            // Each folder gets its own dictionaries so that they can be cached as one file per
            // folder before being merged.
            DirNamelist namelist = new DirNamelist();
            DirIls ilsData = new DirIls();

            // see if there already is a valid cache file for this BGL dir
            string cacheFilename = bglDict.mapSceneryDir(dirName);
            // mapSceneryDir gives the cache file name for this folder; this overload checks the
            // cache against the folder's current *.bgl files.
            bool success = readCacheFile(cacheFilename, files, airports, namelist, ilsData);

            // let's (re-)load and parse dir
            if (!success)
            {
                // The folder is parsed when the mode is ReadFiles or the cache is missing, differs
                // or fails to read. A failure in saveCacheFile is not caught here and ends
                // loadAirports with an exception.
                readBglFiles(files, airports, namelist, ilsData);
                saveCacheFile(cacheFilename, files, airports, namelist, ilsData);
            }

            //
            // always add airport data
            // 

            // fill "global" dictionaries
            foreach (KeyValuePair<string, BglAirportData> entry in airports)
            {
                try
                {
                    // Folders are added in layer order; for a duplicate ICAO the lower layer's
                    // airport is kept and takes the higher layer's deletions, runways and parking.
                    _airports.Add(entry.Key, entry.Value);
                }
                catch (Exception ex)
                {
                    if (_fileException != null)
                    {
                        _fileException(entry.Key + " add airport", ex.Message);
                    }
                }
            }

            foreach (KeyValuePair<string, string[]> entry in namelist)
            {
                _namelist.Add(entry.Key, entry.Value);
            }

            foreach (KeyValuePair<string, IlsData> entry in ilsData)
            {
                _ilsData.Add(entry.Key, entry.Value);
            }
        }

        //
        // Read data from Dir cache file
        // return:
        // true: just read the cache file
        // false: (re)load files
        //
        private static bool readCacheFile(string cacheFilename, FileInfo[] files,
                                          DirAirportData airports,
                                          DirNamelist namelist,
                                          DirIls ilsData)
        {
            bool continueReadCache = true;

            // ReadFiles always parses again, and the caller then overwrites the cache.
            if (_mode == LoadMode.ReadFiles)
            {
                return false;
            }

            // always return false when cacheFile doesn't exist
            FileInfo cacheFile = new FileInfo(cacheFilename);
            if (!cacheFile.Exists)
            {
                return false;
            }

            // A snapshot of the current BGL files, to compare with the one stored in the cache.
            BglDirInfo dirInfoBGL = new BglDirInfo(files);

            FileStream stream = null;
            BinaryReader binaryReader = null;

            // validate cache file header against current BGL dir
            try
            {
                stream = new FileStream(cacheFilename, FileMode.Open, FileAccess.Read);
                binaryReader = new BinaryReader(stream);

                BglDirInfo dirInfoDisk = new BglDirInfo(binaryReader);
                // Only ReadCacheChecked and AirportNoNamesOrILS reach this overload, so the
                // comparison always runs. Any difference between the stored and current folder
                // info causes a reparse.
                if ((_mode == LoadMode.ReadCacheChecked || _mode == LoadMode.AirportNoNamesOrILS) &&
                    dirInfoDisk.CompareTo(dirInfoBGL) != 0)
                {
                    continueReadCache = false;
                }

                if (continueReadCache)
                {
                    airports.load(binaryReader);
                    namelist.load(binaryReader);
                    ilsData.load(binaryReader);

                    continueReadCache = true;

                    if (_fileOK != null)
                    {
                        _fileOK(cacheFilename);
                    }
                }
            }
            catch (Exception ex)
            {
                if (_fileException != null)
                {
                    _fileException(cacheFilename, ex.Message);
                }
                continueReadCache = false;
            }
            finally
            {
                if (binaryReader != null)
                {
                    binaryReader.Close();
                }
                if (stream != null)
                {
                    stream.Close();
                }
            }

            return continueReadCache;
        }

        /// <summary>
        /// Writes the folder info taken from the same files array that readCacheFile compares
        /// against, then the three dictionaries in the order readCacheFile loads them.
        /// FileMode.Create truncates any existing cache.
        /// </summary>
        private static void saveCacheFile(string cacheFilename, FileInfo[] files,
                                          DirAirportData airports,
                                          DirNamelist namelist,
                                          DirIls ilsData)
        {
            FileStream stream = null;
            BinaryWriter binaryWriter = null;

            BglDirInfo dirInfoBGL = new BglDirInfo(files);

            // write cache file
            try
            {
                stream = new FileStream(cacheFilename, FileMode.Create, FileAccess.Write);
                binaryWriter = new BinaryWriter(stream);

                dirInfoBGL.dump(binaryWriter);

                airports.dump(binaryWriter);
                namelist.dump(binaryWriter);
                ilsData.dump(binaryWriter);
            }
            catch (Exception ex)
            {
                throw ex;
            }
            finally
            {
                if (binaryWriter != null)
                {
                    binaryWriter.Close();
                }
                if (stream != null)
                {
                    stream.Close();
                }
            }
        }

        private static void readBglFiles(FileInfo[] files,
                                         DirAirportData airports,
                                         DirNamelist namelist,
                                         DirIls ilsData)
        {
            // Nulling only the local parameters makes extractAirports skip the name and ILS
            // passes; the caller's dictionaries stay empty and are cached that way.
            if (_mode == LoadMode.AirportNoNamesOrILS)
            {
                namelist = null;
                ilsData = null;
            }
            foreach (FileInfo file in files)
            {
                bool ok;
                try
                {
                    // A false result (wrong id) goes to _fileWrongType and an exception goes to
                    // _fileException; either way the next file is still processed.
                    ok = BglFile.extractAirports(file.FullName, airports, namelist, ilsData);
                    if (ok)
                    {
                        if (_fileOK != null)
                        {
                            _fileOK(file.FullName);
                        }
                    }
                    else
                    {
                        if (_fileWrongType != null)
                        {
                            _fileWrongType(file.FullName);
                        }
                    }
                }
                catch (Exception ex)
                {
                    if (_fileException != null)
                    {
                        _fileException(file.FullName, ex.Message);
                    }
                }
            }

        }

        // members

        private static DirAirportData _airports;
        private static DirNamelist _namelist;
        private static DirIls _ilsData;

        /// <summary>
        /// Set only outside ReadCacheUnchecked.
        /// </summary>
        private static List<string> _bglDirs;

        private static BglFileStatus _fileStatus;
        private static BglFileOK _fileOK;
        private static BglFileWrongType _fileWrongType;
        private static BglFileException _fileException;
        private static BglFileProgress _progress;
        /// <summary>
        /// After an AirportNoNamesOrILS load this points to the NoNamesOrILS subfolder, not to the
        /// path that was passed in.
        /// </summary>
        private static DirectoryInfo _workdir;
        private static LoadMode _mode;
    }
}
