// Stands in for Devart's SQLite provider (Devart.Data.SQLite.SQLiteParameter and its collection);
// values are handed on to Mono.Data.Sqlite parameters when a command runs.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using Mono.Data.Sqlite;

namespace Devart.Data.SQLite
{
    public class SQLiteParameter : Devart.Common.DbParameterBase
    {
        private DbType? _dbType;
        private SQLiteType _sqliteType;

        public SQLiteParameter() { }

        public SQLiteParameter(string parameterName, object value)
        {
            ParameterName = parameterName;
            Value = value;
        }

        public SQLiteParameter(string parameterName, SQLiteType dbType)
        {
            ParameterName = parameterName;
            SQLiteType = dbType;
        }

        public SQLiteParameter(string parameterName, SQLiteType dbType, int size, ParameterDirection direction,
            bool isNullable, byte precision, byte scale, string sourceColumn, DataRowVersion sourceVersion, object value)
        {
            ParameterName = parameterName;
            SQLiteType = dbType;
            Size = size;
            Direction = direction;
            IsNullable = isNullable;
            Precision = precision;
            Scale = scale;
            SourceColumn = sourceColumn;
            SourceVersion = sourceVersion;
            Value = value;
        }

        public SQLiteType SQLiteType
        {
            get { return _sqliteType; }
            set
            {
                _sqliteType = value;
                _dbType = ToDbType(value);
            }
        }

        public override DbType DbType
        {
            get { return _dbType ?? DbType.Object; }
            set { _dbType = value; }
        }

        public override void ResetDbType() => _dbType = null;

        public override string ParameterName { get; set; }
        public override ParameterDirection Direction { get; set; } = ParameterDirection.Input;
        public override bool IsNullable { get; set; }
        public override int Size { get; set; }
        public override string SourceColumn { get; set; } = "";
        public override bool SourceColumnNullMapping { get; set; }
        public override DataRowVersion SourceVersion { get; set; } = DataRowVersion.Current;
        public override object Value { get; set; }

        private static DbType ToDbType(SQLiteType type)
        {
            switch (type)
            {
                case SQLiteType.Bit:
                case SQLiteType.Bool:
                case SQLiteType.Boolean: return DbType.Boolean;
                case SQLiteType.SmallInt: return DbType.Int16;
                case SQLiteType.Int:
                case SQLiteType.Int32: return DbType.Int32;
                case SQLiteType.Integer:
                case SQLiteType.Int64:
                case SQLiteType.Long: return DbType.Int64;
                case SQLiteType.Real:
                case SQLiteType.Double:
                case SQLiteType.Float: return DbType.Double;
                case SQLiteType.Decimal: return DbType.Decimal;
                case SQLiteType.Blob: return DbType.Binary;
                case SQLiteType.DateTime: return DbType.DateTime;
                default: return DbType.String;
            }
        }

        // The name without its ':', '@' or '$': Mono then matches it to the placeholder whatever
        // prefix the SQL gives it (the program adds "ID" or "@ID" for ":ID" alike).
        internal static string BareName(string name)
        {
            if (string.IsNullOrEmpty(name)) return null;
            return ":@$".IndexOf(name[0]) >= 0 ? name.Substring(1) : name;
        }

        // The Mono parameter bound for one execution. Dates, blobs and text go by what the value is
        // (Mono writes dates in the connection's DateTimeFormat); text meant as a date is read as one;
        // other values are converted to the declared type, whole numbers to SQLite's 64-bit integer.
        internal SqliteParameter ToMono()
        {
            object value = Value;
            DbType type = DbType.Object;
            if (value is string && _dbType == DbType.DateTime)
            {
                DateTime date;
                if (DateTime.TryParse((string)value, out date)) value = date;
            }
            if (_dbType.HasValue && value != null && !(value is DBNull) && !(value is string)
                && !(value is DateTime) && !(value is byte[]))
            {
                switch (_dbType.Value)
                {
                    case DbType.Boolean:
                    case DbType.Byte:
                    case DbType.SByte:
                    case DbType.Int16:
                    case DbType.Int32:
                    case DbType.UInt16:
                    case DbType.UInt32:
                        type = DbType.Int64;
                        break;
                    case DbType.Date:
                    case DbType.DateTime:
                    case DbType.DateTime2:
                    case DbType.Time:
                        break;
                    default:
                        type = _dbType.Value;
                        break;
                }
            }
            var p = new SqliteParameter(BareName(ParameterName), type);
            p.Value = value;
            return p;
        }
    }

    public class SQLiteParameterCollection : DbParameterCollection
    {
        private readonly List<SQLiteParameter> _items = new List<SQLiteParameter>();

        public SQLiteParameter Add(SQLiteParameter parameter)
        {
            _items.Add(parameter);
            return parameter;
        }

        public SQLiteParameter Add(string parameterName, SQLiteType dbType) => Add(new SQLiteParameter(parameterName, dbType));

        public SQLiteParameter Add(string parameterName, DbType dbType) => Add(new SQLiteParameter { ParameterName = parameterName, DbType = dbType });

        public SQLiteParameter AddWithValue(string parameterName, object value) => Add(new SQLiteParameter(parameterName, value));

        // The program also passes a value straight after the name (Add("@id", myai.ID)).
        public SQLiteParameter Add(string parameterName, object value) => AddWithValue(parameterName, value);

        public override int Add(object value)
        {
            _items.Add((SQLiteParameter)value);
            return _items.Count - 1;
        }

        public override void AddRange(Array values)
        {
            foreach (object value in values) Add(value);
        }

        public new SQLiteParameter this[int index]
        {
            get { return _items[index]; }
            set { _items[index] = value; }
        }

        public new SQLiteParameter this[string parameterName]
        {
            get { return _items[Find(parameterName)]; }
            set { _items[Find(parameterName)] = value; }
        }

        private int Find(string parameterName)
        {
            int index = IndexOf(parameterName);
            if (index < 0) throw new IndexOutOfRangeException("No parameter named " + parameterName + ".");
            return index;
        }

        public override int Count => _items.Count;
        public override object SyncRoot => ((ICollection)_items).SyncRoot;
        public override void Clear() => _items.Clear();
        public override bool Contains(object value) => _items.Contains(value as SQLiteParameter);
        public override bool Contains(string value) => IndexOf(value) >= 0;
        public override void CopyTo(Array array, int index) => ((ICollection)_items).CopyTo(array, index);
        public override IEnumerator GetEnumerator() => _items.GetEnumerator();
        public override int IndexOf(object value) => _items.IndexOf(value as SQLiteParameter);

        // Names match whatever their prefix, as placeholders do.
        public override int IndexOf(string parameterName)
        {
            string bare = SQLiteParameter.BareName(parameterName);
            return _items.FindIndex(p => string.Equals(SQLiteParameter.BareName(p.ParameterName), bare, StringComparison.OrdinalIgnoreCase));
        }

        public override void Insert(int index, object value) => _items.Insert(index, (SQLiteParameter)value);
        public override void Remove(object value) => _items.Remove((SQLiteParameter)value);
        public override void RemoveAt(int index) => _items.RemoveAt(index);
        public override void RemoveAt(string parameterName) => _items.RemoveAt(Find(parameterName));
        protected override DbParameter GetParameter(int index) => _items[index];
        protected override DbParameter GetParameter(string parameterName) => this[parameterName];
        protected override void SetParameter(int index, DbParameter value) => _items[index] = (SQLiteParameter)value;
        protected override void SetParameter(string parameterName, DbParameter value) => this[parameterName] = (SQLiteParameter)value;
    }
}
