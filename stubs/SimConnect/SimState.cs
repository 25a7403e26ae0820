// Stand-in for Microsoft.FlightSimulator.SimConnect: the simulator's state, kept in a plain text
// file whose path the environment variable SIMCONNECT_STATE_FILE names. While the file exists the
// simulator is running; it is read afresh for every frame and rewritten when the program sets
// something.
//
// One "NAME = value" per line; blank lines and lines starting with # are kept and skipped. Names are
// not case-sensitive:
// - simulation variables by the names the program asks for (PLANE LATITUDE, INDICATED ALTITUDE,
//   SIM ON GROUND, GENERAL ENG COMBUSTION:1, FUEL TANK LEFT MAIN QUANTITY, PAYLOAD STATION WEIGHT:1,
//   TITLE, ...), in the units the program asks for, except that angles it asks for in radians are
//   given in degrees. Bool is 0/1 (or true/false). A variable not given is 0, or empty text.
// - ZULU DATETIME and LOCAL DATETIME (yyyy-MM-dd HH:mm:ss), the simulator clock; without them this
//   machine's clock. ZULU TIME, LOCAL TIME, ZULU DAY OF MONTH, ZULU DAY OF YEAR, ZULU YEAR,
//   ZULU MONTH OF YEAR and ZULU DAY OF WEEK come from them.
// - PAUSED = 0/1.
// - KEY = a key combination (e.g. Shift+F5), pressed once; MENU PICK = the 0-based item of the menu
//   on show, picked once. Both lines are removed when delivered.
// - AircraftLoaded, the answer to that system-state request.
// Written by the simulator: the variables the program sets, the clock, PAUSED, MENU and TEXT (on
// show; NUL and line breaks as \0 \r \n), AI <object id> = title|tail|airport or flight plan,
// WEATHER MODE, WEATHER STATION <ICAO>, METAR.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;

namespace Microsoft.FlightSimulator.SimConnect
{
    internal sealed class SimState
    {
        private const string TimeFormat = "yyyy-MM-dd HH:mm:ss";
        private static readonly CultureInfo Inv = CultureInfo.InvariantCulture;

        private readonly string path;
        private readonly List<string> lines;
        private readonly Dictionary<string, int> index = new Dictionary<string, int>(StringComparer.OrdinalIgnoreCase);

        private SimState(string path, List<string> lines)
        {
            this.path = path;
            this.lines = lines;
            for (int i = 0; i < lines.Count; i++)
            {
                string t = lines[i].Trim();
                int eq = t.IndexOf('=');
                if (t.StartsWith("#") || eq <= 0) continue;
                index[t.Substring(0, eq).Trim()] = i;
            }
        }

        private static string FilePath => Environment.GetEnvironmentVariable("SIMCONNECT_STATE_FILE");

        public static bool Running => !string.IsNullOrEmpty(FilePath) && File.Exists(FilePath);

        // Null when the simulator is not running.
        public static SimState Load()
        {
            return Running ? new SimState(FilePath, new List<string>(File.ReadAllLines(FilePath))) : null;
        }

        public string Get(string name)
        {
            int i;
            if (!index.TryGetValue(name, out i)) return null;
            string t = lines[i];
            return t.Substring(t.IndexOf('=') + 1).Trim();
        }

        public void Set(string name, string value)
        {
            int i;
            if (index.TryGetValue(name, out i))
            {
                string t = lines[i];
                lines[i] = t.Substring(0, t.IndexOf('=')).TrimEnd() + " = " + value;
            }
            else
            {
                index[name] = lines.Count;
                lines.Add(name + " = " + value);
            }
        }

        public void Remove(string name)
        {
            int i;
            if (!index.TryGetValue(name, out i)) return;
            lines.RemoveAt(i);
            index.Remove(name);
            var names = new List<string>(index.Keys);
            foreach (string n in names)
                if (index[n] > i) index[n]--;
        }

        // Written beside and renamed over, so a reader never sees half a file.
        public void Save()
        {
            string tmp = path + ".tmp";
            File.WriteAllLines(tmp, lines);
            File.Replace(tmp, path, null);
        }

        public override string ToString()
        {
            return string.Join(Environment.NewLine, lines) + Environment.NewLine;
        }

        public static double Number(string value)
        {
            double d;
            if (value == null) return 0;
            if (value.Equals("true", StringComparison.OrdinalIgnoreCase)) return 1;
            if (value.Equals("false", StringComparison.OrdinalIgnoreCase)) return 0;
            return double.TryParse(value, NumberStyles.Float, Inv, out d) ? d : 0;
        }

        public DateTime Zulu
        {
            get
            {
                DateTime t;
                string v = Get("ZULU DATETIME");
                return v != null && DateTime.TryParseExact(v, TimeFormat, Inv, DateTimeStyles.None, out t) ? t : DateTime.UtcNow;
            }
        }

        public DateTime Local
        {
            get
            {
                DateTime t;
                string v = Get("LOCAL DATETIME");
                if (v != null && DateTime.TryParseExact(v, TimeFormat, Inv, DateTimeStyles.None, out t)) return t;
                return Zulu + TimeZoneInfo.Local.GetUtcOffset(DateTime.UtcNow);
            }
        }

        // Moves the clock; local time moves with it.
        public void SetZulu(DateTime zulu)
        {
            DateTime local = Local + (zulu - Zulu);
            Set("ZULU DATETIME", zulu.ToString(TimeFormat, Inv));
            Set("LOCAL DATETIME", local.ToString(TimeFormat, Inv));
        }

        // The variables that come from the clock; the program sets the clock through its events.
        public static bool IsClock(string name)
        {
            switch (name.ToUpperInvariant())
            {
                case "ZULU TIME":
                case "LOCAL TIME":
                case "ZULU DAY OF MONTH":
                case "ZULU DAY OF YEAR":
                case "ZULU YEAR":
                case "ZULU MONTH OF YEAR":
                case "ZULU DAY OF WEEK":
                    return true;
            }
            return false;
        }

        // A simulation variable as text: as given, or from the clock, or null when not given.
        public string Variable(string name)
        {
            string v = Get(name);
            if (v != null || !IsClock(name)) return v;
            DateTime z = Zulu;
            switch (name.ToUpperInvariant())
            {
                case "ZULU TIME": return z.TimeOfDay.TotalSeconds.ToString(Inv);
                case "LOCAL TIME": return Local.TimeOfDay.TotalSeconds.ToString(Inv);
                case "ZULU DAY OF MONTH": return z.Day.ToString(Inv);
                case "ZULU DAY OF YEAR": return z.DayOfYear.ToString(Inv);
                case "ZULU YEAR": return z.Year.ToString(Inv);
                case "ZULU MONTH OF YEAR": return z.Month.ToString(Inv);
                default: return ((int)z.DayOfWeek).ToString(Inv);
            }
        }
    }
}
