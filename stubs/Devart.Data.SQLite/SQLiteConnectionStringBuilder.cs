// Stands in for Devart's SQLite provider (Devart.Data.SQLite.SQLiteConnectionStringBuilder and the
// enums it takes). It writes the keys that SQLiteConnection maps on to Mono.Data.Sqlite.
using System;
using System.Data.Common;

namespace Devart.Data.SQLite
{
    public class SQLiteConnectionStringBuilder : DbConnectionStringBuilder
    {
        public string DataSource { get { return Get("Data Source", ""); } set { this["Data Source"] = value; } }
        public bool Pooling { get { return Get("Pooling", false); } set { this["Pooling"] = value; } }
        public int MinPoolSize { get { return Get("Min Pool Size", 0); } set { this["Min Pool Size"] = value; } }
        public int MaxPoolSize { get { return Get("Max Pool Size", 0); } set { this["Max Pool Size"] = value; } }
        public int DefaultCommandTimeout { get { return Get("Default Command Timeout", 0); } set { this["Default Command Timeout"] = value; } }
        public bool FailIfMissing { get { return Get("FailIfMissing", false); } set { this["FailIfMissing"] = value; } }
        public bool LegacyFileFormat { get { return Get("Legacy File Format", false); } set { this["Legacy File Format"] = value; } }
        public bool ReadUncommitted { get { return Get("Read Uncommitted", false); } set { this["Read Uncommitted"] = value; } }
        public bool CountChanges { get { return Get("Count Changes", false); } set { this["Count Changes"] = value; } }
        public SQLiteDateFormats DateTimeFormat { get { return Get("DateTime Format", SQLiteDateFormats.ISO8601); } set { this["DateTime Format"] = value.ToString(); } }
        public JournalMode JournalMode { get { return Get("Journal Mode", default(JournalMode)); } set { this["Journal Mode"] = value.ToString(); } }
        public SynchronizationMode Synchronous { get { return Get("Synchronous", default(SynchronizationMode)); } set { this["Synchronous"] = value.ToString(); } }
        public TempStoreMode TempStore { get { return Get("Temp Store", default(TempStoreMode)); } set { this["Temp Store"] = value.ToString(); } }

        private T Get<T>(string key, T unset)
        {
            object value;
            if (!TryGetValue(key, out value)) return unset;
            if (typeof(T).IsEnum) return (T)Enum.Parse(typeof(T), Convert.ToString(value), true);
            return (T)Convert.ChangeType(value, typeof(T));
        }
    }

    public enum SQLiteDateFormats { ISO8601, Ticks }

    /// <summary>
    /// Only Off and WAL can be named here, though SQLite itself has six journal modes.
    /// </summary>
    public enum JournalMode { Off, WAL }

    /// <summary>
    /// Only Off can be named here, though SQLite's synchronous setting also takes NORMAL, FULL and
    /// EXTRA.
    /// </summary>
    public enum SynchronizationMode { Off }

    /// <summary>
    /// Only Memory can be named here, though SQLite's temp store setting also takes DEFAULT and
    /// FILE.
    /// </summary>
    public enum TempStoreMode { Memory }
}
