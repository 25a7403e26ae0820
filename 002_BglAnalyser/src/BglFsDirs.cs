//
// Get all "active" BGL scenery dirs by analyzing scenery.cfg
//

using System;
using System.IO;
using System.Collections.Generic;

namespace BglAnalyser
{
    class BglFsDirs
    {
        /// <summary>
        /// Keeps every section whose name starts with "Area." (any case) that has Active=true (any
        /// case), a Layer above 0, and a non-empty Local path, or Remote when Local is empty. It
        /// sorts these by layer and returns each path's Scenery subfolder, resolving relative paths
        /// against FSDirectory.
        /// </summary>
        public static List<string> getBglDirs(FileInfo FSSceneryFile, DirectoryInfo FSDirectory)
        {
            List<string> RetBglDirs = new List<string>();
            List<LayerAndPath> layerAndPaths = new List<LayerAndPath>();

            // find "active" paths to scan for BGL data
            sz.TIniFile.TIni Ini = new sz.TIniFile.TIni(FSSceneryFile.FullName);

            // The maximum buffer for a section/subsection is 32KB.
            Ini.BufferLen = 32767;
            // An empty placeholder; ReadSections fills it with the section names through ref.
            Array section_names = new System.Array[0];
            Ini.ReadSections(ref section_names);
            foreach (string section in section_names)
            {
                // find active scenery layers
                if (section.StartsWith(Area, StringComparison.InvariantCultureIgnoreCase))
                {
                    string activeStr = Ini.ReadString(section, "Active", "false");
                    if (activeStr.Equals("true", StringComparison.InvariantCultureIgnoreCase))
                    {
                        // The default -1, like 0, fails the layer > 0 test, so such areas are left
                        // out.
                        int layer = Ini.ReadInteger(section, "Layer", -1);
                        if (layer > 0)
                        {
                            string path = Ini.ReadString(section, "Local");
                            if (path.Length == 0)
                            {
                                path = Ini.ReadString(section, "Remote");
                            }

                            if (path.Length != 0)
                            {
                                // Layer is positive here, so the uint cast keeps its value.
                                layerAndPaths.Add(new LayerAndPath(section, (uint)layer, path));
                            }
                        }
                    }
                }

            } // for all Area sections

            // E.g. Area.002 with layer 1 comes before Area.001 with layer 3.
            layerAndPaths.Sort();
            foreach (LayerAndPath layerAndPath in layerAndPaths)
            {
                string path = layerAndPath.path;
                if (!Path.IsPathRooted(path))
                {
                    path = Path.Combine(FSDirectory.FullName, path);
                }

                // E.g. a Local value Addon\Abc becomes FSDirectory\Addon\Abc\Scenery.
                path = Path.Combine(path, ScenerySubDir);

                RetBglDirs.Add(path);
            }

            return RetBglDirs;

        }

        //
        // private parts
        //

        private const string Area = "Area.";
        private const string ScenerySubDir = "Scenery";

        private class LayerAndPath : System.IComparable
        {

            private string _section;
            private uint _layer;
            private string _path;

            public LayerAndPath(string section, uint layer, string path)
            {
                _section = section;
                _layer = layer;
                _path = path;
            }

            public string path
            {
                get { return _path; }
            }

            // implements IComparable

            public int CompareTo(Object o)
            {
                // There is no type check; the list sorted here holds only LayerAndPath items.
                LayerAndPath s = (LayerAndPath)o;
                if (this._layer != s._layer)
                {
                    // The layer decides first; only equal layers fall back to the number after
                    // "Area.".
                    return this._layer.CompareTo(s._layer);
                }
                else
                {
                    // when both start with area. try to parse nrs & compare 
                    if (this._section.StartsWith(Area, StringComparison.InvariantCultureIgnoreCase) &&
                        s._section.StartsWith(Area, StringComparison.InvariantCultureIgnoreCase))
                    {
                        string area1 = this._section.Substring(Area.Length);
                        string area2 = s._section.Substring(Area.Length);
                        System.Int16 s1 = 0, s2 = 0;
                        try
                        {
                            // E.g. Area.010 against Area.9 compares 10 with 9, so Area.9 sorts
                            // first. If either suffix is not a 16-bit number, both become 0 and
                            // the pair counts as equal.
                            s1 = System.Convert.ToInt16(area1);
                            s2 = System.Convert.ToInt16(area2);
                        }
                        catch
                        {
                            s1 = 0;
                            s2 = 0;
                        }

                        return s1.CompareTo(s2);
                    }

                    return 0;
                }
            }
        };
    }
}
