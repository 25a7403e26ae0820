//
// Functions for accessing the contents of BGL files
//

using System;
using System.IO;
using System.Collections.Generic;

namespace BglAnalyser
{
    //
    // external interface to all BglFile functions
    //

    public class BglFile
    {
        /// <summary>
        /// Parses one BGL file into the caller's airport, name and ILS dictionaries; a null name or
        /// ILS dictionary skips that pass. Returns false only when the first two bytes are not the
        /// BGL id; any other read or format error is thrown to the caller.
        /// </summary>
        public static bool extractAirports(string bglFileName,
                                           DirAirportData airports,
                                           DirNamelist namelist,
                                           DirIls ilsData)
        {
            // Both are declared outside the try so the finally block can close whichever one was
            // opened, including on the early false return below.
            FileStream stream = null;
            BinaryReader binaryReader = null;

            try
            {
                stream = new FileStream(bglFileName, FileMode.Open, FileAccess.Read);
                binaryReader = new BinaryReader(stream);

                // The header constructor only peeks at the two-byte id and steps back, so isValid
                // can be tested before anything else is read; a file shorter than two bytes
                // already throws here.
                BglFileHeader fileHeader = new BglFileHeader(binaryReader);

                if (!fileHeader.isValid)
                {
                    // Finally still runs on this return and closes both the reader and the stream.
                    return false;
                }
                // Rereads the id, checks the header size and leaves the stream at the first byte
                // after the header, which is where every section pass below starts.
                fileHeader.decompile();

                // search BGL sections, and extract names to namelist
                // as this is initial data, search the complete file
                long offset_first = binaryReader.BaseStream.Position;

                // Each pass builds nrSectionPointers sections in sequence from the current stream
                // position, so all three passes must start at offset_first; with namelist null the
                // body never runs.
                for (int i = 0; namelist != null && i < fileHeader.nrSectionPointers; i++)
                {
                    BglSection section = new BglSection(binaryReader);
                    section.extractNamelist(namelist);

                }

                // Rewinds so the ILS pass reads the same sections as the name pass; without it the
                // next BglSection would start after the last one the name pass read.
                binaryReader.BaseStream.Seek(offset_first, SeekOrigin.Begin);
                for (int i = 0; ilsData != null && i < fileHeader.nrSectionPointers; i++)
                {
                    BglSection section = new BglSection(binaryReader);
                    section.extractIlsData(ilsData);
                }

                // search BGL sections, and extract record data
                // this data is subsequently processed with the namelist
                binaryReader.BaseStream.Seek(offset_first, SeekOrigin.Begin);
                // The airport pass has no null check, so callers must always pass an airports
                // dictionary.
                for (int i = 0; i < fileHeader.nrSectionPointers; i++)
                {
                    BglSection section = new BglSection(binaryReader);
                    section.extractAirportData(airports);
                }
            }
            catch(Exception ex)
            {
                // The exception goes to the caller only after the finally block has closed the
                // reader and stream.
                throw ex;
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

            return true;
        }

        /// <summary>
        /// For each airport, names are set only when the namelist has an entry under the same key.
        /// setIls always receives the whole ILS dictionary, whether or not names were found.
        /// </summary>
        public static void combineAirportData(DirAirportData airports,
                                              DirNamelist namelist,
                                              DirIls ilsData)
        {
            foreach (KeyValuePair<string, BglAirportData> entry in airports)
            {
                string[] entryNamelist;
                if (namelist.TryGetValue(entry.Key, out entryNamelist))
                {
                    entry.Value.setNames(entryNamelist);
                }
                entry.Value.setIls(ilsData);
            }
        }

        /// <summary>
        /// Header handling and the false-on-wrong-id result are the same as in extractAirports.
        /// Each navigation pass runs only when its list is non-null, and the VOR/ILS pass runs when
        /// either of those two lists is.
        /// </summary>
        public static bool extractNavigationData(string bglFileName,
                                                 List<NavWaypointData> pWaypointList,
                                                 List<NavVorData> pVorList,
                                                 List<NavIlsData> pIlsList,
                                                 List<NavNdbData> pNdbList)
        {
            FileStream stream = null;
            BinaryReader binaryReader = null;

            try
            {
                stream = new FileStream(bglFileName, FileMode.Open, FileAccess.Read);
                binaryReader = new BinaryReader(stream);

                BglFileHeader fileHeader = new BglFileHeader(binaryReader);

                if (!fileHeader.isValid)
                {
                    return false;
                }
                fileHeader.decompile();

                // search BGL sections, and extract record data
                long offset_first = binaryReader.BaseStream.Position;

                // extract all waypoints
                if (pWaypointList != null)
                {
                    // Every pass seeks back first, so any subset of lists can be requested and
                    // each pass still starts at the first section.
                    binaryReader.BaseStream.Seek(offset_first, SeekOrigin.Begin);
                    for (int i = 0; i < fileHeader.nrSectionPointers; i++)
                    {
                        BglSection section = new BglSection(binaryReader);
                        section.extractNavigationDataWaypoints(pWaypointList);
                    }
                }

                // extract all navaid vor's(& ils)
                if (pVorList != null || pIlsList != null)
                {
                    binaryReader.BaseStream.Seek(offset_first, SeekOrigin.Begin);
                    for (int i = 0; i < fileHeader.nrSectionPointers; i++)
                    {
                        BglSection section = new BglSection(binaryReader);
                        // VOR and ILS share one pass, so one of the two lists passed here may be
                        // null.
                        section.extractNavigationDataVorIls(pVorList, pIlsList);
                    }
                }

                // extract all navaid ndb's
                if (pNdbList != null)
                {
                    binaryReader.BaseStream.Seek(offset_first, SeekOrigin.Begin);
                    for (int i = 0; i < fileHeader.nrSectionPointers; i++)
                    {
                        BglSection section = new BglSection(binaryReader);
                        section.extractNavigationDataNdb(pNdbList);
                    }
                }
            }
            catch (Exception ex)
            {
                throw ex;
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

            return true;
        }

        /// <summary>
        /// Builds the format-error text from the runtime type of o plus the quoted expected and
        /// found values, e.g. "BglAnalyser.BglFileHeader: invalid BGL file; expected Id "0x0201",
        /// found "0x1234"".
        /// </summary>
        static internal string getExceptionStrExpectedFound(object o, string context,
                                                            string expected, string found)
        {
            return o.GetType().ToString() + ": invalid BGL file; "
                         + "expected " + context + " \"" + expected + "\", found \"" + found + "\"";
        }

        private const string noValidBglFile = "invalid BGL file";
    }
}
