// Stands in for Devart's SQLite provider (Devart.Data.SQLite.SQLiteDataReader); reads through a
// Mono.Data.Sqlite reader, which converts each value by the column's declared type.
using System;
using System.Collections;
using System.Data;
using System.Data.Common;
using Mono.Data.Sqlite;

namespace Devart.Data.SQLite
{
    public sealed class SQLiteDataReader : DbDataReader
    {
        private readonly SqliteDataReader _inner;
        private readonly SqliteCommand _command;

        internal SQLiteDataReader(SqliteDataReader inner, SqliteCommand command)
        {
            _inner = inner;
            _command = command;
        }

        public override bool Read() => _inner.Read();
        public override bool NextResult() => _inner.NextResult();
        public override bool HasRows => _inner.HasRows;
        public override bool IsClosed => _inner.IsClosed;
        public override int Depth => _inner.Depth;
        public override int FieldCount => _inner.FieldCount;
        public override int RecordsAffected => _inner.RecordsAffected;

        public override void Close()
        {
            _inner.Close();
            _command.Dispose();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) Close();
            base.Dispose(disposing);
        }

        public override object this[int ordinal] => GetValue(ordinal);
        public override object this[string name] => GetValue(GetOrdinal(name));

        public override int GetOrdinal(string name)
        {
            int ordinal = _inner.GetOrdinal(name);
            if (ordinal < 0) throw new IndexOutOfRangeException(name);
            return ordinal;
        }

        // Mono converts each value by the column's declared type. Three of its conversions are
        // mended here: a date column whose text is not in the connection's DateTimeFormat (written
        // by hand, or under the other format) is read as the date its text names, or as the text;
        // REAL, which Mono reads as Single, keeps SQLite's double precision; an INT or TINYINT
        // value beyond Int32 or Byte comes back as SQLite's 64-bit integer.
        public override object GetValue(int ordinal)
        {
            object value;
            try
            {
                value = _inner.GetValue(ordinal);
            }
            catch (FormatException)
            {
                string text = _inner.GetString(ordinal);
                DateTime date;
                if (DateTime.TryParse(text, out date)) return date;
                return text;
            }
            catch (OverflowException)
            {
                return _inner.GetInt64(ordinal);
            }
            if (value is float)
            {
                try
                {
                    return _inner.GetDouble(ordinal);
                }
                catch (InvalidCastException)
                {
                    return (double)(float)value;
                }
            }
            return value;
        }

        public override Type GetFieldType(int ordinal)
        {
            Type type = _inner.GetFieldType(ordinal);
            return type == typeof(float) ? typeof(double) : type;
        }

        public override int GetValues(object[] values)
        {
            int count = Math.Min(values.Length, FieldCount);
            for (int i = 0; i < count; i++) values[i] = GetValue(i);
            return count;
        }

        public override DateTime GetDateTime(int ordinal) => Convert.ToDateTime(GetValue(ordinal));

        public override bool IsDBNull(int ordinal) => _inner.IsDBNull(ordinal);
        public override string GetName(int ordinal) => _inner.GetName(ordinal);
        public override string GetDataTypeName(int ordinal) => _inner.GetDataTypeName(ordinal);
        public override DataTable GetSchemaTable() => _inner.GetSchemaTable();
        public override IEnumerator GetEnumerator() => new DbEnumerator(this);

        public override bool GetBoolean(int ordinal) => _inner.GetBoolean(ordinal);
        public override byte GetByte(int ordinal) => _inner.GetByte(ordinal);
        public override long GetBytes(int ordinal, long dataOffset, byte[] buffer, int bufferOffset, int length) => _inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length);
        public override char GetChar(int ordinal) => _inner.GetChar(ordinal);
        public override long GetChars(int ordinal, long dataOffset, char[] buffer, int bufferOffset, int length) => _inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length);
        public override decimal GetDecimal(int ordinal) => _inner.GetDecimal(ordinal);
        public override double GetDouble(int ordinal) => _inner.GetDouble(ordinal);
        public override float GetFloat(int ordinal) => _inner.GetFloat(ordinal);
        public override Guid GetGuid(int ordinal) => _inner.GetGuid(ordinal);
        public override short GetInt16(int ordinal) => _inner.GetInt16(ordinal);
        public override int GetInt32(int ordinal) => _inner.GetInt32(ordinal);
        public override long GetInt64(int ordinal) => _inner.GetInt64(ordinal);
        public override string GetString(int ordinal) => _inner.GetString(ordinal);
    }
}
