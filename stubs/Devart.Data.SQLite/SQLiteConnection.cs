// Stands in for Devart's SQLite provider (Devart.Data.SQLite.SQLiteConnection); every call is
// handed on to Mono.Data.Sqlite over Debian's libsqlite3.
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.IO;
using System.Runtime.InteropServices;
using Mono.Data.Sqlite;

namespace Devart.Data.SQLite
{
    public class SQLiteConnection : DbConnection
    {
        internal readonly SqliteConnection Inner = new SqliteConnection();
        private string _connectionString = "";

        public SQLiteConnection() { }

        public SQLiteConnection(string connectionString)
        {
            _connectionString = connectionString ?? "";
        }

        // Designers set these on the components they place.
        public string Name { get; set; }
        public object Owner { get; set; }

        public override string ConnectionString
        {
            get { return _connectionString; }
            set { _connectionString = value ?? ""; }
        }

        public override ConnectionState State => Inner.State;
        public override string Database => Inner.Database;
        public override string DataSource => Inner.DataSource;
        public override string ServerVersion => Inner.ServerVersion;

        public override void Open()
        {
            // The program opens a connection again that it left open; it stays open and usable.
            if (Inner.State == ConnectionState.Open) return;
            bool readUncommitted;
            string tempStore;
            Inner.ConnectionString = ToMonoConnectionString(_connectionString, out readUncommitted, out tempStore);
            Inner.Open();
            // Mono's connection string has no keys for these two; they are pragmas of the open connection.
            if (readUncommitted) Pragma("read_uncommitted = 1");
            if (tempStore != null) Pragma("temp_store = " + tempStore);
        }

        private void Pragma(string text)
        {
            using (var cmd = Inner.CreateCommand())
            {
                cmd.CommandText = "PRAGMA " + text;
                cmd.ExecuteNonQuery();
            }
        }

        public override void Close() => Inner.Close();

        public override void ChangeDatabase(string databaseName) => Inner.ChangeDatabase(databaseName);

        public new SQLiteTransaction BeginTransaction() => (SQLiteTransaction)BeginDbTransaction(IsolationLevel.Unspecified);

        public new SQLiteTransaction BeginTransaction(IsolationLevel isolationLevel) => (SQLiteTransaction)BeginDbTransaction(isolationLevel);

        protected override DbTransaction BeginDbTransaction(IsolationLevel isolationLevel)
        {
            return new SQLiteTransaction(this, Inner.BeginTransaction(isolationLevel));
        }

        public new SQLiteCommand CreateCommand() => new SQLiteCommand { Connection = this };

        protected override DbCommand CreateDbCommand() => CreateCommand();

        // The flag is the provider's own; Mono's pools are cleared whatever it says.
        public static void ClearAllPools(bool force) => SqliteConnection.ClearAllPools();

        // Shared cache is process-wide in SQLite and Mono does not expose it.
        public static void EnableSharedCache() => sqlite3_enable_shared_cache(1);

        [DllImport("sqlite3")]
        private static extern int sqlite3_enable_shared_cache(int enable);

        protected override void Dispose(bool disposing)
        {
            if (disposing) Inner.Dispose();
            base.Dispose(disposing);
        }

        // Maps the provider's connection-string keys (as the program and SQLiteConnectionStringBuilder
        // write them) to the keys Mono.Data.Sqlite reads. Keys it cannot honour (encryption, minimum pool
        // size, count changes) are dropped: a company save is a plain SQLite file.
        internal static string ToMonoConnectionString(string connectionString, out bool readUncommitted, out string tempStore)
        {
            readUncommitted = false;
            tempStore = null;
            var source = new DbConnectionStringBuilder { ConnectionString = connectionString };
            var parts = new List<string>();
            foreach (string key in source.Keys)
            {
                string value = Convert.ToString(source[key]);
                switch (key.ToLowerInvariant())
                {
                    case "data source":
                        // The native library sees the path as given, so MONO_IOMAP cannot turn its backslashes.
                        if (Path.DirectorySeparatorChar == '/') value = value.Replace('\\', '/');
                        parts.Add(Pair("Data Source", value));
                        break;
                    case "journal mode": parts.Add(Pair("Journal Mode", value)); break;
                    case "failifmissing": parts.Add(Pair("FailIfMissing", value)); break;
                    // Mono's pool hands back handles that SQLite then refuses ("library used
                    // incorrectly"), so each connection opens its own.
                    case "pooling": break;
                    case "max pool size": parts.Add(Pair("Max Pool Size", value)); break;
                    case "default command timeout": parts.Add(Pair("Default Timeout", value)); break;
                    case "datetime format": parts.Add(Pair("DateTimeFormat", value)); break;
                    case "synchronous": parts.Add(Pair("Synchronous", value)); break;
                    case "legacy file format": parts.Add(Pair("Legacy Format", value)); break;
                    case "read uncommitted": readUncommitted = Convert.ToBoolean(value); break;
                    case "temp store": tempStore = value; break;
                }
            }
            return string.Join(";", parts);
        }

        private static string Pair(string key, string value)
        {
            if (value.IndexOfAny(new[] { ';', '=', '"' }) >= 0) value = "\"" + value + "\"";
            return key + "=" + value;
        }
    }

    public class SQLiteTransaction : DbTransaction
    {
        private readonly SQLiteConnection _connection;
        internal readonly SqliteTransaction Inner;

        internal SQLiteTransaction(SQLiteConnection connection, SqliteTransaction inner)
        {
            _connection = connection;
            Inner = inner;
        }

        protected override DbConnection DbConnection => _connection;
        public override IsolationLevel IsolationLevel => Inner.IsolationLevel;
        public override void Commit() => Inner.Commit();
        public override void Rollback() => Inner.Rollback();

        protected override void Dispose(bool disposing)
        {
            if (disposing) Inner.Dispose();
            base.Dispose(disposing);
        }
    }
}
