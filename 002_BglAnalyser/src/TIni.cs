/*
 * Parses an INI file once, in the constructor, into one key dictionary per section, and then
 * answers lookups from memory. Section names keep the order in which they first appear, while both
 * section and key lookups ignore case. Every read method goes through the three-argument
 * ReadString.
 */
using System;
using System.Collections.Generic;
using System.IO;

namespace sz.TIniFile
{
    /// <summary>
    /// Reads an INI file (such as the simulator's scenery.cfg): sections in file order, keys
    /// matched without regard to case.
    /// </summary>
    public class TIni
    {
        private readonly List<string> sections = new List<string>();
        private readonly Dictionary<string, Dictionary<string, string>> values =
            new Dictionary<string, Dictionary<string, string>>(StringComparer.OrdinalIgnoreCase);

        public TIni(string fileName)
        {
            Dictionary<string, string> current = null;
            foreach (string raw in File.ReadAllLines(fileName))
            {
                string line = raw.Trim();
                // Blank lines and lines starting with ';' or '#' are skipped before any other
                // test.
                if (line.Length == 0 || line.StartsWith(";") || line.StartsWith("#")) continue;
                if (line.StartsWith("[") && line.EndsWith("]"))
                {
                    string name = line.Substring(1, line.Length - 2).Trim();
                    // A section header that repeats adds its keys to the first section of that
                    // name and is not listed a second time.
                    if (!values.TryGetValue(name, out current))
                    {
                        current = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
                        values.Add(name, current);
                        sections.Add(name);
                    }
                    continue;
                }
                int eq = line.IndexOf('=');
                // Lines before the first header, and lines without '=', are dropped.
                if (current == null || eq < 0) continue;
                string key = line.Substring(0, eq).Trim();
                // Only the first value of a repeated key is kept.
                if (!current.ContainsKey(key)) current.Add(key, line.Substring(eq + 1).Trim());
            }
        }

        /// <summary>Kept for callers that size a buffer; the whole file is read at once.</summary>
        public int BufferLen { get; set; }

        public void ReadSections(ref Array names)
        {
            // The caller's array is replaced by a string[] of the section names.
            names = sections.ToArray();
        }

        public string ReadString(string section, string key, string defaultValue)
        {
            Dictionary<string, string> keys;
            string value;
            if (values.TryGetValue(section, out keys) && keys.TryGetValue(key, out value)) return value;
            return defaultValue;
        }

        public string ReadString(string section, string key)
        {
            return ReadString(section, key, "");
        }

        public int ReadInteger(string section, string key, int defaultValue)
        {
            int value;
            // A missing key gives "", which fails to parse, so the default is returned, as it is
            // for non-numeric text.
            return int.TryParse(ReadString(section, key, ""), out value) ? value : defaultValue;
        }
    }
}
