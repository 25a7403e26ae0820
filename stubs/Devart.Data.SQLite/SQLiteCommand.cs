// Stands in for Devart's SQLite provider (Devart.Data.SQLite.SQLiteCommand); each execution is
// handed on to a fresh Mono.Data.Sqlite command on the connection's Mono connection.
using System;
using System.Data;
using System.Data.Common;
using Mono.Data.Sqlite;

namespace Devart.Data.SQLite
{
    public class SQLiteCommand : Devart.Common.DbCommandBase
    {
        private SQLiteConnection _connection;
        private SQLiteTransaction _transaction;
        private readonly SQLiteParameterCollection _parameters = new SQLiteParameterCollection();
        private int _commandTimeout = -1;

        public SQLiteCommand() { }

        public SQLiteCommand(string commandText, SQLiteConnection connection)
        {
            CommandText = commandText;
            _connection = connection;
        }

        // Designers set these on the components they place.
        public string Name { get; set; }
        public object Owner { get; set; }

        public override string CommandText { get; set; }
        public override CommandType CommandType { get; set; } = CommandType.Text;
        public override bool DesignTimeVisible { get; set; }
        public override UpdateRowSource UpdatedRowSource { get; set; } = UpdateRowSource.Both;

        // Unset, Mono's command takes the connection's default timeout.
        public override int CommandTimeout
        {
            get { return _commandTimeout < 0 ? 30 : _commandTimeout; }
            set { _commandTimeout = value; }
        }

        public new SQLiteConnection Connection
        {
            get { return _connection; }
            set { _connection = value; }
        }

        protected override DbConnection DbConnection
        {
            get { return _connection; }
            set { _connection = (SQLiteConnection)value; }
        }

        public new SQLiteTransaction Transaction
        {
            get { return _transaction; }
            set { _transaction = value; }
        }

        protected override DbTransaction DbTransaction
        {
            get { return _transaction; }
            set { _transaction = (SQLiteTransaction)value; }
        }

        public new SQLiteParameterCollection Parameters => _parameters;
        protected override DbParameterCollection DbParameterCollection => _parameters;

        public new SQLiteParameter CreateParameter() => new SQLiteParameter();
        protected override DbParameter CreateDbParameter() => CreateParameter();

        /// <summary>
        /// Both bodies are empty in this stub. Cancel never stops a running statement, unlike
        /// DbCommand.Cancel in ADO.NET, which tries to cancel it. Prepare compiles nothing ahead of
        /// time, because each execution builds a new Mono command.
        /// </summary>
        public override void Cancel() { }
        public override void Prepare() { }

        // A new Mono command for one execution, carrying the text, the transaction and the values
        // bound now.
        private SqliteCommand ToMono()
        {
            if (_connection == null) throw new InvalidOperationException("The command has no connection.");
            var cmd = new SqliteCommand(CommandText, _connection.Inner);
            cmd.CommandType = CommandType;
            if (_commandTimeout >= 0) cmd.CommandTimeout = _commandTimeout;
            if (_transaction != null && _transaction.Inner.Connection == _connection.Inner)
                cmd.Transaction = _transaction.Inner;
            foreach (SQLiteParameter p in _parameters)
                cmd.Parameters.Add(p.ToMono());
            return cmd;
        }

        public override int ExecuteNonQuery()
        {
            using (var cmd = ToMono())
                return cmd.ExecuteNonQuery();
        }

        // Read through this provider's reader so that dates get the same reading as elsewhere.
        public override object ExecuteScalar()
        {
            using (var reader = ExecuteReader())
                return reader.Read() && reader.FieldCount > 0 ? reader.GetValue(0) : null;
        }

        public new SQLiteDataReader ExecuteReader() => ExecuteReader(CommandBehavior.Default);

        public new SQLiteDataReader ExecuteReader(CommandBehavior behavior)
        {
            var cmd = ToMono();
            try
            {
                return new SQLiteDataReader(cmd.ExecuteReader(behavior), cmd);
            }
            catch
            {
                cmd.Dispose();
                throw;
            }
        }

        protected override DbDataReader ExecuteDbDataReader(CommandBehavior behavior) => ExecuteReader(behavior);
    }
}
