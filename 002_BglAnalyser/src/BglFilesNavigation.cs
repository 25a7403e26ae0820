/*
 * Collects navigation data from every .bgl file in the folders that BglFsDirs.getBglDirs returns
 * for a scenery config file and a simulator directory. Each file goes to
 * BglFile.extractNavigationData together with the caller's four result lists. Load checks its
 * inputs, stores the two callbacks in static fields, then walks the folders in order, reporting
 * progress before the first folder and after each one. A file that throws is reported through the
 * exception callback and the scan moves on. Because the callbacks are static, overlapping Load
 * calls share them.
 */
using System;
using System.Collections.Generic;
using System.IO;

namespace BglAnalyser
{
    public static class BglFilesNavigation
    {
        #region Methods (public)
        public static void Load
            (
            string pFSSceneryFileName,
            string pFSDir,
            List<NavWaypointData> pWaypointList,
            List<NavVorData> pVorList,
            List<NavIlsData> pIlsList,
            List<NavNdbData> pNdbList,
            BglFiles.BglFileProgress progress,
            BglFiles.BglFileException fileException
            )
        {

            // A missing scenery file or directory ends the call before any progress report is
            // made.
            FileInfo fInfo = new FileInfo(pFSSceneryFileName);
            if (!fInfo.Exists)
                return;
            DirectoryInfo dir = new DirectoryInfo(pFSDir);
            if (!dir.Exists)
                return;
            // At least one list must be non-null; any null list is passed on as null.
            if (pWaypointList == null && pVorList == null && pIlsList == null && pNdbList == null)
                return;

            // Set before the first OnProgress so reports reach this call's callbacks; they stay
            // set after Load returns.
            _progress = progress;
            _fileException = fileException;
            List<string> bglDirList = BglFsDirs.getBglDirs(fInfo, dir);
            // With three folders the reports are (3,0), (3,1), (3,2), (3,3); with no folders, only
            // (0,0) is sent.
            OnProgress(bglDirList.Count, 0);
            for (int nrDir = 0; nrDir < bglDirList.Count; nrDir++)
            {
                AnalyzeDir(bglDirList[nrDir], pWaypointList, pVorList, pIlsList, pNdbList);
                OnProgress(bglDirList.Count, nrDir + 1);
            }
        }
        #endregion // Methods (public)

        #region Methods (private)
        private static void AnalyzeDir(string pDirName, List<NavWaypointData> pWaypointList, List<NavVorData> pVorList, List<NavIlsData> pIlsList, List<NavNdbData> pNdbList)
        {
            DirectoryInfo dir = new DirectoryInfo(pDirName);
            if (!dir.Exists)
                return;
            // Only the folder itself is searched, not its subfolders.
            FileInfo[] fList = dir.GetFiles("*.bgl");
            foreach (FileInfo f in fList)
            {
                try
                {
                    BglFile.extractNavigationData(f.FullName, pWaypointList, pVorList, pIlsList, pNdbList);
                }
                catch (Exception ex)
                {
                    // Only the message reaches the callback, and the remaining files in the folder
                    // are still read.
                    OnException(f.FullName, ex.Message);
                    continue;
                }
            }
        }

        private static void OnProgress(int nrDirsTotal, int nrDirsProcessed)
        {
            if (_progress != null)
                _progress(nrDirsTotal, nrDirsProcessed);
        }

        private static void OnException(string pBglFile, string pErrText)
        {
            if (_fileException != null)
                _fileException(pBglFile, pErrText);
        }

        #endregion // Methods (private)

        #region Fields

         private static BglFiles.BglFileProgress _progress;
         private static BglFiles.BglFileException _fileException;

        #endregion // Fields
    }
}
